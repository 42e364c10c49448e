/*
 * Declares the dual COM interface for a subfolder inside a component. It carries the same four add
 * and remove operations as the component interface, under its own DispIds. AddComponentSubFolder
 * returns an ISWiComponentSubFolder, and RemoveComponentSubFolder takes that object back.
 */
namespace ISWiAuto10
{
    using PIA = System.Runtime.InteropServices;
    using RCS = System.Runtime.CompilerServices;
    using SC = System.Collections;

    [PIA::ComImport, PIA::Guid("E5A43BA7-B394-43E5-989A-20FFE6E43398"), PIA::InterfaceType(PIA::ComInterfaceType.InterfaceIsDual), PIA::TypeLibType(PIA::TypeLibTypeFlags.FHidden | PIA::TypeLibTypeFlags.FDual | PIA::TypeLibTypeFlags.FNonExtensible | PIA::TypeLibTypeFlags.FDispatchable)]
    public interface _ISWiComponentSubFolder
    {
        /// <summary>
        /// The DispIds differ from those of the component interface's methods of the same names, so
        /// late-bound callers cannot reuse those ids here.
        /// </summary>
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(0x60030005)]
        [return: PIA::MarshalAs(PIA::UnmanagedType.Interface)]
        ISWiFile AddFile([PIA::In, PIA::MarshalAs(PIA::UnmanagedType.BStr)] string FileName);
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(0x60030006)]
        int RemoveFile([PIA::In, PIA::MarshalAs(PIA::UnmanagedType.Interface)] ISWiFile pFile);
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(0x60030007)]
        [return: PIA::MarshalAs(PIA::UnmanagedType.Interface)]
        ISWiComponentSubFolder AddComponentSubFolder([PIA::In, PIA::MarshalAs(PIA::UnmanagedType.BStr)] string sName);
        /// <summary>
        /// The int result is passed back from COM without interpretation.
        /// </summary>
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(0x60030008)]
        int RemoveComponentSubFolder([PIA::In, PIA::MarshalAs(PIA::UnmanagedType.Interface)] ISWiComponentSubFolder pISWiComponentSubFolder);
    }
}
