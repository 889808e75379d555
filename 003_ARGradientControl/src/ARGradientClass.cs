/*
 * Declares the managed class for a COM control. Every property and method has no managed body and
 * is forwarded by the runtime to the COM object created under the class's Guid. Each property is a
 * get_/set_ method pair that shares one DispId, and each setter takes its value by ref. Events are
 * listed through __ARGradient_Event, and the runtime wires them to a connection-point provider.
 */
namespace ARGradientControl
{
  using System;
  using System.Runtime.CompilerServices;
  using System.Runtime.InteropServices;

  /// <summary>
  /// ClassInterfaceType.None means no class interface is generated, so callers reach these members
  /// through the listed interfaces. ComSourceInterfaces names __ARGradient as the outgoing
  /// interface that the control fires events on. The FControl flag marks the type as a control in
  /// the type library.
  /// </summary>
  [ClassInterface(ClassInterfaceType.None)]
  [ComSourceInterfaces(typeof(__ARGradient))]
  [Guid("94F7E278-F78A-11D1-9587-0000B43369D3")]
  [TypeLibType(TypeLibTypeFlags.FControl)]
  [ComImport]
  public class ARGradientClass : _ARGradient, ARGradient, __ARGradient_Event
  {
    /// <summary>
    /// The getter and setter share DispId 1745027076, so COM late binding sees them as a single
    /// property, Color. OLE_COLOR travels as a plain uint.
    /// </summary>
    [return: ComAliasName("stdole.OLE_COLOR")]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027076)]
    public virtual extern uint get_Color();
    /// <summary>
    /// The In/Out ref means the value is marshaled in and then copied back, so the caller must pass
    /// a variable, not a literal.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027076)]
    public virtual extern void set_Color([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
    /// <summary>
    /// The enum crosses as a 4-byte integer, so any int the control returns comes back cast to
    /// BorderSt, even one that is not a named member.
    /// </summary>
    [return: MarshalAs(UnmanagedType.I4)]
    [DispId(1745027075)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern BorderSt get_Border();
    [DispId(1745027075)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void set_Border([In, Out, MarshalAs(UnmanagedType.I4)] ref BorderSt p0);
    [return: MarshalAs(UnmanagedType.I4)]
    [DispId(1745027074)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern Orientation get_Orientation();
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027074)]
    public virtual extern void set_Orientation([In, Out, MarshalAs(UnmanagedType.I4)] ref Orientation p0);
    /// <summary>
    /// VariantBool marshals true as -1 and false as 0, the COM VARIANT_BOOL convention, rather than
    /// as a 1-byte bool.
    /// </summary>
    [return: MarshalAs(UnmanagedType.VariantBool)]
    [DispId(1745027073)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern bool get_MoveForm();
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027073)]
    public virtual extern void set_MoveForm([In, Out, MarshalAs(UnmanagedType.VariantBool)] ref bool p0);
    [return: ComAliasName("stdole.OLE_COLOR")]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027072)]
    public virtual extern uint get_FinColor();
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027072)]
    public virtual extern void set_FinColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);

    /// <summary>
    /// FHidden hides About from type-library browsers, but it can still be called.
    /// </summary>
    [TypeLibFunc(TypeLibFuncFlags.FHidden)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(-552)]
    public virtual extern void About();
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809362)]
    public virtual extern void Refresh();
    /// <summary>
    /// No MarshalAs is given, so the VBRUN enum uses default enum marshaling.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027097)]
    public virtual extern VBRUN.AlignmentConstants get_Alignment();
    [DispId(1745027097)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void set_Alignment([In, Out] ref VBRUN.AlignmentConstants p0);
    /// <summary>
    /// The caption crosses as a BSTR; the marshaler allocates and frees the COM string on each
    /// call.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027096)]
    [return: MarshalAs(UnmanagedType.BStr)]
    public virtual extern string get_Caption();
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027096)]
    public virtual extern void set_Caption([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
    /// <summary>
    /// The font crosses as a COM interface pointer to a stdole.StdFont object rather than as a
    /// copied value.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027095)]
    [return: MarshalAs(UnmanagedType.Interface)]
    public virtual extern stdole.StdFont get_Font();
    [DispId(1745027095)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void set_Font([In, Out, MarshalAs(UnmanagedType.Interface)] ref stdole.StdFont p0);
    [return: ComAliasName("stdole.OLE_COLOR")]
    [DispId(1745027094)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern uint get_ForeColor();
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027094)]
    public virtual extern void set_ForeColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
    /// <summary>
    /// Marshaled as an unsigned byte, so the step count is limited to 0 through 255.
    /// </summary>
    [DispId(1745027093)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.U1)]
    public virtual extern byte get_GradientSteps();
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027093)]
    public virtual extern void set_GradientSteps([In, Out, MarshalAs(UnmanagedType.U1)] ref byte p0);
    [return: MarshalAs(UnmanagedType.VariantBool)]
    [DispId(1745027092)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern bool get_ShowCaption();
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027092)]
    public virtual extern void set_ShowCaption([In, Out, MarshalAs(UnmanagedType.VariantBool)] ref bool p0);
    [return: MarshalAs(UnmanagedType.I4)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027091)]
    public virtual extern enARGRVerticalAlignment get_VerticalAlignment();
    [DispId(1745027091)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern void set_VerticalAlignment([In, Out, MarshalAs(UnmanagedType.I4)] ref enARGRVerticalAlignment p0);

    /// <summary>
    /// Events have no managed bodies either: the runtime routes adding and removing a handler to
    /// __ARGradient_EventProvider through __ARGradient_Event's ComEventInterface.
    /// </summary>
    [method: MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern event __ARGradient_ClickEventHandler Click;
    [method: MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern event __ARGradient_MouseDownEventHandler MouseDown;
    [method: MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern event __ARGradient_MouseMoveEventHandler MouseMove;
    [method: MethodImpl(MethodImplOptions.InternalCall)]
    public virtual extern event __ARGradient_MouseUpEventHandler MouseUp;
  }
}
