/*
 * Declares the dual COM interface for a folder that takes shortcuts and nested subfolders by name.
 */
namespace ISWiAuto10
{
    using PIA = System.Runtime.InteropServices;
    using RCS = System.Runtime.CompilerServices;
    using SC = System.Collections;

    [PIA::ComImport, PIA::Guid("B151FD3E-DB42-43DE-8D5D-0B3F83638F3D"), PIA::InterfaceType(PIA::ComInterfaceType.InterfaceIsDual), PIA::TypeLibType(PIA::TypeLibTypeFlags.FHidden | PIA::TypeLibTypeFlags.FDual | PIA::TypeLibTypeFlags.FNonExtensible | PIA::TypeLibTypeFlags.FDispatchable)]
    public interface _ISWiFolder
    {
        /// <summary>
        /// The shortcut name is marshaled as a BSTR, and the new shortcut comes back as an
        /// ISWiShortcut interface pointer.
        /// </summary>
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(0x6003000a)]
        [return: PIA::MarshalAs(PIA::UnmanagedType.Interface)]
        ISWiShortcut AddShortcut([PIA::In, PIA::MarshalAs(PIA::UnmanagedType.BStr)] string Name);
        /// <summary>
        /// Returns the new subfolder as an ISWiFolder; the name is marshaled as a BSTR.
        /// </summary>
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(0x6003000b)]
        [return: PIA::MarshalAs(PIA::UnmanagedType.Interface)]
        ISWiFolder AddSubFolder([PIA::In, PIA::MarshalAs(PIA::UnmanagedType.BStr)] string Name);
    }
}
