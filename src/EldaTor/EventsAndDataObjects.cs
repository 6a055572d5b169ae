// Declarations this type library's files lack, written from what they and their callers use:
// the event interface _DZalmetroEvents that the sink helper implements, its event delegates, the
// co-class interfaces of the data objects, and TOUCH_TYPES. The control behind the library is a
// device that can't be had here; nothing of it runs.
namespace EldaTor
{
    using System;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Each delegate here matches the _DZalmetroEvents method of the same name, parameter for
    /// parameter, so a handler added to the .NET event gets the same arguments the sink receives.
    /// ComVisible(false) keeps these .NET-only types out of the assembly's COM view.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DZalmetroEvents_notifyconnectionEventHandler();

    [ComVisible(false)]
    public delegate void _DZalmetroEvents_receivedtelegramEventHandler(string a);

    [ComVisible(false)]
    public delegate void _DZalmetroEvents_RouterPowerOnReceivedEventHandler(int a);

    [ComVisible(false)]
    public delegate void _DZalmetroEvents_DeviceNakTimeoutEventHandler(int a);

    [ComVisible(false)]
    public delegate void _DZalmetroEvents_DevicePowerOffEventHandler(int a);

    [ComVisible(false)]
    public delegate void _DZalmetroEvents_ZalmetroErrorEventHandler(int a);

    /// <summary>
    /// Takes no arguments, like notifyconnection, so the call itself is the whole message.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DZalmetroEvents_TelegramAvailableEventHandler();

    [ComVisible(false)]
    public delegate void _DZalmetroEvents_TelegramSentEventHandler(int a, string b);

    /// <summary>
    /// The string comes by reference, so a handler may assign a new value to it, and that value
    /// flows back through the sink to the side that raised the event.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DZalmetroEvents_ReceivedTelegram2EventHandler(ref string a, int b, int c);

    [ComVisible(false)]
    public delegate void _DZalmetroEvents_TouchButtonPressedEventHandler(int a, short b, TOUCH_TYPES c, short d);

    /// <summary>
    /// c is by reference, like every string parameter marked ref in this file, so a handler's
    /// change to it goes back through the call.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DZalmetroEvents_NumpadClosedEventHandler(int a, NUMPAD_CLOSING_REASONS b, ref string c);

    [ComVisible(false)]
    public delegate void _DZalmetroEvents_MsgBoxClosedEventHandler(int a, MSG_BOX_CLOSING_REASONS b);

    /// <summary>
    /// f is a plain object, which COM passes as a VARIANT, so its run-time type is whatever the
    /// control puts in it and a handler must check before casting.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DZalmetroEvents_ListItemSelectedEventHandler(int a, ref string b, int c, int d, LIST_CLOSING_REASONS e, object f);

    [ComVisible(false)]
    public delegate void _DZalmetroEvents_ListClosedEventHandler(int a, ListClosedData b, LIST_CLOSING_REASONS c);

    [ComVisible(false)]
    public delegate void _DZalmetroEvents_KeybInstrEventHandler(int a, short b);

    [ComVisible(false)]
    public delegate void _DZalmetroEvents_KeybStringInstrEventHandler(int a, short b, ref string c, ref string d);

    /// <summary>
    /// Has the same twelve parameters as DONStatusParams, in the same order and with the same
    /// types. A change to either signature must also be made in the matching interface method, or
    /// the sink's implementation no longer lines up.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DZalmetroEvents_DONPowerOnEventHandler(int a, float b, bool c, bool d, int e, int f, int g, short h, short i, short j, int k, int l);

    [ComVisible(false)]
    public delegate void _DZalmetroEvents_LEOPowerOnEventHandler(int a, float b, bool c, bool d);

    [ComVisible(false)]
    public delegate void _DZalmetroEvents_OMTKeyPowerOnEventHandler(int a, ref string b);

    [ComVisible(false)]
    public delegate void _DZalmetroEvents_OMTKeyboardPowerOnEventHandler(int a);

    [ComVisible(false)]
    public delegate void _DZalmetroEvents_OMTKeyRemovedEventHandler(int a);

    [ComVisible(false)]
    public delegate void _DZalmetroEvents_OrderCardReadEventHandler(int a, ORDER_CARD_READ_STATES b, ref string c);

    [ComVisible(false)]
    public delegate void _DZalmetroEvents_DONStatusParamsEventHandler(int a, float b, bool c, bool d, int e, int f, int g, short h, short i, short j, int k, int l);

    [ComVisible(false)]
    public delegate void _DZalmetroEvents_GalvoniaPowerOffInstrEventHandler(int a);

    /// <summary>
    /// FAXReceived2 takes the same int and FaxData pair plus a third int.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DZalmetroEvents_FAXReceivedEventHandler(int a, FaxData b);

    [ComVisible(false)]
    public delegate void _DZalmetroEvents_FAXReceived2EventHandler(int a, FaxData b, int c);

    [ComVisible(false)]
    public delegate void _DZalmetroEvents_ZalmetroError2EventHandler(int a, ref string b);

    /// <summary>
    /// MAXPowerOn and MAXStatusParams share one signature, and so do the LEO2 pair below.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DZalmetroEvents_MAXPowerOnEventHandler(int a, MaxData b);

    [ComVisible(false)]
    public delegate void _DZalmetroEvents_MAXStatusParamsEventHandler(int a, MaxData b);

    [ComVisible(false)]
    public delegate void _DZalmetroEvents_LEO2PowerOnEventHandler(int a, LEO2Data b);

