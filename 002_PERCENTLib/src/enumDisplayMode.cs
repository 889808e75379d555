/*
 * Display mode values: linear 0, radial 1.
 */
namespace PERCENTLib {
    public enum enumDisplayMode {
        LinearDisplay = 0,
        RadialDisplay = 1
    }
}
