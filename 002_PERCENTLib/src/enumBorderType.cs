/*
 * Border values: none 0, beveled 1, framed 2.
 */
namespace PERCENTLib {
    public enum enumBorderType {
        NoBorder = 0,
        BorderBeveled = 1,
        BorderFramed = 2
    }
}
