/*
 * Bridges callbacks from the lorbeVia.__HTMLed interface to an AxHTMLed instance. Each interface
 * method packs its ref arguments into a small event object and passes it to the matching RaiseOn
 * method on the parent, which is also given as the sender. It then copies every field back into
 * the ref arguments. Any change made to the event object during the raise, such as setting a
 * cancel flag or replacing a URL or HTML string, therefore reaches the code that called the
 * interface method. The delegates at the end give each event class a handler signature of sender
 * plus event object.
 */
namespace AxlorbeVia { 

/// <summary>
/// The navigation values are held in public writable fields rather than read-only properties, so
/// code receiving the object can alter them before BeforeNavigate copies them back.
/// </summary>
public class __HTMLed_BeforeNavigateEvent { 
	public string theURL;
	public string theFrameName;
	public bool cancelNavigate;
	public __HTMLed_BeforeNavigateEvent(string theURL, string theFrameName, bool cancelNavigate) { 
		this.theURL = theURL;
		this.theFrameName = theFrameName;
		this.cancelNavigate = cancelNavigate;
	} 
} 
/// <summary>
/// The clicked element is kept as a plain object; if it is replaced during the raise, DocumentClick
/// returns the replacement through its ref argument.
/// </summary>
public class __HTMLed_DocumentClickEvent { 
	public object currentElement;
	public __HTMLed_DocumentClickEvent(object currentElement) { 
		this.currentElement = currentElement;
	} 
} 
/// <summary>
/// SpellCheckWord copies all four fields back after raising, so a change to any of them, not just
/// the flags, reaches the caller.
/// </summary>
public class __HTMLed_SpellCheckWordEvent { 
	public bool cancelled;
	public string oldWord;
	public string newWord;
	public bool addThisWord;
	public __HTMLed_SpellCheckWordEvent(bool cancelled, string oldWord, string newWord, bool addThisWord) { 
		this.cancelled = cancelled;
		this.oldWord = oldWord;
		this.newWord = newWord;
		this.addThisWord = addThisWord;
	} 
} 
/// <summary>
/// BeforeGetDocumentHTML returns whatever string sits here after the raise, including null if it
/// was set to null.
/// </summary>
public class __HTMLed_BeforeGetDocumentHTMLEvent { 
	public string currentDocumentHTML;
	public __HTMLed_BeforeGetDocumentHTMLEvent(string currentDocumentHTML) { 
		this.currentDocumentHTML = currentDocumentHTML;
	} 
} 
public class __HTMLed_BeforeCodeViewChangeEvent { 
	public bool currentlyWYSIWYG;
	public bool cancel;
	public __HTMLed_BeforeCodeViewChangeEvent(bool currentlyWYSIWYG, bool cancel) { 
		this.currentlyWYSIWYG = currentlyWYSIWYG;
		this.cancel = cancel;
	} 
} 
public class __HTMLed_BeforeLibraryInsertEvent { 
	public string assetName;
	public bool cancel;
	public __HTMLed_BeforeLibraryInsertEvent(string assetName, bool cancel) { 
		this.assetName = assetName;
		this.cancel = cancel;
	} 
} 
public class __HTMLed_MenuClickEvent { 
	public string menuItem;
	public bool cancel;
	public __HTMLed_MenuClickEvent(string menuItem, bool cancel) { 
		this.menuItem = menuItem;
		this.cancel = cancel;
	} 
} 
/// <summary>
/// index is a short because the ToolButtonClick ref parameter is short; matching the type lets the
/// value be copied in and out without a cast.
/// </summary>
public class __HTMLed_ToolButtonClickEvent { 
	public string toolbar;
	public short index;
	public string buttonName;
	public bool cancel;
	public __HTMLed_ToolButtonClickEvent(string toolbar, short index, string buttonName, bool cancel) { 
		this.toolbar = toolbar;
		this.index = index;
		this.buttonName = buttonName;
		this.cancel = cancel;
	} 
} 
public class __HTMLed_SpellCheckCompleteEvent { 
	public bool cancelled;
	public __HTMLed_SpellCheckCompleteEvent(bool cancelled) { 
		this.cancelled = cancelled;
	} 
} 
/// <summary>
/// Nothing here checks that currentBytes is within totalBytes or that totalBytes is non-zero, so a
/// percentage computed from these must guard against dividing by zero.
/// </summary>
public class __HTMLed_FTPTransferProgressEvent { 
	public int currentBytes;
	public int totalBytes;
	public __HTMLed_FTPTransferProgressEvent(int currentBytes, int totalBytes) { 
		this.currentBytes = currentBytes;
		this.totalBytes = totalBytes;
	} 
} 
public class __HTMLed_ASCIIKeyPressEvent { 
	public int keyCode;
	public bool shift;
	public bool control;
	public __HTMLed_ASCIIKeyPressEvent(int keyCode, bool shift, bool control) { 
		this.keyCode = keyCode;
		this.shift = shift;
		this.control = control;
	} 
} 
/// <summary>
/// This class has the same shape as __HTMLed_ErrorEvent but stays a separate type so each callback
/// has its own handler delegate.
/// </summary>
public class __HTMLed_FTPErrorEvent { 
	public int errNo;
	public string errDesc;
	public __HTMLed_FTPErrorEvent(int errNo, string errDesc) { 
		this.errNo = errNo;
		this.errDesc = errDesc;
	} 
} 
public class __HTMLed_FTPSuccessEvent { 
	public int id;
	public string message;
	public __HTMLed_FTPSuccessEvent(int id, string message) { 
		this.id = id;
		this.message = message;
	} 
} 
public class __HTMLed_ErrorEvent { 
	public int errNo;
	public string errDesc;
	public __HTMLed_ErrorEvent(int errNo, string errDesc) { 
		this.errNo = errNo;
		this.errDesc = errDesc;
	} 
} 
/// <summary>
/// Implements the interface by forwarding each callback to the parent. It holds no state besides
/// the parent reference, so one instance can serve every callback in turn.
/// </summary>
public class AxHTMLedEventMulticaster : lorbeVia.__HTMLed { 
	/// <summary>
	/// The constructor sets this once, and every raise uses it as both target and sender; a null
	/// parent makes the first callback throw a NullReferenceException.
	/// </summary>
	private AxHTMLed parent;
	public AxHTMLedEventMulticaster(AxHTMLed parent){ 
		this.parent = parent;
	} 
	/// <summary>
	/// For example, if this is called with cancelNavigate false and the raise sets e.cancelNavigate
	/// to true, the ref argument comes back true. The URL and frame name are returned the same way.
	/// </summary>
	public virtual void BeforeNavigate(ref string theURL, ref string theFrameName, ref bool cancelNavigate) { 
		__HTMLed_BeforeNavigateEvent e = new __HTMLed_BeforeNavigateEvent(theURL, theFrameName, cancelNavigate);
		// The copy-back must come after this call; copying before raising would discard any change
		// made to e.
		parent.RaiseOnBeforeNavigate(parent, e);
		theURL = e.theURL;
		theFrameName = e.theFrameName;
		cancelNavigate = e.cancelNavigate;
	} 
	/// <summary>
	/// This callback has no data, so a plain EventArgs is raised and nothing is copied back.
	/// BeginImageUpload below works the same way.
	/// </summary>
	public virtual void EndImageUpload() { 
		System.EventArgs e = new System.EventArgs();
		parent.RaiseOnEndImageUpload(parent, e);
	} 
	public virtual void BeginImageUpload() { 
		System.EventArgs e = new System.EventArgs();
		parent.RaiseOnBeginImageUpload(parent, e);
	} 
	/// <summary>
	/// The ref object is copied back too, so the caller may receive a different element from the
	/// one it passed in.
	/// </summary>
	public virtual void DocumentClick(ref object currentElement) { 
		__HTMLed_DocumentClickEvent e = new __HTMLed_DocumentClickEvent(currentElement);
		parent.RaiseOnDocumentClick(parent, e);
		currentElement = e.currentElement;
	} 
	public virtual void SpellCheckWord(ref bool cancelled, ref string oldWord, ref string newWord, ref bool addThisWord) { 
		__HTMLed_SpellCheckWordEvent e = new __HTMLed_SpellCheckWordEvent(cancelled, oldWord, newWord, addThisWord);
		parent.RaiseOnSpellCheckWord(parent, e);
		cancelled = e.cancelled;
		oldWord = e.oldWord;
		newWord = e.newWord;
		addThisWord = e.addThisWord;
	} 
	/// <summary>
	/// The caller's HTML string is replaced by e.currentDocumentHTML after the raise. If it was
	/// left unchanged, the same string returns.
	/// </summary>
	public virtual void BeforeGetDocumentHTML(ref string currentDocumentHTML) { 
		__HTMLed_BeforeGetDocumentHTMLEvent e = new __HTMLed_BeforeGetDocumentHTMLEvent(currentDocumentHTML);
		parent.RaiseOnBeforeGetDocumentHTML(parent, e);
		currentDocumentHTML = e.currentDocumentHTML;
	} 
	/// <summary>
	/// Both the view flag and the cancel flag are written back, so the caller should read cancel
	/// after this returns.
	/// </summary>
	public virtual void BeforeCodeViewChange(ref bool currentlyWYSIWYG, ref bool cancel) { 
		__HTMLed_BeforeCodeViewChangeEvent e = new __HTMLed_BeforeCodeViewChangeEvent(currentlyWYSIWYG, cancel);
		parent.RaiseOnBeforeCodeViewChange(parent, e);
		currentlyWYSIWYG = e.currentlyWYSIWYG;
		cancel = e.cancel;
	} 
	public virtual void BeforeLibraryInsert(ref string assetName, ref bool cancel) { 
		__HTMLed_BeforeLibraryInsertEvent e = new __HTMLed_BeforeLibraryInsertEvent(assetName, cancel);
		parent.RaiseOnBeforeLibraryInsert(parent, e);
		assetName = e.assetName;
		cancel = e.cancel;
	} 
	/// <summary>
	/// The menu item string is passed back as well as the cancel flag, so the caller sees any
	/// renamed item.
	/// </summary>
	public virtual void MenuClick(ref string menuItem, ref bool cancel) { 
		__HTMLed_MenuClickEvent e = new __HTMLed_MenuClickEvent(menuItem, cancel);
		parent.RaiseOnMenuClick(parent, e);
		menuItem = e.menuItem;
		cancel = e.cancel;
	} 
	/// <summary>
	/// For example, a call with toolbar "A", index 3 and cancel false, where the raise sets
	/// e.cancel to true, returns with cancel true and index still 3.
	/// </summary>
	public virtual void ToolButtonClick(ref string toolbar, ref short index, ref string buttonName, ref bool cancel) { 
		__HTMLed_ToolButtonClickEvent e = new __HTMLed_ToolButtonClickEvent(toolbar, index, buttonName, cancel);
		parent.RaiseOnToolButtonClick(parent, e);
		toolbar = e.toolbar;
		index = e.index;
		buttonName = e.buttonName;
		cancel = e.cancel;
	} 
	public virtual void SpellCheckComplete(ref bool cancelled) { 
		__HTMLed_SpellCheckCompleteEvent e = new __HTMLed_SpellCheckCompleteEvent(cancelled);
		parent.RaiseOnSpellCheckComplete(parent, e);
		cancelled = e.cancelled;
	} 
	/// <summary>
	/// Progress values pass through unchanged unless they were altered during the raise.
	/// </summary>
	public virtual void FTPTransferProgress(ref int currentBytes, ref int totalBytes) { 
		__HTMLed_FTPTransferProgressEvent e = new __HTMLed_FTPTransferProgressEvent(currentBytes, totalBytes);
		parent.RaiseOnFTPTransferProgress(parent, e);
		currentBytes = e.currentBytes;
		totalBytes = e.totalBytes;
	} 
	/// <summary>
	/// The key code and both modifier flags are all written back, so a changed keyCode replaces the
	/// caller's value.
	/// </summary>
	public virtual void ASCIIKeyPress(ref int keyCode, ref bool shift, ref bool control) { 
		__HTMLed_ASCIIKeyPressEvent e = new __HTMLed_ASCIIKeyPressEvent(keyCode, shift, control);
		parent.RaiseOnASCIIKeyPress(parent, e);
		keyCode = e.keyCode;
		shift = e.shift;
		control = e.control;
	} 
	public virtual void FTPError(ref int errNo, ref string errDesc) { 
		__HTMLed_FTPErrorEvent e = new __HTMLed_FTPErrorEvent(errNo, errDesc);
		parent.RaiseOnFTPError(parent, e);
		errNo = e.errNo;
		errDesc = e.errDesc;
	} 
	/// <summary>
	/// The id and message are both returned through their ref arguments.
	/// </summary>
	public virtual void FTPSuccess(ref int id, ref string message) { 
		__HTMLed_FTPSuccessEvent e = new __HTMLed_FTPSuccessEvent(id, message);
		parent.RaiseOnFTPSuccess(parent, e);
		id = e.id;
		message = e.message;
	} 
	/// <summary>
	/// Like FTPError but raised through RaiseOnError, so handlers for the two events are attached
	/// separately.
	/// </summary>
	public virtual void Error(ref int errNo, ref string errDesc) { 
		__HTMLed_ErrorEvent e = new __HTMLed_ErrorEvent(errNo, errDesc);
		parent.RaiseOnError(parent, e);
		errNo = e.errNo;
		errDesc = e.errDesc;
	} 
} 
/// <summary>
/// Each delegate takes the object passed as sender and the matching event object, letting handlers
/// change its fields in place.
/// </summary>
public delegate void __HTMLed_ASCIIKeyPressEventHandler(object sender, __HTMLed_ASCIIKeyPressEvent e);
public delegate void __HTMLed_BeforeCodeViewChangeEventHandler(object sender, __HTMLed_BeforeCodeViewChangeEvent e);
public delegate void __HTMLed_BeforeGetDocumentHTMLEventHandler(object sender, __HTMLed_BeforeGetDocumentHTMLEvent e);
public delegate void __HTMLed_BeforeLibraryInsertEventHandler(object sender, __HTMLed_BeforeLibraryInsertEvent e);
public delegate void __HTMLed_BeforeNavigateEventHandler(object sender, __HTMLed_BeforeNavigateEvent e);
public delegate void __HTMLed_DocumentClickEventHandler(object sender, __HTMLed_DocumentClickEvent e);
public delegate void __HTMLed_ErrorEventHandler(object sender, __HTMLed_ErrorEvent e);
public delegate void __HTMLed_FTPErrorEventHandler(object sender, __HTMLed_FTPErrorEvent e);
public delegate void __HTMLed_FTPSuccessEventHandler(object sender, __HTMLed_FTPSuccessEvent e);
public delegate void __HTMLed_FTPTransferProgressEventHandler(object sender, __HTMLed_FTPTransferProgressEvent e);
public delegate void __HTMLed_MenuClickEventHandler(object sender, __HTMLed_MenuClickEvent e);
public delegate void __HTMLed_SpellCheckCompleteEventHandler(object sender, __HTMLed_SpellCheckCompleteEvent e);
public delegate void __HTMLed_SpellCheckWordEventHandler(object sender, __HTMLed_SpellCheckWordEvent e);
public delegate void __HTMLed_ToolButtonClickEventHandler(object sender, __HTMLed_ToolButtonClickEvent e);
}
