// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraRichEdit.API.Native.
// The document model behind RichEditControl, kept as a Word Open XML package in memory and read and written with
// the DocumentFormat.OpenXml package: text, tables and cells, legacy check box form fields, DOCVARIABLE fields,
// headers, comments, custom and core properties, the track-changes setting. Positions are offsets in the flat
// text that TextMap builds (XtraRichEdit.API.Native.OpenXml.cs).
using System;
using System.Collections;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Text;
using DocumentFormat.OpenXml;
using DocumentFormat.OpenXml.Packaging;
using Op = DocumentFormat.OpenXml.CustomProperties;
using Vt = DocumentFormat.OpenXml.VariantTypes;
using W = DocumentFormat.OpenXml.Wordprocessing;

namespace DevExpress.XtraRichEdit.API.Native
{
    /// <summary>
    /// Imitates the RichEdit document API over an in-memory Open XML package that Document owns and
    /// replaces whenever it loads or saves. Edits call Document.Changed, which raises Version, so
    /// each SubDocument rebuilds its cached TextMap the next time it is read, and which also tells
    /// the owning control. Saving disposes the package and reopens it from the written bytes, which
    /// raises Generation. FormField objects then find their field again by its index among the
    /// check boxes. Ranges, field and table collections, and the property wrappers are built afresh
    /// on each read from the map current at that moment, so positions held from before an edit can
    /// go stale.
    /// </summary>
    public class DocumentPosition
    {
        internal DocumentPosition(int value) { Value = value; }
        internal int Value { get; }
        public override string ToString() => Value.ToString(CultureInfo.InvariantCulture);
    }

    public class DocumentRange
    {
        internal DocumentRange(SubDocument owner, int start, int length, W.Run first = null, W.Run last = null)
        {
            Owner = owner; StartValue = start; Length = length; FirstRun = first; LastRun = last;
        }
        internal SubDocument Owner { get; }
        internal int StartValue { get; }
        internal int EndValue => StartValue + Length;
        internal W.Run FirstRun { get; }
        internal W.Run LastRun { get; }
        public DocumentPosition Start => new DocumentPosition(StartValue);
        public int Length { get; }
        public SubDocument BeginUpdateDocument() => Owner;
        /// <summary>
        /// Does nothing in this stub, because edits through the returned SubDocument already land
        /// in the package. In DevExpress it closes the update session that BeginUpdateDocument
        /// opened.
        /// </summary>
        public void EndUpdateDocument(SubDocument document) { }
    }

    // A story of the document: the main body (Document) or a header.
    public class SubDocument
    {
        TextMap map;
        int mapVersion = -1;

        internal SubDocument(Document document) { Doc = document ?? (Document)this; }
        internal Document Doc { get; }
        internal virtual OpenXmlElement Story => null;

        internal TextMap Map
        {
            get
            {
                if (map == null || mapVersion != Doc.Version) { map = new TextMap(Story); mapVersion = Doc.Version; }
                return map;
            }
        }

        public DocumentRange Range => new DocumentRange(this, 0, Map.Text.Length);
        public FieldCollection Fields => new FieldCollection(this);
        public TableCollection Tables => new TableCollection(this);

        public void BeginUpdate() { Doc.Owner?.BeginUpdate(); }
        public void EndUpdate() { Doc.Owner?.EndUpdate(); }

        public DocumentRange CreateRange(DocumentPosition start, int length) => new DocumentRange(this, start.Value, length);

        public string GetText(DocumentRange range)
        {
            string text = Map.Text;
            int s = Math.Min(Math.Max(range.StartValue, 0), text.Length);
            return text.Substring(s, Math.Min(Math.Max(range.Length, 0), text.Length - s));
        }

        // RTF markup of the range's text (no formatting).
        public string GetRtfText(DocumentRange range) => Rtf.Write(GetText(range));

