/*
 * Managed COM interop bindings for an automation library: sink helpers and event providers turn
 * connection-point callbacks into .NET delegate calls, and attributed classes and enums describe
 * the library's objects to the runtime. Each callback (status message, progress maximum, progress
 * increment) carries a cancel flag by reference back to the COM caller. The first add_ call on a
 * provider looks up the connection point and creates the helper list. Each add then advises a new
 * helper that holds one delegate. Each remove_ unadvises the first matching helper and releases
 * the connection point once the last helper is gone, so a later add starts over. The coclass
 * wrappers that expose collections also implement IEnumerable, so callers can iterate them with
 * foreach.
 */
namespace ISWiAuto10
{
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    #region ISWiProject event interface helper class
    /// <summary>
    /// Sink object that the COM source calls back. With no class interface generated, COM sees only
    /// the implemented source interface. Every advised helper receives all three callbacks, but it
    /// forwards only those whose delegate field is set.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class __ISWiProject_SinkHelper : __ISWiProject
    {
        /// <summary>
        /// The shown add methods set exactly one of these three delegates on each helper and leave
        /// the other two null.
        /// </summary>
        public __ISWiProject_StatusMessageEventHandler m_StatusMessageDelegate;
        public __ISWiProject_ProgressMaxEventHandler m_ProgressMaxDelegate;
        public __ISWiProject_ProgressIncrementEventHandler m_ProgressIncrementDelegate;
        /// <summary>
        /// Cookie returned by Advise when this helper was connected. The matching remove method
        /// passes it to Unadvise, so it must stay unchanged while the helper is in the provider's
        /// list.
        /// </summary>
        public int m_dwCookie;

        /// <summary>
        /// A handler may set pbCancel to true, and because it is passed by ref the new value
        /// reaches the COM caller. If no status delegate is set, the callback does nothing and
        /// pbCancel keeps the caller's value.
        /// </summary>
        public void StatusMessage(string sMessage, ref bool pbCancel)
        {
            if (m_StatusMessageDelegate != null)
                m_StatusMessageDelegate(sMessage, ref pbCancel);
        }

        /// <summary>
        /// Forwards the maximum progress value unchanged, with the same cancel-by-ref behaviour as
        /// StatusMessage.
        /// </summary>
        public void ProgressMax(int lMax, ref bool pbCancel)
        {
            if (m_ProgressMaxDelegate != null)
                m_ProgressMaxDelegate(lMax, ref pbCancel);
        }

        /// <summary>
        /// Forwards each progress step. With three helpers advised for different event kinds, one
        /// increment reaches all three, but only the helper holding an increment delegate acts on
        /// it.
        /// </summary>
        public void ProgressIncrement(int lIncrement, ref bool pbCancel)
        {
            if (m_ProgressIncrementDelegate != null)
                m_ProgressIncrementDelegate(lIncrement, ref pbCancel);
        }

        /// <summary>
        /// Internal, so only code in this assembly, such as the providers below, creates helpers.
        /// The constructor sets the fields to the same values the runtime default would give.
        /// </summary>
        internal __ISWiProject_SinkHelper()
        {
            m_dwCookie = 0;
            m_StatusMessageDelegate = null;
            m_ProgressMaxDelegate = null;
            m_ProgressIncrementDelegate = null;
        }
    }
    #endregion

    #region __ISWiProject_Event interface
    internal sealed partial class __ISWiProject_EventProvider : __ISWiProject_Event, IDisposable
    {
        /// <summary>
        /// Set once by the constructor and used only by Init to look up the connection point.
        /// </summary>
        private UCOMIConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Null before the first add and again after the last remove. The add methods depend on
        /// Init recreating it whenever m_ConnectionPoint is null.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// Acts as the "connected" flag. Null means Init must run before the next Advise.
        /// </summary>
        private UCOMIConnectionPoint m_ConnectionPoint;

