/*
 * Declares the dual COM interface for editing a feature: its release flags, child features,
 * conditions, components, merge modules and objects. The add methods for features, conditions and
 * objects return wrappers that the matching remove or delete method takes back, so callers keep
 * those references. Merge modules go in and out by file name instead. Components are never created
 * here; AttachComponent links one and RemoveComponent unlinks it.
 */
namespace ISWiAuto10
{
    using PIA = System.Runtime.InteropServices;
    using RCS = System.Runtime.CompilerServices;
    using SC = System.Collections;

    [PIA::ComImport, PIA::Guid("0E4F0068-A52D-4DFF-8658-086949130B97"), PIA::InterfaceType(PIA::ComInterfaceType.InterfaceIsDual), PIA::TypeLibType(PIA::TypeLibTypeFlags.FHidden | PIA::TypeLibTypeFlags.FDual | PIA::TypeLibTypeFlags.FNonExtensible | PIA::TypeLibTypeFlags.FDispatchable)]
    public interface _ISWiFeature
    {
        /// <summary>
        /// Holds a place in the vtable ahead of the ReleaseFlags accessors so that their slots line
        /// up with the COM interface. It has no DispId and cannot be reached late-bound.
        /// </summary>
        [RCS::SpecialName]
        void _VtblGap7_3();
        /// <summary>
        /// Shares its DispId with set_ReleaseFlags, so the two form one dispatch property.
        /// </summary>
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), RCS::SpecialName, PIA::DispId(0x68030024)]
        [return: PIA::MarshalAs(PIA::UnmanagedType.BStr)]
        string get_ReleaseFlags();
        /// <summary>
        /// The string goes in and comes back by reference as a BSTR, so the caller's variable can
        /// change after the call.
        /// </summary>
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), RCS::SpecialName, PIA::DispId(0x68030024)]
        void set_ReleaseFlags([PIA::In, PIA::Out, PIA::MarshalAs(PIA::UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// Returns the new child feature as an ISWiFeature, which RemoveFeature accepts to undo the
        /// addition.
        /// </summary>
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(0x60030027)]
        [return: PIA::MarshalAs(PIA::UnmanagedType.Interface)]
        ISWiFeature AddFeature([PIA::In, PIA::MarshalAs(PIA::UnmanagedType.BStr)] string SubFeatureKey);
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(0x60030028)]
        [return: PIA::MarshalAs(PIA::UnmanagedType.Interface)]
        ISWiCondition AddCondition([PIA::In, PIA::MarshalAs(PIA::UnmanagedType.BStr)] string sConditionKey);
        /// <summary>
        /// Takes the ISWiCondition returned by AddCondition; the int result comes back from COM
        /// unchanged.
        /// </summary>
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(0x60030029)]
        int DeleteCondition([PIA::In, PIA::MarshalAs(PIA::UnmanagedType.Interface)] ISWiCondition pCondition);
        /// <summary>
        /// Unlike the other remove methods here, this one returns a bool rather than an int.
        /// </summary>
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(0x6003002a)]
        bool RemoveComponent([PIA::In, PIA::MarshalAs(PIA::UnmanagedType.Interface)] ISWiComponent pComponent);
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(0x6003002c)]
        int RemoveFeature([PIA::In, PIA::MarshalAs(PIA::UnmanagedType.Interface)] ISWiFeature Feature);
        /// <summary>
        /// The file name string identifies the merge module, and RemoveMergeModule takes the same
        /// kind of string to remove it.
        /// </summary>
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(0x6003002d)]
        void AddMergeModule([PIA::In, PIA::MarshalAs(PIA::UnmanagedType.BStr)] string FileName);
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(0x6003002e)]
        void AttachComponent([PIA::In, PIA::MarshalAs(PIA::UnmanagedType.Interface)] ISWiComponent Component);
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(0x6003002f)]
        void RemoveMergeModule([PIA::In, PIA::MarshalAs(PIA::UnmanagedType.BStr)] string FileName);
        /// <summary>
        /// The moniker is marshaled as a BSTR, and the returned ISWiObject is what RemoveObject
        /// takes.
        /// </summary>
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(0x60030030)]
        [return: PIA::MarshalAs(PIA::UnmanagedType.Interface)]
        ISWiObject AddObject([PIA::In, PIA::MarshalAs(PIA::UnmanagedType.BStr)] string strMoniker);
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(0x60030031)]
        int RemoveObject([PIA::In, PIA::MarshalAs(PIA::UnmanagedType.Interface)] ISWiObject pISWiObject);
    }
}
