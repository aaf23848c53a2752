/*
 * Exposes an FTP client to COM callers as a class with no generated class interface, so clients
 * reach it only through the _clsFTP and clsFTP dispatch ids and receive events through the
 * __clsFTP source interface named in the double-null-terminated ComSourceInterfaces string.
 * Members that do work forward their arguments to the single engine field, so the port, the
 * connection flag and the remote working directory all live in that one object and every
 * forwarding member sees the changes the others make. Each forwarding call passes the engine's own
 * result back unchanged, usually a bool outcome.
 */
namespace landeDex {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    ///The class clsFTPClass implements exposes the following interface functions/properties:
    ///+ PingHost
    ///+ IsConnected
    ///+ CancelTransfer
    ///+ UseLocalMachineTime
    ///+ FTPPort
    ///+ FTPTransmitBufferSize
    ///+ FTPReceiveBufferSize
    ///+ GetDirectoryListing
    ///+ Disconnect
    ///+ GetRemoteFileSize
    ///+ GetFileProgress
    ///+ PutFileProgress
    ///+ ProxyServer
    ///+ connect
    ///+ GetCurrDirectory
    ///+ SetCurrDirectory
    ///+ DeleteFile
    ///+ CreateDirectory
    ///+ RemoveDirectory
    ///+ RenameFile
    ///</summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(11)))]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.GuidAttribute("E28D2080-FA36-41AC-8D8B-35AA9DC9DB8B")]
    [System.Runtime.InteropServices.ComSourceInterfacesAttribute("landeDex.__clsFTP\0\0")]
    public partial class clsFTPClass : _clsFTP, clsFTP, __clsFTP_Event {

        /// <summary>
        /// These members keep the same dispatch ids and signatures as _clsFTP; each one the program
        /// calls runs through the managed FTP engine.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809362)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        public virtual object PingHost([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string HostName, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(100)] ref int Timeout) => throw NotJoined();

        /// <summary>
        /// The flag is read from engine on every call and nothing is cached in this class, so the
        /// answer reflects the engine's state at the moment of the call, including after connect or
        /// Disconnect.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809363)]
        public virtual bool IsConnected() => engine.IsConnected;

        [System.Runtime.InteropServices.DispIdAttribute(1610809364)]
        public virtual void CancelTransfer() => throw NotJoined();

        /// <summary>
        /// The value is taken by reference as in the interface, so a local variable is needed at
        /// the call site.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027087)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        public virtual void set_UseLocalMachineTime([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.Out()] ref bool p0) => throw NotJoined();

        [System.Runtime.InteropServices.DispIdAttribute(1745027087)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        public virtual bool get_UseLocalMachineTime() => throw NotJoined();

        /// <summary>
        /// This getter and set_FTPPort share dispatch id 1745027084, as COM property get and put
        /// pairs do; the SpecialName attribute and the get_ and set_ prefixes present them to COM
        /// clients as one FTPPort property backed by engine.Port.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027084)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        public virtual int get_FTPPort() => engine.Port;

        /// <summary>
        /// The value goes straight into the shared engine with no check in this class, so any range
        /// rule is up to engine.Port. p0 is taken by reference only to match the interface and is
        /// never reassigned, so the caller's variable keeps its value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027084)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        public virtual void set_FTPPort([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.Out()] ref int p0) => engine.Port = p0;

        [System.Runtime.InteropServices.DispIdAttribute(1745027083)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        public virtual int get_FTPTransmitBufferSize() => throw NotJoined();

        [System.Runtime.InteropServices.DispIdAttribute(1745027083)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        public virtual void set_FTPTransmitBufferSize([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.Out()] ref int p0) => throw NotJoined();

        [System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        public virtual int get_FTPReceiveBufferSize() => throw NotJoined();

        [System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        public virtual void set_FTPReceiveBufferSize([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.Out()] ref int p0) => throw NotJoined();

        /// <summary>
        /// The filter string is handed unchanged to List, and List's bool is returned as the result
        /// of the call; sFilter is not reassigned here, so the caller's string is left as it was.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809367)]
        public virtual bool GetDirectoryListing([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sFilter) => List(sFilter);

        /// <summary>
        /// The bool comes straight from engine.Disconnect; afterwards IsConnected reads the
        /// engine's flag again, so the two stay in step without any state held in this class.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809368)]
        public virtual bool Disconnect() => engine.Disconnect();

        /// <summary>
        /// The COM CURRENCY value arrives as a decimal that holds a whole byte count; for example,
        /// a raw value of 20,480,000 scaled by 10,000 reads as 2048 bytes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809370)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Currency)]
        public virtual decimal GetRemoteFileSize([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sFile) => engine.Size(sFile);

        /// <summary>
        /// The local path comes first, the reverse of PutFileProgress.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809372)]
        public virtual bool GetFileProgress([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sLocal, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sRemote) => engine.Download(sLocal, sRemote);

        /// <summary>
        /// The remote path comes first, the reverse of GetFileProgress.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809373)]
        public virtual bool PutFileProgress([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sRemote, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sLocal) => engine.Upload(sLocal, sRemote);

        [System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        public virtual void set_ProxyServer([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0) => throw NotJoined();

        [System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual string get_ProxyServer() => throw NotJoined();

        /// <summary>
        /// The lowercase name must stay as it is to match the type library.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809374)]
        public virtual bool connect() => engine.Connect();

        /// <summary>
        /// The string returned by engine.Pwd is marshalled back to the COM caller as a BSTR;
        /// because SetCurrDirectory goes through the same engine, both calls act on the same
        /// connection.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809375)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual string GetCurrDirectory() => engine.Pwd();

        /// <summary>
        /// sDir is forwarded unchanged to engine.Cd, whose bool is the result; like the other path
        /// methods, the ref string is never written back, so the caller's variable is unchanged
        /// even though the signature allows it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809376)]
        public virtual bool SetCurrDirectory([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDir) => engine.Cd(sDir);

        /// <summary>
        /// The remote path goes to engine.Delete as given; this class neither resolves it against
        /// GetCurrDirectory nor checks for an empty string, so both are left to the engine.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809377)]
        public virtual bool DeleteFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sRemote) => engine.Delete(sRemote);

        /// <summary>
        /// Creation is delegated to engine.MkDir with the path unchanged, and the engine's bool is
        /// returned as the outcome of the call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809378)]
        public virtual bool CreateDirectory([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDirectory) => engine.MkDir(sDirectory);

        /// <summary>
        /// Removal is delegated to engine.RmDir with the same pass-through pattern as
        /// CreateDirectory, so the two accept paths in the same form.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809379)]
        public virtual bool RemoveDirectory([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDirectory) => engine.RmDir(sDirectory);

        /// <summary>
        /// The existing name comes before the new name.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809380)]
        public virtual bool RenameFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sExisting, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNewName) => engine.Rename(sExisting, sNewName);
    }
}
