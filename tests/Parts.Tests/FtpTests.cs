/*
 * Runs clsFTPClass against a real FTP server. FtpServer starts pyftpdlib as a child process, and
 * the "ftp" collection gives that one instance to every class in the collection. Each test builds
 * a fresh client that logs in with InitDir /catalog, so relative folders and uploads resolve under
 * Root/catalog. Tests check the results by reading Root directly from disk.
 */
using System;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Threading;
using landeDex;
using Xunit;

namespace Parts.Tests
{
    /// <summary>A pyftpdlib server on a free port of 127.0.0.1 (user ftpuser/ftppass) over a temp folder with catalog/images.</summary>
    public sealed class FtpServer : IDisposable
    {
        public readonly string Root = Path.Combine(Path.GetTempPath(), "parts-ftp-" + Guid.NewGuid().ToString("N"));
        public readonly int Port = FreePort();
        public string Host => "127.0.0.1:" + Port;
        readonly Process server;

        public FtpServer()
        {
            Directory.CreateDirectory(Path.Combine(Root, "catalog", "images"));
            // -d serves Root, so the client sees /catalog/images. -w grants write permission,
            // without which uploads would be refused.
            server = Process.Start(new ProcessStartInfo("/usr/bin/python3", $"-m pyftpdlib -i 127.0.0.1 -p {Port} -u ftpuser -P ftppass -d {Root} -w") { UseShellExecute = false, RedirectStandardError = true });
            server.ErrorDataReceived += (s, e) => { };
            // Stderr is redirected and drained asynchronously with an empty handler, so server log
            // output neither reaches the test console nor fills the pipe.
            server.BeginErrorReadLine();
            // Polls up to 100 times, 100 ms apart (about 10 s), until a TCP connect succeeds. If
            // it never does, the constructor still returns and the tests then fail on connect.
            for (int i = 0; i < 100; i++, Thread.Sleep(100))
                try { new TcpClient("127.0.0.1", Port).Close(); return; } catch (SocketException) { }
        }

        /// <summary>
        /// Binding port 0 makes the OS pick an unused port; the listener is stopped so python3 can
        /// bind that number.
        /// </summary>
        public static int FreePort() { var l = new TcpListener(IPAddress.Loopback, 0); l.Start(); int p = ((IPEndPoint)l.LocalEndpoint).Port; l.Stop(); return p; }

        /// <summary>
        /// Runs once after all tests of the collection and deletes the whole temp tree, uploaded
        /// files included.
        /// </summary>
        public void Dispose() { server.Kill(); server.WaitForExit(); Directory.Delete(Root, true); }
    }

    /// <summary>
    /// Every class marked [Collection("ftp")] receives this one FtpServer through its constructor,
    /// and xUnit runs those classes one after another rather than in parallel.
    /// </summary>
    [CollectionDefinition("ftp")]
    public class FtpCollection : ICollectionFixture<FtpServer> { }

    [Collection("ftp")]
    public class FtpTests
    {
        readonly FtpServer srv;
        public FtpTests(FtpServer srv) { this.srv = srv; }

        clsFTPClass Client(string password = "ftppass") => new clsFTPClass { Host = srv.Host, InitDir = "/catalog", UserName = "ftpuser", Password = password };

        [Theory]
        [InlineData("ftppass", true)]
        [InlineData("wrong", false)]
        public void ConnectSaysOkOnlyForRightPassword(string password, bool ok)
        {
            var ftp = Client(password);
            int error = 0;
            ftp.FTPError += (ref int n, ref string d) => error = n;
            Assert.Equal(ok, ftp.connect());
            // 530 is the FTP reply for a refused login. With the right password no FTPError fires,
            // so error keeps its initial 0.
            Assert.Equal(ok ? 0 : 530, error);
            ftp.Disconnect();
        }

        [Fact]
        public void UploadLandsInTheCurrentFolder()
        {
            var ftp = Client();
            // The local file sits beside Root, not inside it, so it is not served and cannot show
            // up in the listing test. Reusing Root's folder name keeps it unique.
            string local = Path.Combine(srv.Root, "..", Path.GetFileName(srv.Root) + ".php");
            File.WriteAllText(local, "<?php ?>");
            bool success = false;
            ftp.GetPutSuccess += () => success = true;
            Assert.True(ftp.connect());
            string dir = "images", remote = "phpbridge.php";
            // A relative path resolved against the /catalog set by InitDir, hence the file lands
            // in catalog/images; PutFileProgress takes the remote name first, then the local one.
            ftp.SetCurrDirectory(ref dir);
            Assert.True(ftp.PutFileProgress(ref remote, ref local));
            ftp.Disconnect();
            File.Delete(local);
            Assert.True(success);
            Assert.Equal("<?php ?>", File.ReadAllText(Path.Combine(srv.Root, "catalog", "images", "phpbridge.php")));
        }

        [Fact]
        public void ListingNamesTheFolders()
        {
            var ftp = Client();
            Assert.True(ftp.connect());
            string dir = "/", filter = "*.*";
            ftp.SetCurrDirectory(ref dir);
            Assert.True(ftp.GetDirectoryListing(ref filter));
            // The collection index is passed by ref as an object, and 1 picks the single entry.
            object first = 1;
            // Root holds only catalog, since uploads go under catalog/images, so "*.*" yields
            // exactly one entry.
            Assert.Equal(1, ftp.DirectoryList.Count());
            Assert.Equal("catalog", ftp.DirectoryList.Item(ref first).Name);
            Assert.True(ftp.DirectoryList.Item(ref first).IsDirectory);
            ftp.Disconnect();
        }
    }
}