        public CharacterProperties BeginUpdateCharacters(DocumentRange range)
        {
            var runs = Map.Runs.Where(r => Overlaps(r.Start, r.End, range)).Select(r => r.Element).OfType<W.Run>().Distinct().ToList();
            return new CharacterProperties(runs);
        }

        public void EndUpdateCharacters(CharacterProperties properties) { if (properties.Changed) Doc.Changed(); }

        public ParagraphProperties BeginUpdateParagraphs(DocumentRange range)
        {
            var paragraphs = Map.Paragraphs.Where(p => range.Length == 0
                ? p.Start <= range.StartValue && range.StartValue <= p.End
                : p.Start < range.EndValue && range.StartValue <= p.End).Select(p => p.Element).ToList();
            return new ParagraphProperties(paragraphs);
        }

        public void EndUpdateParagraphs(ParagraphProperties properties) { if (properties.Changed) Doc.Changed(); }

        static bool Overlaps(int start, int end, DocumentRange range) =>
            range.Length == 0 ? start <= range.StartValue && range.StartValue < end : start < range.EndValue && range.StartValue < end;
    }

    public class Document : SubDocument
    {
        MemoryStream stream;
        WordprocessingDocument package;
        int generation;

        internal Document(RichEditControl owner) : base(null)
        {
            Owner = owner;
            Open(NewPackage(""));
        }

        internal RichEditControl Owner { get; }
        internal int Version { get; private set; }
        internal int Generation => generation;
        internal WordprocessingDocument Package => package;
        internal MainDocumentPart Main => package.MainDocumentPart;
        internal override OpenXmlElement Story => Main.Document.Body;

        internal void Changed()
        {
            Version++;
            Owner?.OnDocumentChanged();
        }

        public FormFieldCollection FormFields => new FormFieldCollection(this);
        public SectionCollection Sections => new SectionCollection(this);
        public CommentCollection Comments => new CommentCollection(this);
        public DocumentCustomProperties CustomProperties => new DocumentCustomProperties(this);
        public DocumentProperties DocumentProperties => new DocumentProperties(this);
        public DocumentTrackChangesOptions TrackChanges => new DocumentTrackChangesOptions(this);
        public DocumentRange Selection => Owner != null ? Owner.SelectionRange : new DocumentRange(this, 0, 0);

        public void SelectAll() { Owner?.SelectAll(); }

        // Ends the last section and starts a new one with the same settings (page size, headers...) after it.
        public void AppendSection()
        {
            var body = Main.Document.Body;
            var last = body.Elements<W.SectionProperties>().LastOrDefault() ?? body.AppendChild(new W.SectionProperties());
            var closing = (W.SectionProperties)last.CloneNode(true);
            var paragraph = new W.Paragraph(new W.ParagraphProperties(closing));
            last.InsertBeforeSelf(paragraph);
            last.InsertBeforeSelf(new W.Paragraph());
            Changed();
        }

        public void SaveDocument(string fileName, DocumentFormat format) { File.WriteAllBytes(fileName, Export(format)); }
        public void SaveDocument(Stream stream, DocumentFormat format) { var b = Export(format); stream.Write(b, 0, b.Length); }

        // ---- loading and saving ----

        byte[] Export(DocumentFormat format)
        {
            // Only Open XML, plain text and a text-only RTF are written here, and every other
            // format throws. DevExpress also saves formatted RTF, binary .doc, HTML and other
            // formats.
            if (format == DocumentFormat.Rtf) return Encoding.ASCII.GetBytes(GetRtfText(Range));
            if (format == DocumentFormat.PlainText) return new UTF8Encoding(true).GetPreamble().Concat(Encoding.UTF8.GetBytes(GetText(Range))).ToArray();
            if (format != DocumentFormat.OpenXml)
                throw new NotSupportedException("Saving as " + format + " is not supported: documents are saved as Word Open XML (.docx) only.");
            // Closing the package writes every changed part; the document then goes on from the written bytes.
            package.Dispose();
            var bytes = stream.ToArray();
            Open(bytes);
            if (Owner != null) Owner.Modified = false;
            return bytes;
        }

