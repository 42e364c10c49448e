// Stand-in for the installer-authoring automation engine, a COM server that this machine can't have.
// CreateObject("ISWiAuto10.ISWiProject") finds Project by its ProgId. It works on a plain XML project
// file that holds Windows Installer tables:
//   <msi><table name="Feature"><col>Feature</col>...<row><td>...</td>...</row></table>...</msi>
// It reads and writes the Feature, Component, FeatureComponents and File tables, adds what it needs
// and keeps every other table and column as it is. Only the members that CompAuthor calls work; the
// others throw NotSupportedException.
namespace ISWiAutomation
{
    using System;
    using System.Collections;
    using System.Collections.Generic;
    using System.Linq;
    using System.Runtime.InteropServices;
    using System.Text.RegularExpressions;
    using System.Xml.Linq;
    using ISWiAuto10;

    [ProgId("ISWiAuto10.ISWiProject")]
    public class Project : ISWiProject
    {
        private static readonly Regex Identifier = new Regex(@"^[A-Za-z_][A-Za-z0-9_.]*$");
        private XDocument document;
        private string path;

        public int OpenProject(string strISWiProjectFile, bool bReadOnly = false)
        {
            // This stub ignores bReadOnly: the project is always opened for writing, and
            // SaveProject still writes it back. The automation interface of the authoring tool
            // opens the project read-only when that flag is true.
            document = XDocument.Load(strISWiProjectFile);
            path = strISWiProjectFile;
            return 0;
        }

        public int SaveProject()
        {
            document.Save(path);
            return 0;
        }

        /// <summary>Drops what was not saved; closing a closed project does nothing.</summary>
        public int CloseProject()
        {
            document = null;
            return 0;
        }

        /// <summary>The top-level features, in file order.</summary>
        public ISWiFeatures ISWiFeatures
        {
            get { return new Features(Rows("Feature").Where(r => Get(r, "Feature_Parent") == "").Select(r => new Feature(this, r))); }
        }

        public ISWiComponents ISWiComponents
        {
            get { return new Items(Rows("Component").Select(r => new Component(this, r))); }
        }

        /// <summary>
        /// A new component with a new ComponentId, shared and otherwise default. Hands back null where
        /// the key is taken or is not a valid identifier.
        /// </summary>
        public ISWiComponent AddComponent(string ComponentKey)
        {
            if (!Identifier.IsMatch(ComponentKey) || Rows("Component").Any(r => Get(r, "Component") == ComponentKey))
                return null;
            return new Component(this, AddRow("Component",
                "Component", ComponentKey,
                "ComponentId", Guid.NewGuid().ToString("B").ToUpperInvariant(),
                "Attributes", Component.SharedBit.ToString()));
        }

        internal IEnumerable<XElement> Rows(string table)
        {
            return Table(table).Elements("row");
        }

        internal XElement AddRow(string table, params string[] columnsAndValues)
        {
            var row = new XElement("row");
            Table(table).Add(row);
            for (int i = 0; i < columnsAndValues.Length; i += 2)
                Set(row, columnsAndValues[i], columnsAndValues[i + 1]);
            return row;
        }

        internal string Get(XElement row, string column)
        {
            var cell = row.Elements("td").ElementAtOrDefault(Column(row.Parent, column));
            return cell == null ? "" : cell.Value;
        }

        internal void Set(XElement row, string column, string value)
        {
            int index = Column(row.Parent, column);
            while (row.Elements("td").Count() <= index)
                row.Add(new XElement("td"));
            row.Elements("td").ElementAt(index).Value = value;
        }

        private XElement Table(string name)
        {
            var table = document.Root.Elements("table").FirstOrDefault(t => (string)t.Attribute("name") == name);
            if (table == null)
                document.Root.Add(table = new XElement("table", new XAttribute("name", name)));
            return table;
        }

        /// <summary>The position of the column, which is added after the others where it is missing.</summary>
        private static int Column(XElement table, string name)
        {
            var columns = table.Elements("col").ToList();
            int index = columns.FindIndex(c => c.Value == name);
            if (index >= 0)
                return index;
            var column = new XElement("col", name);
            if (columns.Count == 0)
                table.AddFirst(column);
            else
                columns.Last().AddAfterSelf(column);
            return columns.Count;
        }

