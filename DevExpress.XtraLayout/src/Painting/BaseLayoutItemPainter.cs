using System.Drawing;
using DevExpress.Utils;
using DevExpress.Utils.Drawing;
using DevExpress.XtraLayout.ViewInfo;
namespace DevExpress.XtraLayout.Painting {
	/// <summary>Caption appearance that items fall back on where their own appearance sets nothing.</summary>
	public class LayoutPaintStyle {
		public static readonly LayoutPaintStyle Default = new LayoutPaintStyle();
		readonly AppearanceObject appearanceCaption = new AppearanceObject();
		public LayoutPaintStyle() { appearanceCaption.ForeColor = SystemColors.ControlText; }
		public AppearanceObject AppearanceCaption { get { return appearanceCaption; } }
	}
	/// <summary>Paints an item through its view info: background, then caption, then selection.</summary>
	public class BaseLayoutItemPainter : ObjectPainter {
		readonly BaseLayoutItem owner;
		public BaseLayoutItemPainter(BaseLayoutItem owner) { this.owner = owner; }
		public BaseLayoutItem Owner { get { return owner; } }
		public override void DrawObject(ObjectInfoArgs e) {
			BaseLayoutItemViewInfo vi = (BaseLayoutItemViewInfo)e;
			DrawBackground(vi);
			DrawTextArea(vi);
			DrawSelection(vi);
		}
		// A plain item has no background or selection of its own; the control behind it shows through.
		protected virtual void DrawBackground(BaseLayoutItemViewInfo e) { }
		protected virtual void DrawTextArea(BaseLayoutItemViewInfo e) {
			e.PaintStyle.AppearanceCaption.DrawString(e.Cache, owner.Text, e.TextAreaRelativeToControl);
		}
		protected virtual void DrawSelection(BaseLayoutItemViewInfo e) { }
	}
}
