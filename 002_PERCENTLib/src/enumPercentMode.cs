/*
 * Percent mode values: percentage 0, ratio 1.
 */
namespace PERCENTLib {
    public enum enumPercentMode {
        Percentage = 0,
        Ratio = 1
    }
}
