// Stand-in for Excel's COM automation (Microsoft.Office.Interop.Excel): there is no COM here, so
// Application is a plain class whose ProgId is Excel.Application (found by New and by CreateObject alike),
// with the members the callers use. Workbooks are opened, changed, worked out and saved for real through
// NPOI (xls, xlsx, csv). There is no Excel window or process: Hwnd is 0.
using System;
using System.Collections;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Runtime.InteropServices;
using System.Text;
using NPOI.HSSF.UserModel;
using NPOI.SS.Formula;
using NPOI.SS.Formula.Eval;
using NPOI.SS.UserModel;
using NPOI.XSSF.UserModel;

namespace Microsoft.Office.Interop.Excel
{
    public enum XlFileFormat
    {
        xlCSV = 6,
        xlWorkbookNormal = -4143
    }

    public enum XlSaveAsAccessMode
    {
        xlExclusive = 3
    }

    public enum XlSortOrder
    {
        xlAscending = 1,
        xlDescending = 2
    }

    public enum XlYesNoGuess
    {
        xlYes = 1,
        xlNo = 2
    }

    public enum XlSortOrientation
    {
        xlSortColumns = 1
    }

    public enum XlSortMethod
    {
        xlPinYin = 1
    }

    public enum XlSortDataOption
    {
        xlSortNormal = 0
    }

    [ProgId("Excel.Application")]
    public class Application
    {
        internal readonly List<Workbook> OpenBooks = new List<Workbook>();
        internal Workbook ActiveWorkbook;
        internal Range Clipboard;

        static Application()
        {
            BondMath.Register();
        }

        public Application()
        {
            Workbooks = new Workbooks(this);
            WorksheetFunction = new WorksheetFunction();
        }

        public Application Parent
        {
            get { return this; }
        }

        public int Hwnd
        {
            get { return 0; }
        }

        /// <summary>
        /// DisplayAlerts is only stored and nothing in this stub reads it. SaveAs replaces an
        /// existing file without asking, where Excel prompts unless this is false.
        /// </summary>
        public bool DisplayAlerts { get; set; } = true;
        public Workbooks Workbooks { get; }
        public WorksheetFunction WorksheetFunction { get; }

        public object ActiveSheet
        {
            get { return Book.ActiveSheet; }
        }

        public Sheets Worksheets
        {
            get { return Book.Worksheets; }
        }

        public Sheets Sheets
        {
            get { return Book.Worksheets; }
        }

        public Range Cells
        {
            get { return Book.ActiveSheet.Cells; }
        }

        public Range Columns
        {
            get { return Book.ActiveSheet.Columns; }
        }

        public Range Range(object Cell1, object Cell2 = null)
        {
            return Book.ActiveSheet.Range(Cell1, Cell2);
        }

        public void Calculate()
        {
            foreach (Workbook book in OpenBooks) book.Evaluator.ClearAllCachedResultValues();
        }

        // Works out a formula (with or without the leading =) on its own, outside any open workbook.
        public object Evaluate(object Name)
        {
            // References in the formula point into an empty scratch workbook, not into the active
            // sheet as in Excel. Errors come back as their text rather than as an Excel error
            // value.
            var scratch = new HSSFWorkbook();
            ICell cell = scratch.CreateSheet().CreateRow(0).CreateCell(0);
            cell.SetCellFormula(Convert.ToString(Name).TrimStart('='));
            NPOI.SS.UserModel.CellValue result = scratch.GetCreationHelper().CreateFormulaEvaluator().Evaluate(cell);
            switch (result.CellType)
            {
                case CellType.Numeric: return result.NumberValue;
                case CellType.String: return result.StringValue;
                case CellType.Boolean: return result.BooleanValue;
                case CellType.Error: return FormulaError.ForInt(result.ErrorValue).String;
                default: return null;
            }
        }

        public void Quit()
        {
            OpenBooks.Clear();
            ActiveWorkbook = null;
            Clipboard = null;
        }

        private Workbook Book
        {
            get
            {
                if (ActiveWorkbook == null) throw new InvalidOperationException("No workbook is open.");
                return ActiveWorkbook;
            }
        }
    }

    public class Workbooks : IEnumerable
    {
        private readonly Application _application;

        internal Workbooks(Application application)
        {
            _application = application;
        }

        /// <summary>
        /// Every argument but Filename is ignored, where Excel honours ReadOnly, Password, Format
        /// and Delimiter.
        /// </summary>
        public Workbook Open(string Filename, object UpdateLinks = null, object ReadOnly = null, object Format = null,
                             object Password = null, object WriteResPassword = null, object IgnoreReadOnlyRecommended = null,
                             object Origin = null, object Delimiter = null, object Editable = null)
        {
            IWorkbook book;
            using (var stream = File.OpenRead(Filename))
                book = WorkbookFactory.Create(stream);
            return Activate(new Workbook(_application, book));
        }

