/*
 * DblClick handler shape: no arguments, matching _DPercentEvents.DblClick.
 */
namespace PERCENTLib {
    using System.Runtime.InteropServices;
    [ComVisible(false)]
    public delegate void _DPercentEvents_DblClickEventHandler();
}
