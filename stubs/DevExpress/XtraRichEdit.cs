// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraRichEdit.
// RichEditControl keeps a Word document (Open XML, read and written with the DocumentFormat.OpenXml package, see
// XtraRichEdit.API.Native*.cs) and shows its text in a read-only text box: layout and rendering are not rebuilt,
// and typed text is not taken over. Legacy check box form fields show as ☐/☒ and toggle on a click unless
// ReadOnly is set. As in the real control, loading data that is not in the named format imports nothing (no exception).
using System;
using System.ComponentModel;
using System.Drawing;
using System.IO;
using System.Windows.Forms;
using DevExpress.XtraRichEdit.API.Native;
using DevExpress.XtraRichEdit.Internal;
using DevExpress.XtraRichEdit.Layout;
using DevExpress.XtraRichEdit.Utils;

namespace DevExpress.XtraRichEdit
{
    public delegate void CalculateDocumentVariableEventHandler(object sender, CalculateDocumentVariableEventArgs e);
    public delegate void HeaderFooterEditingEventHandler(object sender, HeaderFooterEditingEventArgs e);

    public class CalculateDocumentVariableEventArgs : EventArgs
    {
        internal CalculateDocumentVariableEventArgs(string variableName) { VariableName = variableName; }
        public string VariableName { get; }
        public object Value { get; set; }
        public bool Handled { get; set; }
    }

    public class HeaderFooterEditingEventArgs : EventArgs { }

    // The file formats a document is loaded from or saved to. On loading, the content decides: an Open XML
    // package is read as such whatever format is named; see Document.LoadBytes.
    public sealed class DocumentFormat
    {
        readonly string name;
        DocumentFormat(string name) { this.name = name; }
        public static DocumentFormat PlainText { get; } = new DocumentFormat("PlainText");
        public static DocumentFormat Rtf { get; } = new DocumentFormat("Rtf");
        public static DocumentFormat Doc { get; } = new DocumentFormat("Doc");
        public static DocumentFormat OpenXml { get; } = new DocumentFormat("OpenXml");
        public override string ToString() => name;
    }

    public class DocumentSaveOptions
    {
        public DocumentFormat CurrentFormat { get; set; } = DocumentFormat.OpenXml;
        public DocumentFormat DefaultFormat { get; set; } = DocumentFormat.OpenXml;
    }

    public enum RichEditBookmarkVisibility { Visible }

    public class BookmarkOptions
    {
        public Color Color { get; set; }
        public RichEditBookmarkVisibility Visibility { get; set; }
    }

    public class RichEditControlOptions
    {
        public BookmarkOptions Bookmarks { get; } = new BookmarkOptions();
        public DocumentSaveOptions DocumentSaveOptions { get; } = new DocumentSaveOptions();
    }

    public class RichEditView
    {
        internal RichEditView(RichEditControl control) { Control = control; }
        public RichEditControl Control { get; }
    }

    public class RichEditControl : Control, IInnerRichEditControlOwner
    {
        readonly TextBox box;
        readonly InnerRichEditControl inner;
        int selStart, selLength, updateLevel;
        bool readOnly, textDirty;

        public RichEditControl()
        {
            Document = new Document(this);
            box = new TextBox
            {
                Multiline = true, ReadOnly = true, WordWrap = true, HideSelection = false,
                ScrollBars = ScrollBars.Vertical, Dock = DockStyle.Fill, BackColor = SystemColors.Window,
            };
            box.MouseUp += Box_MouseUp;
            box.MouseDown += (s, e) => OnMouseDown(e);
            box.MouseMove += Box_MouseMove;
            box.KeyUp += (s, e) => { SyncSelection(); OnKeyUp(e); };
            Controls.Add(box);
            inner = CreateInnerControl();
            RefreshText();
        }

        protected virtual InnerRichEditControl CreateInnerControl() => new InnerRichEditControl(this);

        public Document Document { get; }
        public RichEditControlOptions Options { get; } = new RichEditControlOptions();
        public global::DevExpress.Utils.Menu.IDXMenuManager MenuManager { get; set; }

        public bool ReadOnly
        {
            get => readOnly;
            set { readOnly = value; box.BackColor = value ? SystemColors.Control : SystemColors.Window; }
        }

        public bool Modified { get; set; }

        public bool IsFloatingObjectSelected => false;
        public bool IsSelectionInTable() => Document.IsInTable(selStart);