        // Mono wants the vtable gap of the dispatch interface implemented, and C# implements it only
        // through a public virtual method of the same name.
        public virtual void _VtblGap7_6() { throw new NotSupportedException(); }
        public int ImportProject(string strISWiProjectFile, string strISWiTextProjectFile) { throw new NotSupportedException(); }
        public int ExportProject(string strISWiTextProjectFile, string strISWiProjectFile = "") { throw new NotSupportedException(); }
        public int RemoveFeature(ISWiFeature Feature) { throw new NotSupportedException(); }
        public int DeleteComponent(ISWiComponent Component) { throw new NotSupportedException(); }
        public int DeleteSQLConnection(ISWiSQLConnection Connection) { throw new NotSupportedException(); }
        public ISWiSQLConnection AddSQLServerConnection(string strConnectionName) { throw new NotSupportedException(); }
        public ISWiLightComponent LightComponentCreator(string ComponentKey) { throw new NotSupportedException(); }
        public ISWiFeature AddFeature(string FeatureKey) { throw new NotSupportedException(); }
        public string get_ProductVersion() { throw new NotSupportedException(); }
        public void set_ProductVersion(ref string p0) { throw new NotSupportedException(); }
        public string get_INSTALLDIR() { throw new NotSupportedException(); }
        public void set_INSTALLDIR(ref string p0) { throw new NotSupportedException(); }
        public string get_ActiveLanguage() { throw new NotSupportedException(); }
        public void set_ActiveLanguage(ref string p0) { throw new NotSupportedException(); }
        public string get_PackageCode() { throw new NotSupportedException(); }
        public void set_PackageCode(ref string p0) { throw new NotSupportedException(); }
        public string get_ProductCode() { throw new NotSupportedException(); }
        public void set_ProductCode(ref string p0) { throw new NotSupportedException(); }
        public string get_ProductName() { throw new NotSupportedException(); }
        public void set_ProductName(ref string p0) { throw new NotSupportedException(); }
        public string get_UpgradeCode() { throw new NotSupportedException(); }
        public void set_UpgradeCode(ref string p0) { throw new NotSupportedException(); }
        public int CreatePatch(string strPCPFile, string strPatchFile, string strLogFile, bool bCreateUpdateExe) { throw new NotSupportedException(); }
        public int BuildPCPFile(string strPCPFile, string strPatchFile, string strLogFile, bool bCreateUpdateExe) { throw new NotSupportedException(); }
        public bool ExportStrings(string strFile, DateTime dTimeStamp, string sLang) { throw new NotSupportedException(); }
        public bool ImportStrings(string strFile, string sLang, ref object eiType, ref object strLogFile) { throw new NotSupportedException(); }
        public void DeleteMergeModule(string FileName) { throw new NotSupportedException(); }
        public ISWiCustomAction AddCustomAction(string sCustomActionKey) { throw new NotSupportedException(); }
        public int DeleteCustomAction(ISWiCustomAction pCustomAction) { throw new NotSupportedException(); }
        public ISWiProperty AddProperty(string sProperty) { throw new NotSupportedException(); }
        public int DeleteProperty(ISWiProperty pProperty) { throw new NotSupportedException(); }
        public ISWiSetupFile AddSetupFile(string sFileName) { throw new NotSupportedException(); }
        public int DeleteSetupFile(ISWiSetupFile pSetupFile) { throw new NotSupportedException(); }
        public ISWiSetupType AddSetupType(string sName) { throw new NotSupportedException(); }
        public int DeleteSetupType(ISWiSetupType pSetupType) { throw new NotSupportedException(); }
        public ISWiAdvancedFile AddAdvancedFile(string sFileName, ISWiDiskType eDisk = ISWiDiskType.edtDisk1) { throw new NotSupportedException(); }
        public int DeleteAdvancedFile(ISWiAdvancedFile pAdvancedFile) { throw new NotSupportedException(); }
        public ISWiProductConfig AddProductConfig(string sProductConfigKey) { throw new NotSupportedException(); }
        public int DeleteProductConfig(ISWiProductConfig ProductConfig) { throw new NotSupportedException(); }
        public void AddLanguage(string sLangId) { throw new NotSupportedException(); }
        public void DeselectLanguage(string sLangId) { throw new NotSupportedException(); }
        public string ReturnValidIdentifer(object sSeedIdentifier, bool bAllowFirstAsDigit = false) { throw new NotSupportedException(); }
        public bool CheckValidAlpha(short nAsc) { throw new NotSupportedException(); }
        public bool CheckValidDigits(short nAsc) { throw new NotSupportedException(); }
        public void BuildPatchConfiguration(ref string strPatchConfiguration) { throw new NotSupportedException(); }
        public IswiAutoUpgradeEntry AddAutomaticUpgradeEntry() { throw new NotSupportedException(); }
        public IswiUpgradeTableEntry AddUpgradeTableEntry() { throw new NotSupportedException(); }
        public string GenerateGUID() { throw new NotSupportedException(); }
    }

