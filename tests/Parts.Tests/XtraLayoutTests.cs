/*
 * Checks DevExpress XtraLayout helpers on plain rectangles. It covers the consistency checker's
 * report text, cloning an item into another group, and view-info areas with padding. It also
 * checks where the line painter draws, by reading pixels of a bitmap.
 */
using System.Drawing;
using DevExpress.Utils.Drawing;
using DevExpress.XtraLayout;
using DevExpress.XtraLayout.Diagnostics;
using DevExpress.XtraLayout.Painting;
using DevExpress.XtraLayout.Utils;
using DevExpress.XtraLayout.ViewInfo;
using Xunit;

namespace Parts.Tests
{
    public class XtraLayoutTests
    {
        [Fact]
        public void CheckLayoutReportsOverlapAndEmptyItemAndNothingForACleanGroup()
        {
            var group = new LayoutGroup();
            group.AddItem("Name", new Rectangle(0, 0, 200, 24));
            group.AddItem("Price", new Rectangle(0, 24, 200, 24));
            // Name spans y 0–24 and Price spans y 24–48; touching edges do not count as an
            // intersection.
            Assert.Equal("", ConsistentLayoutChecker.CheckLayout(group));
            group.AddItem("Model", new Rectangle(150, 30, 100, 24));
            group.AddItem("Image", Rectangle.Empty);
            // Model (x 150–250, y 30–54) overlaps Price (x 0–200, y 24–48) but not Name. Each
            // problem is one line ending in \r\n, and Model's line comes before Image's.
            Assert.Equal("Error: item Model {X=150,Y=30,Width=100,Height=24} intersects with item Price {X=0,Y=24,Width=200,Height=24}\r\n"
                + "Error: item Image has empty bounds\r\n", ConsistentLayoutChecker.CheckLayout(group));
        }

        [Fact]
        public void CloneKeepsTextSizeAndLocation()
        {
            var item = new LayoutGroup().AddItem("Name", new Rectangle(0, 0, 200, 24));
            item.TextSize = new Size(60, 24);
            item.TextLocation = Locations.Top;
            var target = new LayoutGroup();
            var copy = Assert.IsType<LayoutItem>(item.Clone(target));
            // Clone adds the copy to the target group as its first item.
            Assert.Same(copy, target[0]);
            Assert.Equal(new Size(60, 24), copy.TextSize);
            Assert.Equal(Locations.Top, copy.TextLocation);
            Assert.Equal(item.Bounds, copy.Bounds);
        }

        [Fact]
        public void EmptySpaceItemViewInfoRegionsForAnItemWithPadding()
        {
            var item = new EmptySpaceItem(new LayoutGroup()) { Bounds = new Rectangle(10, 20, 100, 40), Padding = new Padding(5) };
            var vi = new EmptySpaceItemViewInfo(item);
            // Padding 5 shrinks the 100x40 bounds by 10 each way, giving 90x30 at (5,5) inside the
            // item. Relative to the control it moves by the bounds origin (10,20), giving (15,25).
            Assert.Equal(new Rectangle(5, 5, 90, 30), vi.TextArea);
            Assert.Equal(new Rectangle(15, 25, 90, 30), vi.TextAreaRelativeToControl);
            Assert.Equal(Rectangle.Empty, vi.ClientArea);
        }

        [Theory]
        [InlineData(LayoutType.Horizontal, 100, 20, 55, 15, 55, 6)]
        [InlineData(LayoutType.Vertical, 20, 100, 15, 55, 6, 55)]
        public void LineItemPainterDrawsItsLineThroughTheMiddle(LayoutType type, int w, int h, int onX, int onY, int offX, int offY)
        {
            // The item sits 5 px inside a bitmap 10 px larger, so bitmap coordinates equal item
            // coordinates plus 5.
            var item = new EmptySpaceItem(new LayoutGroup()) { Bounds = new Rectangle(5, 5, w, h) };
            using (var bmp = new Bitmap(w + 10, h + 10))
            {
                using (var g = Graphics.FromImage(bmp))
                {
                    g.Clear(Color.White);
                    var vi = item.ViewInfo;
                    // The painter draws through the view info's cache, so wrapping g here is what
                    // puts its output on the bitmap.
                    vi.Cache = new GraphicsCache(g);
                    new LineItemPainter(item, type).DrawObject(vi);
                }
                // For horizontal 100x20, the middle row is y = 5 + 20/2 = 15. So (55,15) is black,
                // while (55,6), one pixel inside the top edge, stays white. The vertical case
                // swaps x and y.
                Assert.Equal(Color.Black.ToArgb(), bmp.GetPixel(onX, onY).ToArgb());
                Assert.Equal(Color.White.ToArgb(), bmp.GetPixel(offX, offY).ToArgb());
            }
        }
    }
}
