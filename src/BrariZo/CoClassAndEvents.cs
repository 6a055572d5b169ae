// Declarations this type library's files lack, written from what they and their callers use:
// the co-class interface ElneNor (with the error properties), the event interface __ElneNor_Event whose add_/remove_ pairs the
// event provider implements, and the event delegates not among the files. The cash device behind
// the library can't be had here; nothing of it runs.
namespace BrariZo
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// Every parameter is ref with In and Out, so a handler may write new values into Code,
    /// Description and State and they go back to the COM source; ComVisible(false) keeps these
    /// types out of any type library exported from this assembly.
    /// </summary>
    [ComVisible(false)]
    public delegate void __ElneNor_ErrorEventHandler([In] [Out] ref int Code, [In] [Out] ref string Description, [In] [Out] ref byte State);
    /// <summary>
    /// Same ref In/Out shape as the error handler, without the State byte.
    /// </summary>
    [ComVisible(false)]
    public delegate void __ElneNor_WarningEventHandler([In] [Out] ref int Code, [In] [Out] ref string Description);
    /// <summary>
    /// Both values arrive as strings that a handler reads as given and may write back.
    /// </summary>
    [ComVisible(false)]
    public delegate void __ElneNor_LowLevelEventHandler([In] [Out] ref string ValuesInfo, [In] [Out] ref string LevelsInfo);
    [ComVisible(false)]
    public delegate void __ElneNor_MaxCoinsWarningEventHandler([In] [Out] ref string ValuesInfo, [In] [Out] ref string NumberInfo);

    /// <summary>
    /// ComEventInterface ties this .NET event interface to the source interface __ElneNor and to
    /// the provider class, which the runtime creates when a handler is first added through an
    /// ElneNor reference and then hands every add and remove.
    /// </summary>
    [ComEventInterface(typeof(__ElneNor), typeof(__ElneNor_EventProvider)), ComVisible(false)]
    public interface __ElneNor_Event
    {
        /// <summary>
        /// Each event here needs a matching explicit implementation in __ElneNor_EventProvider and
        /// a matching extern event in ElneNorClass, or those classes no longer compile.
        /// </summary>
        event __ElneNor_ErrorEventHandler Error;
        event __ElneNor_WarningEventHandler Warning;
        event __ElneNor_DisabledEventHandler Disabled;
        event __ElneNor_LowLevelEventHandler LowLevel;
        event __ElneNor_ProtectedValueNoteEventHandler ProtectedValueNote;
        /// <summary>
        /// The three Value events keep the _Event suffix here too, matching the class.
        /// </summary>
        event __ElneNor_ValueINEventHandler ValueIN_Event;
        event __ElneNor_ValueOUTEventHandler ValueOUT_Event;
        event __ElneNor_ValueToCashBoxEventHandler ValueToCashBox_Event;
        event __ElneNor_ProcessInterruptedEventHandler ProcessInterrupted;
        event __ElneNor_MaxCoinsWarningEventHandler MaxCoinsWarning;
        event __ElneNor_StateChangeEventHandler StateChange;
        event __ElneNor_PropertiesChangedRemotelyEventHandler PropertiesChangedRemotely;
        event __ElneNor_NoteHeldInBezelEventHandler NoteHeldInBezel;
    }

    /// <summary>
    /// Shares its Guid with ElneNorClass, and CoClass lets C# write new ElneNor() to create an
    /// ElneNorClass instance.
    /// </summary>
    [ComImport, Guid("F543B968-A294-4D2B-9EAA-D7F20ABD0FB3"), CoClass(typeof(ElneNorClass))]
    public interface ElneNor : _ElneNor, __ElneNor_Event
    {
        // The error properties _ElneNor's file lacks (as in ElneNor___v2).
        byte ErrorCode { [DispId(0x680301ee)] get; }
        /// <summary>
        /// BStr marshals the description as a COM BSTR; both dispatch ids must be repeated on the
        /// class's own declarations.
        /// </summary>
        string ErrorDescription { [DispId(0x680301ed)] [return: MarshalAs(UnmanagedType.BStr)] get; }
    }

    public partial class ElneNorClass
    {
        /// <summary>
        /// extern with InternalCall means the runtime supplies the body and routes the call to the
        /// COM object.
        /// </summary>
        public virtual extern byte ErrorCode { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), DispId(0x680301ee)] get; }
        public virtual extern string ErrorDescription { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), DispId(0x680301ed)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// These extern events have no delegate field behind them; the runtime supplies their add
        /// and remove.
        /// </summary>
        public virtual extern event __ElneNor_ErrorEventHandler Error;
        public virtual extern event __ElneNor_WarningEventHandler Warning;
        public virtual extern event __ElneNor_DisabledEventHandler Disabled;
        public virtual extern event __ElneNor_LowLevelEventHandler LowLevel;
        public virtual extern event __ElneNor_ProtectedValueNoteEventHandler ProtectedValueNote;
        // Named apart from the method ValueIN; as tlbimp names such events.
        public virtual extern event __ElneNor_ValueINEventHandler ValueIN_Event;
        // Named apart from the method ValueOUT; as tlbimp names such events.
        public virtual extern event __ElneNor_ValueOUTEventHandler ValueOUT_Event;
        // Named apart from the method ValueToCashBox; as tlbimp names such events.
        public virtual extern event __ElneNor_ValueToCashBoxEventHandler ValueToCashBox_Event;
        public virtual extern event __ElneNor_ProcessInterruptedEventHandler ProcessInterrupted;
        public virtual extern event __ElneNor_MaxCoinsWarningEventHandler MaxCoinsWarning;
        public virtual extern event __ElneNor_StateChangeEventHandler StateChange;
        public virtual extern event __ElneNor_PropertiesChangedRemotelyEventHandler PropertiesChangedRemotely;
        public virtual extern event __ElneNor_NoteHeldInBezelEventHandler NoteHeldInBezel;
    }

    // The event provider's add_/remove_ pairs, joined to the events of __ElneNor_Event.
    internal sealed partial class __ElneNor_EventProvider
    {
        // Called by Dispose: lets go of every sink and of the connection point.
        void Finalize()
        {
            // The lock covers the whole teardown, so the connection point and the sink list are
            // read and cleared as one step.
            lock (this)
            {
                // Null means there is nothing left to release, so a second call returns here and
                // does nothing.
                if (m_ConnectionPoint == null)
                    return;
                // Each sink's cookie goes back to Unadvise so the source stops calling that sink;
                // this must run before the connection point is released below.
                foreach (__ElneNor_SinkHelper sinkHelper in m_aEventSinkHelpers)
                    m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                // Drops this provider's hold on the connection point's runtime wrapper.
                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                // Clearing both fields makes any later call stop at the null check above.
                m_ConnectionPoint = null;
                m_aEventSinkHelpers = null;
            }
        }

        /// <summary>
        /// Subscribing through __ElneNor_Event calls the provider's add_/remove_ pair for that same
        /// event, so each line must name the pair of its own event.
        /// </summary>
        event __ElneNor_ErrorEventHandler __ElneNor_Event.Error { add { add_Error(value); } remove { remove_Error(value); } }
        event __ElneNor_WarningEventHandler __ElneNor_Event.Warning { add { add_Warning(value); } remove { remove_Warning(value); } }
        event __ElneNor_DisabledEventHandler __ElneNor_Event.Disabled { add { add_Disabled(value); } remove { remove_Disabled(value); } }
        event __ElneNor_LowLevelEventHandler __ElneNor_Event.LowLevel { add { add_LowLevel(value); } remove { remove_LowLevel(value); } }
        event __ElneNor_ProtectedValueNoteEventHandler __ElneNor_Event.ProtectedValueNote { add { add_ProtectedValueNote(value); } remove { remove_ProtectedValueNote(value); } }
        /// <summary>
        /// The interface event carries the _Event suffix but the pair does not, so ValueIN_Event
        /// maps to add_ValueIN and remove_ValueIN, as the ValueOUT and ValueToCashBox events below
        /// do.
        /// </summary>
        event __ElneNor_ValueINEventHandler __ElneNor_Event.ValueIN_Event { add { add_ValueIN(value); } remove { remove_ValueIN(value); } }
        event __ElneNor_ValueOUTEventHandler __ElneNor_Event.ValueOUT_Event { add { add_ValueOUT(value); } remove { remove_ValueOUT(value); } }
        event __ElneNor_ValueToCashBoxEventHandler __ElneNor_Event.ValueToCashBox_Event { add { add_ValueToCashBox(value); } remove { remove_ValueToCashBox(value); } }
        event __ElneNor_ProcessInterruptedEventHandler __ElneNor_Event.ProcessInterrupted { add { add_ProcessInterrupted(value); } remove { remove_ProcessInterrupted(value); } }
        event __ElneNor_MaxCoinsWarningEventHandler __ElneNor_Event.MaxCoinsWarning { add { add_MaxCoinsWarning(value); } remove { remove_MaxCoinsWarning(value); } }
        event __ElneNor_StateChangeEventHandler __ElneNor_Event.StateChange { add { add_StateChange(value); } remove { remove_StateChange(value); } }
        event __ElneNor_PropertiesChangedRemotelyEventHandler __ElneNor_Event.PropertiesChangedRemotely { add { add_PropertiesChangedRemotely(value); } remove { remove_PropertiesChangedRemotely(value); } }
        event __ElneNor_NoteHeldInBezelEventHandler __ElneNor_Event.NoteHeldInBezel { add { add_NoteHeldInBezel(value); } remove { remove_NoteHeldInBezel(value); } }
    }
}
