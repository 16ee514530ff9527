// Stand-in for Excel's Range (Microsoft.Office.Interop.Excel.Range): cells of an NPOI sheet, addressed the
// Excel way (A1 references, 1-based Cells(row, column)), with the reading, writing, formatting, replacing,
// sorting and copy/paste the callers use.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Text.RegularExpressions;
using NPOI.SS.UserModel;
using NPOI.SS.Util;

namespace Microsoft.Office.Interop.Excel
{
    /// <summary>
    /// Reads and writes the cells of one NPOI sheet through 0-based row and column bounds. Unlike
    /// Excel's Range, reading Value, Formula or NumberFormat on a multi-cell range gives only the
    /// top left cell's value, not an array, or Null for mixed formats.
    /// </summary>
    public class Range
    {
        internal readonly Worksheet Owner;
        internal readonly int FirstRow, FirstColumn, LastRow, LastColumn;

        internal Range(Worksheet owner, int firstRow, int firstColumn, int lastRow, int lastColumn)
        {
            Owner = owner;
            FirstRow = firstRow;
            FirstColumn = firstColumn;
            LastRow = lastRow;
            LastColumn = lastColumn;
        }

        internal static Range Parse(Worksheet sheet, string reference)
        {
            Match m = Regex.Match(reference.Replace("$", "").ToUpperInvariant(), @"^([A-Z]*)(\d*)(?::([A-Z]*)(\d*))?$");
            if (!m.Success || m.Groups[1].Length + m.Groups[2].Length == 0) throw new ArgumentException("Not a cell reference: " + reference);
            string c1 = m.Groups[1].Value, r1 = m.Groups[2].Value;
            string c2 = m.Groups[3].Success ? m.Groups[3].Value : c1, r2 = m.Groups[4].Success ? m.Groups[4].Value : r1;
            return new Range(sheet,
                r1.Length == 0 ? 0 : int.Parse(r1) - 1, c1.Length == 0 ? 0 : CellReference.ConvertColStringToIndex(c1),
                r2.Length == 0 ? sheet.MaxRow : int.Parse(r2) - 1, c2.Length == 0 ? sheet.MaxColumn : CellReference.ConvertColStringToIndex(c2));
        }

        // Cells(row, column) counts from 1 at the range's top left; writing to it sets that cell's value.
        public object this[object RowIndex, object ColumnIndex = null]
        {
            get
            {
                int row = Convert.ToInt32(RowIndex) - 1, column = ColumnIndex == null ? 0 : Convert.ToInt32(ColumnIndex) - 1;
                if (ColumnIndex == null)
                {
                    int width = LastColumn - FirstColumn + 1;
                    column = row % width;
                    row /= width;
                }
                // Zero and negative indexes throw here. Excel's Item accepts them and reaches
                // cells above or to the left of the range.
                if (row < 0 || column < 0) throw new ArgumentOutOfRangeException(nameof(RowIndex), "Rows and columns count from 1.");
                return new Range(Owner, FirstRow + row, FirstColumn + column, FirstRow + row, FirstColumn + column);
            }
            set { ((Range)this[RowIndex, ColumnIndex]).Value = value; }
        }

        // Reading gives the top left cell's value (Nothing when empty); writing sets every cell, or cell by
        // cell from a two-dimensional array.
        public object Value
        {
            get { return ReadValue(Cell(FirstRow, FirstColumn)); }
            set
            {
                var table = value as Array;
                if (table != null && table.Rank == 2)
                {
                    int r0 = table.GetLowerBound(0), c0 = table.GetLowerBound(1);
                    for (int r = r0; r <= table.GetUpperBound(0); r++)
                        for (int c = c0; c <= table.GetUpperBound(1); c++)
                            WriteValue(Owner.GetOrCreateCell(FirstRow + r - r0, FirstColumn + c - c0), table.GetValue(r, c));
                }
                else
                {
                    for (int r = FirstRow; r <= LastRow; r++)
                        for (int c = FirstColumn; c <= LastColumn; c++) WriteValue(Owner.GetOrCreateCell(r, c), value);
                }
                Owner.Workbook.Evaluator.ClearAllCachedResultValues();
            }
        }

