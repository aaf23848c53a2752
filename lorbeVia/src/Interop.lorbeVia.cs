/*
 * Declares one COM interface through which managed code calls an external component. Every member
 * is marked InternalCall with the Runtime code type, so none has a C# body: the runtime forwards
 * each call to the COM object behind a runtime callable wrapper. A caller gets that object
 * somewhere else, casts it to this interface, and then reads and writes properties or calls
 * methods. Strings cross the boundary as BSTRs and objects as IDispatch pointers or VARIANTs. Ref
 * parameters let the component write values back into the caller's variables, and the interface
 * itself holds no state.
 */
namespace lorbeVia
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// The GUID is the interface ID the runtime passes to QueryInterface when a wrapper is cast to
    /// this type. It must match the component's interface exactly, or the cast throws
    /// InvalidCastException. FHidden only hides the interface in type-library browsers. There is no
    /// InterfaceType attribute, so the interface is treated as dual and calls go through vtable
    /// slots taken in declaration order. Inserting, removing or reordering members or accessors
    /// shifts every later slot and sends calls to the wrong entry.
    /// </summary>
    [GuidAttribute("ECFCD48D-738D-4FF8-A553-C6E955FECD08")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FHidden)]
    [ComImport()]
    public interface HTMLed___v1
    {
        /// <summary>
        /// DOM
        /// </summary>
        [DispId(1745027116)]
        object DOM
        {
            // The getter returns an IDispatch pointer wrapped as a plain object. Callers must
            // reach its members by late binding, such as dynamic or reflection, or by casting it
            // to an interface it implements. The getter and setter share the property's DispId, as
            // a COM property get and put pair does.
            [DispId(1745027116)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The assigned object is passed as IDispatch, so it must be a COM object or a
            // COM-visible managed object. In marks the argument as one-way: nothing is copied back
            // to the caller after the call.
            [DispId(1745027116)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.IDispatch)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// DirectoryItem
        /// </summary>
        [DispId(1745027115)]
        clsDirectoryItem DirectoryItem
        {
            // This property has only a getter, so assigning DirectoryItem does not compile. The
            // result is marshaled as a COM interface pointer and arrives as a wrapper typed
            // clsDirectoryItem. Every call between here and the next property goes straight to its
            // vtable slot, so the methods above keep their order too.
            [DispId(1745027115)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
        }
        
        /// <summary>
        /// selectText
        /// </summary>
        [DispId(1610809395)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        string selectText([In(), Out()] ref int SelStartPos, [In(), Out()] ref int SelLength);
        
        /// <summary>
        /// insert_Form
        /// </summary>
        [DispId(1610809410)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void insert_Form();
        
        /// <summary>
        /// FormatSelection
        /// </summary>
        [DispId(1610809425)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void FormatSelection([In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string OpeningTag, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string ClosingTag);
        
        /// <summary>
        /// RevertToOriginal
        /// </summary>
        [DispId(1610809446)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void RevertToOriginal();
        
        /// <summary>
        /// scrollToBottom
        /// </summary>
        [DispId(1610809464)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void scrollToBottom();
        
        /// <summary>
        /// scrollToTop
        /// </summary>
        [DispId(1610809465)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void scrollToTop();
        
        /// <summary>
        /// Open_document
        /// </summary>
        [DispId(1610809472)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Open_document([In(), Out(), Optional(), DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string strURL, [In(), Out(), Optional(), DefaultParameterValue(false)] ref bool openEntireDoc);
        
        /// <summary>
        /// indent_document
        /// </summary>
        [DispId(1610809473)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void indent_document();
        
        /// <summary>
        /// unindent_document
        /// </summary>
        [DispId(1610809474)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void unindent_document();
        
        /// <summary>
        /// strike_document
        /// </summary>
        [DispId(1610809475)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void strike_document();
        
        /// <summary>
        /// Save_document
        /// </summary>
        [DispId(1610809476)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Save_document([In(), Out(), Optional(), DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string strFilename, [In(), Out(), Optional(), DefaultParameterValue(true)] ref bool bEntireDocument);
        
        /// <summary>
        /// print_Document
        /// </summary>
        [DispId(1610809477)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void print_Document([In(), Out(), Optional(), DefaultParameterValue(false)] ref bool DontShowDialog);
        
        /// <summary>
        /// cut_document
        /// </summary>
        [DispId(1610809478)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void cut_document();
        
        /// <summary>
        /// copy_document
        /// </summary>
        [DispId(1610809479)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void copy_document();
        
        /// <summary>
        /// paste_document
        /// </summary>
        [DispId(1610809480)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void paste_document();
        
        /// <summary>
        /// bold_document
        /// </summary>
        [DispId(1610809481)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void bold_document();
        
        /// <summary>
        /// italic_document
        /// </summary>
        [DispId(1610809482)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void italic_document();
        
        /// <summary>
        /// underline_document
        /// </summary>
        [DispId(1610809483)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void underline_document();
        
        /// <summary>
        /// undo_document
        /// </summary>
        [DispId(1610809484)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void undo_document();
        
        /// <summary>
        /// redo_document
        /// </summary>
        [DispId(1610809485)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void redo_document();
        
        /// <summary>
        /// Left_Justify
        /// </summary>
        [DispId(1610809486)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Left_Justify();
        
        /// <summary>
        /// Center_justify
        /// </summary>
        [DispId(1610809487)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Center_justify();
        
        /// <summary>
        /// Right_justify
        /// </summary>
        [DispId(1610809488)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Right_justify();
        
        /// <summary>
        /// Insert_Image
        /// </summary>
        [DispId(1610809489)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Insert_Image([In(), Out(), Optional(), MarshalAs(UnmanagedType.Struct)] ref object localImagePath);
        
        /// <summary>
        /// insertImageFromURL
        /// </summary>
        [DispId(1610809490)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void insertImageFromURL([In(), Out(), Optional(), DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string ImageURL);
        
        /// <summary>
        /// Table_Document
        /// </summary>
        [DispId(1610809492)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Table_Document();
        
        /// <summary>
        /// insert_HR
        /// </summary>
        [DispId(1610809493)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void insert_HR();
        
        /// <summary>
        /// insert_Link
        /// </summary>
        [DispId(1610809494)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void insert_Link();
        
        /// <summary>
        /// numbered_list
        /// </summary>
        [DispId(1610809495)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void numbered_list();
        
        /// <summary>
        /// unnumbered_list
        /// </summary>
        [DispId(1610809496)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void unnumbered_list();
        
        /// <summary>
        /// change_Font
        /// </summary>
        [DispId(1610809497)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void change_Font();
        
        /// <summary>
        /// show_Code
        /// </summary>
        [DispId(1610809498)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void show_Code();
        
        /// <summary>
        /// DocumentHTML
        /// </summary>
        [DispId(1745027114)]
        string DocumentHTML
        {
            // These TypeLibFunc flags copy the component's data-binding description. FBindable and
            // FRequestEdit mark a bindable property that asks permission before changing.
            // FDefaultBind and FDisplayBind mark it as the default bound property shown to users.
            // FImmediateBind asks for notice on every change, and FUiDefault makes it the default
            // UI member. They are metadata only and do not change how the call is made. The
            // getter's BSTR becomes a managed string, and the marshaler frees the BSTR.
            [DispId(1745027114)]
            [TypeLibFunc(TypeLibFuncFlags.FBindable | TypeLibFuncFlags.FRequestEdit | TypeLibFuncFlags.FDisplayBind | TypeLibFuncFlags.FDefaultBind | TypeLibFuncFlags.FUiDefault | TypeLibFuncFlags.FImmediateBind)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // Assigning allocates a BSTR copy of the managed string for the call and frees it
            // afterwards. The setter repeats the getter's binding flags, so both halves of the
            // pair look the same in the type library.
            [DispId(1745027114)]
            [TypeLibFunc(TypeLibFuncFlags.FBindable | TypeLibFuncFlags.FRequestEdit | TypeLibFuncFlags.FDisplayBind | TypeLibFuncFlags.FDefaultBind | TypeLibFuncFlags.FUiDefault | TypeLibFuncFlags.FImmediateBind)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// sendCR
        /// </summary>
        [DispId(1610809508)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool sendCR([In(), Out()] ref bool bBR);
        
        /// <summary>
        /// hwnd
        /// </summary>
        [DispId(1745027113)]
        int hwnd
        {
            // This property is read-only and comes back as a 32-bit int with default marshaling.
            // Nothing here converts it to a handle type, so a caller that needs an IntPtr must
            // build one from this value.
            [DispId(1745027113)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
        }
        
        /// <summary>
        /// FTPHost
        /// </summary>
        [DispId(1745027112)]
        string FTPHost
        {
            // Each read is a separate call into the component and returns a new managed string
            // built from the returned BSTR. Caching the result is the caller's choice.
            [DispId(1745027112)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // A null string is marshaled as a null BSTR and an empty string as a zero-length BSTR.
            // This side adds no check on either.
            [DispId(1745027112)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// FTPUser
        /// </summary>
        [DispId(1745027111)]
        string FTPUser
        {
            // This getter works like the other string getters: the BSTR is converted to a managed
            // string and then freed.
            [DispId(1745027111)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The value goes in one direction only; In with BStr marshaling means the caller's
            // string is never changed by the call.
            [DispId(1745027111)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// FTPPassword
        /// </summary>
        [DispId(1745027110)]
        string FTPPassword
        {
            // The value is read back as an ordinary BSTR, the same way as the other FTP string
            // properties.
            [DispId(1745027110)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The assigned text crosses as an ordinary BSTR copy. The interface applies no masking
            // or conversion of its own.
            [DispId(1745027110)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// FTPInitDir
        /// </summary>
        [DispId(1745027109)]
        string FTPInitDir
        {
            // This string property uses the same DispId for get and put, so late-bound and
            // early-bound callers reach the same member.
            [DispId(1745027109)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The setter passes its string by value with In, so the component receives a copy and
            // cannot change the caller's variable.
            [DispId(1745027109)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// FTPSaveToURL
        /// </summary>
        [DispId(1745027108)]
        string FTPSaveToURL
        {
            // Reading returns a managed string. Because the return is marshaled as BStr, a null
            // BSTR from the component arrives as null rather than as an empty string.
            [DispId(1745027108)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The marshaler does not validate the format of the assigned text; any string,
            // including null, is forwarded.
            [DispId(1745027108)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// FTPPassive
        /// </summary>
        [DispId(1745027107)]
        bool FTPPassive
        {
            // A bool in a COM interface defaults to VARIANT_BOOL marshaling, where true travels as
            // -1 and false as 0. The runtime converts back, so callers see an ordinary bool.
            [DispId(1745027107)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // Only In is declared, so assigning makes a one-way copy into the component. The
            // caller's variable is never updated.
            [DispId(1745027107)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// BaseURL
        /// </summary>
        [DispId(1745027106)]
        string BaseURL
        {
            // This string property is marshaled like the FTP strings above: a BSTR from the
            // component is converted to a managed string and freed.
            [DispId(1745027106)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // A null assigned here is forwarded as a null BSTR. This side does not check or
            // normalise the value.
            [DispId(1745027106)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// showFormToolbar
        /// </summary>
        [DispId(1745027105)]
        bool showFormToolbar
        {
            // The bool getter follows VARIANT_BOOL conversion. Any nonzero value the component
            // returns reads as true.
            [DispId(1745027105)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The setter sends true as -1 and false as 0. The interface does not say when the
            // component applies the change.
            [DispId(1745027105)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// showFormattingToolbar1
        /// </summary>
        [DispId(1745027104)]
        bool showFormattingToolbar1
        {
            // This getter is a separate vtable slot from the setter below it. Keeping them
            // adjacent and in this order matters for the dual layout.
            [DispId(1745027104)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // This setter is a one-way bool copy with the same DispId as its getter, so late-bound
            // callers use a property put on that id.
            [DispId(1745027104)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// showFormattingToolbar2
        /// </summary>
        [DispId(1745027103)]
        bool showFormattingToolbar2
        {
            // The getter uses the default bool marshaling for COM interfaces.
            [DispId(1745027103)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // As with the toolbar flag above, the assignment passes one VARIANT_BOOL value and
            // nothing returns to the caller.
            [DispId(1745027103)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// CleanUp
        /// </summary>
        [DispId(1610809512)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CleanUp();
        
        /// <summary>
        /// CSSText
        /// </summary>
        [DispId(1745027102)]
        string CSSText
        {
            // This string getter returns a new managed string on each read, built from the BSTR
            // the component hands back.
            [DispId(1745027102)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // Any length of text can be assigned. BSTRs carry an explicit length, so embedded null
            // characters also survive the crossing.
            [DispId(1745027102)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// showCSSDropDown
        /// </summary>
        [DispId(1745027101)]
        bool showCSSDropDown
        {
            // This getter uses default VARIANT_BOOL marshaling, converted to bool on return.
            [DispId(1745027101)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The setter is a one-way copy marked In and shares the getter's DispId.
            [DispId(1745027101)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// isAccessContained
        /// </summary>
        [DispId(1745027100)]
        bool isAccessContained
        {
            // Reading crosses into the component each time. No value is cached on the managed
            // side.
            [DispId(1745027100)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The assigned bool is marshaled as VARIANT_BOOL. The interface imposes no ordering
            // relative to other property writes.
            [DispId(1745027100)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// showDocumentBackgroundImage
        /// </summary>
        [DispId(1745027099)]
        bool showDocumentBackgroundImage
        {
            // This getter shares the DispId with its setter and uses standard bool conversion.
            [DispId(1745027099)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The setter is a one-way VARIANT_BOOL copy into the component.
            [DispId(1745027099)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// PutFileFTP
        /// </summary>
        [DispId(1610809521)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool PutFileFTP([In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string LocalFile, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string RemoteFile);
        
        /// <summary>
        /// DeleteFileFTP
        /// </summary>
        [DispId(1610809522)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool DeleteFileFTP([In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string RemoteFile);
        
        /// <summary>
        /// GetFileFTP
        /// </summary>
        [DispId(1610809523)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool GetFileFTP([In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string LocalFile, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string RemoteFile);
        
        /// <summary>
        /// ListFilesFTP
        /// </summary>
        [DispId(1610809524)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        clsDirectoryList ListFilesFTP([In(), Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string RemoteDirectory, [In(), Out()] [Optional()] [DefaultParameterValue("*.*")] [MarshalAs(UnmanagedType.BStr)] ref string Filter);
        
        /// <summary>
        /// FTPActionInProgress
        /// </summary>
        [DispId(1745027098)]
        bool FTPActionInProgress
        {
            // FNonBrowsable hides this property from property browsers only. Code can still read
            // it like any other member.
            [DispId(1745027098)]
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The setter also carries FNonBrowsable, so the whole pair is hidden from browsers. It
            // is still writable from code, and this side adds no check on the assigned value.
            [DispId(1745027098)]
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// EditorEnabled
        /// </summary>
        [DispId(1745027097)]
        bool EditorEnabled
        {
            // This bool getter uses default COM marshaling, with VARIANT_BOOL converted to bool.
            [DispId(1745027097)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The assignment is one-way, marked In, under the same DispId as the getter.
            [DispId(1745027097)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// CustomDictionaryFilename
        /// </summary>
        [DispId(1745027096)]
        string CustomDictionaryFilename
        {
            // The file name comes back as a managed string from a BSTR. The interface does not
            // resolve or check the path.
            [DispId(1745027096)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // Whatever path text is assigned, relative or absolute, reaches the component
            // unchanged as a BSTR.
            [DispId(1745027096)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// CSShttp
        /// </summary>
        [DispId(1745027095)]
        bool CSShttp
        {
            // This getter returns a bool marshaled from VARIANT_BOOL.
            [DispId(1745027095)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The setter is a one-way bool copy into the component.
            [DispId(1745027095)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// BorderStyle
        /// </summary>
        [DispId(1745027094)]
        EdBorderStyle BorderStyle
        {
            // The enum crosses as its underlying integer. A value the component returns that
            // matches no declared member still arrives, as an unnamed enum value.
            [DispId(1745027094)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // An integer cast to the enum type is forwarded as is, even outside the declared
            // members; this side performs no range check.
            [DispId(1745027094)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// showDOMToolbar
        /// </summary>
        [DispId(1745027093)]
        bool showDOMToolbar
        {
            // This getter shares a DispId with its setter and uses bool marshaling.
            [DispId(1745027093)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The setter is a one-way VARIANT_BOOL copy.
            [DispId(1745027093)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// SelectionBorderStyle
        /// </summary>
        [DispId(1745027092)]
        EdHighLightStyle SelectionBorderStyle
        {
            // This enum getter is marshaled as the enum's underlying integer, like BorderStyle
            // above.
            [DispId(1745027092)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // Any value of the enum's underlying type can be assigned by casting. The marshaler
            // passes it without checking.
            [DispId(1745027092)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// SelectionBorderColor
        /// </summary>
        [DispId(1745027091)]
        string SelectionBorderColor
        {
            // The colour is typed as a string, so this side never parses it. The getter returns
            // whatever text the component holds.
            [DispId(1745027091)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // Any text, including null, is forwarded as a BSTR. The signature does not restrict
            // the format.
            [DispId(1745027091)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// SelectionBorderWidth
        /// </summary>
        [DispId(1745027090)]
        string SelectionBorderWidth
        {
            // The width is typed as a string, not a number. The getter returns text that the
            // caller must interpret.
            [DispId(1745027090)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // Because the type is string, assigning a value passes no numeric check on the managed
            // side.
            [DispId(1745027090)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// HighlightDOMSelection
        /// </summary>
        [DispId(1745027089)]
        bool HighlightDOMSelection
        {
            // This bool getter uses default VARIANT_BOOL conversion.
            [DispId(1745027089)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The setter is a one-way copy marked In.
            [DispId(1745027089)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// HighlightDOMSelectionOnClick
        /// </summary>
        [DispId(1745027088)]
        bool HighlightDOMSelectionOnClick
        {
            // This getter is a separate vtable slot placed right after the previous property's
            // setter.
            [DispId(1745027088)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The setter is a one-way bool copy under the property's DispId.
            [DispId(1745027088)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// Insert_Image_NoFTP
        /// </summary>
        [DispId(1610809525)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Insert_Image_NoFTP([In(), Out()] [Optional()] [MarshalAs(UnmanagedType.Struct)] ref object localImagePath);
        
        /// <summary>
        /// UploadImages
        /// </summary>
        [DispId(1745027087)]
        bool UploadImages
        {
            // This getter returns VARIANT_BOOL converted to bool.
            [DispId(1745027087)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The assignment is marked In, so it is never copied back.
            [DispId(1745027087)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// LocalizationFile
        /// </summary>
        [DispId(1745027086)]
        string LocalizationFile
        {
            // The file name is read back as a managed string built from a BSTR.
            [DispId(1745027086)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The assigned path is passed as a BSTR without any check or resolution on this side.
            [DispId(1745027086)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// UploadAllImages
        /// </summary>
        [DispId(1610809526)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int UploadAllImages();
        
        /// <summary>
        /// HiddenButtons
        /// </summary>
        [DispId(1745027085)]
        string HiddenButtons
        {
            // This is a single string property, so any list of entries is encoded inside the text,
            // not in the signature.
            [DispId(1745027085)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The whole string is sent as one BSTR. Replacing the value means assigning the full
            // text again, because no method here adds or removes single entries.
            [DispId(1745027085)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// HiddenContextMenus
        /// </summary>
        [DispId(1745027084)]
        string HiddenContextMenus
        {
            // Like HiddenButtons, this is one string with no structure in the signature. Reading
            // returns the complete text.
            [DispId(1745027084)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // Assigning sends the complete string as one BSTR.
            [DispId(1745027084)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// LocalImageStore
        /// </summary>
        [DispId(1745027083)]
        string LocalImageStore
        {
            // The getter returns a path-like string from a BSTR without any check by the
            // interface.
            [DispId(1745027083)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The assigned text is forwarded as a BSTR, with null sent as a null BSTR.
            [DispId(1745027083)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// DocumentText
        /// </summary>
        [DispId(1745027082)]
        string DocumentText
        {
            // FNonBrowsable keeps this property out of property browsers, but code can still read
            // it, and the getter returns its string as usual.
            [DispId(1745027082)]
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The setter is hidden from browsers too. Code can assign it, and the text crosses as
            // a BSTR copy.
            [DispId(1745027082)]
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// DocumentTitle
        /// </summary>
        [DispId(1745027081)]
        string DocumentTitle
        {
            // This string getter shares its DispId with the setter.
            [DispId(1745027081)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The assigned title is passed as a one-way BSTR. In ensures nothing is written back.
            [DispId(1745027081)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// setLicenceKey
        /// </summary>
        [DispId(1610809527)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void setLicenceKey([In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string LicKey);
        
        /// <summary>
        /// InsertAtCursor
        /// </summary>
        [DispId(1610809528)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void InsertAtCursor([In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string HTMLText, [In(), Out()] ref ed_InsertType insertWhere);
        
        /// <summary>
        /// SpellCheck
        /// </summary>
        [DispId(1610809530)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SpellCheck();
        
        /// <summary>
        /// ShowFTPDialog
        /// </summary>
        [DispId(1745027080)]
        bool ShowFTPDialog
        {
            // This getter uses bool marshaling via VARIANT_BOOL.
            [DispId(1745027080)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The setter is a one-way bool copy into the component.
            [DispId(1745027080)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// FTPPort
        /// </summary>
        [DispId(1745027079)]
        int FTPPort
        {
            // The int marshals as a 32-bit signed value with no conversion.
            [DispId(1745027079)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // This side does no range check, so any int, including zero or a negative number,
            // reaches the component unchanged.
            [DispId(1745027079)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// FTPTransferType
        /// </summary>
        [DispId(1745027078)]
        ed_FTPTransferType FTPTransferType
        {
            // The enum arrives as its underlying integer, converted to the enum type without
            // checking.
            [DispId(1745027078)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The assigned enum value is sent as its underlying integer. Values outside the
            // declared members are not rejected here.
            [DispId(1745027078)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// FTPProxyServer
        /// </summary>
        [DispId(1745027077)]
        string FTPProxyServer
        {
            // This string getter returns a new managed string for each read.
            [DispId(1745027077)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The assigned text crosses as a BSTR. The interface does not parse server names or
            // ports.
            [DispId(1745027077)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// FTPProxyBypassList
        /// </summary>
        [DispId(1745027076)]
        string FTPProxyBypassList
        {
            // This is one string, so separators between entries live inside the text. The getter
            // returns it whole.
            [DispId(1745027076)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // Assigning replaces the whole string in a single BSTR call.
            [DispId(1745027076)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// allHTML
        /// </summary>
        [DispId(1745027075)]
        string allHTML
        {
            // The getter lists its attributes in a different order from the setter. Attribute
            // order has no effect; both accessors bind to the same DispId and are hidden from
            // browsers.
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
            [DispId(1745027075)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The setter sends the full string as one BSTR. It is marked FNonBrowsable, like the
            // getter.
            [DispId(1745027075)]
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// IsDirty
        /// </summary>
        [DispId(1745027074)]
        bool IsDirty
        {
            // This flag is hidden from property browsers and read through VARIANT_BOOL conversion.
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
            [DispId(1745027074)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The flag can be assigned from code, and false or true crosses as 0 or -1.
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
            [DispId(1745027074)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// CountLocalImages
        /// </summary>
        [DispId(1610809534)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int CountLocalImages();
        
        /// <summary>
        /// relativeURLs
        /// </summary>
        [DispId(1745027073)]
        bool relativeURLs
        {
            // This getter returns a bool converted from VARIANT_BOOL.
            [DispId(1745027073)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The setter is a one-way bool copy into the component.
            [DispId(1745027073)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// useEnterAsBR
        /// </summary>
        [DispId(1745027072)]
        bool useEnterAsBR
        {
            // This bool getter shares the DispId with the setter that follows.
            [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The assignment is marked In, so the caller's value is never updated.
            [DispId(1745027072)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
        
        /// <summary>
        /// InCodeView
        /// </summary>
        [DispId(1610809536)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool InCodeView();
        
        /// <summary>
        /// GetCurrentSelection
        /// </summary>
        [DispId(1610809537)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        object GetCurrentSelection([In(), Out()] [Optional()] [DefaultParameterValue(true)] ref bool HTMLText);
        
        /// <summary>
        /// SpellingCancel
        /// </summary>
        [DispId(1610809637)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SpellingCancel();
        
        /// <summary>
        /// FTPCancelTransfer
        /// </summary>
        [DispId(1610809644)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void FTPCancelTransfer();
        
        /// <summary>
        /// AlwaysConvertUnicodeCharacters
        /// </summary>
        [DispId(1745027373)]
        bool AlwaysConvertUnicodeCharacters
        {
            // This is the last declared member, so its accessors occupy the final vtable slots. A
            // new member can only be added after it if the component's own interface has that
            // member in the same position.
            [DispId(1745027373)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The setter is the interface's final slot and is a one-way VARIANT_BOOL copy under
            // the same DispId as its getter.
            [DispId(1745027373)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }
    }
}
