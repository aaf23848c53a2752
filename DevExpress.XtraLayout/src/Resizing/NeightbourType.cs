/*
 * Names four sides plus None, which has the integer value 4.
 */
namespace DevExpress.XtraLayout.Resizing
{
    public enum NeightbourType { Left, Right, Top, Bottom, None };
}
