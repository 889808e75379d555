/*
 * Alignment values: left 0, right 1, center 2.
 */
namespace PERCENTLib {
    public enum enumAlignType {
        AlignLeft = 0,
        AlignRight = 1,
        AlignCenter = 2
    }
}
