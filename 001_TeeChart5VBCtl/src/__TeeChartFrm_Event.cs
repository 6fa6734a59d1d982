namespace TeeChart5VBCtl
{
    using System.Runtime.InteropServices;


    /// <summary>
    /// Ties the event interface to the provider that the runtime creates for it.
    /// </summary>
    [ComEventInterface(typeof(__TeeChartFrm), typeof(__TeeChartFrm_EventProvider)), TypeLibType(TypeLibTypeFlags.FHidden), ComVisible(false)]
    public interface __TeeChartFrm_Event
    {
    }
}
