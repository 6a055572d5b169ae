/*
 * Receives callbacks through the _DZalmetroEvents interface and hands each one to a .NET delegate.
 * _DZalmetroEvents_SinkHelper keeps one public delegate field per callback. Each interface method
 * checks its own field and, when it is set, calls it with the same arguments in the same order; a
 * callback with no delegate assigned does nothing. The callbacks are independent of one another,
 * and the only other state is the m_dwCookie integer, which the class itself never reads. The
 * constructor is internal, so instances are created by code with access to this assembly's
 * internal members, which then assigns the fields it needs.
 */
namespace EldaTor
{
    /// <summary>
    /// FHidden marks the type as hidden in any type library made from it. ClassInterfaceType.None
    /// stops COM interop from generating a class interface, so COM clients reach the object only
    /// through the interfaces it implements, here _DZalmetroEvents.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public sealed class _DZalmetroEvents_SinkHelper : _DZalmetroEvents
    {
        
        /// <summary>
        /// Each m_...Delegate field holds the handler for the interface method with the matching
        /// name and starts as null. A delegate field can hold a combined delegate, so several
        /// handlers can be attached to one callback with +=. They run in the order they were
        /// combined, and the callback returns only after all of them finish.
        /// </summary>
        public _DZalmetroEvents_notifyconnectionEventHandler m_notifyconnectionDelegate;
        
        public _DZalmetroEvents_receivedtelegramEventHandler m_receivedtelegramDelegate;
        
        public _DZalmetroEvents_RouterPowerOnReceivedEventHandler m_RouterPowerOnReceivedDelegate;
        
        public _DZalmetroEvents_DeviceNakTimeoutEventHandler m_DeviceNakTimeoutDelegate;
        
        public _DZalmetroEvents_DevicePowerOffEventHandler m_DevicePowerOffDelegate;
        
        public _DZalmetroEvents_ZalmetroErrorEventHandler m_ZalmetroErrorDelegate;
        
        public _DZalmetroEvents_TelegramAvailableEventHandler m_TelegramAvailableDelegate;
        
        public _DZalmetroEvents_TelegramSentEventHandler m_TelegramSentDelegate;
        
        public _DZalmetroEvents_ReceivedTelegram2EventHandler m_ReceivedTelegram2Delegate;
        
        public _DZalmetroEvents_TouchButtonPressedEventHandler m_TouchButtonPressedDelegate;
        
        public _DZalmetroEvents_NumpadClosedEventHandler m_NumpadClosedDelegate;
        
        public _DZalmetroEvents_MsgBoxClosedEventHandler m_MsgBoxClosedDelegate;
        
        public _DZalmetroEvents_ListItemSelectedEventHandler m_ListItemSelectedDelegate;
        
        public _DZalmetroEvents_ListClosedEventHandler m_ListClosedDelegate;
        
        public _DZalmetroEvents_KeybInstrEventHandler m_KeybInstrDelegate;
        
        public _DZalmetroEvents_KeybStringInstrEventHandler m_KeybStringInstrDelegate;
        
        public _DZalmetroEvents_DONPowerOnEventHandler m_DONPowerOnDelegate;
        
        public _DZalmetroEvents_LEOPowerOnEventHandler m_LEOPowerOnDelegate;
        
        public _DZalmetroEvents_OMTKeyPowerOnEventHandler m_OMTKeyPowerOnDelegate;
        
        public _DZalmetroEvents_OMTKeyboardPowerOnEventHandler m_OMTKeyboardPowerOnDelegate;
        
        public _DZalmetroEvents_OMTKeyRemovedEventHandler m_OMTKeyRemovedDelegate;
        
        public _DZalmetroEvents_OrderCardReadEventHandler m_OrderCardReadDelegate;
        
        public _DZalmetroEvents_DONStatusParamsEventHandler m_DONStatusParamsDelegate;
        
        public _DZalmetroEvents_GalvoniaPowerOffInstrEventHandler m_GalvoniaPowerOffInstrDelegate;
        
        public _DZalmetroEvents_FAXReceivedEventHandler m_FAXReceivedDelegate;
        
        public _DZalmetroEvents_FAXReceived2EventHandler m_FAXReceived2Delegate;
        
        public _DZalmetroEvents_ZalmetroError2EventHandler m_ZalmetroError2Delegate;
        
        public _DZalmetroEvents_MAXPowerOnEventHandler m_MAXPowerOnDelegate;
        
        public _DZalmetroEvents_MAXStatusParamsEventHandler m_MAXStatusParamsDelegate;
        
        public _DZalmetroEvents_LEO2PowerOnEventHandler m_LEO2PowerOnDelegate;
        
        public _DZalmetroEvents_LEO2StatusParamsEventHandler m_LEO2StatusParamsDelegate;
        
        public _DZalmetroEvents_HermesPowerOnEventHandler m_HermesPowerOnDelegate;
        
        public _DZalmetroEvents_HermesCMDBlockReceivedEventHandler m_HermesCMDBlockReceivedDelegate;
        
        /// <summary>
        /// A plain public integer that the constructor sets to 0. Nothing in this class reads or
        /// changes it afterwards, so any other value it holds is stored there by other code.
        /// </summary>
        public int m_dwCookie;
        
        /// <summary>
        /// Like every method below, this tests the field before calling it, so an unset handler
        /// causes no NullReferenceException. Only the delegate is checked, not the arguments. If a
        /// handler throws, the exception leaves this method and reaches whoever called the
        /// interface method.
        /// </summary>
        public void notifyconnection()
        {
            if ((this.m_notifyconnectionDelegate != null))
            {
                this.m_notifyconnectionDelegate();
            }
        }
        
        public void receivedtelegram(string a)
        {
            if ((this.m_receivedtelegramDelegate != null))
            {
                this.m_receivedtelegramDelegate(a);
            }
        }
        
        public void RouterPowerOnReceived(int a)
        {
            if ((this.m_RouterPowerOnReceivedDelegate != null))
            {
                this.m_RouterPowerOnReceivedDelegate(a);
            }
        }
        
        public void DeviceNakTimeout(int a)
        {
            if ((this.m_DeviceNakTimeoutDelegate != null))
            {
                this.m_DeviceNakTimeoutDelegate(a);
            }
        }
        
        public void DevicePowerOff(int a)
        {
            if ((this.m_DevicePowerOffDelegate != null))
            {
                this.m_DevicePowerOffDelegate(a);
            }
        }
        
        public void ZalmetroError(int a)
        {
            if ((this.m_ZalmetroErrorDelegate != null))
            {
                this.m_ZalmetroErrorDelegate(a);
            }
        }
        
        public void TelegramAvailable()
        {
            if ((this.m_TelegramAvailableDelegate != null))
            {
                this.m_TelegramAvailableDelegate();
            }
        }
        
        public void TelegramSent(int a, string b)
        {
            if ((this.m_TelegramSentDelegate != null))
            {
                this.m_TelegramSentDelegate(a, b);
            }
        }
        
        /// <summary>
        /// a is passed by ref into the delegate, so a value the handler assigns lands in this
        /// method's a and from there in the caller's variable. With combined handlers, each one
        /// sees the value left by the one before. For example, if the first sets a to "X", the
        /// second receives "X", and the caller ends with whatever the last handler assigned.
        /// </summary>
        public void ReceivedTelegram2(ref string a, int b, int c)
        {
            if ((this.m_ReceivedTelegram2Delegate != null))
            {
                this.m_ReceivedTelegram2Delegate(ref a, b, c);
            }
        }
        
        /// <summary>
        /// The arguments reach the handler in the same positions, including the short values and
        /// the TOUCH_TYPES enum, with no conversion or range check.
        /// </summary>
        public void TouchButtonPressed(int a, short b, TOUCH_TYPES c, short d)
        {
            if ((this.m_TouchButtonPressedDelegate != null))
            {
                this.m_TouchButtonPressedDelegate(a, b, c, d);
            }
        }
        
        /// <summary>
        /// c follows the same write-back rule as ReceivedTelegram2. When no handler is set, c keeps
        /// the value the caller passed in, because nothing assigns it.
        /// </summary>
        public void NumpadClosed(int a, NUMPAD_CLOSING_REASONS b, ref string c)
        {
            if ((this.m_NumpadClosedDelegate != null))
            {
                this.m_NumpadClosedDelegate(a, b, ref c);
            }
        }
        
        public void MsgBoxClosed(int a, MSG_BOX_CLOSING_REASONS b)
        {
            if ((this.m_MsgBoxClosedDelegate != null))
            {
                this.m_MsgBoxClosedDelegate(a, b);
            }
        }
        
        /// <summary>
        /// f is typed object, so it is forwarded as the same reference without being inspected or
        /// converted. b is by ref and is written back as in ReceivedTelegram2.
        /// </summary>
        public void ListItemSelected(int a, ref string b, int c, int d, LIST_CLOSING_REASONS e, object f)
        {
            if ((this.m_ListItemSelectedDelegate != null))
            {
                this.m_ListItemSelectedDelegate(a, ref b, c, d, e, f);
            }
        }
        
        public void ListClosed(int a, ListClosedData b, LIST_CLOSING_REASONS c)
        {
            if ((this.m_ListClosedDelegate != null))
            {
                this.m_ListClosedDelegate(a, b, c);
            }
        }
        
        public void KeybInstr(int a, short b)
        {
            if ((this.m_KeybInstrDelegate != null))
            {
                this.m_KeybInstrDelegate(a, b);
            }
        }
        
        /// <summary>
        /// Both c and d are by ref, so a handler can change either one or both, and each change is
        /// written back on its own.
        /// </summary>
        public void KeybStringInstr(int a, short b, ref string c, ref string d)
        {
            if ((this.m_KeybStringInstrDelegate != null))
            {
                this.m_KeybStringInstrDelegate(a, b, ref c, ref d);
            }
        }
        
        /// <summary>
        /// All twelve arguments are forwarded by position. Six are int and three are short, so
        /// swapping two of the same type here or in the delegate type still compiles. The order in
        /// this call must therefore match the delegate type exactly.
        /// </summary>
        public void DONPowerOn(int a, float b, bool c, bool d, int e, int f, int g, short h, short i, short j, int k, int l)
        {
            if ((this.m_DONPowerOnDelegate != null))
            {
                this.m_DONPowerOnDelegate(a, b, c, d, e, f, g, h, i, j, k, l);
            }
        }
        
        public void LEOPowerOn(int a, float b, bool c, bool d)
        {
            if ((this.m_LEOPowerOnDelegate != null))
            {
                this.m_LEOPowerOnDelegate(a, b, c, d);
            }
        }
        
        public void OMTKeyPowerOn(int a, ref string b)
        {
            if ((this.m_OMTKeyPowerOnDelegate != null))
            {
                this.m_OMTKeyPowerOnDelegate(a, ref b);
            }
        }
        
        public void OMTKeyboardPowerOn(int a)
        {
            if ((this.m_OMTKeyboardPowerOnDelegate != null))
            {
                this.m_OMTKeyboardPowerOnDelegate(a);
            }
        }
        
        public void OMTKeyRemoved(int a)
        {
            if ((this.m_OMTKeyRemovedDelegate != null))
            {
                this.m_OMTKeyRemovedDelegate(a);
            }
        }
        
        public void OrderCardRead(int a, ORDER_CARD_READ_STATES b, ref string c)
        {
            if ((this.m_OrderCardReadDelegate != null))
            {
                this.m_OrderCardReadDelegate(a, b, ref c);
            }
        }
        
        /// <summary>
        /// Same twelve-parameter shape as DONPowerOn but routed to its own field. A handler
        /// attached to one of them is not called for the other.
        /// </summary>
        public void DONStatusParams(int a, float b, bool c, bool d, int e, int f, int g, short h, short i, short j, int k, int l)
        {
            if ((this.m_DONStatusParamsDelegate != null))
            {
                this.m_DONStatusParamsDelegate(a, b, c, d, e, f, g, h, i, j, k, l);
            }
        }
        
        public void GalvoniaPowerOffInstr(int a)
        {
            if ((this.m_GalvoniaPowerOffInstrDelegate != null))
            {
                this.m_GalvoniaPowerOffInstrDelegate(a);
            }
        }
        
        public void FAXReceived(int a, FaxData b)
        {
            if ((this.m_FAXReceivedDelegate != null))
            {
                this.m_FAXReceivedDelegate(a, b);
            }
        }
        
        /// <summary>
        /// This is separate from FAXReceived: a handler on m_FAXReceivedDelegate is not called
        /// here, and this callback carries the extra int c.
        /// </summary>
        public void FAXReceived2(int a, FaxData b, int c)
        {
            if ((this.m_FAXReceived2Delegate != null))
            {
                this.m_FAXReceived2Delegate(a, b, c);
            }
        }
        
        /// <summary>
        /// b is by ref, so a handler may replace the string and the caller sees the replacement.
        /// </summary>
        public void ZalmetroError2(int a, ref string b)
        {
            if ((this.m_ZalmetroError2Delegate != null))
            {
                this.m_ZalmetroError2Delegate(a, ref b);
            }
        }
        
        public void MAXPowerOn(int a, MaxData b)
        {
            if ((this.m_MAXPowerOnDelegate != null))
            {
                this.m_MAXPowerOnDelegate(a, b);
            }
        }
        
        public void MAXStatusParams(int a, MaxData b)
        {
            if ((this.m_MAXStatusParamsDelegate != null))
            {
                this.m_MAXStatusParamsDelegate(a, b);
            }
        }
        
        public void LEO2PowerOn(int a, LEO2Data b)
        {
            if ((this.m_LEO2PowerOnDelegate != null))
            {
                this.m_LEO2PowerOnDelegate(a, b);
            }
        }
        
        public void LEO2StatusParams(int a, LEO2Data b)
        {
            if ((this.m_LEO2StatusParamsDelegate != null))
            {
                this.m_LEO2StatusParamsDelegate(a, b);
            }
        }
        
        public void HermesPowerOn(int a, HermesData b)
        {
            if ((this.m_HermesPowerOnDelegate != null))
            {
                this.m_HermesPowerOnDelegate(a, b);
            }
        }
        
        /// <summary>
        /// d is the only by-ref argument. a, b and c are passed by value, so changing them inside
        /// the handler has no effect here.
        /// </summary>
        public void HermesCMDBlockReceived(int a, int b, int c, ref string d)
        {
            if ((this.m_HermesCMDBlockReceivedDelegate != null))
            {
                this.m_HermesCMDBlockReceivedDelegate(a, b, c, ref d);
            }
        }
        
        /// <summary>
        /// Class fields already start as null and 0. The explicit assignments state that a new
        /// helper has no handler attached, so every callback does nothing until code sets the
        /// matching field.
        /// </summary>
        internal _DZalmetroEvents_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_notifyconnectionDelegate = null;
            this.m_receivedtelegramDelegate = null;
            this.m_RouterPowerOnReceivedDelegate = null;
            this.m_DeviceNakTimeoutDelegate = null;
            this.m_DevicePowerOffDelegate = null;
            this.m_ZalmetroErrorDelegate = null;
            this.m_TelegramAvailableDelegate = null;
            this.m_TelegramSentDelegate = null;
            this.m_ReceivedTelegram2Delegate = null;
            this.m_TouchButtonPressedDelegate = null;
            this.m_NumpadClosedDelegate = null;
            this.m_MsgBoxClosedDelegate = null;
            this.m_ListItemSelectedDelegate = null;
            this.m_ListClosedDelegate = null;
            this.m_KeybInstrDelegate = null;
            this.m_KeybStringInstrDelegate = null;
            this.m_DONPowerOnDelegate = null;
            this.m_LEOPowerOnDelegate = null;
            this.m_OMTKeyPowerOnDelegate = null;
            this.m_OMTKeyboardPowerOnDelegate = null;
            this.m_OMTKeyRemovedDelegate = null;
            this.m_OrderCardReadDelegate = null;
            this.m_DONStatusParamsDelegate = null;
            this.m_GalvoniaPowerOffInstrDelegate = null;
            this.m_FAXReceivedDelegate = null;
            this.m_FAXReceived2Delegate = null;
            this.m_ZalmetroError2Delegate = null;
            this.m_MAXPowerOnDelegate = null;
            this.m_MAXStatusParamsDelegate = null;
            this.m_LEO2PowerOnDelegate = null;
            this.m_LEO2StatusParamsDelegate = null;
            this.m_HermesPowerOnDelegate = null;
            this.m_HermesCMDBlockReceivedDelegate = null;
        }
    }
}
