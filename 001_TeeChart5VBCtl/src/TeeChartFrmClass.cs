/*
 * Exposes a COM class to managed code. Each extern method has no body; the runtime forwards the
 * call to the underlying COM object, matched by DispId to the same member of _TeeChartFrm. The
 * ComSourceInterfaces attribute ties its outgoing events to __TeeChartFrm, which the event
 * provider and sink helper handle.
 */
namespace TeeChart5VBCtl
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;


    [ComImport, Guid("A97CDEA4-248C-11D6-959D-006008A7EED4"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), ComSourceInterfaces("TeeChart5VBCtl.__TeeChartFrm\0\0")]
    public class TeeChartFrmClass : _TeeChartFrm, TeeChartFrm, __TeeChartFrm_Event
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60090004)]
        public virtual extern void set_SaveFile([In, MarshalAs(UnmanagedType.BStr)] string filepath, [In, MarshalAs(UnmanagedType.BStr)] string param0);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60090005)]
        public virtual extern void MySaveToFile([In, MarshalAs(UnmanagedType.BStr)] string Filepath, [MarshalAs(UnmanagedType.BStr), In] string Filename);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60090006)]
        public virtual extern void ChangeBackDrop([In, MarshalAs(UnmanagedType.BStr)] string Filename);
        /// <summary>
        /// The returned VARIANT is unmarshalled to an object, so callers must cast it to the type
        /// they expect.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60090007)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object MyStreamChart([In] short OutputType);
    }
}
