/*
 * Bridges COM connection-point events to .NET delegates. The event provider wraps an object's
 * IConnectionPointContainer. Each add_ method registers one new sink object with the connection
 * point, and each remove_ method unregisters one. A sink implements the __ElneNor callback
 * interface and forwards each callback, by reference, to the single delegate stored in it, doing
 * nothing when that delegate is unset. The provider looks up the connection point lazily on the
 * first add, keeps every live sink in a list, and releases the connection point once the last sink
 * is removed, so a later add starts over. Every add and remove call locks the provider, which
 * serializes changes to the shared connection point and sink list.
 */
namespace BrariZo
{
    #region Sink Helper

    /// <summary>
    /// The provider hands this callback object to the connection point. The attributes expose no
    /// class interface, so COM sees only the implemented __ElneNor interface, and they mark the
    /// type hidden in type library browsers. Each instance created by the provider's add_ methods
    /// has exactly one delegate field set, so one sink serves one handler for one event.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibType( System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public sealed class __ElneNor_SinkHelper : __ElneNor
    {
        /// <summary>
        /// Target of Error callbacks. It is public so the provider can assign it right after Advise
        /// and compare it later in remove_Error. While it is null, Error callbacks on this sink are
        /// ignored.
        /// </summary>
        public __ElneNor_ErrorEventHandler m_ErrorDelegate;

        /// <summary>
        /// Each delegate field pairs with the sink method of the same event name and with one
        /// add_/remove_ pair in the provider. A sink created by the provider has at most one of
        /// these fields non-null.
        /// </summary>
        public __ElneNor_WarningEventHandler m_WarningDelegate;

        public __ElneNor_DisabledEventHandler m_DisabledDelegate;

        public __ElneNor_LowLevelEventHandler m_LowLevelDelegate;

        public __ElneNor_ProtectedValueNoteEventHandler m_ProtectedValueNoteDelegate;

        public __ElneNor_ValueINEventHandler m_ValueINDelegate;

        public __ElneNor_ValueOUTEventHandler m_ValueOUTDelegate;

        public __ElneNor_ValueToCashBoxEventHandler m_ValueToCashBoxDelegate;

        public __ElneNor_ProcessInterruptedEventHandler m_ProcessInterruptedDelegate;

        public __ElneNor_MaxCoinsWarningEventHandler m_MaxCoinsWarningDelegate;

        public __ElneNor_StateChangeEventHandler m_StateChangeDelegate;

        public __ElneNor_PropertiesChangedRemotelyEventHandler m_PropertiesChangedRemotelyDelegate;

        public __ElneNor_NoteHeldInBezelEventHandler m_NoteHeldInBezelDelegate;

        /// <summary>
        /// Registration token returned by IConnectionPoint.Advise for this sink. The remove_
        /// methods pass it to Unadvise, so it must stay unchanged while the sink is in the
        /// provider's list.
        /// </summary>
        public int m_dwCookie;

        /// <summary>
        /// The event source calls this method. The null check turns callbacks for events this sink
        /// was not created for into no-ops, which is the normal case because a sink holds only one
        /// delegate. Arguments are passed by ref, so a handler's assignments to them are visible to
        /// the caller of this method.
        /// </summary>
        public void Error(ref int a, ref string b, ref System.Byte c)
        {
            if (m_ErrorDelegate != null) 
                m_ErrorDelegate(ref a, ref b, ref c);
        }

        /// <summary>
        /// Forwards to m_WarningDelegate under the same null check as Error, passing both arguments
        /// by ref.
        /// </summary>
        public void Warning(ref int a, ref string b)
        {
            if (m_WarningDelegate != null) 
                m_WarningDelegate(ref a, ref b);
        }

        /// <summary>
        /// Two byte arguments and an int are passed through in the same order the handler receives
        /// them.
        /// </summary>
        public void Disabled(ref System.Byte a, ref System.Byte b, ref int c)
        {
            if (m_DisabledDelegate != null) 
                m_DisabledDelegate(ref a, ref b, ref c);
        }

        public void LowLevel(ref string a, ref string b)
        {
            if (m_LowLevelDelegate != null) 
                m_LowLevelDelegate(ref a, ref b);
        }

        /// <summary>
        /// Four ref arguments are passed through in order, so the handler sees, and may change, the
        /// caller's variables.
        /// </summary>
        public void ProtectedValueNote(ref int a, ref int b, ref int c, ref System.Byte d)
        {
            if (m_ProtectedValueNoteDelegate != null) 
                m_ProtectedValueNoteDelegate(ref a, ref b, ref c, ref d);
        }

        public void ValueIN(ref int a, ref int b, ref System.Byte c)
        {
            if (m_ValueINDelegate != null) 
                m_ValueINDelegate(ref a, ref b, ref c);
        }

        public void ValueOUT(ref int a, ref int b, ref System.Byte c)
        {
            if (m_ValueOUTDelegate != null) 
                m_ValueOUTDelegate(ref a, ref b, ref c);
        }

        public void ValueToCashBox(ref int a, ref int b, ref System.Byte c)
        {
            if (m_ValueToCashBoxDelegate != null) 
                m_ValueToCashBoxDelegate(ref a, ref b, ref c);
        }

        /// <summary>
        /// Argument order is kept exactly: byte, int, int, byte. Reordering here would silently
        /// swap values for the handler.
        /// </summary>
        public void ProcessInterrupted(ref System.Byte a, ref int b, ref int c, ref System.Byte d)
        {
            if (m_ProcessInterruptedDelegate != null) 
                m_ProcessInterruptedDelegate(ref a, ref b, ref c, ref d);
        }

        public void MaxCoinsWarning(ref string a, ref string b)
        {
            if (m_MaxCoinsWarningDelegate != null) 
                m_MaxCoinsWarningDelegate(ref a, ref b);
        }

        public void StateChange(ref System.Byte a, ref System.Byte b)
        {
            if (m_StateChangeDelegate != null) 
                m_StateChangeDelegate(ref a, ref b);
        }

        /// <summary>
        /// The only callback without arguments; the delegate is invoked with none.
        /// </summary>
        public void PropertiesChangedRemotely()
        {
            if (m_PropertiesChangedRemotelyDelegate != null) 
                m_PropertiesChangedRemotelyDelegate();
        }

        /// <summary>
        /// The bool is passed by ref, so a handler that assigns it changes the caller's variable.
        /// </summary>
        public void NoteHeldInBezel(ref bool a)
        {
            if (m_NoteHeldInBezelDelegate != null) 
                m_NoteHeldInBezelDelegate(ref a);
        }
        /// <summary>
        /// Internal, so sinks can only be created inside this assembly; the provider's add_ methods
        /// create them here. Zeroing the cookie and nulling every delegate matches the field
        /// defaults. The real cookie and the one delegate are assigned only after Advise succeeds.
        /// </summary>
        internal __ElneNor_SinkHelper()
        {
            m_dwCookie = 0;
            m_ErrorDelegate = null;
            m_WarningDelegate = null;
            m_DisabledDelegate = null;
            m_LowLevelDelegate = null;
            m_ProtectedValueNoteDelegate = null;
            m_ValueINDelegate = null;
            m_ValueOUTDelegate = null;
            m_ValueToCashBoxDelegate = null;
            m_ProcessInterruptedDelegate = null;
            m_MaxCoinsWarningDelegate = null;
            m_StateChangeDelegate = null;
            m_PropertiesChangedRemotelyDelegate = null;
            m_NoteHeldInBezelDelegate = null;
        }
    }
    #endregion


