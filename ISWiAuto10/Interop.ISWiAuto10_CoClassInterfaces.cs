/*
 * Declares the COM interfaces through which managed code drives the automation objects: each
 * ComImport interface is bound by its Guid to a COM interface, so casting a COM object to it or
 * calling through it goes to that object by way of the runtime. A project leads to its features
 * and its components, a feature leads to its subfeatures and its components, and the features
 * collection leads to single features, so callers walk the product tree downward starting at a
 * project. The interfaces without ComImport are ordinary managed types that appear only in member
 * signatures. The two event interfaces expose the COM source interfaces of a project and of a
 * release as .NET events, and their provider classes pass each event accessor on to their own add_
 * and remove_ methods.
 */
namespace ISWiAuto10
{
    using PIA = System.Runtime.InteropServices;
    using SC = System.Collections;

    // The interfaces that the coclasses implement and the signatures name. Each one that has a
    // dispatch interface _X shares its GUID and adds only the members that CompAuthor calls.

    [PIA::ComImport, PIA::Guid("EC23FBAD-2428-4B0B-A643-CDAF3A1B0C63")]
    public interface ISWiProject : _ISWiProject
    {
        /// <summary>
        /// The property has the same name as its type, which C# allows; it and ISWiComponents below
        /// are where callers start when going from a project to its features and components.
        /// </summary>
        ISWiFeatures ISWiFeatures { get; }
        ISWiComponents ISWiComponents { get; }
    }

    [PIA::ComImport, PIA::Guid("0E4F0068-A52D-4DFF-8658-086949130B97")]
    public interface ISWiFeature : _ISWiFeature
    {
        /// <summary>
        /// The return value is marshaled as a COM BSTR, the length-prefixed string type that
        /// automation uses, and it arrives as an ordinary managed string.
        /// </summary>
        string Name { [return: PIA::MarshalAs(PIA::UnmanagedType.BStr)] get; }
        /// <summary>
        /// The subfeatures of this feature, in the same collection type as the project's top-level
        /// features, so one recursive walk covers every level of the tree.
        /// </summary>
        ISWiFeatures Features { get; }
        /// <summary>
        /// The components that belong to this feature, in the same collection type as the project's
        /// component list.
        /// </summary>
        ISWiComponents ISWiComponents { get; }
    }

    /// <summary>Items are found by feature name, or by position counted from 1.</summary>
    [PIA::ComImport, PIA::Guid("7C9F257B-6922-4A28-9B43-1CFDAAC687DD")]
    public interface ISWiFeatures : _ISWiFeatures
    {
        /// <summary>
        /// Index is typed object, so COM passes it as a VARIANT; that lets this one indexer accept
        /// either a name string or a number.
        /// </summary>
        ISWiFeature this[object Index] { get; }
        /// <summary>
        /// Positions are counted from 1, so the last item is at Count, not at Count - 1; with Count
        /// 3, for example, the valid positions are 1, 2 and 3.
        /// </summary>
        int Count { get; }
    }

    [PIA::ComImport, PIA::Guid("BCBB4CA2-C453-4247-8163-E962D1A3231E")]
    public interface ISWiComponent : _ISWiComponent
    {
        /// <summary>
        /// Uses the same BSTR marshaling as ISWiFeature.Name.
        /// </summary>
        string Name { [return: PIA::MarshalAs(PIA::UnmanagedType.BStr)] get; }
    }

    [PIA::ComImport, PIA::Guid("9CF32D96-54C1-4BA9-A565-97AE15A15445")]
    public interface ISWiComponents : _ISWiComponents { }

    [PIA::ComImport, PIA::Guid("E5A43BA7-B394-43E5-989A-20FFE6E43398")]
    public interface ISWiComponentSubFolder : _ISWiComponentSubFolder { }

    /// <summary>
    /// Its members likewise come only from _ISWiComponentSubFolders, so this collection can only be
    /// enumerated.
    /// </summary>
    [PIA::ComImport, PIA::Guid("A0CBB753-8DA8-4476-94B8-3D518BEF3485")]
    public interface ISWiComponentSubFolders : _ISWiComponentSubFolders { }

    [PIA::ComImport, PIA::Guid("C71AA303-A907-40EC-A245-21E960AB5889")]
    public interface ISWiFile : _ISWiFile { }

    [PIA::ComImport, PIA::Guid("135CE7A4-2E32-4433-8E71-5FD8527DC425")]
    public interface ISWiFiles : _ISWiFiles { }

