/*
 * Declares a COM-imported interface through which managed code drives an unmanaged object. No
 * member has a managed body, so every call, property read and property write is a round trip into
 * the native object, and no state is kept on the managed side. Arguments cross the boundary as
 * BSTRs, VARIANT_BOOLs, VARIANTs, integers and interface pointers, as the attributes on each
 * member direct. Ref parameters marked In and Out are sent to the callee and copied back when it
 * returns. Declaration order fixes each member's vtable slot and DispId fixes its dispatch id, so
 * members must not be reordered, inserted or removed.
 */
namespace lorbeVia {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ComImport makes the runtime wrap a native object instead of expecting a managed
    /// implementation. Casting that wrapper to this interface queries the object for the Guid
    /// below, and the cast fails if the object does not answer. With no InterfaceType attribute the
    /// interface counts as dual, so its first member takes the vtable slot right after the
    /// IDispatch methods.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("C00C753F-2A3B-42BB-A649-795052C3C770")]
    [TypeLibTypeAttribute(((short)(16)))]
    public interface HTMLed___v3 {
        
        /// <summary>
        /// The runtime treats a member named in this _VtblGap form as a placeholder that reserves
        /// vtable slots with no managed declaration. The numbers in the name give its position and
        /// how many slots it covers. Removing it, or inserting a member before it, moves every
        /// later member onto the wrong native slot.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void _VtblGap7_482();
        
