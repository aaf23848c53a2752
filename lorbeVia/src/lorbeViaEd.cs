/*
 * Connects COM events to .NET delegates. __CTimer_EventProvider wraps an object that must
 * implement UCOMIConnectionPointContainer. On the first handler added it finds the connection
 * point for a fixed interface ID. For every add it advises a new __CTimer_SinkHelper and keeps its
 * cookie, so that the COM source can call the helper's ThatTime, which forwards to the stored
 * delegate. Removing a handler unadvises the matching helper, and removing the last one releases
 * the connection point, so a later add starts over through Init. __HTMLed_SinkHelper is a sink of
 * the same shape with one delegate slot per editor event.
 */
namespace lorbeVia
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// With ClassInterfaceType.None no class interface is generated, so COM reaches this object
    /// only through the __CTimer interface it implements.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class __CTimer_SinkHelper : __CTimer
    {
        /// <summary>
        /// Assigned by add_ThatTime only after Advise has returned, so a callback that arrives
        /// before then finds null and is dropped.
        /// </summary>
        public __CTimer_ThatTimeEventHandler m_ThatTimeDelegate;
        /// <summary>
        /// Cookie returned by Advise; remove_ThatTime passes it to Unadvise to detach exactly this
        /// sink.
        /// </summary>
        public int m_dwCookie;

        /// <summary>
        /// Entry point the event source calls; does nothing when no delegate has been stored.
        /// </summary>
        public void ThatTime()
        {
            if (this.m_ThatTimeDelegate != null)
            {
                this.m_ThatTimeDelegate();
            }
        }

        internal __CTimer_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_ThatTimeDelegate = null;
        }
    }

    internal sealed partial class __CTimer_EventProvider : __CTimer_Event, System.IDisposable
    {
        /// <summary>
        /// Set once by the constructor and kept even after the connection point is released, so
        /// Init can look the point up again later.
        /// </summary>
        private System.Runtime.InteropServices.UCOMIConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// One helper per add_ThatTime call, in add order. Null before the first Init and again
        /// after the last handler is removed.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// Null means not initialized; add_ThatTime tests this field to decide whether Init must
        /// run first.
        /// </summary>
        private System.Runtime.InteropServices.UCOMIConnectionPoint m_ConnectionPoint;
        private void Init()
        {
            System.Runtime.InteropServices.UCOMIConnectionPoint point = null;
            // The GUID names the outgoing event interface whose connection point the container is
            // asked for.
            System.Guid iID = new System.Guid("25A012DD-E91B-4714-9EDF-25BBCD1A13D0");
            this.m_ConnectionPointContainer.FindConnectionPoint(ref iID, out point);
            this.m_ConnectionPoint = point;
            // Starts a fresh list because Init runs only while no connection point is held.
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
        }

        /// <summary>
        /// Locks on this so adds and removes cannot interleave. Adding the same handler twice
        /// advises two separate sinks, so the event then reaches it twice.
        /// </summary>
        public void add_ThatTime(__CTimer_ThatTimeEventHandler handler)
        {
            lock (this)
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                __CTimer_SinkHelper helper = new __CTimer_SinkHelper();
                int pdwCookie = 0;
                // Advise runs before the cookie and delegate are stored on the helper.
                this.m_ConnectionPoint.Advise(helper, out pdwCookie);
                helper.m_dwCookie = pdwCookie;
                helper.m_ThatTimeDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        /// <summary>
        /// Does nothing when nothing is subscribed or when no helper holds a delegate equal to
        /// handler. Delegate Equals matches on the same target and method.
        /// </summary>
        public void remove_ThatTime(__CTimer_ThatTimeEventHandler handler)
        {
            lock (this)
            {
                if (this.m_aEventSinkHelpers == null)
                {
                    return;
                }
                // The count is taken before removal, so the test count <= 1 below means the list
                // has just become empty. Example: one helper gives count 1; it is removed and
                // unadvised, then the point is released and both fields return to null.
                int count = this.m_aEventSinkHelpers.Count;
                for (int i = 0; i < count; i++)
                {
                    __CTimer_SinkHelper helper = (__CTimer_SinkHelper) this.m_aEventSinkHelpers[i];
                    if ((helper.m_ThatTimeDelegate != null) && helper.m_ThatTimeDelegate.Equals(handler))
                    {
                        // Only the first matching helper is removed. If a handler was added twice,
                        // one subscription stays advised.
                        this.m_aEventSinkHelpers.RemoveAt(i);
                        this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                        if (count <= 1)
                        {
                            // Releases this wrapper's hold on the COM connection point. Clearing
                            // the fields lets the next add_ThatTime call Init again.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                            this.m_ConnectionPoint = null;
                            this.m_aEventSinkHelpers = null;
                        }
                        // Stops after one match. Without it the loop would keep indexing up to the
                        // old count over a list that is now shorter.
                        break;
                    }
                }
            }
        }

        /// <summary>
        /// Only stores the container. No COM call is made until the first handler is added.
        /// </summary>
        public __CTimer_EventProvider(object obj0)
        {
            this.m_ConnectionPointContainer = (System.Runtime.InteropServices.UCOMIConnectionPointContainer) obj0;
        }

        public void Dispose()
        {
            // Reflection on object.Finalize dispatches to the most derived override. Suppressing
            // finalization afterwards keeps that cleanup from running a second time when the
            // object is collected.
            typeof(object).GetMethod("Finalize", System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance).Invoke(this, null);
            System.GC.SuppressFinalize(this);
        }
    }

    /// <summary>
    /// Exposed to COM only through the __HTMLed interface, like the timer sink.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class __HTMLed_SinkHelper : __HTMLed
    {
        /// <summary>
        /// One delegate slot per event. A slot left null makes that event a no-op for this sink.
        /// </summary>
        public __HTMLed_BeforeNavigateEventHandler m_BeforeNavigateDelegate;
        public __HTMLed_EndImageUploadEventHandler m_EndImageUploadDelegate;
        public __HTMLed_BeginImageUploadEventHandler m_BeginImageUploadDelegate;
        public __HTMLed_DocumentClickEventHandler m_DocumentClickDelegate;
        public __HTMLed_SpellCheckWordEventHandler m_SpellCheckWordDelegate;
        public __HTMLed_BeforeGetDocumentHTMLEventHandler m_BeforeGetDocumentHTMLDelegate;
        public __HTMLed_BeforeCodeViewChangeEventHandler m_BeforeCodeViewChangeDelegate;
        public __HTMLed_BeforeLibraryInsertEventHandler m_BeforeLibraryInsertDelegate;
        public __HTMLed_MenuClickEventHandler m_MenuClickDelegate;
        public __HTMLed_ToolButtonClickEventHandler m_ToolButtonClickDelegate;
        public __HTMLed_SpellCheckCompleteEventHandler m_SpellCheckCompleteDelegate;
        public __HTMLed_FTPTransferProgressEventHandler m_FTPTransferProgressDelegate;
        public __HTMLed_ASCIIKeyPressEventHandler m_ASCIIKeyPressDelegate;
        public __HTMLed_FTPErrorEventHandler m_FTPErrorDelegate;
        public __HTMLed_FTPSuccessEventHandler m_FTPSuccessDelegate;
        public __HTMLed_ErrorEventHandler m_ErrorDelegate;
        /// <summary>
        /// Connection cookie for this sink. It stays 0 until a caller stores the value returned by
        /// Advise.
        /// </summary>
        public int m_dwCookie;

        /// <summary>
        /// Arguments are passed by reference, so a handler can change URL or Option or set Cancel,
        /// and the COM caller sees the new values.
        /// </summary>
        public void BeforeNavigate(ref string URL, ref string Option, ref bool Cancel)
        {
            if (this.m_BeforeNavigateDelegate != null)
            {
                this.m_BeforeNavigateDelegate(ref URL, ref Option, ref Cancel);
            }
        }

        public void EndImageUpload()
        {
            if (this.m_EndImageUploadDelegate != null)
            {
                this.m_EndImageUploadDelegate();
            }
        }

        public void BeginImageUpload()
        {
            if (this.m_BeginImageUploadDelegate != null)
            {
                this.m_BeginImageUploadDelegate();
            }
        }

        public void DocumentClick(ref object oEvent)
        {
            if (this.m_DocumentClickDelegate != null)
            {
                this.m_DocumentClickDelegate(ref oEvent);
            }
        }

        /// <summary>
        /// The handler may rewrite NewWord or set Replaced and Cancel, and those values go back to
        /// the caller.
        /// </summary>
        public void SpellCheckWord(ref bool Replaced, ref string ReplacedWord, ref string NewWord, ref bool Cancel)
        {
            if (this.m_SpellCheckWordDelegate != null)
            {
                this.m_SpellCheckWordDelegate(ref Replaced, ref ReplacedWord, ref NewWord, ref Cancel);
            }
        }

        /// <summary>
        /// The handler can replace the HTML string in place before it is returned to the caller.
        /// </summary>
        public void BeforeGetDocumentHTML(ref string HTML)
        {
            if (this.m_BeforeGetDocumentHTMLDelegate != null)
            {
                this.m_BeforeGetDocumentHTMLDelegate(ref HTML);
            }
        }

        public void BeforeCodeViewChange(ref bool fToShow, ref bool Cancel)
        {
            if (this.m_BeforeCodeViewChangeDelegate != null)
            {
                this.m_BeforeCodeViewChangeDelegate(ref fToShow, ref Cancel);
            }
        }

        public void BeforeLibraryInsert(ref string Path, ref bool Cancel)
        {
            if (this.m_BeforeLibraryInsertDelegate != null)
            {
                this.m_BeforeLibraryInsertDelegate(ref Path, ref Cancel);
            }
        }

        public void MenuClick(ref string ID, ref bool Cancel)
        {
            if (this.m_MenuClickDelegate != null)
            {
                this.m_MenuClickDelegate(ref ID, ref Cancel);
            }
        }

        /// <summary>
        /// ShiftAltCtrl is passed through unchanged unless the handler alters it.
        /// </summary>
        public void ToolButtonClick(ref string ButtonID, ref short ShiftAltCtrl, ref string ExtraInfo, ref bool Cancel)
        {
            if (this.m_ToolButtonClickDelegate != null)
            {
                this.m_ToolButtonClickDelegate(ref ButtonID, ref ShiftAltCtrl, ref ExtraInfo, ref Cancel);
            }
        }

        public void SpellCheckComplete(ref bool ReplacementsMade)
        {
            if (this.m_SpellCheckCompleteDelegate != null)
            {
                this.m_SpellCheckCompleteDelegate(ref ReplacementsMade);
            }
        }

        /// <summary>
        /// Both counts are forwarded by reference exactly as received.
        /// </summary>
        public void FTPTransferProgress(ref int BytesTransferred, ref int TotalTransferBytes)
        {
            if (this.m_FTPTransferProgressDelegate != null)
            {
                this.m_FTPTransferProgressDelegate(ref BytesTransferred, ref TotalTransferBytes);
            }
        }

        /// <summary>
        /// KeyCode, Cancel and Border are all writable by the handler.
        /// </summary>
        public void ASCIIKeyPress(ref int KeyCode, ref bool Cancel, ref bool Border)
        {
            if (this.m_ASCIIKeyPressDelegate != null)
            {
                this.m_ASCIIKeyPressDelegate(ref KeyCode, ref Cancel, ref Border);
            }
        }

        public void FTPError(ref int ErrorCode, ref string ErrorText)
        {
            if (this.m_FTPErrorDelegate != null)
            {
                this.m_FTPErrorDelegate(ref ErrorCode, ref ErrorText);
            }
        }

        public void FTPSuccess(ref int ErrorCode, ref string ErrorText)
        {
            if (this.m_FTPSuccessDelegate != null)
            {
                this.m_FTPSuccessDelegate(ref ErrorCode, ref ErrorText);
            }
        }

        public void Error(ref int ErrorCode, ref string ErrorText)
        {
            if (this.m_ErrorDelegate != null)
            {
                this.m_ErrorDelegate(ref ErrorCode, ref ErrorText);
            }
        }

        /// <summary>
        /// Every slot starts null, so each event is ignored until a delegate is assigned.
        /// </summary>
        internal __HTMLed_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_BeforeNavigateDelegate = null;
            this.m_EndImageUploadDelegate = null;
            this.m_BeginImageUploadDelegate = null;
            this.m_DocumentClickDelegate = null;
            this.m_SpellCheckWordDelegate = null;
            this.m_BeforeGetDocumentHTMLDelegate = null;
            this.m_BeforeCodeViewChangeDelegate = null;
            this.m_BeforeLibraryInsertDelegate = null;
            this.m_MenuClickDelegate = null;
            this.m_ToolButtonClickDelegate = null;
            this.m_SpellCheckCompleteDelegate = null;
            this.m_FTPTransferProgressDelegate = null;
            this.m_ASCIIKeyPressDelegate = null;
            this.m_FTPErrorDelegate = null;
            this.m_FTPSuccessDelegate = null;
            this.m_ErrorDelegate = null;
        }
    }
}
