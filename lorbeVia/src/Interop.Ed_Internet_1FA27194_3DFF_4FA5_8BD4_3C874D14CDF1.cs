/*
 * Declares the managed view of a hidden COM dual interface, fixed by its GUID, that .NET code uses
 * to drive an unmanaged editing component through a runtime callable wrapper. CS1591 is suppressed
 * because none of the public members carry XML docs. No member has a managed body. Each call is
 * routed by the CLR into the COM object, through its vtable in declaration order for early
 * binding, or by dispatch ID for late binding. A leading gap member reserves 482 slots before the
 * first real member, so the order and count of members fix the layout. Strings cross as BSTRs, and
 * many arguments travel by reference in both directions.
 */
#pragma warning disable CS1591

namespace lorbeVia
{
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ComImport tells the runtime that this interface is implemented by an external COM object
    /// identified by the GUID below, so casting a wrapper to it triggers a QueryInterface for that
    /// IID. If the object does not answer, the cast throws InvalidCastException. No InterfaceType
    /// attribute is given, so the default dual layout applies, and the vtable begins after the
    /// three IUnknown and four IDispatch methods. FHidden only hides the interface in type library
    /// browsers and does not change how calls are made.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    [System.Runtime.InteropServices.GuidAttribute("9AB6A61D-176C-47FE-9514-09BBF7C036D5")]
    public interface HTMLed___v0
    {
        
        /// <summary>
        /// The SpecialName attribute together with the _VtblGap name makes the CLR treat this as a
        /// run of skipped vtable slots, not as a callable method. The count after the last
        /// underscore, 482, is the number of slots reserved. Those slots follow the seven IUnknown
        /// and IDispatch slots, so the DOM getter lands at slot index 489 (7 + 482) and its setter
        /// at 490. Removing or moving this member shifts every later call onto the wrong slot.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        void _VtblGap7_482();
        