    #region Event Provider

    internal sealed partial class __ElneNor_EventProvider : __ElneNor_Event, System.IDisposable
    {
        /// <summary>
        /// Subscribes a handler. It creates the connection point on first use, registers a fresh
        /// sink, records the cookie and the handler on it, and keeps it in the list. Registering
        /// the same handler twice makes two sinks, so the handler runs twice per event until it is
        /// removed twice. If Advise throws, the sink is never added to the list.
        /// </summary>
        public void add_Error(__ElneNor_ErrorEventHandler handler)
        {
            lock(this)
            {
                // A null connection point means no sink is live: either Init never ran, or the
                // last remove released it. Init then rebuilds both the connection point and the
                // list.
                if (m_ConnectionPoint == null)
                    Init();
                __ElneNor_SinkHelper sinkHelper = new __ElneNor_SinkHelper();
                int nCookie = 0;
                // Advise hands the sink to the event source and returns the cookie needed to
                // disconnect it later.
                m_ConnectionPoint.Advise((object)sinkHelper, out nCookie);
                sinkHelper.m_dwCookie = nCookie;
                // The delegate is set after Advise. A callback arriving in between meets the
                // sink's null check and is dropped.
                sinkHelper.m_ErrorDelegate = handler;
                // The list keeps the sink reachable and lets the remove_ methods find its cookie.
                m_aEventSinkHelpers.Add((object)sinkHelper);
            }
        }

