// Stand-in for DevExpress XtraTab: a tab control with clickable page headers, written from the program's calls.
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;

namespace DevExpress.XtraTab {
	public enum TabButtonShowMode { Default }
	public enum TabButtons { None }
	public enum TabHeaderLocation { Top }
	public enum TabOrientation { Default }
	public enum TabPageImagePosition { None }

	/// <summary>A page: a panel whose Text is its header caption.</summary>
	public class XtraTabPage : Panel {
		/// <summary>
		/// Stored only: nothing in this stub reads Tooltip, while DevExpress shows a page's Tooltip
		/// when the mouse rests on its header.
		/// </summary>
		public string Tooltip { get; set; }
		protected override void OnTextChanged(EventArgs e) { Parent?.Invalidate(); base.OnTextChanged(e); }
	}

	public class XtraTabPageCollection : Collection<XtraTabPage> {
		readonly XtraTabControl owner;
		internal XtraTabPageCollection(XtraTabControl owner) { this.owner = owner; }
		public void AddRange(XtraTabPage[] pages) { if (pages != null) foreach (XtraTabPage p in pages) Add(p); }
		protected override void InsertItem(int index, XtraTabPage page) {
			base.InsertItem(index, page);
			owner.Controls.Add(page);
			owner.PagesChanged();
		}
		protected override void RemoveItem(int index) {
			XtraTabPage page = this[index];
			base.RemoveItem(index);
			owner.Controls.Remove(page);
			owner.PagesChanged();
		}
	}