        // A text starting with = is a formula, written relative to the top left cell; other text is a value.
        public object Formula
        {
            get
            {
                ICell cell = Cell(FirstRow, FirstColumn);
                return cell != null && cell.CellType == CellType.Formula ? "=" + cell.CellFormula : Convert.ToString(Value);
            }
            set
            {
                string text = Convert.ToString(value);
                for (int r = FirstRow; r <= LastRow; r++)
                    for (int c = FirstColumn; c <= LastColumn; c++)
                    {
                        ICell cell = Owner.GetOrCreateCell(r, c);
                        if (text.StartsWith("=")) cell.SetCellFormula(ShiftFormula(text.Substring(1), r - FirstRow, c - FirstColumn));
                        else WriteValue(cell, text);
                    }
                Owner.Workbook.Evaluator.ClearAllCachedResultValues();
            }
        }

        // Applies to the cells that exist; for whole columns it also becomes the style of cells made later.
        public object NumberFormat
        {
            get { return Cell(FirstRow, FirstColumn)?.CellStyle.GetDataFormatString() ?? "General"; }
            set
            {
                string format = Convert.ToString(value);
                Workbook book = Owner.Workbook;
                short index = book.Book.CreateDataFormat().GetFormat(format);
                Action<ICellStyle> change = style => style.DataFormat = index;
                foreach (ICell cell in ExistingCells()) cell.CellStyle = book.DerivedStyle(cell.CellStyle, format, change);
                if (FirstRow == 0 && LastRow == Owner.MaxRow)
                    for (int c = FirstColumn; c <= LastColumn; c++)
                        Owner.Sheet.SetDefaultColumnStyle(c, book.DerivedStyle(Owner.Sheet.GetColumnStyle(c), format, change));
            }
        }

        public string Address
        {
            get
            {
                bool wholeColumns = FirstRow == 0 && LastRow == Owner.MaxRow;
                Func<int, int, string> at = (r, c) => "$" + CellReference.ConvertNumToColString(c) + (wholeColumns ? "" : "$" + (r + 1));
                string first = at(FirstRow, FirstColumn), last = at(LastRow, LastColumn);
                // A single whole column gives "$A" here, where Excel gives "$A:$A".
                return first == last ? first : first + ":" + last;
            }
        }

        internal string Text
        {
            get
            {
                ICell cell = Cell(FirstRow, FirstColumn);
                if (cell == null) return "";
                try { return new DataFormatter(CultureInfo.CurrentCulture).FormatCellValue(cell, Owner.Workbook.Evaluator); }
                catch (NotImplementedException) { return new DataFormatter(CultureInfo.CurrentCulture).FormatCellValue(cell); }
            }
        }

        public Range Resize(object RowSize = null, object ColumnSize = null)
        {
            int rows = RowSize == null ? LastRow - FirstRow + 1 : Convert.ToInt32(RowSize);
            int columns = ColumnSize == null ? LastColumn - FirstColumn + 1 : Convert.ToInt32(ColumnSize);
            return new Range(Owner, FirstRow, FirstColumn, FirstRow + rows - 1, FirstColumn + columns - 1);
        }

        // Replaces the text in the range's text cells; a result that reads as a number becomes that number.
        public bool Replace(object What, object Replacement, object LookAt = null, object SearchOrder = null, object MatchCase = null,
                            object MatchByte = null, object SearchFormat = null, object ReplaceFormat = null)
        {
            string what = Convert.ToString(What), with = Convert.ToString(Replacement);
            foreach (ICell cell in ExistingCells().Where(c => c.CellType == CellType.String).ToList())
            {
                string text = cell.StringCellValue;
                // Only text cells are searched, and the match is always partial and
                // case-insensitive. LookAt and MatchCase are ignored, unlike Excel, which honors
                // them.
                if (what.Length == 0 || text.IndexOf(what, StringComparison.CurrentCultureIgnoreCase) < 0) continue;
                text = Regex.Replace(text, Regex.Escape(what), with.Replace("$", "$$"), RegexOptions.IgnoreCase);
                double number;
                if (double.TryParse(text, NumberStyles.Float, CultureInfo.CurrentCulture, out number)) cell.SetCellValue(number);
                else cell.SetCellValue(text);
            }
            Owner.Workbook.Evaluator.ClearAllCachedResultValues();
            return true;
        }

