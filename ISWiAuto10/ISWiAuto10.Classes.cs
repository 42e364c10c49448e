/*
 * Declares the managed classes and enumerations through which .NET code drives an
 * installation-project automation COM server. Each class is a shell whose members are all extern,
 * so the runtime forwards every call to the COM object behind it and results or failures come from
 * that server. Collection classes expose a hidden enumerator so foreach can walk the server's
 * items. Feature objects hand out child collections and add or remove subfeatures, conditions,
 * components, merge modules and objects, while folder objects create shortcuts and subfolders. The
 * enumerations carry integer codes that cross the COM boundary unchanged.
 */
namespace ISWiAuto10 {
    
    
    /// <summary>
    /// ComImport together with the Guid lets the runtime create this class through COM by that
    /// class ID when it is constructed, and FCanCreate marks it creatable in the type library.
    /// ClassInterfaceType.None generates no class interface, so callers reach the object only
    /// through the interfaces listed on the class.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("809D546B-432C-4B51-BEC9-218DD31ED8F8")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class ISWiCustomActionsClass : _ISWiCustomActions, ISWiCustomActions, System.Collections.IEnumerable {
        
        /// <summary>
        /// DispId -4 is the standard COM id for a collection's new-enum member. The custom
        /// marshaler wraps the IEnumVARIANT the server returns in a managed IEnumerator, which is
        /// what lets foreach work over this collection. FHidden keeps the member out of object
        /// browsers, and InternalCall means the runtime supplies the body.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
    }
    
    /// <summary>
    /// The Guid ties this enum to its type-library entry. Member values are passed to COM as plain
    /// integers, so a renamed member is harmless but a changed value sends a different code.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("F12047DD-A50A-416A-AB76-A2C3CF978B65")]
    public enum ISWiDeviceDriverFlags {
        
        /// <summary>
        /// eddfNone is 0, which is also what default(ISWiDeviceDriverFlags) and a field left unset
        /// hold.
        /// </summary>
        eddfNone = 0,
        
        eddfForce = 1,
        
        eddfReinstallIfExists = 2,
        
        /// <summary>
        /// eddfForceAndReinstall is 3, which equals eddfForce | eddfReinstallIfExists (1 | 2). The
        /// values therefore combine as bits, even though the enum carries no Flags attribute.
        /// </summary>
        eddfForceAndReinstall = 3,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("F308EBC7-2705-4FB5-A57A-7CB0EC04A264")]
    public enum ISWiDiskType {
        
        edtDisk1 = 1,
        
        /// <summary>
        /// edtLastDisk is the only negative value here. A zero or unset value maps to edtOther
        /// rather than to the first disk.
        /// </summary>
        edtLastDisk = -1,
        
        edtOther = 0,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("6F6114C3-07AF-4FC0-BD23-B82CA9F27325")]
    public enum ISWiDisplayType {
        
        edtVisibleAndCollapsed = 0,
        
        edtVisibleAndExpanded = 1,
        
        edtNotVisible = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("4AAC652C-840F-42C7-B262-D3CDEE239596")]
    public enum ISWiDotNetFrameworkLocation {
        
        /// <summary>
        /// dnlDotNetNone is 3, the highest value, not zero. As a result,
        /// default(ISWiDotNetFrameworkLocation) is dnlSourceMedia, so an unset field names a
        /// location rather than none.
        /// </summary>
        dnlDotNetNone = 3,
        
        dnlWeb = 2,
        
        dnlSourceMedia = 0,
        
        dnlSetupExe = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("37CC10A6-FDD7-4D4C-A23B-7B84DB9C4234")]
    public enum ISWiDotNetScanAtBuild {
        
        /// <summary>
        /// ednbNone is 0, and the values rise from properties only (1) to dependencies and
        /// properties (2). A zero or unset value therefore means no scan.
        /// </summary>
        ednbNone = 0,
        
        ednbProps = 1,
        
        ednbDepAndProps = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("65A1AD89-B06A-408E-A3A2-AB447AFA8888")]
    public enum ISWiDotNetVersion {
        
        /// <summary>
        /// env10 is 0, so an unset ISWiDotNetVersion field selects env10.
        /// </summary>
        env10 = 0,
        
        env11 = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("9E5C3E89-487C-481E-846D-D63EEE64D06D")]
    public enum ISWiEngineLocation {
        
        eelWeb = 2,
        
        /// <summary>
        /// eelSourceMedia is 0 and is the value an unset ISWiEngineLocation field holds. The
        /// members are declared out of numeric order, which does not affect their values.
        /// </summary>
        eelSourceMedia = 0,
        
        eelSetupExe = 1,
    }
    
    /// <summary>
    /// This class lacks the FCanCreate flag that the collection classes carry, so the type library
    /// marks it as not creatable. Instances arrive as ISWiFeature interfaces from calls such as
    /// AddFeature, or from a features collection.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.GuidAttribute("255E369F-79CA-4909-B908-62570DB7233B")]
    public class ISWiFeatureClass : _ISWiFeature, ISWiFeature, IsmAutoLib.IProObjectCallbackNeptune {
        
        /// <summary>
        /// The special-name _VtblGap member occupies vtable slots that have no managed counterpart,
        /// so the members after it keep their COM positions. Removing or reordering it would shift
        /// every later call to the wrong slot.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        public virtual extern void _VtblGap7_3();
        
        /// <summary>
        /// The BStr returned by COM is converted to a managed string on each read.
        /// </summary>
        public virtual extern string Name {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Each read makes a COM call that returns the ISWiFeatures collection interface. When
        /// looping, store the result in a local instead of reading the property repeatedly.
        /// </summary>
        public virtual extern ISWiAuto10.ISWiFeatures Features {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// The ISWiComponents collection is returned as an interface from a fresh COM call on each
        /// read.
        /// </summary>
        public virtual extern ISWiAuto10.ISWiComponents ISWiComponents {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// This getter and set_ReleaseFlags share one DispId, the usual COM pairing of a property
        /// get and put. They are exposed here as two methods rather than as a C# property.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(0x68030024)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_ReleaseFlags();
        
        /// <summary>
        /// The value is marshalled in and out as a BStr by ref. Callers must pass a variable, and
        /// after the call that variable holds whatever string the server wrote back.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(0x68030024)]
        public virtual extern void set_ReleaseFlags([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        
        /// <summary>
        /// AddFeature passes SubFeatureKey as a BStr and returns the ISWiFeature interface for the
        /// feature the server created. That result can receive further AddFeature calls, which lets
        /// a caller build a feature tree.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(0x60030027)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ISWiAuto10.ISWiFeature AddFeature([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string SubFeatureKey);
        
        /// <summary>
        /// The returned ISWiCondition is the object to hand back to DeleteCondition later.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(0x60030028)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ISWiAuto10.ISWiCondition AddCondition([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sConditionKey);
        
        /// <summary>
        /// DeleteCondition takes the interface returned by AddCondition, not a key string. Its
        /// integer result is whatever the server reports.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(0x60030029)]
        public virtual extern int DeleteCondition([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ISWiAuto10.ISWiCondition pCondition);
        
        /// <summary>
        /// RemoveComponent takes a component interface and returns a bool from the server, unlike
        /// the int results of the other remove calls.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(0x6003002A)]
        public virtual extern bool RemoveComponent([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ISWiAuto10.ISWiComponent pComponent);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(0x6003002C)]
        public virtual extern int RemoveFeature([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ISWiAuto10.ISWiFeature Feature);
        
        /// <summary>
        /// AddMergeModule and RemoveMergeModule both identify the module by file name, so removal
        /// uses the same string that was added.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(0x6003002D)]
        public virtual extern void AddMergeModule([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName);
        
        /// <summary>
        /// AttachComponent takes an existing ISWiComponent interface rather than a name.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(0x6003002E)]
        public virtual extern void AttachComponent([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ISWiAuto10.ISWiComponent Component);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(0x6003002F)]
        public virtual extern void RemoveMergeModule([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName);
        
        /// <summary>
        /// AddObject passes strMoniker as a BStr and returns an ISWiObject. That returned interface
        /// is the argument RemoveObject expects.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(0x60030030)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ISWiAuto10.ISWiObject AddObject([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strMoniker);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(0x60030031)]
        public virtual extern int RemoveObject([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ISWiAuto10.ISWiObject pISWiObject);
        
        /// <summary>
        /// ShowWizard carries no DispId and takes two plain int handles, which are passed by value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int ShowWizard([System.Runtime.InteropServices.InAttribute()] int hObjectSession, [System.Runtime.InteropServices.InAttribute()] int hObjectItem);
        
        /// <summary>
        /// SetProperties takes an IsmAutoLib.IFeature interface, marshalled as a COM interface
        /// pointer.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SetProperties([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] IsmAutoLib.IFeature pFeature);
        
        /// <summary>
        /// get_FeatureGuid and get_FeatureBaseName are plain methods without a DispId, not a C#
        /// property, so callers invoke them with parentheses.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_FeatureGuid();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_FeatureBaseName();
    }
    
    /// <summary>
    /// efnStandard is 0, so an unset ISWiFeatureNeed field means standard. Higher values rank as
    /// more needed: 1 is highly recommended and 2 is critical.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("57D5E7F7-B858-4864-8DE8-8647A536FD66")]
    public enum ISWiFeatureNeed {
        
        efnCritical = 2,
        
        efnHighlyRecommended = 1,
        
        efnStandard = 0,
    }
    
    /// <summary>
    /// efrLocal is 0, which makes local the default. efrFollowParent (2) defers the choice to the
    /// parent feature's setting.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("ABA11C1B-6901-442C-9798-E92724848337")]
    public enum ISWiFeatureRunFromSource {
        
        efrLocal = 0,
        
        efrSource = 1,
        
        efrFollowParent = 2,
    }
    
    /// <summary>
    /// This feature collection is creatable, and along with enumeration it offers an indexer and
    /// Count, which the other collection classes here do not declare.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("3CE84601-40A3-4687-B1B1-748A803465B3")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class ISWiFeaturesClass : _ISWiFeatures, ISWiFeatures, System.Collections.IEnumerable {
        
        /// <summary>
        /// Index is an object, which is marshalled as a VARIANT, so the COM server decides which
        /// kinds of index it accepts and what happens when one is missing.
        /// </summary>
        public virtual extern ISWiAuto10.ISWiFeature this[object Index] {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Count is read from the server on each access. It can change if the collection changes
        /// between a read and a later indexer call.
        /// </summary>
        public virtual extern int Count {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// The hidden DispId -4 member is wrapped by the custom marshaler so that foreach over this
        /// collection yields the server's features.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
    }
    
    /// <summary>
    /// ISWiFileClass is not marked FCanCreate, so file objects come from the server rather than
    /// from construction. Its only members are the hidden Attributes get and put pair.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.GuidAttribute("C41B3D46-922E-44FD-967B-EC18FF886E19")]
    public class ISWiFileClass : _ISWiFile, ISWiFile {
        
        /// <summary>
        /// The getter and setter share one DispId as a COM property pair. Both are FHidden, so
        /// browsers do not show them, but they remain callable.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x68030011)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_Attributes();
        
        /// <summary>
        /// The attributes string is passed by ref in both directions, so the caller's variable may
        /// be replaced with the server's value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [System.Runtime.InteropServices.DispIdAttribute(0x68030011)]
        public virtual extern void set_Attributes([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
    }
    
    /// <summary>
    /// This files collection exposes only enumeration, so it is walked with foreach and offers no
    /// index or count here.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("1F934CCE-3BC0-4E33-BB67-11643AEB6963")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class ISWiFilesClass : _ISWiFiles, ISWiFiles, System.Collections.IEnumerable {
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
    }
    
    /// <summary>
    /// Folder objects are not creatable. A new folder is obtained from AddSubFolder on an existing
    /// folder.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("76BAE1D3-D5A9-4830-94B8-5EA9C89E2414")]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class ISWiFolderClass : _ISWiFolder, ISWiFolder {
        
        /// <summary>
        /// AddShortcut passes Name as a BStr and returns the ISWiShortcut the server created under
        /// this folder.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(0x6003000A)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ISWiAuto10.ISWiShortcut AddShortcut([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);
        
        /// <summary>
        /// AddSubFolder returns an ISWiFolder, so calls can be chained to build nested folders one
        /// level at a time.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(0x6003000B)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ISWiAuto10.ISWiFolder AddSubFolder([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);
    }
    
    /// <summary>
    /// This folders collection exposes only the hidden enumerator, so it is walked with foreach.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("76EA7AEF-BE61-48DE-8DDB-31B9D3A127E3")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class ISWiFoldersClass : _ISWiFolders, ISWiFolders, System.Collections.IEnumerable {
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
    }
    
    /// <summary>
    /// ISWiKeyPathType has no zero member, so default(ISWiKeyPathType) or an unset field holds 0,
    /// which names no key path type.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("DA2299FC-A79A-40D8-AE40-A3E971AE8103")]
    public enum ISWiKeyPathType {
        
        kptRegistry = 1,
        
        kptFile = 2,
        
        kptFolder = 3,
        
        kptODBC = 4,
    }
    
    /// <summary>
    /// This class is creatable, and all four of its members are FHidden. Files and feature names
    /// are passed in as strings, and GetISWiComponent returns the full ISWiComponent interface.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.GuidAttribute("11627CFA-1BCB-4E9F-A5C1-72234B841077")]
    public class ISWiLightComponentClass : _ISWiLightComponent, ISWiLightComponent {
        
        /// <summary>
        /// AddFile sends FileName as a BStr and returns a string produced by the server.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(0x60030013)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string AddFile([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.InAttribute()] string FileName);
        
        /// <summary>
        /// strFeatureName is passed by ref in both directions, so the caller's variable may be
        /// overwritten when the call returns.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(0x60030014)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        public virtual extern void AttachToFeature([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref string strFeatureName);
        
        /// <summary>
        /// save takes no arguments and returns nothing, so any failure surfaces as a COM exception
        /// rather than a result code.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(0x60030015)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        public virtual extern void save();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(0x60030016)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ISWiAuto10.ISWiComponent GetISWiComponent();
    }
    
    /// <summary>
    /// The numeric order does not follow the version order: eev12 is 0, eev20 is 1 and eev11 is 2.
    /// Comparing values with &lt; or &gt; therefore does not rank engine versions.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("C3FADC0A-9EB1-432D-A920-2A88A4B8C6AC")]
    public enum ISWiMSIEngineVersion {
        
        eev11 = 2,
        
        eev12 = 0,
        
        eev20 = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("A958FC19-34E7-4C41-9D4F-A0702DBAF5B2")]
    public enum ISWiMediaToSign {
        
        /// <summary>
        /// esNone is 4, not 0, so default(ISWiMediaToSign) is 0, which names no member. esBoth is
        /// 3, which is esSetupExe | esMsi (1 | 2).
        /// </summary>
        esNone = 4,
        
        esMsi = 2,
        
        esSetupExe = 1,
        
        esBoth = 3,
    }
    
    /// <summary>
    /// The OS values are single bits that combine into a mask. eosAll, 5308624, is the sum of the
    /// named bits: 16 + 64 + 128 + 65536 + 1048576 + 4194304.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("77EA1BDB-A248-4C64-A08E-D6335F55D8D1")]
    public enum ISWiOSFilter {
        
        /// <summary>
        /// Because eosOSIndepedent is 0, x.HasFlag(eosOSIndepedent) is true for every x. Testing
        /// for it needs an equality check instead.
        /// </summary>
        eosOSIndepedent = 0,
        
        eosWin95 = 16,
        
        eosWin98 = 64,
        
        eosWinMe = 128,
        
        eosWinNT4 = 65536,
        
        eosWin2000 = 1048576,
        
        eosWinXP = 4194304,
        
        eosAll = 5308624,
    }
    
    /// <summary>
    /// eodoIncludeIfChanged is 0 and so is the default, while the include-all and exclude-all
    /// choices are 1 and 2.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("B38FF0F1-E543-4BC8-B074-AAC6C852237D")]
    public enum ISWiObjDiffOptions {
        
        eodoAll = 1,
        
        eodoExcludeAll = 2,
        
        eodoIncludeIfChanged = 0,
    }
    
    /// <summary>
    /// ecomoAlways is 0 and ecomoNever is 1, and the date and version choices follow from 2 to 4.
    /// Declaration order differs from numeric order, but only the values matter.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("2E66B11D-950A-4B53-9DA2-9964AD460247")]
    public enum ISWiOverwriteMainOptions {
        
        ecomoAlways = 0,
        
        ecomoByDate = 2,
        
        ecomoByVersion = 3,
        
        ecomoByVersionThenDate = 4,
        
        ecomoNever = 1,
    }
    
    /// <summary>
    /// The sub-options run from 0 to 2 with ecomsoNewer as the default.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("366909F0-D842-47DA-AE57-0441EC4FB9BE")]
    public enum ISWiOverwriteSubOptions {
        
        ecomsoNewer = 0,
        
        ecomsoNewerOrSame = 1,
        
        ecomsoOlder = 2,
    }
    
    /// <summary>
    /// ecpscSuiteIndependent is 0 and is the default. ecpscAtLeastOne (1) and ecpscAll (2) set how
    /// the selected ISWiPlatformSuites bits are matched.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("9FA9AC63-C089-4541-A423-F99D62E04582")]
    public enum ISWiPlatformSuiteCheck {
        
        ecpscAll = 2,
        
        ecpscAtLeastOne = 1,
        
        ecpscSuiteIndependent = 0,
    }
    
    /// <summary>
    /// Every value is a distinct power of two from 1 to 512, so suites combine with |. For example,
    /// epsWinXPPro | epsWinXPHome is 3, which no member names, and without a Flags attribute its
    /// ToString gives "3".
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("29C3F7DB-500A-4715-9269-621484151820")]
    public enum ISWiPlatformSuites {
        
        epsMSBackOffice = 32,
        
        epsMSSmallBusinessServer = 256,
        
        epsMSSmallBusinessServerWithRestrictiveLiscense = 512,
        
        epsTerminalServices = 16,
        
        epsWin2kAdvSvrOrWinDotNetEnterpriseServer = 128,
        
        epsWin2kOrWinDotNetDatacenterServer = 64,
        
        epsWinServer = 4,
        
        epsWinWorkstation = 8,
        
        epsWinXPHome = 2,
        
        epsWinXPPro = 1,
    }
}
