namespace ISWiAuto10 {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Lists the properties of SQL servers that the connection requires at installation
    /// time.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(4304)]
    [System.Runtime.InteropServices.GuidAttribute("B09795F3-3296-42DE-82C2-EA5842EDE233")]
    [System.Runtime.InteropServices.ComImport()]
    public interface _ISWiSISProperty {
        
        /// <summary>
        /// Sets the property value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void set_Value(
                    [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                    ref string p0);
        
        /// <summary>
        /// Gets the property value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        [System.Runtime.CompilerServices.SpecialName()]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        string get_Value();
    }
    
    /// <summary>
    /// Represents an SQL connection. This interface is used to represent connection info
    /// stored in SWIProduct.isw project.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(4304)]
    [System.Runtime.InteropServices.GuidAttribute("E194C59B-CC8C-4F30-87F7-02B52265BE40")]
    [System.Runtime.InteropServices.ComImport()]
    public interface _ISWiSQLConnection {
        
        /// <summary>
        /// Adds a script to be run via the SQL connection during install.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809360)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        ISWiSQLScript AddSQLScript();
        
        /// <summary>
        /// Adds an additional SQL Requirement.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809361)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        ISWiSQLRequirement AddSQLRequirement();
        
        /// <summary>
        /// Inserts a new SQL Script container.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809362)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        ISWiSQLScript InsertSQLScript(
                    [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                    string strScriptPath);
        