        /// <summary>
        /// Template is ignored, and the new workbook is always an xls workbook with one sheet,
        /// where Excel bases it on the given template.
        /// </summary>
        public Workbook Add(object Template = null)
        {
            var book = new HSSFWorkbook();
            book.CreateSheet("Sheet1");
            return Activate(new Workbook(_application, book));
        }

        public void Close()
        {
            _application.OpenBooks.Clear();
            _application.ActiveWorkbook = null;
        }

        public IEnumerator GetEnumerator()
        {
            return _application.OpenBooks.ToList().GetEnumerator();
        }

        private Workbook Activate(Workbook book)
        {
            _application.OpenBooks.Add(book);
            _application.ActiveWorkbook = book;
            return book;
        }
    }

    public class Workbook
    {
        internal readonly Application Application;
        internal IWorkbook Book;
        internal IFormulaEvaluator Evaluator;
        private readonly Dictionary<string, ICellStyle> _styles = new Dictionary<string, ICellStyle>();

        internal Workbook(Application application, IWorkbook book)
        {
            Application = application;
            Book = book;
            Evaluator = book.GetCreationHelper().CreateFormulaEvaluator();
        }

        public Sheets Worksheets
        {
            get { return new Sheets(this); }
        }

        public Sheets Sheets
        {
            get { return new Sheets(this); }
        }

        internal Worksheet ActiveSheet
        {
            get { return new Worksheet(this, Book.GetSheetAt(Book.ActiveSheetIndex)); }
        }

        public void Activate()
        {
            Application.ActiveWorkbook = this;
        }

        // Changes not saved are dropped either way: saving goes through SaveAs.
        public void Close(object SaveChanges = null, object Filename = null, object RouteWorkbook = null)
        {
            Application.OpenBooks.Remove(this);
            if (Application.ActiveWorkbook == this) Application.ActiveWorkbook = Application.OpenBooks.LastOrDefault();
        }

        // Without a format the workbook keeps its own; xlCSV writes the active sheet's display text.
        public void SaveAs(object Filename, object FileFormat = null, object Password = null, object WriteResPassword = null,
                           object ReadOnlyRecommended = null, object CreateBackup = null, object AccessMode = null,
                           object ConflictResolution = null, object AddToMru = null, object TextCodepage = null,
                           object TextVisualLayout = null, object Local = null)
        {
            // Only Filename and FileFormat are used. Password, AccessMode, ConflictResolution and
            // the other arguments that Excel honours are ignored.
            string path = Convert.ToString(Filename);
            XlFileFormat? format = FileFormat is XlFileFormat || FileFormat is int ? (XlFileFormat?)(XlFileFormat)Convert.ToInt32(FileFormat) : null;
            if (format == XlFileFormat.xlCSV)
            {
                File.WriteAllLines(path, ActiveSheet.CsvLines(), new UTF8Encoding(false));
                return;
            }
            if (format.HasValue && (format == XlFileFormat.xlWorkbookNormal) != (Book is HSSFWorkbook))
            {
                IWorkbook copy = format == XlFileFormat.xlWorkbookNormal ? (IWorkbook)new HSSFWorkbook() : new XSSFWorkbook();
                for (int i = 0; i < Book.NumberOfSheets; i++)
                {
                    ISheet from = Book.GetSheetAt(i), to = copy.CreateSheet(from.SheetName);
                    foreach (IRow row in from)
                        foreach (ICell cell in row)
                            Range.CopyCell(this, cell, to.GetRow(row.RowNum) ?? to.CreateRow(row.RowNum), cell.ColumnIndex, 0, 0, true);
                }
                Book = copy;
                Evaluator = copy.GetCreationHelper().CreateFormulaEvaluator();
                _styles.Clear();
            }
            using (var stream = File.Create(path))
                Book.Write(stream, false);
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
    }

    public class Sheets : IEnumerable
    {
        private readonly Workbook _workbook;

        internal Sheets(Workbook workbook)
        {
            _workbook = workbook;
        }

        public int Count
        {
            get { return _workbook.Book.NumberOfSheets; }
        }

        // By 1-based position or by name.
        public object this[object Index]
        {
            get
            {
                ISheet sheet = Index is string ? _workbook.Book.GetSheet((string)Index) : _workbook.Book.GetSheetAt(Convert.ToInt32(Index) - 1);
                if (sheet == null) throw new ArgumentException("No such sheet: " + Index);
                return new Worksheet(_workbook, sheet);
            }
        }

