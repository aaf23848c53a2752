/*
 * Binds a COM coclass: new creates the COM object with this Guid, exposing _ISubclass and
 * ISubclass.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic;

namespace lorbeVia
{
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("BB4DFEFD-440A-44DC-AFC8-87A7E78E74B3")]
    [ComImport()]
    public class ISubclassClass : _ISubclass, ISubclass
    {
        /// <summary>
        /// Has no managed body; the runtime forwards the call to the COM object.
        /// </summary>
        [DispId(1610809344)]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern int WindowProc([In()] int hwnd, [In()] int iMsg, [In()] int wParam, [In()] int lParam);
    }
}
