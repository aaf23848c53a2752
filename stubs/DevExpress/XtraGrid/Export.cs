// Stands in for DevExpress grid export (DevExpress.XtraExport, DevExpress.XtraGrid.Export): writes a grid view's rows and visible columns to .xls, .html, .xml and .txt files.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Net;
using System.Text;
using System.Xml;
using DevExpress.XtraExport;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Grid;

namespace DevExpress.XtraExport
{
    /// <summary>Writes a table of display texts: fields are the column field names, captions their headers.</summary>
    public interface IExportProvider
    {
        void Export(string[] fields, string[] captions, IList<string[]> rows);
    }

    public abstract class ExportFileProvider : IExportProvider
    {
        protected ExportFileProvider(string fileName) { FileName = fileName; }
        public string FileName { get; }
        public abstract void Export(string[] fields, string[] captions, IList<string[]> rows);
    }

    /// <summary>An HTML table, which a spreadsheet opens as a sheet.</summary>
    public class ExportHtmlProvider : ExportFileProvider
    {
        public ExportHtmlProvider(string fileName) : base(fileName) { }

        public override void Export(string[] fields, string[] captions, IList<string[]> rows)
        {
            Func<string[], string, string> line = (cells, tag) => "<tr>" + string.Concat(cells.Select(c => "<" + tag + ">" + WebUtility.HtmlEncode(c) + "</" + tag + ">")) + "</tr>";
            var html = new StringBuilder("<html><head><meta charset=\"utf-8\"><title>" + WebUtility.HtmlEncode(Path.GetFileNameWithoutExtension(FileName)) + "</title></head><body>\n<table border=\"1\">\n");
            html.AppendLine(line(captions, "th"));
            foreach (var r in rows) html.AppendLine(line(r, "td"));
            File.WriteAllText(FileName, html.Append("</table></body></html>\n").ToString(), new UTF8Encoding(false));
        }
    }

    /// <summary>
    /// Writes the same HTML table as ExportHtmlProvider under the .xls name, whereas DevExpress
    /// writes a native binary Excel workbook.
    /// </summary>
    public class ExportXlsProvider : ExportHtmlProvider
    {
        public ExportXlsProvider(string fileName) : base(fileName) { }
    }

    /// <summary>One element per row, one child per column named after its field.</summary>
    public class ExportXmlProvider : ExportFileProvider
    {
        public ExportXmlProvider(string fileName) : base(fileName) { }

        public override void Export(string[] fields, string[] captions, IList<string[]> rows)
        {
            using (var w = XmlWriter.Create(FileName, new XmlWriterSettings { Indent = true }))
            {
                w.WriteStartElement("Rows");
                foreach (var r in rows)
                {
                    w.WriteStartElement("Row");
                    for (int i = 0; i < fields.Length; i++) w.WriteElementString(XmlConvert.EncodeLocalName(fields[i]), r[i]);
                    w.WriteEndElement();
                }
                w.WriteEndElement();
            }
        }
    }

    /// <summary>Tab-separated lines, captions first.</summary>
    public class ExportTxtProvider : ExportFileProvider
    {
        public ExportTxtProvider(string fileName) : base(fileName) { }

        public override void Export(string[] fields, string[] captions, IList<string[]> rows) =>
            File.WriteAllLines(FileName, new[] { captions }.Concat(rows).Select(r => string.Join("\t", r.Select(c => c.Replace('\t', ' ').Replace("\r", "").Replace('\n', ' ')))));
    }
}

namespace DevExpress.XtraGrid.Export
{
    public enum ExportPhase { Link }

    public class ProgressEventArgs : EventArgs
    {
        public ProgressEventArgs(ExportPhase phase) { Phase = phase; }
        public ExportPhase Phase { get; }
    }

    public delegate void ProgressEventHandler(object sender, ProgressEventArgs e);

    public abstract class BaseExportLink
    {
        public event ProgressEventHandler Progress;
        protected void OnProgress(ExportPhase phase) => Progress?.Invoke(this, new ProgressEventArgs(phase));
        /// <summary>Writes the data to the provider; showProgress raises Progress while doing so.</summary>
        public abstract void ExportTo(bool showProgress);
    }

    /// <summary>Exports the view's rows as shown: visible columns in their order, display texts.</summary>
    public class GridViewExportLink : BaseExportLink
    {
        readonly GridView view;
        readonly IExportProvider provider;
        public GridViewExportLink(GridView view, IExportProvider provider) { this.view = view; this.provider = provider; }
        /// <summary>
        /// This is only stored and ExportTo never reads it, whereas DevExpress uses it to export
        /// group rows expanded.
        /// </summary>
        public bool ExpandAll { get; set; }

        public override void ExportTo(bool showProgress)
        {
            var cols = view.Columns.Where(c => c.Visible).OrderBy(c => c.VisibleIndex).ToArray();
            var rows = Enumerable.Range(0, view.RowCount).Select(r => cols.Select(c => view.GetRowCellDisplayText(r, c) ?? "").ToArray()).ToList();
            if (showProgress) OnProgress(ExportPhase.Link);
            provider.Export(cols.Select(c => c.FieldName).ToArray(), cols.Select(c => string.IsNullOrEmpty(c.Caption) ? c.FieldName : c.Caption).ToArray(), rows);
        }
    }
}
