// Stand-in for the PDF viewer's COM interop assembly PDFXCviewAxLib, which can't be had here: only the
// interfaces and members that 001_AxPDFXCviewAxLib calls, declared as a type library import declares them.
// The interface GUIDs are fixed stand-in values; the real control is not installed, so no call reaches it.
using System.Runtime.InteropServices;

namespace PDFXCviewAxLib
{
    [ComImport]
    [Guid("343723db-818e-4a02-b56c-d123b755e687")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    public interface IPDFXCview2
    {
        [DispId(30)]
        string Src { get; set; }
        [DispId(31)]
        string SettingsURL { get; set; }
        [DispId(32)]
        bool ReadOnly { get; set; }
        [DispId(33)]
        bool AllowAccelerators { get; set; }
        [DispId(34)]
        bool LockedView { get; set; }

        void DoVerb(string objectName, string operationName, object dataIn, out object dataOut, int flags);
        void GetTextFromResult(int result, out string text);
        void GetDocumentFromName(string name, out int iD, ref int eaten);
        void GetViewObjectFromName(string name, out int type, out int iD, out string properName, out int eaten);
        void OpenDocument(string sourceFileName, string openPassword, out int iD, int flags);
        void CloseDocument(int iD, int flags);
        void PrintDocument(int iD, int flags);
        void ExportDocument(int iD, int flags);
        void FlushDocument(int iD, int flags);
        void SaveDocument(int iD, string destFileName, int saveMode, int flags);
        void ActivateDocument(int iD, int flags);
        void GetActiveDocument(out int iD);
        void GetDocumentsCount(out int count);
        void GetDocumentID(int index, out int iD);
        void GetDocumentIndex(int iD, out int index);
        void CloseAllDocuments(int flags);
        void ApplyAllCachedChanges();
        void DiscardAllCachedChanges();
        void RunJavaScript(string script, out string result, int iD, int flags);
        void DoDocumentVerb(int iD, string objectName, string operationName, object dataIn, out object dataOut, int flags);
        void GetProperty(string name, out object dataOut, int flags);
        void SetProperty(string name, object dataIn, int flags);
        void GetDocumentProperty(int iD, string name, out object dataOut, int flags);
        void SetDocumentProperty(int iD, string name, object dataIn, int flags);
        void SetDevInfo(string key, string code);
        void GetVersionInfo(out string clientVersion, out string serverVersion);
        void LoadSettings(object dataIn);
        void SaveSettings(ref object dataInOut);
        // Accessors of the control's indexed property Property(name, flags).
        object get_Property(string name, int flags);
        void set_Property(string name, int flags, object dataOut);
    }

    [ComImport]
    [Guid("446454ef-5212-4d40-b896-43b5b400815a")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    public interface IPDFXCpreview
    {
        [DispId(1)]
        string Src { get; set; }
        [DispId(2)]
        string SettingsURL { get; set; }
        [DispId(3)]
        bool ReadOnly { get; set; }
        [DispId(4)]
        bool AllowAccelerators { get; set; }
        [DispId(5)]
        bool LockedView { get; set; }

        void Print(bool fSilent);
    }

    // Source (event) interface of the viewer control; AxCoPDFXCviewEventMulticaster implements it.
    [ComImport]
    [Guid("26eba783-ab31-49bb-87f8-dea9a338ea53")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface _IPDFXCviewEvents
    {
        [DispId(1)]
        void OnEvent(int type, string name, object dataIn, out object dataOut, int flags);
    }
}
