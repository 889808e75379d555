/*
 * Percent style values 0 to 2; 2 means none.
 */
namespace PERCENTLib {
    public enum enumPercentStyle {
        OnOffNegative = 0,
        PercentColor = 1,
        NoPercentStyle = 2
    }
}
