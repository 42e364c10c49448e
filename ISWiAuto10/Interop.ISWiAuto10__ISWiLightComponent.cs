/*
 * Declares a dual COM interface for a component that takes files by name, is attached to a feature
 * by name and is written out through save. GetISWiComponent returns an ISWiComponent interface
 * pointer. Every member is flagged hidden in the type library, which hides them from browsers but
 * still lets C# call them.
 */
namespace ISWiAuto10
{
    using PIA = System.Runtime.InteropServices;
    using RCS = System.Runtime.CompilerServices;
    using SC = System.Collections;

    [PIA::ComImport, PIA::Guid("D652EEFF-8FB9-4D76-B30A-AFF32D8D9F3C"), PIA::InterfaceType(PIA::ComInterfaceType.InterfaceIsDual), PIA::TypeLibType(PIA::TypeLibTypeFlags.FHidden | PIA::TypeLibTypeFlags.FDual | PIA::TypeLibTypeFlags.FNonExtensible | PIA::TypeLibTypeFlags.FDispatchable)]
    public interface _ISWiLightComponent
    {
        /// <summary>
        /// Unlike AddFile on the component interface, this returns a string rather than a file
        /// object.
        /// </summary>
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(0x60030013), PIA::TypeLibFunc(PIA::TypeLibFuncFlags.FHidden)]
        [return: PIA::MarshalAs(PIA::UnmanagedType.BStr)]
        string AddFile([PIA::In, PIA::MarshalAs(PIA::UnmanagedType.BStr)] string FileName);
        /// <summary>
        /// The feature name is passed by reference, so the caller needs a variable, and that
        /// variable may hold a changed value afterwards.
        /// </summary>
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(0x60030014), PIA::TypeLibFunc(PIA::TypeLibFuncFlags.FHidden)]
        void AttachToFeature([PIA::In, PIA::Out, PIA::MarshalAs(PIA::UnmanagedType.BStr)] ref string strFeatureName);
        /// <summary>
        /// The name is lower case, and because C# is case sensitive, calls must match it exactly.
        /// </summary>
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(0x60030015), PIA::TypeLibFunc(PIA::TypeLibFuncFlags.FHidden)]
        void save();
        /// <summary>
        /// The result is marshaled as a COM interface pointer and wrapped for managed use.
        /// </summary>
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(0x60030016), PIA::TypeLibFunc(PIA::TypeLibFuncFlags.FHidden)]
        [return: PIA::MarshalAs(PIA::UnmanagedType.Interface)]
        ISWiComponent GetISWiComponent();
    }
}
