// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraRichEdit.API.Native.
// Internal part: the flat text of a story (body or header) built from its Open XML elements, with the text
// positions of its runs, paragraphs, tables, cells and fields; the RTF writer and reader.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Text;
using DocumentFormat.OpenXml;
using W = DocumentFormat.OpenXml.Wordprocessing;

namespace DevExpress.XtraRichEdit.API.Native
{
    // A span of the flat text and the element that produced it.
    internal struct Seg<T>
    {
        public int Start, End;
        public T Element;
        public Seg(int start, int end, T element) { Start = start; End = end; Element = element; }
    }

    // A field: complex (fldChar begin/separate/end runs) or simple (w:fldSimple).
    internal sealed class FieldInfo
    {
        public W.Run Begin, Separate, End;
        public W.SimpleField Simple;
        public W.FormFieldData FormData;
        public readonly StringBuilder Instr = new StringBuilder();
        public int Start, EndPos;
        public bool InResult, Hidden;
        public bool IsCheckBox => FormData?.GetFirstChild<W.CheckBox>() != null;
        public string Instruction => Simple != null ? Simple.Instruction?.Value ?? "" : Instr.ToString();
    }

    // Paragraphs are separated by "\r\n", table cells by "\t" and rows by "\r\n"; a check box form field is one
    // character (☐ or ☒); field codes are hidden, their results shown; deleted text is left out.
    internal sealed class TextMap
    {
        internal const string WordNs = "http://schemas.openxmlformats.org/wordprocessingml/2006/main";
        internal const char Unchecked = '\u2610', Checked = '\u2612';
        readonly StringBuilder sb = new StringBuilder();
        readonly Stack<FieldInfo> open = new Stack<FieldInfo>();
        public readonly List<Seg<OpenXmlElement>> Runs = new List<Seg<OpenXmlElement>>();
        public readonly List<Seg<W.Paragraph>> Paragraphs = new List<Seg<W.Paragraph>>();
        public readonly List<Seg<W.Table>> Tables = new List<Seg<W.Table>>();
        public readonly Dictionary<W.TableCell, Seg<W.TableCell>> Cells = new Dictionary<W.TableCell, Seg<W.TableCell>>();
        public readonly List<FieldInfo> Fields = new List<FieldInfo>();
        public string Text { get; private set; }

        public TextMap(OpenXmlElement story)
        {
            if (story != null) Block(story);
            TrimBreak();
            Text = sb.ToString();
            Fields.Sort((a, b) => a.Start.CompareTo(b.Start));
        }

        void TrimBreak() { if (sb.Length >= 2 && sb[sb.Length - 2] == '\r' && sb[sb.Length - 1] == '\n') sb.Length -= 2; }

        void Block(OpenXmlElement container)
        {
            foreach (var child in container.ChildElements)
            {
                switch (child)
                {
                    case W.Paragraph p:
                        int start = sb.Length;
                        Inline(p);
                        Paragraphs.Add(new Seg<W.Paragraph>(start, sb.Length, p));
                        sb.Append("\r\n");
                        break;
                    case W.Table t:
                        int ts = sb.Length;
                        int index = Tables.Count;
                        Tables.Add(default(Seg<W.Table>));
                        TableBlock(t);
                        Tables[index] = new Seg<W.Table>(ts, sb.Length, t);
                        break;
                    case W.SdtBlock _:
                    case W.SdtContentBlock _:
                    case W.CustomXmlBlock _:
                        Block(child);
                        break;
                }
            }
        }

        void TableBlock(OpenXmlElement t)
        {
            foreach (var row in Rows(t))
            {
                var cells = CellsOf(row).ToList();
                for (int i = 0; i < cells.Count; i++)
                {
                    int start = sb.Length;
                    Block(cells[i]);
                    TrimBreak();
                    Cells[cells[i]] = new Seg<W.TableCell>(start, sb.Length, cells[i]);
                    if (i < cells.Count - 1) sb.Append('\t');
                }
                sb.Append("\r\n");
            }
        }

        internal static IEnumerable<W.TableRow> Rows(OpenXmlElement e)
        {
            foreach (var c in e.ChildElements)
            {
                if (c is W.TableRow r) yield return r;
                else if (c is W.SdtRow || c is W.SdtContentRow || c is W.CustomXmlRow)
                    foreach (var x in Rows(c)) yield return x;
            }
        }

