/*
 * Managed wrapper for a COM control: constructing a PercentClass has the runtime create the COM
 * object named by the class Guid. Each extern method has no managed body and reaches that object
 * by its DispId through _DPercent. Events flow the other way: the control calls into
 * _DPercentEvents, its declared source interface, and subscriptions made on the extern events
 * below are hooked up to that interface.
 */
namespace PERCENTLib {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Reflection;

    /// <summary>
    /// ComSourceInterfaces takes a list of interface names separated by null characters and ended
    /// by a double null; here it names only _DPercentEvents.
    /// </summary>
    [ComImport, ClassInterface((short) 0), Guid("A0ED9404-6466-11CF-BC8B-207402C10627"), ComSourceInterfaces("PERCENTLib._DPercentEvents\0\0"), TypeLibType((short) 38)]
    [DefaultMember("_PortionValue")]
    public class PercentClass : _DPercent, Percent, _DPercentEvents_Event {
        // Methods
        [DispId(-552), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void AboutBox();
        /// <summary>
        /// These DispIds must equal the ones declared on _DPercent, since each call is matched by
        /// id, not by name; -552 is the standard OLE id for an About box.
        /// </summary>
        [DispId(0x32), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Redraw();
        [DispId(0x33), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void RedrawStatic();
        [DispId(0x31), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void ShowPropertyPage();
        // Events
        /// <summary>
        /// No managed bodies: the runtime routes each add and remove to
        /// _DPercentEvents_EventProvider.
        /// </summary>
        [method: MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern event _DPercentEvents_ClickEventHandler Click;
        [method: MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern event _DPercentEvents_DblClickEventHandler DblClick;
        [method: MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern event _DPercentEvents_KeyDownEventHandler KeyDown;
        [method: MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern event _DPercentEvents_KeyPressEventHandler KeyPress;
        [method: MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern event _DPercentEvents_KeyUpEventHandler KeyUp;
        [method: MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern event _DPercentEvents_MouseDownEventHandler MouseDown;
        [method: MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern event _DPercentEvents_MouseMoveEventHandler MouseMove;
        [method: MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern event _DPercentEvents_MouseUpEventHandler MouseUp;
        [method: MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern event _DPercentEvents_ChangeEventHandler Change;
    }
}