        /// <summary>
        /// The getter and setter share one DISPID because IDispatch tells a read from a write by
        /// invoke kind, not by id. The value crosses as an IDispatch pointer and comes back typed
        /// as object, so its members can only be reached late-bound, for example through dynamic.
        /// Setting null sends a null pointer.
        /// </summary>
        [DispIdAttribute(1745027116)]
        object DOM {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027116)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027116)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.IDispatch)]
            set;
        }
        
        /// <summary>
        /// This property has no setter, so assigning it does not compile. The interface pointer it
        /// returns is wrapped in a runtime callable wrapper typed as clsDirectoryItem, and that
        /// wrapper holds a native reference until it is released or finalized.
        /// </summary>
        [DispIdAttribute(1745027115)]
        clsDirectoryItem DirectoryItem {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027115)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Both ints are In/Out refs. The caller's values are sent, and whatever the callee stores
        /// is copied back, so after the call the two variables may differ from what was passed. The
        /// result arrives as a BSTR turned into a managed string, and a null BSTR comes back as
        /// null.
        /// </summary>
        [DispIdAttribute(1610809395)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string selectText(
                    [In()]
                    [Out()]
                    ref int SelStartPos, 
                    [In()]
                    [Out()]
                    ref int SelLength);
        
        /// <summary>
        /// A failing HRESULT from a member declared this way, without PreserveSig, is raised in
        /// managed code as an exception, usually a COMException. That is the only failure signal a
        /// void member like this gives.
        /// </summary>
        [DispIdAttribute(1610809410)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void insert_Form();
        
        /// <summary>
        /// Both tags are In/Out BSTR refs. Since C# 4 a COM call may leave out the ref keyword. The
        /// compiler then copies each argument, a literal for instance, into a hidden temporary, and
        /// any value the callee writes back into that temporary is lost.
        /// </summary>
        [DispIdAttribute(1610809425)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void FormatSelection(
                    [In()]
                    [Out()]
                    [MarshalAs(UnmanagedType.BStr)]
                    ref string OpeningTag, 
                    [In()]
                    [Out()]
                    [MarshalAs(UnmanagedType.BStr)]
                    ref string ClosingTag);
        
        /// <summary>
        /// Like the other parameterless commands, this sends nothing across and gets nothing back
        /// except a possible exception.
        /// </summary>
        [DispIdAttribute(1610809446)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void RevertToOriginal();
        
        [DispIdAttribute(1610809464)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void scrollToBottom();
        
        [DispIdAttribute(1610809465)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void scrollToTop();
        
        /// <summary>
        /// Optional together with DefaultParameterValue lets callers leave out either argument. The
        /// compiler then passes its declared default, and for openEntireDoc that default is false.
        /// Because both are refs, any value written back into an omitted argument goes to a
        /// temporary and cannot be seen.
        /// </summary>
        [DispIdAttribute(1610809472)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void Open_document(
                    [In()]
                    [Out()]
                    [Optional()]
                    [DefaultParameterValue("")]
                    [MarshalAs(UnmanagedType.BStr)]
                    ref string strURL, 
                    [In()]
                    [Out()]
                    [Optional()]
                    [DefaultParameterValue(false)]
                    ref bool openEntireDoc);
        
        /// <summary>
        /// This member and the ones after it each take their own vtable slot in declaration order.
        /// Two members with identical signatures still cannot swap places without calling the wrong
        /// native entry.
        /// </summary>
        [DispIdAttribute(1610809473)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void indent_document();
        
        [DispIdAttribute(1610809474)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void unindent_document();
        
        [DispIdAttribute(1610809475)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void strike_document();
        
        /// <summary>
        /// The declared default for bEntireDocument is true, while Open_document's flag defaults to
        /// false. A call that leaves out both flags therefore sends opposite values to the two
        /// methods.
        /// </summary>
        [DispIdAttribute(1610809476)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void Save_document(
                    [In()]
                    [Out()]
                    [Optional()]
                    [DefaultParameterValue("")]
                    [MarshalAs(UnmanagedType.BStr)]
                    ref string strFilename, 
                    [In()]
                    [Out()]
                    [Optional()]
                    [DefaultParameterValue(true)]
                    ref bool bEntireDocument);
        
        /// <summary>
        /// Leaving out DontShowDialog sends false. A bool in a COM interface marshals as
        /// VARIANT_BOOL by default, so false crosses as 0 and true as -1.
        /// </summary>
        [DispIdAttribute(1610809477)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void print_Document(
                    [In()]
                    [Out()]
                    [Optional()]
                    [DefaultParameterValue(false)]
                    ref bool DontShowDialog);
        
        /// <summary>
        /// Each DISPID must equal the id in the native type information for any IDispatch-based
        /// call to reach this member. Strongly typed calls through this interface use the vtable
        /// slot instead.
        /// </summary>
        [DispIdAttribute(1610809478)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void cut_document();
        
        [DispIdAttribute(1610809479)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void copy_document();
        
        [DispIdAttribute(1610809480)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void paste_document();
        
        [DispIdAttribute(1610809481)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void bold_document();
        
        [DispIdAttribute(1610809482)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void italic_document();
        
        [DispIdAttribute(1610809483)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void underline_document();
        
        [DispIdAttribute(1610809484)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void undo_document();
        
        [DispIdAttribute(1610809485)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void redo_document();
        
        [DispIdAttribute(1610809486)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void Left_Justify();
        
        [DispIdAttribute(1610809487)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void Center_justify();
        
        [DispIdAttribute(1610809488)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void Right_justify();
        
        /// <summary>
        /// The object parameter crosses as a VARIANT. A string argument becomes a BSTR VARIANT, and
        /// a null reference becomes an empty VARIANT. Because it is Optional with no default,
        /// leaving it out passes Type.Missing, which the marshaler sends as a parameter-not-found
        /// VARIANT. The VARIANT the callee leaves behind is turned back into a managed object in
        /// the caller's variable.
        /// </summary>
        [DispIdAttribute(1610809489)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void Insert_Image(
                    [In()]
                    [Out()]
                    [Optional()]
                    [MarshalAs(UnmanagedType.Struct)]
                    ref object localImagePath);
        
        /// <summary>
        /// Leaving out ImageURL sends its declared default string. Since the parameter is a ref, a
        /// value written back into an omitted argument is discarded with its temporary.
        /// </summary>
        [DispIdAttribute(1610809490)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void insertImageFromURL(
                    [In()]
                    [Out()]
                    [Optional()]
                    [DefaultParameterValue("")]
                    [MarshalAs(UnmanagedType.BStr)]
                    ref string ImageURL);
        
        /// <summary>
        /// The no-argument commands from here to show_Code follow the same contract: one round trip
        /// each, with failure raised as an exception from the HRESULT.
        /// </summary>
        [DispIdAttribute(1610809492)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void Table_Document();
        
        [DispIdAttribute(1610809493)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void insert_HR();
        
        [DispIdAttribute(1610809494)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void insert_Link();
        
        [DispIdAttribute(1610809495)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void numbered_list();
        
        [DispIdAttribute(1610809496)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void unnumbered_list();
        
        [DispIdAttribute(1610809497)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void change_Font();
        
        [DispIdAttribute(1610809498)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void show_Code();
        
        /// <summary>
        /// The TypeLibFunc value on the accessors is stored as metadata only and does not change
        /// marshaling. Each read builds a new managed string from the returned BSTR. Code that
        /// reads this property in a loop pays one native round trip and one string copy per read,
        /// so a local copy avoids repeated crossings.
        /// </summary>
        [DispIdAttribute(1745027114)]
        string DocumentHTML {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027114)]
            [TypeLibFuncAttribute(((short)(4668)))]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027114)]
            [TypeLibFuncAttribute(((short)(4668)))]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Both the result and bBR cross as VARIANT_BOOL. The result and the written-back value of
        /// bBR are separate channels and can differ after one call.
        /// </summary>
        [DispIdAttribute(1610809508)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool sendCR(
                    [In()]
                    [Out()]
                    ref  bool bBR);
        
        /// <summary>
        /// This read-only handle is declared as a 32-bit int. APIs that take IntPtr need it
        /// wrapped, for example new IntPtr(editor.hwnd).
        /// </summary>
        [DispIdAttribute(1745027113)]
        int hwnd {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027113)]
            get;
        }
        
        /// <summary>
        /// Each string property in this FTP group is an independent round trip. Setting one of them
        /// changes nothing cached on the managed side, because there is no cache.
        /// </summary>
        [DispIdAttribute(1745027112)]
        string FTPHost {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027112)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027112)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [DispIdAttribute(1745027111)]
        string FTPUser {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027111)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027111)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [DispIdAttribute(1745027110)]
        string FTPPassword {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027110)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027110)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [DispIdAttribute(1745027109)]
        string FTPInitDir {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027109)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027109)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [DispIdAttribute(1745027108)]
        string FTPSaveToURL {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027108)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027108)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// When read back, a VARIANT_BOOL becomes true for any nonzero native value, so the getter
        /// can return true even if the native side stored something other than -1.
        /// </summary>
        [DispIdAttribute(1745027107)]
        bool FTPPassive {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027107)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027107)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// The value crosses as a BSTR in both directions. Setting null sends a null BSTR rather
        /// than an empty string.
        /// </summary>
        [DispIdAttribute(1745027106)]
        string BaseURL {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027106)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027106)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// The bool properties in this run are marshaled the same way as FTPPassive. A setter call
        /// sends the value at once, and no managed code checks or delays it.
        /// </summary>
        [DispIdAttribute(1745027105)]
        bool showFormToolbar {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027105)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027105)]
            [param: In()]
            set;
        }
        
        [DispIdAttribute(1745027104)]
        bool showFormattingToolbar1 {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027104)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027104)]
            [param: In()]
            set;
        }
        
        [DispIdAttribute(1745027103)]
        bool showFormattingToolbar2 {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027103)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027103)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Parameterless, and it returns nothing. Nothing in the interface enforces when it may be
        /// called relative to other members.
        /// </summary>
        [DispIdAttribute(1610809512)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void CleanUp();
        
        /// <summary>
        /// CSSText is a plain BSTR property, so its content is not parsed or checked on the managed
        /// side.
        /// </summary>
        [DispIdAttribute(1745027102)]
        string CSSText {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027102)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027102)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [DispIdAttribute(1745027101)]
        bool showCSSDropDown {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027101)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027101)]
            [param: In()]
            set;
        }
        
        [DispIdAttribute(1745027100)]
        bool isAccessContained {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027100)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027100)]
            [param: In()]
            set;
        }
        
        [DispIdAttribute(1745027099)]
        bool showDocumentBackgroundImage {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027099)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027099)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// The bool result and the exception path are separate. A false return comes back as an
        /// ordinary value, while a failing HRESULT throws, so callers that handle errors need to
        /// check both.
        /// </summary>
        [DispIdAttribute(1610809521)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool PutFileFTP(
                    [In()]
                    [Out()]
                    [MarshalAs(UnmanagedType.BStr)]
                    ref string LocalFile, 
                    [In()]
                    [Out()]
                    [MarshalAs(UnmanagedType.BStr)]
                    ref string RemoteFile);
        
        /// <summary>
        /// RemoteFile is an In/Out ref, so the caller's string may be replaced after the call.
        /// </summary>
        [DispIdAttribute(1610809522)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool DeleteFileFTP(
                    [In()]
                    [Out()]
                    [MarshalAs(UnmanagedType.BStr)]
                    ref string RemoteFile);
        
        /// <summary>
        /// Parameter order matches PutFileFTP, with LocalFile first and RemoteFile second. Both are
        /// strings, so swapping the arguments still compiles and only the order of the names shows
        /// the mistake.
        /// </summary>
        [DispIdAttribute(1610809523)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool GetFileFTP(
                    [In()]
                    [Out()]
                    [MarshalAs(UnmanagedType.BStr)]
                    ref string LocalFile, 
                    [In()]
                    [Out()]
                    [MarshalAs(UnmanagedType.BStr)]
                    ref string RemoteFile);
        
        /// <summary>
        /// Leaving out the arguments sends their declared defaults, an empty string for
        /// RemoteDirectory and "*.*" for Filter. The returned interface pointer is wrapped as
        /// clsDirectoryList and keeps a native reference until Marshal.ReleaseComObject is called
        /// or the wrapper is finalized.
        /// </summary>
        [DispIdAttribute(1610809524)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        clsDirectoryList ListFilesFTP(
                    [In()]
                    [Out()]
                    [Optional()]
                    [DefaultParameterValue("")]
                    [MarshalAs(UnmanagedType.BStr)]
                    ref string RemoteDirectory, 
                    [In()]
                    [Out()]
                    [Optional()]
                    [DefaultParameterValue("*.*")]
                    [MarshalAs(UnmanagedType.BStr)]
                    ref string Filter);
        
        /// <summary>
        /// This flag is writable from managed code as well as readable. The TypeLibFunc value here
        /// is type-library metadata only.
        /// </summary>
        [DispIdAttribute(1745027098)]
        bool FTPActionInProgress {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [TypeLibFuncAttribute(((short)(1024)))]
            [DispIdAttribute(1745027098)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [TypeLibFuncAttribute(((short)(1024)))]
            [DispIdAttribute(1745027098)]
            [param: In()]
            set;
        }
        
        [DispIdAttribute(1745027097)]
        bool EditorEnabled {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027097)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027097)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// The filename is passed through as text, and nothing on the managed side checks that the
        /// path exists.
        /// </summary>
        [DispIdAttribute(1745027096)]
        string CustomDictionaryFilename {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027096)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027096)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [DispIdAttribute(1745027095)]
        bool CSShttp {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027095)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027095)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// An enum crosses as its underlying integer. C# does not range-check enum values, so a
        /// cast such as (EdBorderStyle)99 is sent unchanged.
        /// </summary>
        [DispIdAttribute(1745027094)]
        EdBorderStyle BorderStyle {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027094)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027094)]
            [param: In()]
            set;
        }
        
        [DispIdAttribute(1745027093)]
        bool showDOMToolbar {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027093)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027093)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// This enum is marshaled the same way as BorderStyle, with no managed check on the value
        /// sent.
        /// </summary>
        [DispIdAttribute(1745027092)]
        EdHighLightStyle SelectionBorderStyle {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027092)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027092)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Color and width are typed as strings, so any text is accepted on the managed side and
        /// only the native object can reject it.
        /// </summary>
        [DispIdAttribute(1745027091)]
        string SelectionBorderColor {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027091)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027091)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [DispIdAttribute(1745027090)]
        string SelectionBorderWidth {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027090)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027090)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [DispIdAttribute(1745027089)]
        bool HighlightDOMSelection {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027089)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027089)]
            [param: In()]
            set;
        }
        
        [DispIdAttribute(1745027088)]
        bool HighlightDOMSelectionOnClick {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027088)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027088)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// The signature has the same shape as Insert_Image, but the member has its own DISPID and
        /// vtable slot. Calling one in place of the other compiles and reaches a different native
        /// entry.
        /// </summary>
        [DispIdAttribute(1610809525)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void Insert_Image_NoFTP(
                    [In()]
                    [Out()]
                    [Optional()]
                    [MarshalAs(UnmanagedType.Struct)]
                    ref object localImagePath);
        
        [DispIdAttribute(1745027087)]
        bool UploadImages {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027087)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027087)]
            [param: In()]
            set;
        }
        
        [DispIdAttribute(1745027086)]
        string LocalizationFile {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027086)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027086)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// The 32-bit result is returned exactly as the native method produced it, with no managed
        /// interpretation.
        /// </summary>
        [DispIdAttribute(1610809526)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int UploadAllImages();
        
        /// <summary>
        /// The list format expected in this string is not expressed in the interface, and nothing
        /// on the managed side splits or validates it.
        /// </summary>
        [DispIdAttribute(1745027085)]
        string HiddenButtons {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027085)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027085)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [DispIdAttribute(1745027084)]
        string HiddenContextMenus {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027084)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027084)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [DispIdAttribute(1745027083)]
        string LocalImageStore {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027083)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027083)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// As with DocumentHTML, each get and set is a separate BSTR round trip. The TypeLibFunc
        /// value affects no call.
        /// </summary>
        [DispIdAttribute(1745027082)]
        string DocumentText {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [TypeLibFuncAttribute(((short)(1024)))]
            [DispIdAttribute(1745027082)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [TypeLibFuncAttribute(((short)(1024)))]
            [DispIdAttribute(1745027082)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [DispIdAttribute(1745027081)]
        string DocumentTitle {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027081)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027081)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// LicKey is an In/Out ref, so the caller's variable can be overwritten by the callee.
        /// </summary>
        [DispIdAttribute(1610809527)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void setLicenceKey(
                    [In()]
                    [Out()]
                    [MarshalAs(UnmanagedType.BStr)]
                    ref string LicKey);
        
        /// <summary>
        /// An enum passed by ref crosses as a pointer to its underlying integer. The callee can
        /// write any integer back into insertWhere, including one with no named enum member.
        /// </summary>
        [DispIdAttribute(1610809528)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void InsertAtCursor(
                    [In()]
                    [Out()]
                    [MarshalAs(UnmanagedType.BStr)]
                    ref string HTMLText, 
                    [In()]
                    [Out()]
                    ref ed_InsertType insertWhere);
        
        [DispIdAttribute(1610809530)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void SpellCheck();
        
        [DispIdAttribute(1745027080)]
        bool ShowFTPDialog {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027080)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027080)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// The port is a plain int, and no managed check keeps it within 0 to 65535, so negative or
        /// oversized values are sent as given.
        /// </summary>
        [DispIdAttribute(1745027079)]
        int FTPPort {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027079)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027079)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// The transfer type is marshaled as an integer, like the other enum properties.
        /// </summary>
        [DispIdAttribute(1745027078)]
        ed_FTPTransferType FTPTransferType {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027078)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027078)]
            [param: In()]
            set;
        }
        
        [DispIdAttribute(1745027077)]
        string FTPProxyServer {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027077)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027077)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [DispIdAttribute(1745027076)]
        string FTPProxyBypassList {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027076)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027076)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// allHTML and DocumentHTML are separate members with separate DISPIDs. Nothing in this
        /// interface ties their values together, and it does not show how they relate.
        /// </summary>
        [DispIdAttribute(1745027075)]
        string allHTML {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027075)]
            [TypeLibFuncAttribute(((short)(1024)))]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027075)]
            [TypeLibFuncAttribute(((short)(1024)))]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// IsDirty can be written as well as read, so managed code can set the flag directly.
        /// </summary>
        [DispIdAttribute(1745027074)]
        bool IsDirty {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027074)]
            [TypeLibFuncAttribute(((short)(1024)))]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027074)]
            [TypeLibFuncAttribute(((short)(1024)))]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// The count comes back as a 32-bit int, unchanged.
        /// </summary>
        [DispIdAttribute(1610809534)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        int CountLocalImages();
        
        [DispIdAttribute(1745027073)]
        bool relativeURLs {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027073)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027073)]
            [param: In()]
            set;
        }
        
        [DispIdAttribute(1745027072)]
        bool useEnterAsBR {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027072)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027072)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// InCodeView is a method rather than a property, so it is called with parentheses. Its
        /// result crosses as VARIANT_BOOL.
        /// </summary>
        [DispIdAttribute(1610809536)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool InCodeView();
        
        /// <summary>
        /// The result crosses as a VARIANT, and its managed type is chosen at run time from the
        /// VARIANT's type tag. A BSTR becomes a string and an empty VARIANT becomes null, so
        /// callers should test the returned type. Leaving out HTMLText sends true.
        /// </summary>
        [DispIdAttribute(1610809537)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetCurrentSelection(
                    [In()]
                    [Out()]
                    [Optional()]
                    [DefaultParameterValue(true)]
                    ref  bool HTMLText);
        
        /// <summary>
        /// Like the other commands, this takes no arguments, and a failure shows up only as an
        /// exception.
        /// </summary>
        [DispIdAttribute(1610809637)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void SpellingCancel();
        
        [DispIdAttribute(1610809644)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        void FTPCancelTransfer();
        
        /// <summary>
        /// This bool is marshaled as VARIANT_BOOL like the others. Its DISPID lies outside the
        /// descending run used by the earlier properties, which matters only in that it must still
        /// match the native type information.
        /// </summary>
        [DispIdAttribute(1745027373)]
        bool AlwaysConvertUnicodeCharacters {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027373)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027373)]
            [param: In()]
            set;
        }
    }
}
