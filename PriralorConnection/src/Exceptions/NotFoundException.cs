/*
 * Declares an ApplicationException subclass with the three usual constructors: empty, message
 * only, and message with an inner exception.
 */
namespace Priralor.Connection.Exceptions
{
	using System;
    

	public class NotFoundException : System.ApplicationException
	{
		
		public NotFoundException()
		{
		}

		public NotFoundException(string argMessage) : base(argMessage)
		{
		}
        
		public NotFoundException(string argMessage,Exception inner):base(argMessage,inner)
		{
		}
	}
}