    /// <summary>A row of a table whose key column is named like the table: its key is its Name.</summary>
    public abstract class Row
    {
        internal readonly Project project;
        internal readonly XElement row;

        internal Row(Project project, XElement row)
        {
            this.project = project;
            this.row = row;
        }

        public string Name
        {
            get { return project.Get(row, (string)row.Parent.Attribute("name")); }
        }
    }

    public class Feature : Row, ISWiFeature
    {
        internal Feature(Project project, XElement row) : base(project, row) { }

        public ISWiFeatures Features
        {
            get { return new Features(project.Rows("Feature").Where(r => project.Get(r, "Feature_Parent") == Name).Select(r => new Feature(project, r))); }
        }

        /// <summary>The components that FeatureComponents attaches to this feature.</summary>
        public ISWiComponents ISWiComponents
        {
            get
            {
                var keys = project.Rows("FeatureComponents").Where(r => project.Get(r, "Feature_") == Name).Select(r => project.Get(r, "Component_")).ToList();
                return new Items(project.Rows("Component").Where(r => keys.Contains(project.Get(r, "Component"))).Select(r => new Component(project, r)));
            }
        }

        public void AttachComponent(ISWiComponent Component)
        {
            project.AddRow("FeatureComponents", "Feature_", Name, "Component_", Component.Name);
        }

        // A vtable gap, as in Project.
        public virtual void _VtblGap7_3() { throw new NotSupportedException(); }
        public string get_ReleaseFlags() { throw new NotSupportedException(); }
        public void set_ReleaseFlags(ref string p0) { throw new NotSupportedException(); }
        public ISWiFeature AddFeature(string SubFeatureKey) { throw new NotSupportedException(); }
        public ISWiCondition AddCondition(string sConditionKey) { throw new NotSupportedException(); }
        public int DeleteCondition(ISWiCondition pCondition) { throw new NotSupportedException(); }
        public bool RemoveComponent(ISWiComponent pComponent) { throw new NotSupportedException(); }
        public int RemoveFeature(ISWiFeature Feature) { throw new NotSupportedException(); }
        public void AddMergeModule(string FileName) { throw new NotSupportedException(); }
        public void RemoveMergeModule(string FileName) { throw new NotSupportedException(); }
        public ISWiObject AddObject(string strMoniker) { throw new NotSupportedException(); }
        public int RemoveObject(ISWiObject pISWiObject) { throw new NotSupportedException(); }
    }

    /// <summary>
    /// A Component row. The properties that CompAuthor sets write its columns, the flags its
    /// Windows Installer Attributes bits.
    /// </summary>
    public class Component : Row, ISWiComponent
    {
        internal const int SharedBit = 8;
        private const int SourceBits = 3, RegistryKeyPath = 4, OdbcKeyPath = 32, TransitiveBit = 64, NeverOverwriteBit = 128, Bits64 = 256;

        internal Component(Project project, XElement row) : base(project, row) { }

