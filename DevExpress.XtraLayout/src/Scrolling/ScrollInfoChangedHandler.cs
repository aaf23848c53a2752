/*
 * Declares a parameterless void callback type that is visible only inside this assembly.
 */
namespace DevExpress.XtraLayout.Scrolling {
    internal delegate void ScrollInfoChangedHandler();
}
