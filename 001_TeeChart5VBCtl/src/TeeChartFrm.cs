namespace TeeChart5VBCtl
{
    using System.Runtime.InteropServices;


    /// <summary>
    /// The coclass interface: it shares the default interface's GUID, and CoClass lets
    /// "new TeeChartFrm()" create a TeeChartFrmClass.
    /// </summary>
    [ComImport, Guid("A97CDEA3-248C-11D6-959D-006008A7EED4"), CoClass(typeof(TeeChartFrmClass))]
    public interface TeeChartFrm : _TeeChartFrm, __TeeChartFrm_Event
    {
    }
}