        /// <summary>
        /// A read-write property whose value crosses as a raw IDispatch pointer in both directions.
        /// The getter and the setter share one dispatch ID, and late-bound callers tell them apart
        /// by the invoke kind (property get versus property put), not by a separate ID. A null
        /// value is passed as a null pointer, and nothing on this side checks it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027116)]
        object DOM
        {
            // InternalCall on each accessor means the CLR supplies the call through the wrapper.
            // The IDispatch return is surfaced as a plain object, so callers either late-bind on
            // it or cast it to a COM interface that the returned object supports.
            [System.Runtime.InteropServices.DispIdAttribute(1745027116)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
            // In on the setter parameter means the value only flows into the component. Nothing is
            // copied back to the caller after the put completes.
            [System.Runtime.InteropServices.DispIdAttribute(1745027116)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            set;
        }
        
        /// <summary>
        /// Read-only: there is no setter, so assigning to it does not compile. The only way its
        /// value changes is through whatever the component does internally.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027115)]
        clsDirectoryItem DirectoryItem
        {
            // The Interface marshalling returns a COM interface pointer, and the runtime wraps it
            // so that it is usable as clsDirectoryItem. If the component returns a null pointer,
            // the property reads as null.
            [System.Runtime.InteropServices.DispIdAttribute(1745027115)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Returns a BSTR as a managed string, and passes both integers by reference with In and
        /// Out, so the component sees the caller's values and writes its own back. After the call,
        /// the caller's two variables hold whatever the component left in them. Because the
        /// interface does not set PreserveSig, a failing HRESULT from any member here becomes a
        /// managed exception rather than a return value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809395)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string selectText([System.Runtime.InteropServices.InAttribute()]
        [System.Runtime.InteropServices.OutAttribute()]
        ref int SelStartPos, [System.Runtime.InteropServices.InAttribute()]
        [System.Runtime.InteropServices.OutAttribute()]
        ref int SelLength);
        
        /// <summary>
        /// Takes no arguments and returns nothing, so every effect of the call stays inside the
        /// component. Dispatch IDs in this interface are not consecutive (for example 1610809395,
        /// then 1610809410, then 1610809425). Each ID must match the component's own ID exactly for
        /// late-bound calls to reach the right member.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809410)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void insert_Form();
        
        /// <summary>
        /// Both tags are BSTR strings passed by reference with In and Out, so the component may
        /// hand back different strings that replace the caller's variables. A null string goes
        /// across as a null BSTR. C# lets COM interop callers drop the ref keyword here; the
        /// compiler then passes temporaries, and any strings written back are discarded.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809425)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void FormatSelection([System.Runtime.InteropServices.InAttribute()]
        [System.Runtime.InteropServices.OutAttribute()]
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string OpeningTag, [System.Runtime.InteropServices.InAttribute()]
        [System.Runtime.InteropServices.OutAttribute()]
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string ClosingTag);
        
        /// <summary>
        /// Parameterless and void, so the caller learns of a failure only through an exception
        /// raised from a failing HRESULT. No state is returned to check.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809446)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void RevertToOriginal();
        
        /// <summary>
        /// This member and the next one have adjacent dispatch IDs and adjacent vtable slots.
        /// Inserting any member between them would move every later vtable slot by one and break
        /// early-bound calls from this point on.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809464)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void scrollToBottom();
        
        /// <summary>
        /// Parameterless command. Its slot position depends on everything declared above it,
        /// including the gap reservation.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809465)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void scrollToTop();
        
        /// <summary>
        /// Both parameters are optional and carry defaults, so a C# caller can write
        /// Open_document() and the compiler sends "" and false. Because they are In/Out references,
        /// the component may overwrite the URL string and the flag. A caller that passes its own
        /// variables by ref sees those writes after the call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809472)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Open_document([System.Runtime.InteropServices.InAttribute()]
        [System.Runtime.InteropServices.OutAttribute()]
        [System.Runtime.InteropServices.OptionalAttribute()]
        [System.Runtime.InteropServices.DefaultParameterValueAttribute("")]
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string strURL, [System.Runtime.InteropServices.InAttribute()]
        [System.Runtime.InteropServices.OutAttribute()]
        [System.Runtime.InteropServices.OptionalAttribute()]
        [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool openEntireDoc);
        
        /// <summary>
        /// Parameterless command with no result. Any failure reported by the component surfaces as
        /// an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809473)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void indent_document();
        
        /// <summary>
        /// Parameterless counterpart of the member above. Its dispatch ID is one higher, and it
        /// takes the next vtable slot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809474)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void unindent_document();
        
        /// <summary>
        /// Parameterless command. Like its neighbours, it relies purely on state held inside the
        /// component.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809475)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void strike_document();
        
        /// <summary>
        /// The defaults differ from Open_document's: the boolean here defaults to true, not false.
        /// So Save_document() sends "" and true, and a caller copying the open call's pattern must
        /// pass false explicitly to get the other behaviour. Both values are In/Out and may be
        /// rewritten by the component.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809476)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Save_document([System.Runtime.InteropServices.InAttribute()]
        [System.Runtime.InteropServices.OutAttribute()]
        [System.Runtime.InteropServices.OptionalAttribute()]
        [System.Runtime.InteropServices.DefaultParameterValueAttribute("")]
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string strFilename, [System.Runtime.InteropServices.InAttribute()]
        [System.Runtime.InteropServices.OutAttribute()]
        [System.Runtime.InteropServices.OptionalAttribute()]
        [System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bEntireDocument);
        
        /// <summary>
        /// The single optional flag defaults to false, so print_Document() sends false. Passing a
        /// variable by ref lets the caller see any value the component writes back into it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809477)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void print_Document([System.Runtime.InteropServices.InAttribute()]
        [System.Runtime.InteropServices.OutAttribute()]
        [System.Runtime.InteropServices.OptionalAttribute()]
        [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool DontShowDialog);
        
        /// <summary>
        /// Parameterless command. This and the following members up to Right_justify take
        /// consecutive dispatch IDs from 1610809478 to 1610809488.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809478)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void cut_document();
        
        /// <summary>
        /// Parameterless command. It has no return value, so success can only be inferred from the
        /// absence of an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809479)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void copy_document();
        
        /// <summary>
        /// Parameterless command with the next dispatch ID in the run.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809480)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void paste_document();
        
        /// <summary>
        /// Parameterless command. Its dispatch ID, 1610809481, must match the component's for late
        /// binding.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809481)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void bold_document();
        
        /// <summary>
        /// Parameterless command with the next vtable slot after the member above.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809482)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void italic_document();
        
        /// <summary>
        /// Parameterless command. It is one step in the consecutive run of dispatch IDs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809483)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void underline_document();
        
        /// <summary>
        /// Parameterless command. Its state, if any, is kept by the component, not by this wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809484)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void undo_document();
        
        /// <summary>
        /// Parameterless command paired by position with the member above. Both keep fixed slots
        /// that depend on the declaration order.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809485)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void redo_document();
        
        /// <summary>
        /// First of three parameterless alignment commands with consecutive dispatch IDs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809486)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Left_Justify();
        
        /// <summary>
        /// Second of the three parameterless commands. Reordering these three would swap their
        /// vtable slots, so early-bound calls would run the wrong command.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809487)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Center_justify();
        
        /// <summary>
        /// Last of the three. Its dispatch ID, 1610809488, closes the consecutive run that started
        /// at 1610809478.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809488)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Right_justify();
        
        /// <summary>
        /// The argument is an object marshalled as a VARIANT (UnmanagedType.Struct), so strings,
        /// numbers or null can be passed. It is optional with no default value, so a C# caller that
        /// omits it sends Type.Missing, which COM receives as the standard "parameter not found"
        /// VARIANT rather than an empty string. The component may write a new VARIANT back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809489)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Insert_Image([System.Runtime.InteropServices.InAttribute()]
        [System.Runtime.InteropServices.OutAttribute()]
        [System.Runtime.InteropServices.OptionalAttribute()]
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object localImagePath);
        