        internal static IEnumerable<W.TableCell> CellsOf(OpenXmlElement e)
        {
            foreach (var c in e.ChildElements)
            {
                if (c is W.TableCell tc) yield return tc;
                else if (c is W.SdtCell || c is W.SdtContentCell || c is W.CustomXmlCell)
                    foreach (var x in CellsOf(c)) yield return x;
            }
        }

        void Inline(OpenXmlElement container)
        {
            foreach (var child in container.ChildElements)
            {
                switch (child)
                {
                    case W.Run r: RunContent(r); break;
                    case W.SimpleField f:
                        var fi = new FieldInfo { Simple = f, Start = sb.Length, InResult = true };
                        open.Push(fi);
                        Inline(f);
                        open.Pop();
                        fi.EndPos = sb.Length;
                        Fields.Add(fi);
                        break;
                    case W.ParagraphProperties _:
                    case W.DeletedRun _:
                    case W.MoveFromRun _:
                    case W.SdtProperties _:
                    case W.SdtEndCharProperties _:
                        break;
                    case OpenXmlCompositeElement c when !(c is W.Paragraph):
                        if (c.NamespaceUri == WordNs) Inline(c);
                        break;
                }
            }
        }

        bool Visible => open.All(f => f.InResult && !f.Hidden);

        void Emit(string s, OpenXmlElement run)
        {
            if (s.Length == 0 || !Visible) return;
            Runs.Add(new Seg<OpenXmlElement>(sb.Length, sb.Length + s.Length, run));
            sb.Append(s);
        }

        void RunContent(W.Run r)
        {
            foreach (var c in r.ChildElements)
            {
                switch (c)
                {
                    case W.FieldChar fc:
                        var type = fc.FieldCharType?.Value;
                        if (type == W.FieldCharValues.Begin)
                        {
                            var fi = new FieldInfo { Begin = r, FormData = fc.FormFieldData, Start = sb.Length };
                            if (fi.IsCheckBox)
                            {
                                // The box itself stands for the whole field; its result (if any) is not shown.
                                Emit(CheckBox.ReadState(fi.FormData) ? Checked.ToString() : Unchecked.ToString(), r);
                                fi.Hidden = true;
                            }
                            open.Push(fi);
                        }
                        else if (type == W.FieldCharValues.Separate)
                        {
                            if (open.Count > 0) { open.Peek().Separate = r; open.Peek().InResult = true; }
                        }
                        else if (type == W.FieldCharValues.End && open.Count > 0)
                        {
                            var fi = open.Pop();
                            fi.End = r;
                            fi.EndPos = sb.Length;
                            if (fi.Simple == null) Fields.Add(fi);
                        }
                        break;
                    case W.FieldCode code:
                        if (open.Count > 0 && !open.Peek().InResult) open.Peek().Instr.Append(code.Text);
                        break;
                    case W.Text t: Emit(t.Text, r); break;
                    case W.TabChar _:
                    case W.PositionalTab _: Emit("\t", r); break;
                    case W.Break _:
                    case W.CarriageReturn _: Emit("\n", r); break;
                    case W.NoBreakHyphen _: Emit("-", r); break;
                }
            }
        }
    }

    internal static class Rtf
    {
        static readonly Encoding Ansi = CreateAnsi();

        static Encoding CreateAnsi()
        {
            try { return Encoding.GetEncoding(1252, EncoderFallback.ExceptionFallback, DecoderFallback.ReplacementFallback); }
            catch (Exception) { return Encoding.GetEncoding("iso-8859-1", EncoderFallback.ExceptionFallback, DecoderFallback.ReplacementFallback); }
        }

