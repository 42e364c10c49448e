/*
 * Declares the feature collection as a COM interface that foreach can walk.
 */
namespace ISWiAuto10
{
    using PIA = System.Runtime.InteropServices;
    using RCS = System.Runtime.CompilerServices;
    using SC = System.Collections;

    /// <summary>
    /// Inherits IEnumerable, so each item comes back as an object to be cast.
    /// </summary>
    [PIA::ComImport, PIA::Guid("7C9F257B-6922-4A28-9B43-1CFDAAC687DD"), PIA::InterfaceType(PIA::ComInterfaceType.InterfaceIsDual), PIA::TypeLibType(PIA::TypeLibTypeFlags.FHidden | PIA::TypeLibTypeFlags.FDual | PIA::TypeLibTypeFlags.FNonExtensible | PIA::TypeLibTypeFlags.FDispatchable)]
    public interface _ISWiFeatures : SC::IEnumerable
    {
        /// <summary>
        /// DispId -4 marks the COM new-enum member. The custom marshaler turns IEnumVARIANT into
        /// IEnumerator, and new hides the base declaration.
        /// </summary>
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), PIA::TypeLibFunc(PIA::TypeLibFuncFlags.FHidden), PIA::DispId(-4)]
        [return: PIA::MarshalAs(PIA::UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new SC::IEnumerator GetEnumerator();
    }
}
