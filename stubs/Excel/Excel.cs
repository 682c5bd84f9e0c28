// Stand-in for the Excel interop library (Microsoft.Office.Interop.Excel), for this program: Excel
// is a host program this machine does not have. The stand-in keeps the cells the program writes and
// saves each workbook as plain CSV text: at the path given to SaveAs, or, for a workbook still
// unsaved when the program makes Excel visible, as <workbook name>.csv in the current directory.
// Opening a file only registers it as an open workbook; nothing is shown.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Text;

namespace Microsoft.Office.Interop.Excel
{
    public enum XlSaveAsAccessMode { xlNoChange = 1 }

    public class Application
    {
        private bool visible;

        public Application()
        {
            Workbooks = new Workbooks();
        }

        public Workbooks Workbooks { get; }

        /// <summary>The cells of the active sheet (the sheet of the workbook added or opened last).</summary>
        public Range Cells => ActiveWorksheet.Cells;

        /// <summary>Making Excel visible saves every workbook that has no file yet next to the program.</summary>
        public bool Visible
        {
            get => visible;
            set
            {
                visible = value;
                if (!value) return;
                foreach (Workbook book in Workbooks.books.Where(b => b.FullName == null).ToList())
                    book.SaveAs(Path.Combine(Directory.GetCurrentDirectory(), book.Name + ".csv"));
            }
        }

        /// <summary>Kept only: the stand-in never asks anything.</summary>
        public bool DisplayAlerts { get; set; } = true;

        /// <summary>Relative file names are saved against the current directory, as SaveAs does here.</summary>
        public string DefaultFilePath => Directory.GetCurrentDirectory();

        /// <summary>Ends this Excel: its open workbooks are closed without being saved.</summary>
        public void Quit()
        {
            Workbooks.books.Clear();
        }

        internal Worksheet ActiveWorksheet
        {
            get
            {
                if (Workbooks.books.Count == 0) throw new InvalidOperationException("No workbook is open.");
                return Workbooks.books[Workbooks.books.Count - 1].Sheet;
            }
        }
    }

    public class ApplicationClass : Application
    {
    }

    public class Workbooks
    {
        internal readonly List<Workbook> books = new List<Workbook>();
        private int added;

        internal Workbooks()
        {
        }

        /// <summary>Adds a new empty workbook (Book1, Book2, ...) and makes it active.</summary>
        public Workbook Add(object Template = null)
        {
            var book = new Workbook("Book" + (++added));
            books.Add(book);
            return book;
        }

        /// <summary>Registers the file as an open, already saved workbook and makes it active.</summary>
        public Workbook Open(string Filename, object UpdateLinks = null, object ReadOnly = null, object Format = null,
            object Password = null, object WriteResPassword = null, object IgnoreReadOnlyRecommended = null,
            object Origin = null, object Delimiter = null, object Editable = null, object Notify = null,
            object Converter = null, object AddToMru = null, object Local = null, object CorruptLoad = null)
        {
            if (!File.Exists(Filename)) throw new FileNotFoundException("The workbook file was not found.", Filename);
            var book = new Workbook(Path.GetFileName(Filename)) { FullName = Path.GetFullPath(Filename) };
            books.Add(book);
            return book;
        }
    }

    public class Workbook
    {
        internal Workbook(string name)
        {
            Name = name;
            Sheet = new Worksheet();
        }

        public string Name { get; private set; }

        /// <summary>The file the workbook was saved to or opened from; null while it has none.</summary>
        public string FullName { get; internal set; }

        internal Worksheet Sheet { get; }

        public object ActiveSheet => Sheet;

        /// <summary>Writes the active sheet's cells to <paramref name="Filename"/> as CSV text.</summary>
        public void SaveAs(object Filename, object FileFormat = null, object Password = null, object WriteResPassword = null,
            object ReadOnlyRecommended = null, object CreateBackup = null, XlSaveAsAccessMode AccessMode = XlSaveAsAccessMode.xlNoChange,
            object ConflictResolution = null, object AddToMru = null, object TextCodepage = null,
            object TextVisualLayout = null, object Local = null)
        {
            string path = Convert.ToString(Filename, CultureInfo.InvariantCulture);
            File.WriteAllText(path, Sheet.ToCsv(), Encoding.UTF8);
            FullName = Path.GetFullPath(path);
            Name = Path.GetFileName(path);
        }
    }