        /// <summary>
        /// Looks up the connection point for this provider's fixed source interface ID and starts
        /// an empty helper list. It is called only from add methods, under the lock.
        /// </summary>
        private void Init()
        {
            Guid g = new Guid(0xD9A0E8DC, 0x411B, 0x4622, 0xA3, 0xFF, 0x48, 0x69, 0xCD, 0xF1, 0x96, 0xB1);
            m_ConnectionPointContainer.FindConnectionPoint(ref g, out m_ConnectionPoint);

            m_aEventSinkHelpers = new System.Collections.ArrayList();
        }

        /// <summary>
        /// Every call creates and advises a new helper. Adding the same delegate twice therefore
        /// produces two subscriptions, and the delegate runs twice per event until it is removed
        /// twice.
        /// </summary>
        public void add_StatusMessage(__ISWiProject_StatusMessageEventHandler h)
        {
            // The three event kinds share one list and one connection point, so all add and remove
            // methods lock the same object.
            lock(this)
            {
                if (m_ConnectionPoint == null)
                    Init();

                __ISWiProject_SinkHelper helper = new __ISWiProject_SinkHelper();
                int cookie = 0;
                // The helper joins the list only after Advise returns. If Advise throws, nothing
                // is recorded. Until the delegate is assigned on the next lines, any callback that
                // arrives is ignored by the helper's null check.
                m_ConnectionPoint.Advise(helper, out cookie);
                helper.m_dwCookie = cookie;
                helper.m_StatusMessageDelegate = h;
                m_aEventSinkHelpers.Add(helper);
            }
        }

        /// <summary>
        /// Scans the helpers in order and removes only the first one whose status delegate equals
        /// h, meaning the same target and method. If nothing matches, or nothing was ever added,
        /// nothing happens.
        /// </summary>
        public void remove_StatusMessage(__ISWiProject_StatusMessageEventHandler h)
        {
            lock(this)
            {
                int index = 0;
                __ISWiProject_SinkHelper helper = null;

                // Counted before any removal. A null list gives 0, so the loop is skipped.
                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                for(index = 0; index < count; index++)
                {
                    helper = (__ISWiProject_SinkHelper) m_aEventSinkHelpers[index];

                    // Only the status delegate is compared, so helpers registered for the progress
                    // events are never removed here, even if they hold an equal delegate.
                    if (helper.m_StatusMessageDelegate != null && helper.m_StatusMessageDelegate.Equals(h))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                        // A count of 1 means the list held only this helper and is now empty.
                        // Example: with two status handlers, the first removal sees count 2 and
                        // keeps the connection, and the second sees count 1 and releases it.
                        if ( count == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        // Stopping here also matters because count is stale after RemoveAt, and
                        // continuing the loop could index past the end of the list.
                        break;
                    }
                }
             }
        }

        /// <summary>
        /// Same lazy-connect and one-helper-per-delegate pattern as add_StatusMessage, storing the
        /// delegate in the progress-max slot.
        /// </summary>
        public void add_ProgressMax(__ISWiProject_ProgressMaxEventHandler h)
        {
            lock(this)
            {
                if (m_ConnectionPoint == null)
                    Init();

                __ISWiProject_SinkHelper helper = new __ISWiProject_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(helper, out cookie);
                helper.m_dwCookie = cookie;
                helper.m_ProgressMaxDelegate = h;
                m_aEventSinkHelpers.Add(helper);
            }
        }

