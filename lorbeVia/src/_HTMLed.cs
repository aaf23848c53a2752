/*
 * Declares the dual COM interface of a COM object so managed code can call it; no member has a
 * body, and the runtime forwards each call to the COM object. Because the interface is dual,
 * members bind to vtable slots in declaration order, so reordering, adding or removing members
 * moves later calls onto different COM methods. Strings travel as BSTR and Variants as Struct.
 * Most parameters are ref in and out, so the callee may rewrite them. Optional parameters carry
 * defaults that C# fills in when a caller omits them.
 */
using System;
using System.Diagnostics.CodeAnalysis;
using System.Runtime;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;


namespace lorbeVia
{
	/// <summary>
	/// 4304 sets the Dispatchable, NonExtensible, Dual and Hidden type library flags; Dual is what
	/// makes the vtable position of each member matter.
	/// </summary>
	[TypeLibType(4304)]
	[Guid("07E6BDD2-D4CB-43C0-A70E-AA17797FCBC7")]
	[ComImport()]
	public interface _HTMLed
	{

        #region "VtblGap7_482"
        /// <summary>
        /// Declared with SpecialName and the _VtblGap name form, which the runtime treats as
        /// reserved vtable slots rather than a callable method. It pushes every following member
        /// further along the COM vtable, so removing or renaming it makes later calls land on the
        /// wrong COM methods.
        /// </summary>
        [SpecialName]
        void _VtblGap7_482();
		#endregion

		/// <summary>
		/// Both positions go in and out by ref, so the values the caller passes may be changed on
		/// return; the BSTR result arrives as a managed string.
		/// </summary>
		[DispId(1610809395)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		string selectText([In()] [Out()] ref int SelStartPos, [In()] [Out()] ref int SelLength);

		/// <summary>
		/// Vtable callers bind by declaration position, while late-bound IDispatch callers use the
		/// DispId, so both must stay matched to the COM type.
		/// </summary>
		[DispId(1610809410)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void insert_Form();

		/// <summary>
		/// Both tags are BSTR refs; the callee receives the caller's strings and may replace them.
		/// </summary>
		[DispId(1610809425)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void FormatSelection([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string OpeningTag, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string ClosingTag);

		[DispId(1610809446)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void RevertToOriginal();

		[DispId(1610809464)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void scrollToBottom();

		[DispId(1610809465)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void scrollToTop();

		/// <summary>
		/// When strURL and openEntireDoc are omitted, an empty string and false are passed.
		/// </summary>
		[DispId(1610809472)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Open_document([Optional()] [In()] [Out()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string strURL, [Optional()] [DefaultParameterValue(false)] [In()] [Out()] ref bool openEntireDoc);

		[DispId(1610809473)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void indent_document();

		[DispId(1610809474)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void unindent_document();

		[DispId(1610809475)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void strike_document();

		/// <summary>
		/// Unlike Open_document, bEntireDocument defaults to true when omitted; strFilename
		/// defaults to an empty string.
		/// </summary>
		[DispId(1610809476)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Save_document([Optional()] [In()] [Out()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string strFilename, [Optional()] [DefaultParameterValue(true)] [In()] [Out()] ref bool bEntireDocument);

		/// <summary>
		/// DontShowDialog defaults to false when omitted.
		/// </summary>
		[DispId(1610809477)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void print_Document([Optional()] [In()] [Out()] [DefaultParameterValue(false)] ref bool DontShowDialog);

		[DispId(1610809478)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void cut_document();

		[DispId(1610809479)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void copy_document();

		[DispId(1610809480)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void paste_document();

		[DispId(1610809481)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void bold_document();

		[DispId(1610809482)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void italic_document();

		[DispId(1610809483)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void underline_document();

		[DispId(1610809484)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void undo_document();

		[DispId(1610809485)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void redo_document();

		[DispId(1610809486)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Left_Justify();

		[DispId(1610809487)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Center_justify();

		[DispId(1610809488)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Right_justify();

		/// <summary>
		/// Optional with no default value: a caller that omits localImagePath passes Type.Missing
		/// as the Variant, which differs from the empty-string default of insertImageFromURL.
		/// </summary>
		[DispId(1610809489)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Insert_Image([Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object localImagePath);

		/// <summary>
		/// ImageURL defaults to an empty string when omitted.
		/// </summary>
		[DispId(1610809490)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void insertImageFromURL([Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string ImageURL);

		[DispId(1610809492)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Table_Document();

		[DispId(1610809493)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void insert_HR();

		[DispId(1610809494)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void insert_Link();

		[DispId(1610809495)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void numbered_list();

		[DispId(1610809496)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void unnumbered_list();

		[DispId(1610809497)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void change_Font();

		[DispId(1610809498)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void show_Code();

		/// <summary>
		/// bBR is a ref, so the callee can change it; the returned bool is a separate value.
		/// </summary>
		[DispId(1610809508)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		bool sendCR([In()] [Out()] ref bool bBR);

		[DispId(1610809512)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void CleanUp();

		/// <summary>
		/// Both paths go in as BSTR refs, local first and remote second, and a bool comes back.
		/// </summary>
		[DispId(1610809521)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		bool PutFileFTP([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string LocalFile, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string RemoteFile);

		/// <summary>
		/// Takes only the remote path, unlike PutFileFTP and GetFileFTP, which take local and
		/// remote.
		/// </summary>
		[DispId(1610809522)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		bool DeleteFileFTP([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string RemoteFile);

		/// <summary>
		/// Same argument order as PutFileFTP: local path first, remote second.
		/// </summary>
		[DispId(1610809523)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		bool GetFileFTP([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string LocalFile, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string RemoteFile);

		/// <summary>
		/// Returns a COM interface pointer typed as clsDirectoryList; when omitted, RemoteDirectory
		/// is empty and Filter is "*.*".
		/// </summary>
		[DispId(1610809524)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		clsDirectoryList ListFilesFTP([Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string RemoteDirectory, [Optional()] [DefaultParameterValue("*.*")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Filter);

		/// <summary>
		/// Same parameter shape as Insert_Image but with its own DispId, so the two bind to
		/// separate COM methods.
		/// </summary>
		[DispId(1610809525)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Insert_Image_NoFTP([Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object localImagePath);

		[DispId(1610809526)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		int UploadAllImages();

		[DispId(1610809527)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void setLicenceKey([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string LicKey);

		/// <summary>
		/// insertWhere is an ed_InsertType enum passed by ref and marshalled as its underlying
		/// integer.
		/// </summary>
		[DispId(1610809528)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void InsertAtCursor([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string HTMLText, [In()] [Out()] ref ed_InsertType insertWhere);

		[DispId(1610809530)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void SpellCheck();

		[DispId(1610809534)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		int CountLocalImages();

		[DispId(1610809536)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		bool InCodeView();

		/// <summary>
		/// Returns a Variant; HTMLText is true when omitted.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Struct)]
		[DispId(1610809537)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		object GetCurrentSelection([Optional()] [DefaultParameterValue(true)] [In()] [Out()] ref bool HTMLText);

		[DispId(1610809637)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void SpellingCancel();

		[DispId(1610809644)]
		[MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void FTPCancelTransfer();
	}
}
