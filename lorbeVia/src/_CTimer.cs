/*
 * Declares a dual COM interface that the runtime maps onto the COM object's vtable in declaration
 * order and onto its DispIds. It carries one Variant property with three accessors, an integer
 * property and a hidden parameterless method.
 */
using System;
using System.Diagnostics.CodeAnalysis;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;


namespace lorbeVia
{
    /// <summary>
    /// 4304 combines the Dispatchable, NonExtensible, Dual and Hidden type library flags.
    /// </summary>
    [TypeLibType(4304)]
    [Guid("237184B4-E878-49B6-B6F4-6E488F8617C8")]
    [ComImport()]
    public interface _CTimer
    {
        /// <summary>
        /// The three item accessors share one DispId: they are the propget, propput (let) and
        /// propputref (set) of a single property, with the Variant marshalled as Struct.
        /// </summary>
        [SpecialName]
        [DispId(1073938434)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        object get_item();
        [SpecialName]
        [DispId(1073938434)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void let_item([MarshalAs(UnmanagedType.Struct)] [In()] ref object item);

        [SpecialName]
        [DispId(1073938434)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void set_item([MarshalAs(UnmanagedType.Struct)] [In()] ref object item);

        [SpecialName]
        [DispId(1745027073)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int get_Interval();

        /// <summary>
        /// Passed by ref in and out, so the COM side may write the value back.
        /// </summary>
        [SpecialName]
        [DispId(1745027073)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void set_Interval([In()][Out()] ref int p0);
        /// <summary>
        /// Flag 64 marks this method hidden.
        /// </summary>
        [TypeLibFunc((short)64)]
        [DispId(1610809347)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void PulseTimer();
    }
}