        public event CalculateDocumentVariableEventHandler CalculateDocumentVariable;
        public event HeaderFooterEditingEventHandler StartHeaderFooterEditing;
        public event HeaderFooterEditingEventHandler FinishHeaderFooterEditing;
        public event EventHandler SelectionChanged;

        public void LoadDocument(string fileName, DocumentFormat documentFormat) { Load(File.ReadAllBytes(fileName), documentFormat, fileName); }

        public void LoadDocument(Stream stream, DocumentFormat documentFormat)
        {
            var ms = new MemoryStream();
            stream.CopyTo(ms);
            Load(ms.ToArray(), documentFormat, "stream");
        }

        // As in the real control, data that is not in the named format is not imported and no exception comes out:
        // the document is left empty. Only a binary .doc loaded as Doc, which the real control reads, is refused.
        void Load(byte[] bytes, DocumentFormat format, string source)
        {
            try { Document.LoadBytes(bytes, format, source); }
            catch (Exception e) when (e is InvalidDataException || (e is NotSupportedException && format != DocumentFormat.Doc))
            {
                Document.LoadBytes(new byte[0], DocumentFormat.PlainText, source);
            }
            selStart = selLength = 0;
            RefreshText();
            Modified = false;
            SelectionChanged?.Invoke(this, EventArgs.Empty);
        }

        public void BeginUpdate() { updateLevel++; }
        public void EndUpdate() { if (updateLevel > 0 && --updateLevel == 0 && textDirty) RefreshText(); }

        public void SelectAll() { SetSelection(0, Document.Range.Length); }
        public void DeselectAll() { SetSelection(selStart, 0); }

        // ---- internal plumbing used by Document and the view ----

        internal DocumentRange SelectionRange
        {
            get
            {
                int len = Document.Range.Length;
                int s = Math.Min(Math.Max(selStart, 0), len);
                return new DocumentRange(Document, s, Math.Min(Math.Max(selLength, 0), len - s));
            }
        }

        internal void SetSelection(int start, int length)
        {
            selStart = start; selLength = length;
            try { box.Select(start, length); } catch (ArgumentException) { }
            SelectionChanged?.Invoke(this, EventArgs.Empty);
        }

        internal bool RaiseCalculateDocumentVariable(CalculateDocumentVariableEventArgs e)
        {
            CalculateDocumentVariable?.Invoke(this, e);
            return e.Handled;
        }

        // Called by the document after every change made through the API or a click on a check box.
        internal void OnDocumentChanged()
        {
            Modified = true;
            if (updateLevel > 0) textDirty = true; else RefreshText();
        }

        internal void RefreshText()
        {
            textDirty = false;
            string text = Document.GetText(Document.Range);
            if (box.Text != text) box.Text = text;
            try { box.Select(selStart, selLength); } catch (ArgumentException) { }
        }

        internal bool IsCheckBoxAt(int position) => Document.CheckBoxAt(position) != null;

        int PositionAt(Point p)
        {
            if (box.TextLength == 0) return -1;
            int i = box.GetCharIndexFromPosition(p);
            return i >= 0 && i < Document.Range.Length ? i : -1;
        }

        void SyncSelection()
        {
            int len = Document.Range.Length;
            int s = Math.Min(box.SelectionStart, len);
            int l = Math.Min(box.SelectionLength, len - s);
            if (s == selStart && l == selLength) return;
            selStart = s; selLength = l;
            SelectionChanged?.Invoke(this, EventArgs.Empty);
        }

        void Box_MouseUp(object sender, MouseEventArgs e)
        {
            SyncSelection();
            if (e.Button == MouseButtons.Left && !ReadOnly)
            {
                int pos = PositionAt(e.Location);
                var cb = pos >= 0 ? Document.CheckBoxAt(pos) : null;
                if (cb != null && box.GetPositionFromCharIndex(pos).X <= e.X + 2) cb.DefaultState = !cb.DefaultState;
            }
            OnMouseUp(new MouseEventArgs(e.Button, e.Clicks, e.X + box.Left, e.Y + box.Top, e.Delta));
        }

        void Box_MouseMove(object sender, MouseEventArgs e)
        {
            var cursor = inner.MouseCursorCalculator.Calculate(new RichEditHitTestResultCore(PositionAt(e.Location)), e.Location) as WinCursor;
            if (cursor != null && box.Cursor != cursor.Cursor) box.Cursor = cursor.Cursor;
            OnMouseMove(new MouseEventArgs(e.Button, e.Clicks, e.X + box.Left, e.Y + box.Top, e.Delta));
        }
    }
}