        // Sorts the rows of the range by up to three key columns: numbers, then text, then truth values, with
        // empty cells last either way. With Header xlYes the first row stays where it is.
        public object Sort(object Key1 = null, XlSortOrder Order1 = XlSortOrder.xlAscending, object Key2 = null, object Type = null,
                           XlSortOrder Order2 = XlSortOrder.xlAscending, object Key3 = null, XlSortOrder Order3 = XlSortOrder.xlAscending,
                           XlYesNoGuess Header = XlYesNoGuess.xlNo, object OrderCustom = null, object MatchCase = null,
                           XlSortOrientation Orientation = XlSortOrientation.xlSortColumns, XlSortMethod SortMethod = XlSortMethod.xlPinYin,
                           XlSortDataOption DataOption1 = XlSortDataOption.xlSortNormal, XlSortDataOption DataOption2 = XlSortDataOption.xlSortNormal,
                           XlSortDataOption DataOption3 = XlSortDataOption.xlSortNormal)
        {
            var keys = new[] { Tuple.Create(Key1 as Range, Order1), Tuple.Create(Key2 as Range, Order2), Tuple.Create(Key3 as Range, Order3) }
                .Where(k => k.Item1 != null).ToList();
            // Only Header xlYes keeps the first row in place; xlGuess counts as no header, while
            // Excel guesses. Type, OrderCustom, MatchCase, Orientation, SortMethod and the data
            // options are ignored, so rows are always sorted.
            int first = FirstRow + (Header == XlYesNoGuess.xlYes ? 1 : 0), last = Math.Min(LastRow, Owner.Sheet.LastRowNum);
            int lastColumn = Math.Min(LastColumn, Owner.Sheet.Cast<IRow>().Select(r => r.LastCellNum - 1).DefaultIfEmpty(-1).Max());
            var rows = new List<Snapshot[]>();
            for (int r = first; r <= last; r++)
            {
                var line = new Snapshot[lastColumn - FirstColumn + 1];
                for (int c = FirstColumn; c <= lastColumn; c++) line[c - FirstColumn] = new Snapshot(Owner.Workbook, Cell(r, c), r);
                rows.Add(line);
            }
            Comparison<Snapshot[]> compare = (a, b) =>
            {
                foreach (var key in keys)
                {
                    int column = key.Item1.FirstColumn - FirstColumn;
                    int result = Snapshot.Compare(a[column].Value, b[column].Value, key.Item2 == XlSortOrder.xlDescending);
                    if (result != 0) return result;
                }
                return 0;
            };
            List<Snapshot[]> sorted = rows.Select((line, i) => new { line, i }).OrderBy(x => x.line, Comparer<Snapshot[]>.Create(compare))
                .ThenBy(x => x.i).Select(x => x.line).ToList();
            for (int i = 0; i < sorted.Count; i++)
                for (int c = FirstColumn; c <= lastColumn; c++) sorted[i][c - FirstColumn].WriteTo(Owner, first + i, c);
            Owner.Workbook.Evaluator.ClearAllCachedResultValues();
            return true;
        }

        public object Copy(object Destination = null)
        {
            // Without a destination, the range is kept in the stub Application's Clipboard
            // property, not on the system clipboard.
            if (Destination == null) Owner.Workbook.Application.Clipboard = this;
            else Paste((Range)Destination, this);
            return true;
        }

        // Pastes what Copy took: values, formulas (moved relative to where they land) and formats. A target that
        // is a multiple of the copied block in size is filled with it.
        public object PasteSpecial(object Paste = null, object Operation = null, object SkipBlanks = null, object Transpose = null)
        {
            Range source = Owner.Workbook.Application.Clipboard;
            if (source == null) throw new InvalidOperationException("Nothing has been copied.");
            // Paste, Operation, SkipBlanks and Transpose are ignored, so values, formulas and
            // formats are always pasted together. Excel can paste values or formats alone, combine
            // with an operation, skip blanks or transpose.
            this.Paste(this, source);
            return true;
        }

