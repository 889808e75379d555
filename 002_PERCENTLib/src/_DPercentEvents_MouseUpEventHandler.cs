/*
 * MouseUp handler taking button and shift shorts plus x, y pixel positions.
 */
namespace PERCENTLib {
    using System.Runtime.InteropServices;
    [ComVisible(false)]
    public delegate void _DPercentEvents_MouseUpEventHandler(short Button, short Shift, [ComAliasName("StdType.OLE_XPOS_PIXELS")] int x, [ComAliasName("StdType.OLE_YPOS_PIXELS")] int y);
}
