/*
 * Defines insertion order and side, and After and Left are the zero defaults.
 */
namespace DevExpress.XtraLayout.Utils {
    public enum InsertLocation { After, Before }
    public enum InsertType { Left, Right, Top, Bottom }
}
