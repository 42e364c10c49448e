// Stand-in, declarations only: the interfaces of three other type libraries (IsmAutoLib,
// ISAPPSERVICESLib, ISWIBUILDLib) that the interop's coclasses name. Those libraries belong to the
// authoring tool's COM servers and can't be had here; no code calls these interfaces, so they carry
// no members. Compiled into Interop.ISWiAuto10.
namespace IsmAutoLib
{
    public interface IProObjectCallbackNeptune { }
    public interface ICustomActionEvents { }
    public interface IFeature { }
    public interface IUpgradeMsiItem { }
    public interface IUpgradeEntry2 { }
}

namespace ISAPPSERVICESLib
{
    public interface IStringTableEvents { }
}

namespace ISWIBUILDLib
{
    public interface IBuildEvent { }
}
