// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace DevExpress.XtraGrid, the
// GridControl's export. It writes what the MainView shows: the shown columns in order, their headers and each
// row's display text (numbers stay numbers in .xlsx). .xlsx goes through DocumentFormat.OpenXml; .pdf (a plain
// table in Helvetica, A4 landscape, as many pages as needed) and .csv are written here.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Text;
using DocumentFormat.OpenXml;
using DocumentFormat.OpenXml.Packaging;
using DocumentFormat.OpenXml.Spreadsheet;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;

namespace DevExpress.XtraGrid
{
    public partial class GridControl
    {
        public void ExportToCsv(string filePath)
        {
            var sep = CultureInfo.CurrentCulture.TextInfo.ListSeparator;
            var t = ExportTable();
            using (var w = new StreamWriter(filePath, false, new UTF8Encoding(true)))
            {
                w.WriteLine(string.Join(sep, t.Headers.Select(s => CsvField(s, sep))));
                foreach (var row in t.Rows) w.WriteLine(string.Join(sep, row.Select(s => CsvField(s, sep))));
            }
        }

        /// <summary>
        /// Cells here get no styles or number formats, only raw numbers or display text, whereas
        /// the DevExpress data-aware export keeps the columns' formatting.
        /// </summary>
        public void ExportToXlsx(string filePath)
        {
            var t = ExportTable();
            using (var doc = SpreadsheetDocument.Create(filePath, SpreadsheetDocumentType.Workbook))
            {
                var wb = doc.AddWorkbookPart();
                wb.Workbook = new Workbook();
                var ws = wb.AddNewPart<WorksheetPart>();
                var data = new SheetData();
                data.Append(XlsxRow(1, t.Headers.Select(h => (object)h).ToList()));
                for (int r = 0; r < t.Rows.Count; r++)
                    data.Append(XlsxRow((uint)r + 2, t.Values[r].Select((v, c) => IsNumber(v) ? v : t.Rows[r][c]).ToList()));
                ws.Worksheet = new Worksheet(data);
                wb.Workbook.AppendChild(new Sheets()).Append(new Sheet { Id = wb.GetIdOfPart(ws), SheetId = 1, Name = "Sheet" });
            }
        }

        /// <summary>
        /// This stub writes a bare Helvetica table without the fonts, colours or cell appearances
        /// of the grid, while DevExpress renders the view with those styles through its printing
        /// system.
        /// </summary>
        public void ExportToPdf(string filePath)
        {
            var t = ExportTable();
            File.WriteAllBytes(filePath, PdfTable(t));
        }

        // ---- the table the view shows ----
        private sealed class Table
        {
            public List<string> Headers = new List<string>();
            public List<string[]> Rows = new List<string[]>();
            public List<object[]> Values = new List<object[]>();
        }

        private Table ExportTable()
        {
            var t = new Table();
            var v = _mainView as ColumnView;
            if (v == null) return t;
            List<GridColumn> cols = v.ShownColumns().ToList();
            t.Headers.AddRange(cols.Select(v.HeaderText));
            for (int h = 0; h < v.RowCount; h++)
            {
                t.Rows.Add(cols.Select(c => v.GetRowCellDisplayText(h, c)).ToArray());
                t.Values.Add(cols.Select(c => v.GetRowCellValue(h, c)).ToArray());
            }
            return t;
        }

        private static string CsvField(string s, string sep)
        {
            s = s ?? "";
            return s.Contains(sep) || s.Contains("\"") || s.Contains("\n") || s.Contains("\r") ? "\"" + s.Replace("\"", "\"\"") + "\"" : s;
        }

        private static bool IsNumber(object v)
        {
            return v is int || v is long || v is short || v is byte || v is decimal || v is double || v is float;
        }

        private static Row XlsxRow(uint index, List<object> cells)
        {
            var row = new Row { RowIndex = index };
            for (int c = 0; c < cells.Count; c++)
            {
                var cell = new Cell { CellReference = ColumnName(c) + index };
                if (IsNumber(cells[c]))
                {
                    cell.DataType = CellValues.Number;
                    cell.CellValue = new CellValue(Convert.ToString(cells[c], CultureInfo.InvariantCulture));
                }
                else
                {
                    var s = cells[c] as string ?? "";
                    var text = new Text(s);
                    if (s.Trim() != s) text.Space = SpaceProcessingModeValues.Preserve;
                    cell.DataType = CellValues.InlineString;
                    cell.InlineString = new InlineString(text);
                }
                row.Append(cell);
            }
            return row;
        }

        private static string ColumnName(int index)
        {
            var name = "";
            for (int n = index + 1; n > 0; n = (n - 1) / 26) name = (char)('A' + (n - 1) % 26) + name;
            return name;
        }

