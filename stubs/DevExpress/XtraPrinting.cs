// Stand-in for DevExpress.XtraPrinting: a printing system holds a document made of tables (a title,
// column captions, rows of cell text) built from a grid or a report; it lays them out on A4 pages,
// shows them in its own preview (page images: Mono's print preview needs an installed printer), prints
// them through System.Drawing.Printing and exports them to xls/xlsx through NPOI and to pdf through PDFsharp.
// The print preview ribbon items run their command on the document of their controller's PrintControl,
// which enables those the stand-in can do.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Printing;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraPrinting.Control;
using DevExpress.XtraPrinting.Preview;
using NPOI.HSSF.UserModel;
using NPOI.SS.UserModel;
using NPOI.XSSF.UserModel;
using PdfSharp.Drawing;
using PdfSharp.Fonts;
using PdfSharp.Pdf;

namespace DevExpress.XtraPrinting
{
    /// <summary>What a link can print: a grid control implements it (its rows are read from the DataGridView it is or holds).</summary>
    public interface IPrintable { }

    public enum PrintingSystemCommand
    {
        None, DocumentMap, Parameters, Find, Customize, Open, Save, Print, PrintDirect, PageSetup, EditPageHF, Scale,
        Pointer, HandTool, Magnifier, ZoomOut, ZoomIn, Zoom, ShowFirstPage, ShowPrevPage, ShowNextPage, ShowLastPage,
        MultiplePages, FillBackground, Watermark, PageMargins, PageOrientation, PaperSize, ExportFile, ExportPdf, ExportHtm,
        ExportMht, ExportRtf, ExportXls, ExportXlsx, ExportCsv, ExportTxt, ExportGraphic, SendFile, SendPdf, SendMht,
        SendRtf, SendXls, SendXlsx, SendCsv, SendTxt, SendGraphic, StopPageBuilding
    }

    /// <summary>One table of a document: an optional title line, the column captions and the rows.</summary>
    internal class PrintSection
    {
        public string Title;
        public string[] Header = new string[0];
        public List<string[]> Rows = new List<string[]>();

        /// <summary>The visible columns and rows of a grid, as it shows them.</summary>
        public static PrintSection FromGrid(DataGridView g)
        {
            var cols = g.Columns.Cast<DataGridViewColumn>().Where(c => c.Visible).OrderBy(c => c.DisplayIndex).ToArray();
            return new PrintSection
            {
                Header = cols.Select(c => c.HeaderText).ToArray(),
                Rows = g.Rows.Cast<DataGridViewRow>().Where(r => !r.IsNewRow && r.Visible)
                    .Select(r => cols.Select(c => Convert.ToString(r.Cells[c.Index].FormattedValue)).ToArray()).ToList()
            };
        }
    }

    public class PrintingSystem : Component
    {
        internal readonly List<PrintSection> Sections = new List<PrintSection>();
        internal readonly PrintDocument Document = new PrintDocument();
        internal PrintControl View;
        PrintPreviewFormEx preview;
        (object Key, List<List<(float X, float Y, float Width, string Text, bool Bold)>> Pages, float Scale) drawn; // DrawPage's layout, kept for the document's other pages

        /// <summary>Asks where an export goes (the extension is given); null cancels it.</summary>
        public static Func<string, string> AskFileName = ext =>
        {
            using (var d = new SaveFileDialog { Filter = ext.ToUpperInvariant() + "|*." + ext, DefaultExt = ext })
                return d.ShowDialog() == DialogResult.OK ? d.FileName : null;
        };

        public PrintingSystem()
        {
            int page = 0;
            Document.BeginPrint += (s, e) => page = 0;
            Document.PrintPage += (s, e) => e.HasMorePages = DrawPage(e.Graphics, e.MarginBounds, page++);
        }

        public PrintPreviewFormEx PreviewFormEx => preview ?? (preview = new PrintPreviewFormEx(this));

