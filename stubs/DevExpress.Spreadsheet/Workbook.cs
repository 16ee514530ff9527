// Stand-in for the DevExpress spreadsheet document API (DevExpress.Spreadsheet: Workbook, its options and its
// worksheets), the members the callers use. Workbooks are read and written for real through NPOI: xls, xlsx and
// csv. Formulas are worked out by NPOI's evaluator, with RANGE(ref) taken as the reference itself.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Text;
using NPOI.HSSF.UserModel;
using NPOI.SS.Formula;
using NPOI.SS.Formula.Eval;
using NPOI.SS.Formula.Functions;
using NPOI.SS.Formula.UDF;
using NPOI.SS.UserModel;
using NPOI.XSSF.UserModel;

namespace DevExpress.Spreadsheet
{
    public enum DocumentFormat
    {
        Xlsx = 1,
        OpenXml = 1,
        Xls = 2,
        Csv = 3
    }

    public class WorkbookOptions
    {
        public CultureInfo Culture { get; set; } = CultureInfo.CurrentCulture;
    }

    public class Workbook : IDisposable
    {
        internal IWorkbook Book;
        internal IFormulaEvaluator Evaluator;
        private readonly Dictionary<string, ICellStyle> _styles = new Dictionary<string, ICellStyle>();
        private DataFormatter _formatter;
        private CultureInfo _formatterCulture;

        public Workbook()
        {
            Attach(new XSSFWorkbook());
            Book.CreateSheet("Sheet1");
        }

        public WorkbookOptions Options { get; } = new WorkbookOptions();

        public void Dispose()
        {
            Book.Close();
        }

        public WorksheetCollection Worksheets
        {
            get { return new WorksheetCollection(this); }
        }

        // A reference without a sheet name is taken on the active worksheet.
        public RangeProvider Range
        {
            get { return Worksheets.ActiveWorksheet.Range; }
        }

        // Display text follows the options' culture.
        internal DataFormatter Formatter
        {
            get
            {
                if (_formatter == null || !Equals(_formatterCulture, Options.Culture))
                {
                    _formatterCulture = Options.Culture;
                    _formatter = new DataFormatter(_formatterCulture);
                }
                return _formatter;
            }
        }

        /// <summary>
        /// BeginUpdate and EndUpdate have empty bodies here, so every change takes effect at once.
        /// In DevExpress the pair locks the workbook until EndUpdate.
        /// </summary>
        public void BeginUpdate() { }

        public void EndUpdate() { }

        public void LoadDocument(string fileName, DocumentFormat format)
        {
            if (format == DocumentFormat.Csv)
            {
                var book = new XSSFWorkbook();
                Attach(book);
                ReadCsv(book.CreateSheet(Path.GetFileNameWithoutExtension(fileName)), File.ReadAllLines(fileName));
                return;
            }
            using (var stream = File.OpenRead(fileName))
                Attach(format == DocumentFormat.Xls ? (IWorkbook)new HSSFWorkbook(stream) : new XSSFWorkbook(stream));
        }

        public void SaveDocument(string fileName, DocumentFormat format)
        {
            if (format == DocumentFormat.Csv)
            {
                File.WriteAllLines(fileName, WriteCsv(Worksheets.ActiveWorksheet), new UTF8Encoding(false));
                return;
            }
            IWorkbook book = Book;
            if ((format == DocumentFormat.Xls) != (book is HSSFWorkbook))
            {
                // The document is kept in the other format: its sheets are copied cell by cell into a new one.
                var copy = new Workbook();
                copy.Attach(format == DocumentFormat.Xls ? (IWorkbook)new HSSFWorkbook() : new XSSFWorkbook());
                foreach (Worksheet sheet in Worksheets)
                {
                    var target = new Worksheet(copy, copy.Book.CreateSheet(sheet.Name));
                    target.Cells.CopyFrom(sheet.Cells);
                }
                book = copy.Book;
            }
            using (var stream = File.Create(fileName))
                book.Write(stream, false);
        }

