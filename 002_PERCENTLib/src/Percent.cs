namespace PERCENTLib {
    using System.Runtime.InteropServices;

    /// <summary>
    /// The control's class interface: "new Percent()" creates a PercentClass, and the interface
    /// carries both the methods and the events.
    /// </summary>
    [ComImport, Guid("A0ED9402-6466-11CF-BC8B-207402C10627"), CoClass(typeof(PercentClass))]
    public interface Percent : _DPercent, _DPercentEvents_Event {
    }
}