        // Draws page number page in the margins (units of 1/100 inch); true while more pages follow.
        internal bool DrawPage(Graphics g, Rectangle m, int page)
        {
            const float line = 16;
            using (var f = new Font("Arial", 9))
            using (var b = new Font(f, FontStyle.Bold))
            {
                var key = (m, g.PageUnit, g.DpiX);
                if (!Equals(drawn.Key, key)) drawn = (key, Layout(m.Width, m.Height, line, (t, bold) => g.MeasureString(t, bold ? b : f).Width, out var scale), scale);
                var state = g.Save();
                g.TranslateTransform(m.Left, m.Top);
                g.ScaleTransform(drawn.Scale, drawn.Scale);
                foreach (var c in drawn.Pages[page])
                    g.DrawString(c.Text, c.Bold ? b : f, Brushes.Black, c.X, c.Y);
                g.Restore(state);
                return page + 1 < drawn.Pages.Count;
            }
        }

        internal void SetDocument(IEnumerable<PrintSection> sections)
        {
            Sections.Clear();
            Sections.AddRange(sections);
            drawn = default;
            View?.InvalidatePreview();
        }

        public void ExecCommand(PrintingSystemCommand command)
        {
            try { Exec(command); }
            catch (InvalidPrinterException e) { MessageBox.Show(e.Message); }
        }

        void Exec(PrintingSystemCommand command)
        {
            switch (command)
            {
                case PrintingSystemCommand.ExportXls:
                case PrintingSystemCommand.ExportXlsx:
                case PrintingSystemCommand.ExportPdf:
                    var ext = command.ToString().Substring(6).ToLowerInvariant();
                    var file = AskFileName(ext);
                    if (file == null) break;
                    if (ext == "pdf") ExportPdf(file); else ExportXls(file, ext == "xls");
                    break;
                case PrintingSystemCommand.Print:
                case PrintingSystemCommand.PrintDirect:
                    using (var d = new PrintDialog { Document = Document, UseEXDialog = true })
                        if (command == PrintingSystemCommand.PrintDirect || d.ShowDialog() == DialogResult.OK) Document.Print();
                    break;
                case PrintingSystemCommand.PageSetup:
                case PrintingSystemCommand.PageMargins:
                case PrintingSystemCommand.PageOrientation:
                case PrintingSystemCommand.PaperSize:
                    using (var d = new PageSetupDialog { Document = Document }) d.ShowDialog();
                    break;
                case PrintingSystemCommand.ZoomIn: if (View != null) View.Zoom *= 1.25; break;
                case PrintingSystemCommand.ZoomOut: if (View != null) View.Zoom /= 1.25; break;
                case PrintingSystemCommand.ShowFirstPage: if (View != null) View.StartPage = 0; break;
                case PrintingSystemCommand.ShowPrevPage: if (View != null && View.StartPage > 0) View.StartPage--; break;
                case PrintingSystemCommand.ShowNextPage: if (View != null) View.StartPage++; break;
                case PrintingSystemCommand.ShowLastPage: if (View != null) View.StartPage = int.MaxValue; break;
                case PrintingSystemCommand.MultiplePages: if (View != null) View.WrapContents = !View.WrapContents; break;
            }
        }

        // Lays the tables out on pages of width x height: each line is lineHeight high, the captions
        // start each table and each page, and each column is as wide as its widest text (measure gives
        // a text's width, bold for captions) and a gap. Where a table is wider than the page, all is laid
        // out on a page 1 / scale times as large, which the caller draws scaled by scale.
        internal List<List<(float X, float Y, float Width, string Text, bool Bold)>> Layout(float width, float height, float lineHeight, Func<string, bool, float> measure, out float scale)
        {
            var widths = Sections.Select(s => s.Header.Select((h, i) => s.Rows.Select(r => measure(r[i] ?? "", false))
                .Concat(new[] { measure(h, true) }).Max() + lineHeight / 2).ToArray()).ToList();
            scale = Math.Min(1, width / widths.Select(w => w.Sum()).DefaultIfEmpty(0).Max());
            width /= scale;
            height /= scale;
            var pages = new List<List<(float, float, float, string, bool)>>();
            float y = height;
            bool NewPage()
            {
                if (y + lineHeight <= height) return false;
                pages.Add(new List<(float, float, float, string, bool)>());
                y = 0;
                return true;
            }
            foreach (var (s, w) in Sections.Zip(widths, (s, w) => (s, w)))
            {
                void Put(string[] cells, bool bold)
                {
                    float x = 0;
                    for (int i = 0; i < cells.Length; i++, x += w[i - 1])
                        pages[pages.Count - 1].Add((x, y, cells.Length == 1 && bold ? width : w[i], cells[i], bold));
                    y += lineHeight;
                }
                NewPage();
                if (s.Title != null) Put(new[] { s.Title }, true);
                Put(s.Header, true);
                foreach (var r in s.Rows)
                {
                    if (NewPage()) Put(s.Header, true);
                    Put(r, false);
                }
                y += lineHeight;
            }
            if (pages.Count == 0) pages.Add(new List<(float, float, float, string, bool)>());
            return pages;
        }