        // RTF of plain text: a paragraph per "\r\n", characters beyond ASCII as \uN\'xx (Windows-1252 fallback).
        public static string Write(string text)
        {
            // Only the characters are written, all in the one font f0 and with no character,
            // paragraph or table formatting; the RTF that DevExpress RichEditControl itself
            // exports keeps that formatting.
            var sb = new StringBuilder(@"{\rtf1\ansi\ansicpg1252\deff0{\fonttbl{\f0\fnil Calibri;}}\pard\plain\f0 ");
            for (int i = 0; i < text.Length; i++)
            {
                char c = text[i];
                switch (c)
                {
                    case '\r': if (i + 1 < text.Length && text[i + 1] == '\n') i++; sb.Append(@"\par "); break;
                    case '\n': sb.Append(@"\line "); break;
                    case '\v': sb.Append(@"\line "); break;
                    case '\t': sb.Append(@"\tab "); break;
                    case '\\': sb.Append(@"\\"); break;
                    case '{': sb.Append(@"\{"); break;
                    case '}': sb.Append(@"\}"); break;
                    default:
                        if (c < 128) { sb.Append(c); break; }
                        sb.Append(@"\u").Append(((int)(short)c).ToString(CultureInfo.InvariantCulture));
                        byte[] b = null;
                        try { b = Ansi.GetBytes(new[] { c }); } catch (EncoderFallbackException) { }
                        if (b != null && b.Length == 1) sb.Append(@"\'").Append(b[0].ToString("x2")); else sb.Append('?');
                        break;
                }
            }
            return sb.Append(@"\par}").ToString();
        }

        // The text of an RTF file: paragraphs as "\n"; groups that hold no text (font table, info, pictures...) are skipped.
        public static string Read(string rtf)
        {
            var sb = new StringBuilder();
            var skip = new Stack<bool>();
            bool skipping = false;
            int uc = 1, pendingSkip = 0;
            for (int i = 0; i < rtf.Length; i++)
            {
                char c = rtf[i];
                if (c == '{') { skip.Push(skipping); continue; }
                if (c == '}') { skipping = skip.Count > 0 && skip.Pop(); continue; }
                if (c == '\r' || c == '\n') continue;
                if (c != '\\')
                {
                    if (pendingSkip > 0) { pendingSkip--; continue; }
                    if (!skipping) sb.Append(c);
                    continue;
                }
                if (++i >= rtf.Length) break;
                c = rtf[i];
                if (c == '\\' || c == '{' || c == '}') { if (!skipping) sb.Append(c); continue; }
                if (c == '*') { skipping = true; continue; }
                if (c == '\'')
                {
                    if (i + 2 < rtf.Length && int.TryParse(rtf.Substring(i + 1, 2), NumberStyles.HexNumber, null, out int code))
                    {
                        if (pendingSkip > 0) pendingSkip--;
                        else if (!skipping) sb.Append(Ansi.GetString(new[] { (byte)code }));
                    }
                    i += 2;
                    continue;
                }
                if (!char.IsLetter(c)) { if (c == '~' && !skipping) sb.Append('\u00a0'); continue; }
                int s = i;
                while (i < rtf.Length && char.IsLetter(rtf[i])) i++;
                string word = rtf.Substring(s, i - s);
                int ns = i;
                if (i < rtf.Length && (rtf[i] == '-' || char.IsDigit(rtf[i]))) { i++; while (i < rtf.Length && char.IsDigit(rtf[i])) i++; }
                int.TryParse(rtf.Substring(ns, i - ns), out int arg);
                if (i < rtf.Length && rtf[i] != ' ') i--;
                switch (word)
                {
                    // Tables lose their structure here: each \row becomes a line break and each
                    // \cell a tab, whereas the real RichEditControl builds table rows and cells
                    // from these words.
                    case "par": case "sect": case "row": if (!skipping) sb.Append('\n'); break;
                    case "line": if (!skipping) sb.Append('\v'); break;
                    case "tab": case "cell": if (!skipping) sb.Append('\t'); break;
                    case "uc": uc = arg; break;
                    case "u": if (!skipping) sb.Append((char)(arg < 0 ? arg + 65536 : arg)); pendingSkip = uc; break;
                    // Pictures, headers and footers are dropped along with the groups that hold no
                    // text; the real RichEditControl imports images, headers and footers into the
                    // document.
                    case "fonttbl": case "colortbl": case "stylesheet": case "info": case "pict": case "header": case "footer":
                    case "headerl": case "headerr": case "headerf": case "footerl": case "footerr": case "footerf":
                    case "listtable": case "listoverridetable": case "rsidtbl": case "generator": case "xmlnstbl":
                        skipping = true; break;
                }
            }
            return sb.ToString();
        }
    }
}
