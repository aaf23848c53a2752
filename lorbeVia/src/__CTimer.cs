/*
 * Declares an IDispatch-only COM interface with one parameterless void method, and a delegate with
 * the same void, parameterless signature.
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
    [Guid("25A012DD-E91B-4714-9EDF-25BBCD1A13D0")]
    [InterfaceType((short)2)]
    [TypeLibType(4240)]
    [ComImport()]
    public interface __CTimer
    {
        /// <summary>
        /// PreserveSig: a failing HRESULT is not raised as an exception.
        /// </summary>
        [DispId(1)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ThatTime();
    }

    [ComVisible(false)]
    public delegate void __CTimer_ThatTimeEventHandler();
}
