/*
 * Declares the COM-style surface of the FTP component and backs its class with an FtpEngine.
 * Source calls reach a __clsFTP_SinkHelper, which forwards each one to the delegate stored for it.
 * The explicit events of __clsFTP_EventProvider hand subscriptions to add_ and remove_ methods.
 * clsFTPClass subscribes to the engine's events in its constructor and re-raises them as its own,
 * forwards its connection properties to the engine, and turns a successful listing into a
 * clsDirectoryListClass of immutable DirectoryItem entries.
 */
namespace landeDex {
    using System;
    using System.Linq;
    using landeDex.Engine;

    /// <summary>Interfaces, delegates and the sink helper that the other interop files of this namespace name.</summary>
    public interface clsFTP : _clsFTP, __clsFTP_Event { }
    /// <summary>
    /// Item takes its index as an object passed by reference. clsDirectoryListClass.At reads such
    /// an index as either a 1-based number or an entry name.
    /// </summary>
    public interface _clsDirectoryList { clsDirectoryItem Item(ref object Index); int Count(); }
    public interface clsDirectoryList : _clsDirectoryList { }
    public interface clsDirectoryItem { string Name { get; } bool IsDirectory { get; } decimal Size { get; } DateTime Modified { get; } }

    public delegate void __clsFTP_FTPEventEventHandler(ref string Message);
    public delegate void __clsFTP_GetPutSuccessEventHandler();
    public delegate void __clsFTP_DisconnectedEventHandler();
    public delegate void __clsFTP_ConnectedEventHandler();
    public delegate void __clsFTP_FTPErrorEventHandler(ref int ErrorNumber, ref string Description);
    public delegate void __clsFTP_CancelledEventHandler();
    public delegate void __clsFTP_TransferProgressEventHandler(ref int BytesTransferred, ref int TotalBytes);

    /// <summary>The component's source interface (the events a sink receives).</summary>
    public interface __clsFTP {
        void FTPEvent(ref string Message);
        void GetPutSuccess();
        void Disconnected();
        void Connected();
        void FTPError(ref int ErrorNumber, ref string Description);
        void Cancelled();
        void TransferProgress(ref int BytesTransferred, ref int TotalBytes);
    }

    public interface __clsFTP_Event {
        event __clsFTP_FTPEventEventHandler FTPEvent;
        event __clsFTP_GetPutSuccessEventHandler GetPutSuccess;
        event __clsFTP_DisconnectedEventHandler Disconnected;
        event __clsFTP_ConnectedEventHandler Connected;
        event __clsFTP_FTPErrorEventHandler FTPError;
        event __clsFTP_CancelledEventHandler Cancelled;
        event __clsFTP_TransferProgressEventHandler TransferProgress;
    }

    /// <summary>
    /// Each method calls the delegate field for its event when one is set, and otherwise does
    /// nothing. Ref arguments go through to the delegate, so a value the delegate writes returns to
    /// the caller.
    /// </summary>
    public sealed class __clsFTP_SinkHelper : __clsFTP {
        public int m_dwCookie;
        public __clsFTP_FTPEventEventHandler m_FTPEventDelegate;
        public __clsFTP_GetPutSuccessEventHandler m_GetPutSuccessDelegate;
        public __clsFTP_DisconnectedEventHandler m_DisconnectedDelegate;
        public __clsFTP_ConnectedEventHandler m_ConnectedDelegate;
        public __clsFTP_FTPErrorEventHandler m_FTPErrorDelegate;
        public __clsFTP_CancelledEventHandler m_CancelledDelegate;
        public __clsFTP_TransferProgressEventHandler m_TransferProgressDelegate;
        public void FTPEvent(ref string Message) { m_FTPEventDelegate?.Invoke(ref Message); }
        public void GetPutSuccess() { m_GetPutSuccessDelegate?.Invoke(); }
        public void Disconnected() { m_DisconnectedDelegate?.Invoke(); }
        public void Connected() { m_ConnectedDelegate?.Invoke(); }
        public void FTPError(ref int ErrorNumber, ref string Description) { m_FTPErrorDelegate?.Invoke(ref ErrorNumber, ref Description); }
        public void Cancelled() { m_CancelledDelegate?.Invoke(); }
        public void TransferProgress(ref int BytesTransferred, ref int TotalBytes) { m_TransferProgressDelegate?.Invoke(ref BytesTransferred, ref TotalBytes); }
    }