        public object AutoFit()
        {
            var longest = new Dictionary<int, int>();
            foreach (IRow row in Owner.Sheet)
                foreach (ICell cell in row)
                {
                    if (cell.ColumnIndex < FirstColumn || cell.ColumnIndex > LastColumn) continue;
                    int length = new Range(Owner, row.RowNum, cell.ColumnIndex, row.RowNum, cell.ColumnIndex).Text.Length;
                    int known;
                    longest[cell.ColumnIndex] = Math.Max(length, longest.TryGetValue(cell.ColumnIndex, out known) ? known : 0);
                }
            // Widths come from the character count of each cell's formatted text plus two, not
            // from measured font widths as in Excel.
            foreach (var column in longest) Owner.Sheet.SetColumnWidth(column.Key, Math.Min(255, column.Value + 2) * 256);
            return true;
        }

        internal IEnumerable<object> Values()
        {
            return ExistingCells().Select(ReadValue);
        }

        private void Paste(Range target, Range source)
        {
            int sourceRows = source.LastRow - source.FirstRow + 1, sourceColumns = source.LastColumn - source.FirstColumn + 1;
            int rows = target.LastRow - target.FirstRow + 1, columns = target.LastColumn - target.FirstColumn + 1;
            if (rows % sourceRows != 0) rows = sourceRows;
            if (columns % sourceColumns != 0) columns = sourceColumns;
            for (int r = 0; r < rows; r++)
                for (int c = 0; c < columns; c++)
                {
                    int fromRow = source.FirstRow + r % sourceRows, fromColumn = source.FirstColumn + c % sourceColumns;
                    new Snapshot(source.Owner.Workbook, source.Cell(fromRow, fromColumn), fromRow, fromColumn)
                        .WriteTo(target.Owner, target.FirstRow + r, target.FirstColumn + c);
                }
            target.Owner.Workbook.Evaluator.ClearAllCachedResultValues();
        }

        private ICell Cell(int row, int column)
        {
            return Owner.Sheet.GetRow(row)?.GetCell(column);
        }

        private IEnumerable<ICell> ExistingCells()
        {
            foreach (IRow row in Owner.Sheet)
            {
                if (row.RowNum < FirstRow || row.RowNum > LastRow) continue;
                foreach (ICell cell in row)
                    if (cell.ColumnIndex >= FirstColumn && cell.ColumnIndex <= LastColumn) yield return cell;
            }
        }

        private object ReadValue(ICell cell)
        {
            return ReadValue(Owner.Workbook, cell);
        }

        internal static object ReadValue(Workbook book, ICell cell)
        {
            if (cell == null) return null;
            CellType type = cell.CellType;
            if (type == CellType.Formula)
            {
                try
                {
                    NPOI.SS.UserModel.CellValue result = book.Evaluator.Evaluate(cell);
                    switch (result.CellType)
                    {
                        case CellType.Numeric: return DateUtil.IsCellDateFormatted(cell) ? (object)DateUtil.GetJavaDate(result.NumberValue) : result.NumberValue;
                        case CellType.String: return result.StringValue.Length == 0 ? null : result.StringValue;
                        case CellType.Boolean: return result.BooleanValue;
                        case CellType.Error: return FormulaError.ForInt(result.ErrorValue).String;
                        default: return null;
                    }
                }
                catch (NotImplementedException)
                {
                    type = cell.CachedFormulaResultType;
                }
            }
            switch (type)
            {
                case CellType.Numeric: return DateUtil.IsCellDateFormatted(cell) ? (object)cell.DateCellValue.Value : cell.NumericCellValue;
                case CellType.String: return cell.StringCellValue.Length == 0 ? null : cell.StringCellValue;
                case CellType.Boolean: return cell.BooleanCellValue;
                case CellType.Error: return FormulaError.ForInt(cell.ErrorCellValue).String;
                default: return null;
            }
        }