        void ExportXls(string file, bool xls)
        {
            IWorkbook wb = xls ? (IWorkbook)new HSSFWorkbook() : new XSSFWorkbook();
            var sheet = wb.CreateSheet("Sheet1");
            var bold = wb.CreateCellStyle();
            var font = wb.CreateFont();
            font.IsBold = true;
            bold.SetFont(font);
            int n = 0;
            void Put(string[] cells, ICellStyle style)
            {
                var row = sheet.CreateRow(n++);
                for (int i = 0; i < cells.Length; i++)
                {
                    var c = row.CreateCell(i);
                    c.SetCellValue(cells[i]);
                    if (style != null) c.CellStyle = style;
                }
            }
            foreach (var s in Sections)
            {
                if (s.Title != null) Put(new[] { s.Title }, bold);
                Put(s.Header, bold);
                foreach (var r in s.Rows) Put(r, null);
                n++;
                // each column as wide as its longest text, in 1/256 of a character, with a character to spare
                for (int i = 0; i < s.Header.Length; i++)
                    sheet.SetColumnWidth(i, Math.Max(sheet.GetColumnWidth(i), 256 * Math.Min(254, 1 + s.Rows.Select(r => (r[i] ?? "").Length).Concat(new[] { s.Header[i].Length }).Max())));
            }
            using (var fs = File.Create(file)) wb.Write(fs);
        }

        void ExportPdf(string file)
        {
            // PDFsharp finds no fonts of the system on Linux by itself: its fail-safe resolver has fonts of its own.
            if (GlobalFontSettings.FontResolver == null) GlobalFontSettings.FontResolver = new PdfSharp.Snippets.Font.FailsafeFontResolver();
            const double margin = 40, line = 12, width = 595, height = 842; // A4 in points, PDFsharp's default page
            // PDFsharp 6.2.4 flates its streams as a zlib header and a raw deflate, with no Adler-32 after it (gs: "incorrect data
            // check", strict readers refuse it): the streams are written uncompressed, contents, fonts and their maps alike.
            var doc = new PdfDocument { Options = { NoCompression = true, CompressContentStreams = false } };
            var f = new XFont("Arial", 8);
            var b = new XFont("Arial", 8, XFontStyleEx.Bold);
            var m = XGraphics.CreateMeasureContext(new XSize(width, height), XGraphicsUnit.Point, XPageDirection.Downwards);
            var pages = Layout((float)(width - 2 * margin), (float)(height - 2 * margin), (float)line, (t, bold) => (float)m.MeasureString(t, bold ? b : f).Width, out var scale);
            foreach (var p in pages)
                using (var g = XGraphics.FromPdfPage(doc.AddPage()))
                {
                    g.TranslateTransform(margin, margin);
                    g.ScaleTransform(scale);
                    foreach (var c in p)
                    {
                        var r = new XRect(c.X, c.Y, c.Width, line);
                        g.Save();
                        g.IntersectClip(r);
                        g.DrawString(c.Text ?? "", c.Bold ? b : f, XBrushes.Black, r, XStringFormats.TopLeft);
                        g.Restore();
                    }
                }
            doc.Save(file);
        }
    }

    public class Link : Component
    {
        public PrintingSystem PrintingSystem { get; protected set; }
        public virtual void CreateDocument() { }
    }

    public class PrintableComponentLink : Link
    {
        public PrintableComponentLink(PrintingSystem ps) { PrintingSystem = ps; }
        public IPrintable Component { get; set; }

        public override void CreateDocument()
        {
            var g = Grid(Component);
            PrintingSystem.SetDocument(g == null ? new PrintSection[0] : new[] { PrintSection.FromGrid(g) });
        }

