/*
 * Declares a managed proxy for a COM object that opens, edits, builds, imports, exports and saves
 * project files, together with two enums of project kinds and schema versions. Every member of
 * ISWiProjectClass is extern and InternalCall, so no C# body runs: the runtime forwards each call
 * to the COM object and converts arguments as the MarshalAs attributes direct. The Add methods
 * return interface wrappers for new items, and most Delete or Remove methods take those same
 * interface types back. The class declares no fields and keeps no managed state, so any rule about
 * call order belongs to the COM object.
 */
namespace ISWiAuto10
{

    /// <summary>
    /// With ComImport and the GuidAttribute, `new ISWiProjectClass()` creates the COM object
    /// registered under that CLSID, not a managed instance. FCanCreate marks the class creatable in
    /// the type library, and ClassInterfaceType.None means no extra class interface is generated,
    /// so the four implemented interfaces define the COM surface. The ComSourceInterfaces string is
    /// a null-separated list ending in two nulls, so it names exactly one source interface. A
    /// failing HRESULT from any call below reaches managed code as an exception, because none of
    /// these members is marked PreserveSig.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.ComSourceInterfacesAttribute("ISWiAuto10.__ISWiProject\0\0")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.GuidAttribute("DFA53A8C-4FF9-4D81-A803-3D1A9A312F19")]
    // __ISWiProject_Event is not listed: its events share their names with the IBuildEvent methods
    // below, and C# can't rename an event implementation in an extern class.
    public class ISWiProjectClass : _ISWiProject, ISWiProject, ISAPPSERVICESLib.IStringTableEvents, ISWIBUILDLib.IBuildEvent
    {
        /// <summary>
        /// A SpecialName placeholder whose name follows the pattern the runtime uses for reserved
        /// vtable slots. It is not meant to be called. Keep it where it is, because members are
        /// bound to COM slots by position, and moving or removing it would shift the slots of
        /// everything declared after it.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern void _VtblGap7_6();
        
