/*
 * Declares a dual COM interface with one method whose four 32-bit integer arguments and integer
 * result pass by value to the COM object.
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
    [Guid("B2A250E6-EF97-4485-832A-6757BD6B3D82")]
    [TypeLibType(4304)]
    [ComImport()]
    public interface _ISubclass
    {
        /// <summary>
        /// Shares its DispId with ISubclassClass.WindowProc.
        /// </summary>
        [DispId(1610809344)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int WindowProc([In()] int hwnd, [In()] int iMsg, [In()] int wParam, [In()] int lParam);
    }
}
