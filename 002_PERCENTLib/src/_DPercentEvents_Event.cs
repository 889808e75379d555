/*
 * Declares the Change handler and the managed event interface PercentClass implements, letting
 * .NET code subscribe with += rather than implementing _DPercentEvents itself.
 */
namespace PERCENTLib {
    using System.Runtime.InteropServices;

    /// <summary>
    /// No arguments, matching _DPercentEvents.Change at DispId 1; ComVisible(false) keeps it out of
    /// COM exports.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DPercentEvents_ChangeEventHandler();

    /// <summary>
    /// The control's events as managed events; ComEventInterface sends each add and remove to
    /// _DPercentEvents_EventProvider.
    /// </summary>
    [ComEventInterface(typeof(_DPercentEvents), typeof(_DPercentEvents_EventProvider)), TypeLibType((short) 0x10), ComVisible(false)]
    public interface _DPercentEvents_Event {
        // Events
        event _DPercentEvents_ClickEventHandler Click;
        event _DPercentEvents_DblClickEventHandler DblClick;
        event _DPercentEvents_KeyDownEventHandler KeyDown;
        event _DPercentEvents_KeyPressEventHandler KeyPress;
        event _DPercentEvents_KeyUpEventHandler KeyUp;
        event _DPercentEvents_MouseDownEventHandler MouseDown;
        event _DPercentEvents_MouseMoveEventHandler MouseMove;
        event _DPercentEvents_MouseUpEventHandler MouseUp;
        event _DPercentEvents_ChangeEventHandler Change;
    }
}
