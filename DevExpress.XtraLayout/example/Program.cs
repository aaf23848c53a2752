/*
 * Runs the layout sample from top to bottom: it checks a group before and after bad items, prints
 * a clone, and paints three empty-space items into a PNG.
 */
using System;
using System.Drawing;
using System.Drawing.Imaging;
using DevExpress.Utils.Drawing;
using DevExpress.XtraLayout;
using DevExpress.XtraLayout.Diagnostics;
using DevExpress.XtraLayout.Painting;
using DevExpress.XtraLayout.Utils;

// Builds a layout group, checks it, clones an item and paints an empty-space item and two line items into a PNG.
static class Program {
	static void Main(string[] args) {
		string png = args.Length > 0 ? args[0] : "layout.png";
		LayoutGroup group = new LayoutGroup();
		LayoutItem name = group.AddItem("Name", new Rectangle(0, 0, 200, 24));
		name.TextSize = new Size(60, 24);
		name.TextLocation = Locations.Top;
		group.AddItem("Price", new Rectangle(0, 24, 200, 24));
		Console.WriteLine("Clean group: [" + ConsistentLayoutChecker.CheckLayout(group) + "]");
		// Model's rectangle, x 150 to 250 and y 30 to 54, overlaps Price's in x 150 to 200 and y
		// 30 to 48. It also runs past the 200 width of the other items.
		group.AddItem("Model", new Rectangle(150, 30, 100, 24));
		group.AddItem("Image", Rectangle.Empty);
		Console.Write("Overlapping and empty item:\n" + ConsistentLayoutChecker.CheckLayout(group));

		// BaseLayoutItem's own Clone copies only Text, Bounds, Padding and the owner. The printed
		// TextSize and TextLocation show whether the item's class copies more.
		BaseLayoutItem copy = name.Clone(new LayoutGroup());
		Console.WriteLine("Clone of " + copy.Text + ": bounds " + copy.Bounds + ", text size " + copy.TextSize + ", text location " + copy.TextLocation);

		LayoutGroup form = new LayoutGroup();
		EmptySpaceItem space = new EmptySpaceItem(form) { Text = "empty space", Bounds = new Rectangle(10, 10, 200, 60), Padding = new Padding(5) };
		space.AppearanceItemCaption.BackColor = Color.LightYellow;
		space.AppearanceItemCaption.Options.UseBackColor = true;
		EmptySpaceItem hline = new EmptySpaceItem(form) { Bounds = new Rectangle(10, 80, 200, 20), TextVisible = false };
		EmptySpaceItem vline = new EmptySpaceItem(form) { Bounds = new Rectangle(220, 10, 20, 90), TextVisible = false };
		// A 250 by 110 bitmap just holds everything: the vertical line ends at x 240, and both
		// lines end at y 100.
		using(Bitmap bmp = new Bitmap(250, 110)) {
			using(Graphics g = Graphics.FromImage(bmp)) {
				g.Clear(Color.White);
				GraphicsCache cache = new GraphicsCache(g);
				Paint(new EmptySpaceItemPainter(space), space, cache);
				Paint(new LineItemPainter(hline), hline, cache);
				Paint(new LineItemPainter(vline, LayoutType.Vertical), vline, cache);
			}
			bmp.Save(png, ImageFormat.Png);
		}
		Console.WriteLine("Painted " + space.ViewInfo.TextAreaRelativeToControl + " and two lines into " + png);
	}
	static void Paint(BaseLayoutItemPainter painter, BaseLayoutItem item, GraphicsCache cache) {
		// Reading ViewInfo recalculates the regions from the current bounds. The cache must be set
		// before DrawObject, because caption text is drawn through it.
		var vi = item.ViewInfo;
		vi.Cache = cache;
		painter.DrawObject(vi);
	}
}