        /// <summary>
        /// Unlike Insert_Image, the argument here is a typed BSTR with a default of "", so
        /// insertImageFromURL() sends an empty string, not a missing-parameter VARIANT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809490)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void insertImageFromURL([System.Runtime.InteropServices.InAttribute()]
        [System.Runtime.InteropServices.OutAttribute()]
        [System.Runtime.InteropServices.OptionalAttribute()]
        [System.Runtime.InteropServices.DefaultParameterValueAttribute("")]
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string ImageURL);
        
        /// <summary>
        /// Parameterless command. Its dispatch ID skips 1610809491, which must not be reused for
        /// another member unless the component uses it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809492)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Table_Document();
        
        /// <summary>
        /// Parameterless command with no result value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809493)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void insert_HR();
        
        /// <summary>
        /// Parameterless command. Any parameters are presumably gathered by the component itself,
        /// since none can be passed from here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809494)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void insert_Link();
        
        /// <summary>
        /// Parameterless command. It and the next member differ only in dispatch ID and slot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809495)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void numbered_list();
        
        /// <summary>
        /// Parameterless command placed directly after the member above in the vtable.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809496)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void unnumbered_list();
        
        /// <summary>
        /// Parameterless command with no arguments or result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809497)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void change_Font();
        
        /// <summary>
        /// Parameterless command. InCodeView, further down, returns a bool and can be called to
        /// read a view state.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809498)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void show_Code();
        
        /// <summary>
        /// A read-write string property marked with the type library binding flags: bindable,
        /// request-edit, display-bind, default-bind, UI default and immediate-bind. These flags are
        /// metadata for COM data binding and property browsers. They do not alter how a managed
        /// call is marshalled; the getter and setter still pass plain BSTRs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027114)]
        string DocumentHTML
        {
            // The getter returns a BSTR that the runtime converts to a managed string and then
            // frees. A null BSTR reads as null.
            [System.Runtime.InteropServices.DispIdAttribute(1745027114)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FBindable | System.Runtime.InteropServices.TypeLibFuncFlags.FRequestEdit | System.Runtime.InteropServices.TypeLibFuncFlags.FDisplayBind | System.Runtime.InteropServices.TypeLibFuncFlags.FDefaultBind | System.Runtime.InteropServices.TypeLibFuncFlags.FUiDefault | System.Runtime.InteropServices.TypeLibFuncFlags.FImmediateBind)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            // The setter carries the same binding flags as the getter, so binding hosts see one
            // consistent property. The value crosses in one direction only.
            [System.Runtime.InteropServices.DispIdAttribute(1745027114)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FBindable | System.Runtime.InteropServices.TypeLibFuncFlags.FRequestEdit | System.Runtime.InteropServices.TypeLibFuncFlags.FDisplayBind | System.Runtime.InteropServices.TypeLibFuncFlags.FDefaultBind | System.Runtime.InteropServices.TypeLibFuncFlags.FUiDefault | System.Runtime.InteropServices.TypeLibFuncFlags.FImmediateBind)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Without a MarshalAs attribute, a bool on a COM interface crosses as a VARIANT_BOOL, so
        /// true travels as -1 and false as 0. Both the return value and the by-reference argument
        /// follow that rule, and the argument can come back changed.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809508)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool sendCR([System.Runtime.InteropServices.InAttribute()]
        [System.Runtime.InteropServices.OutAttribute()] ref bool bBR);
        
