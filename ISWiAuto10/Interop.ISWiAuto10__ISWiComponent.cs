/*
 * Declares the dual COM interface through which managed code edits a component: it adds and
 * removes files and subfolders, and imports registry and INI files. AddFile and
 * AddComponentSubFolder return the wrapper types that RemoveFile and RemoveComponentSubFolder take
 * back, so a caller keeps the returned reference to undo an addition.
 */
namespace ISWiAuto10
{
    using PIA = System.Runtime.InteropServices;
    using RCS = System.Runtime.CompilerServices;
    using SC = System.Collections;

    /// <summary>
    /// Calls go through the vtable in declaration order, so members must stay in the COM
    /// interface's order. The Guid is the interface id that QueryInterface is asked for.
    /// </summary>
    [PIA::ComImport, PIA::Guid("BCBB4CA2-C453-4247-8163-E962D1A3231E"), PIA::InterfaceType(PIA::ComInterfaceType.InterfaceIsDual), PIA::TypeLibType(PIA::TypeLibTypeFlags.FHidden | PIA::TypeLibTypeFlags.FDual | PIA::TypeLibTypeFlags.FNonExtensible | PIA::TypeLibTypeFlags.FDispatchable)]
    public interface _ISWiComponent
    {
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(0x60030033)]
        [return: PIA::MarshalAs(PIA::UnmanagedType.Interface)]
        ISWiFile AddFile([PIA::In, PIA::MarshalAs(PIA::UnmanagedType.BStr)] string FileName);
        /// <summary>
        /// The int result comes back from the COM call unchanged; nothing here interprets it.
        /// </summary>
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(0x60030034)]
        int RemoveFile([PIA::In, PIA::MarshalAs(PIA::UnmanagedType.Interface)] ISWiFile pFile);
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(0x60030035)]
        [return: PIA::MarshalAs(PIA::UnmanagedType.Interface)]
        ISWiComponentSubFolder AddComponentSubFolder([PIA::In, PIA::MarshalAs(PIA::UnmanagedType.BStr)] string sName);
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(0x60030036)]
        int RemoveComponentSubFolder([PIA::In, PIA::MarshalAs(PIA::UnmanagedType.Interface)] ISWiComponentSubFolder pISWiComponentSubFolder);
        /// <summary>
        /// OverWrite is true when a C# call omits it.
        /// </summary>
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(0x60030037)]
        void ImportRegFile([PIA::In, PIA::MarshalAs(PIA::UnmanagedType.BStr)] string RegFile, [PIA::In] bool OverWrite = true);
        /// <summary>
        /// A call that omits DirectoryID passes an empty string, marshaled as a BSTR.
        /// </summary>
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(0x60030038)]
        void ImportINIFile([PIA::In, PIA::MarshalAs(PIA::UnmanagedType.BStr)] string INIFile, [PIA::In, PIA::MarshalAs(PIA::UnmanagedType.BStr)] string DirectoryID = "");
    }
}