        /// <summary>
        /// Removes the first helper whose progress-max delegate equals h. The last removal releases
        /// the connection point, as in remove_StatusMessage.
        /// </summary>
        public void remove_ProgressMax(__ISWiProject_ProgressMaxEventHandler h)
        {
            lock(this)
            {
                int index = 0;
                __ISWiProject_SinkHelper helper = null;

                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                for(index = 0; index < count; index++)
                {
                    helper = (__ISWiProject_SinkHelper) m_aEventSinkHelpers[index];

                    if (helper.m_ProgressMaxDelegate != null && helper.m_ProgressMaxDelegate.Equals(h))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                        // The count was taken before the removal, so 1 here means the helper list
                        // is now empty.
                        if ( count == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
             }
        }

        /// <summary>
        /// Same pattern again, for progress increments.
        /// </summary>
        public void add_ProgressIncrement(__ISWiProject_ProgressIncrementEventHandler h)
        {
            lock(this)
            {
                if (m_ConnectionPoint == null)
                    Init();

                __ISWiProject_SinkHelper helper = new __ISWiProject_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(helper, out cookie);
                helper.m_dwCookie = cookie;
                helper.m_ProgressIncrementDelegate = h;
                m_aEventSinkHelpers.Add(helper);
            }
        }

        /// <summary>
        /// Mirrors the other remove methods, matching on the increment delegate only.
        /// </summary>
        public void remove_ProgressIncrement(__ISWiProject_ProgressIncrementEventHandler h)
        {
            lock(this)
            {
                int index = 0;
                __ISWiProject_SinkHelper helper = null;

                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                for(index = 0; index < count; index++)
                {
                    helper = (__ISWiProject_SinkHelper) m_aEventSinkHelpers[index];

                    if (helper.m_ProgressIncrementDelegate != null && helper.m_ProgressIncrementDelegate.Equals(h))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                        if ( count == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
             }
        }

        /// <summary>
        /// Casting to UCOMIConnectionPointContainer throws if the object does not implement it. No
        /// connection is made until the first add.
        /// </summary>
        public __ISWiProject_EventProvider(Object container)
        {
            m_ConnectionPointContainer = (UCOMIConnectionPointContainer) container;
        }

        /// <summary>
        /// Runs finalization explicitly, then suppresses the garbage collector's own call so the
        /// cleanup does not run a second time.
        /// </summary>
        public void Dispose()
        {
            // Gets Object.Finalize by reflection and invokes it on this instance.
            typeof(object).GetMethod("Finalize", System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic).Invoke(this, null);
            GC.SuppressFinalize(this);
        }
    }
    #endregion


    #region ISWiRelease event interface helper class
    /// <summary>
    /// Same sink helper as the project one above, but it implements the release source interface
    /// and takes the release delegate types.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class __ISWiRelease_SinkHelper : __ISWiRelease
    {
        public __ISWiRelease_StatusMessageEventHandler m_StatusMessageDelegate;
        public __ISWiRelease_ProgressMaxEventHandler m_ProgressMaxDelegate;
        public __ISWiRelease_ProgressIncrementEventHandler m_ProgressIncrementDelegate;
        /// <summary>
        /// Holds the Advise cookie that the release provider's remove methods pass to Unadvise.
        /// </summary>
        public int m_dwCookie;

        /// <summary>
        /// The cancel flag is passed by ref back to the COM caller. If no status delegate is set,
        /// the call is ignored.
        /// </summary>
        public void StatusMessage(string sMessage, ref bool pbCancel)
        {
            if (m_StatusMessageDelegate != null)
                m_StatusMessageDelegate(sMessage, ref pbCancel);
        }

        public void ProgressMax(int lMax, ref bool pbCancel)
        {
            if (m_ProgressMaxDelegate != null)
                m_ProgressMaxDelegate(lMax, ref pbCancel);
        }

        /// <summary>
        /// Forwards the increment only when this helper was created for the increment event.
        /// </summary>
        public void ProgressIncrement(int lIncrement, ref bool pbCancel)
        {
            if (m_ProgressIncrementDelegate != null)
                m_ProgressIncrementDelegate(lIncrement, ref pbCancel);
        }

        /// <summary>
        /// Starts with no cookie and no delegates. The provider fills in one delegate right after
        /// Advise.
        /// </summary>
        internal __ISWiRelease_SinkHelper()
        {
            m_dwCookie = 0;
            m_StatusMessageDelegate = null;
            m_ProgressMaxDelegate = null;
            m_ProgressIncrementDelegate = null;
        }
    }
    #endregion

    #region __ISWiRelease_Event interface
    internal sealed partial class __ISWiRelease_EventProvider : __ISWiRelease_Event, IDisposable
    {
        /// <summary>
        /// Holds the object passed to the constructor. It is only read in Init.
        /// </summary>
        private UCOMIConnectionPointContainer m_ConnectionPointContainer;
        private System.Collections.ArrayList m_aEventSinkHelpers;
        private UCOMIConnectionPoint m_ConnectionPoint;

        /// <summary>
        /// Uses a different source interface ID from the project provider, so the same lazy-connect
        /// logic binds to the release events.
        /// </summary>
        private void Init()
        {
            Guid g = new Guid(0x39FC6BF0, 0xB483, 0x449A, 0xA3, 0x52, 0xB3, 0x47, 0x1F, 0xF8, 0xC2, 0xA8);
            m_ConnectionPointContainer.FindConnectionPoint(ref g, out m_ConnectionPoint);

            m_aEventSinkHelpers = new System.Collections.ArrayList();
        }

        /// <summary>
        /// One new advised helper per call, and the helper list is created on first use.
        /// </summary>
        public void add_StatusMessage(__ISWiRelease_StatusMessageEventHandler h)
        {
            lock(this)
            {
                if (m_ConnectionPoint == null)
                    Init();

                __ISWiRelease_SinkHelper helper = new __ISWiRelease_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(helper, out cookie);
                helper.m_dwCookie = cookie;
                helper.m_StatusMessageDelegate = h;
                m_aEventSinkHelpers.Add(helper);
            }
        }

        /// <summary>
        /// Removes at most one matching status helper. The connection point is released when that
        /// helper was the last one.
        /// </summary>
        public void remove_StatusMessage(__ISWiRelease_StatusMessageEventHandler h)
        {
            lock(this)
            {
                int index = 0;
                __ISWiRelease_SinkHelper helper = null;

                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                for(index = 0; index < count; index++)
                {
                    helper = (__ISWiRelease_SinkHelper) m_aEventSinkHelpers[index];

                    if (helper.m_StatusMessageDelegate != null && helper.m_StatusMessageDelegate.Equals(h))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                        // True only when the removed helper was the only entry. Clearing both
                        // fields makes the next add call Init again.
                        if ( count == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        // Ends the search after one removal, because count no longer matches the
                        // list.
                        break;
                    }
                }
             }
        }

        /// <summary>
        /// Adds a progress-max subscription, using the same steps as add_StatusMessage.
        /// </summary>
        public void add_ProgressMax(__ISWiRelease_ProgressMaxEventHandler h)
        {
            lock(this)
            {
                if (m_ConnectionPoint == null)
                    Init();

                __ISWiRelease_SinkHelper helper = new __ISWiRelease_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(helper, out cookie);
                helper.m_dwCookie = cookie;
                helper.m_ProgressMaxDelegate = h;
                m_aEventSinkHelpers.Add(helper);
            }
        }

        /// <summary>
        /// Compares only the progress-max delegate. A handler with no match leaves the list
        /// unchanged.
        /// </summary>
        public void remove_ProgressMax(__ISWiRelease_ProgressMaxEventHandler h)
        {
            lock(this)
            {
                int index = 0;
                __ISWiRelease_SinkHelper helper = null;

                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                for(index = 0; index < count; index++)
                {
                    helper = (__ISWiRelease_SinkHelper) m_aEventSinkHelpers[index];

                    if (helper.m_ProgressMaxDelegate != null && helper.m_ProgressMaxDelegate.Equals(h))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                        if ( count == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
             }
        }

        /// <summary>
        /// Adds a progress-increment subscription through its own helper and cookie.
        /// </summary>
        public void add_ProgressIncrement(__ISWiRelease_ProgressIncrementEventHandler h)
        {
            lock(this)
            {
                if (m_ConnectionPoint == null)
                    Init();

                __ISWiRelease_SinkHelper helper = new __ISWiRelease_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(helper, out cookie);
                helper.m_dwCookie = cookie;
                helper.m_ProgressIncrementDelegate = h;
                m_aEventSinkHelpers.Add(helper);
            }
        }

        /// <summary>
        /// Removes the first equal increment handler and releases the connection point after the
        /// last one.
        /// </summary>
        public void remove_ProgressIncrement(__ISWiRelease_ProgressIncrementEventHandler h)
        {
            lock(this)
            {
                int index = 0;
                __ISWiRelease_SinkHelper helper = null;

                int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                for(index = 0; index < count; index++)
                {
                    helper = (__ISWiRelease_SinkHelper) m_aEventSinkHelpers[index];

                    if (helper.m_ProgressIncrementDelegate != null && helper.m_ProgressIncrementDelegate.Equals(h))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                        if ( count == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
             }
        }

        /// <summary>
        /// Stores the container and does nothing else, so constructing a provider never touches the
        /// connection point.
        /// </summary>
        public __ISWiRelease_EventProvider(Object container)
        {
            m_ConnectionPointContainer = (UCOMIConnectionPointContainer) container;
        }

        /// <summary>
        /// Same explicit-finalize-then-suppress sequence as the project provider.
        /// </summary>
        public void Dispose()
        {
            typeof(object).GetMethod("Finalize", System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic).Invoke(this, null);
            GC.SuppressFinalize(this);
        }
    }
    #endregion

    /// <summary>
    /// COM class wrapper. Its members are dispatched by the runtime to the COM object.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    [Guid("f38d0ef8-9bb8-44bd-b11f-a2da967d797a")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class ISWIPropertiesClass : _ISWIProperties, ISWIProperties, System.Collections.IEnumerable
    {
        /// <summary>
        /// DispId -4 is the standard COM new-enumerator ID. The custom marshaler wraps the returned
        /// IEnumVARIANT as an IEnumerator, which lets foreach work.
        /// </summary>
        [DispId(-4)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
    }

    /// <summary>
    /// Members take implicit values 0 to 3 in declaration order, so reordering or inserting members
    /// changes the integers passed to COM.
    /// </summary>
    [Guid("6D59961F-B15E-4808-9552-3066EC3A3FFC")]
    public enum ISWITargetOS
    {
        osNone,
        osWin9x,
        osWinNT,
        os9xNT,
    }

    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("84892663-f914-4f19-a268-bb3884280533")]
    public class ISWiAdvancedFilesClass : _ISWiAdvancedFiles, ISWiAdvancedFiles, System.Collections.IEnumerable
    {
        [DispId(-4)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
    }

    [Guid("17ac035e-61c3-49d0-a0f0-8e003a353891")]
    public enum ISWiAdvertise
    {
        /// <summary>
        /// Explicit values start at 1, so a zero-initialized ISWiAdvertise matches no named member.
        /// </summary>
        eaAllow = 1,
        eaFavor = 2,
        eaDisallow = 3,
        eaDisableIfNotSupported = 4,
    }

    [Guid("897fce85-9100-4394-a906-a9ff0cb88de4")]
    public enum ISWiBrowsersToSupport
    {
        /// <summary>
        /// Implicit values 0, 1 and 2.
        /// </summary>
        eocitbIE,
        eocitbNetscape,
        eocitbBoth,
    }

    /// <summary>
    /// Wrapper whose members are extern, so every call goes through the runtime to the COM object.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    [Guid("BE8ECE88-47F0-439B-83D1-ABDDD2B34C25")]
    public class ISWiComponentClass : _ISWiComponent, ISWiComponent
    {
        /// <summary>
        /// Read-only here, with the value marshaled from a BSTR.
        /// </summary>
        public virtual extern string Name
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        /// <summary>
        /// The file name is sent as a BSTR, and the new file comes back as an interface pointer.
        /// </summary>
        [DispId(1610809395)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ISWiFile AddFile([In, MarshalAs(UnmanagedType.BStr)] string FileName);
        /// <summary>
        /// Returns the COM method's integer result as is.
        /// </summary>
        [DispId(1610809396)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int RemoveFile([In, MarshalAs(UnmanagedType.Interface)] ISWiFile pFile);
        /// <summary>
        /// Creates a named subfolder under the component and returns it as an interface.
        /// </summary>
        [DispId(1610809397)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ISWiComponentSubFolder AddComponentSubFolder([In, MarshalAs(UnmanagedType.BStr)] string sName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809398)]
        public virtual extern int RemoveComponentSubFolder([In, MarshalAs(UnmanagedType.Interface)] ISWiComponentSubFolder pISWiComponentSubFolder);
        /// <summary>
        /// The C# default for OverWrite is compiled into each caller, so changing it affects only
        /// callers that are rebuilt.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809399)]
        public virtual extern void ImportRegFile([In, MarshalAs(UnmanagedType.BStr)] string RegFile, [In] bool OverWrite = true);
        /// <summary>
        /// The DirectoryID default is also baked into callers at compile time.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809400)]
        public virtual extern void ImportINIFile([In, MarshalAs(UnmanagedType.BStr)] string INIFile, [In, MarshalAs(UnmanagedType.BStr)] string DirectoryID = "");
    }

    /// <summary>
    /// Offers the same file and subfolder operations as a component, and AddComponentSubFolder
    /// returns another subfolder, so folders can nest.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    [Guid("d287bb49-d652-4a98-8ea1-5461e3646158")]
    public class ISWiComponentSubFolderClass : _ISWiComponentSubFolder, ISWiComponentSubFolder
    {
        /// <summary>
        /// Adds a file under this subfolder and returns it as an ISWiFile.
        /// </summary>
        [DispId(1610809349)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ISWiFile AddFile([In, MarshalAs(UnmanagedType.BStr)] string FileName);
        [DispId(1610809350)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int RemoveFile([In, MarshalAs(UnmanagedType.Interface)] ISWiFile pFile);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809351)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ISWiComponentSubFolder AddComponentSubFolder([In, MarshalAs(UnmanagedType.BStr)] string sName);
        /// <summary>
        /// Takes the subfolder to remove as an interface pointer and returns the COM integer
        /// result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809352)]
        public virtual extern int RemoveComponentSubFolder([In, MarshalAs(UnmanagedType.Interface)] ISWiComponentSubFolder pISWiComponentSubFolder);
    }

    /// <summary>
    /// Collection wrapper that can be enumerated through the new-enumerator member below.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("4eee1e7f-b1ac-43b2-8fe4-25a72f8b9c6d")]
    public class ISWiComponentSubFoldersClass : _ISWiComponentSubFolders, ISWiComponentSubFolders, System.Collections.IEnumerable
    {
        [DispId(-4)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
    }

    /// <summary>
    /// Component collection wrapper. Iteration goes through the marshaled enumerator.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("04F354F6-5400-4818-8F64-5CC8F6F66734")]
    public class ISWiComponentsClass : _ISWiComponents, ISWiComponents, System.Collections.IEnumerable
    {
        [DispId(-4)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
    }

    /// <summary>
    /// Exposes Level and Condition as explicit get_/set_ method pairs rather than C# properties.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    [Guid("2A6B8E38-AE9A-43F8-A51C-C7D877AD024D")]
    public class ISWiConditionClass : _ISWiCondition, ISWiCondition
    {
        /// <summary>
        /// The getter and setter share DispId 1745027074, as a COM property get/put pair does.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1745027074)]
        [SpecialName]
        public virtual extern int get_Level();
        /// <summary>
        /// The value is passed as [In, Out] ref, so the COM side can write it back to the caller's
        /// variable.
        /// </summary>
        [SpecialName]
        [DispId(1745027074)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_Level([In, Out] ref int p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027073)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Condition();
        /// <summary>
        /// The string goes in and out as a BSTR by reference.
        /// </summary>
        [SpecialName]
        [DispId(1745027073)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_Condition([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
    }

    /// <summary>
    /// Condition collection wrapper, enumerable in the same way as the others.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    [Guid("1A3A6C97-D32A-4A72-B6B6-2BF7CF356EA2")]
    public class ISWiConditionsClass : _ISWiConditions, ISWiConditions, System.Collections.IEnumerable
    {
        [DispId(-4)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
    }

    /// <summary>
    /// Besides its own interfaces, this class also implements IsmAutoLib.ICustomActionEvents.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("EF89E035-A6DA-4603-8C78-54F6585568A3")]
    [ComImport]
    public class ISWiCustomActionClass : _ISWiCustomAction, ISWiCustomAction, IsmAutoLib.ICustomActionEvents
    {
        [SpecialName]
        public virtual extern void _VtblGap7_3();
        /// <summary>
        /// The binary name is sent as a BSTR, and the COM result comes back as a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool IsReplaceExistingBinaryEntry([In, MarshalAs(UnmanagedType.BStr)] string bstrBinary);
    }
}
