// Stands in for the FTP COM component behind landeDex.clsFTPClass (also used by the HTML editor's image upload); hands on to FluentFTP.
using System;
using System.IO;
using System.Linq;
using System.Text.RegularExpressions;
using FluentFTP;

namespace landeDex.Engine
{
    /// <summary>
    /// One FTP session. Host may carry the port ("host:port"), else Port is used. Each operation
    /// returns false (or -1, "", or null for List) on failure and reports the error through Error instead of throwing.
    /// </summary>
    public class FtpEngine
    {
        public string Host = "", UserName = "", Password = "", InitDir = "";
        public int Port = 21;
        public bool Passive = true;
        public event Action Connected, Disconnected, Transferred;
        public event Action<int, int> Progress;
        public event Action<int, string> Error;
        public event Action<string> Message;
        FtpClient client;

        public bool IsConnected => client != null && client.IsConnected;

        public bool Connect()
        {
            if (client != null) Disconnect();
            string h = (Host ?? "").Trim();
            int port = Port, i = h.LastIndexOf(':');
            if (i > 0 && int.TryParse(h.Substring(i + 1), out int p)) { port = p; h = h.Substring(0, i); }
            client = new FtpClient(h, UserName ?? "", Password ?? "", port);
            client.Config.DataConnectionType = Passive ? FtpDataConnectionType.AutoPassive : FtpDataConnectionType.AutoActive;
            client.LegacyLogger = (level, text) => Message?.Invoke(text);
            if (!Do(() => client.Connect())) { client.Dispose(); client = null; return false; }
            Connected?.Invoke();
            if (!string.IsNullOrEmpty(InitDir)) Cd(InitDir);
            return true;
        }

        public bool Disconnect()
        {
            if (client == null) return false;
            bool ok = Do(() => client.Disconnect());
            client.Dispose();
            client = null;
            Disconnected?.Invoke();
            return ok;
        }

        public string Pwd() { string d = ""; Op(x => d = x.GetWorkingDirectory()); return d; }
        public bool Cd(string dir) => Op(x => x.SetWorkingDirectory(dir));
        public bool MkDir(string dir) => Op(x => x.CreateDirectory(dir));
        public bool RmDir(string dir) => Op(x => x.DeleteDirectory(dir));
        public bool Delete(string remote) => Op(x => x.DeleteFile(remote));
        public bool Rename(string from, string to) => Op(x => x.Rename(from, to));
        public long Size(string remote) { long n = -1; Op(x => n = x.GetFileSize(remote)); return n; }

        public bool Upload(string local, string remote) => Op(x =>
        {
            local = Local(local);
            int total = (int)new FileInfo(local).Length;
            Check(x.UploadFile(local, remote, FtpRemoteExists.Overwrite, true, FtpVerify.None, p => Progress?.Invoke((int)p.TransferredBytes, total)), remote);
            Progress?.Invoke(total, total);
            Transferred?.Invoke();
        });

        public bool Download(string local, string remote) => Op(x =>
        {
            int total = (int)x.GetFileSize(remote);
            Check(x.DownloadFile(Local(local), remote, FtpLocalExists.Overwrite, FtpVerify.None, p => Progress?.Invoke((int)p.TransferredBytes, total)), remote);
            Transferred?.Invoke();
        });

        /// <summary>Entries of the current folder whose names match a wildcard filter ("*.*" or "" = all).</summary>
        public FtpListItem[] List(string filter)
        {
            FtpListItem[] items = new FtpListItem[0];
            var re = new Regex("^" + Regex.Escape(string.IsNullOrEmpty(filter) || filter == "*.*" ? "*" : filter).Replace(@"\*", ".*").Replace(@"\?", ".") + "$", RegexOptions.IgnoreCase);
            return Op(x => items = x.GetListing().Where(e => re.IsMatch(e.Name)).ToArray()) ? items : null;
        }

        /// <summary>Callers may pass Windows paths; use the name as given if it exists, else with '/' for '\'.</summary>
        static string Local(string p) => Path.DirectorySeparatorChar == '/' && !File.Exists(p) ? p.Replace('\\', '/') : p;

        static void Check(FtpStatus s, string file) { if (s == FtpStatus.Failed) throw new IOException("Transfer failed: " + file); }

        bool Op(Action<FtpClient> a) => client == null ? Fail(new InvalidOperationException("Not connected")) : Do(() => a(client));

        bool Do(Action a)
        {
            try { a(); return true; }
            catch (Exception ex) { return Fail(ex); }
        }

        bool Fail(Exception ex)
        {
            Exception b = ex is FluentFTP.Exceptions.FtpException && ex.InnerException != null ? ex.InnerException : ex;
            int n = b is FluentFTP.Exceptions.FtpCommandException f && int.TryParse(f.CompletionCode, out int k) ? k : b is System.Net.Sockets.SocketException s ? s.ErrorCode : -1;
            Error?.Invoke(n, b.Message);
            return false;
        }
    }
}
