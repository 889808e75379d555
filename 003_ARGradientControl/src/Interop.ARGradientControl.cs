/*
 * Declares the interop types for the control: two value enums, a hidden property interface, the
 * ARGradient interface bound to ARGradientClass, and the event plumbing. Adding a handler through
 * __ARGradient_Event reaches __ARGradient_EventProvider, which wraps the handler in a new
 * __ARGradient_SinkHelper and advises that sink on the control's connection point for
 * __ARGradient. The control then calls the sink's methods, and these forward to the one delegate
 * the sink holds. The provider's sink list and connection point are shared state guarded by one
 * lock. Removing a handler or disposing the provider unadvises sinks by their cookies.
 */
namespace ARGradientControl {
    

    /// <summary>
    /// BorderSt is passed to and from the control as a 4-byte integer. The Guid identifies the enum
    /// in the type library.
    /// </summary>
    [System.Runtime.InteropServices.Guid("94F7E279-F78A-11D1-9587-0000B43369D3")]
    public enum BorderSt {
        None = 0,
        FixedSingle = 1,
    }

    /// <summary>
    /// Numbering starts at 1, so default(Orientation), which is 0, is not a named member. An
    /// unassigned Orientation field therefore matches none of these cases.
    /// </summary>
    [System.Runtime.InteropServices.Guid("94F7E27A-F78A-11D1-9587-0000B43369D3")]
    public enum Orientation {
        TopBottom = 1,
        LeftRight = 2,
        BottomTop = 3,
        RightLeft = 4,
    }

    /// <summary>
    /// Receives the control's event calls for a single handler. ClassInterface None means COM sees
    /// only __ARGradient on it, which is the interface Advise connects.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public sealed class __ARGradient_SinkHelper : __ARGradient {
        
        /// <summary>
        /// Each add accessor in the provider sets exactly one of these four delegate fields, and
        /// the other three stay null. The null checks make the sink ignore events it was not
        /// created for.
        /// </summary>
        public __ARGradient_ClickEventHandler m_ClickDelegate;

        public __ARGradient_MouseDownEventHandler m_MouseDownDelegate;

        public __ARGradient_MouseMoveEventHandler m_MouseMoveDelegate;

        public __ARGradient_MouseUpEventHandler m_MouseUpDelegate;

        /// <summary>
        /// The cookie returned by IConnectionPoint.Advise is the only key Unadvise accepts. It is 0
        /// until the sink has been advised.
        /// </summary>
        public int m_dwCookie;

        /// <summary>
        /// Invoked by the control when it fires Click. With a null delegate this returns without
        /// effect.
        /// </summary>
        public void Click() {
            if ((m_ClickDelegate != null)) {
                m_ClickDelegate();
            }
        }

        /// <summary>
        /// The four arguments are passed by ref, so a change a handler makes to a, b, c or d
        /// reaches the control's copy.
        /// </summary>
        public void MouseDown(ref short a, ref short b, ref float c, ref float d) {
            if ((m_MouseDownDelegate != null)) {
                m_MouseDownDelegate(ref a, ref b, ref c, ref d);
            }
        }

        public void MouseMove(ref short a, ref short b, ref float c, ref float d) {
            if ((m_MouseMoveDelegate != null)) {
                m_MouseMoveDelegate(ref a, ref b, ref c, ref d);
            }
        }

        public void MouseUp(ref short a, ref short b, ref float c, ref float d) {
            if ((m_MouseUpDelegate != null)) {
                m_MouseUpDelegate(ref a, ref b, ref c, ref d);
            }
        }