    [PIA::ComImport, PIA::Guid("B151FD3E-DB42-43DE-8D5D-0B3F83638F3D")]
    public interface ISWiFolder : _ISWiFolder { }

    [PIA::ComImport, PIA::Guid("293C3FAA-0AE0-474F-8CAF-477D4F351AE2")]
    public interface ISWiFolders : _ISWiFolders { }

    [PIA::ComImport, PIA::Guid("0236AA56-FA62-4453-A6D9-DCA2BA5EEF0A")]
    public interface ISWiCondition : _ISWiCondition { }

    /// <summary>
    /// Its members likewise come only from _ISWiConditions, so conditions can be enumerated but not
    /// counted or indexed through this type.
    /// </summary>
    [PIA::ComImport, PIA::Guid("0A1C6C53-76F9-420E-95BA-C2F712364272")]
    public interface ISWiConditions : _ISWiConditions { }

    [PIA::ComImport, PIA::Guid("91A9BA4D-F5F9-462A-9DD6-3647581C8FDC")]
    public interface ISWiCustomAction : _ISWiCustomAction { }

    [PIA::ComImport, PIA::Guid("1C2A3864-000D-4560-BD3D-02B32DF41883")]
    public interface ISWiCustomActions : _ISWiCustomActions { }

    [PIA::ComImport, PIA::Guid("D652EEFF-8FB9-4D76-B30A-AFF32D8D9F3C")]
    public interface ISWiLightComponent : _ISWiLightComponent { }

    [PIA::ComImport, PIA::Guid("06AF4391-E8E1-4216-8DBF-2D55085C603D")]
    public interface ISWiProperty : _ISWiProperty { }

    [PIA::ComImport, PIA::Guid("16887A92-77F5-4DFF-9234-5CDD4D2FF88C")]
    public interface ISWIProperties : _ISWIProperties { }

    [PIA::ComImport, PIA::Guid("893D1297-7F1C-446B-9FE1-0CCC84275728")]
    public interface ISWiRelease : _ISWiRelease { }

    [PIA::ComImport, PIA::Guid("10296E25-4D12-45AA-9B1C-4B766C55B905")]
    public interface ISWiReleases : _ISWiReleases { }

    [PIA::ComImport, PIA::Guid("B09795F3-3296-42DE-82C2-EA5842EDE233")]
    public interface ISWiSISProperty : _ISWiSISProperty { }

    [PIA::ComImport, PIA::Guid("5472313B-8B53-4606-A3A9-FE94E71A457F")]
    public interface ISWiSISProperties : _ISWiSISProperties { }

    [PIA::ComImport, PIA::Guid("E194C59B-CC8C-4F30-87F7-02B52265BE40")]
    public interface ISWiSQLConnection : _ISWiSQLConnection { }

    [PIA::ComImport, PIA::Guid("AEB40A49-1552-47D5-8166-EC42BBCE6CEF")]
    public interface ISWiSQLRequirement : _ISWiSQLRequirement { }

    [PIA::ComImport, PIA::Guid("F3F05502-45D6-46B8-BAB8-E3D4B2675FD8")]
    public interface ISWiSQLScript : _ISWiSQLScript { }

    [PIA::ComImport, PIA::Guid("6A9B11C2-AF9E-49B5-9E68-F00FBB1B1139")]
    public interface ISWiSequence : _ISWiSequence { }

    [PIA::ComImport, PIA::Guid("75D57DDC-4FAD-4784-A0E0-0CFFE9BA25D6")]
    public interface ISWiSequenceRecord : _ISWiSequenceRecord { }

    [PIA::ComImport, PIA::Guid("DB5C6032-6345-45F6-B730-9AAB3E2ACFBD")]
    public interface ISWiSetupFiles : _ISWiSetupFiles { }

    [PIA::ComImport, PIA::Guid("AD918655-30F8-4FF9-8393-023AE92D0AD6")]
    public interface ISWiSetupTypes : _ISWiSetupTypes { }

    [PIA::ComImport, PIA::Guid("5745A76A-064E-4802-B445-72F7120C4847")]
    public interface ISWiShortcuts : _ISWiShortcuts { }

    [PIA::ComImport, PIA::Guid("BABBD152-999D-4E24-84AB-4E2645BE1F57")]
    public interface ISWiAdvancedFiles : _ISWiAdvancedFiles { }

    [PIA::ComImport, PIA::Guid("11898A24-F2F2-4B27-AC5A-6FF9E2A218DF")]
    public interface IswiAutoUpgradeEntries : _IswiAutoUpgradeEntries { }

