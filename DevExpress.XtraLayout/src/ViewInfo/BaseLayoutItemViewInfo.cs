using System;
using System.Drawing;
using DevExpress.Utils.Drawing;
using DevExpress.XtraLayout.Painting;
using DevExpress.XtraLayout.Utils;
namespace DevExpress.XtraLayout.ViewInfo {
	/// <summary>
	/// The regions of an item: client and text areas relative to the item, and the same moved to the item's
	/// place in the control (its bounds shifted by Offset).
	/// </summary>
	public class BaseLayoutItemViewInfo : ObjectInfoArgs {
		readonly BaseLayoutItem owner;
		Rectangle clientArea, textArea;
		Point offset;
		public BaseLayoutItemViewInfo(BaseLayoutItem owner) {
			this.owner = owner;
			CalculateViewInfo();
		}
		public BaseLayoutItem Owner { get { return owner; } }
		public Padding Padding { get { return owner.Padding; } }
		public LayoutPaintStyle PaintStyle { get { return LayoutPaintStyle.Default; } }
		public virtual Rectangle ClientArea { get { return clientArea; } set { clientArea = value; } }
		public Rectangle TextArea { get { return textArea; } set { textArea = value; } }
		public virtual Point Offset { get { return offset; } set { offset = value; } }
		public override Rectangle Bounds { get { Rectangle r = owner.Bounds; r.Offset(Offset); return r; } }
		public Rectangle PainterBoundsRelativeToControl { get { return Bounds; } }
		public Rectangle ClientAreaRelativeToControl { get { return ToControl(ClientArea); } }
		public Rectangle TextAreaRelativeToControl { get { return ToControl(TextArea); } }
		Rectangle ToControl(Rectangle r) { r.Offset(Bounds.Location); return r; }
		public void CalculateViewInfo() { CalculateRegionsCore(); }
		protected virtual void UpdateAppearance() { }
		/// <summary>The padded rectangle: a caption strip TextSize wide on its left, the client area on the rest.</summary>
		protected virtual void CalculateRegionsCore() {
			Rectangle r = new Rectangle(Padding.Left, Padding.Top, owner.Width - Padding.Width, owner.Height - Padding.Height);
			int textWidth = Math.Max(0, Math.Min(owner.TextSize.Width, r.Width));
			TextArea = new Rectangle(r.X, r.Y, textWidth, r.Height);
			ClientArea = Rectangle.FromLTRB(r.X + textWidth, r.Y, r.Right, r.Bottom);
		}
	}
}
