/*
 * Tests AxHTMLed.UploadAllImages end to end against the shared FtpServer. FTPSuccess, FTPError and
 * FTPTransferProgress events are recorded as strings, so their order and count can be asserted.
 */
using System.Collections.Generic;
using System.IO;
using AxlorbeVia;
using Xunit;

namespace Parts.Tests
{
    [Collection("ftp")]
    public class InteropEditorTests
    {
        readonly FtpServer srv;
        public InteropEditorTests(FtpServer srv) { this.srv = srv; }

        AxHTMLed Editor(string host, List<string> events)
        {
            // FTPSaveToURL has no trailing slash; the expected src shows that a '/' is added
            // before the file name.
            var ed = new AxHTMLed { FTPHost = host, FTPInitDir = "/catalog/images", FTPUser = "ftpuser", FTPPassword = "ftppass", FTPSaveToURL = "http://shop/catalog/images" };
            ed.FTPSuccess += (s, e) => events.Add("ok " + e.message);
            ed.FTPError += (s, e) => events.Add("error");
            ed.FTPTransferProgress += (s, e) => events.Add("progress " + e.totalBytes);
            return ed;
        }

        [Fact]
        public void UploadAllImagesSendsLocalImagesAndRewritesTheirSrc()
        {
            string pic = Path.Combine(Path.GetTempPath(), "parts-pic.png");
            File.WriteAllBytes(pic, new byte[] { 1, 2, 3 });
            var events = new List<string>();
            var ed = Editor(srv.Host, events);
            ed.DocumentHTML = "<p><img src=\"file://" + pic + "\"><img src='images/old.gif'></p>";
            Assert.Equal(1, ed.UploadAllImages());
            Assert.Equal("<p><img src=\"http://shop/catalog/images/parts-pic.png\"><img src='images/old.gif'></p>", ed.DocumentHTML);
            Assert.Equal(3, File.ReadAllBytes(Path.Combine(srv.Root, "catalog", "images", "parts-pic.png")).Length);
            // totalBytes is 3, the size of the file written above.
            Assert.Contains("progress 3", events);
            Assert.Equal("ok parts-pic.png uploaded", events[events.Count - 1]);
        }

        [Fact]
        public void UnreachableHostRaisesFTPErrorAndKeepsTheSrc()
        {
            string pic = Path.Combine(Path.GetTempPath(), "parts-pic2.png");
            File.WriteAllBytes(pic, new byte[] { 1 });
            var events = new List<string>();
            // FreePort returns a port with nothing listening, so the connect fails. The test
            // expects exactly one error event, no progress, a return of 0 and an unchanged src.
            var ed = Editor("127.0.0.1:" + FtpServer.FreePort(), events);
            ed.DocumentHTML = "<img src=\"" + pic + "\">";
            Assert.Equal(0, ed.UploadAllImages());
            Assert.Equal(new[] { "error" }, events);
            Assert.Equal("<img src=\"" + pic + "\">", ed.DocumentHTML);
        }
    }
}
