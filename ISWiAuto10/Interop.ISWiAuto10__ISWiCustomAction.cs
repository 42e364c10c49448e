/*
 * Declares the dual COM interface for a custom action; its only member fills a vtable position.
 */
namespace ISWiAuto10
{
    using PIA = System.Runtime.InteropServices;
    using RCS = System.Runtime.CompilerServices;

    [PIA::ComImport, PIA::Guid("91A9BA4D-F5F9-462A-9DD6-3647581C8FDC"), PIA::InterfaceType(PIA::ComInterfaceType.InterfaceIsDual), PIA::TypeLibType(PIA::TypeLibTypeFlags.FHidden | PIA::TypeLibTypeFlags.FDual | PIA::TypeLibTypeFlags.FNonExtensible | PIA::TypeLibTypeFlags.FDispatchable)]
    public interface _ISWiCustomAction
    {
        /// <summary>
        /// Holds a place in the vtable through its declaration position alone. It has no DispId, so
        /// late-bound callers cannot reach it.
        /// </summary>
        [RCS::SpecialName]
        void _VtblGap7_3();
    }
}