    [PIA::ComImport, PIA::Guid("62018832-C7C0-4DE3-9A82-17ACE7F95BAB")]
    public interface IswiAutoUpgradeEntry : _IswiAutoUpgradeEntry { }

    [PIA::ComImport, PIA::Guid("9C30B6AE-06A0-45E3-8622-B25EFB8EA04E")]
    public interface IswiUpgradeTableEntries : _IswiUpgradeTableEntries { }

    [PIA::ComImport, PIA::Guid("2FBE0BF3-AE92-412C-9268-7FE1BFB867C9")]
    public interface IswiUpgradeTableEntry : _IswiUpgradeTableEntry { }

    // No dispatch interface of these is declared, so they are names for the signatures only.
    public interface ISWiObject { }
    public interface ISWiSQLReplace { }
    public interface ISWiSetupFile { }
    public interface ISWiSetupType { }
    public interface ISWiShortcut { }
    public interface ISWiAdvancedFile { }
    /// <summary>
    /// Both the underscore interface and the coclass interface are declared here without ComImport
    /// or Guid, so the runtime treats them as plain managed interfaces rather than COM ones.
    /// </summary>
    public interface _ISWiProductConfig { }
    public interface ISWiProductConfig : _ISWiProductConfig { }
    /// <summary>
    /// Derives from IEnumerable, so anything typed as ISWiProductConfigs offers GetEnumerator and
    /// works with foreach.
    /// </summary>
    public interface _ISWiProductConfigs : SC::IEnumerable { }
    public interface ISWiProductConfigs : _ISWiProductConfigs { }

    /// <summary>
    /// ComEventInterface names the COM source interface __ISWiProject and the provider class that
    /// implements these events; ComVisible(false) keeps this managed-only interface hidden from COM
    /// clients.
    /// </summary>
    [PIA::ComEventInterface(typeof(__ISWiProject), typeof(__ISWiProject_EventProvider)), PIA::ComVisible(false)]
    public interface __ISWiProject_Event
    {
        event __ISWiProject_ProgressIncrementEventHandler ProgressIncrement;
        event __ISWiProject_ProgressMaxEventHandler ProgressMax;
        event __ISWiProject_StatusMessageEventHandler StatusMessage;
    }

    /// <summary>
    /// The same arrangement for a release, which has its own source interface and its own provider
    /// class.
    /// </summary>
    [PIA::ComEventInterface(typeof(__ISWiRelease), typeof(__ISWiRelease_EventProvider)), PIA::ComVisible(false)]
    public interface __ISWiRelease_Event
    {
        event __ISWiRelease_ProgressIncrementEventHandler ProgressIncrement;
        event __ISWiRelease_ProgressMaxEventHandler ProgressMax;
        event __ISWiRelease_StatusMessageEventHandler StatusMessage;
    }

    internal sealed partial class __ISWiProject_EventProvider
    {
        /// <summary>
        /// These are explicit implementations, so the events can be reached only through
        /// __ISWiProject_Event; each accessor passes the handler to the provider's add_ or remove_
        /// method for that event, which is where subscribing actually happens.
        /// </summary>
        event __ISWiProject_ProgressIncrementEventHandler __ISWiProject_Event.ProgressIncrement { add { add_ProgressIncrement(value); } remove { remove_ProgressIncrement(value); } }
        event __ISWiProject_ProgressMaxEventHandler __ISWiProject_Event.ProgressMax { add { add_ProgressMax(value); } remove { remove_ProgressMax(value); } }
        event __ISWiProject_StatusMessageEventHandler __ISWiProject_Event.StatusMessage { add { add_StatusMessage(value); } remove { remove_StatusMessage(value); } }
    }

    internal sealed partial class __ISWiRelease_EventProvider
    {
        /// <summary>
        /// Uses the same explicit routing as the project provider, with the release's delegate
        /// types.
        /// </summary>
        event __ISWiRelease_ProgressIncrementEventHandler __ISWiRelease_Event.ProgressIncrement { add { add_ProgressIncrement(value); } remove { remove_ProgressIncrement(value); } }
        event __ISWiRelease_ProgressMaxEventHandler __ISWiRelease_Event.ProgressMax { add { add_ProgressMax(value); } remove { remove_ProgressMax(value); } }
        event __ISWiRelease_StatusMessageEventHandler __ISWiRelease_Event.StatusMessage { add { add_StatusMessage(value); } remove { remove_StatusMessage(value); } }
    }
}
