#pragma warning disable 1591

namespace lorbeVia
{
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// The GUID gives this enum a fixed identity in the type library. The explicit numbers are what
    /// actually crosses the interop boundary, so renumbering a member changes what the component
    /// receives.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("45749F33-3BC9-42DE-840A-D92AE0153DC0")]
    public enum EdBorderStyle
    {
        
        /// <summary>
        /// None is 0, so a default-initialized EdBorderStyle field or array element reads as None
        /// without any assignment.
        /// </summary>
        None = 0,
        
        Solid = 1,
    }
    
    /// <summary>
    /// Nine consecutive values from 0 to 8. An int cast outside that range still compiles and is
    /// passed through unchanged, because C# does not check enum ranges.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("B570E03C-FA12-456D-B6F7-BEB797DE40CE")]
    public enum EdHighLightStyle
    {
        
        /// <summary>
        /// edNone is 0, so a freshly declared EdHighLightStyle field, or an element of a new array,
        /// already holds edNone.
        /// </summary>
        edNone = 0,
        
        edSolid = 1,
        
        edDashed = 2,
        
        edDotted = 3,
        
        edDouble = 4,
        
        edGroove = 5,
        
        edRidge = 6,
        
        edInset = 7,
        
        edOutset = 8,
    }
    
    /// <summary>
    /// Two toolbar choices, 0 and 1. Like the other enums, the value is carried as a plain integer.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("2038E971-004B-483F-AAD2-CCB57742DE41")]
    public enum EdToolbar
    {
        
        /// <summary>
        /// Being 0, edMainToolbars is also the default value of an unassigned EdToolbar.
        /// </summary>
        edMainToolbars = 0,
        
        edFormToolbar = 1,
    }
    
    /// <summary>
    /// ComImport with the Guid makes new HTMLedClass() create the COM object registered under that
    /// identifier. ClassInterfaceType.None stops the runtime from generating a class interface, so
    /// callers reach members only through _HTMLed and HTMLed. FControl flags the type as a control.
    /// The ComSourceInterfaces string lists event interfaces separated by null characters, with a
    /// double null ending the list. Here it names one interface, which __HTMLed_Event exposes as
    /// .NET events.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("B068AFB5-AC36-49F9-B6A4-06C0178602A6")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FControl)]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.ComSourceInterfacesAttribute("lorbeVia.__HTMLed\0\0")]
    public class HTMLedClass : _HTMLed, HTMLed, __HTMLed_Event
    {
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] public virtual extern void _VtblGap7_482();
        
        /// <summary>
        /// Both integers are marshaled in and out, so values written by the component appear in the
        /// caller's variables after the call. The returned string is converted from a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809395)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string selectText([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref int SelStartPos, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref int SelLength);
        
        /// <summary>
        /// Like most members here, this is an InternalCall extern. The runtime supplies the call
        /// and dispatches it through DispId 1610809410.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809410)]
        public virtual extern void insert_Form();
        
        /// <summary>
        /// The opening and closing strings travel as BSTRs in both directions. Passing literals is
        /// impossible because ref needs assignable variables, and either string may be rewritten by
        /// the component.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809425)]
        public virtual extern void FormatSelection(
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string OpeningTag, 
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string ClosingTag);
        
        /// <summary>
        /// Takes and returns nothing, so any effect is visible only through the control's own
        /// state.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809446)]
        public virtual extern void RevertToOriginal();
        
