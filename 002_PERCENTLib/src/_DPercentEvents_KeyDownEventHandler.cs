/*
 * KeyDown handler; KeyCode is ref, so a handler may change it.
 */
namespace PERCENTLib {
    using System.Runtime.InteropServices;
    [ComVisible(false)]
    public delegate void _DPercentEvents_KeyDownEventHandler(ref short KeyCode, short Shift);
}