        public ISWiFiles ISWiFiles
        {
            get { return new Items(project.Rows("File").Where(r => project.Get(r, "Component_") == Name).Select(r => new File(project, r))); }
        }

        /// <summary>
        /// Adds a File row for the source path as given; its key is the file name made a valid
        /// identifier and, where taken, numbered.
        /// </summary>
        public ISWiFile AddFile(string FileName)
        {
            string name = FileName.Split('\\', '/').Last();
            string key = Regex.Replace(name, "[^A-Za-z0-9_.]", "_");
            if (!char.IsLetter(key[0]) && key[0] != '_')
                key = "_" + key;
            var keys = new HashSet<string>(project.Rows("File").Select(r => project.Get(r, "File")));
            string unique = key;
            for (int n = 1; keys.Contains(unique); n++)
                unique = key + n;
            return new File(project, project.AddRow("File", "File", unique, "Component_", Name, "FileName", name, "SourcePath", FileName));
        }

        public string Destination { set { project.Set(row, "Directory_", value); } }
        public string Condition { set { project.Set(row, "Condition", value); } }
        public string KeyPath { set { project.Set(row, "KeyPath", value); } }
        public string SourceLocation { set { project.Set(row, "SourceLocation", value); } }
        public string Comments { set { project.Set(row, "Comments", value); } }

        public ISWiKeyPathType KeyPathType
        {
            set
            {
                Flag(RegistryKeyPath, value == ISWiKeyPathType.kptRegistry);
                Flag(OdbcKeyPath, value == ISWiKeyPathType.kptODBC);
            }
        }

        public ISWiRunFromSource RemoteInstallation { set { Attributes = Attributes & ~SourceBits | (int)value; } }
        public bool SharedDLLRefCount { set { Flag(SharedBit, value); } }
        public bool Transitive { set { Flag(TransitiveBit, value); } }
        public bool Attrib64BitComponent { set { Flag(Bits64, value); } }
        public bool NeverOverwrite { set { Flag(NeverOverwriteBit, value); } }

        private int Attributes
        {
            get { int bits; return int.TryParse(project.Get(row, "Attributes"), out bits) ? bits : 0; }
            set { project.Set(row, "Attributes", value.ToString()); }
        }

        private void Flag(int bit, bool on)
        {
            Attributes = on ? Attributes | bit : Attributes & ~bit;
        }

        public int RemoveFile(ISWiFile pFile) { throw new NotSupportedException(); }
        public ISWiComponentSubFolder AddComponentSubFolder(string sName) { throw new NotSupportedException(); }
        public int RemoveComponentSubFolder(ISWiComponentSubFolder pISWiComponentSubFolder) { throw new NotSupportedException(); }
        public void ImportRegFile(string RegFile, bool OverWrite = true) { throw new NotSupportedException(); }
        public void ImportINIFile(string INIFile, string DirectoryID = "") { throw new NotSupportedException(); }
    }

    /// <summary>A File row; its Name is its key.</summary>
    public class File : Row, ISWiFile
    {
        internal File(Project project, XElement row) : base(project, row) { }

        public string get_Attributes() { throw new NotSupportedException(); }
        public void set_Attributes(ref string p0) { throw new NotSupportedException(); }
    }

    /// <summary>A list of components or files.</summary>
    public class Items : ISWiComponents, ISWiFiles
    {
        protected readonly List<object> list;

        internal Items(IEnumerable<object> items)
        {
            list = items.ToList();
        }

        public int Count
        {
            get { return list.Count; }
        }

        public IEnumerator GetEnumerator()
        {
            return list.GetEnumerator();
        }
    }

    /// <summary>A list of features, found by name or by position counted from 1.</summary>
    public class Features : Items, ISWiFeatures
    {
        internal Features(IEnumerable<Feature> features) : base(features) { }

        public ISWiFeature this[object Index]
        {
            get
            {
                string name = Index as string;
                return (ISWiFeature)(name != null ? list.Cast<Feature>().First(f => f.Name == name) : list[Convert.ToInt32(Index) - 1]);
            }
        }
    }
}