        // The content decides the format: an Open XML package (zip) is read as .docx whatever format is named.
        internal void LoadBytes(byte[] bytes, DocumentFormat format, string source)
        {
            // A binary .doc (OLE compound file) is rejected below, whereas DevExpress reads such
            // files. RTF is reduced to its text by Rtf.Read, so its formatting is lost.
            bool zip = bytes.Length >= 4 && bytes[0] == 'P' && bytes[1] == 'K' && bytes[2] == 3 && bytes[3] == 4;
            bool ole = bytes.Length >= 8 && bytes.Take(8).SequenceEqual(new byte[] { 0xD0, 0xCF, 0x11, 0xE0, 0xA1, 0xB1, 0x1A, 0xE1 });
            bool rtf = bytes.Length >= 5 && Encoding.ASCII.GetString(bytes, 0, 5) == @"{\rtf";
            if (zip)
            {
                WordprocessingDocument probe = null;
                try
                {
                    probe = WordprocessingDocument.Open(new MemoryStream(bytes, false), false);
                    if (probe.MainDocumentPart?.Document?.Body == null) throw new InvalidDataException("no document body");
                }
                catch (Exception e) when (!(e is OutOfMemoryException))
                {
                    throw new InvalidDataException("'" + source + "' is a zip file but not a Word Open XML document (.docx): " + e.Message, e);
                }
                finally { probe?.Dispose(); }
                Open(bytes);
            }
            else if (ole)
                throw new NotSupportedException("'" + source + "' is a binary Word document (.doc, OLE compound file), which cannot be read here: only Word Open XML (.docx), RTF and plain text are read. Save it as .docx.");
            else if (rtf)
                Open(NewPackage(Rtf.Read(Encoding.GetEncoding("iso-8859-1").GetString(bytes))));
            else if (format == DocumentFormat.PlainText)
                Open(NewPackage(new StreamReader(new MemoryStream(bytes), Encoding.UTF8, true).ReadToEnd()));
            else
                throw new InvalidDataException("'" + source + "' is not a Word Open XML document (.docx)" + (format == DocumentFormat.Rtf ? " nor RTF" : "") + " and cannot be loaded as " + format + ".");
        }

        void Open(byte[] bytes)
        {
            var ms = new MemoryStream();
            ms.Write(bytes, 0, bytes.Length);
            ms.Position = 0;
            var doc = WordprocessingDocument.Open(ms, true);
            package?.Dispose();
            package = doc;
            stream = ms;
            generation++;
            Version++;
        }

        // A .docx holding the given text, a paragraph per line.
        static byte[] NewPackage(string text)
        {
            var ms = new MemoryStream();
            using (var d = WordprocessingDocument.Create(ms, WordprocessingDocumentType.Document))
            {
                var body = new W.Body();
                foreach (var line in text.Replace("\r\n", "\n").Replace('\r', '\n').Split('\n'))
                {
                    var run = new W.Run();
                    AppendText(run, line);
                    body.Append(new W.Paragraph(run));
                }
                body.Append(new W.SectionProperties());
                d.AddMainDocumentPart().Document = new W.Document(body);
            }
            return ms.ToArray();
        }

        internal static void AppendText(W.Run run, string text)
        {
            var part = new StringBuilder();
            void Flush() { if (part.Length > 0) run.Append(new W.Text(part.ToString()) { Space = SpaceProcessingModeValues.Preserve }); part.Clear(); }
            foreach (char c in text)
            {
                if (c == '\t') { Flush(); run.Append(new W.TabChar()); }
                else if (c == '\v' || c == '\n') { Flush(); run.Append(new W.Break()); }
                else if (c != '\r') part.Append(c);
            }
            Flush();
        }

        // ---- helpers for the model classes ----

        internal List<FieldInfo> CheckBoxFields() => Map.Fields.Where(f => f.IsCheckBox).ToList();