        private void Attach(IWorkbook book)
        {
            book.AddToolPack(new DefaultUDFFinder(new[] { "RANGE" }, new FreeRefFunction[] { new RangeFunction() }));
            Book = book;
            Evaluator = book.GetCreationHelper().CreateFormulaEvaluator();
            _styles.Clear();
        }

        // One style per (original style, change) pair, so formatting many cells does not exhaust the file's styles.
        internal ICellStyle DerivedStyle(ICellStyle original, string key, Action<ICellStyle> change)
        {
            string id = (original == null ? -1 : original.Index) + "|" + key;
            ICellStyle style;
            if (!_styles.TryGetValue(id, out style))
            {
                style = Book.CreateCellStyle();
                if (original != null) style.CloneStyleFrom(original);
                change(style);
                _styles.Add(id, style);
            }
            return style;
        }

        // Numbers are read in the options' culture; a code with a leading zero such as 0012 stays text.
        private void ReadCsv(ISheet sheet, string[] lines)
        {
            for (int r = 0; r < lines.Length; r++)
            {
                List<string> fields = SplitCsvLine(lines[r]);
                IRow row = sheet.CreateRow(r);
                for (int c = 0; c < fields.Count; c++)
                {
                    string text = fields[c];
                    if (text.Length == 0) continue;
                    double number;
                    bool leadingZero = text.Length > 1 && text[0] == '0' && char.IsDigit(text[1]);
                    if (!leadingZero && double.TryParse(text, NumberStyles.Float | NumberStyles.AllowThousands, Options.Culture, out number))
                        row.CreateCell(c).SetCellValue(number);
                    else
                        row.CreateCell(c).SetCellValue(text);
                }
            }
        }

        private static List<string> SplitCsvLine(string line)
        {
            var fields = new List<string>();
            var field = new StringBuilder();
            bool quoted = false;
            for (int i = 0; i < line.Length; i++)
            {
                char ch = line[i];
                if (quoted)
                {
                    if (ch == '"' && i + 1 < line.Length && line[i + 1] == '"') { field.Append('"'); i++; }
                    else if (ch == '"') quoted = false;
                    else field.Append(ch);
                }
                else if (ch == '"') quoted = true;
                else if (ch == ',') { fields.Add(field.ToString()); field.Clear(); }
                else field.Append(ch);
            }
            fields.Add(field.ToString());
            return fields;
        }

        // Every line runs from column A to the last used column of the sheet, each cell as its display text.
        private static IEnumerable<string> WriteCsv(Worksheet sheet)
        {
            CellRange used = sheet.GetUsedRange();
            for (int r = 0; r <= used.LastRow; r++)
            {
                var fields = new string[used.LastColumn + 1];
                for (int c = 0; c <= used.LastColumn; c++)
                {
                    string text = sheet.Cells[r, c].DisplayText;
                    fields[c] = text.IndexOfAny(new[] { ',', '"', '\r', '\n' }) >= 0 ? "\"" + text.Replace("\"", "\"\"") + "\"" : text;
                }
                yield return string.Join(",", fields);
            }
        }

        private sealed class RangeFunction : FreeRefFunction
        {
            public ValueEval Evaluate(ValueEval[] args, OperationEvaluationContext ec)
            {
                return args.Length == 1 ? args[0] : ErrorEval.VALUE_INVALID;
            }
        }
    }

    public class WorksheetCollection : IEnumerable<Worksheet>
    {
        private readonly Workbook _workbook;

        internal WorksheetCollection(Workbook workbook)
        {
            _workbook = workbook;
        }

        public Worksheet this[int index]
        {
            get { return new Worksheet(_workbook, _workbook.Book.GetSheetAt(index)); }
        }

        public Worksheet this[string name]
        {
            get
            {
                ISheet sheet = _workbook.Book.GetSheet(name);
                if (sheet == null) throw new ArgumentException("No worksheet named " + name + ".", nameof(name));
                return new Worksheet(_workbook, sheet);
            }
        }

        public int Count
        {
            get { return _workbook.Book.NumberOfSheets; }
        }

        public Worksheet ActiveWorksheet
        {
            get { return this[_workbook.Book.ActiveSheetIndex]; }
        }