        // Numbers stay numbers and dates dates (shown as dates in a General cell); Nothing, DBNull and "" empty the cell.
        private void WriteValue(ICell cell, object value)
        {
            if (value == null || value is DBNull || (value is string && ((string)value).Length == 0)) cell.SetBlank();
            else if (value is string) cell.SetCellValue((string)value);
            else if (value is bool) cell.SetCellValue((bool)value);
            else if (value is DateTime)
            {
                cell.SetCellValue((DateTime)value);
                if (cell.CellStyle.DataFormat == 0)
                    cell.CellStyle = Owner.Workbook.DerivedStyle(cell.CellStyle, "date", style => style.DataFormat = 14);
            }
            else if (value is IConvertible && !(value is char)) cell.SetCellValue(Convert.ToDouble(value, CultureInfo.InvariantCulture));
            else cell.SetCellValue(Convert.ToString(value, CultureInfo.CurrentCulture));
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

        // Copies a cell into another sheet's row (used when a workbook is saved in the other format).
        internal static void CopyCell(Workbook book, ICell from, IRow toRow, int toColumn, int rows, int columns, bool formats)
        {
            ICell to = toRow.CreateCell(toColumn);
            if (from.CellType == CellType.Formula) to.SetCellFormula(ShiftFormula(from.CellFormula, rows, columns));
            else
            {
                object value = ReadValue(book, from);
                if (value is double) to.SetCellValue((double)value);
                else if (value is DateTime) to.SetCellValue((DateTime)value);
                else if (value is bool) to.SetCellValue((bool)value);
                else if (value != null) to.SetCellValue(value.ToString());
            }
            if (formats && from.CellStyle.DataFormat != 0)
            {
                IWorkbook target = toRow.Sheet.Workbook;
                ICellStyle style = target.CreateCellStyle();
                style.DataFormat = target.CreateDataFormat().GetFormat(from.CellStyle.GetDataFormatString());
                to.CellStyle = style;
            }
        }

        // One cell as it stood: its value or formula and its style.
        private sealed class Snapshot
        {
            public readonly object Value;
            private readonly Workbook _book;
            private readonly string _formula;
            private readonly ICellStyle _style;
            private readonly int _row, _column;
            private readonly bool _exists;

            public Snapshot(Workbook book, ICell cell, int row, int column = 0)
            {
                _book = book;
                _exists = cell != null;
                _row = row;
                _column = cell == null ? column : cell.ColumnIndex;
                if (cell == null) return;
                Value = ReadValue(book, cell);
                _formula = cell.CellType == CellType.Formula ? cell.CellFormula : null;
                _style = cell.CellStyle;
            }

            public void WriteTo(Worksheet sheet, int row, int column)
            {
                IRow line = sheet.Sheet.GetRow(row);
                if (!_exists)
                {
                    ICell old = line?.GetCell(column);
                    if (old != null) line.RemoveCell(old);
                    return;
                }
                ICell cell = sheet.GetOrCreateCell(row, column);
                if (sheet.Workbook == _book) cell.CellStyle = _style;
                else if (_style.DataFormat != 0)
                {
                    string format = _style.GetDataFormatString();
                    short index = sheet.Workbook.Book.CreateDataFormat().GetFormat(format);
                    cell.CellStyle = sheet.Workbook.DerivedStyle(cell.CellStyle, format, style => style.DataFormat = index);
                }
                if (_formula != null) cell.SetCellFormula(ShiftFormula(_formula, row - _row, column - _column));
                else if (Value is double) cell.SetCellValue((double)Value);
                else if (Value is DateTime) cell.SetCellValue((DateTime)Value);
                else if (Value is bool) cell.SetCellValue((bool)Value);
                else if (Value != null) cell.SetCellValue(Value.ToString());
                else cell.SetBlank();
            }

            public static int Compare(object a, object b, bool descending)
            {
                if (a == null || b == null) return a == null ? (b == null ? 0 : 1) : -1;
                int rank = Rank(a) - Rank(b);
                int result = rank != 0 ? rank
                    : a is string ? string.Compare((string)a, (string)b, StringComparison.CurrentCultureIgnoreCase)
                    : Comparer<double>.Default.Compare(Number(a), Number(b));
                return descending ? -result : result;
            }

            private static int Rank(object value)
            {
                return value is double || value is DateTime ? 0 : value is string ? 1 : 2;
            }

            private static double Number(object value)
            {
                return value is DateTime ? ((DateTime)value).ToOADate() : value is bool ? ((bool)value ? 1 : 0) : (double)value;
            }
        }
    }
}
