/*
 * An ApplicationException subtype with no members of its own; its three constructors pass an
 * optional message and inner exception straight to the base class.
 */
using System;

namespace Priralor.Connection.Exceptions
{
	/// <summary>
	/// 无效参数异常
	/// </summary>
	public class InvalidParameterException : ApplicationException
	{
        public InvalidParameterException() : base()
        {
        }

        public InvalidParameterException(String argMessage) : base(argMessage)
        {
        }

        public InvalidParameterException(String argMessage, Exception inner) : base(argMessage, inner)
      {
      }
	}
}
