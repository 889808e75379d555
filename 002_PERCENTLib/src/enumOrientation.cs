/*
 * Orientation values: horizontal 0, vertical 1.
 */
namespace PERCENTLib {
    public enum enumOrientation {
        Horizontal = 0,
        Vertical = 1
    }
}
