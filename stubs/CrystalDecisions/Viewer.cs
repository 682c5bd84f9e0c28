// Plain stand-in for Crystal Reports (CrystalDecisions.Windows.Forms.CrystalReportViewer) for this
// program: instead of the rendered layout it shows the rows its report holds in a grid, one table
// at a time, with Print and Export buttons. See Engine.cs for what the stand-in does.
using System;
using System.Data;
using System.Drawing.Printing;
using System.Linq;
using System.Windows.Forms;
using CrystalDecisions.CrystalReports.Engine;
using CrystalDecisions.ReportSource;
using CrystalDecisions.Shared;

namespace CrystalDecisions.Windows.Forms
{
    public class CrystalReportViewer : UserControl
    {
        private readonly ToolStripButton printButton = new ToolStripButton("Print");
        private readonly ToolStripButton exportButton = new ToolStripButton("Export");
        private readonly ToolStripComboBox tableBox = new ToolStripComboBox { DropDownStyle = ComboBoxStyle.DropDownList, Width = 220 };
        private readonly ToolStripLabel titleLabel = new ToolStripLabel();
        private readonly DataGridView grid = new DataGridView
        {
            Dock = DockStyle.Fill, ReadOnly = true, AllowUserToAddRows = false, AllowUserToDeleteRows = false
        };
        private object reportSource;
        private ReportDocument report;

        public CrystalReportViewer()
        {
            var bar = new ToolStrip { GripStyle = ToolStripGripStyle.Hidden };
            bar.Items.AddRange(new ToolStripItem[] { printButton, exportButton, new ToolStripSeparator(), tableBox, titleLabel });
            Controls.Add(grid);
            Controls.Add(bar);
            grid.DataError += (s, e) => e.ThrowException = false;
            tableBox.SelectedIndexChanged += (s, e) =>
            {
                grid.DataSource = Shown((tableBox.SelectedItem as TableItem)?.Table);
                grid.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells);
            };
            printButton.Click += (s, e) => PrintReport();
            exportButton.Click += (s, e) => ExportReport();
            ShowReport();
        }

        // Layout settings of the real viewer that the designers set; this grid has no such parts.
        public int ActiveViewIndex { get; set; }
        public bool DisplayGroupTree { get; set; }
        public bool DisplayStatusBar { get; set; }
        public bool ShowGroupTreeButton { get; set; }
        public bool ShowCloseButton { get; set; }
        public string SelectionFormula { get; set; } = "";
        public string ViewTimeSelectionFormula { get; set; } = "";

        /// <summary>A ReportDocument, or an ICachedReport that makes one; the viewer shows its rows.</summary>
        public object ReportSource
        {
            get => reportSource;
            set
            {
                reportSource = value;
                report = value as ReportDocument ?? (value as ICachedReport)?.CreateReport();
                ShowReport();
            }
        }

        /// <summary>Shows the report's rows as they are now.</summary>
        public void RefreshReport() => ShowReport();

        private void ShowReport()
        {
            tableBox.Items.Clear();
            grid.DataSource = null;
            titleLabel.Text = report?.Title ?? "";
            printButton.Enabled = exportButton.Enabled = report != null;
            if (report == null) return;
            foreach (DataTable t in report.Tables()) tableBox.Items.Add(new TableItem(t));
            if (tableBox.Items.Count > 0) tableBox.SelectedIndex = 0;
            else titleLabel.Text += " (no rows)";
        }

        private void PrintReport()
        {
            try
            {
                using PrintDocument doc = report.CreatePrintDocument(0, 0);
                using var dialog = new PrintDialog { Document = doc, UseEXDialog = true };
                if (dialog.ShowDialog(this) == DialogResult.OK) doc.Print();
            }
            catch (Exception ex)
            {
                MessageBox.Show(this, ex.Message, "Print");
            }
            // Mono's print status window stays hidden with the keyboard focus; the viewer takes it back.
            grid.Focus();
        }

        private void ExportReport()
        {
            using var dialog = new SaveFileDialog { FileName = report.Title, Filter = "CSV file (*.csv)|*.csv|Text file (*.txt)|*.txt" };
            if (dialog.ShowDialog(this) != DialogResult.OK) return;
            try
            {
                report.ExportToDisk(dialog.FilterIndex == 2 ? ExportFormatType.Text : ExportFormatType.CharacterSeparatedValues, dialog.FileName);
            }
            catch (Exception ex)
            {
                MessageBox.Show(this, ex.Message, "Export");
            }
        }

        /// <summary>The table as the grid shows it: a picture's bytes as their count.</summary>
        private static DataTable Shown(DataTable table)
        {
            if (table == null || !table.Columns.Cast<DataColumn>().Any(c => c.DataType == typeof(byte[]))) return table;
            var shown = new DataTable(table.TableName);
            foreach (DataColumn c in table.Columns)
                shown.Columns.Add(c.ColumnName, c.DataType == typeof(byte[]) ? typeof(string) : c.DataType);
            foreach (DataRow r in table.Rows)
                shown.Rows.Add(r.ItemArray.Select(v => v is byte[] b ? "(" + b.Length + " bytes)" : v).ToArray());
            return shown;
        }

        private sealed class TableItem
        {
            public TableItem(DataTable table) { Table = table; }

            public DataTable Table { get; }

            public override string ToString() => Table.TableName + " (" + Table.Rows.Count + ")";
        }
    }
}
