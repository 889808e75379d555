/*
 * Click handler shape: no arguments, matching _DPercentEvents.Click.
 */
namespace PERCENTLib {
    using System.Runtime.InteropServices;
    [ComVisible(false)]
    public delegate void _DPercentEvents_ClickEventHandler();
}
