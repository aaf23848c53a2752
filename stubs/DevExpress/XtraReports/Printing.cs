// Stands in for DevExpress XtraPrinting (DevExpress.XtraPrinting, DevExpress.XtraPrintingLinks): print preview of controls and reports, printing through a PrintDocument.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Printing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraVerticalGrid;
using DevExpress.XtraVerticalGrid.Rows;

namespace DevExpress.XtraPrinting
{
    /// <summary>
    /// Empty in this stub: it holds no document or export settings, unlike the DevExpress
    /// PrintingSystem, which builds and exports documents.
    /// </summary>
    public class PrintingSystem : Component { }

    public static class PrintHelper
    {
        public static bool IsPrintingAvailable => true;

        /// <summary>Previews the vertical grid (on an open form) that holds the row.</summary>
        public static void ShowPreview(BaseRow row) =>
            ShowPreview(Application.OpenForms.Cast<Form>().SelectMany(AllControls).OfType<VGridControl>().FirstOrDefault(g => g.Rows.Contains(row))
                ?? throw new ArgumentException("The row is not on an open form."));

        static IEnumerable<Control> AllControls(Control c) => new[] { c }.Concat(c.Controls.Cast<Control>().SelectMany(AllControls));

        /// <summary>Previews the control as it looks on screen, scaled to the page width and cut into pages.</summary>
        public static void ShowPreview(Control control)
        {
            // The control is previewed as a screen image cut into page-high slices; DevExpress
            // prints a control through its own printable layout, not a snapshot.
            var bmp = PagePreview.Snapshot(control);
            int m = PagePreview.PageMargin, w = PagePreview.PageWidth - 2 * m;
            float s = Math.Min(1f, w / (float)bmp.Width);
            int slice = (int)((PagePreview.PageHeight - 2 * m) / s);
            var pages = new List<Action<Graphics>>();
            for (int y = 0; y < bmp.Height; y += slice)
            {
                int top = y, h = Math.Min(slice, bmp.Height - y);
                pages.Add(g => g.DrawImage(bmp, new Rectangle(m, m, (int)(bmp.Width * s), (int)(h * s)), new Rectangle(0, top, bmp.Width, h), GraphicsUnit.Pixel));
            }
            PagePreview.ShowDialog(pages, control.Name);
            bmp.Dispose();
        }
    }

    /// <summary>Pages drawn in hundredths of an inch on Letter paper, shown one under another; Print sends them through a PrintDocument.</summary>
    internal class PagePreview : Panel
    {
        internal const int PageWidth = 850, PageHeight = 1100, PageMargin = 100;
        readonly List<Action<Graphics>> pages;
        readonly FlowLayoutPanel view = new FlowLayoutPanel { Dock = DockStyle.Fill, AutoScroll = true, FlowDirection = FlowDirection.TopDown, WrapContents = false, BackColor = Color.Gray };
        float zoom = 0.75f;

        public PagePreview(List<Action<Graphics>> pages)
        {
            this.pages = pages;
            var bar = new ToolStrip();
            bar.Items.Add("Print...", null, (s, e) => Print());
            bar.Items.Add("Zoom In", null, (s, e) => Zoom(zoom * 1.25f));
            bar.Items.Add("Zoom Out", null, (s, e) => Zoom(zoom / 1.25f));
            bar.Items.Add(new ToolStripLabel(pages.Count + " page(s)"));
            Controls.Add(view);
            Controls.Add(bar);
            foreach (var p in pages)
            {
                var bmp = new Bitmap(PageWidth, PageHeight);
                bmp.SetResolution(100, 100);
                using (var g = Graphics.FromImage(bmp)) { g.Clear(Color.White); p(g); }
                view.Controls.Add(new PictureBox { Image = bmp, SizeMode = PictureBoxSizeMode.Zoom, BorderStyle = BorderStyle.FixedSingle, Margin = new Padding(10) });
            }
            Zoom(zoom);
        }

        /// <summary>The control as it looks on screen, its visible children drawn over it.</summary>
        internal static Bitmap Snapshot(Control c)
        {
            var bmp = new Bitmap(Math.Max(1, c.Width), Math.Max(1, c.Height));
            c.DrawToBitmap(bmp, new Rectangle(Point.Empty, bmp.Size));
            using (var g = Graphics.FromImage(bmp))
                foreach (Control child in c.Controls.Cast<Control>().Reverse().Where(k => k.Visible && k.Width > 0 && k.Height > 0))
                    using (var k = Snapshot(child)) g.DrawImage(k, child.Left, child.Top);
            return bmp;
        }

        void Zoom(float z)
        {
            zoom = z;
            foreach (Control c in view.Controls) c.Size = new Size((int)(PageWidth * z), (int)(PageHeight * z));
        }

        void Print()
        {
            int i = 0;
            var doc = new PrintDocument();
            doc.PrintPage += (s, e) => { pages[i](e.Graphics); e.HasMorePages = ++i < pages.Count; };
            try
            {
                using (var dlg = new PrintDialog { Document = doc, UseEXDialog = true })
                    if (dlg.ShowDialog(this) == DialogResult.OK) doc.Print();
            }
            catch (InvalidPrinterException ex) { MessageBox.Show(this, ex.Message, "Print"); }
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing) foreach (PictureBox p in view.Controls) p.Image.Dispose();
            base.Dispose(disposing);
        }

        internal static void ShowDialog(List<Action<Graphics>> pages, string text)
        {
            using (var f = new Form { Text = text, Size = new Size(800, 700), StartPosition = FormStartPosition.CenterScreen })
            {
                f.Controls.Add(new PagePreview(pages) { Dock = DockStyle.Fill });
                f.ShowDialog();
            }
        }
    }
}

namespace DevExpress.XtraPrintingLinks
{
    public class DataGridLink : Component { }
}
