using System;
using System.Text;

namespace GALVONIA.Utils.Statistics
{
    /*
     * Class: StatSubject
     * 
     * A subject is a simple order its a statistical value, it has a unique key (to look it up by StatManager) and
     * a value (which probably is an integer).
     * All implementations of subject are required to be thread save.
     */
    class StatSubject<KEY_TYPE, VALUE_TYPE>
    {
        public event ValueChangedEventHandler ValueChanged;

        public KEY_TYPE Key
        {
            get { return _key; }
        }
        
        private KEY_TYPE _key;

        public VALUE_TYPE Value
        {
            get
            {
                VALUE_TYPE ret = default(VALUE_TYPE);
                lock (this)
                {
                    ret = _value;
                }
                return ret;
            }
            set
            {
                bool eventRequired = false;
                lock (this)
                {
                    if(!_value.Equals(value))
                    {
                        eventRequired = true;
                        _value = value;
                    }
                }
                if (eventRequired && ValueChanged != null)
                {
                    ValueChanged(this, EventArgs.Empty);
                }
            }
        }

        private VALUE_TYPE _value;

        public StatSubject(KEY_TYPE key)
        {
            _key = key;
        }

        public override string ToString()
        {
            StringBuilder sb = new StringBuilder(base.ToString());
            sb.Append(": key=");
            sb.Append(Key.ToString());
            sb.Append("; val=");
            sb.Append(Value.ToString());
            return sb.ToString();
        }
    }
}