        internal CheckBox CheckBoxAt(int position)
        {
            var list = CheckBoxFields();
            int i = list.FindIndex(f => f.Start == position);
            return i < 0 ? null : new CheckBox(this, list[i], i);
        }

        internal bool IsInTable(int position) => Map.Cells.Values.Any(c => c.Start <= position && position <= c.End);

        internal List<W.SectionProperties> SectionList()
        {
            var body = Main.Document.Body;
            var list = body.Elements<W.Paragraph>().Select(p => p.ParagraphProperties?.SectionProperties).Where(s => s != null).ToList();
            list.Add(body.Elements<W.SectionProperties>().LastOrDefault() ?? body.AppendChild(new W.SectionProperties()));
            return list;
        }

        internal string DocVariable(string name) =>
            Main.DocumentSettingsPart?.Settings?.GetFirstChild<W.DocumentVariables>()?.Elements<W.DocumentVariable>()
                .FirstOrDefault(v => string.Equals(v.Name?.Value, name, StringComparison.OrdinalIgnoreCase))?.Val?.Value;
    }

    internal sealed class HeaderSubDocument : SubDocument
    {
        readonly HeaderPart part;
        readonly W.Header detached = new W.Header(new W.Paragraph());
        internal HeaderSubDocument(Document document, HeaderPart part) : base(document) { this.part = part; }
        internal override OpenXmlElement Story => part?.Header ?? detached;
    }

    // ---- form fields ----

    public class FormField
    {
        internal readonly Document Doc;
        readonly int index;
        FieldInfo info;
        int generation;

        internal FormField(Document doc, FieldInfo info, int index) { Doc = doc; this.info = info; this.index = index; generation = doc.Generation; }

        // The field's elements; after the document was saved (and so re-read) they are found again by position.
        internal FieldInfo Info
        {
            get
            {
                if (generation != Doc.Generation)
                {
                    var list = Doc.CheckBoxFields();
                    if (index >= list.Count) throw new InvalidOperationException("The form field is no longer in the document.");
                    info = list[index];
                    generation = Doc.Generation;
                }
                return info;
            }
        }

        public DocumentRange Range
        {
            get
            {
                var f = Info;
                var current = Doc.Map.Fields.FirstOrDefault(x => x.Begin == f.Begin) ?? f;
                return new DocumentRange(Doc, current.Start, current.EndPos - current.Start, f.Begin, f.End ?? f.Begin);
            }
        }

        public string Name
        {
            get => Info.FormData.GetFirstChild<W.FormFieldName>()?.Val?.Value ?? "";
            set
            {
                var data = Info.FormData;
                var element = data.GetFirstChild<W.FormFieldName>();
                string old = element?.Val?.Value;
                if (old == value) return;
                if (element == null) data.PrependChild(element = new W.FormFieldName());
                element.Val = value;
                // Word names the bookmark around a form field like the field: rename it along.
                if (!string.IsNullOrEmpty(old))
                    foreach (var b in Doc.Main.Document.Body.Descendants<W.BookmarkStart>().Where(b => b.Name?.Value == old).ToList())
                        b.Name = value;
                Doc.Changed();
            }
        }
    }

    // A legacy check box form field (w:ffData/w:checkBox). DefaultState is the box's state: w:checked where
    // present, else w:default; setting it writes both.
    public class CheckBox : FormField
    {
        internal CheckBox(Document doc, FieldInfo info, int index) : base(doc, info, index) { }

        public bool DefaultState
        {
            get => ReadState(Info.FormData);
            set
            {
                var box = Info.FormData.GetFirstChild<W.CheckBox>();
                if (ReadState(Info.FormData) == value && box.GetFirstChild<W.DefaultCheckBoxFormFieldState>()?.Val?.Value == value) return;
                var def = box.GetFirstChild<W.DefaultCheckBoxFormFieldState>();
                if (def == null) box.AddChild(def = new W.DefaultCheckBoxFormFieldState(), false);
                if (def.Parent == null) box.Append(def);
                def.Val = value;
                var chk = box.GetFirstChild<W.Checked>();
                if (chk != null) chk.Val = value;
                Doc.Changed();
            }
        }

