/*
 * Holds the caption appearance and the computed regions for layout control items. The constructor
 * builds the caption appearance by combining the owner's caption appearances with the paint
 * style's caption appearance. ClientArea and Offset only pass through to the base. The empty-space
 * variant gives the whole padded area to the text and leaves the client area empty.
 */
using System.Drawing;
using DevExpress.Utils;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.ViewInfo;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Registrator;
using DevExpress.XtraEditors.Popup;
using DevExpress.Utils.Text;
using DevExpress.Utils.Drawing;
using DevExpress.Utils.Controls;
using DevExpress.XtraLayout.Utils;
using DevExpress.Utils.Design;
using DevExpress.XtraLayout.Painting;
using DevExpress.XtraLayout.Helpers;
namespace DevExpress.XtraLayout.ViewInfo {
	public class LayoutControlItemViewInfo : BaseLayoutItemViewInfo {
		AppearanceObject appearanceItemCaption;
		public LayoutControlItemViewInfo(LayoutControlItem owner) : base(owner) {
			appearanceItemCaption = new AppearanceObject();
			UpdateAppearance();
		}
		protected override void UpdateAppearance() {
			AppearanceHelper.Combine(AppearanceItemCaption, Owner.AppearanceItemCaptionArray, PaintStyle.AppearanceCaption);
		}
		public AppearanceObject AppearanceItemCaption { get { return appearanceItemCaption; } }
		public override Rectangle ClientArea {
			get {
				return base.ClientArea;
			}
			set {
				base.ClientArea = value;
			}
		}
		public override Point Offset {
			get {
				return base.Offset;
			}
			set {
				base.Offset = value;
			}
		}
		public new LayoutControlItem Owner { get { return (LayoutControlItem)base.Owner; } }
	}
	public class EmptySpaceItemViewInfo : LayoutControlItemViewInfo {
		public EmptySpaceItemViewInfo(LayoutControlItem owner) : base(owner) {
		}
		protected override void CalculateRegionsCore() {
			// For example, a 100x40 item with padding left 5, top 3, width 10 and height 6 gives a
			// text area of (5, 3, 90, 34).
			Rectangle rectClient = new Rectangle(new Point(Padding.Left, Padding.Top), new Size(Owner.Width - Padding.Width, Owner.Height - Padding.Height));
			ClientArea = Rectangle.Empty;
			TextArea = rectClient;
		}
	}
}
