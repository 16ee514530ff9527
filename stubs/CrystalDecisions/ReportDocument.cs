// Stand-in for the Crystal Reports engine (CrystalDecisions.CrystalReports.Engine): a report renderer can't be
// had here, so this is a plain stand-in that lets the callers run. Load takes an existing .rpt path, parameters
// and logons are kept, the report has no tables or sections of its own, and an export gives a real but plain
// document naming the report and its parameters: a one-page PDF (PDFsharp) or an .xls sheet (NPOI).
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.IO;
using System.Linq;
using CrystalDecisions.Shared;
using NPOI.HSSF.UserModel;
using PdfSharp.Pdf;

namespace CrystalDecisions.CrystalReports.Engine
{
    public class ReportDocument : IDisposable
    {
        private readonly Dictionary<string, object> _parameters = new Dictionary<string, object>();
        private string _fileName;

        public Database Database { get; } = new Database();
        public ReportDefinition ReportDefinition { get; } = new ReportDefinition();

        public void Load(string filename)
        {
            if (!File.Exists(filename)) throw new FileNotFoundException("Report file not found.", filename);
            _fileName = filename;
            _parameters.Clear();
        }

        public void SetParameterValue(string name, object val)
        {
            _parameters[name] = val;
        }

        /// <summary>
        /// Only PDF and Excel are handled, and any other format throws NotSupportedException, while
        /// Crystal also exports to formats such as Word and rich text.
        /// </summary>
        public Stream ExportToStream(ExportFormatType formatType)
        {
            if (_fileName == null) throw new InvalidOperationException("Load a report before exporting it.");
            string title = Path.GetFileNameWithoutExtension(_fileName);
            var output = new MemoryStream();
            if (formatType == ExportFormatType.PortableDocFormat)
            {
                using (var pdf = new PdfDocument())
                {
                    pdf.Info.Title = title;
                    pdf.Info.Subject = string.Join("; ", _parameters.Select(p => p.Key + "=" + p.Value));
                    pdf.AddPage();
                    pdf.Save(output, false);
                }
            }
            else if (formatType == ExportFormatType.Excel)
            {
                var book = new HSSFWorkbook();
                var sheet = book.CreateSheet(title.Length > 31 ? title.Substring(0, 31) : title);
                int row = 0;
                foreach (var p in _parameters)
                {
                    var line = sheet.CreateRow(row++);
                    line.CreateCell(0).SetCellValue(p.Key);
                    line.CreateCell(1).SetCellValue(Convert.ToString(p.Value));
                }
                book.Write(output, true);
            }
            else throw new NotSupportedException("Export format " + formatType + " is not supported.");
            output.Position = 0;
            return output;
        }

        public void Dispose()
        {
            _fileName = null;
        }
    }

    public class Database
    {
        public Tables Tables { get; } = new Tables();
    }

    public class Tables : Collection<Table> { }

    public class Table
    {
        public TableLogOnInfo LogOnInfo { get; private set; } = new TableLogOnInfo();

        public void ApplyLogOnInfo(TableLogOnInfo logonInfo)
        {
            LogOnInfo = logonInfo;
        }
    }

    public class ReportDefinition
    {
        public Sections Sections { get; } = new Sections();
    }

    public class Sections : Collection<Section> { }

    public class Section
    {
        public ReportObjects ReportObjects { get; } = new ReportObjects();
    }

    public class ReportObjects : Collection<ReportObject> { }

    public abstract class ReportObject
    {
        public abstract ReportObjectKind Kind { get; }
    }

    public class SubreportObject : ReportObject
    {
        public override ReportObjectKind Kind { get { return ReportObjectKind.SubreportObject; } }
        public string SubreportName { get; set; }

        public ReportDocument OpenSubreport(string subreportName)
        {
            // The name is ignored and the report returned has nothing loaded, so exporting it
            // throws; Crystal returns the named subreport of this report.
            return new ReportDocument();
        }
    }
}
