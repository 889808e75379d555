namespace PERCENTLib {
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComVisible false keeps this delegate out of what is exported to COM.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DPercentEvents_ChangeEventHandler();
}
