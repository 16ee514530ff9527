// Stand-in for DevExpress spreadsheet ranges and cells (DevExpress.Spreadsheet.CellRange, Column, Cell,
// CellValue, PasteSpecial): reading and writing values, formulas, number formats and fills of NPOI cells.
// Indexes are zero-based; A1 references name cells, columns (A:C) and blocks (A1:C9).
using System;
using System.Drawing;
using System.Globalization;
using System.Text.RegularExpressions;
using NPOI.HSSF.UserModel;
using NPOI.SS.UserModel;
using NPOI.SS.Util;
using NPOI.XSSF.UserModel;

namespace DevExpress.Spreadsheet
{
    [Flags]
    public enum PasteSpecial
    {
        Values = 1,
        Formulas = 2 | Values,
        NumberFormats = 4,
        All = Formulas | NumberFormats
    }

    public class CellRange
    {
        internal readonly Worksheet Owner;
        internal readonly int FirstRow, FirstColumn, LastRow, LastColumn;

        internal CellRange(Worksheet owner, int firstRow, int firstColumn, int lastRow, int lastColumn)
        {
            Owner = owner;
            FirstRow = firstRow;
            FirstColumn = firstColumn;
            LastRow = lastRow;
            LastColumn = lastColumn;
        }

        internal static CellRange Parse(Worksheet sheet, string reference)
        {
            Match m = Regex.Match(reference.Replace("$", "").ToUpperInvariant(), @"^([A-Z]*)(\d*)(?::([A-Z]*)(\d*))?$");
            if (!m.Success || m.Groups[1].Length + m.Groups[2].Length == 0) throw new ArgumentException("Not a cell reference: " + reference);
            string c1 = m.Groups[1].Value, r1 = m.Groups[2].Value;
            string c2 = m.Groups[3].Success ? m.Groups[3].Value : c1, r2 = m.Groups[4].Success ? m.Groups[4].Value : r1;
            return new CellRange(sheet,
                r1.Length == 0 ? 0 : int.Parse(r1) - 1, c1.Length == 0 ? 0 : CellReference.ConvertColStringToIndex(c1),
                r2.Length == 0 ? sheet.MaxRow : int.Parse(r2) - 1, c2.Length == 0 ? sheet.MaxColumn : CellReference.ConvertColStringToIndex(c2));
        }

        public int BottomRowIndex
        {
            get { return LastRow; }
        }

        public int RowCount
        {
            get { return LastRow - FirstRow + 1; }
        }

        public int ColumnCount
        {
            get { return LastColumn - FirstColumn + 1; }
        }

        // The position counts row by row through the range.
        public Cell this[int position]
        {
            get { return this[position / ColumnCount, position % ColumnCount]; }
        }

        public Cell this[int rowOffset, int columnOffset]
        {
            get { return new Cell(Owner, FirstRow + rowOffset, FirstColumn + columnOffset); }
        }

        public CellRange Cells
        {
            get { return this; }
        }

        // Reading gives the top left cell's value; writing sets every cell of the range.
        public CellValue Value
        {
            get { return CellValue.Of(Owner.Workbook, Owner.Sheet.GetRow(FirstRow)?.GetCell(FirstColumn)); }
            set { ForEachCell(true, cell => value.WriteTo(cell)); }
        }

        public string DisplayText
        {
            get
            {
                ICell cell = Owner.Sheet.GetRow(FirstRow)?.GetCell(FirstColumn);
                if (cell == null) return "";
                try { return Owner.Workbook.Formatter.FormatCellValue(cell, Owner.Workbook.Evaluator); }
                catch (NotImplementedException) { return Owner.Workbook.Formatter.FormatCellValue(cell); }
            }
        }

        public string Formula
        {
            get
            {
                ICell cell = Owner.Sheet.GetRow(FirstRow)?.GetCell(FirstColumn);
                return cell != null && cell.CellType == CellType.Formula ? "=" + cell.CellFormula : Value.ToString();
            }
            set { ForEachCell(true, cell => cell.SetCellFormula(value.TrimStart('='))); }
        }

        public string NumberFormat
        {
            get { return Owner.Sheet.GetRow(FirstRow)?.GetCell(FirstColumn)?.CellStyle.GetDataFormatString() ?? "General"; }
            set
            {
                short format = Owner.Workbook.Book.CreateDataFormat().GetFormat(value);
                Restyle("format:" + value, style => style.DataFormat = format);
            }
        }

