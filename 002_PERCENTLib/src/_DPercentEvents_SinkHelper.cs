/*
 * Receives the control's event calls through _DPercentEvents and forwards each one to the delegate
 * field for that event, passing the arguments on unchanged. A field left null means the call does
 * nothing, so events with no subscriber are dropped silently. The fields are public, so any code
 * holding the helper can set or clear them.
 */
namespace PERCENTLib {
    using System.Runtime.InteropServices;

    [ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class _DPercentEvents_SinkHelper : _DPercentEvents {
        /// <summary>
        /// Every delegate field starts null in the constructor and is read only by the matching
        /// event method below.
        /// </summary>
        public _DPercentEvents_ClickEventHandler m_ClickDelegate;
        public _DPercentEvents_DblClickEventHandler m_DblClickDelegate;
        public _DPercentEvents_KeyDownEventHandler m_KeyDownDelegate;
        public _DPercentEvents_KeyPressEventHandler m_KeyPressDelegate;
        public _DPercentEvents_KeyUpEventHandler m_KeyUpDelegate;
        public _DPercentEvents_MouseDownEventHandler m_MouseDownDelegate;
        public _DPercentEvents_MouseMoveEventHandler m_MouseMoveDelegate;
        public _DPercentEvents_MouseUpEventHandler m_MouseUpDelegate;
        public _DPercentEvents_ChangeEventHandler m_ChangeDelegate;
        /// <summary>
        /// Starts at 0; no code in this class reads or changes it after construction.
        /// </summary>
        public int m_dwCookie;

        public void Click()
        {
            // The null check keeps an event with no handler from throwing a NullReferenceException
            // back into the COM caller.
            if (m_ClickDelegate != null)
                m_ClickDelegate();
        }

        public void DblClick()
        {
            if (m_DblClickDelegate != null)
                m_DblClickDelegate();
        }

        public void KeyDown(ref short keyCode, short shift)
        {
            // keyCode is passed by ref, so a handler that replaces it, for example setting it to
            // 0, changes the value the caller sees after this returns.
            if (m_KeyDownDelegate != null)
                m_KeyDownDelegate(ref keyCode, shift);
        }

        public void KeyPress(ref short keyAscii)
        {
            // Passing keyAscii by ref lets the handler's edit reach this method's caller.
            if (m_KeyPressDelegate != null)
                m_KeyPressDelegate(ref keyAscii);
        }

        public void KeyUp(ref short keyCode, short shift)
        {
            if (m_KeyUpDelegate != null)
                m_KeyUpDelegate(ref keyCode, shift);
        }

        public void MouseDown(short button, short shift, int x, int y)
        {
            // Arguments go through as received; x and y are not converted or checked here.
            if (m_MouseDownDelegate != null)
                m_MouseDownDelegate(button, shift, x, y);
        }

        public void MouseMove(short button, short shift, int x, int y)
        {
            if (m_MouseMoveDelegate != null)
                m_MouseMoveDelegate(button, shift, x, y);
        }

        public void MouseUp(short button, short shift, int x, int y)
        {
            if (m_MouseUpDelegate != null)
                m_MouseUpDelegate(button, shift, x, y);
        }

        public void Change()
        {
            if (m_ChangeDelegate != null)
                m_ChangeDelegate();
        }

        /// <summary>
        /// Internal, so only code in this assembly can create a helper; the helper starts with no
        /// handlers and cookie 0.
        /// </summary>
        internal _DPercentEvents_SinkHelper()
        {
            m_dwCookie = 0;
            m_ClickDelegate = null;
            m_DblClickDelegate = null;
            m_KeyDownDelegate = null;
            m_KeyPressDelegate = null;
            m_KeyUpDelegate = null;
            m_MouseDownDelegate = null;
            m_MouseMoveDelegate = null;
            m_MouseUpDelegate = null;
            m_ChangeDelegate = null;
        }
    }
}
