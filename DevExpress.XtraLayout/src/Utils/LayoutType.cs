/*
 * Two orientation values, and Horizontal is the zero default.
 */
namespace DevExpress.XtraLayout.Utils {
    public enum LayoutType { Horizontal, Vertical }
}