        static DataGridView Grid(object c) =>
            c as DataGridView ?? (c as System.Windows.Forms.Control)?.Controls.Cast<System.Windows.Forms.Control>().Select(Grid).FirstOrDefault(g => g != null);
    }
}

namespace DevExpress.XtraPrinting.BarCode // Xtenssions names the namespace
{
    public enum BarCodeOrientation { Normal, UpsideDown, RotateLeft, RotateRight }
}

namespace DevExpress.XtraPrinting.Control
{
    /// <summary>Shows the pages of its printing system's document, one under the other (side by side
    /// when WrapContents), as images of A4 pages with one inch margins (page setup acts on printing).</summary>
    public class PrintControl : FlowLayoutPanel
    {
        PrintingSystem ps;
        double zoom = 1;
        int start;

        public PrintControl()
        {
            AutoScroll = true;
            BackColor = Color.Gray;
            FlowDirection = FlowDirection.TopDown;
            WrapContents = false;
        }

        public PrintingSystem PrintingSystem
        {
            get => ps;
            set
            {
                ps = value;
                if (value != null) value.View = this;
                InvalidatePreview();
            }
        }

        internal double Zoom
        {
            get => zoom;
            set { zoom = value; InvalidatePreview(); }
        }

        internal int StartPage
        {
            get => start;
            set
            {
                start = Math.Max(0, Math.Min(value, Controls.Count - 1));
                if (Controls.Count > 0) ScrollControlIntoView(Controls[start]);
                Changed?.Invoke(this, EventArgs.Empty);
            }
        }

        /// <summary>Raised when the document, its zoom or the page shown changes.</summary>
        internal event EventHandler Changed;

        internal void InvalidatePreview()
        {
            foreach (var c in Controls.Cast<System.Windows.Forms.Control>().ToArray()) c.Dispose();
            var more = ps != null;
            for (int i = 0; more; i++)
            {
                var bmp = new Bitmap((int)(827 * zoom), (int)(1169 * zoom));
                using (var g = Graphics.FromImage(bmp))
                {
                    g.Clear(Color.White);
                    g.ScaleTransform((float)zoom, (float)zoom);
                    more = ps.DrawPage(g, new Rectangle(100, 100, 627, 969), i);
                }
                Controls.Add(new PictureBox { Image = bmp, SizeMode = PictureBoxSizeMode.AutoSize, Margin = new Padding(10) });
            }
            StartPage = start;
        }
    }
}

namespace DevExpress.XtraPrinting.Preview
{
    public enum PrintPreviewRibbonPageGroupKind { Print, PageSetup, Navigation, Zoom, Background, Export, Document, Close }

    /// <summary>The preview window: the pages, with print, export and zoom buttons.</summary>
    public class PrintPreviewFormEx : Form
    {
        public PrintPreviewFormEx(PrintingSystem ps)
        {
            Text = "Aperçu";
            Size = new Size(900, 700);
            Controls.Add(new PrintControl { Dock = DockStyle.Fill, PrintingSystem = ps });
            var bar = new ToolStrip();
            foreach (var c in new[] { PrintingSystemCommand.Print, PrintingSystemCommand.ExportPdf, PrintingSystemCommand.ExportXls, PrintingSystemCommand.ExportXlsx, PrintingSystemCommand.ZoomIn, PrintingSystemCommand.ZoomOut })
                bar.Items.Add(c.ToString(), null, (s, e) => ps.ExecCommand(c));
            Controls.Add(bar);
        }
    }

    /// <summary>Joins the print preview ribbon items (ContextSpecifier) to the PrintControl whose document they act on:
    /// while it shows a document, the commands the stand-in runs are enabled, the others stay disabled; the status
    /// bar tells the page shown and the zoom. "Export To" drops down the export items.</summary>
    public class PrintRibbonController : Component, ISupportInitialize
    {
        static readonly PrintingSystemCommand[] Supported =
        {
            PrintingSystemCommand.Print, PrintingSystemCommand.PrintDirect, PrintingSystemCommand.ZoomIn, PrintingSystemCommand.ZoomOut,
            PrintingSystemCommand.ShowFirstPage, PrintingSystemCommand.ShowPrevPage, PrintingSystemCommand.ShowNextPage, PrintingSystemCommand.ShowLastPage,
            PrintingSystemCommand.ExportFile, PrintingSystemCommand.ExportPdf, PrintingSystemCommand.ExportXls, PrintingSystemCommand.ExportXlsx
        };
        PrintControl control;

