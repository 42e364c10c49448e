/*
 * Declares managed views of COM automation interfaces so that .NET code can call project, property
 * and release objects and two enumerable collections through the runtime's COM interop. Each
 * interface is tied to its COM counterpart by its Guid attribute. The runtime maps each declared
 * method, in declaration order, onto a vtable slot, so the member order and the placeholder gap
 * methods must match the COM definition exactly. Property accessors appear as get_/set_ method
 * pairs that share one DispId. The collection interfaces hand their contents to foreach through a
 * custom marshaler.
 */
namespace ISWiAuto10 {
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Casting a runtime callable wrapper to this interface queries the COM object for the Guid
    /// below, and the cast throws InvalidCastException if the object does not implement it.
    /// </summary>
    [ComImport]
    [TypeLibType(4304)]
    [Guid("EC23FBAD-2428-4B0B-A643-CDAF3A1B0C63")]
    public interface _ISWiProject {
        /// <summary>
        /// This placeholder reserves vtable slots so the methods below land in the positions the
        /// COM object expects; removing or moving it would send every later call to the wrong slot.
        /// </summary>
        [SpecialName]
        void _VtblGap7_6();
        /// <summary>
        /// Without PreserveSig, a failing HRESULT is thrown as an exception, and the int is the
        /// method's own return value rather than a status code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809377)]
        int CloseProject();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809378)]
        int SaveProject();
        /// <summary>
        /// Strings travel as BSTRs and the bool as a VARIANT_BOOL; callers may omit bReadOnly,
        /// which then defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809379)]
        int OpenProject([In] [MarshalAs(UnmanagedType.BStr)] string strISWiProjectFile, [In] bool bReadOnly=false);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809380)]
        int ImportProject([In] [MarshalAs(UnmanagedType.BStr)] string strISWiProjectFile, [In] [MarshalAs(UnmanagedType.BStr)] string strISWiTextProjectFile);
        /// <summary>
        /// The second path is optional, and callers that omit it pass the empty default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809381)]
        int ExportProject([In] [MarshalAs(UnmanagedType.BStr)] string strISWiTextProjectFile, [In] [MarshalAs(UnmanagedType.BStr)] string strISWiProjectFile="");
        /// <summary>
        /// The argument is passed as a raw COM interface pointer, so it must be an object that
        /// implements ISWiFeature.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809383)]
        int RemoveFeature([In] [MarshalAs(UnmanagedType.Interface)] ISWiFeature Feature);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809384)]
        int DeleteComponent([In] [MarshalAs(UnmanagedType.Interface)] ISWiComponent Component);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809385)]
        int DeleteSQLConnection([In] [MarshalAs(UnmanagedType.Interface)] ISWiSQLConnection Connection);
        /// <summary>
        /// The returned interface pointer is wrapped in a runtime callable wrapper, and the COM
        /// object stays alive until that wrapper is collected or released with
        /// Marshal.ReleaseComObject.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809386)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ISWiComponent AddComponent([In] [MarshalAs(UnmanagedType.BStr)] string ComponentKey);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809387)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ISWiSQLConnection AddSQLServerConnection([In] [MarshalAs(UnmanagedType.BStr)] string strConnectionName);
        /// <summary>
        /// FHidden only hides the method from type browsers, and it remains callable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809388)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ISWiLightComponent LightComponentCreator([In] [MarshalAs(UnmanagedType.BStr)] string ComponentKey);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809389)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ISWiFeature AddFeature([In] [MarshalAs(UnmanagedType.BStr)] string FeatureKey);
        /// <summary>
        /// Because no C# property is declared, callers invoke get_ProductVersion and
        /// set_ProductVersion directly as methods; the shared DispId makes them one property for
        /// late-bound callers.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027095)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ProductVersion();
        /// <summary>
        /// The setter takes an in/out BSTR pointer, so callers must pass a variable, e.g. string v
        /// = "2.1"; set_ProductVersion(ref v); any change the COM side makes is copied back into v.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027095)]
        void set_ProductVersion([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027094)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_INSTALLDIR();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027094)]
        void set_INSTALLDIR([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027093)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ActiveLanguage();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027093)]
        void set_ActiveLanguage([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027092)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_PackageCode();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027092)]
        void set_PackageCode([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027091)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ProductCode();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027091)]
        void set_ProductCode([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027090)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ProductName();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027090)]
        void set_ProductName([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// The getter/setter pairs above use DispIds that fall by one per property in declaration
        /// order, but the vtable position follows declaration order and not the DispId, so the
        /// pairs must not be re-sorted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027089)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_UpgradeCode();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027089)]
        void set_UpgradeCode([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// It takes the same four arguments as BuildPCPFile, and bCreateUpdateExe is marshaled as a
        /// VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809392)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        int CreatePatch([In] [MarshalAs(UnmanagedType.BStr)] string strPCPFile, [In] [MarshalAs(UnmanagedType.BStr)] string strPatchFile, [In] [MarshalAs(UnmanagedType.BStr)] string strLogFile, [In] bool bCreateUpdateExe);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809393)]
        int BuildPCPFile([In] [MarshalAs(UnmanagedType.BStr)] string strPCPFile, [In] [MarshalAs(UnmanagedType.BStr)] string strPatchFile, [In] [MarshalAs(UnmanagedType.BStr)] string strLogFile, [In] bool bCreateUpdateExe);
        /// <summary>
        /// The DateTime is marshaled as an OLE Automation DATE, and the bool result comes back from
        /// a VARIANT_BOOL return value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809394)]
        bool ExportStrings([In] [MarshalAs(UnmanagedType.BStr)] string strFile, [In] DateTime dTimeStamp, [In] [MarshalAs(UnmanagedType.BStr)] string sLang);
        /// <summary>
        /// Both trailing parameters are optional in/out VARIANTs. C# lets COM callers omit such ref
        /// arguments, in which case 1 and "" are sent. A caller that supplies them must pass object
        /// variables, e.g. object t = 1; and any value the COM side writes back replaces the
        /// variable's contents.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809395)]
        bool ImportStrings([In] [MarshalAs(UnmanagedType.BStr)] string strFile, [In] [MarshalAs(UnmanagedType.BStr)] string sLang, [In] [Out] [Optional] [DefaultParameterValue(1)] [MarshalAs(UnmanagedType.Struct)] ref object eiType, [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.Struct)] ref object strLogFile);
        /// <summary>
        /// Although it returns nothing, a failing HRESULT still surfaces as an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809396)]
        void DeleteMergeModule([In] [MarshalAs(UnmanagedType.BStr)] string FileName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809398)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ISWiCustomAction AddCustomAction([In] [MarshalAs(UnmanagedType.BStr)] string sCustomActionKey);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809399)]
        int DeleteCustomAction([In] [MarshalAs(UnmanagedType.Interface)] ISWiCustomAction pCustomAction);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809400)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ISWiProperty AddProperty([In] [MarshalAs(UnmanagedType.BStr)] string sProperty);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809401)]
        int DeleteProperty([In] [MarshalAs(UnmanagedType.Interface)] ISWiProperty pProperty);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809402)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ISWiSetupFile AddSetupFile([In] [MarshalAs(UnmanagedType.BStr)] string sFileName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809403)]
        int DeleteSetupFile([In] [MarshalAs(UnmanagedType.Interface)] ISWiSetupFile pSetupFile);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809404)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ISWiSetupType AddSetupType([In] [MarshalAs(UnmanagedType.BStr)] string sName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809405)]
        int DeleteSetupType([In] [MarshalAs(UnmanagedType.Interface)] ISWiSetupType pSetupType);
        /// <summary>
        /// Callers may omit eDisk, and it then defaults to edtDisk1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809406)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ISWiAdvancedFile AddAdvancedFile([In] [MarshalAs(UnmanagedType.BStr)] string sFileName, [In] ISWiDiskType eDisk=ISWiDiskType.edtDisk1);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809407)]
        int DeleteAdvancedFile([In] [MarshalAs(UnmanagedType.Interface)] ISWiAdvancedFile pAdvancedFile);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809408)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ISWiProductConfig AddProductConfig([In] [MarshalAs(UnmanagedType.BStr)] string sProductConfigKey);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809409)]
        int DeleteProductConfig([In] [MarshalAs(UnmanagedType.Interface)] ISWiProductConfig ProductConfig);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809412)]
        void AddLanguage([In] [MarshalAs(UnmanagedType.BStr)] string sLangId);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809413)]
        void DeselectLanguage([In] [MarshalAs(UnmanagedType.BStr)] string sLangId);
        /// <summary>
        /// The seed is marshaled as a VARIANT, so any automation-compatible value can be passed,
        /// and the result comes back as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809416)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ReturnValidIdentifer([In] [MarshalAs(UnmanagedType.Struct)] object sSeedIdentifier, [In] bool bAllowFirstAsDigit=false);
        /// <summary>
        /// The parameter is a 16-bit value, so a char must be cast, e.g. (short)'A' passes 65.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809418)]
        bool CheckValidAlpha([In] short nAsc);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809419)]
        bool CheckValidDigits([In] short nAsc);
        /// <summary>
        /// The string is passed in and may be rewritten by the COM side, with the new value copied
        /// back into the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809420)]
        void BuildPatchConfiguration([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string strPatchConfiguration);
        /// <summary>
        /// It takes no arguments and returns a new interface pointer wrapped like the other Add
        /// results.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809421)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IswiAutoUpgradeEntry AddAutomaticUpgradeEntry();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809422)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IswiUpgradeTableEntry AddUpgradeTableEntry();
        /// <summary>
        /// The GUID comes back as a BSTR string, not as a System.Guid.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809424)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GenerateGUID();
    }

    /// <summary>
    /// With no gap method here, get_Value takes the first slot after the inherited IUnknown and
    /// IDispatch slots of this dual interface.
    /// </summary>
    [ComImport]
    [TypeLibType(4304)]
    [Guid("06AF4391-E8E1-4216-8DBF-2D55085C603D")]
    public interface _ISWiProperty {
        /// <summary>
        /// get_Value carries the higher DispId but is declared first, which shows that slot order
        /// is set by declaration and not by DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027073)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Value();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027073)]
        void set_Value([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027072)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Comments();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027072)]
        void set_Comments([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);
    }

    /// <summary>
    /// This interface is bound by its own Guid, and its slots are independent of _ISWiProject's.
    /// </summary>
    [ComImport]
    [TypeLibType(4304)]
    [Guid("893D1297-7F1C-446B-9FE1-0CCC84275728")]
    public interface _ISWiRelease {
        /// <summary>
        /// This placeholder reserves the slots that come before Build, so the three build methods
        /// line up with their COM positions.
        /// </summary>
        [SpecialName]
        void _VtblGap7_3();
        /// <summary>
        /// Build and the two variants below return void, so any failure is reported only as an
        /// exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809439)]
        void Build();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809440)]
        void BuildTablesOnly();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809441)]
        void BuildTablesRefreshFiles();
    }

    /// <summary>
    /// The interface extends IEnumerable so that foreach can be used directly on the COM
    /// collection.
    /// </summary>
    [ComImport]
    [TypeLibType(4304)]
    [Guid("10296E25-4D12-45AA-9B1C-4B766C55B905")]
    public interface _ISWiReleases : IEnumerable {
        /// <summary>
        /// DispId -4 is the standard COM DISPID_NEWENUM. The custom marshaler wraps the returned
        /// IEnumVARIANT as an IEnumerator, and `new` replaces the inherited GetEnumerator so
        /// foreach goes through it. Items arrive as object and must be cast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType=
            "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
    }

    /// <summary>
    /// This interface follows the same enumerable pattern as _ISWiReleases, under its own Guid.
    /// </summary>
    [ComImport]
    [TypeLibType(4304)]
    [Guid("5472313B-8B53-4606-A3A9-FE94E71A457F")]
    public interface _ISWiSISProperties : IEnumerable {
        /// <summary>
        /// As in _ISWiReleases, DISPID_NEWENUM and the enumerator marshaler give foreach access to
        /// the items, which arrive as object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType=
            "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
    }
}
