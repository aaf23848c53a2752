// Stand-in for DevExpress Utils and LookAndFeel: appearances, tooltips, formats and drawing helpers written from the program's calls.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Globalization;
using System.Windows.Forms;
using DevExpress.Utils.Drawing;

namespace DevExpress.Utils {
	// True comes first, so a value missing from the resources reads as True.
	public enum DefaultBoolean { True, False }
	public enum FormatType { None, Numeric, DateTime }
	public enum ToolTipIconType { None }

	public class AppearanceOptions {
		internal AppearanceObject owner;
		bool useBackColor, useBorderColor, useFont, useForeColor;
		public bool UseBackColor { get { return useBackColor; } set { useBackColor = value; owner?.OnChanged(); } }
		public bool UseBorderColor { get { return useBorderColor; } set { useBorderColor = value; owner?.OnChanged(); } }
		public bool UseFont { get { return useFont; } set { useFont = value; owner?.OnChanged(); } }
		public bool UseForeColor { get { return useForeColor; } set { useForeColor = value; owner?.OnChanged(); } }
	}

	public partial class AppearanceObject {
		Color backColor, backColor2, borderColor, foreColor;
		Font font;
		LinearGradientMode gradientMode;
		readonly AppearanceOptions options = new AppearanceOptions();
		public AppearanceObject() { options.owner = this; }
		/// <summary>Raised when a colour, the font or an option changes; controls that own this appearance repaint.</summary>
		public event EventHandler Changed;
		internal void OnChanged() { Changed?.Invoke(this, EventArgs.Empty); }
		public Color BackColor { get { return backColor; } set { backColor = value; OnChanged(); } }
		public Color BackColor2 { get { return backColor2; } set { backColor2 = value; OnChanged(); } }
		public Color BorderColor { get { return borderColor; } set { borderColor = value; OnChanged(); } }
		public Color ForeColor { get { return foreColor; } set { foreColor = value; OnChanged(); } }
		public Font Font { get { return font; } set { font = value; OnChanged(); } }
		public LinearGradientMode GradientMode { get { return gradientMode; } set { gradientMode = value; OnChanged(); } }
		public AppearanceOptions Options { get { return options; } }

		public void DrawBackground(GraphicsCache cache, Rectangle bounds) {
			if (backColor.IsEmpty || bounds.Width <= 0 || bounds.Height <= 0) return;
			if (backColor2.IsEmpty) {
				using (var b = new SolidBrush(backColor)) cache.Graphics.FillRectangle(b, bounds);
			} else {
				using (var b = new LinearGradientBrush(bounds, backColor, backColor2, gradientMode)) cache.Graphics.FillRectangle(b, bounds);
			}
			if (!borderColor.IsEmpty)
				using (var p = new Pen(borderColor)) cache.Graphics.DrawRectangle(p, bounds.X, bounds.Y, bounds.Width - 1, bounds.Height - 1);
		}
		/// <summary>
		/// Text is always left-aligned, vertically centred and cut with an ellipsis here; the
		/// DevExpress AppearanceObject lays text out by its TextOptions (alignment, wrapping,
		/// trimming), which this stub does not have.
		/// </summary>
		public void DrawString(GraphicsCache cache, string text, Rectangle bounds) {
			if (string.IsNullOrEmpty(text)) return;
			TextRenderer.DrawText(cache.Graphics, text, font ?? Control.DefaultFont, bounds,
				foreColor.IsEmpty ? SystemColors.ControlText : foreColor, TextFormatFlags.VerticalCenter | TextFormatFlags.EndEllipsis);
		}
	}

	public static class AppearanceHelper {
		/// <summary>Each value of dest comes from the first source that uses it, else from def.</summary>
		public static void Combine(AppearanceObject dest, AppearanceObject[] src, AppearanceObject def) {
			src = src ?? new AppearanceObject[0];
			AppearanceObject back = Array.Find(src, a => a != null && a.Options.UseBackColor) ?? def;
			AppearanceObject fore = Array.Find(src, a => a != null && a.Options.UseForeColor) ?? def;
			AppearanceObject border = Array.Find(src, a => a != null && a.Options.UseBorderColor) ?? def;
			AppearanceObject font = Array.Find(src, a => a != null && a.Options.UseFont) ?? def;
			if (back != null) { dest.BackColor = back.BackColor; dest.BackColor2 = back.BackColor2; dest.GradientMode = back.GradientMode; }
			if (fore != null) dest.ForeColor = fore.ForeColor;
			if (border != null) dest.BorderColor = border.BorderColor;
			if (font != null) dest.Font = font.Font;
			dest.Options.UseBackColor = back != null && back.Options.UseBackColor;
			dest.Options.UseForeColor = fore != null && fore.Options.UseForeColor;
			dest.Options.UseBorderColor = border != null && border.Options.UseBorderColor;
			dest.Options.UseFont = font != null && font.Options.UseFont;
		}
	}