        /// <summary>
        /// Unsubscribes the first sink whose Error delegate equals the handler; delegate equality
        /// compares the target and the method. If the handler is not found, or no sinks are live,
        /// nothing changes.
        /// </summary>
        public void remove_Error(__ElneNor_ErrorEventHandler handler)
        {
            lock(this)
            {
                // A null list means Init has not run since the last release. The connection point
                // is then null too, so there is nothing to unadvise.
                if (m_aEventSinkHelpers != null)
                {
                    // The count is read before removal. The loop breaks right after its single
                    // removal, so the shifted indices are never read.
                    int iCount = m_aEventSinkHelpers.Count;
                    for (int i = 0; i < iCount; i++)
                    {
                        __ElneNor_SinkHelper sinkHelper = (__ElneNor_SinkHelper)m_aEventSinkHelpers[i];
                        // Sinks made for other events have a null Error delegate and fail the
                        // first test.
                        if (sinkHelper.m_ErrorDelegate != null && sinkHelper.m_ErrorDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            // Unadvise with the stored cookie stops callbacks to this sink.
                            m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                            // iCount is the size before removal, so <= 1 means the list is now
                            // empty. Example: adding two Error handlers gives a list of 2.
                            // Removing one sees 2 and keeps the connection point; removing the
                            // other sees 1 and releases it.
                            if (iCount <= 1)
                            {
                                // Releasing the runtime callable wrapper frees the connection
                                // point. Nulling both fields makes the next add_ call Init again.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(
                                    m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            // Only one matching sink is removed per call, mirroring one sink per
                            // add.
                            break;
                        }
                    }
                }
            }
        }

        /// <summary>
        /// Same sequence as add_Error, storing the handler in m_WarningDelegate. Sinks for all
        /// events share one connection point and one list.
        /// </summary>
        public void add_Warning(__ElneNor_WarningEventHandler handler)
        {
            lock(this)
            {
                if (m_ConnectionPoint == null)
                    Init();
                __ElneNor_SinkHelper sinkHelper = new __ElneNor_SinkHelper();
                int nCookie = 0;
                m_ConnectionPoint.Advise((object)sinkHelper, out nCookie);
                sinkHelper.m_dwCookie = nCookie;
                sinkHelper.m_WarningDelegate = handler;
                m_aEventSinkHelpers.Add((object)sinkHelper);
            }
        }

        /// <summary>
        /// Mirrors remove_Error but matches on m_WarningDelegate. The release check counts sinks of
        /// every event, so the connection point stays alive while any handler of any event is
        /// registered.
        /// </summary>
        public void remove_Warning(__ElneNor_WarningEventHandler handler)
        {
            lock(this)
            {
                if (m_aEventSinkHelpers != null)
                {
                    int iCount = m_aEventSinkHelpers.Count;
                    for (int i = 0; i < iCount; i++)
                    {
                        __ElneNor_SinkHelper sinkHelper = (__ElneNor_SinkHelper)m_aEventSinkHelpers[i];
                        if (sinkHelper.m_WarningDelegate != null && sinkHelper.m_WarningDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                            // Example: one Warning sink plus one Error sink gives iCount 2 here,
                            // so removing the Warning handler keeps the connection point for the
                            // Error handler.
                            if (iCount <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(
                                    m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
        }

        /// <summary>
        /// As add_Error, but the new sink carries only m_DisabledDelegate, so it reacts only to
        /// Disabled callbacks.
        /// </summary>
        public void add_Disabled(__ElneNor_DisabledEventHandler handler)
        {
            lock(this)
            {
                if (m_ConnectionPoint == null)
                    Init();
                __ElneNor_SinkHelper sinkHelper = new __ElneNor_SinkHelper();
                int nCookie = 0;
                m_ConnectionPoint.Advise((object)sinkHelper, out nCookie);
                sinkHelper.m_dwCookie = nCookie;
                sinkHelper.m_DisabledDelegate = handler;
                m_aEventSinkHelpers.Add((object)sinkHelper);
            }
        }

        /// <summary>
        /// As remove_Error, matched on m_DisabledDelegate; the cookie found on the matching sink is
        /// the one unadvised.
        /// </summary>
        public void remove_Disabled(__ElneNor_DisabledEventHandler handler)
        {
            lock(this)
            {
                if (m_aEventSinkHelpers != null)
                {
                    int iCount = m_aEventSinkHelpers.Count;
                    for (int i = 0; i < iCount; i++)
                    {
                        __ElneNor_SinkHelper sinkHelper = (__ElneNor_SinkHelper)m_aEventSinkHelpers[i];
                        if (sinkHelper.m_DisabledDelegate != null && sinkHelper.m_DisabledDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                            if (iCount <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(
                                    m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
        }

        /// <summary>
        /// As add_Error for LowLevel callbacks; each call opens its own connection for the new
        /// sink.
        /// </summary>
        public void add_LowLevel(__ElneNor_LowLevelEventHandler handler)
        {
            lock(this)
            {
                if (m_ConnectionPoint == null)
                    Init();
                __ElneNor_SinkHelper sinkHelper = new __ElneNor_SinkHelper();
                int nCookie = 0;
                m_ConnectionPoint.Advise((object)sinkHelper, out nCookie);
                sinkHelper.m_dwCookie = nCookie;
                sinkHelper.m_LowLevelDelegate = handler;
                m_aEventSinkHelpers.Add((object)sinkHelper);
            }
        }

        /// <summary>
        /// As remove_Error, matched on m_LowLevelDelegate. A handler that was added only for
        /// another event is not found here.
        /// </summary>
        public void remove_LowLevel(__ElneNor_LowLevelEventHandler handler)
        {
            lock(this)
            {
                if (m_aEventSinkHelpers != null)
                {
                    int iCount = m_aEventSinkHelpers.Count;
                    for (int i = 0; i < iCount; i++)
                    {
                        __ElneNor_SinkHelper sinkHelper = (__ElneNor_SinkHelper)m_aEventSinkHelpers[i];
                        if (sinkHelper.m_LowLevelDelegate != null && sinkHelper.m_LowLevelDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                            if (iCount <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(
                                    m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
        }

        /// <summary>
        /// As add_Error, storing the handler in m_ProtectedValueNoteDelegate of a new sink.
        /// </summary>
        public void add_ProtectedValueNote(__ElneNor_ProtectedValueNoteEventHandler handler)
        {
            lock(this)
            {
                if (m_ConnectionPoint == null)
                    Init();
                __ElneNor_SinkHelper sinkHelper = new __ElneNor_SinkHelper();
                int nCookie = 0;
                m_ConnectionPoint.Advise((object)sinkHelper, out nCookie);
                sinkHelper.m_dwCookie = nCookie;
                sinkHelper.m_ProtectedValueNoteDelegate = handler;
                m_aEventSinkHelpers.Add((object)sinkHelper);
            }
        }

        /// <summary>
        /// As remove_Error, matched on m_ProtectedValueNoteDelegate; it removes at most one sink
        /// even when the same handler was added several times.
        /// </summary>
        public void remove_ProtectedValueNote(__ElneNor_ProtectedValueNoteEventHandler handler)
        {
            lock(this)
            {
                if (m_aEventSinkHelpers != null)
                {
                    int iCount = m_aEventSinkHelpers.Count;
                    for (int i = 0; i < iCount; i++)
                    {
                        __ElneNor_SinkHelper sinkHelper = (__ElneNor_SinkHelper)m_aEventSinkHelpers[i];
                        if (sinkHelper.m_ProtectedValueNoteDelegate != null && sinkHelper.m_ProtectedValueNoteDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                            if (iCount <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(
                                    m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
        }

        /// <summary>
        /// As add_Error, storing the handler in m_ValueINDelegate of a new sink.
        /// </summary>
        public void add_ValueIN(__ElneNor_ValueINEventHandler handler)
        {
            lock(this)
            {
                if (m_ConnectionPoint == null)
                    Init();
                __ElneNor_SinkHelper sinkHelper = new __ElneNor_SinkHelper();
                int nCookie = 0;
                m_ConnectionPoint.Advise((object)sinkHelper, out nCookie);
                sinkHelper.m_dwCookie = nCookie;
                sinkHelper.m_ValueINDelegate = handler;
                m_aEventSinkHelpers.Add((object)sinkHelper);
            }
        }

        /// <summary>
        /// As remove_Error, matched on m_ValueINDelegate; the connection point is released only
        /// when this was the last sink of any event.
        /// </summary>
        public void remove_ValueIN(__ElneNor_ValueINEventHandler handler)
        {
            lock(this)
            {
                if (m_aEventSinkHelpers != null)
                {
                    int iCount = m_aEventSinkHelpers.Count;
                    for (int i = 0; i < iCount; i++)
                    {
                        __ElneNor_SinkHelper sinkHelper = (__ElneNor_SinkHelper)m_aEventSinkHelpers[i];
                        if (sinkHelper.m_ValueINDelegate != null && sinkHelper.m_ValueINDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                            if (iCount <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(
                                    m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
        }

        /// <summary>
        /// As add_Error, storing the handler in m_ValueOUTDelegate of a new sink.
        /// </summary>
        public void add_ValueOUT(__ElneNor_ValueOUTEventHandler handler)
        {
            lock(this)
            {
                if (m_ConnectionPoint == null)
                    Init();
                __ElneNor_SinkHelper sinkHelper = new __ElneNor_SinkHelper();
                int nCookie = 0;
                m_ConnectionPoint.Advise((object)sinkHelper, out nCookie);
                sinkHelper.m_dwCookie = nCookie;
                sinkHelper.m_ValueOUTDelegate = handler;
                m_aEventSinkHelpers.Add((object)sinkHelper);
            }
        }

        /// <summary>
        /// As remove_Error, matched on m_ValueOUTDelegate.
        /// </summary>
        public void remove_ValueOUT(__ElneNor_ValueOUTEventHandler handler)
        {
            lock(this)
            {
                if (m_aEventSinkHelpers != null)
                {
                    int iCount = m_aEventSinkHelpers.Count;
                    for (int i = 0; i < iCount; i++)
                    {
                        __ElneNor_SinkHelper sinkHelper = (__ElneNor_SinkHelper)m_aEventSinkHelpers[i];
                        if (sinkHelper.m_ValueOUTDelegate != null && sinkHelper.m_ValueOUTDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                            if (iCount <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(
                                    m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
        }

        /// <summary>
        /// As add_Error, storing the handler in m_ValueToCashBoxDelegate of a new sink.
        /// </summary>
        public void add_ValueToCashBox(__ElneNor_ValueToCashBoxEventHandler handler)
        {
            lock(this)
            {
                if (m_ConnectionPoint == null)
                    Init();
                __ElneNor_SinkHelper sinkHelper = new __ElneNor_SinkHelper();
                int nCookie = 0;
                m_ConnectionPoint.Advise((object)sinkHelper, out nCookie);
                sinkHelper.m_dwCookie = nCookie;
                sinkHelper.m_ValueToCashBoxDelegate = handler;
                m_aEventSinkHelpers.Add((object)sinkHelper);
            }
        }

        /// <summary>
        /// As remove_Error, matched on m_ValueToCashBoxDelegate.
        /// </summary>
        public void remove_ValueToCashBox(__ElneNor_ValueToCashBoxEventHandler handler)
        {
            lock(this)
            {
                if (m_aEventSinkHelpers != null)
                {
                    int iCount = m_aEventSinkHelpers.Count;
                    for (int i = 0; i < iCount; i++)
                    {
                        __ElneNor_SinkHelper sinkHelper = (__ElneNor_SinkHelper)m_aEventSinkHelpers[i];
                        if (sinkHelper.m_ValueToCashBoxDelegate != null && sinkHelper.m_ValueToCashBoxDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                            if (iCount <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(
                                    m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
        }

        /// <summary>
        /// As add_Error, storing the handler in m_ProcessInterruptedDelegate of a new sink.
        /// </summary>
        public void add_ProcessInterrupted(__ElneNor_ProcessInterruptedEventHandler handler)
        {
            lock(this)
            {
                if (m_ConnectionPoint == null)
                    Init();
                __ElneNor_SinkHelper sinkHelper = new __ElneNor_SinkHelper();
                int nCookie = 0;
                m_ConnectionPoint.Advise((object)sinkHelper, out nCookie);
                sinkHelper.m_dwCookie = nCookie;
                sinkHelper.m_ProcessInterruptedDelegate = handler;
                m_aEventSinkHelpers.Add((object)sinkHelper);
            }
        }

        /// <summary>
        /// As remove_Error, matched on m_ProcessInterruptedDelegate.
        /// </summary>
        public void remove_ProcessInterrupted(__ElneNor_ProcessInterruptedEventHandler handler)
        {
            lock(this)
            {
                if (m_aEventSinkHelpers != null)
                {
                    int iCount = m_aEventSinkHelpers.Count;
                    for (int i = 0; i < iCount; i++)
                    {
                        __ElneNor_SinkHelper sinkHelper = (__ElneNor_SinkHelper)m_aEventSinkHelpers[i];
                        if (sinkHelper.m_ProcessInterruptedDelegate != null && sinkHelper.m_ProcessInterruptedDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                            if (iCount <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(
                                    m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
        }

        /// <summary>
        /// As add_Error, storing the handler in m_MaxCoinsWarningDelegate of a new sink.
        /// </summary>
        public void add_MaxCoinsWarning(__ElneNor_MaxCoinsWarningEventHandler handler)
        {
            lock(this)
            {
                if (m_ConnectionPoint == null)
                    Init();
                __ElneNor_SinkHelper sinkHelper = new __ElneNor_SinkHelper();
                int nCookie = 0;
                m_ConnectionPoint.Advise((object)sinkHelper, out nCookie);
                sinkHelper.m_dwCookie = nCookie;
                sinkHelper.m_MaxCoinsWarningDelegate = handler;
                m_aEventSinkHelpers.Add((object)sinkHelper);
            }
        }

        /// <summary>
        /// As remove_Error, matched on m_MaxCoinsWarningDelegate.
        /// </summary>
        public void remove_MaxCoinsWarning(__ElneNor_MaxCoinsWarningEventHandler handler)
        {
            lock(this)
            {
                if (m_aEventSinkHelpers != null)
                {
                    int iCount = m_aEventSinkHelpers.Count;
                    for (int i = 0; i < iCount; i++)
                    {
                        __ElneNor_SinkHelper sinkHelper = (__ElneNor_SinkHelper)m_aEventSinkHelpers[i];
                        if (sinkHelper.m_MaxCoinsWarningDelegate != null && sinkHelper.m_MaxCoinsWarningDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                            if (iCount <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(
                                    m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
        }

        /// <summary>
        /// As add_Error, storing the handler in m_StateChangeDelegate of a new sink.
        /// </summary>
        public void add_StateChange(__ElneNor_StateChangeEventHandler handler)
        {
            lock(this)
            {
                if (m_ConnectionPoint == null)
                    Init();
                __ElneNor_SinkHelper sinkHelper = new __ElneNor_SinkHelper();
                int nCookie = 0;
                m_ConnectionPoint.Advise((object)sinkHelper, out nCookie);
                sinkHelper.m_dwCookie = nCookie;
                sinkHelper.m_StateChangeDelegate = handler;
                m_aEventSinkHelpers.Add((object)sinkHelper);
            }
        }

        /// <summary>
        /// As remove_Error, matched on m_StateChangeDelegate.
        /// </summary>
        public void remove_StateChange(__ElneNor_StateChangeEventHandler handler)
        {
            lock(this)
            {
                if (m_aEventSinkHelpers != null)
                {
                    int iCount = m_aEventSinkHelpers.Count;
                    for (int i = 0; i < iCount; i++)
                    {
                        __ElneNor_SinkHelper sinkHelper = (__ElneNor_SinkHelper)m_aEventSinkHelpers[i];
                        if (sinkHelper.m_StateChangeDelegate != null && sinkHelper.m_StateChangeDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                            if (iCount <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(
                                    m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
        }

        /// <summary>
        /// As add_Error, storing the parameterless handler in m_PropertiesChangedRemotelyDelegate
        /// of a new sink.
        /// </summary>
        public void add_PropertiesChangedRemotely(__ElneNor_PropertiesChangedRemotelyEventHandler handler)
        {
            lock(this)
            {
                if (m_ConnectionPoint == null)
                    Init();
                __ElneNor_SinkHelper sinkHelper = new __ElneNor_SinkHelper();
                int nCookie = 0;
                m_ConnectionPoint.Advise((object)sinkHelper, out nCookie);
                sinkHelper.m_dwCookie = nCookie;
                sinkHelper.m_PropertiesChangedRemotelyDelegate = handler;
                m_aEventSinkHelpers.Add((object)sinkHelper);
            }
        }

        /// <summary>
        /// As remove_Error, matched on m_PropertiesChangedRemotelyDelegate.
        /// </summary>
        public void remove_PropertiesChangedRemotely(__ElneNor_PropertiesChangedRemotelyEventHandler handler)
        {
            lock(this)
            {
                if (m_aEventSinkHelpers != null)
                {
                    int iCount = m_aEventSinkHelpers.Count;
                    for (int i = 0; i < iCount; i++)
                    {
                        __ElneNor_SinkHelper sinkHelper = (__ElneNor_SinkHelper)m_aEventSinkHelpers[i];
                        if (sinkHelper.m_PropertiesChangedRemotelyDelegate != null && sinkHelper.m_PropertiesChangedRemotelyDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                            if (iCount <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(
                                    m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
        }

        /// <summary>
        /// As add_Error, storing the handler in m_NoteHeldInBezelDelegate of a new sink.
        /// </summary>
        public void add_NoteHeldInBezel(__ElneNor_NoteHeldInBezelEventHandler handler)
        {
            lock(this)
            {
                if (m_ConnectionPoint == null)
                    Init();
                __ElneNor_SinkHelper sinkHelper = new __ElneNor_SinkHelper();
                int nCookie = 0;
                m_ConnectionPoint.Advise((object)sinkHelper, out nCookie);
                sinkHelper.m_dwCookie = nCookie;
                sinkHelper.m_NoteHeldInBezelDelegate = handler;
                m_aEventSinkHelpers.Add((object)sinkHelper);
            }
        }

        /// <summary>
        /// As remove_Error, matched on m_NoteHeldInBezelDelegate. Like every remove_ method, it
        /// leaves the provider ready for a fresh Init once the list empties.
        /// </summary>
        public void remove_NoteHeldInBezel(__ElneNor_NoteHeldInBezelEventHandler handler)
        {
            lock(this)
            {
                if (m_aEventSinkHelpers != null)
                {
                    int iCount = m_aEventSinkHelpers.Count;
                    for (int i = 0; i < iCount; i++)
                    {
                        __ElneNor_SinkHelper sinkHelper = (__ElneNor_SinkHelper)m_aEventSinkHelpers[i];
                        if (sinkHelper.m_NoteHeldInBezelDelegate != null && sinkHelper.m_NoteHeldInBezelDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                            if (iCount <= 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(
                                    m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
        }

        /// <summary>
        /// Asks the container for the connection point of the outgoing interface named by this
        /// interface id, then starts an empty sink list. It is called only under the provider lock
        /// and only while m_ConnectionPoint is null, so it never replaces a live connection point.
        /// </summary>
        private void Init()
        {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint cp = null;
            // The Guid(byte[]) constructor requires exactly 16 bytes and reads the first three
            // groups little-endian.
            System.Guid guid = new System.Guid(new byte[] {
                0x2A, 0x8E, 0xDD, 0x31, 0x09, 0x59, 0x8B, 0x42,
                0xAD, 0x23, 0xA5, 0x45, 0x7B, 0xD6, 0xF4, 0xC4 });
            // This throws when the container reports failure, for example when it has no such
            // connection point. The add_ call then fails before any sink is created, and both
            // fields stay null.
            m_ConnectionPointContainer.FindConnectionPoint(ref guid, out cp);
            m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)cp;
            m_aEventSinkHelpers = new System.Collections.ArrayList();
        }

        /// <summary>
        /// Set once by the constructor and never changed afterward; every Init asks this container
        /// for the connection point.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Holds each live sink, stored as object. It is null exactly when m_ConnectionPoint is
        /// null, and the remove_ methods rely on that before calling Unadvise.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// Created lazily by Init and released when the last sink is removed.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
        /// <summary>
        /// Only stores the container; no COM call happens until the first add_.
        /// </summary>
        public __ElneNor_EventProvider(object container)
        {
            // The cast throws InvalidCastException if the object does not implement
            // IConnectionPointContainer.
            m_ConnectionPointContainer = (System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)container;
        }

        /// <summary>
        /// Runs this type's Finalize method, then suppresses finalization so the garbage collector
        /// does not run that cleanup a second time.
        /// </summary>
        public void Dispose()
        {
            Finalize();
            System.GC.SuppressFinalize(this);
        }
    }
    #endregion
}
