// Stands in for DevExpress XtraReports (DevExpress.XtraReports.UI, DevExpress.XtraReports.UserDesigner): bands laid out page by page from the bound data, shown in a print preview.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraPrinting;

namespace DevExpress.XtraReports.UI
{
    public class XRCollection<T> : Collection<T> where T : XRControl
    {
        public void AddRange(T[] items) { foreach (var i in items) Add(i); }
        public T this[string name] => this.FirstOrDefault(i => i.Name == name);
    }

    public class XRBindingCollection : Collection<XRBinding> { }

    /// <summary>Sizes and positions are in hundredths of an inch, relative to the band (or row) that holds the control.</summary>
    public class XRControl : Component, ISupportInitialize
    {
        internal static readonly Font TextFont = new Font(FontFamily.GenericSansSerif, 9.75f);
        Rectangle bounds = new Rectangle(0, 0, 100, 25);
        public string Name { get; set; }
        public virtual string Text { get; set; }
        public XRBindingCollection DataBindings { get; } = new XRBindingCollection();
        public Point Location { get => bounds.Location; set => bounds.Location = value; }
        public Size Size { get => bounds.Size; set => bounds.Size = value; }
        public int Left { get => bounds.X; set => bounds.X = value; }
        public int Top { get => bounds.Y; set => bounds.Y = value; }
        public int Width { get => bounds.Width; set => bounds.Width = value; }
        public int Height { get => bounds.Height; set => bounds.Height = value; }
        public void BeginInit() { }
        public void EndInit() { }

        /// <summary>Draws the control in the band placed at (x, y); rows are the current data rows, outermost first.</summary>
        internal virtual void Draw(Graphics g, int x, int y, DataRow[] rows) => DrawText(g, new Rectangle(x + Left, y + Top, Width, Height), rows);

        internal void DrawText(Graphics g, Rectangle r, DataRow[] rows)
        {
            var b = DataBindings.FirstOrDefault(d => d.PropertyName == "Text");
            g.DrawString(b != null ? b.Value(rows) : Text, TextFont, Brushes.Black, r);
        }
    }

    public class XRLabel : XRControl { }

    public class XRTableCell : XRControl { }

    public class XRTableRow : XRControl
    {
        public XRCollection<XRTableCell> Cells { get; } = new XRCollection<XRTableCell>();
    }

    public class XRTable : XRControl
    {
        public XRCollection<XRTableRow> Rows { get; } = new XRCollection<XRTableRow>();

        internal override void Draw(Graphics g, int x, int y, DataRow[] rows)
        {
            int h = Rows.Count == 0 ? 0 : Height / Rows.Count, top = y + Top;
            foreach (var row in Rows)
            {
                int left = x + Left;
                foreach (var c in row.Cells)
                {
                    var r = new Rectangle(left, top, c.Width, h);
                    g.DrawRectangle(Pens.Gray, r);
                    c.DrawText(g, r, rows);
                    left += c.Width;
                }
                top += h;
            }
        }
    }

    public class WinControlContainer : XRControl
    {
        public Control WinControl { get; set; }

        internal override void Draw(Graphics g, int x, int y, DataRow[] rows)
        {
            if (WinControl == null || WinControl.Width <= 0 || WinControl.Height <= 0) return;
            using (var bmp = PagePreview.Snapshot(WinControl))
            {
                float s = Math.Min(Width / (float)bmp.Width, Height / (float)bmp.Height);
                g.DrawImage(bmp, new RectangleF(x + Left, y + Top, bmp.Width * s, bmp.Height * s));
            }
        }
    }

    /// <summary>Binds a property of a control to a column: dataMember is "Column" of the given table or "Table.Column" of its data set.</summary>
    public class XRBinding
    {
        readonly object source;
        readonly string member;
        public XRBinding(string propertyName, object dataSource, string dataMember) { PropertyName = propertyName; source = dataSource; member = dataMember ?? ""; }
        public string PropertyName { get; }

        internal string Value(DataRow[] rows)
        {
            var t = source as DataTable;
            string col = member;
            int dot = col.LastIndexOf('.');
            if (dot >= 0)
            {
                var set = source as DataSet ?? t?.DataSet;
                t = set?.Tables[col.Substring(0, dot)] ?? t;
                col = col.Substring(dot + 1);
            }
            t = t ?? rows.LastOrDefault(r => r != null)?.Table;
            var row = XtraReportBase.Current(t, rows);
            return row == null || !t.Columns.Contains(col) ? "" : Convert.ToString(row[col]);
        }
    }