        /// <summary>
        /// Read-only, because only a getter is declared. Features are added through AddFeature and
        /// removed through RemoveFeature.
        /// </summary>
        public virtual extern ISWiFeatures ISWiFeatures
        {
            // InternalCall on the accessor means the get is dispatched to the COM object; there is
            // no managed body to step into.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only like ISWiFeatures. Components are added through AddComponent and removed
        /// through DeleteComponent.
        /// </summary>
        public virtual extern ISWiComponents ISWiComponents
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// The int result is passed back exactly as the COM method returns it; nothing here
        /// interprets its values.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809377)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int CloseProject();
        
        /// <summary>
        /// Returns the COM method's int unchanged, like CloseProject.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809378)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int SaveProject();
        
        /// <summary>
        /// The path goes out as a BSTR, and bReadOnly as a VARIANT_BOOL, where true is -1 and false
        /// is 0. Optional together with DefaultParameterValue(false) lets a C# caller write
        /// OpenProject(path), which sends false.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809379)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int OpenProject([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strISWiProjectFile, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.VariantBool)] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(false)] bool bReadOnly);
        
        /// <summary>
        /// Takes the project file first and the text project file second. ExportProject takes them
        /// in the opposite order, so check the order when switching between the two.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809380)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int ImportProject([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strISWiProjectFile, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strISWiTextProjectFile);
        
        /// <summary>
        /// Here the text project file comes first, and the project file is optional. When it is
        /// omitted, the declared default string is sent as the second BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809381)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int ExportProject([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strISWiTextProjectFile, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] string strISWiProjectFile);
        
        /// <summary>
        /// The feature goes out as a COM interface pointer (UnmanagedType.Interface), so pass the
        /// ISWiFeature wrapper that AddFeature or the ISWiFeatures property gave you.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809383)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int RemoveFeature([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ISWiFeature Feature);
        
        /// <summary>
        /// Takes the ISWiComponent type that AddComponent returns. Its call shape matches
        /// RemoveFeature even though the verb differs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809384)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int DeleteComponent([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ISWiComponent Component);
        
        /// <summary>
        /// Takes the ISWiSQLConnection type that AddSQLServerConnection returns.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809385)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int DeleteSQLConnection([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ISWiSQLConnection Connection);
        
        /// <summary>
        /// The key goes out as a BSTR. The returned interface pointer is wrapped in a runtime
        /// callable wrapper typed as ISWiComponent.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809386)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ISWiComponent AddComponent([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string ComponentKey);
        
        /// <summary>
        /// Returns the same interface type that DeleteSQLConnection accepts, so the result can be
        /// passed straight back to remove the connection.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809387)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ISWiSQLConnection AddSQLServerConnection([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strConnectionName);
        
        /// <summary>
        /// FHidden marks this method hidden in the type library, so tools that list members from
        /// the type library may leave it out. It can still be called from C#. Like AddComponent, it
        /// takes a ComponentKey BSTR.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809388)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ISWiLightComponent LightComponentCreator([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string ComponentKey);
        
        /// <summary>
        /// Returns the ISWiFeature type that RemoveFeature accepts.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809389)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ISWiFeature AddFeature([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FeatureKey);
        
        /// <summary>
        /// C# sees the get_/set_ pairs in this class as ordinary methods. No property is declared,
        /// so call get_ProductVersion() and set_ProductVersion(ref v) explicitly. The shared DispId
        /// is what pairs them into one property for late-bound COM callers.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027095)]
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_ProductVersion();
        
        /// <summary>
        /// The value is passed by ref with In and Out, so the BSTR goes to the COM object and
        /// whatever string comes back overwrites the caller's variable. For example, with string v
        /// = "1.0"; set_ProductVersion(ref v); v afterwards holds the returned string, which may or
        /// may not still be "1.0".
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027095)]
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void set_ProductVersion([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        
        /// <summary>
        /// Across these property pairs, the DispIds descend by one from 1745027095 (ProductVersion)
        /// to 1745027089 (UpgradeCode). Each get_ must keep the same DispId as its set_, or
        /// late-bound callers will no longer see them as one property.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027094)]
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_INSTALLDIR();
        
        /// <summary>
        /// This uses the same by-ref BSTR round trip as set_ProductVersion, so the caller's
        /// variable may be rewritten.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027094)]
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void set_INSTALLDIR([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        
        /// <summary>
        /// Paired with set_ActiveLanguage through DispId 1745027093.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027093)]
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_ActiveLanguage();
        
        /// <summary>
        /// Passes by ref, so the caller's string may be replaced by the value the COM object
        /// returns.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027093)]
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void set_ActiveLanguage([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        
        /// <summary>
        /// Paired with set_PackageCode through DispId 1745027092.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027092)]
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_PackageCode();
        
        /// <summary>
        /// Uses the same in/out BSTR pattern as the other setters.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027092)]
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void set_PackageCode([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        
        /// <summary>
        /// Paired with set_ProductCode through DispId 1745027091.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027091)]
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_ProductCode();
        
        /// <summary>
        /// Passes by ref; the caller's variable receives the string that comes back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027091)]
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void set_ProductCode([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        
        /// <summary>
        /// Paired with set_ProductName through DispId 1745027090.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027090)]
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_ProductName();
        
        /// <summary>
        /// Uses the same by-ref in/out BSTR marshalling as the other setters.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027090)]
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void set_ProductName([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        
        /// <summary>
        /// Lowest DispId of the property pairs, 1745027089, shared with set_UpgradeCode.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027089)]
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_UpgradeCode();
        
        /// <summary>
        /// Passes by ref; the caller's variable may be rewritten with the returned string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027089)]
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void set_UpgradeCode([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        
        /// <summary>
        /// Hidden in the type library through FHidden. Its signature (three BSTR paths and a
        /// VARIANT_BOOL) is the same as BuildPCPFile's. At this level the two differ only in DispId
        /// and in that flag.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809392)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int CreatePatch([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPCPFile, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPatchFile, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strLogFile, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.VariantBool)] bool bCreateUpdateExe);
        
        /// <summary>
        /// Takes the same four arguments, in the same order, as CreatePatch, and returns the COM
        /// method's int unchanged.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809393)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int BuildPCPFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPCPFile, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPatchFile, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strLogFile, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.VariantBool)] bool bCreateUpdateExe);
        
        /// <summary>
        /// The DateTime has no MarshalAs, so it goes out with the default interop conversion for
        /// DateTime, which is a COM DATE. The VARIANT_BOOL result comes back as a C# bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809394)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        public virtual extern bool ExportStrings([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strFile, [System.Runtime.InteropServices.InAttribute()] System.DateTime dTimeStamp, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sLang);
        
        /// <summary>
        /// eiType and strLogFile are ref object marshalled as VARIANTs in both directions. Callers
        /// pass object variables, such as object t = 1, and may find them rewritten after the call.
        /// The declared defaults are 1 and an empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809395)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        public virtual extern bool ImportStrings([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string strFile, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sLang, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(1)] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object eiType, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object strLogFile);
        
        /// <summary>
        /// Unlike the other Delete methods, this one takes a file name BSTR rather than a wrapper,
        /// and returns nothing. A failure can therefore surface only as an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809396)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void DeleteMergeModule([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName);
        
        /// <summary>
        /// Returns the ISWiCustomAction type that DeleteCustomAction accepts.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809398)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ISWiCustomAction AddCustomAction([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sCustomActionKey);
        
        /// <summary>
        /// Takes the wrapper returned by AddCustomAction and returns the COM method's int
        /// unchanged.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809399)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int DeleteCustomAction([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ISWiCustomAction pCustomAction);
        
        /// <summary>
        /// Returns the ISWiProperty type that DeleteProperty accepts.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809400)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ISWiProperty AddProperty([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sProperty);
        
        /// <summary>
        /// Takes the wrapper returned by AddProperty.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809401)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int DeleteProperty([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ISWiProperty pProperty);
        
        /// <summary>
        /// Returns the ISWiSetupFile type that DeleteSetupFile accepts.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809402)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ISWiSetupFile AddSetupFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sFileName);
        
        /// <summary>
        /// Takes the wrapper returned by AddSetupFile and returns the COM method's int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809403)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int DeleteSetupFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ISWiSetupFile pSetupFile);
        
        /// <summary>
        /// Returns the ISWiSetupType type that DeleteSetupType accepts.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809404)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ISWiSetupType AddSetupType([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sName);
        
        /// <summary>
        /// Takes the wrapper returned by AddSetupType.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809405)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int DeleteSetupType([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ISWiSetupType pSetupType);
        
        /// <summary>
        /// eDisk is optional, and omitting it sends ISWiDiskType.edtDisk1. Returns the
        /// ISWiAdvancedFile type that DeleteAdvancedFile accepts.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809406)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ISWiAdvancedFile AddAdvancedFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sFileName, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(ISWiDiskType.edtDisk1)] ISWiDiskType eDisk);
        
        /// <summary>
        /// Takes the wrapper returned by AddAdvancedFile and returns the COM method's int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809407)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int DeleteAdvancedFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ISWiAdvancedFile pAdvancedFile);
        
        /// <summary>
        /// Returns the ISWiProductConfig type that DeleteProductConfig accepts.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809408)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ISWiProductConfig AddProductConfig([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sProductConfigKey);
        
        /// <summary>
        /// Takes the wrapper returned by AddProductConfig.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809409)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int DeleteProductConfig([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ISWiProductConfig ProductConfig);
        
        /// <summary>
        /// The language id goes out as a BSTR, and nothing comes back. DeselectLanguage takes the
        /// same kind of id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809412)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void AddLanguage([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sLangId);
        
        /// <summary>
        /// Takes a language id string, as AddLanguage does, rather than a wrapper object, and
        /// returns nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809413)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void DeselectLanguage([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sLangId);
        
        /// <summary>
        /// The seed is an object marshalled as a VARIANT, so any value that converts to a VARIANT
        /// can be passed. bAllowFirstAsDigit is optional and defaults to false. The method name is
        /// spelled as declared, and callers must match it exactly.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809416)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string ReturnValidIdentifer([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object sSeedIdentifier, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.VariantBool)] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(false)] bool bAllowFirstAsDigit);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809418)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        public virtual extern bool CheckValidAlpha([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.I2)] short nAsc);
        
        /// <summary>
        /// Takes the same 16-bit signed argument as CheckValidAlpha, with the same casting limits.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809419)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        public virtual extern bool CheckValidDigits([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.I2)] short nAsc);
        
        /// <summary>
        /// The string goes in and comes back by ref, so the caller's variable may hold a different
        /// value afterwards. There is no return value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809420)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void BuildPatchConfiguration([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string strPatchConfiguration);
        
        /// <summary>
        /// Takes no arguments and returns the new entry's wrapper. The type name
        /// IswiAutoUpgradeEntry has a lower-case w, unlike most ISWi types here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809421)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern IswiAutoUpgradeEntry AddAutomaticUpgradeEntry();
        
        /// <summary>
        /// Like AddAutomaticUpgradeEntry, it takes no arguments and returns a wrapper whose type
        /// name has a lower-case w.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809422)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern IswiUpgradeTableEntry AddUpgradeTableEntry();
        
        /// <summary>
        /// Returns the BSTR produced by the COM object as a C# string, with no formatting applied
        /// on the managed side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809424)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GenerateGUID();
        
        /// <summary>
        /// Belongs to IStringTableEvents. Unlike the project members, it carries no DispId or
        /// MarshalAs attributes. Its arguments are a line number, an existing id, and an old and a
        /// new value-and-comment pair.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool OnOverwrite(int nLineNum, string sExistingID, string sOldValue, string sOldComment, string sNewValue, string sNewComment);
        
        /// <summary>
        /// Also belongs to IStringTableEvents, and takes only the line number.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool OnBadFormat(int nLineNum);
        
        /// <summary>
        /// From IBuildEvent. pbCancel is passed by ref, so a value written to it during the call is
        /// visible to the caller once the call returns.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void StatusMessage(string sMessage, ref bool pbCancel);
        
        /// <summary>
        /// Uses the same by-ref cancel flag as StatusMessage. lMax is a 32-bit int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ProgressMax(int lMax, ref bool pbCancel);
        
        /// <summary>
        /// Uses the same by-ref cancel flag. lIncrement is a 32-bit int, like lMax in ProgressMax.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ProgressIncrement(int lIncrement, ref bool pbCancel);
        
        /// <summary>
        /// Unlike the other IBuildEvent members here, this one reports cancellation through its
        /// bool result rather than through a ref argument.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool TestCancel();
        
        /// <summary>
        /// The result is marshalled as an IDispatch pointer and surfaced only as object. Callers
        /// reach its members through late binding, such as dynamic, rather than a typed interface.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        public virtual extern object GetDotNetLibrary();
    }

    /// <summary>
    /// The GuidAttribute gives this enum its type-library identity. Its values are plain integers
    /// that cross the COM boundary, so renumbering any member changes what the COM side receives.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("B8BE8FBF-F31E-414F-97DE-59BBEF31D1AA")]
    public enum ISWiProjectType
    {

        /// <summary>
        /// Zero is default(ISWiProjectType), so an unassigned field or array slot of this type
        /// reads as eptUnknown.
        /// </summary>
        eptUnknown = 0,

        eptMsi = 1,

        eptMsm = 2,

        eptMsie = 3,

        eptQuickPatch = 4,

        eptMsiDirect = 5,

        eptMsmDirect = 6,

        eptMst = 7,

        eptPcp = 8,

        eptPro = 9,

        eptProObj = 10,

        eptWindowsCE = 11,

        /// <summary>
        /// This is the highest value. The members run contiguously from 0 to 12, so a range check
        /// is 0 &lt;= v &amp;&amp; v &lt;= 12.
        /// </summary>
        eptMSP = 12,
    }

    /// <summary>
    /// Values start at 1, and no member is defined for 0. As a result,
    /// default(ISWiProjectSchemaVersion) is the unnamed value 0, Enum.IsDefined returns false for
    /// it, and ToString() yields "0".
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("DF4A77AD-B484-4489-8035-AC10C4E3D307")]
    public enum ISWiProjectSchemaVersion
    {

        /// <summary>
        /// epvCurrent is the lowest defined value, 1, rather than the highest.
        /// </summary>
        epvCurrent = 1,

        epv701 = 2,

        epv704 = 3,

        epv80 = 4,

        epv801 = 5,

        /// <summary>
        /// This is the highest value, so defined values run from 1 to 6.
        /// </summary>
        epv90 = 6,
    }
}