        /// <summary>
        /// FillColor can only be set in this stub, while DevExpress CellRange.FillColor can also be
        /// read. An xls workbook takes the nearest colour of its palette through FindSimilarColor,
        /// so the stored fill can differ from the colour given.
        /// </summary>
        public Color FillColor
        {
            set
            {
                Restyle("fill:" + value.ToArgb(), style =>
                {
                    var xssf = style as XSSFCellStyle;
                    if (xssf != null) xssf.SetFillForegroundColor(new XSSFColor(new[] { value.R, value.G, value.B }));
                    else style.FillForegroundColor = ((HSSFWorkbook)Owner.Workbook.Book).GetCustomPalette().FindSimilarColor(value.R, value.G, value.B).Indexed;
                    style.FillPattern = FillPattern.SolidForeground;
                });
            }
        }

        public void CopyFrom(CellRange source)
        {
            CopyFrom(source, PasteSpecial.All);
        }

        // The source's cells land from this range's top left cell on; relative references in formulas move
        // with them.
        public void CopyFrom(CellRange source, PasteSpecial pasteOptions)
        {
            int rowShift = FirstRow - source.FirstRow, columnShift = FirstColumn - source.FirstColumn;
            foreach (IRow row in source.Owner.Sheet)
            {
                if (row.RowNum < source.FirstRow || row.RowNum > source.LastRow) continue;
                foreach (ICell from in row)
                {
                    if (from.ColumnIndex < source.FirstColumn || from.ColumnIndex > source.LastColumn) continue;
                    ICell to = Owner.GetOrCreateCell(row.RowNum + rowShift, from.ColumnIndex + columnShift);
                    if (from.CellType == CellType.Formula && (pasteOptions & PasteSpecial.Formulas) == PasteSpecial.Formulas)
                        to.SetCellFormula(ShiftFormula(from.CellFormula, rowShift, columnShift));
                    else if ((pasteOptions & PasteSpecial.Values) != 0)
                        CellValue.Of(source.Owner.Workbook, from).WriteTo(to);
                    if ((pasteOptions & PasteSpecial.NumberFormats) != 0)
                    {
                        string format = from.CellStyle.GetDataFormatString();
                        short index = Owner.Workbook.Book.CreateDataFormat().GetFormat(format);
                        to.CellStyle = Owner.Workbook.DerivedStyle(to.CellStyle, "format:" + format, style => style.DataFormat = index);
                    }
                }
            }
            Owner.Workbook.Evaluator.ClearAllCachedResultValues();
        }

        // Whole columns (or rows) are inserted before this range; what stood there moves right (or down).
        public void Insert()
        {
            int count;
            if (FirstRow == 0 && LastRow == Owner.MaxRow)
            {
                count = ColumnCount;
                foreach (IRow row in Owner.Sheet)
                    for (int c = row.LastCellNum - 1; c >= FirstColumn; c--)
                    {
                        ICell from = row.GetCell(c);
                        if (from == null) continue;
                        ICell to = row.CreateCell(c + count);
                        to.CellStyle = from.CellStyle;
                        if (from.CellType == CellType.Formula) to.SetCellFormula(ShiftFormula(from.CellFormula, 0, count));
                        else CellValue.Of(Owner.Workbook, from).WriteTo(to);
                        row.RemoveCell(from);
                    }
            }
            else if (FirstColumn == 0 && LastColumn == Owner.MaxColumn)
            {
                count = RowCount;
                if (Owner.Sheet.LastRowNum >= FirstRow) Owner.Sheet.ShiftRows(FirstRow, Owner.Sheet.LastRowNum, count);
            }
            else throw new NotSupportedException("Only whole columns or rows can be inserted.");
            Owner.Workbook.Evaluator.ClearAllCachedResultValues();
        }

        public void ClearContents()
        {
            foreach (IRow row in Owner.Sheet)
            {
                if (row.RowNum < FirstRow || row.RowNum > LastRow) continue;
                foreach (ICell cell in row)
                    if (cell.ColumnIndex >= FirstColumn && cell.ColumnIndex <= LastColumn) cell.SetBlank();
            }
            Owner.Workbook.Evaluator.ClearAllCachedResultValues();
        }

        // Applies to the cells that exist; for whole columns it also becomes the style of cells made later.
        private void Restyle(string key, Action<ICellStyle> change)
        {
            Workbook book = Owner.Workbook;
            bool wholeColumns = FirstRow == 0 && LastRow == Owner.MaxRow;
            ForEachCell(!wholeColumns, cell => cell.CellStyle = book.DerivedStyle(cell.CellStyle, key, change));
            if (wholeColumns)
                for (int c = FirstColumn; c <= LastColumn && c <= Owner.MaxColumn; c++)
                    Owner.Sheet.SetDefaultColumnStyle(c, book.DerivedStyle(Owner.Sheet.GetColumnStyle(c), key, change));
        }

