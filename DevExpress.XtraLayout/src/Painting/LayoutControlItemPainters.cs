/*
 * Paints empty-space and line items. DrawObject chooses how much to paint from the clip rectangle
 * of the paint event. A clip that lies wholly inside the client area gets only the background. A
 * clip that touches the painter bounds also gets the caption text and the selection.
 * LineItemPainter follows that same path and adds a thick black line through the middle of the
 * bounds, horizontal or vertical depending on its layout type.
 */
using System;
using DevExpress.XtraLayout;
using DevExpress.Utils.Drawing;
using DevExpress.XtraLayout.ViewInfo;
using DevExpress.XtraEditors;
using System.Drawing;
using DevExpress.XtraLayout.Utils;
namespace DevExpress.XtraLayout.Painting {
	public class EmptySpaceItemPainter : BaseLayoutItemPainter {
		public EmptySpaceItemPainter(BaseLayoutItem item) : base(item){}
		protected override void DrawTextArea(BaseLayoutItemViewInfo e) {
			LayoutControlItemViewInfo vi = e as LayoutControlItemViewInfo;
			if(vi.Owner.TextVisible) {
				vi.AppearanceItemCaption.DrawBackground(e.Cache, vi.TextAreaRelativeToControl);
				vi.AppearanceItemCaption.DrawString(e.Cache, Owner.Text, Owner.ViewInfo.TextAreaRelativeToControl);
			}
		}
		public override void DrawObject(ObjectInfoArgs e) {
			BaseLayoutItemViewInfo vi = e as BaseLayoutItemViewInfo;
			if(vi.ClientAreaRelativeToControl.Contains(e.Cache.PaintArgs.ClipRectangle)) {
				DrawBackground(vi);
				return;
			}
			// A clip that misses the painter bounds draws nothing.
			if(e.Cache.PaintArgs.ClipRectangle.IntersectsWith(vi.PainterBoundsRelativeToControl)) {
				DrawBackground(vi);
				DrawTextArea(vi);
				DrawSelection(vi);
			}
		}
	}
	public class LineItemPainter : EmptySpaceItemPainter {
		LayoutType layoutType = LayoutType.Horizontal;
		public LineItemPainter(BaseLayoutItem item) : base(item){
		}
		public LineItemPainter(BaseLayoutItem item, LayoutType layoutType) : base(item){
			this.layoutType = layoutType;
		}
		protected override void DrawBackground(DevExpress.XtraLayout.ViewInfo.BaseLayoutItemViewInfo e) {
			base.DrawBackground(e);
			Point start, end;
			if(layoutType == LayoutType.Horizontal){
				// For example, bounds (10, 20, 100, 40) give a line from (10, 40) to (110, 40).
				start = new Point(e.Bounds.X, e.Bounds.Y + e.Bounds.Height / 2);
				end = new Point(e.Bounds.X + e.Bounds.Width, e.Bounds.Y + e.Bounds.Height / 2);
			}else{
				start = new Point(e.Bounds.X + e.Bounds.Width / 2, e.Bounds.Y);
				end = new Point(e.Bounds.X + e.Bounds.Width / 2, e.Bounds.Y + e.Bounds.Height);
			}
			e.Cache.Graphics.DrawLine(new Pen(Color.Black, 6), start, end);
		}
	}

}
