/*
 * Declares the managed side of a COM type library: two creatable COM class wrappers, the dispatch
 * interfaces they implement, and the enums their members use. Each wrapper method is extern, so a
 * call goes through the runtime to the COM object and no managed body runs. Each class and its
 * matching interface must keep the same DispId for each member, because calls over IDispatch are
 * matched by that number. Enum values cross to the COM side as plain integers, so every member's
 * number must stay as it is.
 */
namespace EldaTor
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// With no explicit values, DEVICE_TYPE_LEO is 0 and DEVICE_TYPE_DON is 1. Inserting or
    /// reordering members would change the numbers the COM side receives.
    /// </summary>
    [Guid("BACFACBD-C75F-4894-AD58-00F48BF4C2C8")]
    public enum DEVICE_TYPES
    {
        DEVICE_TYPE_LEO,
        DEVICE_TYPE_DON
    }

    /// <summary>
    /// ComImport with this Guid lets new create the COM object through the runtime. ClassInterface
    /// value 0 (None) means no class interface is generated, so callers reach the object through
    /// its implemented interfaces. TypeLibType 2 is the creatable flag.
    /// </summary>
    [ComImport, TypeLibType((short) 2), Guid("88FFDB1B-A11E-4F2B-AB9D-9B23BB8B3FD9"), ClassInterface((short) 0)]
    public class FaxDataClass : IFAXData, FaxData
    {
        /// <summary>
        /// Both arguments are passed by reference as VARIANTs, so the COM side can write both
        /// results back into the caller's variables in one call.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(1)]
        public virtual extern void GetFAXCoordinates([MarshalAs(UnmanagedType.Struct)] ref object XCoords, [MarshalAs(UnmanagedType.Struct)] ref object YCoords);
        /// <summary>
        /// The result comes back as a BSTR, which the marshaler turns into a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2)] [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetEpsonTMT88DataStrobe();
        /// <summary>
        /// The object here is a VARIANT, so the caller must inspect or cast the boxed value; its
        /// runtime type is decided by the COM side.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(3)] [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object GetFAXCoordinatesX();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(4)] [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object GetFAXCoordinatesY();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(5)] [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object GetEpsonTMT88DataStrobeArray();
    }

    [Guid("470E3A4F-FB87-4D1B-A253-A51C37F99208")]
    public enum HERMES_DISPLAY_TYPES
    {
        HERMES_DISPLAY_SOLO,
        HERMES_DISPLAY_SOLT
    }

    /// <summary>
    /// InterfaceType 2 makes this interface dispatch-only, so members are invoked through IDispatch
    /// by DispId rather than by vtable slot. TypeLibType 0x1000 marks it dispatchable. These
    /// DispIds must equal those on FaxDataClass.
    /// </summary>
    [ComImport, Guid("4E0D4EE8-FE7F-4625-833C-19E081CAEF7D"), InterfaceType((short) 2), TypeLibType(0x1000)]
    public interface IFAXData
    {
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(1)]
        void GetFAXCoordinates([MarshalAs(UnmanagedType.Struct)] ref object XCoords, [MarshalAs(UnmanagedType.Struct)] ref object YCoords);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2)] [return: MarshalAs(UnmanagedType.BStr)]
        string GetEpsonTMT88DataStrobe();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(3)] [return: MarshalAs(UnmanagedType.Struct)]
        object GetFAXCoordinatesX();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(4)] [return: MarshalAs(UnmanagedType.Struct)]
        object GetFAXCoordinatesY();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(5)] [return: MarshalAs(UnmanagedType.Struct)]
        object GetEpsonTMT88DataStrobeArray();
    }

    /// <summary>
    /// Each member is a SpecialName getter that takes an Index, so it is read as an indexed
    /// property. The DispIds start at 5 and must match those on ListClosedDataClass.
    /// </summary>
    [ComImport, Guid("6620739A-5B24-442E-A6CF-2975A3DAD5DA"), TypeLibType(0x1000), InterfaceType((short) 2)]
    public interface IListClosedData
    {
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), SpecialName, DispId(5)] [return: MarshalAs(UnmanagedType.Struct)]
        object get_SelectedListItems([In] int Index);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), SpecialName, DispId(6)] [return: MarshalAs(UnmanagedType.Struct)]
        object get_SelectedListItemMultipliers([In] int Index);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), SpecialName, DispId(7)] [return: MarshalAs(UnmanagedType.Struct)]
        object get_SelectedListItemData([In] int Index);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), SpecialName, DispId(8)] [return: MarshalAs(UnmanagedType.Struct)]
        object get_SelectedListItemButtonNr([In] int Index);
        /// <summary>
        /// The enum is returned directly, so a number with no matching member, such as 0 or 3,
        /// still arrives as that raw value.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), SpecialName, DispId(9)]
        LIST_CLOSING_REASONS get_ListClosingReason([In] int Index);
    }

    /// <summary>
    /// The values are explicit and have gaps: 0 and 3 have no name. Code should compare against
    /// members rather than assume a continuous range. default(LIST_CLOSING_REASONS) is 0, which
    /// matches no member.
    /// </summary>
    [Guid("DBA4400F-BB34-47BA-B514-51E6907F636E")]
    public enum LIST_CLOSING_REASONS
    {
        LIST_CLOSING_REASON_UNKNOWN = -2,
        LIST_CLOSING_REASON_NOT_CLOSED_YET = -1,
        LIST_CLOSING_REASON_BUTTON_OK = 1,
        LIST_CLOSING_REASON_MENU_CARD_PRESSED = 2,
        LIST_CLOSING_REASON_ITEM_SELECTED = 4,
        LIST_CLOSING_REASON_BUTTON_X = 0xff
    }

    [ComImport, TypeLibType((short) 2), ClassInterface((short) 0), Guid("CF70C9D6-50F3-41BD-87D7-E5A8EEA42624")]
    public class ListClosedDataClass : IListClosedData, ListClosedData
    {
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), SpecialName, DispId(5)] [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_SelectedListItems([In] int Index);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), SpecialName, DispId(6)] [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_SelectedListItemMultipliers([In] int Index);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), SpecialName, DispId(7)] [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_SelectedListItemData([In] int Index);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), SpecialName, DispId(8)] [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_SelectedListItemButtonNr([In] int Index);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), SpecialName, DispId(9)]
        public virtual extern LIST_CLOSING_REASONS get_ListClosingReason([In] int Index);
    }

    /// <summary>
    /// Numbering starts at 1, so a default-initialized value of 0 matches no member.
    /// </summary>
    [Guid("9005CBB7-EF78-4455-885B-CBAFE8681886")]
    public enum MSG_BOX_CLOSING_REASONS
    {
        MSG_BOX_CLOSING_REASON_BUTTON_YES = 1,
        MSG_BOX_CLOSING_REASON_BUTTON_NO = 2,
        MSG_BOX_CLOSING_REASON_BUTTON_OK = 3,
        MSG_BOX_CLOSING_REASON_BUTTON_CANCLE = 4
    }

    /// <summary>
    /// Only 3, 4 and 5 are named, so a default value of 0 is not a member.
    /// </summary>
    [Guid("301A16DE-FBCD-426A-8C0C-1DC656A7152D")]
    public enum NUMPAD_CLOSING_REASONS
    {
        NUMPAD_CLOSING_REASON_BUTTON_OK = 3,
        NUMPAD_CLOSING_REASON_BUTTON_CANCLE = 4,
        NUMPAD_CLOSING_REASON_BUTTON_X = 5
    }

    /// <summary>
    /// SUCCESS is 128 while TIMEOUT is 0, so default(ORDER_CARD_READ_STATES) and any unassigned
    /// field of this type read as TIMEOUT.
    /// </summary>
    [Guid("273CF402-56B3-490C-B697-B63DBA956A3A")]
    public enum ORDER_CARD_READ_STATES
    {
        ORDER_CARD_READ_STATE_SUCCESS = 0x80,
        ORDER_CARD_READ_STATE_TIMEOUT = 0,
        ORDER_CARD_READ_STATE_ABORTED = 1
    }
}
