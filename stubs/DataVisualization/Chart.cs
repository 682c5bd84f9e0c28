// Stand-in for the chart control (System.Windows.Forms.DataVisualization.Charting), for this
// program: Mono's own chart control throws "not implemented". Only the members the program's
// dashboard calls. The chart binds its DataSource's first table when it paints: each series takes
// its X values from the XValueMember column and its Y values from the YValueMembers column, and
// they are drawn plainly as columns, with the titles above, the values as labels where asked and
// the series names as a legend. No vendor code.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace System.Windows.Forms.DataVisualization.Charting
{
    public class ChartArea { public string Name { get; set; } = ""; }

    public class Legend { public string Name { get; set; } = ""; }

    public class Title
    {
        public Title(string text) { Text = text; }
        public string Text { get; set; }
    }

    public class Series
    {
        public Series() { }
        public Series(string name) { Name = name; }
        public string Name { get; set; } = "";
        /// <summary>
        /// The chart area and legend names are kept but never read: every series is drawn into the
        /// one plot and the one legend row, whereas the real chart places each series in the chart
        /// area and legend it names.
        /// </summary>
        public string ChartArea { get; set; } = "";
        public string Legend { get; set; } = "";
        public Color Color { get; set; } = Color.Empty;
        public bool IsValueShownAsLabel { get; set; }
        public bool IsVisibleInLegend { get; set; } = true;
        public string XValueMember { get; set; } = "";
        public string YValueMembers { get; set; } = "";
    }

    public class ChartAreaCollection : Collection<ChartArea> { }

    public class LegendCollection : Collection<Legend> { }

    public class TitleCollection : Collection<Title>
    {
        public Title Add(string text)
        {
            var t = new Title(text);
            Add(t);
            return t;
        }
    }

    public class SeriesCollection : Collection<Series>
    {
        public Series Add(string name)
        {
            var s = new Series(name);
            Add(s);
            return s;
        }

        public Series this[string name]
        {
            get
            {
                var s = this.FirstOrDefault(x => x.Name == name);
                if (s == null) throw new ArgumentException("A chart element with the name '" + name + "' could not be found in the 'SeriesCollection'.");
                return s;
            }
        }
    }

    public class Chart : Control, ISupportInitialize
    {
        /// <summary>
        /// A series with no colour set takes these in turn by its index, so the sixth series reuses
        /// the first colour; the real chart's default palette, BrightPastel, gives other colours.
        /// </summary>
        static readonly Color[] palette = { Color.SteelBlue, Color.Orange, Color.SeaGreen, Color.Firebrick, Color.MediumPurple };
        object dataSource;

        public Chart()
        {
            SetStyle(ControlStyles.AllPaintingInWmPaint | ControlStyles.OptimizedDoubleBuffer | ControlStyles.ResizeRedraw | ControlStyles.UserPaint, true);
            BackColor = Color.White;
        }

        public ChartAreaCollection ChartAreas { get; } = new ChartAreaCollection();
        public LegendCollection Legends { get; } = new LegendCollection();
        public SeriesCollection Series { get; } = new SeriesCollection();
        public TitleCollection Titles { get; } = new TitleCollection();

        public object DataSource
        {
            get => dataSource;
            set { dataSource = value; Invalidate(); }
        }

        public void BeginInit() { }
        public void EndInit() { }

        DataTable Table()
        {
            switch (dataSource)
            {
                case DataSet ds: return ds.Tables.Count > 0 ? ds.Tables[0] : null;
                case DataTable dt: return dt;
                case DataView dv: return dv.Table;
                default: return null;
            }
        }

        /// <summary>The points of a series: X text and Y value from its member columns.</summary>
        List<KeyValuePair<string, double>> Points(Series s, DataTable t)
        {
            var points = new List<KeyValuePair<string, double>>();
            if (t == null || !t.Columns.Contains(s.YValueMembers)) return points;
            foreach (DataRow r in t.Rows)
            {
                string x = t.Columns.Contains(s.XValueMember) ? Convert.ToString(r[s.XValueMember]) : (points.Count + 1).ToString();
                double.TryParse(Convert.ToString(r[s.YValueMembers]), out double y);
                points.Add(new KeyValuePair<string, double>(x, y));
            }
            return points;
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            Graphics g = e.Graphics;
            g.Clear(BackColor);
            DataTable t = Table();
            float top = 5;
            foreach (Title title in Titles)
            {
                g.DrawString(title.Text, Font, Brushes.Black, 5, top);
                top += Font.Height + 2;
            }
            var series = Series.Select((s, i) => new { s, color = s.Color.IsEmpty ? palette[i % palette.Length] : s.Color, points = Points(s, t) }).ToList();
            float legendX = 5;
            // The legend is drawn as a single row of swatches above the plot, whereas the real
            // chart docks its default legend at the right.
            foreach (var x in series.Where(x => x.s.IsVisibleInLegend))
            {
                using (var b = new SolidBrush(x.color)) g.FillRectangle(b, legendX, top + 3, 10, 10);
                g.DrawString(x.s.Name, Font, Brushes.Black, legendX + 14, top);
                legendX += 24 + g.MeasureString(x.s.Name, Font).Width;
            }
            top += Font.Height + 6;
            var plot = new RectangleF(40, top, Width - 50, Height - top - Font.Height - 10);
            if (plot.Width <= 0 || plot.Height <= 0) return;
            g.DrawLine(Pens.Black, plot.Left, plot.Top, plot.Left, plot.Bottom);
            g.DrawLine(Pens.Black, plot.Left, plot.Bottom, plot.Right, plot.Bottom);
            var labels = series.SelectMany(x => x.points.Select(p => p.Key)).Distinct().ToList();
            double max = Math.Max(1, series.SelectMany(x => x.points).Select(p => p.Value).DefaultIfEmpty(0).Max());
            if (labels.Count == 0 || series.Count == 0) return;
            float slot = plot.Width / labels.Count, bar = slot * 0.8f / series.Count;
            for (int i = 0; i < series.Count; i++)
            {
                using (var b = new SolidBrush(series[i].color))
                    foreach (var p in series[i].points)
                    {
                        int k = labels.IndexOf(p.Key);
                        float h = (float)(p.Value / max * (plot.Height - Font.Height));
                        float x = plot.Left + k * slot + slot * 0.1f + i * bar;
                        g.FillRectangle(b, x, plot.Bottom - h, Math.Max(1, bar - 1), h);
                        if (series[i].s.IsValueShownAsLabel) g.DrawString(p.Value.ToString(), Font, Brushes.Black, x, plot.Bottom - h - Font.Height);
                    }
            }
            for (int k = 0; k < labels.Count; k++)
                g.DrawString(labels[k], Font, Brushes.Black, plot.Left + k * slot, plot.Bottom + 2);
        }
    }
}
