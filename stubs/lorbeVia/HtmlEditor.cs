// Stands in for the HTML editor ActiveX control (lorbeVia HTMLed) behind AxlorbeVia.AxHTMLed: edits the document's HTML source and uploads its local images by FTP.
using System;
using System.Collections.Generic;
using System.IO;
using System.Net;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using landeDex.Engine;

namespace lorbeVia.Editor
{
    /// <summary>
    /// Shows the document's HTML source in a text box (no renderer) and keeps the CSS and base URL.
    /// Reports image uploads through Sink, the editor's __HTMLed event interface.
    /// </summary>
    public class HtmlEditor : UserControl
    {
        static readonly Regex Img = new Regex(@"(<img\b[^>]*?\bsrc\s*=\s*)(?:""([^""]*)""|'([^']*)')", RegexOptions.IgnoreCase);
        readonly TextBox box = new TextBox { Multiline = true, AcceptsReturn = true, AcceptsTab = true, WordWrap = false, ScrollBars = ScrollBars.Both, Dock = DockStyle.Fill };
        public __HTMLed Sink;
        public string BaseURL = "", CSSText = "", FTPHost = "", FTPInitDir = "", FTPUser = "", FTPPassword = "", FTPSaveToURL = "", LicenceKey;
        public bool CSShttp;

        public HtmlEditor() { Controls.Add(box); }

        public string DocumentHTML { get => box.Text; set => box.Text = value ?? ""; }

        /// <summary>The whole page: base URL and style sheet (a URL when CSShttp, else style text) around the body.</summary>
        public string AllHTML => "<html><head>" + (string.IsNullOrEmpty(BaseURL) ? "" : "<base href=\"" + BaseURL + "\">")
            + (string.IsNullOrEmpty(CSSText) ? "" : CSShttp ? "<link rel=\"stylesheet\" href=\"" + CSSText + "\">" : "<style>" + CSSText + "</style>")
            + "</head><body>" + DocumentHTML + "</body></html>";

        public string DocumentText => WebUtility.HtmlDecode(Regex.Replace(DocumentHTML, "<[^>]*>", ""));

        /// <summary>
        /// Uploads every local image (a path or file:// URL in an img src) to FTPHost/FTPInitDir and
        /// points its src at FTPSaveToURL + file name. Returns the number of files uploaded.
        /// </summary>
        public int UploadAllImages()
        {
            var local = new Dictionary<string, string>();
            foreach (Match m in Img.Matches(box.Text))
            {
                string src = Src(m), path = src.StartsWith("file:", StringComparison.OrdinalIgnoreCase) ? new Uri(src).LocalPath : Path.IsPathRooted(src) && File.Exists(src) ? src : null;
                if (path != null) local[src] = path;
            }
            if (local.Count == 0) return 0;
            Sink?.BeginImageUpload();
            var ftp = new FtpEngine { Host = FTPHost, UserName = FTPUser, Password = FTPPassword };
            ftp.Progress += (n, total) => Sink?.FTPTransferProgress(ref n, ref total);
            ftp.Error += (n, text) => Sink?.FTPError(ref n, ref text);
            var done = new Dictionary<string, string>();
            string url = string.IsNullOrEmpty(FTPSaveToURL) || FTPSaveToURL.EndsWith("/") ? FTPSaveToURL : FTPSaveToURL + "/";
            if (ftp.Connect() && (string.IsNullOrEmpty(FTPInitDir) || ftp.Cd(FTPInitDir)))
            {
                foreach (var f in local)
                {
                    string name = Path.GetFileName(f.Value), text;
                    int id = done.Count + 1;
                    if (!File.Exists(f.Value)) { id = -1; text = "File not found: " + f.Value; Sink?.FTPError(ref id, ref text); continue; }
                    if (!ftp.Upload(f.Value, name)) continue;
                    done[f.Key] = url + name;
                    text = name + " uploaded";
                    Sink?.FTPSuccess(ref id, ref text);
                }
                ftp.Disconnect();
            }
            box.Text = Img.Replace(box.Text, m => done.TryGetValue(Src(m), out string u) ? m.Groups[1].Value + "\"" + u + "\"" : m.Value);
            Sink?.EndImageUpload();
            return done.Count;
        }

        static string Src(Match m) => m.Groups[2].Success ? m.Groups[2].Value : m.Groups[3].Value;
    }
}
