/*
 * Exposes a condition's Level and Condition values as raw getter and setter methods with no C#
 * property declared, so callers invoke the get_ and set_ methods directly. Each getter shares its
 * DispId with its setter, which makes the pair the two halves of one dispatch property.
 */
namespace ISWiAuto10
{
    using PIA = System.Runtime.InteropServices;
    using RCS = System.Runtime.CompilerServices;
    using SC = System.Collections;

    [PIA::ComImport, PIA::Guid("0236AA56-FA62-4453-A6D9-DCA2BA5EEF0A"), PIA::InterfaceType(PIA::ComInterfaceType.InterfaceIsDual), PIA::TypeLibType(PIA::TypeLibTypeFlags.FHidden | PIA::TypeLibTypeFlags.FDual | PIA::TypeLibTypeFlags.FNonExtensible | PIA::TypeLibTypeFlags.FDispatchable)]
    public interface _ISWiCondition
    {
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), RCS::SpecialName, PIA::DispId(0x68030002)]
        int get_Level();
        /// <summary>
        /// The value is passed by reference in both directions, so the caller must supply a
        /// variable, and that variable may hold a changed value after the call.
        /// </summary>
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), RCS::SpecialName, PIA::DispId(0x68030002)]
        void set_Level([PIA::In, PIA::Out] ref int p0);
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), RCS::SpecialName, PIA::DispId(0x68030001)]
        [return: PIA::MarshalAs(PIA::UnmanagedType.BStr)]
        string get_Condition();
        /// <summary>
        /// Passes the string in and out by reference the same way as set_Level, marshaled as a BSTR
        /// both ways.
        /// </summary>
        [RCS::MethodImpl(RCS::MethodImplOptions.InternalCall), RCS::SpecialName, PIA::DispId(0x68030001)]
        void set_Condition([PIA::In, PIA::Out, PIA::MarshalAs(PIA::UnmanagedType.BStr)] ref string p0);
    }
}