        public PrintRibbonController(IContainer container) { container?.Add(this); }
        public object RibbonControl { get; set; }
        public object RibbonStatusBar { get; set; }

        public PrintControl PrintControl
        {
            get => control;
            set
            {
                if (control != null) control.Changed -= OnChanged;
                control = value;
                if (control != null) control.Changed += OnChanged;
                OnChanged(this, EventArgs.Empty);
            }
        }

        IEnumerable<XtraBars.BarItem> Items => (RibbonControl as XtraBars.Ribbon.RibbonControl)?.Items ?? Enumerable.Empty<XtraBars.BarItem>();

        IEnumerable<PrintPreviewBarItem> CommandItems => Items.OfType<PrintPreviewBarItem>().Where(i => i.ContextSpecifier == this);

        void ISupportInitialize.BeginInit() { }

        void ISupportInitialize.EndInit()
        {
            var export = CommandItems.FirstOrDefault(i => i.Command == PrintingSystemCommand.ExportFile);
            if (export == null) return;
            export.DropDownControl = new XtraBars.PopupMenu();
            export.ActAsDropDown = true;
            foreach (var i in CommandItems.Where(i => i.Command.ToString().StartsWith("Export") && i != export)) export.DropDownControl.ItemLinks.Add(i);
        }

        void OnChanged(object sender, EventArgs e)
        {
            var shown = control?.PrintingSystem != null;
            foreach (var i in CommandItems) i.Enabled = shown && Supported.Contains(i.Command);
            if (!shown) return;
            foreach (var s in Items.OfType<PrintPreviewStaticItem>())
                if (s.Type == "PageOfPages") s.Caption = string.Format("Page {0} of {1}", control.StartPage + 1, control.Controls.Count);
                else if (s.Type == "ZoomFactorText") s.Caption = Math.Round(control.Zoom * 100) + "%";
        }
    }

    // The ribbon items of the print preview; a command item runs its command on the controller's document.
    public class PrintPreviewBarItem : XtraBars.BarButtonItem
    {
        public PrintingSystemCommand Command { get; set; }
        public object ContextSpecifier { get; set; }
        public string Description { get; set; }
        public string Hint { get; set; }
        public bool Down { get; set; }
        public int GroupIndex { get; set; }
        public Utils.SuperToolTip SuperTip { get; set; }
        internal override void PerformClick() { if (!Enabled) return; base.PerformClick(); (ContextSpecifier as PrintRibbonController)?.PrintControl?.PrintingSystem?.ExecCommand(Command); }
    }

    public class PrintPreviewStaticItem : XtraBars.BarStaticItem
    {
        public string Type { get; set; }
        public int LeftIndent { get; set; }
        public int RightIndent { get; set; }
    }

    public class ProgressBarEditItem : XtraBars.BarEditItem
    {
        public object ContextSpecifier { get; set; }
        public int EditHeight { get; set; }
    }

    public class ZoomTrackBarEditItem : XtraBars.BarEditItem
    {
        public object ContextSpecifier { get; set; }
        public int[] Range { get; set; }
    }

    public class PrintPreviewRibbonPage : XtraBars.Ribbon.RibbonPage
    {
        public object ContextSpecifier { get; set; }
    }

    public class PrintPreviewRibbonPageGroup : XtraBars.Ribbon.RibbonPageGroup
    {
        public object ContextSpecifier { get; set; }
        public PrintPreviewRibbonPageGroupKind Kind { get; set; }
        public Image Glyph { get; set; }
        public Utils.SuperToolTip SuperTip { get; set; }
    }

    /// <summary>The print preview glyphs: blank (cosmetic).</summary>
    public static class PrintRibbonControllerResources
    {
        public static readonly Image RibbonPrintPreview_Document, RibbonPrintPreview_ExportFile, RibbonPrintPreview_Find,
            RibbonPrintPreview_PageMargins, RibbonPrintPreview_PageSetupDialog, RibbonPrintPreview_PrintDirect,
            RibbonPrintPreview_Watermark, RibbonPrintPreview_Zoom;
    }
}