        internal static bool ReadState(W.FormFieldData data)
        {
            var box = data?.GetFirstChild<W.CheckBox>();
            if (box == null) return false;
            var chk = box.GetFirstChild<W.Checked>();
            if (chk != null) return chk.Val == null || chk.Val.Value;
            var def = box.GetFirstChild<W.DefaultCheckBoxFormFieldState>();
            return def != null && (def.Val == null || def.Val.Value);
        }
    }

    // The document's check box form fields in document order (text and drop-down form fields are not listed).
    public class FormFieldCollection : IEnumerable<FormField>
    {
        readonly Document doc;
        internal FormFieldCollection(Document doc) { this.doc = doc; }
        public IEnumerator<FormField> GetEnumerator() =>
            doc.CheckBoxFields().Select((f, i) => (FormField)new CheckBox(doc, f, i)).ToList().GetEnumerator();
        IEnumerator IEnumerable.GetEnumerator() => GetEnumerator();
    }

    // ---- fields ----

    public class FieldCollection
    {
        readonly SubDocument owner;
        internal FieldCollection(SubDocument owner) { this.owner = owner; }

        // Updates the DOCVARIABLE fields: RichEditControl.CalculateDocumentVariable supplies the value, else the
        // document's variable (w:docVars) of that name; other fields keep their results.
        public void Update()
        {
            // Only DOCVARIABLE fields are recalculated in this stub. DevExpress's
            // FieldCollection.Update recalculates every field in the collection, such as dates and
            // page numbers.
            bool changed = false;
            foreach (var f in owner.Map.Fields.ToList())
            {
                var words = SplitInstruction(f.Instruction);
                if (words.Count < 2 || !words[0].Equals("DOCVARIABLE", StringComparison.OrdinalIgnoreCase)) continue;
                var e = new CalculateDocumentVariableEventArgs(words[1]);
                string value = owner.Doc.Owner != null && owner.Doc.Owner.RaiseCalculateDocumentVariable(e)
                    ? Convert.ToString(e.Value, CultureInfo.CurrentCulture) ?? ""
                    : owner.Doc.DocVariable(words[1]);
                if (value != null && SetResult(f, value)) changed = true;
            }
            if (changed) owner.Doc.Changed();
        }

        static List<string> SplitInstruction(string instr)
        {
            var words = new List<string>();
            var sb = new StringBuilder();
            bool quoted = false;
            foreach (char c in instr + " ")
            {
                if (c == '"') { quoted = !quoted; continue; }
                if (char.IsWhiteSpace(c) && !quoted) { if (sb.Length > 0) words.Add(sb.ToString()); sb.Clear(); }
                else sb.Append(c);
            }
            return words;
        }

        static bool SetResult(FieldInfo f, string value)
        {
            W.RunProperties props = null;
            W.Run anchor;
            if (f.Simple != null)
            {
                var old = f.Simple.ChildElements.Where(c => !(c is W.FieldData)).ToList();
                props = old.SelectMany(c => new[] { c }.Concat(c.Descendants())).OfType<W.RunProperties>().FirstOrDefault();
                props = (W.RunProperties)props?.CloneNode(true);
                foreach (var c in old) c.Remove();
                var run = new W.Run();
                if (props != null) run.Append(props);
                Document.AppendText(run, value);
                f.Simple.Append(run);
                return true;
            }
            if (f.End == null) return false;
            if (f.Separate == null)
            {
                anchor = new W.Run();
                if (f.End.RunProperties != null) anchor.Append(f.End.RunProperties.CloneNode(true));
                anchor.Append(new W.FieldChar { FieldCharType = W.FieldCharValues.Separate });
                f.End.InsertBeforeSelf(anchor);
            }
            else
            {
                anchor = f.Separate;
                if (anchor.Parent != f.End.Parent) return false; // a result across paragraphs is left as it is
                var between = anchor.ElementsAfter().TakeWhile(x => x != f.End).OfType<W.Run>().ToList();
                props = (W.RunProperties)between.Select(r => r.RunProperties).FirstOrDefault(p => p != null)?.CloneNode(true);
                foreach (var r in between) r.Remove();
            }
            props = props ?? (W.RunProperties)anchor.RunProperties?.CloneNode(true);
            var result = new W.Run();
            if (props != null) result.Append(props);
            Document.AppendText(result, value);
            anchor.InsertAfterSelf(result);
            return true;
        }
    }

