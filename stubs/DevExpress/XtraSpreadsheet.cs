// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraSpreadsheet.
// SpreadsheetControl keeps a workbook's bytes unchanged (it neither reads nor shows the cells) and shows the
// workbook's file name.
using System.IO;
using System.Windows.Forms;

namespace DevExpress.XtraSpreadsheet
{
    public class SpreadsheetControl : Control
    {
        readonly Label label = new Label { Dock = DockStyle.Fill, TextAlign = System.Drawing.ContentAlignment.MiddleCenter };
        byte[] workbook = new byte[0];

        public SpreadsheetControl() { Controls.Add(label); }

        public bool ReadOnly { get; set; }
        public bool Modified { get; set; }

        public void LoadDocument(string fileName)
        {
            workbook = File.ReadAllBytes(fileName);
            Show(Path.GetFileName(fileName));
        }

        public void LoadDocument(Stream stream)
        {
            var ms = new MemoryStream();
            stream.CopyTo(ms);
            workbook = ms.ToArray();
            Show(stream is FileStream fs ? Path.GetFileName(fs.Name) : "");
        }

        public void SaveDocument(string fileName) { File.WriteAllBytes(fileName, workbook); Modified = false; }
        public void SaveDocument(Stream stream) { stream.Write(workbook, 0, workbook.Length); Modified = false; }

        void Show(string name)
        {
            label.Text = name;
            Modified = false;
        }
    }
}
