// Plain stand-in for Crystal Reports (CrystalDecisions.CrystalReports.Engine) for this program.
// The real engine and its .rpt layouts can't be had here, so nothing is rendered: a report keeps
// the rows the program hands it (SetDataSource, also on its subreports) and its print margins.
// The viewer (Viewer.cs) shows those rows in a grid, PrintToPrinter prints them as lines of text
// through an ordinary PrintDocument, and ExportToDisk/ExportToStream write them as plain CSV text,
// whatever format is asked for. Only the members the program calls are here.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Drawing.Printing;
using System.IO;
using System.Linq;
using System.Text;
using CrystalDecisions.Shared;

namespace CrystalDecisions.CrystalReports.Engine
{
    /// <summary>A report: the data it was given, its subreports and its print options.</summary>
    public class ReportDocument : Component
    {
        private DataSet data = new DataSet();
        private string name;
        private ReportDefinition definition;
        private SubreportsCollection subreports;

        public ReportDocument() { }

        internal ReportDocument(string subreportName) { name = subreportName; }

        public PrintOptions PrintOptions { get; } = new PrintOptions();

        public ReportDefinition ReportDefinition => definition ??= new ReportDefinition();

        public SubreportsCollection Subreports => subreports ??= new SubreportsCollection();

        /// <summary>Keeps a copy of the rows (DataSet, DataTable or a list of objects), as they are now.</summary>
        public void SetDataSource(object dataSource)
        {
            switch (dataSource)
            {
                case DataSet ds:
                    data = ds.Copy();
                    break;
                case DataTable dt:
                    data = new DataSet();
                    data.Tables.Add(dt.Copy());
                    break;
                case IEnumerable items:
                    data = new DataSet();
                    data.Tables.Add(TableOf(items));
                    break;
                default:
                    throw new ArgumentException("Unsupported data source", nameof(dataSource));
            }
        }

        /// <summary>Closes the report: it lets go of the rows it was given.</summary>
        public void Close() { data = new DataSet(); }

        /// <summary>Prints the report's rows as text on the default printer; page 0 to 0 means every page.</summary>
        public void PrintToPrinter(int nCopies, bool collated, int startPageN, int endPageN)
        {
            using PrintDocument doc = CreatePrintDocument(startPageN, endPageN);
            doc.PrinterSettings.Copies = (short)Math.Max(1, nCopies);
            doc.PrinterSettings.Collate = collated;
            doc.Print();
        }

        /// <summary>Writes the report's rows to fileName as comma-separated text, whatever the format.</summary>
        public void ExportToDisk(ExportFormatType formatType, string fileName)
        {
            File.WriteAllLines(fileName, TextLines(), Encoding.UTF8);
        }

        /// <summary>The report's rows as comma-separated text, whatever the format.</summary>
        public Stream ExportToStream(ExportFormatType formatType)
        {
            return new MemoryStream(Encoding.UTF8.GetBytes(string.Join(Environment.NewLine, TextLines()) + Environment.NewLine));
        }

        /// <summary>The report's name: its layout name for a typed report, else its subreport name.</summary>
        internal string Title =>
            this is ReportClass rc && !string.IsNullOrEmpty(rc.ResourceName)
                ? Path.GetFileNameWithoutExtension(rc.ResourceName)
                : name ?? GetType().Name;

        /// <summary>The tables that hold rows: the report's own, then its subreports' not already listed.</summary>
        internal List<DataTable> Tables()
        {
            var tables = data.Tables.Cast<DataTable>().Where(t => t.Rows.Count > 0).ToList();
            if (subreports != null)
                foreach (ReportDocument sub in subreports)
                    foreach (DataTable t in sub.Tables())
                        if (!tables.Any(x => x.TableName == t.TableName))
                            tables.Add(t);
            return tables;
        }

        internal List<string> TextLines()
        {
            var lines = new List<string> { Title };
            foreach (DataTable t in Tables())
            {
                lines.Add("");
                lines.Add("[" + t.TableName + "]");
                lines.Add(string.Join(",", t.Columns.Cast<DataColumn>().Select(c => Field(c.ColumnName))));
                foreach (DataRow r in t.Rows)
                    lines.Add(string.Join(",", r.ItemArray.Select(v => Field(v))));
            }
            return lines;
        }

