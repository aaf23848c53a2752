using System.Drawing;
using DevExpress.Utils;
using DevExpress.XtraLayout.Utils;
using DevExpress.XtraLayout.ViewInfo;
namespace DevExpress.XtraLayout {
	/// <summary>The layout control that owns the items; items only carry it along.</summary>
	public interface ILayoutControl { }
	/// <summary>An item of a layout group: text, bounds within the control, padding, and the size and place of its caption.</summary>
	public class BaseLayoutItem {
		ILayoutControl owner;
		BaseLayoutItemViewInfo viewInfo;
		/// <summary>The item joins the given group's items.</summary>
		protected BaseLayoutItem(LayoutGroup parent) {
			Parent = parent;
			if(parent != null) parent.Items.Add(this);
		}
		public LayoutGroup Parent { get; private set; }
		public string Text { get; set; }
		public Rectangle Bounds { get; set; }
		public Size Size { get { return Bounds.Size; } }
		public int Width { get { return Bounds.Width; } }
		public int Height { get { return Bounds.Height; } }
		public Padding Padding { get; set; }
		public Size TextSize { get; set; }
		public Locations TextLocation { get; set; }
		/// <summary>The item's view info, recalculated from its current bounds on each read.</summary>
		public BaseLayoutItemViewInfo ViewInfo {
			get {
				if(viewInfo == null) viewInfo = CreateViewInfo();
				else viewInfo.CalculateViewInfo();
				return viewInfo;
			}
		}
		protected virtual BaseLayoutItemViewInfo CreateViewInfo() { return new BaseLayoutItemViewInfo(this); }
		/// <summary>A copy of this item in the given group, owned by this item's layout control.</summary>
		public BaseLayoutItem Clone(LayoutGroup parent) { return Clone(parent, owner); }
		protected virtual BaseLayoutItem Clone(LayoutGroup parent, ILayoutControl owner) {
			BaseLayoutItem newItem = new BaseLayoutItem(parent);
			CloneCommonProperties(parent, owner, newItem);
			return newItem;
		}
		protected void CloneCommonProperties(LayoutGroup parent, ILayoutControl owner, BaseLayoutItem newItem) {
			newItem.owner = owner;
			newItem.Text = Text;
			newItem.Bounds = Bounds;
			newItem.Padding = Padding;
		}
	}
	/// <summary>An item with a caption that can be shown or hidden, drawn with its own caption appearance.</summary>
	public class LayoutControlItem : BaseLayoutItem {
		readonly AppearanceObject appearanceItemCaption = new AppearanceObject();
		public LayoutControlItem(LayoutGroup parent) : base(parent) { TextVisible = true; }
		public bool TextVisible { get; set; }
		public AppearanceObject AppearanceItemCaption { get { return appearanceItemCaption; } }
		public AppearanceObject[] AppearanceItemCaptionArray { get { return new AppearanceObject[] { appearanceItemCaption }; } }
		protected override BaseLayoutItemViewInfo CreateViewInfo() { return new LayoutControlItemViewInfo(this); }
	}
	/// <summary>Blank space in a layout; its whole padded rectangle is caption area.</summary>
	public class EmptySpaceItem : LayoutControlItem {
		public EmptySpaceItem(LayoutGroup parent) : base(parent) { }
		protected override BaseLayoutItemViewInfo CreateViewInfo() { return new EmptySpaceItemViewInfo(this); }
	}
}
// Namespaces that the sources name in using lines only.
namespace DevExpress.XtraLayout.Customization { internal static class Placeholder { } }
namespace DevExpress.XtraLayout.Helpers { internal static class Placeholder { } }
