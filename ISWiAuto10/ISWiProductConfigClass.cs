/*
 * Exposes one product configuration of a COM automation object to .NET: every member is extern
 * with InternalCall, so the runtime forwards each call to the underlying COM object instead of
 * running managed code. AddRelease creates a release under the configuration and returns it as an
 * ISWiRelease, and DeleteRelease takes such an interface back to remove it. The other members are
 * get_/set_ pairs for product properties, each pair sharing one DispId so late-bound callers see a
 * single property with a getter and a setter.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ISWiAuto10
{
    /// <summary>
    /// ComImport with this Guid lets the runtime create or wrap the COM class by its CLSID, and
    /// ClassInterfaceType.None means no class interface is generated, so callers reach these
    /// members through _ISWiProductConfig or ISWiProductConfig.
    /// </summary>
    [ComImport, Guid("4DA7BE24-3F14-43C6-82EB-CB747325E6EF"), ClassInterface(ClassInterfaceType.None)]
    public class ISWiProductConfigClass : _ISWiProductConfig, ISWiProductConfig
    {
        /// <summary>
        /// The key goes to COM as a BSTR, and the returned interface pointer is wrapped as an
        /// ISWiRelease runtime callable wrapper.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809357)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ISWiRelease AddRelease([In, MarshalAs(UnmanagedType.BStr)] string sReleaseKey);
        /// <summary>
        /// Takes an ISWiRelease, such as one from AddRelease, and returns the integer the COM
        /// method reports.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809358)]
        public virtual extern int DeleteRelease([In, MarshalAs(UnmanagedType.Interface)] ISWiRelease Release);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027081)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_ProductName();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027081)]
        public virtual extern void set_ProductName([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027080)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_PackageCode();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027080)]
        public virtual extern void set_PackageCode([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027079)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_ProductVersion();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027079)]
        public virtual extern void set_ProductVersion([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027078)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_ProductCode();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027078)]
        public virtual extern void set_ProductCode([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027077)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_UpgradeCode();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027077)]
        public virtual extern void set_UpgradeCode([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027076)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_ConfigFlags();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027076)]
        public virtual extern void set_ConfigFlags([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027075)]
        public virtual extern bool get_GeneratePackageCode();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027075)]
        public virtual extern void set_GeneratePackageCode([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027074)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_MSIPackageFileName();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027074)]
        public virtual extern void set_MSIPackageFileName([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027073)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_SetupFileName();
        /// <summary>
        /// Shares DispId 1745027073 with get_SetupFileName, so both map to one automation property.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027073)]
        public virtual extern void set_SetupFileName([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
    }
}