        // The new sheet goes after (or before) the one given, else before the active one, and becomes active.
        public object Add(object Before = null, object After = null, object Count = null, object Type = null)
        {
            // Count and Type are ignored, so one worksheet is added each call, where Excel adds
            // Count sheets of the given Type.
            IWorkbook book = _workbook.Book;
            int position = After is Worksheet ? book.GetSheetIndex(((Worksheet)After).Sheet) + 1
                         : Before is Worksheet ? book.GetSheetIndex(((Worksheet)Before).Sheet)
                         : book.ActiveSheetIndex;
            int number = book.NumberOfSheets + 1;
            while (book.GetSheet("Sheet" + number) != null) number++;
            ISheet sheet = book.CreateSheet("Sheet" + number);
            book.SetSheetOrder(sheet.SheetName, position);
            foreach (ISheet other in book) other.IsSelected = false;
            book.SetActiveSheet(position);
            book.SetSelectedTab(position);
            return new Worksheet(_workbook, sheet);
        }

        public IEnumerator GetEnumerator()
        {
            for (int i = 0; i < Count; i++) yield return new Worksheet(_workbook, _workbook.Book.GetSheetAt(i));
        }
    }

    public interface _Worksheet
    {
        void Activate();
    }

    public class Worksheet : _Worksheet
    {
        internal readonly Workbook Workbook;
        internal readonly ISheet Sheet;

        internal Worksheet(Workbook workbook, ISheet sheet)
        {
            Workbook = workbook;
            Sheet = sheet;
        }

        public void Activate()
        {
            Workbook.Book.SetActiveSheet(Workbook.Book.GetSheetIndex(Sheet));
        }

        public string Name
        {
            get { return Sheet.SheetName; }
            set { Workbook.Book.SetSheetName(Workbook.Book.GetSheetIndex(Sheet), value); }
        }

        public Range Cells
        {
            get { return new Range(this, 0, 0, MaxRow, MaxColumn); }
        }

        public Range Columns
        {
            get { return Cells; }
        }

        public Range Range(object Cell1, object Cell2 = null)
        {
            Range first = Cell1 as Range ?? Excel.Range.Parse(this, Convert.ToString(Cell1));
            if (Cell2 == null) return first;
            Range last = Cell2 as Range ?? Excel.Range.Parse(this, Convert.ToString(Cell2));
            return new Range(this, Math.Min(first.FirstRow, last.FirstRow), Math.Min(first.FirstColumn, last.FirstColumn),
                             Math.Max(first.LastRow, last.LastRow), Math.Max(first.LastColumn, last.LastColumn));
        }

        internal int MaxRow
        {
            get { return Workbook.Book.SpreadsheetVersion.LastRowIndex; }
        }

        internal int MaxColumn
        {
            get { return Workbook.Book.SpreadsheetVersion.LastColumnIndex; }
        }

        // From A1 to the last used row and column, each cell as its display text.
        internal IEnumerable<string> CsvLines()
        {
            int lastRow = -1, lastColumn = -1;
            foreach (IRow row in Sheet)
                foreach (ICell cell in row)
                    if (cell.CellType != CellType.Blank)
                    {
                        lastRow = Math.Max(lastRow, row.RowNum);
                        lastColumn = Math.Max(lastColumn, cell.ColumnIndex);
                    }
            for (int r = 0; r <= lastRow; r++)
            {
                var fields = new string[lastColumn + 1];
                for (int c = 0; c <= lastColumn; c++)
                {
                    string text = new Range(this, r, c, r, c).Text;
                    fields[c] = text.IndexOfAny(new[] { ',', '"', '\r', '\n' }) >= 0 ? "\"" + text.Replace("\"", "\"\"") + "\"" : text;
                }
                yield return string.Join(",", fields);
            }
        }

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
    }

    public class WorksheetFunction
    {
        internal WorksheetFunction() { }

        // Cells that hold anything, formula results included.
        public double CountA(object Arg1)
        {
            return ((Range)Arg1).Values().Count(v => v != null);
        }

        /// <summary>
        /// Only one range is taken, and a plain number passed as Arg1 fails the cast. Excel's Sum
        /// takes up to 30 arguments, numbers as well as ranges.
        /// </summary>
        public double Sum(object Arg1)
        {
            return ((Range)Arg1).Values().Where(v => v is double).Sum(v => (double)v);
        }

        public double Price(object Arg1, object Arg2, object Arg3, object Arg4, object Arg5, object Arg6, object Arg7 = null)
        {
            return BondMath.Price(Convert.ToDateTime(Arg1), Convert.ToDateTime(Arg2), Convert.ToDouble(Arg3), Convert.ToDouble(Arg4),
                                  Convert.ToDouble(Arg5), Convert.ToInt32(Arg6), Arg7 == null ? 0 : Convert.ToInt32(Arg7));
        }
    }
}