        /// <summary>
        /// Internal, so only this assembly creates sinks. The provider makes one sink per added
        /// handler.
        /// </summary>
        internal __ARGradient_SinkHelper() {
            this.m_dwCookie = 0;
            this.m_ClickDelegate = null;
            this.m_MouseDownDelegate = null;
            this.m_MouseMoveDelegate = null;
            this.m_MouseUpDelegate = null;
        }
    }

    /// <summary>
    /// A hidden COM interface with the same property accessors and DispIds as ARGradientClass. Its
    /// getter and setter for each property share one DispId.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("94F7E277-F78A-11D1-9587-0000B43369D3")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public interface ARGradient___v0 {
        
        [System.Runtime.InteropServices.DispId(1745027076)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        uint get_Color();
        
        [System.Runtime.InteropServices.DispId(1745027076)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_Color([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        
        [System.Runtime.InteropServices.DispId(1745027075)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        BorderSt get_Border();
        
        [System.Runtime.InteropServices.DispId(1745027075)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_Border([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref BorderSt p0);
        
        [System.Runtime.InteropServices.DispId(1745027074)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        Orientation get_Orientation();
        
        [System.Runtime.InteropServices.DispId(1745027074)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_Orientation([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref Orientation p0);
        
        [System.Runtime.InteropServices.DispId(1745027073)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_MoveForm();
        
        [System.Runtime.InteropServices.DispId(1745027073)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_MoveForm([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool p0);
        
        [System.Runtime.InteropServices.DispId(1745027072)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        uint get_FinColor();
        
        [System.Runtime.InteropServices.DispId(1745027072)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_FinColor([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        
        /// <summary>
        /// Hidden from type-library browsers, but still callable.
        /// </summary>
        [System.Runtime.InteropServices.DispId(-552)]
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void About();
        
        [System.Runtime.InteropServices.DispId(1610809362)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Refresh();
        
        [System.Runtime.InteropServices.DispId(1745027097)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        VBRUN.AlignmentConstants get_Alignment();
        
        [System.Runtime.InteropServices.DispId(1745027097)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_Alignment([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref VBRUN.AlignmentConstants p0);
        
        [System.Runtime.InteropServices.DispId(1745027096)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_Caption();
        
        [System.Runtime.InteropServices.DispId(1745027096)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_Caption([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        
        [System.Runtime.InteropServices.DispId(1745027095)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        stdole.StdFont get_Font();
        
        [System.Runtime.InteropServices.DispId(1745027095)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_Font([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref stdole.StdFont p0);
        
        [System.Runtime.InteropServices.DispId(1745027094)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        uint get_ForeColor();
        
        [System.Runtime.InteropServices.DispId(1745027094)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ForeColor([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        
        /// <summary>
        /// A byte return, so the step count ranges from 0 to 255.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027093)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte get_GradientSteps();
        
        [System.Runtime.InteropServices.DispId(1745027093)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_GradientSteps([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref byte p0);
        
        [System.Runtime.InteropServices.DispId(1745027092)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_ShowCaption();
        
        [System.Runtime.InteropServices.DispId(1745027092)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ShowCaption([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool p0);
        
        [System.Runtime.InteropServices.DispId(1745027091)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        enARGRVerticalAlignment get_VerticalAlignment();
        
        [System.Runtime.InteropServices.DispId(1745027091)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_VerticalAlignment([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref enARGRVerticalAlignment p0);
    }

    /// <summary>
    /// The class interface of the control: creating it creates ARGradientClass, and it carries
    /// both the properties and the events.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("1E63D81E-2A39-47F5-96A5-EB805A3C8E8D")]
    [System.Runtime.InteropServices.CoClass(typeof(ARGradientClass))]
    public interface ARGradient : _ARGradient, __ARGradient_Event {
    }

    /// <summary>
    /// Managed events of the outgoing interface; the runtime hands adds and removes to the event
    /// provider named here.
    /// </summary>
    [System.Runtime.InteropServices.ComEventInterface(typeof(__ARGradient), typeof(__ARGradient_EventProvider))]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    [System.Runtime.InteropServices.ComVisible(false)]
    public interface __ARGradient_Event {
        
        /// <summary>
        /// Each add or remove of these events goes to __ARGradient_EventProvider, as named by the
        /// ComEventInterface attribute above.
        /// </summary>
        event __ARGradient_ClickEventHandler Click;
        
        /// <summary>
        /// MouseDown, MouseMove and MouseUp handlers share one shape: two shorts and two floats,
        /// all passed by ref, matching the sink helper's methods.
        /// </summary>
        event __ARGradient_MouseDownEventHandler MouseDown;
        
        event __ARGradient_MouseMoveEventHandler MouseMove;
        
        event __ARGradient_MouseUpEventHandler MouseUp;
    }

    /// <summary>
    /// Each handler added gets its own sink, advised on the control's __ARGradient connection
    /// point; removing the handler unadvises that sink by its cookie.
    /// </summary>
    internal sealed class __ARGradient_EventProvider : __ARGradient_Event, System.IDisposable {
        
        /// <summary>
        /// Set once in the constructor. All connection-point lookups go through it.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;

        /// <summary>
        /// Found on the first add, and kept until Dispose.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;

        /// <summary>
        /// Holds the advised sinks in the order they were added, and duplicates are allowed. Adding
        /// the same handler twice creates two sinks and two advises, so the handler runs twice per
        /// event until it is removed twice.
        /// </summary>
        private System.Collections.Generic.List<__ARGradient_SinkHelper> m_aEventSinkHelpers = new System.Collections.Generic.List<__ARGradient_SinkHelper>();

        /// <summary>
        /// The cast throws InvalidCastException if the object does not expose
        /// IConnectionPointContainer. Finding the connection point waits until the first handler is
        /// added.
        /// </summary>
        public __ARGradient_EventProvider(object pointContainer) {
            this.m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(pointContainer));
        }

        /// <summary>
        /// Every add creates a fresh sink, even for a delegate that is already attached.
        /// </summary>
        public event __ARGradient_ClickEventHandler Click {
            add {
                __ARGradient_SinkHelper sink = new __ARGradient_SinkHelper();
                sink.m_ClickDelegate = value;
                this.Advise(sink);
            }
            remove {
                // Delegate Equals compares the target and the method. A different delegate
                // instance for the same method on the same object still matches and removes that
                // sink.
                this.Unadvise(delegate(__ARGradient_SinkHelper sink) { return ((sink.m_ClickDelegate != null) && sink.m_ClickDelegate.Equals(value)); });
            }
        }

        public event __ARGradient_MouseDownEventHandler MouseDown {
            add {
                __ARGradient_SinkHelper sink = new __ARGradient_SinkHelper();
                sink.m_MouseDownDelegate = value;
                this.Advise(sink);
            }
            remove {
                this.Unadvise(delegate(__ARGradient_SinkHelper sink) { return ((sink.m_MouseDownDelegate != null) && sink.m_MouseDownDelegate.Equals(value)); });
            }
        }

        public event __ARGradient_MouseMoveEventHandler MouseMove {
            add {
                __ARGradient_SinkHelper sink = new __ARGradient_SinkHelper();
                sink.m_MouseMoveDelegate = value;
                this.Advise(sink);
            }
            remove {
                this.Unadvise(delegate(__ARGradient_SinkHelper sink) { return ((sink.m_MouseMoveDelegate != null) && sink.m_MouseMoveDelegate.Equals(value)); });
            }
        }

        public event __ARGradient_MouseUpEventHandler MouseUp {
            add {
                __ARGradient_SinkHelper sink = new __ARGradient_SinkHelper();
                sink.m_MouseUpDelegate = value;
                this.Advise(sink);
            }
            remove {
                this.Unadvise(delegate(__ARGradient_SinkHelper sink) { return ((sink.m_MouseUpDelegate != null) && sink.m_MouseUpDelegate.Equals(value)); });
            }
        }

        /// <summary>
        /// The delegate is set before Advise, so an event fired while connecting is not lost.
        /// </summary>
        private void Advise(__ARGradient_SinkHelper sink) {
            // Add, remove and Dispose all lock this same object, so list changes and cookie
            // handling never overlap across threads.
            lock (this) {
                if ((this.m_ConnectionPoint == null)) {
                    // Asks for the connection point of __ARGradient, the outgoing interface that
                    // the sink helper implements.
                    System.Guid riid = typeof(__ARGradient).GUID;
                    this.m_ConnectionPointContainer.FindConnectionPoint(ref riid, out this.m_ConnectionPoint);
                }
                // Advise runs before the sink is added to the list. If it throws, the sink is
                // never listed, so every listed sink holds a cookie the connection point issued.
                this.m_ConnectionPoint.Advise(sink, out sink.m_dwCookie);
                this.m_aEventSinkHelpers.Add(sink);
            }
        }

        /// <summary>
        /// Unadvises the first sink that holds the handler; a handler never added is ignored.
        /// </summary>
        private void Unadvise(System.Predicate<__ARGradient_SinkHelper> holds) {
            lock (this) {
                // In insertion order, so for a handler added twice, the older sink is found and
                // removed first.
                int i = this.m_aEventSinkHelpers.FindIndex(holds);
                if ((i >= 0)) {
                    // A listed sink implies an earlier successful Advise, so m_ConnectionPoint is
                    // set here. Unadvise runs before RemoveAt, so if it throws, the sink stays in
                    // the list.
                    this.m_ConnectionPoint.Unadvise(this.m_aEventSinkHelpers[i].m_dwCookie);
                    this.m_aEventSinkHelpers.RemoveAt(i);
                }
            }
        }

        /// <summary>
        /// Called when the control is released: every sink still advised is unadvised.
        /// </summary>
        public void Dispose() {
            lock (this) {
                foreach (__ARGradient_SinkHelper sink in this.m_aEventSinkHelpers) {
                    // This loop has work only when sinks are listed, and in that case
                    // m_ConnectionPoint was set by Advise.
                    this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                }
                this.m_aEventSinkHelpers.Clear();
                if (((this.m_ConnectionPoint != null) && System.Runtime.InteropServices.Marshal.IsComObject(this.m_ConnectionPoint))) {
                    // Releases the runtime's reference to the connection point. The container is
                    // still held, so a later add looks the connection point up again.
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                }
                this.m_ConnectionPoint = null;
            }
        }
    }
}