        /// <summary>
        /// Deletes an SQL Script container.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809364)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        int DeleteSQLScript(
                    [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] 
                    ISWiSQLScript Script);
    }
    
    /// <summary>
    /// Represents an SQL requirement, to which you can add properties.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(4304)]
    [System.Runtime.InteropServices.GuidAttribute("AEB40A49-1552-47D5-8166-EC42BBCE6CEF")]
    [System.Runtime.InteropServices.ComImport()]
    public interface _ISWiSQLRequirement {
        
        /// <summary>
        /// Configures the SQL Requirement based on a well known SQL version.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809353)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void SetPredefinedRequirement([System.Runtime.InteropServices.In()] ISWiSQLServerVersion RHS);
    }
    
    /// <summary>
    /// An SQL script container. Provides access to the script itself and allows the
    /// person setting it up to specify any replacements (for example, for database
    /// name) that are desired.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(4304)]
    [System.Runtime.InteropServices.GuidAttribute("F3F05502-45D6-46B8-BAB8-E3D4B2675FD8")]
    [System.Runtime.InteropServices.ComImport()]
    public interface _ISWiSQLScript {
        
        /// <summary>
        /// Adds a replacement to the script container.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809357)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        ISWiSQLReplace AddSQLScriptReplacement();
        
        /// <summary>
        /// Removes a replacement from the script container.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809359)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        int DeleteSQLReplace(
                    [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] 
                    ISWiSQLReplace Replace);
    }
    
    /// <summary>
    /// Represents a collection of custom actions within an InstallScript MSI project
    /// sequence.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(4304)]
    [System.Runtime.InteropServices.GuidAttribute("6A9B11C2-AF9E-49B5-9E68-F00FBB1B1139")]
    [System.Runtime.InteropServices.ComImport()]
    public interface _ISWiSequence : System.Collections.IEnumerable {
        
        /// <summary>
        /// Inserts a new custom action record into the sequence.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809348)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        ISWiSequenceRecord InsertCustomAction(
                    [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] 
                    ISWiCustomAction pCustomAction, 
                    [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                    string sComment, 
                    [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                    string sCondition, 
                    [System.Runtime.InteropServices.In()] 
                    int lSequenceNumber);
        
        /// <summary>
        /// Provides an Enumerator to allow each loops.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarsh" +
            "alers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        System.Collections.IEnumerator GetEnumerator();
    }
    
    /// <summary>
    /// Exposes the record object in the InstallExecuteSequence or InstallUISequence
    /// Windows Installer tables.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(4304)]
    [System.Runtime.InteropServices.GuidAttribute("75D57DDC-4FAD-4784-A0E0-0CFFE9BA25D6")]
    [System.Runtime.InteropServices.ComImport()]
    public interface _ISWiSequenceRecord {
        
        /// <summary>
        /// Removes this sequence record from the installation sequence table.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809350)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void Remove();
    }
    
    /// <summary>
    /// Represents the collection of Setup.exe types available to the user.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(4304)]
    [System.Runtime.InteropServices.GuidAttribute("AD918655-30F8-4FF9-8393-023AE92D0AD6")]
    [System.Runtime.InteropServices.ComImport()]
    public interface _ISWiSetupTypes : System.Collections.IEnumerable {
        
        /// <summary>
        /// Enumerator for the collection.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarsh" +
            "alers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        System.Collections.IEnumerator GetEnumerator();
    }
    
    /// <summary>
    /// Represents the collection of external files which are downloaded along with the
    /// Setup.exe.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(4304)]
    [System.Runtime.InteropServices.GuidAttribute("DB5C6032-6345-45F6-B730-9AAB3E2ACFBD")]
    [System.Runtime.InteropServices.ComImport()]
    public interface _ISWiSetupFiles : System.Collections.IEnumerable {
        
        /// <summary>
        /// Enumerator for the collection.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarsh" +
            "alers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        System.Collections.IEnumerator GetEnumerator();
    }
    
    /// <summary>
    /// Represents the collection of Shortcuts. Each shortcut is a separate item in the
    /// Shortcut table.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(4304)]
    [System.Runtime.InteropServices.GuidAttribute("5745A76A-064E-4802-B445-72F7120C4847")]
    [System.Runtime.InteropServices.ComImport()]
    public interface _ISWiShortcuts : System.Collections.IEnumerable {
        
        /// <summary>
        /// Enumerator provides support to each loops.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarsh" +
            "alers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        System.Collections.IEnumerator GetEnumerator();
    }
    
    /// <summary>
    /// Represents a collection of IswiAutoUpgradeEntry objects. This interface provides
    /// a means of adding new objects and removing existing ones.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(4304)]
    [System.Runtime.InteropServices.GuidAttribute("11898A24-F2F2-4B27-AC5A-6FF9E2A218DF")]
    [System.Runtime.InteropServices.ComImport()]
    public interface _IswiAutoUpgradeEntries : System.Collections.IEnumerable {
        
        /// <summary>
        /// Adds a new IswiAutoUpgradeEntry object to the collection.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809346)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        object Add(
                    [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] 
                    IsmAutoLib.IUpgradeMsiItem pItem);
        
        /// <summary>
        /// Deletes an item from the collection.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809347)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void Remove(
                    [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                    ref object vntIndexKey);
        
        /// <summary>
        /// Used internally to provide enumerator support.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarsh" +
            "alers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        System.Collections.IEnumerator GetEnumerator();
    }
    
    /// <summary>
    /// Represents an upgrade entry which can be modified during automation.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(4304)]
    [System.Runtime.InteropServices.GuidAttribute("62018832-C7C0-4DE3-9A82-17ACE7F95BAB")]
    [System.Runtime.InteropServices.ComImport()]
    public interface _IswiAutoUpgradeEntry {
        
        /// <summary>
        /// Removes this object from the collection.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809348)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void Delete();
        
        /// <summary>
        /// Gets the Name.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        [System.Runtime.CompilerServices.SpecialName()]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        string get_Name();
        
        /// <summary>
        /// Sets the Name.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void set_Name(
                    [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                    ref string p0);
    }
    
    /// <summary>
    /// Represents a collection of UpgradeTable objects. This interface provides a means
    /// of adding new entries and removing existing entries.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(4304)]
    [System.Runtime.InteropServices.GuidAttribute("9C30B6AE-06A0-45E3-8622-B25EFB8EA04E")]
    [System.Runtime.InteropServices.ComImport()]
    public interface _IswiUpgradeTableEntries : System.Collections.IEnumerable {
        
        /// <summary>
        /// Adds a new IswiUpgradeTableEntry object to the collection.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809346)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        object Add(
                    [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] 
                    IsmAutoLib.IUpgradeEntry2 pItem);
        
        /// <summary>
        /// Deletes an item from the collection.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809347)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void Remove(
                    [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] 
                    ref object vntIndexKey);
        
        /// <summary>
        /// Used internally to provide enumerator support.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarsh" +
            "alers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        System.Collections.IEnumerator GetEnumerator();
    }
    
    /// <summary>
    /// Represents an upgrade table entry which can be modified during automation.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(4304)]
    [System.Runtime.InteropServices.GuidAttribute("2FBE0BF3-AE92-412C-9268-7FE1BFB867C9")]
    [System.Runtime.InteropServices.ComImport()]
    public interface _IswiUpgradeTableEntry {
        
        /// <summary>
        /// Removes this upgrade table object from the collection.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void Delete();
        
        /// <summary>
        /// Gets the UpgradeCode.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        [System.Runtime.CompilerServices.SpecialName()]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        string get_UpgradeCode();
        
        /// <summary>
        /// Sets the UpgradeCode.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void set_UpgradeCode(
                    [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                    ref string p0);
    }
    
    /// <summary>
    /// Implements the interface for handling events from the associated InstallShield
    /// COM object.
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void __ISWiProject_StatusMessageEventHandler([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sMessage, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref bool pbCancel);
    
    /// <summary>
    /// Implements the interface for handling events from the associated InstallShield
    /// COM object.
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void __ISWiProject_ProgressIncrementEventHandler([System.Runtime.InteropServices.In()] int lIncrement, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref bool pbCancel);
    
    /// <summary>
    /// Implements the interface for handling events from the associated InstallShield
    /// COM object.
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void __ISWiProject_ProgressMaxEventHandler([System.Runtime.InteropServices.In()] int lMax, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref bool pbCancel);
    
    /// <summary>
    /// Allows the project to inform the client of actions the project is taking during
    /// an automation session.
    /// </summary>
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(4240)]
    [System.Runtime.InteropServices.GuidAttribute("D9A0E8DC-411B-4622-A3FF-4869CDF196B1")]
    [System.Runtime.InteropServices.ComImport()]
    public interface __ISWiProject {
        
        /// <summary>
        /// Increments the build progress.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void ProgressIncrement([System.Runtime.InteropServices.In()] int lIncrement, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref bool pbCancel);
        
        /// <summary>
        /// Sets the maximum progress.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void ProgressMax([System.Runtime.InteropServices.In()] int lMax, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref bool pbCancel);
        
        /// <summary>
        /// Send a status message to the client.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void StatusMessage([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sMessage, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref bool pbCancel);
    }
    
    /// <summary>
    /// Implements the interface for handling events from the associated InstallShield
    /// COM object.
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void __ISWiRelease_StatusMessageEventHandler([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sMessage, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref bool pbCancel);
    
    /// <summary>
    /// Implements the interface for handling events from the associated InstallShield
    /// COM object.
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void __ISWiRelease_ProgressIncrementEventHandler([System.Runtime.InteropServices.In()] int lIncrement, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref bool pbCancel);
    
    /// <summary>
    /// Implements the interface for handling events from the associated InstallShield
    /// COM object.
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void __ISWiRelease_ProgressMaxEventHandler([System.Runtime.InteropServices.In()] int lMax, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref bool pbCancel);
    
    /// <summary>
    /// Allows the project to inform the client of actions the project is taking during
    /// an automation session.
    /// </summary>
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(4240)]
    [System.Runtime.InteropServices.GuidAttribute("39FC6BF0-B483-449A-A352-B3471FF8C2A8")]
    [System.Runtime.InteropServices.ComImport()]
    public interface __ISWiRelease {
        
        /// <summary>
        /// Increments the build progress.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void ProgressIncrement([System.Runtime.InteropServices.In()] int lIncrement, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref bool pbCancel);
        
        /// <summary>
        /// Sets the maximum progress.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void ProgressMax([System.Runtime.InteropServices.In()] int lMax, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref bool pbCancel);
        
        /// <summary>
        /// Send a status message to the client.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void StatusMessage([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sMessage, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref bool pbCancel);
    }
}
