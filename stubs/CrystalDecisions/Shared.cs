// Stand-in for Crystal Reports' shared types (CrystalDecisions.Shared): the logon and export settings the
// report callers set. Part of the plain report stand-in described in ReportDocument.cs.
namespace CrystalDecisions.Shared
{
    public class ConnectionInfo
    {
        public string ServerName { get; set; }
        public string DatabaseName { get; set; }
        public string UserID { get; set; }
        public string Password { get; set; }
        public bool IntegratedSecurity { get; set; }
    }

    public class TableLogOnInfo
    {
        public ConnectionInfo ConnectionInfo { get; set; } = new ConnectionInfo();
    }

    public enum ExportFormatType
    {
        Excel = 4,
        PortableDocFormat = 5
    }

    public enum ReportObjectKind
    {
        SubreportObject = 5
    }
}