    internal sealed partial class __clsFTP_EventProvider {
        /// <summary>
        /// These are explicit implementations, so the events exist only through an __clsFTP_Event
        /// reference. Subscribing or unsubscribing just calls the matching add_ or remove_ method.
        /// </summary>
        event __clsFTP_FTPEventEventHandler __clsFTP_Event.FTPEvent { add { add_FTPEvent(value); } remove { remove_FTPEvent(value); } }
        event __clsFTP_GetPutSuccessEventHandler __clsFTP_Event.GetPutSuccess { add { add_GetPutSuccess(value); } remove { remove_GetPutSuccess(value); } }
        event __clsFTP_DisconnectedEventHandler __clsFTP_Event.Disconnected { add { add_Disconnected(value); } remove { remove_Disconnected(value); } }
        event __clsFTP_ConnectedEventHandler __clsFTP_Event.Connected { add { add_Connected(value); } remove { remove_Connected(value); } }
        event __clsFTP_FTPErrorEventHandler __clsFTP_Event.FTPError { add { add_FTPError(value); } remove { remove_FTPError(value); } }
        event __clsFTP_CancelledEventHandler __clsFTP_Event.Cancelled { add { add_Cancelled(value); } remove { remove_Cancelled(value); } }
        event __clsFTP_TransferProgressEventHandler __clsFTP_Event.TransferProgress { add { add_TransferProgress(value); } remove { remove_TransferProgress(value); } }
    }

    /// <summary>
    /// Joins clsFTPClass to the managed FTP engine (stubs/landeDex): the members the program calls
    /// run through it, and its events come back as the component's events. LicName/LicKey are only held.
    /// </summary>
    public partial class clsFTPClass {
        /// <summary>
        /// There is one engine per component, made with the object and never replaced, so the
        /// constructor's subscriptions stay bound to it.
        /// </summary>
        readonly FtpEngine engine = new FtpEngine();
        public event __clsFTP_FTPEventEventHandler FTPEvent;
        public event __clsFTP_GetPutSuccessEventHandler GetPutSuccess;
        public event __clsFTP_DisconnectedEventHandler Disconnected;
        public event __clsFTP_ConnectedEventHandler Connected;
        public event __clsFTP_FTPErrorEventHandler FTPError;
        public event __clsFTP_CancelledEventHandler Cancelled;
        public event __clsFTP_TransferProgressEventHandler TransferProgress;

        public clsFTPClass() {
            // The ref handlers receive the lambda's own parameters, so any value a handler writes
            // is dropped. For example, a TransferProgress handler that sets BytesTransferred to 0
            // changes only n, and the engine never sees it. The engine's Transferred event is the
            // one surfaced as GetPutSuccess.
            engine.Message += m => FTPEvent?.Invoke(ref m);
            engine.Transferred += () => GetPutSuccess?.Invoke();
            engine.Connected += () => Connected?.Invoke();
            engine.Disconnected += () => Disconnected?.Invoke();
            engine.Error += (n, d) => FTPError?.Invoke(ref n, ref d);
            engine.Progress += (n, t) => TransferProgress?.Invoke(ref n, ref t);
        }

        /// <summary>
        /// Connection settings live only in the engine; these properties forward both ways and keep
        /// no copy.
        /// </summary>
        public string Host { get => engine.Host; set => engine.Host = value; }
        public string InitDir { get => engine.InitDir; set => engine.InitDir = value; }
        public string UserName { get => engine.UserName; set => engine.UserName = value; }
        public string Password { get => engine.Password; set => engine.Password = value; }
        public bool Passive { get => engine.Passive; set => engine.Passive = value; }
        public string LicName { get; set; }
        public string LicKey { get; set; }
        /// <summary>The listing that the last successful GetDirectoryListing read (1-based Item).</summary>
        public clsDirectoryList DirectoryList { get; private set; }

        /// <summary>Members the program never calls are not joined to the engine.</summary>
        static Exception NotJoined() => new NotSupportedException("Not joined to the FTP stand-in");

        /// <summary>
        /// A null listing means failure: false is returned and DirectoryList keeps the previous
        /// result. A listing with no entries counts as a success and gives an empty list.
        /// </summary>
        bool List(string filter) {
            var items = engine.List(filter);
            if (items == null) return false;
            // ToArray takes the entries at this call rather than leaving a lazy query. Only
            // FluentFTP's Directory type sets IsDirectory, so files and links both read as
            // non-directories.
            DirectoryList = new clsDirectoryListClass { items = items.Select(i => new DirectoryItem(i.Name, i.Type == FluentFTP.FtpObjectType.Directory, i.Size, i.Modified)).ToArray() };
            return true;
        }
    }

    public partial class clsDirectoryListClass {
        /// <summary>
        /// Starts empty rather than null. At maps number 1 to items[0], so 0 or a number past the
        /// end throws IndexOutOfRangeException. A name must match exactly, the first match wins,
        /// and no match gives null.
        /// </summary>
        internal clsDirectoryItem[] items = new clsDirectoryItem[0];
        /// <summary>Index: a 1-based number or an entry's name.</summary>
        clsDirectoryItem At(object index) => index is string s ? items.FirstOrDefault(i => i.Name == s) : items[Convert.ToInt32(index) - 1];
    }

    /// <summary>
    /// The values are fixed at construction, so nothing changes an entry after List builds it.
    /// </summary>
    class DirectoryItem : clsDirectoryItem {
        public DirectoryItem(string name, bool dir, decimal size, DateTime modified) { Name = name; IsDirectory = dir; Size = size; Modified = modified; }
        public string Name { get; }
        public bool IsDirectory { get; }
        public decimal Size { get; }
        public DateTime Modified { get; }
    }
}
