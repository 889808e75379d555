/*
 * Mouse mode values: none 0, relative 1, snap-to 2.
 */
namespace PERCENTLib {
    public enum enumMouseMode {
        NoMouseControl = 0,
        Relative = 1,
        SnapTo = 2
    }
}