    public class Worksheet
    {
        internal readonly Dictionary<(int Row, int Column), object> Values = new Dictionary<(int, int), object>();
        internal readonly Dictionary<int, string> ColumnFormats = new Dictionary<int, string>();

        internal const int MaxColumns = 16384;

        public Range Cells => new Range(this, 1, MaxColumns);

        public Range Columns => new Range(this, 1, MaxColumns);

        /// <summary>A range of whole columns given by letters, as "B:B" or "C:E".</summary>
        public Range Range(object Cell1, object Cell2 = null)
        {
            string[] ends = Convert.ToString(Cell1, CultureInfo.InvariantCulture).Split(':');
            if (ends.Length != 2 || !ends.All(e => e.Length > 0 && e.All(char.IsLetter)))
                throw new ArgumentException("Only whole-column ranges such as \"B:B\" are supported.", nameof(Cell1));
            return new Range(this, ColumnNumber(ends[0]), ColumnNumber(ends[1]));
        }

        internal static int ColumnNumber(string letters) =>
            letters.ToUpperInvariant().Aggregate(0, (n, c) => n * 26 + (c - 'A' + 1));

        internal string ToCsv()
        {
            var text = new StringBuilder();
            int rows = Values.Count == 0 ? 0 : Values.Keys.Max(k => k.Row);
            int columns = Values.Count == 0 ? 0 : Values.Keys.Max(k => k.Column);
            for (int r = 1; r <= rows; r++)
            {
                for (int c = 1; c <= columns; c++)
                {
                    if (c > 1) text.Append(',');
                    Values.TryGetValue((r, c), out object value);
                    text.Append(CsvField(Format(value, c)));
                }
                text.Append("\r\n");
            }
            return text.ToString();
        }

        private string Format(object value, int column)
        {
            if (value == null || value is DBNull) return "";
            // A date, or text that reads as one (as Excel takes it in), is saved in its column's format.
            if (ColumnFormats.TryGetValue(column, out string format) &&
                (value is DateTime date || DateTime.TryParse(value as string, CultureInfo.CurrentCulture, DateTimeStyles.None, out date)))
                return date.ToString(format.Replace('D', 'd').Replace('Y', 'y').Replace('m', 'M'), CultureInfo.InvariantCulture);
            return Convert.ToString(value, CultureInfo.CurrentCulture);
        }

        private static string CsvField(string s) =>
            s.IndexOfAny(new[] { ',', '"', '\r', '\n' }) >= 0 ? "\"" + s.Replace("\"", "\"\"") + "\"" : s;
    }

    /// <summary>Whole columns of a sheet, from the first to the last.</summary>
    public class Range
    {
        private readonly Worksheet sheet;
        private readonly int firstColumn, lastColumn;

        internal Range(Worksheet sheet, int firstColumn, int lastColumn)
        {
            this.sheet = sheet;
            this.firstColumn = firstColumn;
            this.lastColumn = lastColumn;
        }

        /// <summary>The value of the cell at a 1-based row and column of the sheet.</summary>
        public object this[object RowIndex, object ColumnIndex]
        {
            get
            {
                sheet.Values.TryGetValue((Convert.ToInt32(RowIndex), Convert.ToInt32(ColumnIndex)), out object value);
                return value;
            }
            set
            {
                int r = Convert.ToInt32(RowIndex), c = Convert.ToInt32(ColumnIndex);
                if (r < 1 || c < 1) throw new ArgumentOutOfRangeException(nameof(RowIndex), "Rows and columns start at 1.");
                sheet.Values[(r, c)] = value;
            }
        }

        /// <summary>The number format of the columns; date values in them are saved in it.</summary>
        public object NumberFormat
        {
            get => sheet.ColumnFormats.TryGetValue(firstColumn, out string f) ? f : "General";
            set
            {
                for (int c = firstColumn; c <= lastColumn && c <= Worksheet.MaxColumns; c++)
                    sheet.ColumnFormats[c] = Convert.ToString(value, CultureInfo.InvariantCulture);
            }
        }

        /// <summary>Column widths are not kept in CSV text, so there is nothing to fit.</summary>
        public object AutoFit() => true;
    }
}
