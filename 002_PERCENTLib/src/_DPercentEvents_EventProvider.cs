/*
 * Connects .NET event handlers to the Percent control's _DPercentEvents outgoing interface through
 * COM connection points. Each add wraps its one handler in a new sink helper, advises it and keeps
 * it in a list with its cookie. Each remove searches that list for the sink holding an equal
 * delegate and unadvises it. The connection point is looked up on the first add, and every add,
 * remove and Dispose locks the provider, so the list and the connection point change together.
 */
namespace PERCENTLib {
    using System;
    using System.Collections.Generic;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;

    /// <summary>
    /// Gives each added handler its own _DPercentEvents_SinkHelper, advised on the control's
    /// _DPercentEvents connection point; removing the handler unadvises that sink by its cookie.
    /// </summary>
    internal sealed class _DPercentEvents_EventProvider : _DPercentEvents_Event, IDisposable {
        private IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Found on the first add and kept until Dispose.
        /// </summary>
        private IConnectionPoint m_ConnectionPoint;
        /// <summary>
        /// One entry per added handler, in the order they were added; a handler added twice has two
        /// entries and two cookies.
        /// </summary>
        private List<_DPercentEvents_SinkHelper> m_aEventSinkHelpers = new List<_DPercentEvents_SinkHelper>();

        public _DPercentEvents_EventProvider(object pointContainer)
        {
            // The cast throws InvalidCastException here, at construction, if the object does not
            // implement IConnectionPointContainer, rather than on the first add.
            m_ConnectionPointContainer = (IConnectionPointContainer) pointContainer;
        }

        public event _DPercentEvents_ClickEventHandler Click
        {
            // Only the Click field is set, so this sink forwards nothing but Click; each of the
            // other event accessors follows the same pattern with its own field.
            add { Advise(new _DPercentEvents_SinkHelper { m_ClickDelegate = value }); }
            // The null check skips sinks made for other events, whose Click field is empty; Equals
            // compares target and method, so a newly built delegate for the same method and target
            // also matches.
            remove { Unadvise(sink => sink.m_ClickDelegate != null && sink.m_ClickDelegate.Equals(value)); }
        }

        public event _DPercentEvents_DblClickEventHandler DblClick
        {
            add { Advise(new _DPercentEvents_SinkHelper { m_DblClickDelegate = value }); }
            remove { Unadvise(sink => sink.m_DblClickDelegate != null && sink.m_DblClickDelegate.Equals(value)); }
        }

        public event _DPercentEvents_KeyDownEventHandler KeyDown
        {
            add { Advise(new _DPercentEvents_SinkHelper { m_KeyDownDelegate = value }); }
            remove { Unadvise(sink => sink.m_KeyDownDelegate != null && sink.m_KeyDownDelegate.Equals(value)); }
        }

        public event _DPercentEvents_KeyPressEventHandler KeyPress
        {
            add { Advise(new _DPercentEvents_SinkHelper { m_KeyPressDelegate = value }); }
            remove { Unadvise(sink => sink.m_KeyPressDelegate != null && sink.m_KeyPressDelegate.Equals(value)); }
        }

        public event _DPercentEvents_KeyUpEventHandler KeyUp
        {
            add { Advise(new _DPercentEvents_SinkHelper { m_KeyUpDelegate = value }); }
            remove { Unadvise(sink => sink.m_KeyUpDelegate != null && sink.m_KeyUpDelegate.Equals(value)); }
        }

        public event _DPercentEvents_MouseDownEventHandler MouseDown
        {
            add { Advise(new _DPercentEvents_SinkHelper { m_MouseDownDelegate = value }); }
            remove { Unadvise(sink => sink.m_MouseDownDelegate != null && sink.m_MouseDownDelegate.Equals(value)); }
        }

        public event _DPercentEvents_MouseMoveEventHandler MouseMove
        {
            add { Advise(new _DPercentEvents_SinkHelper { m_MouseMoveDelegate = value }); }
            remove { Unadvise(sink => sink.m_MouseMoveDelegate != null && sink.m_MouseMoveDelegate.Equals(value)); }
        }

        public event _DPercentEvents_MouseUpEventHandler MouseUp
        {
            add { Advise(new _DPercentEvents_SinkHelper { m_MouseUpDelegate = value }); }
            remove { Unadvise(sink => sink.m_MouseUpDelegate != null && sink.m_MouseUpDelegate.Equals(value)); }
        }

        public event _DPercentEvents_ChangeEventHandler Change
        {
            add { Advise(new _DPercentEvents_SinkHelper { m_ChangeDelegate = value }); }
            remove { Unadvise(sink => sink.m_ChangeDelegate != null && sink.m_ChangeDelegate.Equals(value)); }
        }

        /// <summary>
        /// The sink already holds its delegate when it is advised, so an event fired while
        /// connecting is not lost.
        /// </summary>
        private void Advise(_DPercentEvents_SinkHelper sink)
        {
            lock (this)
            {
                if (m_ConnectionPoint == null)
                {
                    Guid riid = typeof(_DPercentEvents).GUID;
                    // The GUID of _DPercentEvents selects the connection point; it is stored in
                    // the field and reused by every later add, remove and Dispose.
                    m_ConnectionPointContainer.FindConnectionPoint(ref riid, out m_ConnectionPoint);
                }
                // The cookie the control hands back is written straight into the sink, and it is
                // the value Unadvise and Dispose later pass back.
                m_ConnectionPoint.Advise(sink, out sink.m_dwCookie);
                // Added only after Advise returns, so if Advise throws, the list never holds a
                // sink without a cookie.
                m_aEventSinkHelpers.Add(sink);
            }
        }

        /// <summary>
        /// Unadvises the first sink that holds the handler; a handler that was never added is
        /// ignored.
        /// </summary>
        private void Unadvise(Predicate<_DPercentEvents_SinkHelper> holds)
        {
            lock (this)
            {
                // FindIndex returns -1 when no sink matches, for example when a handler is removed
                // twice after a single add.
                int i = m_aEventSinkHelpers.FindIndex(holds);
                if (i < 0)
                    return;
                // With a handler added twice, each removal takes out one entry, the earliest one.
                m_ConnectionPoint.Unadvise(m_aEventSinkHelpers[i].m_dwCookie);
                m_aEventSinkHelpers.RemoveAt(i);
            }
        }

        /// <summary>
        /// Called when the control is released: every sink still advised is unadvised.
        /// </summary>
        public void Dispose()
        {
            lock (this)
            {
                // When nothing was ever added, the list is empty, so this loop never reaches the
                // connection point while it is still null.
                foreach (_DPercentEvents_SinkHelper sink in m_aEventSinkHelpers)
                    m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                m_aEventSinkHelpers.Clear();
                // The runtime callable wrapper is released only when the point is a real COM
                // object; a managed implementation is left alone.
                if (m_ConnectionPoint != null && Marshal.IsComObject(m_ConnectionPoint))
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                // Cleared so that a later add would look the connection point up again.
                m_ConnectionPoint = null;
            }
        }
    }
}
