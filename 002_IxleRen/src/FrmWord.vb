' Hosts a rich-text editor form that opens a document chosen from one of several sources and shows
' it for editing or read-only viewing. Each constructor shows a wait form, builds the designer
' controls, hooks the editor events, applies the write protection by hiding the ribbon, sets the
' caption to the file name, loads the file and closes the wait form. Two of the constructors also
' start a worker thread that every 30 seconds renews the usage check of the opened work paper.
' Editor events show or hide contextual ribbon categories, and a check item stores the current
' selection and switches FormatCalculatorEnabled.
Imports System.Threading
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraSplashScreen

Partial Public Class FrmWord
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Ribbon pages, groups and bar items for the editor, created by InitializeComponent;
    ''' WithEvents lets Handles clauses such as the one on BarCheckItem1 attach to them.
    ''' </summary>
    Friend WithEvents HeaderFooterRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.HeaderFooterRibbonPageGroup
    Friend WithEvents TextRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.TextRibbonPageGroup
    Friend WithEvents SymbolsRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.SymbolsRibbonPageGroup
    Friend WithEvents PageLayoutRibbonPage1 As DevExpress.XtraRichEdit.UI.PageLayoutRibbonPage
    Friend WithEvents PageSetupRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.PageSetupRibbonPageGroup
    Friend WithEvents PageBackgroundRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.PageBackgroundRibbonPageGroup
    Friend WithEvents ReferencesRibbonPage1 As DevExpress.XtraRichEdit.UI.ReferencesRibbonPage
    Friend WithEvents TableOfContentsRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.TableOfContentsRibbonPageGroup
    Friend WithEvents CaptionsRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.CaptionsRibbonPageGroup
    Friend WithEvents MailingsRibbonPage1 As DevExpress.XtraRichEdit.UI.MailingsRibbonPage
    Friend WithEvents MailMergeRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.MailMergeRibbonPageGroup
    Friend WithEvents ReviewRibbonPage1 As DevExpress.XtraRichEdit.UI.ReviewRibbonPage
    Friend WithEvents DocumentProofingRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.DocumentProofingRibbonPageGroup
    Friend WithEvents DocumentProtectionRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.DocumentProtectionRibbonPageGroup
    Friend WithEvents DocumentCommentRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.DocumentCommentRibbonPageGroup
    Friend WithEvents DocumentTrackingRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.DocumentTrackingRibbonPageGroup
    Friend WithEvents DocumentChangesRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.DocumentChangesRibbonPageGroup
    Friend WithEvents ViewRibbonPage1 As DevExpress.XtraRichEdit.UI.ViewRibbonPage
    Friend WithEvents DocumentViewsRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.DocumentViewsRibbonPageGroup
    Friend WithEvents ShowRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.ShowRibbonPageGroup
    Friend WithEvents ZoomRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.ZoomRibbonPageGroup
    Friend WithEvents RichEditBarController1 As DevExpress.XtraRichEdit.UI.RichEditBarController
    Friend WithEvents BarButtonItemTest As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' The editor is typed as MyRichEditControl; IsSelectionInTable, IsFloatingObjectSelected and
    ''' FormatCalculatorEnabled used below are called on this field.
    ''' </summary>
    Friend WithEvents RichEditControl1 As MyRichEditControl
    Friend WithEvents SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager
    Friend WithEvents BarCheckItem1 As DevExpress.XtraBars.BarCheckItem


    ''' <summary>
    ''' Created empty together with the form and public, so callers can read or fill it directly.
    ''' </summary>
    Public chk_stand As New Dictionary(Of String, Boolean)


    Public _schliessen As Boolean = False

    ''' <summary>
    ''' Opens a handbook entry: the entry is stored before the controls exist, and loading goes
    ''' through DateiÖffnen_Handbuch instead of DateiÖffnen.
    ''' </summary>
    Public Sub New(myArbeitspapier_Handbuch As Arbeitshilfe_Handbuch, myUCTreeViewDateien As UCTCMSEdit, schreibschutz As Boolean)

        Me._myArbeitspapier_Handbuch = myArbeitspapier_Handbuch

        SplashScreenManager.ShowForm(GetType(WaitForm1))
        ' This call is required by the Windows Form Designer.

        InitializeComponent()
        ' Event hooks need RichEditControl1, which exists only after InitializeComponent, so this
        ' order must stay.
        InitializeRichEditControl()

        ' Read-only mode also hides the whole ribbon, so no formatting commands remain reachable.
        If schreibschutz = True Then
            Me.RichEditControl1.ReadOnly = True
            Me.RibbonControl1.Visible = False
        End If


        Me._meineUCTCMSTreeViewDateien = myUCTreeViewDateien
        Me.Text = _myArbeitspapier_Handbuch.Dateiname
        DateiÖffnen_Handbuch()

        ' Add any initialization after the InitializeComponent() call.
        SplashScreenManager.CloseForm()
    End Sub

    ''' <summary>
    ''' Opens a filed document; write protection comes from the document itself instead of a
    ''' parameter.
    ''' </summary>
    Public Sub New(myArbeitspapierAblage As Ablage)

        SplashScreenManager.ShowForm(GetType(WaitForm1))
        ' This call is required by the Windows Form Designer.


        InitializeComponent()
        InitializeRichEditControl()

        If myArbeitspapierAblage.hatSchreibschutz = True Then
            Me.RichEditControl1.ReadOnly = True
            Me.RibbonControl1.Visible = False
        End If

        Me.Text = myArbeitspapierAblage.Dateiname
        DateiÖffnen(myArbeitspapierAblage.Dateipfad)

        ' After loading, a section is appended and the fields in the first-page header of section
        ' 0 are refreshed.
        Dim rich = RichEditControl1.Document
        rich.AppendSection()

        Dim Sections As DevExpress.XtraRichEdit.API.Native.Section = rich.Sections(0)
        ' BeginUpdateHeader and EndUpdateHeader must be paired on the same SubDocument;
        ' Fields.Update recalculates the field results in that header only.
        Dim subDocument As SubDocument = Sections.BeginUpdateHeader(DevExpress.XtraRichEdit.API.Native.HeaderFooterType.First)
        subDocument.Fields.Update()
        Sections.EndUpdateHeader(subDocument)
        SplashScreenManager.CloseForm()
    End Sub



    ''' <summary>
    ''' Opens a template and keeps the template list so the form can refer back to it.
    ''' </summary>
    Public Sub New(myArbeitspapierVorlage As Vorlage, meineVorlagenListe As UCVorlagen)
        SplashScreenManager.ShowForm(GetType(WaitForm1))

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        InitializeRichEditControl()

        Me._meineVorlagenListe = meineVorlagenListe
        Me._myVorlage = myArbeitspapierVorlage

        ' Both settings come from one flag, so they are always opposite: hatSchreibschutz True
        ' gives ReadOnly True and a hidden ribbon.
        Me.RichEditControl1.ReadOnly = _myVorlage.hatSchreibschutz
        Me.RibbonControl1.Visible = Not _myVorlage.hatSchreibschutz

        Me.Text = _myVorlage.Dateiname

        DateiÖffnen(_myVorlage.Dateipfad)
        SplashScreenManager.CloseForm()
    End Sub




    ''' <summary>
    ''' Opens a work paper for the given UCIxleRen; the other owner references are cleared so that
    ''' only this one is set.
    ''' </summary>
    Public Sub New(myArbeitspapier As Arbeitshilfe, test As UCIxleRen, schreibschutz As Boolean)
        SplashScreenManager.ShowForm(GetType(WaitForm1))
        ' This call is required by the Windows Form Designer.
        Me._myUCTCMSArbeitsplatz = Nothing
        Me._myUCIxleRenz_edit = Nothing
        Me._myUCIxleRenz = test
        Me._myArbeitspapier = myArbeitspapier
        ' The status is marked as opened before any control is built, so it is set even when
        ' loading follows later.
        Me._myArbeitspapier.AHStatus = Arbeitshilfe.DateiStatus.geöffnet
        InitializeComponent()
        InitializeRichEditControl()
        If schreibschutz = True Then
            Me.RichEditControl1.ReadOnly = True
            Me.RibbonControl1.Visible = False
        Else
            ' The keep-alive thread starts only for writable documents; a read-only view never
            ' renews the check.
            neuerthread.Start()
        End If



        Me.Text = _myArbeitspapier.Dateiname

        DateiÖffnen(_myArbeitspapier.DateiPfad)

        ' Add any initialization after the InitializeComponent() call.
        SplashScreenManager.CloseForm()

    End Sub

    ''' <summary>
    ''' Same as the previous constructor but without an owning control, and it never starts the
    ''' keep-alive thread.
    ''' </summary>
    Public Sub New(myArbeitspapier As Arbeitshilfe, schreibschutz As Boolean)
        SplashScreenManager.ShowForm(GetType(WaitForm1))
        ' This call is required by the Windows Form Designer.
        Me._myArbeitspapier = myArbeitspapier
        Me._myArbeitspapier.AHStatus = Arbeitshilfe.DateiStatus.geöffnet
        Me._myUCTCMSArbeitsplatz = Nothing
        Me._myUCIxleRenz_edit = Nothing
        Me._myArbeitspapier = myArbeitspapier
        InitializeComponent()
        InitializeRichEditControl()
        If schreibschutz = True Then
            Me.RichEditControl1.ReadOnly = True
            Me.RibbonControl1.Visible = False
        End If


        Me.Text = _myArbeitspapier.Dateiname

        DateiÖffnen(_myArbeitspapier.DateiPfad)

        ' Add any initialization after the InitializeComponent() call.
        SplashScreenManager.CloseForm()
    End Sub

    ''' <summary>
    ''' Always writable: neither ReadOnly nor ribbon visibility is changed here, and no keep-alive
    ''' thread is started.
    ''' </summary>
    Public Sub New(myArbeitspapier As Arbeitshilfe, test As UCIxleRen)
        SplashScreenManager.ShowForm(GetType(WaitForm1))
        ' This call is required by the Windows Form Designer.
        Me._myUCTCMSArbeitsplatz = Nothing
        Me._myUCIxleRenz_edit = Nothing
        Me._myUCIxleRenz = test
        Me._myArbeitspapier = myArbeitspapier
        Me._myArbeitspapier.AHStatus = Arbeitshilfe.DateiStatus.geöffnet
        InitializeComponent()
        InitializeRichEditControl()
        Me.Text = _myArbeitspapier.Dateiname

        DateiÖffnen(_myArbeitspapier.DateiPfad)

        ' Add any initialization after the InitializeComponent() call.
        SplashScreenManager.CloseForm()
    End Sub

    ''' <summary>
    ''' Like the previous constructor, but the owner is a UCIxleRen_EDIT and the plain UCIxleRen
    ''' reference is cleared.
    ''' </summary>
    Public Sub New(myArbeitspapier As Arbeitshilfe, test As UCIxleRen_EDIT)
        SplashScreenManager.ShowForm(GetType(WaitForm1))
        ' This call is required by the Windows Form Designer.
        Me._myUCTCMSArbeitsplatz = Nothing
        Me._myUCIxleRenz = Nothing
        Me._myUCIxleRenz_edit = test
        Me._myArbeitspapier = myArbeitspapier
        Me._myArbeitspapier.AHStatus = Arbeitshilfe.DateiStatus.geöffnet
        InitializeComponent()
        InitializeRichEditControl()
        Me.Text = _myArbeitspapier.Dateiname

        DateiÖffnen(_myArbeitspapier.DateiPfad)

        ' Add any initialization after the InitializeComponent() call.
        SplashScreenManager.CloseForm()
    End Sub


    ''' <summary>
    ''' Opens a work paper from the workplace control, locks it through sperreAP after loading, and
    ''' then always starts the keep-alive thread.
    ''' </summary>
    Public Sub New(myArbeitspapier As Arbeitshilfe, test As UCTCMSArbeitsplatz)
        SplashScreenManager.ShowForm(GetType(WaitForm1))
        ' This call is required by the Windows Form Designer.
        Me._myUCIxleRenz_edit = Nothing
        Me._myUCTCMSArbeitsplatz = test
        Me._myArbeitspapier = myArbeitspapier
        Me._myArbeitspapier.AHStatus = Arbeitshilfe.DateiStatus.geöffnet
        InitializeComponent()
        InitializeRichEditControl()
        Me.Text = _myArbeitspapier.Dateiname

        DateiÖffnen(_myArbeitspapier.DateiPfad)

        ' Add any initialization after the InitializeComponent() call.
        SplashScreenManager.CloseForm()

        _myArbeitspapier.sperreAP()

        neuerthread.Start()
    End Sub

    ''' <summary>
    ''' A field initializer runs before any constructor body, so the thread object exists when a
    ''' constructor calls Start; each form gets its own thread, which can be started only once.
    ''' </summary>
    Dim neuerthread As New System.Threading.Thread(AddressOf WordStart)
    ''' <summary>
    ''' Runs on the worker thread for as long as that thread lives, waking every 30 seconds to look
    ''' at the opened work paper.
    ''' </summary>
    Private Sub WordStart()

        While (True)
            System.Threading.Thread.Sleep(30000)
            ' The reference is checked on every pass, so a form without a work paper just keeps
            ' sleeping.
            If Me._myArbeitspapier IsNot Nothing Then
                If _myArbeitspapier.InBenutzung Then
                    ' TotalMinutes is the whole span in minutes. With 8 min 59 s it is below 9 and
                    ' nothing happens; past 9 min the check is renewed on this pass.
                    If (Now - _myArbeitspapier.Lastcheck).TotalMinutes >= 9 Then
                        ' Because the loop wakes only every 30 seconds, the renewal fires on the
                        ' first pass at or after 9 minutes and so is at most 30 seconds late.
                        _myArbeitspapier.UpdateLastCheck()
                    End If
                End If


            End If
        End While

    End Sub

    Dim abbrechen As Boolean = True

    ''' <summary>
    ''' Called by every constructor right after InitializeComponent; without it the contextual
    ''' ribbon categories would never appear.
    ''' </summary>
    Private Sub InitializeRichEditControl()
        AddHandler RichEditControl1.StartHeaderFooterEditing, AddressOf richEditControl_StartHeaderFooterEditing
        AddHandler RichEditControl1.SelectionChanged, AddressOf richEditControl_SelectionChanged
        AddHandler RichEditControl1.FinishHeaderFooterEditing, AddressOf richEditControl_FinishHeaderFooterEditing
    End Sub

    ''' <summary>
    ''' The category is made visible before its design page is selected, since a page inside a
    ''' hidden category cannot be shown.
    ''' </summary>
    Private Sub richEditControl_StartHeaderFooterEditing(ByVal sender As Object, ByVal e As DevExpress.XtraRichEdit.HeaderFooterEditingEventArgs)
        HeaderFooterToolsRibbonPageCategory1.Visible = True
        RibbonControl1.SelectedPage = HeaderFooterToolsDesignRibbonPage1
    End Sub

    ''' <summary>
    ''' Hides the header and footer tools again once editing of the header or footer ends.
    ''' </summary>
    Private Sub richEditControl_FinishHeaderFooterEditing(ByVal sender As Object, ByVal e As DevExpress.XtraRichEdit.HeaderFooterEditingEventArgs)
        HeaderFooterToolsRibbonPageCategory1.Visible = False
    End Sub
    ''' <summary>
    ''' Both categories are recomputed on each selection change, e.g. moving the caret into a table
    ''' shows the table tools and moving out hides them.
    ''' </summary>
    Private Sub richEditControl_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs)
        TableToolsRibbonPageCategory1.Visible = RichEditControl1.IsSelectionInTable()
        FloatingPictureToolsRibbonPageCategory1.Visible = RichEditControl1.IsFloatingObjectSelected
    End Sub

    Private sourceSelectedRange As DocumentRange

    ''' <summary>
    ''' Stores a range that covers the current selection, e.g. a selection starting at position 10
    ''' with length 5 yields a range from 10 to 15.
    ''' </summary>
    Private Sub SaveSelectedRange()
        Dim rng As DocumentRange = RichEditControl1.Document.Selection
        ' The range is created inside a BeginUpdateDocument and EndUpdateDocument pair on the
        ' selection's own sub-document, so it belongs to the same document part as the selection.
        Dim subDocument As SubDocument = rng.BeginUpdateDocument()
        sourceSelectedRange = subDocument.CreateRange(rng.Start, RichEditControl1.Document.Selection.Length)
        rng.EndUpdateDocument(subDocument)
    End Sub

    ''' <summary>
    ''' Checking first stores the selection and then enables the calculator; unchecking only
    ''' disables it and leaves the stored range in place.
    ''' </summary>
    Private Sub barCheckItem1_CheckedChanged(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        If BarCheckItem1.Checked Then
            SaveSelectedRange()
            RichEditControl1.FormatCalculatorEnabled = True
        Else
            RichEditControl1.FormatCalculatorEnabled = False
        End If
    End Sub

End Class
