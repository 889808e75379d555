/*
 * Declares the managed COM view of a gradient ActiveX control so .NET code can drive it and
 * receive its events. The dual interface `_ARGradient` exposes properties as `get_`/`set_` method
 * pairs plus `About` and `Refresh`. The dispatch-only interface `__ARGradient` lists the mouse and
 * click events the control raises. The delegates give managed handlers the same shapes as those
 * events, and the enum supplies the vertical alignment values the properties use. No logic runs
 * here: every member maps onto an existing COM slot or dispatch ID.
 */
namespace ARGradientControl {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// `ComImport` with no `InterfaceType` makes this a dual interface, which the `FDual` flag also
    /// states, so calls bind through vtable slots in declaration order. Reordering, inserting or
    /// removing members here would send calls to the wrong native methods even though their
    /// dispatch IDs stay the same. `FHidden` keeps the interface out of type browsers.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("1E63D81E-2A39-47F5-96A5-EB805A3C8E8D")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible)]
    public interface _ARGradient {
        
        /// <summary>
        /// A getter and its setter share one dispatch ID, which is how COM pairs them into a single
        /// property; a new accessor must reuse its partner's ID. The `OLE_COLOR` alias marks the
        /// `uint` as a color value rather than a plain integer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        uint get_Color();
        
        /// <summary>
        /// Like every setter in this interface, the new value goes in by `ref` with In and Out, so
        /// it crosses as a pointer and the callee may write it back. Callers must pass a variable,
        /// not a literal.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        void set_Color([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] ref uint p0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        BorderSt get_Border();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        void set_Border([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref BorderSt p0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        Orientation get_Orientation();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        void set_Orientation([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref Orientation p0);
        
        /// <summary>
        /// `bool` here uses the default marshalling for COM methods, so it crosses the boundary as
        /// a 4-byte Win32 `BOOL`.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        bool get_MoveForm();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        void set_MoveForm([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref bool p0);
        
        /// <summary>
        /// A second color property with its own dispatch ID, marshalled the same way as
        /// `get_Color`.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        uint get_FinColor();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        void set_FinColor([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] ref uint p0);
        
        /// <summary>
        /// `FHidden` on the function hides `About` from property browsers while leaving it
        /// callable. It has a negative dispatch ID, unlike the other members here.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [System.Runtime.InteropServices.DispIdAttribute(-552)]
        void About();
        
        /// <summary>
        /// Declared as a method, not a property, so it has no getter or setter partner.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809362)]
        void Refresh();
        
        /// <summary>
        /// The return type comes from a separate referenced type library, so that library's interop
        /// assembly must be present for this interface to load.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027097)]
        VBRUN.AlignmentConstants get_Alignment();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027097)]
        void set_Alignment([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref VBRUN.AlignmentConstants p0);
        
        /// <summary>
        /// Marshalled as a `BSTR`, so the runtime frees the returned string after converting it to
        /// a managed `string`.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027096)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_Caption();
        
        /// <summary>
        /// Passing a `ref string` as a `BSTR` means a fresh `BSTR` is allocated for the call, and
        /// any string the callee writes back replaces the caller's variable.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027096)]
        void set_Caption([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        
        /// <summary>
        /// Returned as a COM interface pointer wrapped in a runtime-callable wrapper. Font changes
        /// made through it act on the control's live object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027095)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        stdole.StdFont get_Font();
        
        /// <summary>
        /// The font is passed by reference as an interface pointer, not as a copy of font settings.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027095)]
        void set_Font([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref stdole.StdFont p0);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027094)]
        [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        uint get_ForeColor();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027094)]
        void set_ForeColor([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] ref uint p0);
        
        /// <summary>
        /// `byte` limits the step count to 0 through 255. A value above 255 cannot be expressed
        /// without an explicit, truncating cast on the managed side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027093)]
        byte get_GradientSteps();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027093)]
        void set_GradientSteps([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref byte p0);
        
        /// <summary>
        /// Another `BOOL`-marshalled flag, paired by dispatch ID with `set_ShowCaption`.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027092)]
        bool get_ShowCaption();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027092)]
        void set_ShowCaption([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref bool p0);
        
        /// <summary>
        /// Uses the enum declared at the end of this namespace.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027091)]
        enARGRVerticalAlignment get_VerticalAlignment();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027091)]
        void set_VerticalAlignment([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref enARGRVerticalAlignment p0);
    }
    
    /// <summary>
    /// `InterfaceIsIDispatch` makes this a dispinterface: each call goes through
    /// `IDispatch::Invoke` by dispatch ID, so member order does not matter here but the IDs do. The
    /// control is the caller and the sink implements it, which makes this the event source
    /// interface.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("A40EF0C6-0557-4B7E-8ECC-793CE40793B6")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible)]
    public interface __ARGradient {
        
        /// <summary>
        /// The dispatch IDs 1 to 4 identify each event when the control fires it, so they must
        /// match the control's own numbering.
        /// </summary>
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        void Click();
        
        /// <summary>
        /// Button, Shift and coordinates arrive by reference, so a handler that changes them
        /// changes what the control sees after the event returns.
        /// </summary>
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        void MouseDown([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref short Button, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref short Shift, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref float x, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref float y);
        
        /// <summary>
        /// Same parameter shape and by-reference rules as `MouseDown`.
        /// </summary>
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        void MouseMove([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref short Button, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref short Shift, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref float x, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref float y);
        
        /// <summary>
        /// Same parameter shape as the other two mouse events.
        /// </summary>
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        void MouseUp([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref short Button, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref short Shift, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref float x, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref float y);
    }

    /// <summary>
    /// Hidden from COM so the delegate stays a managed-only type. It mirrors the `Click` event
    /// signature for use by wrapper classes.
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void __ARGradient_ClickEventHandler();

    /// <summary>
    /// Keeps the `ref` parameters from `MouseDown`, so a handler sees and can modify the same
    /// values the sink receives.
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void __ARGradient_MouseDownEventHandler([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref short Button, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref short Shift, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref float x, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref float y);

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void __ARGradient_MouseMoveEventHandler([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref short Button, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref short Shift, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref float x, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref float y);

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void __ARGradient_MouseUpEventHandler([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref short Button, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref short Shift, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref float x, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref float y);

    /// <summary>
    /// The GUID ties the enum to the matching type-library enumeration, so its numeric values must
    /// stay as declared.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("D6328468-2E08-4F13-A387-125D0A8FC134")]
    public enum enARGRVerticalAlignment {
        
        /// <summary>
        /// The values do not follow declaration order: `Center` is 2 and `Bottom` is 1. Code that
        /// casts or compares by number must use these explicit values.
        /// </summary>
        Top = 0,
        
        Bottom = 1,
        
        /// <summary>
        /// A value such as 3 has no named member here, but it can still be cast into this enum and
        /// passed across.
        /// </summary>
        Center = 2,
    }
}
