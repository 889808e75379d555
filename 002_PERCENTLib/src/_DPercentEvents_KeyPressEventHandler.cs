/*
 * KeyPress handler; KeyAscii is ref, so a handler may change it.
 */
namespace PERCENTLib {
    using System.Runtime.InteropServices;
    [ComVisible(false)]
    public delegate void _DPercentEvents_KeyPressEventHandler(ref short KeyAscii);
}
