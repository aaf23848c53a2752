/*
 * Declares an IDispatch-only COM interface of sixteen void methods, each identified by a DispId
 * from 1 to 16. Because the interface is late bound through IDispatch, a call is matched by DispId
 * rather than by declaration order, so DispIds 14 and 15 can sit between lower numbers without
 * effect. Every parameter is by ref in and out, so an implementation can read a value and write a
 * new one back; several methods carry a bool such as cancel for that purpose.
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
    /// 4240 sets Dispatchable, NonExtensible and Hidden but not Dual, which fits the IDispatch-only
    /// interface type.
    /// </summary>
    [TypeLibType(4240)]
    [InterfaceType((short)2)]
    [Guid("ABA1C899-552F-417A-88D1-9E0E93EA919E")]
    [ComImport()]
    public interface __HTMLed
    {
        /// <summary>
        /// PreserveSig keeps a failing HRESULT from being raised as an exception; every method here
        /// carries it.
        /// </summary>
        [DispId(1)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Error([In()] [Out()] ref int errNo, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string errDesc);

        [DispId(2)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void FTPSuccess([In()] [Out()] ref int id, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Message);

        [DispId(3)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void FTPError([In()] [Out()] ref int errNo, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string errDesc);

        /// <summary>
        /// KeyCode, Shift and Control are all by ref, so an implementation may change them before
        /// the call returns.
        /// </summary>
        [DispId(4)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ASCIIKeyPress([In()] [Out()] ref int KeyCode, [In()] [Out()] ref bool Shift, [In()] [Out()] ref bool Control);

        /// <summary>
        /// Both byte counts are 32-bit ints passed by ref.
        /// </summary>
        [DispId(5)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void FTPTransferProgress([In()] [Out()] ref int CurrentBytes, [In()] [Out()] ref int TotalBytes);

        [DispId(6)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SpellCheckComplete([In()] [Out()] ref bool Cancelled);

        /// <summary>
        /// Toolbar and buttonName are BSTRs, index is a 16-bit short, and cancel is a writable
        /// bool.
        /// </summary>
        [DispId(7)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ToolButtonClick([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Toolbar, [In()] [Out()] ref short index, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string buttonName, [In()] [Out()] ref bool cancel);

        [DispId(8)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void MenuClick([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MenuItem, [In()] [Out()] ref bool cancel);

        [DispId(9)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void BeforeLibraryInsert([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string AssetName, [In()] [Out()] ref bool cancel);

        [DispId(10)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void BeforeCodeViewChange([In()] [Out()] ref bool CurrentlyWYSIWYG, [In()] [Out()] ref bool cancel);

        /// <summary>
        /// Its DispId of 14 sits between 10 and 11 in declaration order; only the DispId decides
        /// which call arrives here.
        /// </summary>
        [DispId(14)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void BeforeGetDocumentHTML([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string CurrentDocumentHTML);

        /// <summary>
        /// All four values, including newWord and AddThisWord, are by ref and can be rewritten by
        /// the implementation.
        /// </summary>
        [DispId(11)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SpellCheckWord([In()] [Out()] ref bool Cancelled, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string oldWord, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string newWord, [In()] [Out()] ref bool AddThisWord);

        /// <summary>
        /// CurrentElement is marshalled as an IDispatch pointer held in an object.
        /// </summary>
        [DispId(15)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DocumentClick([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object CurrentElement);

        [DispId(12)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void BeginImageUpload();

        [DispId(13)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void EndImageUpload();

        /// <summary>
        /// CancelNavigate, like cancel elsewhere here, is a by-ref bool the implementation can set.
        /// </summary>
        [DispId(16)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void BeforeNavigate([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string TheURL, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string TheFrameName, [In()] [Out()] ref bool CancelNavigate);
    }
}
