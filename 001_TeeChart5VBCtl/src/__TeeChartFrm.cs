namespace TeeChart5VBCtl
{
    using System.Runtime.InteropServices;


    /// <summary>
    /// The control's event source interface; its GUID is the IID that the event provider passes
    /// to FindConnectionPoint.
    /// </summary>
    [ComImport, Guid("A97CDEA5-248C-11D6-959D-006008A7EED4"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    public interface __TeeChartFrm
    {
    }
}
