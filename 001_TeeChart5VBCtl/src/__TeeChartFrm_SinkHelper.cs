/*
 * Represents one event sink on the __TeeChartFrm interface. Its m_dwCookie holds the connection
 * cookie that the event provider passes to Unadvise when it ends the subscription.
 */
namespace TeeChart5VBCtl
{
    [global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    [global::System.Runtime.InteropServices.ClassInterface(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    public sealed class __TeeChartFrm_SinkHelper : global::TeeChart5VBCtl.__TeeChartFrm
    {
        public int m_dwCookie;
        internal __TeeChartFrm_SinkHelper()
        {
            this.m_dwCookie = default(int);
        }
    }
}