        // ---- a minimal PDF: standard fonts Helvetica / Helvetica-Bold, WinAnsiEncoding ----
        private static byte[] PdfTable(Table t)
        {
            const float pageW = 842, pageH = 595, margin = 36, size = 8, lead = 12;
            int n = t.Headers.Count;
            // column widths in proportion to the longest text of each column, filling the page width
            var len = new float[n];
            for (int c = 0; c < n; c++)
                len[c] = Math.Max(3, Math.Min(60, Math.Max(t.Headers[c].Length, t.Rows.Select(r => r[c].Length).DefaultIfEmpty(0).Max())));
            float total = len.Sum(), usable = pageW - 2 * margin;
            var widths = len.Select(l => total > 0 ? usable * l / total : usable).ToArray();
            int perPage = Math.Max(1, (int)((pageH - 2 * margin - lead) / lead));

            var pages = new List<string>();
            for (int start = 0; start == 0 || start < t.Rows.Count; start += perPage)
            {
                var sb = new StringBuilder();
                float y = pageH - margin;
                PdfLine(sb, t.Headers.ToArray(), widths, margin, y, "F2", size);
                sb.AppendFormat(CultureInfo.InvariantCulture, "{0} {1} m {2} {1} l S\n", margin, y - 3, pageW - margin);
                for (int r = start; r < Math.Min(start + perPage, t.Rows.Count); r++)
                {
                    y -= lead;
                    PdfLine(sb, t.Rows[r], widths, margin, y, "F1", size);
                }
                pages.Add(sb.ToString());
            }

            var objects = new List<string>
            {
                "<< /Type /Catalog /Pages 2 0 R >>",
                "<< /Type /Pages /Kids [" + string.Join(" ", pages.Select((p, i) => (5 + 2 * i) + " 0 R")) + "] /Count " + pages.Count + " >>",
                "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>",
                "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica-Bold /Encoding /WinAnsiEncoding >>",
            };
            for (int i = 0; i < pages.Count; i++)
            {
                objects.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 " + pageW + " " + pageH + "] /Resources << /Font << /F1 3 0 R /F2 4 0 R >> >> /Contents " + (6 + 2 * i) + " 0 R >>");
                objects.Add("<< /Length " + WinAnsi(pages[i]).Length + " >>\nstream\n" + pages[i] + "\nendstream");
            }

            var ms = new MemoryStream();
            Action<string> write = s => { var b = WinAnsi(s); ms.Write(b, 0, b.Length); };
            write("%PDF-1.4\n");
            var offsets = new List<long>();
            for (int i = 0; i < objects.Count; i++)
            {
                offsets.Add(ms.Position);
                write((i + 1) + " 0 obj\n" + objects[i] + "\nendobj\n");
            }
            long xref = ms.Position;
            write("xref\n0 " + (objects.Count + 1) + "\n0000000000 65535 f \n");
            foreach (var o in offsets) write(o.ToString("D10") + " 00000 n \n");
            write("trailer\n<< /Size " + (objects.Count + 1) + " /Root 1 0 R >>\nstartxref\n" + xref + "\n%%EOF\n");
            return ms.ToArray();
        }

        private static void PdfLine(StringBuilder sb, string[] cells, float[] widths, float x, float y, string font, float size)
        {
            for (int c = 0; c < cells.Length; c++)
            {
                int fit = Math.Max(1, (int)(widths[c] / (size * 0.55f)) - 1);   // about Helvetica's mean width
                var s = (cells[c] ?? "").Replace("\r", " ").Replace("\n", " ");
                if (s.Length > fit) s = s.Substring(0, Math.Max(0, fit - 1)) + "…";
                s = s.Replace("\\", "\\\\").Replace("(", "\\(").Replace(")", "\\)");
                sb.AppendFormat(CultureInfo.InvariantCulture, "BT /{0} {1} Tf {2:0.##} {3:0.##} Td ({4}) Tj ET\n", font, size, x, y, s);
                x += widths[c];
            }
        }

        // Windows-1252 as the PDF's WinAnsiEncoding: Latin-1 plus the few typographic marks in 0x80-0x9F.
        private static byte[] WinAnsi(string s)
        {
            const string high = "€\0‚ƒ„…†‡ˆ‰Š‹Œ\0Ž\0\0‘’“”•–—˜™š›œ\0žŸ";
            var b = new byte[s.Length];
            for (int i = 0; i < s.Length; i++)
            {
                char ch = s[i];
                // In this stub any character outside Windows-1252 becomes '?' in the PDF, whereas
                // DevExpress embeds fonts and so keeps such characters.
                int k = ch >= 0x80 && ch < 0xA0 ? -1 : (ch < 0x100 ? ch : high.IndexOf(ch));
                b[i] = (byte)(k < 0 ? '?' : (ch < 0x100 ? k : 0x80 + k));
            }
            return b;
        }
    }
}