	/// <summary>
	/// Shows one page at a time below a row of headers. Clicking a header (or the Left/Right keys while the
	/// control has focus) selects its page; SelectedTabPage/SelectedTabPageIndex select from code.
	/// </summary>
	public class XtraTabControl : Control, ISupportInitialize {
		readonly XtraTabPageCollection pages;
		readonly AppearanceObject appearance = new AppearanceObject();
		XtraTabPage selected;
		DefaultBoolean showTabHeader;
		public XtraTabControl() {
			pages = new XtraTabPageCollection(this);
			SetStyle(ControlStyles.ResizeRedraw | ControlStyles.OptimizedDoubleBuffer | ControlStyles.AllPaintingInWmPaint | ControlStyles.UserPaint, true);
			appearance.Changed += (s, e) => { if (appearance.Options.UseBackColor && !appearance.BackColor.IsEmpty) BackColor = appearance.BackColor; };
			Size = new Size(200, 100);
		}
		public AppearanceObject Appearance { get { return appearance; } }
		/// <summary>
		/// BorderStyle and BorderStylePage are stored only; this stub always draws one thin
		/// ControlDark frame around the page area, while DevExpress draws the border style the
		/// value names.
		/// </summary>
		public BorderStyles BorderStyle { get; set; }
		public BorderStyles BorderStylePage { get; set; }
		public DefaultBoolean HeaderAutoFill { get; set; }
		public TabButtons HeaderButtons { get; set; }
		public TabButtonShowMode HeaderButtonsShowMode { get; set; }
		public TabHeaderLocation HeaderLocation { get; set; }
		public TabOrientation HeaderOrientation { get; set; }
		public object Images { get; set; }
		/// <summary>
		/// MultiLine is stored only: headers here always stay in one row and run past the right
		/// edge when they are too wide, unlike DevExpress, which wraps them into more rows when
		/// MultiLine is True.
		/// </summary>
		public DefaultBoolean MultiLine { get; set; }
		public TabPageImagePosition PageImagePosition { get; set; }
		/// <summary>
		/// PaintStyleName is stored only; the headers always get the flat look drawn in OnPaint,
		/// whereas DevExpress paints them in the named style.
		/// </summary>
		public string PaintStyleName { get; set; }
		public DefaultBoolean ShowHeaderFocus { get; set; }
		public DefaultBoolean ShowToolTips { get; set; }
		/// <summary>False hides the header row.</summary>
		public DefaultBoolean ShowTabHeader { get { return showTabHeader; } set { showTabHeader = value; PagesChanged(); } }
		public XtraTabPageCollection TabPages { get { return pages; } }
		public XtraTabPage SelectedTabPage {
			get { return selected; }
			set {
				if (value == selected) return;
				selected = value;
				PagesChanged();
			}
		}
		public int SelectedTabPageIndex {
			get { return selected == null ? -1 : pages.IndexOf(selected); }
			set { if (value >= 0 && value < pages.Count) SelectedTabPage = pages[value]; }
		}
		int HeaderHeight { get { return showTabHeader == DefaultBoolean.False ? 0 : Font.Height + 8; } }
		public override Rectangle DisplayRectangle {
			get { return new Rectangle(1, HeaderHeight + 1, Math.Max(0, Width - 2), Math.Max(0, Height - HeaderHeight - 2)); }
		}
		internal void PagesChanged() {
			if (selected == null && pages.Count > 0) { SelectedTabPage = pages[0]; return; }
			Rectangle r = DisplayRectangle;
			foreach (XtraTabPage p in pages) { p.Bounds = r; p.Visible = p == selected; }
			Invalidate();
		}
		protected override void OnLayout(LayoutEventArgs e) {
			Rectangle r = DisplayRectangle;
			foreach (XtraTabPage p in pages) p.Bounds = r;
			base.OnLayout(e);
		}
		Rectangle HeaderBounds(int index) {
			int x = 2;
			for (int i = 0; ; i++) {
				int w = TextRenderer.MeasureText(pages[i].Text ?? "", Font).Width + 16;
				if (i == index) return new Rectangle(x, 2, w, HeaderHeight - 1);
				x += w;
			}
		}
		protected override void OnPaint(PaintEventArgs e) {
			base.OnPaint(e);
			Graphics g = e.Graphics;
			Rectangle r = DisplayRectangle;
			g.DrawRectangle(SystemPens.ControlDark, r.X - 1, r.Y - 1, r.Width + 1, r.Height + 1);
			if (HeaderHeight == 0) return;
			for (int i = 0; i < pages.Count; i++) {
				Rectangle h = HeaderBounds(i);
				bool sel = pages[i] == selected;
				if (!sel) h.Inflate(0, -1); else h.Height += 1;
				using (var b = new SolidBrush(sel ? pages[i].BackColor : ControlPaint.Dark(BackColor, 0.05f))) g.FillRectangle(b, h);
				g.DrawLines(SystemPens.ControlDark, new[] { new Point(h.Left, h.Bottom), new Point(h.Left, h.Top), new Point(h.Right, h.Top), new Point(h.Right, h.Bottom) });
				if (sel && Focused) ControlPaint.DrawFocusRectangle(g, Rectangle.Inflate(h, -3, -3));
				TextRenderer.DrawText(g, pages[i].Text, Font, h, Enabled ? ForeColor : SystemColors.GrayText, TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter);
			}
		}
		protected override void OnMouseDown(MouseEventArgs e) {
			base.OnMouseDown(e);
			if (e.Y >= HeaderHeight) return;
			for (int i = 0; i < pages.Count; i++)
				if (HeaderBounds(i).Contains(e.Location)) { Focus(); SelectedTabPageIndex = i; break; }
		}
		protected override bool IsInputKey(Keys keyData) { return keyData == Keys.Left || keyData == Keys.Right || base.IsInputKey(keyData); }
		protected override void OnKeyDown(KeyEventArgs e) {
			base.OnKeyDown(e);
			if (e.KeyCode == Keys.Left && SelectedTabPageIndex > 0) SelectedTabPageIndex--;
			if (e.KeyCode == Keys.Right) SelectedTabPageIndex++;
		}
		protected override void OnGotFocus(EventArgs e) { Invalidate(); base.OnGotFocus(e); }
		protected override void OnLostFocus(EventArgs e) { Invalidate(); base.OnLostFocus(e); }
		public void BeginInit() { }
		public void EndInit() { PagesChanged(); }
	}
}
