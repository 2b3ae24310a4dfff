/*
 * Holds one SQL parameter's value together with a list. Log2DBHelper.InsertLog reads only
 * ParameValue when it writes parameters to the log.
 */
using System.Collections;

namespace Priralor.Connection
{
    /// <summary>
    /// SQLパラメータ
    /// </summary>

    public class ParameterObject
    {
        /// <summary>
        /// List
        /// </summary>
        public ArrayList ParameterList
        {
            get
            {
                return _parameterList;
            }
            set
            {
                _parameterList = value;
            }
        }
        /// <summary>
        /// Starts as an empty list, so the getter returns a non-null list unless a caller assigns
        /// null.
        /// </summary>
        private ArrayList _parameterList = new ArrayList();
        private object _value;
        public object ParameValue
        {
            get { return _value; }
            set { _value = value; }
        }
    }
}