    // ---- tables ----

    public class TableCollection
    {
        readonly SubDocument owner;
        internal TableCollection(SubDocument owner) { this.owner = owner; }

        // The tables (nested ones too) that lie within the range, in document order.
        public ReadOnlyTableCollection Get(DocumentRange range) =>
            new ReadOnlyTableCollection(owner.Map.Tables.Where(t => t.Start >= range.StartValue && t.End <= range.EndValue + 2)
                .Select(t => new Table(owner, t.Element)).ToList());
    }

    public class ReadOnlyTableCollection : IEnumerable<Table>
    {
        readonly List<Table> tables;
        internal ReadOnlyTableCollection(List<Table> tables) { this.tables = tables; }
        public IEnumerator<Table> GetEnumerator() => tables.GetEnumerator();
        IEnumerator IEnumerable.GetEnumerator() => GetEnumerator();
    }

    public class Table
    {
        internal readonly SubDocument Owner;
        internal readonly W.Table Element;
        internal Table(SubDocument owner, W.Table element) { Owner = owner; Element = element; }
        List<W.TableRow> RowElements => TextMap.Rows(Element).ToList();
        public TableRowCollection Rows => new TableRowCollection(RowElements.Count);
        public TableRow FirstRow => new TableRow(this, RowElements.FirstOrDefault());

        public TableCell this[int row, int column]
        {
            get
            {
                var rows = RowElements;
                if (row < 0 || row >= rows.Count) throw new ArgumentOutOfRangeException(nameof(row));
                var cells = TextMap.CellsOf(rows[row]).ToList();
                if (column < 0 || column >= cells.Count) throw new ArgumentOutOfRangeException(nameof(column));
                return new TableCell(this, cells[column]);
            }
        }
    }

    public class TableRow
    {
        internal TableRow(Table table, W.TableRow element) { Cells = new TableCellCollection(element == null ? 0 : TextMap.CellsOf(element).Count()); }
        public TableCellCollection Cells { get; }
    }

    public class TableRowCollection
    {
        internal TableRowCollection(int count) { Count = count; }
        public int Count { get; }
    }

    public class TableCellCollection
    {
        internal TableCellCollection(int count) { Count = count; }
        public int Count { get; }
    }

    public class TableCell
    {
        readonly Table table;
        readonly W.TableCell element;
        internal TableCell(Table table, W.TableCell element) { this.table = table; this.element = element; }

        // The cell's text without its end mark.
        public DocumentRange ContentRange
        {
            get
            {
                if (!table.Owner.Map.Cells.TryGetValue(element, out var span))
                    throw new InvalidOperationException("The table cell is no longer in the document.");
                return new DocumentRange(table.Owner, span.Start, span.End - span.Start);
            }
        }
    }

    // ---- sections and headers ----

    public enum HeaderFooterType { First }

    public class SectionCollection : IEnumerable<Section>
    {
        readonly Document doc;
        internal SectionCollection(Document doc) { this.doc = doc; }
        public int Count => doc.SectionList().Count;
        public Section this[int index]
        {
            get
            {
                if (index < 0 || index >= Count) throw new ArgumentOutOfRangeException(nameof(index));
                return new Section(doc, index);
            }
        }
        public IEnumerator<Section> GetEnumerator() => Enumerable.Range(0, Count).Select(i => new Section(doc, i)).GetEnumerator();
        IEnumerator IEnumerable.GetEnumerator() => GetEnumerator();
    }