        internal PrintDocument CreatePrintDocument(int startPageN, int endPageN)
        {
            var doc = new PrintDocument { DocumentName = Title };
            PageMargins pm = PrintOptions.PageMargins;
            // PageMargins are in twips (1440 an inch), Margins in hundredths of an inch.
            doc.DefaultPageSettings.Margins = new Margins(pm.leftMargin * 100 / 1440, pm.rightMargin * 100 / 1440,
                pm.topMargin * 100 / 1440, pm.bottomMargin * 100 / 1440);
            List<string> lines = null;
            int page = 0, line = 0;
            var font = new Font(FontFamily.GenericMonospace, 9f);
            doc.BeginPrint += (s, e) => { lines = TextLines(); page = 0; line = 0; };
            doc.PrintPage += (s, e) =>
            {
                float height = font.GetHeight(e.Graphics);
                int perPage = Math.Max(1, (int)(e.MarginBounds.Height / height));
                if (page == 0 && startPageN > 1)
                {
                    page = startPageN - 1;
                    line = Math.Min(lines.Count, page * perPage);
                }
                page++;
                float y = e.MarginBounds.Top;
                for (int i = 0; i < perPage && line < lines.Count; i++, line++, y += height)
                    e.Graphics.DrawString(lines[line], font, Brushes.Black, e.MarginBounds.Left, y);
                e.HasMorePages = line < lines.Count && (endPageN <= 0 || page < endPageN);
            };
            doc.Disposed += (s, e) => font.Dispose();
            return doc;
        }

        private static string Field(object value)
        {
            string text = value is byte[] bytes ? "(" + bytes.Length + " bytes)" : Convert.ToString(value);
            return text.IndexOfAny(new[] { ',', '"', '\r', '\n' }) >= 0 ? "\"" + text.Replace("\"", "\"\"") + "\"" : text;
        }

        private static DataTable TableOf(IEnumerable items)
        {
            var table = new DataTable("Table");
            foreach (object item in items)
            {
                if (item == null) continue;
                var props = item.GetType().GetProperties().Where(p => p.GetIndexParameters().Length == 0).ToArray();
                bool plain = item is string || item.GetType().IsPrimitive || props.Length == 0;
                if (table.Columns.Count == 0)
                    foreach (string col in plain ? new[] { "Value" } : props.Select(p => p.Name).ToArray())
                        table.Columns.Add(col, typeof(object));
                table.Rows.Add(plain ? new[] { item } : props.Select(p => p.GetValue(item, null)).ToArray());
            }
            return table;
        }
    }

    /// <summary>Base of the typed report classes generated from .rpt files; the names say which layout.</summary>
    public class ReportClass : ReportDocument
    {
        public virtual string ResourceName { get; set; }
        public virtual string FullResourceName { get; set; }
        public virtual bool NewGenerator { get; set; }
    }

    /// <summary>The layout's sections; without the .rpt, a section exists once it is asked for.</summary>
    public class ReportDefinition
    {
        public SectionCollection Sections { get; } = new SectionCollection();
    }

    public class SectionCollection
    {
        private readonly List<Section> sections = new List<Section>();

        public Section this[int index]
        {
            get
            {
                while (sections.Count <= index) sections.Add(new Section("Section" + (sections.Count + 1)));
                return sections[index];
            }
        }
    }

    public class Section
    {
        internal Section(string name) { Name = name; }

        public string Name { get; }
    }

    /// <summary>The subreports, by name or position; one is made the first time it is asked for.</summary>
    public class SubreportsCollection : IEnumerable
    {
        private readonly List<ReportDocument> items = new List<ReportDocument>();

        public ReportDocument this[string subreportName]
        {
            get
            {
                ReportDocument sub = items.FirstOrDefault(r => string.Equals(r.Title, subreportName, StringComparison.OrdinalIgnoreCase));
                if (sub == null) items.Add(sub = new ReportDocument(subreportName));
                return sub;
            }
        }

        public ReportDocument this[int index]
        {
            get
            {
                while (items.Count <= index) items.Add(new ReportDocument("Subreport" + (items.Count + 1)));
                return items[index];
            }
        }

        public IEnumerator GetEnumerator() => items.GetEnumerator();
    }

    /// <summary>The report's print settings: its page margins.</summary>
    public class PrintOptions
    {
        // A quarter inch on each side until the program applies its own.
        public PageMargins PageMargins { get; private set; } = new PageMargins(360, 360, 360, 360);

        public void ApplyPageMargins(PageMargins margins) { PageMargins = margins; }
    }
}