        // Every cell of the range (made where missing), or only those that exist.
        private void ForEachCell(bool create, Action<ICell> action)
        {
            if (create)
            {
                for (int r = FirstRow; r <= LastRow; r++)
                    for (int c = FirstColumn; c <= LastColumn; c++) action(Owner.GetOrCreateCell(r, c));
            }
            else
            {
                foreach (IRow row in Owner.Sheet)
                {
                    if (row.RowNum < FirstRow || row.RowNum > LastRow) continue;
                    foreach (ICell cell in row)
                        if (cell.ColumnIndex >= FirstColumn && cell.ColumnIndex <= LastColumn) action(cell);
                }
            }
            Owner.Workbook.Evaluator.ClearAllCachedResultValues();
        }

        // Moves the A1 references without a $ anchor; text in quotes and function names stay.
        internal static string ShiftFormula(string formula, int rows, int columns)
        {
            if (rows == 0 && columns == 0) return formula;
            string[] parts = formula.Split('"');
            for (int i = 0; i < parts.Length; i += 2)
                parts[i] = Regex.Replace(parts[i], @"(?<![A-Za-z0-9_.!])(\$?)([A-Z]{1,3})(\$?)(\d+)(?![A-Za-z0-9_(])", m =>
                {
                    int column = CellReference.ConvertColStringToIndex(m.Groups[2].Value);
                    int row = int.Parse(m.Groups[4].Value);
                    if (m.Groups[1].Length == 0) column += columns;
                    if (m.Groups[3].Length == 0) row += rows;
                    return m.Groups[1].Value + CellReference.ConvertNumToColString(column) + m.Groups[3].Value + row;
                });
            return string.Join("\"", parts);
        }
    }

    public class Column : CellRange
    {
        internal Column(Worksheet owner, int index) : base(owner, 0, index, owner.MaxRow, index) { }
    }

    public class Cell : CellRange
    {
        internal Cell(Worksheet owner, int row, int column) : base(owner, row, column, row, column) { }
    }

    // A cell's value: empty, a number, text, a truth value, a date or an error.
    public class CellValue
    {
        private readonly object _value;

        private CellValue(object value)
        {
            _value = value;
        }

        public static readonly CellValue Empty = new CellValue(null);

        public bool IsEmpty
        {
            get { return _value == null; }
        }

        /// <summary>
        /// Only string, double and int convert to a CellValue in this stub, and there is no public
        /// constructor. DevExpress CellValue also converts from bool and DateTime, so truth values
        /// and dates cannot be written through Value here.
        /// </summary>
        public static implicit operator CellValue(string value) { return new CellValue(string.IsNullOrEmpty(value) ? null : value); }
        public static implicit operator CellValue(double value) { return new CellValue(value); }
        public static implicit operator CellValue(int value) { return new CellValue((double)value); }

        public override string ToString()
        {
            return _value == null ? "" : Convert.ToString(_value, CultureInfo.CurrentCulture);
        }

        internal static CellValue Of(Workbook workbook, ICell cell)
        {
            if (cell == null) return Empty;
            CellType type = cell.CellType;
            if (type == CellType.Formula)
            {
                try
                {
                    NPOI.SS.UserModel.CellValue result = workbook.Evaluator.Evaluate(cell);
                    switch (result.CellType)
                    {
                        case CellType.Numeric:
                            return DateUtil.IsCellDateFormatted(cell) ? new CellValue(DateUtil.GetJavaDate(result.NumberValue)) : new CellValue(result.NumberValue);
                        case CellType.String: return result.StringValue;
                        case CellType.Boolean: return new CellValue(result.BooleanValue);
                        case CellType.Error: return new CellValue(new ErrorText(FormulaError.ForInt(result.ErrorValue).String));
                        default: return Empty;
                    }
                }
                catch (NotImplementedException)
                {
                    type = cell.CachedFormulaResultType;
                }
            }
            switch (type)
            {
                case CellType.Numeric:
                    return DateUtil.IsCellDateFormatted(cell) ? new CellValue(cell.DateCellValue.Value) : new CellValue(cell.NumericCellValue);
                case CellType.String: return cell.StringCellValue;
                case CellType.Boolean: return new CellValue(cell.BooleanCellValue);
                case CellType.Error: return new CellValue(new ErrorText(FormulaError.ForInt(cell.ErrorCellValue).String));
                default: return Empty;
            }
        }

        internal void WriteTo(ICell cell)
        {
            if (_value == null) cell.SetBlank();
            else if (_value is double) cell.SetCellValue((double)_value);
            else if (_value is bool) cell.SetCellValue((bool)_value);
            else if (_value is DateTime) cell.SetCellValue((DateTime)_value);
            else if (_value is ErrorText) cell.SetCellErrorValue(FormulaError.ForString(_value.ToString()).Code);
            else cell.SetCellValue((string)_value);
        }

        private sealed class ErrorText
        {
            private readonly string _text;
            public ErrorText(string text) { _text = text; }
            public override string ToString() { return _text; }
        }
    }
}
