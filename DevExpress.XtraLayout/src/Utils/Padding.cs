using System;
namespace DevExpress.XtraLayout.Utils {
	/// <summary>Space kept free inside an item's bounds; Width and Height are the sums of the opposite sides.</summary>
	public struct Padding {
		public Padding(int all) : this(all, all, all, all) { }
		public Padding(int left, int top, int right, int bottom) { Left = left; Top = top; Right = right; Bottom = bottom; }
		public int Left { get; }
		public int Top { get; }
		public int Right { get; }
		public int Bottom { get; }
		public int Width { get { return Left + Right; } }
		public int Height { get { return Top + Bottom; } }
	}
	/// <summary>Where an item's caption stands.</summary>
	public enum Locations { Default, Left, Top, Right, Bottom }
	/// <summary>Event data naming the item concerned.</summary>
	public class LayoutItemEventArgs : EventArgs {
		public LayoutItemEventArgs(BaseLayoutItem item) { Item = item; }
		public BaseLayoutItem Item { get; }
	}
}
