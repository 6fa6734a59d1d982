/*
 * The object given to the connection point in AxTeeChartFrm.CreateSink, which keeps a reference to
 * the control that created it.
 */
namespace AxTeeChart5VBCtl
{
    using System.Runtime.InteropServices;

    [ClassInterface(ClassInterfaceType.None)]
    public class AxTeeChartFrmEventMulticaster : TeeChart5VBCtl.__TeeChartFrm
    {
    
        private AxTeeChartFrm parent;
    
        public AxTeeChartFrmEventMulticaster(AxTeeChartFrm parent)
        {
            this.parent = parent;
        }
    }
}