        /// <summary>
        /// DispIds 1610809464 and 1610809465 are adjacent here, but the sequence elsewhere skips
        /// numbers. Each identifier must be kept exactly as written rather than derived from its
        /// neighbour.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809464)]
        public virtual extern void scrollToBottom();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809465)]
        public virtual extern void scrollToTop();
        
        /// <summary>
        /// If a caller omits the arguments, the defaults are an empty URL string and false for
        /// openEntireDoc. Both are ref, so the component can write back new values.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809472)]
        public virtual extern void Open_document(
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string strURL, 
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool openEntireDoc);
        
        /// <summary>
        /// Indent, unindent and strike take no arguments and use consecutive DispIds 1610809473
        /// through 1610809475.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809473)]
        public virtual extern void indent_document();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809474)]
        public virtual extern void unindent_document();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809475)]
        public virtual extern void strike_document();
        
        /// <summary>
        /// The defaults differ from Open_document: the filename defaults to an empty string, but
        /// bEntireDocument defaults to true, not false.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809476)]
        public virtual extern void Save_document(
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string strFilename, 
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bEntireDocument);
        
        /// <summary>
        /// DontShowDialog defaults to false when omitted. Because it is passed by ref, the flag may
        /// hold a different value after the call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809477)]
        public virtual extern void print_Document(
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool DontShowDialog);
        
        /// <summary>
        /// Cut, copy and paste form a run of parameterless calls on DispIds 1610809478 to
        /// 1610809480. The formatting calls that follow continue the same numbering.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809478)]
        public virtual extern void cut_document();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809479)]
        public virtual extern void copy_document();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809480)]
        public virtual extern void paste_document();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809481)]
        public virtual extern void bold_document();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809482)]
        public virtual extern void italic_document();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809483)]
        public virtual extern void underline_document();
        
        /// <summary>
        /// Undo and redo take no arguments and return nothing. Whether anything was undone cannot
        /// be read from the call itself.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809484)]
        public virtual extern void undo_document();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809485)]
        public virtual extern void redo_document();
        
        /// <summary>
        /// The three justify calls use DispIds 1610809486 to 1610809488. Their names differ only in
        /// case style, and member names here must be spelled exactly as declared.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809486)]
        public virtual extern void Left_Justify();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809487)]
        public virtual extern void Center_justify();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809488)]
        public virtual extern void Right_justify();
        
        /// <summary>
        /// The path is an object marshaled as a VARIANT, and it is Optional with no default value.
        /// An omitted argument is therefore sent as System.Reflection.Missing, which COM interop
        /// turns into a missing-parameter VARIANT.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809489)]
        public virtual extern void Insert_Image(
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object localImagePath);
        
        /// <summary>
        /// Unlike Insert_Image, the argument here is a BSTR string with an empty-string default,
        /// rather than a VARIANT.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809490)]
        public virtual extern void insertImageFromURL(
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string ImageURL);
        
        /// <summary>
        /// DispId 1610809492 follows 1610809490 on the previous method, so 1610809491 is not used
        /// anywhere in this class.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809492)]
        public virtual extern void Table_Document();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809493)]
        public virtual extern void insert_HR();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809494)]
        public virtual extern void insert_Link();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809495)]
        public virtual extern void numbered_list();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809496)]
        public virtual extern void unnumbered_list();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809497)]
        public virtual extern void change_Font();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809498)]
        public virtual extern void show_Code();
        
        /// <summary>
        /// Returns a bool and also takes a ref bool. In COM interop both are marshaled as
        /// VARIANT_BOOL by default, and the component may overwrite bBR as well as return a result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809508)]
        public virtual extern bool sendCR([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref bool bBR);
        
        /// <summary>
        /// Jumps to DispId 1610809512 after 1610809508, another gap in the numbering.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809512)]
        public virtual extern void CleanUp();
        
        /// <summary>
        /// Both paths are in/out BSTRs and the result comes back as a bool. The local path is the
        /// first argument, the remote path the second.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809521)]
        public virtual extern bool PutFileFTP(
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string LocalFile, 
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string RemoteFile);
        
        /// <summary>
        /// Takes only the remote path, by ref, and returns a bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809522)]
        public virtual extern bool DeleteFileFTP([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string RemoteFile);
        
        /// <summary>
        /// Uses the same argument order as PutFileFTP, local then remote, so swapping the two
        /// variables reverses the meaning of the call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809523)]
        public virtual extern bool GetFileFTP(
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string LocalFile, 
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string RemoteFile);
        
        /// <summary>
        /// The result is marshaled as an interface pointer and wrapped as clsDirectoryList. If both
        /// arguments are omitted, the directory defaults to an empty string and the filter to
        /// "*.*".
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809524)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern clsDirectoryList ListFilesFTP(
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string RemoteDirectory, 
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("*.*")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Filter);
        
        /// <summary>
        /// Has the same VARIANT, optional, no-default parameter shape as Insert_Image, but uses its
        /// own DispId, 1610809525.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809525)]
        public virtual extern void Insert_Image_NoFTP(
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object localImagePath);
        
        /// <summary>
        /// Returns an int count produced by the component. It takes no arguments, so whatever it
        /// acts on comes from the control's current state.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809526)]
        public virtual extern int UploadAllImages();
        
        /// <summary>
        /// The string is passed by ref as a BSTR, so the caller's variable can be changed when the
        /// call returns.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809527)]
        public virtual extern void setLicenceKey([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string LicKey);
        
        /// <summary>
        /// The insert position is an ed_InsertType passed by ref. Like the HTML string, it must be
        /// a variable and may be rewritten.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809528)]
        public virtual extern void InsertAtCursor(
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string HTMLText, 
                    [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref ed_InsertType insertWhere);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809530)]
        public virtual extern void SpellCheck();
        
        /// <summary>
        /// Returns an int. Paired with UploadAllImages, it gives a count that can be checked before
        /// or after an upload.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809534)]
        public virtual extern int CountLocalImages();
        
        /// <summary>
        /// Returns a bool with no inputs, so it reports state held inside the control.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809536)]
        public virtual extern bool InCodeView();
        
        /// <summary>
        /// The result is a VARIANT surfaced as object, so callers must test its runtime type before
        /// casting. HTMLText defaults to true when omitted.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809537)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        public virtual extern object GetCurrentSelection([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool HTMLText);
        
        /// <summary>
        /// DispId 1610809637 is far above the preceding 1610809536, so identifiers cannot be
        /// guessed from the order of declaration.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809637)]
        public virtual extern void SpellingCancel();
        
        /// <summary>
        /// Parameterless, like SpellingCancel. It is the last member, using DispId 1610809644.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809644)]
        public virtual extern void FTPCancelTransfer();
    }
}