        /// <summary>
        /// A read-only 32-bit integer. With no setter, the value is whatever the component reports
        /// each time it is read.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027113)]
        int hwnd
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027113)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// A read-write BSTR property. This and the next four FTP string properties use consecutive
        /// descending dispatch IDs, from 1745027112 down to 1745027108.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027112)]
        string FTPHost
        {
            // The getter converts the returned BSTR to a managed string. A null BSTR gives null,
            // not "".
            [System.Runtime.InteropServices.DispIdAttribute(1745027112)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027112)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// A read-write BSTR property with the next lower dispatch ID. Its accessor layout is the
        /// same as the property above.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027111)]
        string FTPUser
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027111)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027111)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// A read-write BSTR property. The value crosses the COM boundary as a plain BSTR in both
        /// directions, with no special handling here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027110)]
        string FTPPassword
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027110)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027110)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// A read-write BSTR property. Setting it only stores the string in the component, and no
        /// call is made to any other member.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027109)]
        string FTPInitDir
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027109)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027109)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Last of the FTP string properties in this run. Its dispatch ID is 1745027108.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027108)]
        string FTPSaveToURL
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027108)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027108)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// A read-write bool property marshalled as VARIANT_BOOL. Both accessors share dispatch ID
        /// 1745027107.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027107)]
        bool FTPPassive
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027107)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027107)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// A read-write BSTR property. Each accessor occupies its own vtable slot, getter first, so
        /// a property uses two slots.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027106)]
        string BaseURL
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027106)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027106)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// First of three read-write bool properties with consecutive descending dispatch IDs. Each
        /// property takes two vtable slots, for the getter and the setter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027105)]
        bool showFormToolbar
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027105)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027105)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// A read-write bool property. Its name ends in 1, and the next property's name ends in 2;
        /// they are separate members with separate IDs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027104)]
        bool showFormattingToolbar1
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027104)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027104)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// A read-write bool property that completes the run of three above.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027103)]
        bool showFormattingToolbar2
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027103)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027103)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Parameterless command. No ordering with other calls is enforced here; any required
        /// sequence is up to the caller and the component.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809512)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CleanUp();
        
        /// <summary>
        /// A read-write BSTR property with dispatch ID 1745027102. The string is passed through
        /// unchanged by the marshaller.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027102)]
        string CSSText
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027102)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027102)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// A read-write bool property marshalled as VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027101)]
        bool showCSSDropDown
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027101)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027101)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// A read-write bool property. Setting it sends only the flag, and nothing is returned.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027100)]
        bool isAccessContained
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027100)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027100)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// A read-write bool property with dispatch ID 1745027099.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027099)]
        bool showDocumentBackgroundImage
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027099)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027099)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Returns a bool, carried as a VARIANT_BOOL, and takes the local path first and the remote
        /// path second. Both are In/Out BSTR references that the component may rewrite. Swapping
        /// the two arguments would pass each path in the other's position, because COM matches
        /// arguments by position.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809521)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool PutFileFTP([System.Runtime.InteropServices.InAttribute()]
        [System.Runtime.InteropServices.OutAttribute()]
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string LocalFile, [System.Runtime.InteropServices.InAttribute()]
        [System.Runtime.InteropServices.OutAttribute()]
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string RemoteFile);
        
        /// <summary>
        /// Takes a single In/Out BSTR and returns a bool. The outcome is known only from the
        /// returned value or from an exception raised for a failing HRESULT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809522)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool DeleteFileFTP([System.Runtime.InteropServices.InAttribute()]
        [System.Runtime.InteropServices.OutAttribute()]
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string RemoteFile);
        
        /// <summary>
        /// Same signature and argument order as PutFileFTP: the local path first, then the remote
        /// path. A late-bound caller must therefore keep the same order.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809523)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetFileFTP([System.Runtime.InteropServices.InAttribute()]
        [System.Runtime.InteropServices.OutAttribute()]
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string LocalFile, [System.Runtime.InteropServices.InAttribute()]
        [System.Runtime.InteropServices.OutAttribute()]
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string RemoteFile);
        
        /// <summary>
        /// Returns an interface pointer wrapped as clsDirectoryList. Both strings are optional, so
        /// ListFilesFTP() sends "" for the directory and "*.*" for the filter. Both arguments are
        /// In/Out references, so the component may write new values back to a caller's variables.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809524)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        clsDirectoryList ListFilesFTP([System.Runtime.InteropServices.InAttribute()]
        [System.Runtime.InteropServices.OutAttribute()]
        [System.Runtime.InteropServices.OptionalAttribute()]
        [System.Runtime.InteropServices.DefaultParameterValueAttribute("")]
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string RemoteDirectory, [System.Runtime.InteropServices.InAttribute()]
        [System.Runtime.InteropServices.OutAttribute()]
        [System.Runtime.InteropServices.OptionalAttribute()]
        [System.Runtime.InteropServices.DefaultParameterValueAttribute("*.*")]
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Filter);
        
        /// <summary>
        /// The FNonBrowsable flag hides this property from property browsers but leaves it
        /// callable. It is read-write, so code can set the flag as well as read it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027098)]
        bool FTPActionInProgress
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027098)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027098)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// A read-write bool property marshalled as VARIANT_BOOL, with dispatch ID 1745027097.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027097)]
        bool EditorEnabled
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027097)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027097)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// A read-write BSTR property. The string is handed over as given, and no path check
        /// happens on this side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027096)]
        string CustomDictionaryFilename
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027096)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027096)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// A read-write bool property with dispatch ID 1745027095.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027095)]
        bool CSShttp
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027095)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027095)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// With no MarshalAs attribute, the EdBorderStyle value crosses as its underlying integer.
        /// A value outside the enum's declared members is still passed through, and the component
        /// decides what it means.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027094)]
        EdBorderStyle BorderStyle
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027094)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027094)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027093)]
        bool showDOMToolbar
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027093)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027093)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// An enum-typed read-write property, marshalled as its underlying integer like
        /// BorderStyle. Its type is EdHighLightStyle, not EdBorderStyle, even though the property
        /// name speaks of a border style.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027092)]
        EdHighLightStyle SelectionBorderStyle
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027092)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027092)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// A read-write BSTR property. The colour is a string, not a numeric type, so any
        /// formatting rules are applied by the component.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027091)]
        string SelectionBorderColor
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027091)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027091)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Also a string rather than a number, so a caller passes the width as text. The marshaller
        /// does no numeric validation.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027090)]
        string SelectionBorderWidth
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027090)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027090)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// A read-write bool property marshalled as VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027089)]
        bool HighlightDOMSelection
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027089)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027089)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// A read-write bool property with the next lower dispatch ID, 1745027088.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027088)]
        bool HighlightDOMSelectionOnClick
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027088)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027088)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Same signature as Insert_Image: an optional VARIANT by reference with no default. An
        /// omitted argument therefore arrives as the missing-parameter VARIANT. The two members
        /// differ only in dispatch ID and vtable slot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809525)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Insert_Image_NoFTP([System.Runtime.InteropServices.InAttribute()]
        [System.Runtime.InteropServices.OutAttribute()]
        [System.Runtime.InteropServices.OptionalAttribute()]
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object localImagePath);
        
        /// <summary>
        /// A read-write bool property with dispatch ID 1745027087.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027087)]
        bool UploadImages
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027087)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027087)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// A read-write BSTR property. Its value is not validated on this side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027086)]
        string LocalizationFile
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027086)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027086)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Returns a 32-bit integer straight from the component. Nothing here checks or interprets
        /// the count.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809526)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int UploadAllImages();
        
        /// <summary>
        /// A read-write BSTR property. Any list format inside the string is parsed only by the
        /// component, if at all.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027085)]
        string HiddenButtons
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027085)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027085)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// A read-write BSTR property, shaped like HiddenButtons, with the next lower dispatch ID.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027084)]
        string HiddenContextMenus
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027084)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027084)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// A read-write BSTR property with dispatch ID 1745027083.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027083)]
        string LocalImageStore
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027083)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027083)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Marked FNonBrowsable on both accessors, so it does not appear in property browsers. The
        /// string still crosses as a BSTR in both directions.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        string DocumentText
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027082)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027082)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// A read-write BSTR property. It carries no binding or browsing flags.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        string DocumentTitle
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027081)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027081)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// The key is an In/Out BSTR reference, so the component may write a value back into the
        /// caller's variable. The method returns nothing, so acceptance can only be inferred from
        /// the absence of an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809527)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void setLicenceKey([System.Runtime.InteropServices.InAttribute()]
        [System.Runtime.InteropServices.OutAttribute()]
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string LicKey);
        
        /// <summary>
        /// Takes an In/Out BSTR and an In/Out ed_InsertType. The enum crosses as its underlying
        /// integer, so its numeric values must match what the component expects. Both arguments may
        /// come back changed.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809528)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void InsertAtCursor([System.Runtime.InteropServices.InAttribute()]
        [System.Runtime.InteropServices.OutAttribute()]
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string HTMLText, [System.Runtime.InteropServices.InAttribute()]
        [System.Runtime.InteropServices.OutAttribute()] ref ed_InsertType insertWhere);
        
        /// <summary>
        /// Parameterless command. SpellingCancel, further down, is a separate parameterless member.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809530)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SpellCheck();
        
        /// <summary>
        /// A read-write bool property marshalled as VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        bool ShowFTPDialog
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027080)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027080)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// A read-write 32-bit integer property. No range is enforced here, so any int, including 0
        /// or a negative value, is passed through.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        int FTPPort
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// An enum-typed read-write property that crosses as its underlying integer. Values outside
        /// the declared members are not blocked.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        ed_FTPTransferType FTPTransferType
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027078)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027078)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }

        /// <summary>
        /// A read-write BSTR property with dispatch ID 1745027077.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        string FTPProxyServer
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027077)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027077)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// A read-write BSTR property. Any list syntax inside the string is left to the component.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        string FTPProxyBypassList
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// A FNonBrowsable read-write BSTR property, separate from DocumentHTML and DocumentText.
        /// Each of the three has its own dispatch ID and vtable slots.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        string allHTML
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// A FNonBrowsable bool property that can be both read and written. Code can therefore set
        /// the flag directly, as well as reading the value the component maintains.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        bool IsDirty
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Returns a 32-bit integer from the component without any check on this side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809534)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int CountLocalImages();
        
        /// <summary>
        /// A read-write bool property with dispatch ID 1745027073.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        bool relativeURLs
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// A read-write bool property, the last in the descending run of 17450270xx IDs before the
        /// higher IDs near the end.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        bool useEnterAsBR
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Returns a VARIANT_BOOL that is converted to a managed bool. It takes no arguments, so it
        /// only reads state held by the component.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809536)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool InCodeView();
        
        /// <summary>
        /// Returns a VARIANT as a plain object, so the caller must test its runtime type before
        /// using it. The optional flag defaults to true, so GetCurrentSelection() sends true. As an
        /// In/Out reference, the flag may also be rewritten by the component.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809537)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object GetCurrentSelection([System.Runtime.InteropServices.InAttribute()]
        [System.Runtime.InteropServices.OutAttribute()]
        [System.Runtime.InteropServices.OptionalAttribute()]
        [System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool HTMLText);
        
        /// <summary>
        /// Parameterless command. Its dispatch ID, 1610809637, jumps well past the earlier run,
        /// which is fine as long as it matches the component.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809637)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SpellingCancel();
        
        /// <summary>
        /// Parameterless command. It returns nothing, so the caller cannot tell from the result
        /// whether a transfer was actually running.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809644)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void FTPCancelTransfer();
        
        /// <summary>
        /// The last member. Its getter and setter hold the final two vtable slots, so new members
        /// can be appended after it without moving any existing slot, whereas inserting earlier
        /// would move every later slot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027373)]
        bool AlwaysConvertUnicodeCharacters
        {
            [System.Runtime.InteropServices.DispIdAttribute(1745027373)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027373)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
    }
}
