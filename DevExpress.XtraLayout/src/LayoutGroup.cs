using System.Collections.Generic;
using System.Drawing;
namespace DevExpress.XtraLayout {
	/// <summary>A group of layout items; an item joins the group it is created under.</summary>
	public class LayoutGroup {
		readonly List<BaseLayoutItem> items = new List<BaseLayoutItem>();
		public List<BaseLayoutItem> Items { get { return items; } }
		public BaseLayoutItem this[int index] { get { return items[index]; } }
		/// <summary>Creates a plain layout item in this group.</summary>
		public LayoutItem AddItem(string text, Rectangle bounds) {
			LayoutItem item = new LayoutItem(this);
			item.Text = text;
			item.Bounds = bounds;
			return item;
		}
	}
}