        public bool Contains(string name)
        {
            return _workbook.Book.GetSheet(name) != null;
        }

        public IEnumerator<Worksheet> GetEnumerator()
        {
            for (int i = 0; i < Count; i++) yield return this[i];
        }

        System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator()
        {
            return GetEnumerator();
        }
    }

    public class Worksheet
    {
        internal readonly Workbook Workbook;
        internal readonly ISheet Sheet;

        internal Worksheet(Workbook workbook, ISheet sheet)
        {
            Workbook = workbook;
            Sheet = sheet;
        }

        public string Name
        {
            get { return Sheet.SheetName; }
            set { Workbook.Book.SetSheetName(Workbook.Book.GetSheetIndex(Sheet), value); }
        }

        public RangeProvider Range
        {
            get { return new RangeProvider(this); }
        }

        // The whole sheet; Cells(row, column) is a cell, both zero-based.
        public CellRange Cells
        {
            get { return new CellRange(this, 0, 0, MaxRow, MaxColumn); }
        }

        public ColumnCollection Columns
        {
            get { return new ColumnCollection(this); }
        }

        internal int MaxRow
        {
            get { return Workbook.Book.SpreadsheetVersion.LastRowIndex; }
        }

        internal int MaxColumn
        {
            get { return Workbook.Book.SpreadsheetVersion.LastColumnIndex; }
        }

        // From the first to the last cell that holds something; A1 alone for an empty sheet.
        public CellRange GetUsedRange()
        {
            int firstRow = int.MaxValue, lastRow = -1, firstColumn = int.MaxValue, lastColumn = -1;
            foreach (IRow row in Sheet)
                foreach (ICell cell in row)
                {
                    if (cell.CellType == CellType.Blank) continue;
                    firstRow = Math.Min(firstRow, row.RowNum);
                    lastRow = Math.Max(lastRow, row.RowNum);
                    firstColumn = Math.Min(firstColumn, cell.ColumnIndex);
                    lastColumn = Math.Max(lastColumn, cell.ColumnIndex);
                }
            return lastRow < 0 ? new CellRange(this, 0, 0, 0, 0) : new CellRange(this, firstRow, firstColumn, lastRow, lastColumn);
        }

        // A new cell takes its column's style, if the column has one.
        internal ICell GetOrCreateCell(int row, int column)
        {
            IRow line = Sheet.GetRow(row) ?? Sheet.CreateRow(row);
            ICell cell = line.GetCell(column);
            if (cell != null) return cell;
            cell = line.CreateCell(column);
            ICellStyle style = Sheet.GetColumnStyle(column);
            if (style != null) cell.CellStyle = style;
            return cell;
        }

        // Formulas are worked out whenever they are read; this drops any result kept from before.
        public void Calculate()
        {
            Workbook.Evaluator.ClearAllCachedResultValues();
        }
    }

    public class RangeProvider
    {
        private readonly Worksheet _sheet;

        internal RangeProvider(Worksheet sheet)
        {
            _sheet = sheet;
        }

        public CellRange this[string reference]
        {
            get { return CellRange.Parse(_sheet, reference); }
        }
    }

    public class ColumnCollection
    {
        private readonly Worksheet _sheet;

        internal ColumnCollection(Worksheet sheet)
        {
            _sheet = sheet;
        }

        public Column this[int index]
        {
            get { return new Column(_sheet, index); }
        }

        public Column this[string heading]
        {
            get { return new Column(_sheet, NPOI.SS.Util.CellReference.ConvertColStringToIndex(heading)); }
        }

        // Widths follow the longest display text in each column, first to last (zero-based, inclusive).
        public void AutoFit(int first, int last)
        {
            for (int c = first; c <= last; c++)
            {
                int longest = 8;
                foreach (IRow row in _sheet.Sheet)
                {
                    if (row.GetCell(c) != null) longest = Math.Max(longest, _sheet.Cells[row.RowNum, c].DisplayText.Length);
                }
                _sheet.Sheet.SetColumnWidth(c, Math.Min(255, longest + 2) * 256);
            }
        }
    }
}
