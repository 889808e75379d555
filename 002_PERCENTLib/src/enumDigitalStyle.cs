/*
 * Digital style values: none 0, fixed 1, floating 2.
 */
namespace PERCENTLib {
    public enum enumDigitalStyle {
        NoDigital = 0,
        DigitalFixed = 1,
        DigitalFloating = 2
    }
}
