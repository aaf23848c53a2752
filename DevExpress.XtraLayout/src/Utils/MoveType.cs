/*
 * Two kinds of move, and Inside is the zero default.
 */
namespace DevExpress.XtraLayout.Utils {
    public enum MoveType { Inside, Outside };
}
