/*
 * Bevel values: none 0, raised 1, lowered 2.
 */
namespace PERCENTLib {
    public enum enumBevelStyle {
        NoBevel = 0,
        BevelRaised = 1,
        BevelLowered = 2
    }
}