    public class Band : XRControl
    {
        public XRCollection<XRControl> Controls { get; } = new XRCollection<XRControl>();
        /// <summary>The height the band takes on the page: its own, or more where its controls reach further down.</summary>
        internal int Extent => Math.Max(Height, Controls.Select(c => c.Top + c.Height).DefaultIfEmpty(0).Max());

        internal override void Draw(Graphics g, int x, int y, DataRow[] rows)
        {
            foreach (var c in Controls) c.Draw(g, x, y, rows);
        }
    }

    public class DetailBand : Band { }
    public class PageHeaderBand : Band { }
    public class PageFooterBand : Band { }

    /// <summary>A report or nested report: prints its detail bands and nested reports once per row of its data.</summary>
    public class XtraReportBase : Band
    {
        public XRCollection<Band> Bands { get; } = new XRCollection<Band>();
        public object DataSource { get; set; }
        public string DataMember { get; set; }

        static IEnumerable<DataRow> Live(DataTable t) => t.Rows.Cast<DataRow>().Where(r => r.RowState != DataRowState.Deleted);

        /// <summary>The row of table t to show: the current row of t, else the first row related to the current rows, else t's first row.</summary>
        internal static DataRow Current(DataTable t, DataRow[] rows)
        {
            if (t == null) return null;
            var row = rows.LastOrDefault(r => r?.Table == t);
            if (row != null) return row;
            foreach (var r in rows.Reverse().Where(r => r != null))
            {
                var rel = r.Table.ChildRelations.Cast<DataRelation>().FirstOrDefault(d => d.ChildTable == t);
                if (rel != null) return r.GetChildRows(rel).FirstOrDefault();
            }
            return Live(t).FirstOrDefault();
        }

        /// <summary>DataMember names a relation of a current row (its child rows), a table of the data set, or is ignored for the source table.</summary>
        IEnumerable<DataRow> DataRows(DataRow[] rows)
        {
            if (!string.IsNullOrEmpty(DataMember))
                foreach (var r in rows.Reverse().Where(r => r != null))
                {
                    var rel = r.Table.ChildRelations[DataMember];
                    if (rel != null) return r.GetChildRows(rel);
                }
            var t = DataSource as DataTable;
            if (DataSource is DataSet set && set.Tables.Contains(DataMember)) t = set.Tables[DataMember];
            return t == null ? new DataRow[] { null } : Live(t);
        }

        internal void Walk(DataRow[] rows, List<(Band, DataRow[])> output)
        {
            foreach (var row in DataRows(rows).ToList())
            {
                var current = rows.Concat(new[] { row }).ToArray();
                foreach (var b in Bands)
                    if (b is XtraReportBase sub) sub.Walk(current, output);
                    else if (b is DetailBand) output.Add((b, current));
            }
        }
    }

    public class DetailReportBand : XtraReportBase { }

    public class XtraReport : XtraReportBase
    {
        /// <summary>Lays the bands out on Letter pages: page header at the top, page footer at the bottom, detail bands between.</summary>
        internal List<Action<Graphics>> CreatePages()
        {
            int m = PagePreview.PageMargin;
            var items = new List<(Band, DataRow[])>();
            Walk(new DataRow[0], items);
            Band head = Bands.OfType<PageHeaderBand>().FirstOrDefault(), foot = Bands.OfType<PageFooterBand>().FirstOrDefault();
            int top = m + (head?.Extent ?? 0), bottom = PagePreview.PageHeight - m - (foot?.Extent ?? 0), y = top;
            var pages = new List<List<(Band b, DataRow[] rows, int y)>> { new List<(Band, DataRow[], int)>() };
            foreach (var (b, rows) in items)
            {
                if (y + b.Extent > bottom && y > top) { pages.Add(new List<(Band, DataRow[], int)>()); y = top; }
                pages.Last().Add((b, rows, y));
                y += b.Extent;
            }
            return pages.Select(p => (Action<Graphics>)(g =>
            {
                head?.Draw(g, m, m, new DataRow[0]);
                foreach (var i in p) i.b.Draw(g, m, i.y, i.rows);
                foot?.Draw(g, m, bottom, new DataRow[0]);
            })).ToList();
        }

        public void ShowPreviewDialog() => PagePreview.ShowDialog(CreatePages(), Name ?? "Preview");
    }
}

namespace DevExpress.XtraReports.UserDesigner
{
    /// <summary>Shows the report it is given as its pages in a print preview.</summary>
    public class XRDesignFormEx : Form
    {
        public XRDesignFormEx() { Text = "Report"; Size = new Size(800, 700); }

        public void OpenReport(UI.XtraReport report)
        {
            Controls.Clear();
            Controls.Add(new PagePreview(report.CreatePages()) { Dock = DockStyle.Fill });
        }
    }
}
