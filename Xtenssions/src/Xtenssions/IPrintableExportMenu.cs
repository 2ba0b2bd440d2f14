/*
 * Attaches an export drop-down to either a bar button item or a DropDownButton, and exports the
 * wrapped IPrintable to Excel or PDF, or opens a print preview. IniDropDownButton records the host
 * kind in _ExportType, builds the menu with GetDropDownMenu and seeds the host's glyph and Tag
 * from the first menu entry. Picking an entry copies its glyph and command Tag to the host and
 * runs Export. Clicking the host itself reruns the command last stored in its Tag. The most recent
 * IniDropDownButton call decides which host the handlers update.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Imaging;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils.Menu;
using DevExpress.XtraBars;
using DevExpress.XtraEditors;
using DevExpress.XtraPrinting;
using DevExpress.XtraPrinting.BarCode;
using DevExpress.XtraPrinting.Control;
using DevExpress.XtraEditors.DXErrorProvider;
using DevExpress.XtraGrid;
using DevExpress.Data;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraEditors.Repository;
using System.Data;
using Xtenssions.Properties;

namespace Xtenssions
{
    public class IPrintableExportMenu
    {
        public IPrintableExportMenu(IPrintable IPrintable)
        {
            this.IPrintable = IPrintable;
        }
        public IPrintable IPrintable { get; set; }

        /// <summary>
        /// Stays None until IniDropDownButton is called; in that state item clicks export without
        /// updating any host.
        /// </summary>
        private ExportClassEnum _ExportType = ExportClassEnum.None;
        public ExportClassEnum ExportType
        {
            get
            {
                return _ExportType;
            }
        }

        public BarButtonItem BarButtonItem { get; set; }
        public DevExpress.XtraEditors.DropDownButton DropDownButton { get; set; }

        public IPrintableExportMenu IniDropDownButton(BarButtonItem ddb)
        {
            _ExportType = ExportClassEnum.Menu;
            this.BarButtonItem = ddb;
            ddb.ButtonStyle = BarButtonStyle.DropDown;
            var M = GetDropDownMenu();
            ddb.DropDownControl = M;
            ddb.Caption = "Export";
            // The first menu entry (Excel 2003) becomes the default, so a click before any choice
            // exports Xls.
            ddb.LargeGlyph = M.ItemLinks[0].Item.LargeGlyph;
            ddb.Tag = M.ItemLinks[0].Item.Tag;
            // The host's own click also goes through BarButtonItem_ItemClick; there e.Item is the
            // host, so its stored Tag is exported.
            ddb.ItemClick += BarButtonItem_ItemClick;
            return this;
        }

        public IPrintableExportMenu IniDropDownButton(DevExpress.XtraEditors.DropDownButton ddb)
        {
            _ExportType = ExportClassEnum.Button;
            DropDownButton = ddb;
            var M = GetDropDownMenu();
            DropDownButton.DropDownControl = M;
            DropDownButton.MenuManager = M.Manager;
            DropDownButton.Text = "Export";
            DropDownButton.Image = M.ItemLinks[0].Item.Glyph;
            DropDownButton.Tag = M.ItemLinks[0].Item.Tag;
            DropDownButton.Click += btn_Click;
            return this;
        }

        public enum ExportClassEnum
        {
            /// <summary>
            /// Records which kind of host IniDropDownButton set up.
            /// </summary>
            None = 0,
            Menu = 1,
            Button = 2
        }

        public PopupMenu GetDropDownMenu()
        {
            // Each call creates a new BarManager that owns four items. Each item's Tag carries the
            // PrintingSystemCommand that Export later runs.
            var barManager = new BarManager();
            var itemExOxls = new BarButtonItem
            {
                Caption = "Excel 2003",
                Manager = barManager,
                Tag = PrintingSystemCommand.ExportXls,
                Glyph = Resources.ExportXls,
                LargeGlyph = Resources.ExportXlsLarge
            };
            var itemExOxlsx = new BarButtonItem
            {
                Caption = "Excel 2007",
                Manager = barManager,
                Tag = PrintingSystemCommand.ExportXlsx,
                Glyph = Resources.ExportXlsx,
                LargeGlyph = Resources.ExportXlsxLarge
            };
            var itemExPdf = new BarButtonItem
            {
                Caption = "Adobe PDF",
                Manager = barManager,
                Tag = PrintingSystemCommand.ExportPdf,
                Glyph = Resources.ExportPdf,
                LargeGlyph = Resources.ExportPdfLarge
            };
            var itemPrint = new BarButtonItem
            {
                Caption = Resources.show,
                Manager = barManager,
                Tag = PrintingSystemCommand.Print,
                Glyph = Resources.PrintDirect,
                LargeGlyph = Resources.PrintDirectLarge
            };

            barManager.Items.Add(itemExOxls);
            barManager.Items.Add(itemExOxlsx);
            barManager.Items.Add(itemExPdf);
            barManager.Items.Add(itemPrint);

            PopupMenu menu;
            menu = new PopupMenu() { Manager = barManager };

            // Every item in this new manager is one of the four buttons added above, so the cast
            // holds; each button gets the click handler.
            var myitems = barManager.Items.Cast<BarButtonItem>().Select(q => q);
            foreach (var item in myitems)
            {
                item.ItemClick += BarButtonItem_ItemClick;
            }
            menu.ItemLinks.AddRange(myitems.ToArray());
            // Count - 1 is the last link, the print entry, which gets a group separator above it.
            menu.ItemLinks[barManager.Items.Count - 1].BeginGroup = true;
            return menu;
        }

        public void Export(PrintingSystemCommand psc)
        {
            // Print opens a maximized preview window; every other command goes to Export2File.
            switch (psc)
            {
                case PrintingSystemCommand.Print:

                    var pl_Preview_Command = new PrintableComponentLink(new PrintingSystem());
                    pl_Preview_Command.Component = this.IPrintable;
                    // CreateDocument builds the pages from the IPrintable before the preview form
                    // is shown.
                    pl_Preview_Command.CreateDocument();
                    pl_Preview_Command.PrintingSystem.PreviewFormEx.WindowState = FormWindowState.Maximized;
                    pl_Preview_Command.PrintingSystem.PreviewFormEx.Show();
                    break;
                default:
                    Export2File(psc);
                    break;
            }
        }

        public void Export2File(PrintingSystemCommand psc)
        {
            // An unshown PrintControl is bound to the link's PrintingSystem so that ExecCommand
            // can run the export command on the generated document.
            PrintControl pc = new PrintControl();
            PrintableComponentLink pl_Command = new PrintableComponentLink(new PrintingSystem());
            pc.PrintingSystem = pl_Command.PrintingSystem;
            pl_Command.Component = this.IPrintable;
            pl_Command.CreateDocument();
            pc.PrintingSystem.ExecCommand(psc);
        }

        private void BarButtonItem_ItemClick(object sender, ItemClickEventArgs e)
        {
            switch (_ExportType)
            {
                case ExportClassEnum.Menu:
                    BarButtonItem.LargeGlyph = e.Item.LargeGlyph;
                    BarButtonItem.Tag = e.Item.Tag;
                    break;
                case ExportClassEnum.Button:
                    this.DropDownButton.Image = e.Item.Glyph;
                    this.DropDownButton.Tag = e.Item.Tag;
                    break;
            }

            // The Tag is cast back to PrintingSystemCommand; an item whose Tag is not one throws
            // here.
            Export((PrintingSystemCommand)e.Item.Tag);
        }

        private void btn_Click(object sender, EventArgs e)
        {
            // Exports with the command last copied into the button's Tag, which starts as the
            // first menu entry's command.
            Export((PrintingSystemCommand)this.DropDownButton.Tag);
        }
    }
}
