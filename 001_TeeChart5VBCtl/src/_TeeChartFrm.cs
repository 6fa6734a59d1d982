/*
 * Declares the dual COM interface the class implements, so a caller can bind early through the
 * vtable or late through IDispatch by DispId.
 */
namespace TeeChart5VBCtl
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;


    [ComImport, TypeLibType(TypeLibTypeFlags.FOleAutomation | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible), Guid("A97CDEA3-248C-11D6-959D-006008A7EED4")]
    public interface _TeeChartFrm
    {
        /// <summary>
        /// These DispIds must match those on TeeChartFrmClass, and the members must keep this
        /// order, because early binding uses vtable slots in declaration order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60090004)]
        void set_SaveFile([MarshalAs(UnmanagedType.BStr), In] string filepath, [MarshalAs(UnmanagedType.BStr), In] string param0);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60090005)]
        void MySaveToFile([MarshalAs(UnmanagedType.BStr), In] string Filepath, [MarshalAs(UnmanagedType.BStr), In] string Filename);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60090006)]
        void ChangeBackDrop([MarshalAs(UnmanagedType.BStr), In] string Filename);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60090007)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object MyStreamChart([In] short OutputType);
    }
}
