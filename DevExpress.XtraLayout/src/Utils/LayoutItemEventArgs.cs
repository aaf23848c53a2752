/*
 * Declares the handler signature that takes a sender and a LayoutItemEventArgs.
 */
namespace DevExpress.XtraLayout.Utils {
    public delegate void LayoutItemEventHandler(object sender, LayoutItemEventArgs e);
}