	public class FormatInfo {
		public string FormatString { get; set; }
		public FormatType FormatType { get; set; }
		/// <summary>The text a value shows with this format (numbers and dates by FormatString).</summary>
		public virtual string GetDisplayText(object value) {
			if (value == null || value is DBNull) return "";
			if (!string.IsNullOrEmpty(FormatString)) {
				if (FormatType == FormatType.Numeric) {
					decimal d;
					if (value is IConvertible && !(value is string) && !(value is DateTime)) return Convert.ToDecimal(value).ToString(FormatString);
					if (decimal.TryParse(value as string, NumberStyles.Any, CultureInfo.InvariantCulture, out d)) return d.ToString(FormatString);
				} else if (FormatType == FormatType.DateTime) {
					DateTime t;
					if (value is DateTime) return ((DateTime)value).ToString(FormatString);
					if (DateTime.TryParse(value as string, out t)) return t.ToString(FormatString);
				}
			}
			return Convert.ToString(value);
		}
	}

	/// <summary>Shows the tooltips of controls: the title goes on the first line above the text.</summary>
	public class ToolTipController : Component {
		internal static readonly ToolTipController Shared = new ToolTipController();
		readonly ToolTip tip = new ToolTip { ShowAlways = true };
		readonly Dictionary<Control, string[]> texts = new Dictionary<Control, string[]>();
		public ToolTipController() { }
		public ToolTipController(IContainer container) : this() { container?.Add(this); }
		string[] Entry(Control c) {
			string[] e;
			if (!texts.TryGetValue(c, out e)) texts[c] = e = new string[2];
			return e;
		}
		public void SetTitle(Control control, string title) { if (control == null) return; Entry(control)[0] = title; Apply(control); }
		public void SetToolTip(Control control, string text) { if (control == null) return; Entry(control)[1] = text; Apply(control); }
		/// <summary>Held nowhere: the tooltips show no icon.</summary>
		public void SetToolTipIconType(Control control, ToolTipIconType type) { }
		void Apply(Control control) {
			string[] e = Entry(control);
			// The title becomes only the first line of a plain WinForms tooltip and is dropped
			// when the text is empty, whereas DevExpress draws the title as a separate heading
			// above the text.
			string text = string.IsNullOrEmpty(e[1]) ? "" : string.IsNullOrEmpty(e[0]) ? e[1] : e[0] + Environment.NewLine + e[1];
			Set(control, text);
		}
		// An editor's inner box gets the tooltip too, so it shows wherever the mouse rests on the editor.
		void Set(Control control, string text) {
			tip.SetToolTip(control, text);
			if (control is DevExpress.XtraEditors.BaseControl) foreach (Control ch in control.Controls) Set(ch, text);
		}
		protected override void Dispose(bool disposing) { if (disposing) tip.Dispose(); base.Dispose(disposing); }
	}

	/// <summary>A form's default tooltip controller: the one every control without its own controller uses.</summary>
	public class DefaultToolTipController : Component {
		public DefaultToolTipController(IContainer container) { container?.Add(this); }
		public ToolTipController DefaultController { get { return ToolTipController.Shared; } }
		public void SetTitle(Control control, string title) { DefaultController.SetTitle(control, title); }
		public void SetToolTip(Control control, string text) { DefaultController.SetToolTip(control, text); }
		public void SetToolTipIconType(Control control, ToolTipIconType type) { DefaultController.SetToolTipIconType(control, type); }
	}
}

namespace DevExpress.Utils.Drawing {
	/// <summary>Graphics of one paint pass, with the paint arguments (clip rectangle) it came from.</summary>
	public class GraphicsCache : IDisposable {
		public GraphicsCache(Graphics graphics) { PaintArgs = new PaintEventArgs(graphics, Rectangle.Round(graphics.VisibleClipBounds)); }
		public PaintEventArgs PaintArgs { get; }
		public Graphics Graphics { get { return PaintArgs.Graphics; } }
		public void Dispose() { }
	}
	public class ObjectInfoArgs {
		public GraphicsCache Cache { get; set; }
		public virtual Rectangle Bounds { get; set; }
	}
	public class ObjectPainter {
		public virtual void DrawObject(ObjectInfoArgs e) { }
	}
}

namespace DevExpress.LookAndFeel {
	/// <summary>Holds the application's look-and-feel; the stand-in draws every control in the plain WinForms style.</summary>
	public class DefaultLookAndFeel : Component {
		public DefaultLookAndFeel(IContainer container) { container?.Add(this); }
	}
}

// Namespaces that the XtraLayout sources name in using lines only.
namespace DevExpress.Utils.Text { internal static class Placeholder { } }
namespace DevExpress.Utils.Controls { internal static class Placeholder { } }
namespace DevExpress.Utils.Design { internal static class Placeholder { } }
namespace DevExpress.XtraEditors.ViewInfo { internal static class Placeholder { } }
namespace DevExpress.XtraEditors.Registrator { internal static class Placeholder { } }
namespace DevExpress.XtraEditors.Popup { internal static class Placeholder { } }
