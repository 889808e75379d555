/*
 * Dispatch interface through which calls to the control's methods reach the COM object, each
 * matched by its DispId. PercentClass declares the same four methods with the same ids, so any
 * change here must be made there too.
 */
namespace PERCENTLib {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Reflection;

    [ComImport, Guid("A0ED9402-6466-11CF-BC8B-207402C10627"), TypeLibType((short) 4112), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [DefaultMember("_PortionValue")]
    public interface _DPercent {
        // Methods
        [DispId(-552), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void AboutBox();
        [DispId(0x32), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Redraw();
        [DispId(0x33), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void RedrawStatic();
        [DispId(0x31), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ShowPropertyPage();
    }
}
