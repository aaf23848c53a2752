namespace DevExpress.XtraLayout.Diagnostics {
	using System.Windows.Forms;
	using System.Drawing;
	public class ConsistentLayoutChecker {
		/// <summary>
		/// Every item is checked once for empty bounds, and every pair of items once for overlap.
		/// </summary>
		public static string CheckLayout(LayoutGroup group){
			string res = string.Empty;
			for (int i = 0; i < group.Items.Count; i++){
				BaseLayoutItem item1 = group[i];
				if(item1.Bounds == Rectangle.Empty || item1.Size == Size.Empty){
					res+="Error: item " + item1.Text + " has empty bounds\r\n" ;
				}
				for (int j = i + 1; j < group.Items.Count; j++){					
					BaseLayoutItem item2 = group[j];
					// Each overlap is reported as one line, with the bounds of both items.
					if(item2.Bounds.IntersectsWith(item1.Bounds)){
						res+="Error: item " + item2.Text + " " + item2.Bounds.ToString() + " intersects with item " + item1.Text + " " + item1.Bounds.ToString() + "\r\n" ;
					}
				}
			}
			return res;
		}
	}
}