    public class Section
    {
        readonly Document doc;
        readonly int index;
        internal Section(Document doc, int index) { this.doc = doc; this.index = index; }

        // The header of that type, as Word shows it: a section without its own header uses the previous
        // section's; a missing first-page header falls back to the primary one.
        public SubDocument BeginUpdateHeader(HeaderFooterType type)
        {
            // The type argument is ignored: a first-page header is returned when any section up to
            // this one has one, else the primary header. DevExpress returns the header of the
            // requested type.
            var sections = doc.SectionList();
            foreach (var wanted in new[] { W.HeaderFooterValues.First, W.HeaderFooterValues.Default })
                for (int i = Math.Min(index, sections.Count - 1); i >= 0; i--)
                {
                    var reference = sections[i].Elements<W.HeaderReference>()
                        .FirstOrDefault(r => (r.Type?.Value ?? W.HeaderFooterValues.Default) == wanted);
                    if (reference?.Id?.Value != null && doc.Main.GetPartById(reference.Id.Value) is HeaderPart part)
                        return new HeaderSubDocument(doc, part);
                }
            // When no header part is found, the story is a detached header that is never added to
            // the package, so text written to it is lost. DevExpress creates the missing header
            // instead.
            return new HeaderSubDocument(doc, null);
        }

        /// <summary>
        /// Does nothing in this stub, since header edits go straight into the header part's
        /// elements. In DevExpress it ends the header edit that BeginUpdateHeader opened.
        /// </summary>
        public void EndUpdateHeader(SubDocument document) { }
    }

    // ---- comments ----

    public class CommentCollection
    {
        readonly Document doc;
        internal CommentCollection(Document doc) { this.doc = doc; }

        // Adds an (empty) comment by the author over the range, dated as given.
        public void Create(DocumentRange range, string author, DateTime date)
        {
            var map = doc.Map;
            var first = range.FirstRun ?? map.Runs.Where(r => r.End > range.StartValue).Select(r => r.Element).FirstOrDefault();
            var last = range.LastRun ?? map.Runs.Where(r => r.Start < Math.Max(range.EndValue, range.StartValue + 1)).Select(r => r.Element).LastOrDefault();
            if (first == null || last == null)
            {
                var p = map.Paragraphs.LastOrDefault(x => x.Start <= range.StartValue).Element ?? doc.Main.Document.Body.Descendants<W.Paragraph>().FirstOrDefault()
                        ?? doc.Main.Document.Body.PrependChild(new W.Paragraph());
                first = last = p.AppendChild(new W.Run());
            }
            var part = doc.Main.WordprocessingCommentsPart ?? doc.Main.AddNewPart<WordprocessingCommentsPart>();
            if (part.Comments == null) part.Comments = new W.Comments();
            int id = part.Comments.Elements<W.Comment>().Select(c => int.TryParse(c.Id?.Value, out int v) ? v : -1).DefaultIfEmpty(-1).Max() + 1;
            string ids = id.ToString(CultureInfo.InvariantCulture);
            var comment = new W.Comment { Id = ids, Author = author ?? "", Date = new DateTime(date.Year, date.Month, date.Day, date.Hour, date.Minute, date.Second) };
            string initials = new string((author ?? "").Split(' ').Where(w => w.Length > 0).Select(w => w[0]).ToArray());
            if (initials.Length > 0) comment.Initials = initials;
            comment.Append(new W.Paragraph(new W.Run(new W.AnnotationReferenceMark())));
            part.Comments.Append(comment);
            first.InsertBeforeSelf(new W.CommentRangeStart { Id = ids });
            var end = last.InsertAfterSelf(new W.CommentRangeEnd { Id = ids });
            end.InsertAfterSelf(new W.Run(new W.CommentReference { Id = ids }));
            doc.Changed();
        }
    }

    // ---- properties and settings ----

    public class DocumentCustomProperties
    {
        readonly Document doc;
        internal DocumentCustomProperties(Document doc) { this.doc = doc; }

