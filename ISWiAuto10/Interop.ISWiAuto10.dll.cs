/*
 * Declares managed wrappers for a COM type library: coclasses, dual interfaces and enums that .NET
 * code uses to drive the native objects. None of the ComImport classes has a managed body; each
 * extern InternalCall member forwards to the native object through the CLR's COM interop layer.
 * Marshaling attributes fix how strings (BSTR), variants and interface pointers cross that
 * boundary. Collection classes expose the standard COM enumeration member, so a foreach over them
 * walks the native enumerator. Some objects are handed out by methods on others, such as sequence
 * records from InsertCustomAction and scripts from an SQL connection, and the enums give typed
 * arguments like SetPredefinedRequirement's.
 */
namespace ISWiAuto10
{
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.CustomMarshalers;

    /// <summary>
    /// FCanCreate marks the coclass as creatable in the type library, so `new` on this ComImport
    /// class asks COM to create the object with the Guid. ClassInterfaceType.None means no class
    /// interface is generated, and members are reached through the implemented interfaces.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), Guid("DC936EEA-9BE2-4108-BAF6-7758821FEFD9")]
    public class ISWiReleasesClass : _ISWiReleases, ISWiReleases, IEnumerable
    {
        /// <summary>
        /// DispId -4 is the standard COM new-enum member. The custom marshaler wraps the returned
        /// IEnumVARIANT as an IEnumerator, and that is what lets foreach work on the collection.
        /// </summary>
        [DispId(-4), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(EnumeratorToEnumVariantMarshaler))][TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern IEnumerator GetEnumerator();
    }

    /// <summary>
    /// The ComSourceInterfaces string is a list of source interface names, closed by a double null
    /// as that attribute's format requires. This class lacks FCanCreate, so the type library does
    /// not mark it as creatable.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None), ComSourceInterfaces("ISWiAuto10.__ISWiRelease\0\0"), Guid("545DB962-FA49-4F31-99EB-FD69F4A5BD98")]
    [ComImport]
    // __ISWiRelease_Event is not listed: its events share their names with the IBuildEvent methods
    // below, and C# can't rename an event implementation in an extern class.
    public class ISWiReleaseClass : ISWiRelease, _ISWiRelease, ISWIBUILDLib.IBuildEvent
    {
        /// <summary>
        /// SpecialName marks this as a vtable gap. The CLR reserves these slots so that the methods
        /// declared after it bind at their native vtable positions, and removing or reordering it
        /// would shift every later call onto the wrong slot.
        /// </summary>
        [SpecialName]
        public virtual extern void _VtblGap7_3();
        /// <summary>
        /// Build and the two BuildTables variants use consecutive dispatch IDs. Late-bound callers
        /// reach them through IDispatch by these numbers.
        /// </summary>
        [DispId(0x6003005F), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Build();
        [DispId(0x60030060), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void BuildTablesOnly();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030061)]
        public virtual extern void BuildTablesRefreshFiles();
        /// <summary>
        /// This member has no DispId. Its result is marshaled as an IDispatch pointer into a plain
        /// object, so its members are reached late-bound.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDotNetLibrary();
        /// <summary>
        /// This and the following IBuildEvent members carry no DispId because they bind through
        /// that interface's vtable. The [In, Out] ref on pbCancel lets a value written by the
        /// implementation flow back to the native caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ProgressIncrement([In] int lIncrement, [In, Out] ref bool pbCancel);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ProgressMax([In] int lMax, [In, Out] ref bool pbCancel);
        /// <summary>
        /// The message arrives as a BSTR and is converted to a managed string for the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void StatusMessage([MarshalAs(UnmanagedType.BStr), In] string sMessage, [In, Out] ref bool pbCancel);
        /// <summary>
        /// The bool return is the method's logical result. A failing HRESULT is raised as a
        /// COMException instead of being returned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool TestCancel();
    }

    /// <summary>
    /// Typed values passed to SetPredefinedRequirement. The values run from 1 to 17 with no gaps,
    /// but the declaration order differs from the numeric order, so any code that compares or
    /// iterates them must use the numbers.
    /// </summary>
    [Guid("38330E65-EE0A-496C-90E0-8092593B2E1F")]
    public enum ISWiSQLServerVersion
    {
        /// <summary>
        /// These four members take the top values, 14 through 17, above essv7sp4 = 13.
        /// </summary>
        essv2K = 14,
        essv2Ksp1 = 15,
        essv2Ksp2 = 0x10,
        essv2Ksp3 = 0x11,
        essv65 = 1,
        essv65sp1 = 2,
        essv65sp2 = 3,
        essv65sp3 = 4,
        essv65sp4 = 5,
        essv65sp5 = 6,
        essv65sp5a = 7,
        essv65sp5aUpdate = 8,
        essv7 = 9,
        essv7sp1 = 10,
        essv7sp2 = 11,
        essv7sp3 = 12,
        essv7sp4 = 13
    }

