/*
 * Declares the editor's interop types: the HTMLed coclass interface, placeholder interfaces, enums
 * with no members, a timer event, and the signatures of the editor's events. The timer event's
 * explicit implementation on __CTimer_EventProvider hands subscriptions to add_ThatTime and
 * remove_ThatTime. Every editor delegate that takes arguments takes all of them by reference, so a
 * handler's writes, such as setting Cancel, are visible to whoever invoked it.
 */
namespace lorbeVia
{
    /// <summary>Coclass interfaces, event interfaces, enums and delegates that the other interop files of this namespace name.</summary>
    public interface HTMLed : _HTMLed, __HTMLed_Event { }
    /// <summary>The editor's events reach managed code through an __HTMLed sink (AxHTMLedEventMulticaster); HTMLedClass declares none.</summary>
    public interface __HTMLed_Event { }
    public interface ISubclass : _ISubclass { }
    public interface clsDirectoryList { }
    public interface clsDirectoryItem { }
    /// <summary>
    /// These enums declare no members, so every value comes from a cast, and the default value is
    /// 0.
    /// </summary>
    public enum ed_InsertType { }
    public enum ed_FTPTransferType { }

    public interface __CTimer_Event
    {
        event __CTimer_ThatTimeEventHandler ThatTime;
    }

    internal sealed partial class __CTimer_EventProvider
    {
        event __CTimer_ThatTimeEventHandler __CTimer_Event.ThatTime { add { add_ThatTime(value); } remove { remove_ThatTime(value); } }
    }

    /// <summary>
    /// For Cancel and similar flags, the handler sets the caller's own variable. A later handler in
    /// the same invocation list sees the value an earlier one wrote.
    /// </summary>
    public delegate void __HTMLed_BeforeNavigateEventHandler(ref string URL, ref string Option, ref bool Cancel);
    public delegate void __HTMLed_EndImageUploadEventHandler();
    public delegate void __HTMLed_BeginImageUploadEventHandler();
    public delegate void __HTMLed_DocumentClickEventHandler(ref object oEvent);
    public delegate void __HTMLed_SpellCheckWordEventHandler(ref bool Replaced, ref string ReplacedWord, ref string NewWord, ref bool Cancel);
    public delegate void __HTMLed_BeforeGetDocumentHTMLEventHandler(ref string HTML);
    public delegate void __HTMLed_BeforeCodeViewChangeEventHandler(ref bool fToShow, ref bool Cancel);
    public delegate void __HTMLed_BeforeLibraryInsertEventHandler(ref string Path, ref bool Cancel);
    public delegate void __HTMLed_MenuClickEventHandler(ref string ID, ref bool Cancel);
    public delegate void __HTMLed_ToolButtonClickEventHandler(ref string ButtonID, ref short ShiftAltCtrl, ref string ExtraInfo, ref bool Cancel);
    public delegate void __HTMLed_SpellCheckCompleteEventHandler(ref bool ReplacementsMade);
    public delegate void __HTMLed_FTPTransferProgressEventHandler(ref int BytesTransferred, ref int TotalTransferBytes);
    public delegate void __HTMLed_ASCIIKeyPressEventHandler(ref int KeyCode, ref bool Cancel, ref bool Border);
    public delegate void __HTMLed_FTPErrorEventHandler(ref int ErrorCode, ref string ErrorText);
    public delegate void __HTMLed_FTPSuccessEventHandler(ref int ErrorCode, ref string ErrorText);
    public delegate void __HTMLed_ErrorEventHandler(ref int ErrorCode, ref string ErrorText);
}