        public void Add(string name, char[] value) { Set(name, p => p.VTLPWSTR = new Vt.VTLPWSTR(new string(value ?? new char[0]))); }
        public void Add(string name, DateTime value)
        {
            Set(name, p => p.VTFileTime = new Vt.VTFileTime(value.ToUniversalTime().ToString("yyyy-MM-ddTHH:mm:ssZ", CultureInfo.InvariantCulture)));
        }

        // A property of the same name is replaced.
        void Set(string name, Action<Op.CustomDocumentProperty> value)
        {
            var part = doc.Package.CustomFilePropertiesPart ?? doc.Package.AddCustomFilePropertiesPart();
            if (part.Properties == null) part.Properties = new Op.Properties();
            var props = part.Properties;
            foreach (var old in props.Elements<Op.CustomDocumentProperty>().Where(p => p.Name?.Value == name).ToList()) old.Remove();
            int pid = props.Elements<Op.CustomDocumentProperty>().Select(p => p.PropertyId?.Value ?? 1).DefaultIfEmpty(1).Max() + 1;
            var prop = new Op.CustomDocumentProperty { FormatId = "{D5CDD505-2E9C-101B-9397-08002B2CF9AE}", PropertyId = pid, Name = name };
            value(prop);
            props.Append(prop);
            doc.Changed();
        }
    }

    // The core (package) properties.
    public class DocumentProperties
    {
        readonly Document doc;
        internal DocumentProperties(Document doc) { this.doc = doc; }
        public string Title
        {
            get => doc.Package.PackageProperties.Title;
            set { doc.Package.PackageProperties.Title = value; doc.Changed(); }
        }
    }

    public class DocumentTrackChangesOptions
    {
        readonly Document doc;
        internal DocumentTrackChangesOptions(Document doc) { this.doc = doc; }
        // w:trackRevisions in the document settings.
        public bool Enabled
        {
            get
            {
                var t = doc.Main.DocumentSettingsPart?.Settings?.GetFirstChild<W.TrackRevisions>();
                return t != null && (t.Val == null || t.Val.Value);
            }
        }
    }

    // ---- formatting (the format painter copies run and paragraph properties) ----

    public class CharacterProperties
    {
        readonly List<W.Run> runs;
        internal CharacterProperties(List<W.Run> runs) { this.runs = runs; }
        internal bool Changed { get; private set; }

        // Gives this range's runs the run properties of the other range's first run.
        public void Assign(CharacterProperties source)
        {
            var props = source.runs.Select(r => r.RunProperties).FirstOrDefault(p => p != null);
            props = (W.RunProperties)props?.CloneNode(true);
            foreach (var run in runs)
            {
                run.RunProperties?.Remove();
                if (props != null) run.PrependChild((W.RunProperties)props.CloneNode(true));
                Changed = true;
            }
        }
    }

    public class ParagraphProperties
    {
        readonly List<W.Paragraph> paragraphs;
        internal ParagraphProperties(List<W.Paragraph> paragraphs) { this.paragraphs = paragraphs; }
        internal bool Changed { get; private set; }

        // Gives this range's paragraphs the paragraph properties of the other range's first paragraph (each
        // paragraph keeps its own section break).
        public void Assign(ParagraphProperties source)
        {
            var props = (W.ParagraphProperties)source.paragraphs.Select(p => p.ParagraphProperties).FirstOrDefault(p => p != null)?.CloneNode(true);
            props?.SectionProperties?.Remove();
            foreach (var p in paragraphs)
            {
                var section = p.ParagraphProperties?.SectionProperties;
                section?.Remove();
                p.ParagraphProperties?.Remove();
                var copy = (W.ParagraphProperties)props?.CloneNode(true);
                if (section != null) { copy = copy ?? new W.ParagraphProperties(); copy.AddChild(section, false); if (section.Parent == null) copy.Append(section); }
                if (copy != null) p.PrependChild(copy);
                Changed = true;
            }
        }
    }
}