/// <summary>The print preview item glyphs the designer reads from the global namespace: blank (cosmetic).</summary>
public static class PrintRibbonControllerResources
{
    public static readonly Image
        RibbonPrintPreview_Customize, RibbonPrintPreview_CustomizeLarge, RibbonPrintPreview_DocumentMap,
        RibbonPrintPreview_DocumentMapLarge, RibbonPrintPreview_EditPageHF,
        RibbonPrintPreview_EditPageHFLarge, RibbonPrintPreview_ExportCsv, RibbonPrintPreview_ExportCsvLarge,
        RibbonPrintPreview_ExportGraphic, RibbonPrintPreview_ExportGraphicLarge, RibbonPrintPreview_ExportHtm,
        RibbonPrintPreview_ExportHtmLarge, RibbonPrintPreview_ExportMht, RibbonPrintPreview_ExportMhtLarge,
        RibbonPrintPreview_ExportPdf, RibbonPrintPreview_ExportPdfLarge, RibbonPrintPreview_ExportRtf,
        RibbonPrintPreview_ExportRtfLarge, RibbonPrintPreview_ExportTxt, RibbonPrintPreview_ExportTxtLarge,
        RibbonPrintPreview_ExportXls, RibbonPrintPreview_ExportXlsLarge, RibbonPrintPreview_ExportXlsx,
        RibbonPrintPreview_ExportXlsxLarge, RibbonPrintPreview_FillBackground,
        RibbonPrintPreview_FillBackgroundLarge, RibbonPrintPreview_Find, RibbonPrintPreview_FindLarge,
        RibbonPrintPreview_HandTool, RibbonPrintPreview_Magnifier, RibbonPrintPreview_MultiplePages,
        RibbonPrintPreview_MultiplePagesLarge, RibbonPrintPreview_Open, RibbonPrintPreview_OpenLarge,
        RibbonPrintPreview_PageMargins, RibbonPrintPreview_PageMarginsLarge,
        RibbonPrintPreview_PageOrientation, RibbonPrintPreview_PageOrientationLarge,
        RibbonPrintPreview_PaperSize, RibbonPrintPreview_PaperSizeLarge, RibbonPrintPreview_Parameters,
        RibbonPrintPreview_ParametersLarge, RibbonPrintPreview_Pointer, RibbonPrintPreview_Print,
        RibbonPrintPreview_PrintDirect, RibbonPrintPreview_PrintDirectLarge, RibbonPrintPreview_PrintLarge,
        RibbonPrintPreview_Save, RibbonPrintPreview_SaveLarge, RibbonPrintPreview_Scale,
        RibbonPrintPreview_ScaleLarge, RibbonPrintPreview_SendCsv, RibbonPrintPreview_SendCsvLarge,
        RibbonPrintPreview_SendGraphic, RibbonPrintPreview_SendGraphicLarge, RibbonPrintPreview_SendMht,
        RibbonPrintPreview_SendMhtLarge, RibbonPrintPreview_SendPdf, RibbonPrintPreview_SendPdfLarge,
        RibbonPrintPreview_SendRtf, RibbonPrintPreview_SendRtfLarge, RibbonPrintPreview_SendTxt,
        RibbonPrintPreview_SendTxtLarge, RibbonPrintPreview_SendXls, RibbonPrintPreview_SendXlsLarge,
        RibbonPrintPreview_SendXlsx, RibbonPrintPreview_SendXlsxLarge, RibbonPrintPreview_ShowFirstPage,
        RibbonPrintPreview_ShowFirstPageLarge, RibbonPrintPreview_ShowLastPage,
        RibbonPrintPreview_ShowLastPageLarge, RibbonPrintPreview_ShowNextPage,
        RibbonPrintPreview_ShowNextPageLarge, RibbonPrintPreview_ShowPrevPage,
        RibbonPrintPreview_ShowPrevPageLarge, RibbonPrintPreview_Watermark, RibbonPrintPreview_WatermarkLarge,
        RibbonPrintPreview_Zoom, RibbonPrintPreview_ZoomIn, RibbonPrintPreview_ZoomInLarge,
        RibbonPrintPreview_ZoomLarge, RibbonPrintPreview_ZoomOut, RibbonPrintPreview_ZoomOutLarge;}
