/*
 * Defines a layout item that only code in its own assembly can construct. Clone builds a new item
 * under the given parent and copies the shared state through CloneCommonProperties.
 */
using System.Windows.Forms;
using System.ComponentModel;
using System.ComponentModel.Design;
using System.Security.Permissions;
using System.Runtime.InteropServices;
using DevExpress.XtraLayout;
using DevExpress.XtraLayout.Utils;
using DevExpress.Utils;
using DevExpress.XtraLayout.ViewInfo;
using DevExpress.XtraLayout.Customization;
using DevExpress.XtraEditors;
namespace DevExpress.XtraLayout {
	[ToolboxItem(false), ComVisible(false)]
	public class LayoutItem : BaseLayoutItem {
		internal LayoutItem(LayoutGroup parent) : base(parent) {
		}
		protected override BaseLayoutItem Clone(LayoutGroup parent, ILayoutControl owner) {
			LayoutItem newItem = new LayoutItem(parent);
			CloneCommonProperties(parent, owner, newItem);
			// These are copied after the common properties, so the clone ends up with this item's
			// text size and text location.
			newItem.TextSize = this.TextSize;
			newItem.TextLocation = this.TextLocation;
			return newItem;
		}
	}
}
