/*
 * Declares a hidden COM interface through which managed code drives a native HTML editing object.
 * It covers document markup, editing and formatting commands, file transfer settings and calls,
 * image handling, and toolbar and display flags. Every member is an InternalCall stub with no
 * managed body, so the runtime forwards each call to the native object. With no InterfaceType
 * attribute the interface counts as dual. Early-bound calls therefore go through vtable slots
 * taken in declaration order, while the DispId values serve late-bound IDispatch callers. Strings
 * cross as BSTRs, object-typed values as VARIANTs or IDispatch pointers, and most parameters are
 * by reference so the native side can write back into them.
 */
namespace lorbeVia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// When a COM object is cast to this interface, the runtime asks it for the identifier in the
    /// Guid, so the cast succeeds only if the native object answers a QueryInterface for it.
    /// ComImport means the type has no managed implementation. FHidden only hides the interface
    /// from type library browsers and does not limit calls.
    /// </summary>
    [Guid("762128F6-74A5-4EE2-A65A-9632E23AE860"), ComImport, TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface HTMLed___v2
    {
        /// <summary>
        /// The runtime treats a special-name method with this name pattern as a placeholder that
        /// reserves vtable slots without producing a callable member. That shifts every member
        /// below onto later positions of the native interface. Removing or moving this line would
        /// bind each following call to the wrong native function.
        /// </summary>
        [SpecialName]
        void _VtblGap7_482();
        /// <summary>
        /// Both accessors marshal the value as a raw IDispatch pointer. The getter wraps the
        /// returned pointer in a runtime callable wrapper typed only as object, so callers reach
        /// its members by late binding or by casting to a matching COM interface. The setter needs
        /// a value the runtime can expose through IDispatch.
        /// </summary>
        [DispId(0x6803002c)]
        object DOM
        {
            [return: MarshalAs(UnmanagedType.IDispatch)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002c)]
            get;
            [param: In, MarshalAs(UnmanagedType.IDispatch)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002c)]
            set;
        }
        /// <summary>
        /// Only a getter is declared, so assigning this property from managed code does not
        /// compile. The returned interface pointer is wrapped and cast to clsDirectoryItem.
        /// </summary>
        [DispId(0x6803002b)]
        clsDirectoryItem DirectoryItem
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002b)]
            get;
        }
        /// <summary>
        /// Both integers are in/out by reference, so callers must pass variables, and the native
        /// call may rewrite their values. The returned BSTR is copied into a managed string, and
        /// the marshaler frees the native copy.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030033)]
        string selectText([In, Out] ref int SelStartPos, [In, Out] ref int SelLength);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030042)]
        void insert_Form();
        /// <summary>
        /// The two tags travel as in/out BSTRs. After the call, each variable holds whatever string
        /// the native side left in it, which need not match what was passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030051)]
        void FormatSelection([In, MarshalAs(UnmanagedType.BStr), Out] ref string OpeningTag, [In, MarshalAs(UnmanagedType.BStr), Out] ref string ClosingTag);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030066)]
        void RevertToOriginal();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030078)]
        void scrollToBottom();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030079)]
        void scrollToTop();
        /// <summary>
        /// Optional plus DefaultParameterValue lets C# callers leave out either argument. On a COM
        /// import, C# also lets them drop the ref keyword and supplies temporaries. Omitted values
        /// arrive as an empty string and false, so the native side cannot tell an omitted URL from
        /// an explicit empty one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030080)]
        void Open_document([In, MarshalAs(UnmanagedType.BStr), Out, Optional, DefaultParameterValue("")] ref string strURL, [In, Out, Optional, DefaultParameterValue(false)] ref bool openEntireDoc);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030081)]
        void indent_document();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030082)]
        void unindent_document();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030083)]
        void strike_document();
        /// <summary>
        /// The omitted-argument defaults differ from Open_document: bEntireDocument arrives as true
        /// here, while openEntireDoc arrives as false there.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030084)]
        void Save_document([In, MarshalAs(UnmanagedType.BStr), Out, Optional, DefaultParameterValue("")] ref string strFilename, [In, Out, Optional, DefaultParameterValue(true)] ref bool bEntireDocument);
        /// <summary>
        /// An omitted DontShowDialog arrives as false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030085)]
        void print_Document([In, Out, Optional, DefaultParameterValue(false)] ref bool DontShowDialog);
        /// <summary>
        /// This parameterless command and the similar ones after it return nothing. A managed
        /// caller learns of a native failure only through the COMException that the runtime raises
        /// from a failing HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030086)]
        void cut_document();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030087)]
        void copy_document();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030088)]
        void paste_document();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030089)]
        void bold_document();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008a)]
        void italic_document();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008b)]
        void underline_document();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008c)]
        void undo_document();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008d)]
        void redo_document();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008e)]
        void Left_Justify();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008f)]
        void Center_justify();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030090)]
        void Right_justify();
        /// <summary>
        /// The path is marshaled as a VARIANT. Because it is Optional with no
        /// DefaultParameterValue, a C# call that omits it passes Type.Missing, which arrives as the
        /// COM "parameter not found" variant rather than as an empty value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030091)]
        void Insert_Image([In, Optional, MarshalAs(UnmanagedType.Struct), Out] ref object localImagePath);
        /// <summary>
        /// An omitted ImageURL arrives as an empty string. A caller-supplied variable may be
        /// rewritten because the parameter is in/out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030092)]
        void insertImageFromURL([In, MarshalAs(UnmanagedType.BStr), Out, Optional, DefaultParameterValue("")] ref string ImageURL);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030094)]
        void Table_Document();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030095)]
        void insert_HR();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030096)]
        void insert_Link();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030097)]
        void numbered_list();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030098)]
        void unnumbered_list();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030099)]
        void change_Font();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003009a)]
        void show_Code();
        /// <summary>
        /// These TypeLibFunc flags mark the property as bindable, as asking before edits, and as
        /// the default bound and user-interface member. They are metadata for tools and data
        /// binding, and they do not change how a managed call is dispatched. As with every member
        /// here, the vtable slot follows declaration order, not the DispId, which need not be
        /// ascending.
        /// </summary>
        [DispId(0x6803002a)]
        string DocumentHTML
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FImmediateBind | TypeLibFuncFlags.FUiDefault | TypeLibFuncFlags.FDefaultBind | TypeLibFuncFlags.FDisplayBind | TypeLibFuncFlags.FRequestEdit | TypeLibFuncFlags.FBindable), DispId(0x6803002a)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FImmediateBind | TypeLibFuncFlags.FUiDefault | TypeLibFuncFlags.FDefaultBind | TypeLibFuncFlags.FDisplayBind | TypeLibFuncFlags.FRequestEdit | TypeLibFuncFlags.FBindable), DispId(0x6803002a)]
            set;
        }
        /// <summary>
        /// By default a bool on a COM interface method marshals as a VARIANT_BOOL, both for the
        /// by-reference argument and for the return value. Native true (-1) and false (0) map to
        /// the managed values, and the native side may rewrite bBR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300a4)]
        bool sendCR([In, Out] ref bool bBR);
        /// <summary>
        /// Only a getter is declared, so the value can be read but not assigned from managed code.
        /// </summary>
        [DispId(0x68030029)]
        int hwnd
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030029)]
            get;
        }
        /// <summary>
        /// The transfer settings that follow are plain get/put pairs. Each accessor occupies its
        /// own vtable slot, getter before setter, so reordering accessors or properties misbinds
        /// calls just as reordering methods does.
        /// </summary>
        [DispId(0x68030028)]
        string FTPHost
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030028)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030028)]
            set;
        }
        [DispId(0x68030027)]
        string FTPUser
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030027)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030027)]
            set;
        }
        [DispId(0x68030026)]
        string FTPPassword
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030026)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030026)]
            set;
        }
        [DispId(0x68030025)]
        string FTPInitDir
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030025)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030025)]
            set;
        }
        [DispId(0x68030024)]
        string FTPSaveToURL
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030024)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030024)]
            set;
        }
        /// <summary>
        /// Like the other bool properties below, the value crosses as a VARIANT_BOOL in both
        /// directions.
        /// </summary>
        [DispId(0x68030023)]
        bool FTPPassive
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030023)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030023)]
            set;
        }
        [DispId(0x68030022)]
        string BaseURL
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030022)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030022)]
            set;
        }
        [DispId(0x68030021)]
        bool showFormToolbar
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030021)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030021)]
            set;
        }
        [DispId(0x68030020)]
        bool showFormattingToolbar1
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030020)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030020)]
            set;
        }
        [DispId(0x6803001f)]
        bool showFormattingToolbar2
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001f)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001f)]
            set;
        }
        /// <summary>
        /// Takes and returns nothing. Any failure reaches the caller only as an exception from the
        /// HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300a8)]
        void CleanUp();
        [DispId(0x6803001e)]
        string CSSText
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001e)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001e)]
            set;
        }
        [DispId(0x6803001d)]
        bool showCSSDropDown
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001d)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001d)]
            set;
        }
        [DispId(0x6803001c)]
        bool isAccessContained
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001c)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001c)]
            set;
        }
        [DispId(0x6803001b)]
        bool showDocumentBackgroundImage
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001b)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001b)]
            set;
        }
        /// <summary>
        /// The bool result is the native method's return value, separate from its HRESULT. A call
        /// can therefore return false without throwing, or throw without returning, and callers
        /// must handle both. Both paths are in/out, so the variables passed may be rewritten.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b1)]
        bool PutFileFTP([In, MarshalAs(UnmanagedType.BStr), Out] ref string LocalFile, [In, MarshalAs(UnmanagedType.BStr), Out] ref string RemoteFile);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b2)]
        bool DeleteFileFTP([In, MarshalAs(UnmanagedType.BStr), Out] ref string RemoteFile);
        /// <summary>
        /// Same marshaling as PutFileFTP: two in/out BSTRs and a VARIANT_BOOL result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b3)]
        bool GetFileFTP([In, MarshalAs(UnmanagedType.BStr), Out] ref string LocalFile, [In, MarshalAs(UnmanagedType.BStr), Out] ref string RemoteFile);
        /// <summary>
        /// Omitted arguments arrive as an empty directory and the filter "*.*". The returned
        /// interface pointer is wrapped as a clsDirectoryList, and the native side may rewrite both
        /// string variables.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b4)]
        clsDirectoryList ListFilesFTP([In, MarshalAs(UnmanagedType.BStr), Out, Optional, DefaultParameterValue("")] ref string RemoteDirectory, [In, MarshalAs(UnmanagedType.BStr), Out, Optional, DefaultParameterValue("*.*")] ref string Filter);
        /// <summary>
        /// FNonBrowsable hides this property from property browsers only. It stays readable and
        /// writable from code.
        /// </summary>
        [DispId(0x6803001a)]
        bool FTPActionInProgress
        {
            [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(0x6803001a)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(0x6803001a)]
            set;
        }
        [DispId(0x68030019)]
        bool EditorEnabled
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030019)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030019)]
            set;
        }
        [DispId(0x68030018)]
        string CustomDictionaryFilename
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030018)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030018)]
            set;
        }
        [DispId(0x68030017)]
        bool CSShttp
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030017)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030017)]
            set;
        }
        /// <summary>
        /// The enum crosses as its underlying integer. Values outside the defined members are
        /// passed through without any check on the managed side.
        /// </summary>
        [DispId(0x68030016)]
        EdBorderStyle BorderStyle
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030016)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030016)]
            set;
        }
        [DispId(0x68030015)]
        bool showDOMToolbar
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030015)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030015)]
            set;
        }
        /// <summary>
        /// Like BorderStyle, this enum is passed as a plain integer in both directions.
        /// </summary>
        [DispId(0x68030014)]
        EdHighLightStyle SelectionBorderStyle
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030014)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030014)]
            set;
        }
        [DispId(0x68030013)]
        string SelectionBorderColor
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030013)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030013)]
            set;
        }
        [DispId(0x68030012)]
        string SelectionBorderWidth
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030012)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030012)]
            set;
        }
        [DispId(0x68030011)]
        bool HighlightDOMSelection
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030011)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030011)]
            set;
        }
        [DispId(0x68030010)]
        bool HighlightDOMSelectionOnClick
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030010)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030010)]
            set;
        }
        /// <summary>
        /// Takes the same optional VARIANT as Insert_Image. An omitted argument likewise arrives as
        /// the "parameter not found" variant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b5)]
        void Insert_Image_NoFTP([In, Optional, MarshalAs(UnmanagedType.Struct), Out] ref object localImagePath);
        [DispId(0x6803000f)]
        bool UploadImages
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000f)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000f)]
            set;
        }
        [DispId(0x6803000e)]
        string LocalizationFile
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000e)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000e)]
            set;
        }
        /// <summary>
        /// The int is the native method's return value, with the HRESULT consumed by the marshaler.
        /// A failure throws instead of returning a number.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b6)]
        int UploadAllImages();
        [DispId(0x6803000d)]
        string HiddenButtons
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000d)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000d)]
            set;
        }
        [DispId(0x6803000c)]
        string HiddenContextMenus
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000c)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000c)]
            set;
        }
        [DispId(0x6803000b)]
        string LocalImageStore
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000b)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000b)]
            set;
        }
        /// <summary>
        /// Hidden from property browsers by FNonBrowsable, but fully readable and writable from
        /// code.
        /// </summary>
        [DispId(0x6803000a)]
        string DocumentText
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(0x6803000a)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(0x6803000a)]
            set;
        }
        [DispId(0x68030009)]
        string DocumentTitle
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030009)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030009)]
            set;
        }
        /// <summary>
        /// The key is passed as an in/out BSTR, so the caller's variable may come back changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b7)]
        void setLicenceKey([In, MarshalAs(UnmanagedType.BStr), Out] ref string LicKey);
        /// <summary>
        /// The HTML crosses as an in/out BSTR. The ed_InsertType enum goes by reference as a
        /// pointer to its underlying integer, so both variables may be rewritten.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b8)]
        void InsertAtCursor([In, MarshalAs(UnmanagedType.BStr), Out] ref string HTMLText, [In, Out] ref ed_InsertType insertWhere);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300ba)]
        void SpellCheck();
        [DispId(0x68030008)]
        bool ShowFTPDialog
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030008)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030008)]
            set;
        }
        /// <summary>
        /// The declaration accepts any int. No port range is enforced on the managed side, so
        /// out-of-range values reach the native object unchanged.
        /// </summary>
        [DispId(0x68030007)]
        int FTPPort
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030007)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030007)]
            set;
        }
        /// <summary>
        /// The enum is passed as its underlying integer, so undefined values are not rejected
        /// before reaching the native side.
        /// </summary>
        [DispId(0x68030006)]
        ed_FTPTransferType FTPTransferType
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030006)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030006)]
            set;
        }
        [DispId(0x68030005)]
        string FTPProxyServer
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030005)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030005)]
            set;
        }
        [DispId(0x68030004)]
        string FTPProxyBypassList
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030004)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030004)]
            set;
        }
        /// <summary>
        /// Hidden from property browsers like DocumentText and IsDirty. This does not restrict
        /// access from code.
        /// </summary>
        [DispId(0x68030003)]
        string allHTML
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(0x68030003)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(0x68030003)]
            set;
        }
        /// <summary>
        /// Writable as well as readable, so callers can clear or set the flag directly.
        /// </summary>
        [DispId(0x68030002)]
        bool IsDirty
        {
            [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(0x68030002)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(0x68030002)]
            set;
        }
        /// <summary>
        /// Returns the native count as a plain int. A failing HRESULT throws instead of producing a
        /// count.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300be)]
        int CountLocalImages();
        [DispId(0x68030001)]
        bool relativeURLs
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)]
            set;
        }
        [DispId(0x68030000)]
        bool useEnterAsBR
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)]
            set;
        }
        /// <summary>
        /// The result is a VARIANT_BOOL mapped to a managed bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300c0)]
        bool InCodeView();
        /// <summary>
        /// The result is a VARIANT unwrapped into object, so callers must check its runtime type
        /// before using it. An omitted HTMLText argument arrives as true.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300c1)]
        object GetCurrentSelection([In, Out, Optional, DefaultParameterValue(true)] ref bool HTMLText);
        /// <summary>
        /// Both cancel calls take no arguments and return nothing. Errors surface only as
        /// exceptions.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030125)]
        void SpellingCancel();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003012c)]
        void FTPCancelTransfer();
        /// <summary>
        /// This property is declared last, so it takes the final vtable slot. New members added
        /// after it would bind only if the native interface has matching slots in the same order.
        /// </summary>
        [DispId(0x6803012d)]
        bool AlwaysConvertUnicodeCharacters
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803012d)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803012d)]
            set;
        }
    }
}
