/*
 * Exposes a file's Attributes string through hidden raw getter and setter methods that share one
 * DispId.
 */
namespace ISWiAuto10
{
    using PIA = System.Runtime.InteropServices;
    using RCS = System.Runtime.CompilerServices;
    using SC = System.Collections;

    [PIA::ComImport, PIA::Guid("C71AA303-A907-40EC-A245-21E960AB5889"), PIA::InterfaceType(PIA::ComInterfaceType.InterfaceIsDual), PIA::TypeLibType(PIA::TypeLibTypeFlags.FHidden | PIA::TypeLibTypeFlags.FDual | PIA::TypeLibTypeFlags.FNonExtensible | PIA::TypeLibTypeFlags.FDispatchable)]
    public interface _ISWiFile
    {
        /// <summary>
        /// FHidden keeps these accessors out of type library browsers but does not stop C# from
        /// calling them.
        /// </summary>
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::TypeLibFunc(PIA::TypeLibFuncFlags.FHidden), RCS::SpecialName, PIA::DispId(0x68030011)]
        [return: PIA::MarshalAs(PIA::UnmanagedType.BStr)]
        string get_Attributes();
        /// <summary>
        /// The BSTR goes in and comes back by reference, so the caller's variable may change after
        /// the call.
        /// </summary>
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), RCS::SpecialName, PIA::DispId(0x68030011), PIA::TypeLibFunc(PIA::TypeLibFuncFlags.FHidden)]
        void set_Attributes([PIA::In, PIA::Out, PIA::MarshalAs(PIA::UnmanagedType.BStr)] ref string p0);
    }
}
