/*
 * Declares the folder collection as a COM interface that foreach can walk.
 */
namespace ISWiAuto10
{
    using PIA = System.Runtime.InteropServices;
    using RCS = System.Runtime.CompilerServices;
    using SC = System.Collections;

    /// <summary>
    /// Inherits IEnumerable, so each enumerated folder arrives as an object that needs casting.
    /// </summary>
    [PIA::ComImport, PIA::Guid("293C3FAA-0AE0-474F-8CAF-477D4F351AE2"), PIA::InterfaceType(PIA::ComInterfaceType.InterfaceIsDual), PIA::TypeLibType(PIA::TypeLibTypeFlags.FHidden | PIA::TypeLibTypeFlags.FDual | PIA::TypeLibTypeFlags.FNonExtensible | PIA::TypeLibTypeFlags.FDispatchable)]
    public interface _ISWiFolders : SC::IEnumerable
    {
        /// <summary>
        /// DispId -4 is the COM new-enum member. The custom marshaler wraps IEnumVARIANT as
        /// IEnumerator, and new hides the base declaration.
        /// </summary>
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::DispId(-4), PIA::TypeLibFunc(PIA::TypeLibFuncFlags.FHidden)]
        [return: PIA::MarshalAs(PIA::UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new SC::IEnumerator GetEnumerator();
    }
}