    /// <summary>
    /// Values are not declared in numeric order.
    /// </summary>
    [Guid("D23A6AFE-8C88-40AB-B679-EB5CDBE1D758")]
    public enum ISWiUserType
    {
        /// <summary>
        /// Zero is the enum's default, so an unset field of this type reads as estAutomatic.
        /// </summary>
        estAutomatic = 0,
        estCommon = 2,
        estPersonal = 1
    }

    [Guid("7247D711-79A0-48FF-9979-C75F07C0B97C"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    public class ISWiShortcutsClass : ISWiShortcuts, _ISWiShortcuts, IEnumerable
    {
        [DispId(-4)][return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(EnumeratorToEnumVariantMarshaler))][TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern IEnumerator GetEnumerator();
    }

    [Guid("FAC5627F-384F-4C47-8112-6585608F2305"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    public class ISWiSetupTypesClass : ISWiSetupTypes, _ISWiSetupTypes, IEnumerable
    {
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(EnumeratorToEnumVariantMarshaler))][DispId(-4), TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern IEnumerator GetEnumerator();
    }

    /// <summary>
    /// Values are sparse, so an int cast from another number yields an undefined member rather than
    /// an error.
    /// </summary>
    [Guid("4E862B20-A078-458B-94C1-2D8DA5EEED84")]
    public enum ISWiShowCmd
    {
        scMaximized = 3,
        scMinNoActive = 7,
        scNormal = 1
    }

    /// <summary>
    /// Only two members are defined, at 10 and 11. Zero, the default of this enum, names neither of
    /// them.
    /// </summary>
    [Guid("8D674342-CBA9-4CE5-BA98-B849C02CCAF4")]
    public enum ISWiSetupTypeStatus
    {
        estDeselected = 11,
        estSelected = 10
    }

    [Guid("E4580C5C-84C4-44EC-AFAE-F7AA4EF8FC4E"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport]
    public class ISWiSetupFilesClass : ISWiSetupFiles, _ISWiSetupFiles, IEnumerable
    {
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(EnumeratorToEnumVariantMarshaler))][DispId(-4), TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern IEnumerator GetEnumerator();
    }

    /// <summary>
    /// FDual|FDispatchable makes the interface callable both by vtable and through IDispatch.
    /// FHidden keeps it out of type browsers.
    /// </summary>
    [Guid("16887A92-77F5-4DFF-9234-5CDD4D2FF88C"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    [ComImport]
    public interface _ISWIProperties : IEnumerable
    {
        /// <summary>
        /// `new` hides IEnumerable.GetEnumerator so that the dispatch ID and marshaler attributes
        /// apply to this declaration. The inherited one lacks them.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(EnumeratorToEnumVariantMarshaler))][DispId(-4), TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall)]
        new IEnumerator GetEnumerator();
    }

    [Guid("BABBD152-999D-4E24-84AB-4E2645BE1F57"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    [ComImport]
    public interface _ISWiAdvancedFiles : IEnumerable
    {
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(EnumeratorToEnumVariantMarshaler))][DispId(-4), TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall)]
        new IEnumerator GetEnumerator();
    }

    /// <summary>
    /// The getter and setter of each property share one DispId. COM tells them apart by invoke
    /// kind, property-get versus property-put.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("8FAD200F-C4FA-4D3D-8765-3416A7FD68C2")]
    public class ISWiPropertyClass : _ISWiProperty, ISWiProperty
    {
        [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Value();
        /// <summary>
        /// The setter takes the string by ref as BSTR in and out. A caller must pass a variable,
        /// and the native side may write it back.
        /// </summary>
        [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_Value([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Comments();
        [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_Comments([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
    }

    /// <summary>
    /// Negative values stand beside rgtNone = 0, so code should test equality, not sign or range.
    /// </summary>
    [Guid("B7DED056-FC4A-4D6D-BBA5-96AAB6F4C7A3")]
    public enum ISWiRegistrationType
    {
        rgtNone = 0,
        rgtSelfReg = -1,
        rgtExtractAtBuild = -2
    }

    /// <summary>
    /// Declaration order again differs from numeric order.
    /// </summary>
    [Guid("3A91FFE3-03D7-410A-BA0C-58495A257635")]
    public enum ISWiRunFromSource
    {
        rfsLocal = 0,
        rfsOptional = 2,
        rfsSource = 1
    }

    /// <summary>
    /// Two members, 0 and 1. Note the differing capitalisation of eioverwrite when matching by
    /// name.
    /// </summary>
    [Guid("4CA70191-85C2-4AB0-9C83-57F862F5A620")]
    public enum ImportStringTypes
    {
        eiIgnore = 0,
        eioverwrite = 1
    }

    /// <summary>
    /// Add, Remove and GetEnumerator let the native collection be edited and iterated from managed
    /// code.
    /// </summary>
    [ComImport, Guid("742948F8-FDC8-4D89-8470-5B4D6617715C"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
    public class IswiAutoUpgradeEntriesClass : _IswiAutoUpgradeEntries, IswiAutoUpgradeEntries, IEnumerable
    {
        /// <summary>
        /// Add takes an interface from IsmAutoLib and returns a VARIANT unmarshaled to object. Its
        /// runtime type depends on what the native side returns.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)][MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030002)]
        public virtual extern object Add([MarshalAs(UnmanagedType.Interface), In] IsmAutoLib.IUpgradeMsiItem pItem);
        /// <summary>
        /// Remove takes its key as a VARIANT by ref. The caller passes an object variable, and the
        /// native side may rewrite it.
        /// </summary>
        [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Remove([MarshalAs(UnmanagedType.Struct), Out, In] ref object vntIndexKey);
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(EnumeratorToEnumVariantMarshaler))][DispId(-4), MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern IEnumerator GetEnumerator();
    }

    [TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), Guid("E33DA357-49FA-4EAA-A8B0-C3CE026BE144")]
    [ComImport]
    public class IswiUpgradeTableEntriesClass : IswiUpgradeTableEntries, _IswiUpgradeTableEntries, IEnumerable
    {
        /// <summary>
        /// Here the item is an IsmAutoLib.IUpgradeEntry2 rather than the IUpgradeMsiItem taken by
        /// the auto-upgrade collection.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)][MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030002)]
        public virtual extern object Add([MarshalAs(UnmanagedType.Interface), In] IsmAutoLib.IUpgradeEntry2 pItem);
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(EnumeratorToEnumVariantMarshaler))][DispId(-4), MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern IEnumerator GetEnumerator();
        /// <summary>
        /// Same VARIANT-by-ref key convention as IswiAutoUpgradeEntriesClass.Remove.
        /// </summary>
        [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Remove([MarshalAs(UnmanagedType.Struct), Out, In] ref object vntIndexKey);
    }

    /// <summary>
    /// Not marked creatable. Delete and the UpgradeCode pair share the entry object, so after
    /// Delete the wrapper still exists but refers to a removed native entry.
    /// </summary>
    [Guid("3CD80153-1F89-475E-884B-998741F05A00"), ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    public class IswiUpgradeTableEntryClass : IswiUpgradeTableEntry, _IswiUpgradeTableEntry
    {
        [DispId(0x60030008), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Delete();
        [DispId(0x68030006), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_UpgradeCode();
        [DispId(0x68030006), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_UpgradeCode([MarshalAs(UnmanagedType.BStr), Out, In] ref string p0);
    }

    /// <summary>
    /// Another collection wrapper; enumeration goes through the same custom marshaler as the
    /// others.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), Guid("B0566501-1AB9-4664-B097-E5FD22F4EED3")]
    [ComImport]
    public class ISWiSISPropertiesClass : ISWiSISProperties, _ISWiSISProperties, IEnumerable
    {
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(EnumeratorToEnumVariantMarshaler))][TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall), DispId(-4)]
        public virtual extern IEnumerator GetEnumerator();
    }

    /// <summary>
    /// The collection also inserts items, and InsertCustomAction hands back a record wrapped as
    /// ISWiSequenceRecord.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), Guid("C320ADD9-BA0E-4739-8B48-6F2BD979E6CB")]
    [ComImport]
    public class ISWiSequenceClass : ISWiSequence, _ISWiSequence, IEnumerable
    {
        /// <summary>
        /// The three inputs go in as an interface pointer and two BSTRs, and the sequence number as
        /// a 32-bit int. The returned interface pointer is wrapped in an RCW.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)][DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern ISWiSequenceRecord InsertCustomAction([MarshalAs(UnmanagedType.Interface), In] ISWiCustomAction pCustomAction, [MarshalAs(UnmanagedType.BStr), In] string sComment, [In, MarshalAs(UnmanagedType.BStr)] string sCondition, [In] int lSequenceNumber);
        [DispId(-4), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(EnumeratorToEnumVariantMarshaler))][TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern IEnumerator GetEnumerator();
    }

    /// <summary>
    /// ewtOneExe is 0 and so is this enum's default value.
    /// </summary>
    [Guid("8B61FB95-7792-4B53-BB58-CBB8C9270762")]
    public enum ISWiWebType
    {
        ewtDownloader = 1,
        ewtIFTW = 2,
        ewtOneExe = 0
    }

    /// <summary>
    /// Value is the only property here, and both its accessors use one DispId.
    /// </summary>
    [Guid("5E1CC6BD-A159-4AEB-B6EA-61D6CD1D1D18"), ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    public class ISWiSISPropertyClass : ISWiSISProperty, _ISWiSISProperty
    {
        [MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)][DispId(0x68030000)]
        public virtual extern string get_Value();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)]
        public virtual extern void set_Value([MarshalAs(UnmanagedType.BStr), In, Out] ref string p0);
    }

    /// <summary>
    /// Marked creatable, unlike IswiUpgradeTableEntryClass, so `new` creates a standalone entry
    /// through COM.
    /// </summary>
    [ComImport, Guid("73FEFEC8-34A3-47FE-8575-D829DCDEA4FC"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class IswiAutoUpgradeEntryClass : IswiAutoUpgradeEntry, _IswiAutoUpgradeEntry
    {
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Delete();
        [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Name();
        /// <summary>
        /// The parameter's attribute order differs from the other setters, but marshaling is the
        /// same: a BSTR passed in and out by ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030002)]
        public virtual extern void set_Name([Out, MarshalAs(UnmanagedType.BStr), In] ref string p0);
    }

    /// <summary>
    /// The only member, Remove, acts on the record itself. Instances come back from
    /// ISWiSequenceClass.InsertCustomAction.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None), Guid("A275965B-9F86-4DC8-9C9F-386F152C7ABA")]
    [ComImport]
    public class ISWiSequenceRecordClass : ISWiSequenceRecord, _ISWiSequenceRecord
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030006)]
        public virtual extern void Remove();
    }

    /// <summary>
    /// A factory and editor for scripts and requirements. The Add methods return new child objects
    /// as interface pointers wrapped in RCWs.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("AE06ED60-4DAC-4B59-9599-6491349E0DE6"), ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    public class ISWiSQLConnectionClass : ISWiSQLConnection, _ISWiSQLConnection
    {
        [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030010)]
        public virtual extern ISWiSQLScript AddSQLScript();
        [return: MarshalAs(UnmanagedType.Interface)][DispId(0x60030011), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern ISWiSQLRequirement AddSQLRequirement();
        /// <summary>
        /// InsertSQLScript differs from AddSQLScript by taking a path string, sent as a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)][DispId(0x60030012), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern ISWiSQLScript InsertSQLScript([MarshalAs(UnmanagedType.BStr), In] string strScriptPath);
        /// <summary>
        /// The int is the method's own result, returned as-is; failures still surface as
        /// COMException.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030014)]
        public virtual extern int DeleteSQLScript([In, MarshalAs(UnmanagedType.Interface)] ISWiSQLScript Script);
    }

    [ClassInterface(ClassInterfaceType.None), Guid("F5313F53-665B-4668-8C0B-A7EF8CFDB51B"), TypeLibType(TypeLibTypeFlags.FCanCreate), ComImport]
    public class ISWiSQLRequirementClass : ISWiSQLRequirement, _ISWiSQLRequirement
    {
        /// <summary>
        /// RHS is marshaled as a 32-bit int, so a value cast from outside ISWiSQLServerVersion's
        /// defined members is passed through unchecked on the managed side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030009)]
        public virtual extern void SetPredefinedRequirement([In] ISWiSQLServerVersion RHS);
    }

    /// <summary>
    /// Scripts own their replacement entries: AddSQLScriptReplacement creates one, and
    /// DeleteSQLReplace takes back the same interface.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), Guid("D7A08E23-1D8D-4519-B29F-15CEF879927F")]
    public class ISWiSQLScriptClass : ISWiSQLScript, _ISWiSQLScript
    {
        [return: MarshalAs(UnmanagedType.Interface)][DispId(0x6003000D), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern ISWiSQLReplace AddSQLScriptReplacement();
        /// <summary>
        /// The Replace argument must be an ISWiSQLReplace wrapper, presumably one obtained from
        /// AddSQLScriptReplacement. The int result is handed back unchanged.
        /// </summary>
        [DispId(0x6003000F), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int DeleteSQLReplace([MarshalAs(UnmanagedType.Interface), In] ISWiSQLReplace Replace);
    }
}
