// Stand-in for the DAO database engine, which is not on this machine: UpgradeSupport only creates it.
namespace DAO { public class DBEngine { } }
