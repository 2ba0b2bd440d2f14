// Stand-in for DevExpress.XtraReports: a report is a plain text file of key=value lines naming what
// it shows, printed as a table by the printing system (preview, print, export):
//   title=Résultats des rondes      the line printed above the table
//   member=rlx_res                  the table of the DataSource (a DataSet) it lists (else the first)
//   column=e_name|Employé|          one line a column: field, caption (else the field), format
//   column=r_dte|Heure|HH:mm        (a .NET format for the field's values); no column line: all fields
//   subreport=detail                a place FindControl finds, whose ReportSource is listed after it
// Lines starting with # are comments. The designer is a text editor on the file.
using System;
using System.Collections.Generic;
using System.Data;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraPrinting;

namespace DevExpress.XtraReports.UI
{
    public class XRControl
    {
        public string Name { get; set; }
    }

    public class XRSubreport : XRControl
    {
        public XtraReport ReportSource { get; set; }
    }

    public class XtraReport : Link
    {
        string file, title, member;
        readonly List<string[]> columns = new List<string[]>();
        readonly List<XRSubreport> subreports = new List<XRSubreport>();

        public XtraReport() { PrintingSystem = new PrintingSystem(); }

        /// <summary>A DataSet (the layout's member names the table), a DataTable or a DataView.</summary>
        public object DataSource { get; set; }

        public void LoadLayout(string fileName)
        {
            file = fileName;
            title = member = null;
            columns.Clear();
            subreports.Clear();
            foreach (var line in File.ReadAllLines(fileName).Select(l => l.Trim()).Where(l => !l.StartsWith("#") && l.Contains("=")))
            {
                var key = line.Substring(0, line.IndexOf('=')).Trim().ToLowerInvariant();
                var value = line.Substring(line.IndexOf('=') + 1).Trim();
                if (key == "title") title = value;
                else if (key == "member") member = value;
                else if (key == "column") columns.Add(value.Split('|').Select(s => s.Trim()).ToArray());
                else if (key == "subreport") subreports.Add(new XRSubreport { Name = value });
            }
        }

        public XRControl FindControl(string name, bool deep) =>
            subreports.FirstOrDefault(s => string.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase));

        public override void CreateDocument() => PrintingSystem.SetDocument(Sections());

        IEnumerable<PrintSection> Sections()
        {
            var ds = DataSource as DataSet;
            var t = ds != null ? (member != null && ds.Tables.Contains(member) ? ds.Tables[member] : ds.Tables.Cast<DataTable>().FirstOrDefault())
                : DataSource as DataTable ?? (DataSource as DataView)?.ToTable();
            var cols = columns.Count > 0 || t == null ? columns : t.Columns.Cast<DataColumn>().Select(c => new[] { c.ColumnName }).ToList();
            yield return new PrintSection
            {
                Title = title,
                Header = cols.Select(c => c.Length > 1 && c[1] != "" ? c[1] : c[0]).ToArray(),
                Rows = t == null ? new List<string[]>() : t.Rows.Cast<DataRow>().Where(r => r.RowState != DataRowState.Deleted)
                    .Select(r => cols.Select(c => string.Format("{0:" + (c.Length > 2 ? c[2] : "") + "}", r[c[0]])).ToArray()).ToList()
            };
            foreach (var s in subreports.Where(s => s.ReportSource != null))
            {
                s.ReportSource.DataSource = s.ReportSource.DataSource ?? DataSource;
                foreach (var section in s.ReportSource.Sections()) yield return section;
            }
        }

        public void ShowPreview()
        {
            CreateDocument();
            PrintingSystem.PreviewFormEx.Show();
        }

        /// <summary>Opens the layout file in a text editor; changes are saved when it closes.</summary>
        public void ShowRibbonDesigner()
        {
            var box = new TextBox { Multiline = true, ScrollBars = ScrollBars.Both, Dock = DockStyle.Fill, Font = new Font(FontFamily.GenericMonospace, 10), Text = File.ReadAllText(file) };
            using (var f = new Form { Text = file, Width = 700, Height = 500 })
            {
                f.Controls.Add(box);
                f.FormClosed += (s, e) => { if (box.Modified) File.WriteAllText(file, box.Text); };
                f.ShowDialog();
            }
        }
    }
}