    [ComVisible(false)]
    public delegate void _DZalmetroEvents_LEO2StatusParamsEventHandler(int a, LEO2Data b);

    [ComVisible(false)]
    public delegate void _DZalmetroEvents_HermesPowerOnEventHandler(int a, HermesData b);

    [ComVisible(false)]
    public delegate void _DZalmetroEvents_HermesCMDBlockReceivedEventHandler(int a, int b, int c, ref string d);

    /// <summary>
    /// The interface is pure IDispatch, so the control reaches these methods through Invoke by
    /// DispId, not through a vtable. The numbers run 1 to 33 in declaration order and must match
    /// the control's event source; changing one sends that event to the wrong method or drops it.
    /// FHidden keeps the interface out of type browsers.
    /// </summary>
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    public interface _DZalmetroEvents
    {
        [DispId(1)]
        void notifyconnection();
        [DispId(2)]
        void receivedtelegram(string a);
        [DispId(3)]
        void RouterPowerOnReceived(int a);
        [DispId(4)]
        void DeviceNakTimeout(int a);
        [DispId(5)]
        void DevicePowerOff(int a);
        [DispId(6)]
        void ZalmetroError(int a);
        [DispId(7)]
        void TelegramAvailable();
        [DispId(8)]
        void TelegramSent(int a, string b);
        /// <summary>
        /// The only event whose first parameter is a by-reference string rather than an int.
        /// </summary>
        [DispId(9)]
        void ReceivedTelegram2(ref string a, int b, int c);
        [DispId(10)]
        void TouchButtonPressed(int a, short b, TOUCH_TYPES c, short d);
        [DispId(11)]
        void NumpadClosed(int a, NUMPAD_CLOSING_REASONS b, ref string c);
        [DispId(12)]
        void MsgBoxClosed(int a, MSG_BOX_CLOSING_REASONS b);
        [DispId(13)]
        void ListItemSelected(int a, ref string b, int c, int d, LIST_CLOSING_REASONS e, object f);
        [DispId(14)]
        void ListClosed(int a, ListClosedData b, LIST_CLOSING_REASONS c);
        [DispId(15)]
        void KeybInstr(int a, short b);
        [DispId(16)]
        void KeybStringInstr(int a, short b, ref string c, ref string d);
        /// <summary>
        /// Dispatch passes these twelve arguments by position only. Their order and types must
        /// match the delegate and what the control sends, or values land in the wrong parameters or
        /// the call fails to convert.
        /// </summary>
        [DispId(17)]
        void DONPowerOn(int a, float b, bool c, bool d, int e, int f, int g, short h, short i, short j, int k, int l);
        [DispId(18)]
        void LEOPowerOn(int a, float b, bool c, bool d);
        [DispId(19)]
        void OMTKeyPowerOn(int a, ref string b);
        [DispId(20)]
        void OMTKeyboardPowerOn(int a);
        [DispId(21)]
        void OMTKeyRemoved(int a);
        [DispId(22)]
        void OrderCardRead(int a, ORDER_CARD_READ_STATES b, ref string c);
        [DispId(23)]
        void DONStatusParams(int a, float b, bool c, bool d, int e, int f, int g, short h, short i, short j, int k, int l);
        [DispId(24)]
        void GalvoniaPowerOffInstr(int a);
        [DispId(25)]
        void FAXReceived(int a, FaxData b);
        [DispId(26)]
        void FAXReceived2(int a, FaxData b, int c);
        [DispId(27)]
        void ZalmetroError2(int a, ref string b);
        [DispId(28)]
        void MAXPowerOn(int a, MaxData b);
        [DispId(29)]
        void MAXStatusParams(int a, MaxData b);
        [DispId(30)]
        void LEO2PowerOn(int a, LEO2Data b);
        [DispId(31)]
        void LEO2StatusParams(int a, LEO2Data b);
        [DispId(32)]
        void HermesPowerOn(int a, HermesData b);
        /// <summary>
        /// DispId 33 closes the numbering. Whatever implements this interface must supply all 33
        /// methods, so a method added here must be added there too.
        /// </summary>
        [DispId(33)]
        void HermesCMDBlockReceived(int a, int b, int c, ref string d);
    }

    /// <summary>
    /// CoClass lets code write new FaxData(), which the compiler turns into creating FaxDataClass.
    /// The Guid is the interface's COM identity and has to stay as it is for the cast from the
    /// control's object to succeed.
    /// </summary>
    [ComImport, Guid("4E0D4EE8-FE7F-4625-833C-19E081CAEF7D"), CoClass(typeof(FaxDataClass))]
    public interface FaxData : IFAXData
    {
    }

    /// <summary>
    /// Works the same way as FaxData: new ListClosedData() creates ListClosedDataClass, and
    /// ListClosed hands this interface to its handler.
    /// </summary>
    [ComImport, Guid("6620739A-5B24-442E-A6CF-2975A3DAD5DA"), CoClass(typeof(ListClosedDataClass))]
    public interface ListClosedData : IListClosedData
    {
    }

    /// <summary>
    /// MaxData, LEO2Data and HermesData declare no members. A handler can pass the object on, but
    /// reading anything from it has to be late-bound by name, through dynamic or reflection.
    /// </summary>
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface MaxData
    {
    }

    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface LEO2Data
    {
    }

    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface HermesData
    {
    }

    /// <summary>
    /// With no members, a TOUCH_TYPES value is only its underlying int. Whatever number the control
    /// sends reaches TouchButtonPressed unchanged, and ToString prints just the digits.
    /// </summary>
    public enum TOUCH_TYPES
    {
    }
}
