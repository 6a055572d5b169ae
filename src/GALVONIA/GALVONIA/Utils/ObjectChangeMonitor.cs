using System;

namespace GALVONIA.Utils
{
    /// <summary>
    /// 
    /// Changed object encapsulation.
    /// Gives user the possibility to encapsulate individual object (of any type) in order to constantly examine its validity.
    /// </summary>
    internal class ObjectChangeMonitor<OBJECT_TYPE>
    {
        #region Quick Usage
        //  Used whe....
        //      ... some organized data (like structure instance) must be shared by two threads.
        //      ... threads must constantly check if information is properly filled.
        //      ... threads must not have plain access to shared data (or it would need global blocking).
        //      ... some action must be performed when value is set. ({event: Modified})
        //  So...
        //      instead of this:        public volatile OBJECT_TYPE shared_object;      //threads have access to shared_object
        //      do this:                public ObjectChangeMonitor<OBJECT_TYPE> shared_object;      
        //  Other users who has access to this object-monitor public interface:
        //      sender.shared_object.Value = value;             //stores value to changed; isChanged = true
        //      receiver.shared_object.AcceptChanges();         //stores value to not-changed; isChanged = false
        //                             .Value;                  //gets last value assigned
        //                             .IsChanged;              //gets the information whether the value is changed since last call of AcceptChanges
        //                             .ForceValue(newValue);   //force this object to change (don't do it if not necessary...) "newValue" will not be accept as accepted
        //      also, you can register to the event:
        //                             .Modified
        //      so:
        //      you can do something like that:
        //      receiver.shared_object.Modified+= // your event-handling method

        #endregion

        #region Event Parameters
        /// <summary>
        /// Had to be done in this way, so the advanced users of this class has a guard that he can set event to be called by synchro-back to UI
        /// (foreign thread access issue).
        /// 
        /// if user needs to set Synchronizer...
        /// Bind event like this:
        /// 
        /// myObjectMonitorInstance.Modified+= (OnObjectModified_PreSignallHandler);
        /// 
        /// this will be called as a pre-signall.
        /// 
        /// to be inside UI thread:
        /// Let the Modified (event) assign some other private method
        /// 
        /// myObjectMonitorInstance.Modified+= (OnObjectModified_PerhapsWriteEventOverData);
        /// 
        /// and do the writing in the OnObjectModified_PerhapsWriteEventOverData method
        /// let its delegate be like that:
        /// 
        ///  private void OnObjectModified_PerhapsWriteEventOverData(object sender, object oldVal, object newVal)
        ///  {    
        ///      if(this.InvokeRequired)                                                                         // the synchronization
        ///      {                                                                                               //
        ///          OnObjectModified_PerhapsWriteEventOverDataDelegate _d = new OnObjectModified_PerhapsWriteEventOverDataDelegate(OnObjectModified_PerhapsWriteEventOverData);
        ///          this.Invoke(_d, new object[] { sender, oldVal, newVal });                                   //
        ///          return;                                                                                     //
        ///      }                                                                                               //
        ///      
        ///  //THE CODE BELOW HAPPENS IN THE UI SYNCHRONIZED THREAD
        ///  textBox1.Text = "Value = " + myObjectMonitorInstance.Value.ToString() + 
        ///                     " oldValue = " + (oldVal as OBJECT_TYPE ).ToString() +
        ///                     "newValue = " + (newVal as OBJECT_TYPE ).ToString();   
        /// }
        /// </summary>
        public delegate void ModifiedDelegate(object sender, object oldVal, object newVal);
        #endregion

        private ModifiedDelegate _onModified;

        private bool _isChanged = false;
        private OBJECT_TYPE _value;

        #region Event Definition
        public event ModifiedDelegate Modified;
        #endregion

        #region Constructors & Type-implicit Operator
        public ObjectChangeMonitor(ModifiedDelegate OnObjectModified, OBJECT_TYPE initialValue)
        {
            _value = initialValue;
            _onModified = OnObjectModified;
        }

        public ObjectChangeMonitor(OBJECT_TYPE initialValue)
            : this(null, initialValue)
        {
        }

        public ObjectChangeMonitor()
            : this(default(OBJECT_TYPE))
        {
        }

        public static implicit operator OBJECT_TYPE(ObjectChangeMonitor<OBJECT_TYPE> operand)
        {
            return operand.Value;
        }
        #endregion

        #region Properties

        public OBJECT_TYPE Value
        {
            get
            {
                return _value;
            }
            set
            {
                OBJECT_TYPE oldValue = _value;
                if (_value != null)
                {
                    if ((_value.Equals(value)) == false)
                    {
                        _value = value;
                        _isChanged = true;
                        if(_onModified!=null)_onModified(this, oldValue, value);
                        if(Modified!=null)Modified(this, oldValue, value);
                    }
                }
                else
                {
                    if (value != null)
                    {
                        _value = value;
                        _isChanged = true;
                        if (_onModified != null) _onModified(this, oldValue, value);
                        if (Modified != null) Modified(this, oldValue, value);
                    }
                }
            }
        }

        public void ForceValue(OBJECT_TYPE value)
        {
            _value = value;
            _isChanged = false;
        }

        public Type MonitoredType
        {
            get 
            {
                return typeof(OBJECT_TYPE);
            }
        }

        public void AcceptChanges()
        {
            _isChanged = false;
        }

        public bool IsChanged 
        {
            get
            {
                return _isChanged;
            }
        }
        #endregion
    }
}
