/*
 * Puts the HTML editor inside an ordinary Windows Forms control. The constructor gives the editor
 * an AxHTMLedEventMulticaster built on this wrapper as its Sink, then adds the editor as a child
 * that fills the wrapper. The editor-backed members pass straight through and keep no copy, so
 * each read returns what the editor holds at that moment. Each event has an internal RaiseOn
 * method that invokes it with the sender and arguments it is given.
 */
namespace AxlorbeVia {
	using System;
	using System.ComponentModel;
	using System.Windows.Forms;
	using lorbeVia.Editor;

/// <summary>
/// Wrapper of the HTML editor control. AxHost cannot activate the control without COM, so this is a
/// plain Control that hosts the editor stand-in (stubs/lorbeVia) and hands it an
/// AxHTMLedEventMulticaster as its event sink; the sink's calls come back as the events below.
/// </summary>
public class AxHTMLed : Control, ISupportInitialize { 
	/// <summary>
	/// Docked to fill, so the editor covers the wrapper's client area and resizes with it. It is
	/// readonly, so the sink and the child stay the same instance.
	/// </summary>
	private readonly HtmlEditor ocx = new HtmlEditor { Dock = DockStyle.Fill };
	public AxHTMLed() { 
		ocx.Sink = new AxHTMLedEventMulticaster(this);
		Controls.Add(ocx);
	} 
	/// <summary>
	/// Both are empty, so designer code that wraps property sets in BeginInit/EndInit gets no
	/// batching. Each assignment reaches the editor at once.
	/// </summary>
	public void BeginInit() { } 
	public void EndInit() { } 
	/// <summary>Persisted control state from the designer's resources; the stand-in keeps no state there (may be null).</summary>
	[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
	public AxHost.State OcxState { get; set; }
	/// <summary>
	/// Hides Control.RightToLeft with a bool: true sets Yes, false sets No, and only Yes reads back
	/// as true. Code that holds this object as a Control still sees the enum property. Because the
	/// setter never writes Inherit, assigning it stops the control from following its parent's
	/// setting.
	/// </summary>
	public new bool RightToLeft { get => base.RightToLeft == System.Windows.Forms.RightToLeft.Yes; set => base.RightToLeft = value ? System.Windows.Forms.RightToLeft.Yes : System.Windows.Forms.RightToLeft.No; }

	/// <summary>
	/// These are forwarded both ways without checks, so a null assigned here reaches the editor
	/// unchanged.
	/// </summary>
	public virtual string BaseURL { get => ocx.BaseURL; set => ocx.BaseURL = value; }
	public virtual string FTPSaveToURL { get => ocx.FTPSaveToURL; set => ocx.FTPSaveToURL = value; }
	public virtual string FTPHost { get => ocx.FTPHost; set => ocx.FTPHost = value; }
	public virtual string FTPInitDir { get => ocx.FTPInitDir; set => ocx.FTPInitDir = value; }
	public virtual string FTPUser { get => ocx.FTPUser; set => ocx.FTPUser = value; }
	public virtual string FTPPassword { get => ocx.FTPPassword; set => ocx.FTPPassword = value; }
	public virtual string CSSText { get => ocx.CSSText; set => ocx.CSSText = value; }
	public virtual bool CSShttp { get => ocx.CSShttp; set => ocx.CSShttp = value; }
	public virtual string DocumentHTML { get => ocx.DocumentHTML; set => ocx.DocumentHTML = value; }
	public virtual string allHTML => ocx.AllHTML;
	public virtual string DocumentText => ocx.DocumentText;
	public virtual int UploadAllImages() => ocx.UploadAllImages();
	/// <summary>
	/// The key only goes to the editor's LicenceKey; this wrapper has no way to read it back.
	/// </summary>
	public virtual void setLicenceKey(string licKey) => ocx.LicenceKey = licKey;

	public event __HTMLed_BeforeNavigateEventHandler BeforeNavigate;
	public event EventHandler EndImageUpload;
	public event EventHandler BeginImageUpload;
	public event __HTMLed_DocumentClickEventHandler DocumentClick;
	public event __HTMLed_SpellCheckWordEventHandler SpellCheckWord;
	public event __HTMLed_BeforeGetDocumentHTMLEventHandler BeforeGetDocumentHTML;
	public event __HTMLed_BeforeCodeViewChangeEventHandler BeforeCodeViewChange;
	public event __HTMLed_BeforeLibraryInsertEventHandler BeforeLibraryInsert;
	public event __HTMLed_MenuClickEventHandler MenuClick;
	public event __HTMLed_ToolButtonClickEventHandler ToolButtonClick;
	public event __HTMLed_SpellCheckCompleteEventHandler SpellCheckComplete;
	public event __HTMLed_FTPTransferProgressEventHandler FTPTransferProgress;
	public event __HTMLed_ASCIIKeyPressEventHandler ASCIIKeyPress;
	public event __HTMLed_FTPErrorEventHandler FTPError;
	public event __HTMLed_FTPSuccessEventHandler FTPSuccess;
	public event __HTMLed_ErrorEventHandler Error;

	/// <summary>
	/// With no handler attached, the call does nothing. The sender is forwarded as given rather
	/// than replaced by this wrapper. Handlers run in subscription order on the same event object,
	/// so a change one handler makes to it is seen by the next.
	/// </summary>
	internal void RaiseOnBeforeNavigate(object sender, __HTMLed_BeforeNavigateEvent e) => BeforeNavigate?.Invoke(sender, e);
	internal void RaiseOnEndImageUpload(object sender, EventArgs e) => EndImageUpload?.Invoke(sender, e);
	internal void RaiseOnBeginImageUpload(object sender, EventArgs e) => BeginImageUpload?.Invoke(sender, e);
	internal void RaiseOnDocumentClick(object sender, __HTMLed_DocumentClickEvent e) => DocumentClick?.Invoke(sender, e);
	internal void RaiseOnSpellCheckWord(object sender, __HTMLed_SpellCheckWordEvent e) => SpellCheckWord?.Invoke(sender, e);
	internal void RaiseOnBeforeGetDocumentHTML(object sender, __HTMLed_BeforeGetDocumentHTMLEvent e) => BeforeGetDocumentHTML?.Invoke(sender, e);
	internal void RaiseOnBeforeCodeViewChange(object sender, __HTMLed_BeforeCodeViewChangeEvent e) => BeforeCodeViewChange?.Invoke(sender, e);
	internal void RaiseOnBeforeLibraryInsert(object sender, __HTMLed_BeforeLibraryInsertEvent e) => BeforeLibraryInsert?.Invoke(sender, e);
	internal void RaiseOnMenuClick(object sender, __HTMLed_MenuClickEvent e) => MenuClick?.Invoke(sender, e);
	internal void RaiseOnToolButtonClick(object sender, __HTMLed_ToolButtonClickEvent e) => ToolButtonClick?.Invoke(sender, e);
	internal void RaiseOnSpellCheckComplete(object sender, __HTMLed_SpellCheckCompleteEvent e) => SpellCheckComplete?.Invoke(sender, e);
	internal void RaiseOnFTPTransferProgress(object sender, __HTMLed_FTPTransferProgressEvent e) => FTPTransferProgress?.Invoke(sender, e);
	internal void RaiseOnASCIIKeyPress(object sender, __HTMLed_ASCIIKeyPressEvent e) => ASCIIKeyPress?.Invoke(sender, e);
	internal void RaiseOnFTPError(object sender, __HTMLed_FTPErrorEvent e) => FTPError?.Invoke(sender, e);
	internal void RaiseOnFTPSuccess(object sender, __HTMLed_FTPSuccessEvent e) => FTPSuccess?.Invoke(sender, e);
	internal void RaiseOnError(object sender, __HTMLed_ErrorEvent e) => Error?.Invoke(sender, e);
} 
}
