' Dialog that edits an Arbeitshilfe's display name, comment and follow-up data (date, responsible
' abbreviation, month interval) before saving. The constructor copies the object's values into the
' controls, fills the responsible dropdown from the database, proposes a follow-up date and locks
' fields by origin and user rights. Each save button writes the controls back through dosave and
' sets a public flag before closing; cancel clears abspeichern instead. The object is changed in
' place, so the flags tell the opener which path was taken.
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Public Class FrmSave
    Private _Arbeitspapier As Arbeitshilfe
    Private _Update As Boolean = False
    ''' <summary>
    ''' Starts with the constructor's schliessen value; the release button sets it True and cancel
    ''' sets it False.
    ''' </summary>
    Public abspeichern As Boolean = False
    Public Zwischenspeichern As Boolean = False


    ''' <summary>
    ''' _Arbeitspapier must be set before loadProfil runs, and the controls only exist after
    ''' InitializeComponent, so this order matters.
    ''' </summary>
    Public Sub New(ByRef Arbeitspapier As Arbeitshilfe, ByRef Update As Boolean, ByRef schliessen As Boolean)

        _Arbeitspapier = Arbeitspapier
        abspeichern = schliessen
        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        InitializeComponent()
        _Update = Update

        ' Interval choices in months; the chosen text later feeds AddMonths when a date is
        ' proposed.
        With TextEditWiederaufnahmeDurch1.Properties
            .BeginUpdate()

            .Items.Add("1")
            .Items.Add("3")
            .Items.Add("6")

            .EndUpdate()
        End With

        TextEditDateiname.Text = _Arbeitspapier.Dateiname
        TextEditAnzeigename.Text = _Arbeitspapier.Anzeigename

        MemoEditKommentar.Text = _Arbeitspapier.Kommentar
        TextEditWiederaufnahmeDurch1.Text = _Arbeitspapier.Intervall
        loadProfil()

        If _Update Then
            ' Stored follow-up data is reused only when a responsible person was recorded;
            ' otherwise a fresh date is proposed as for a new document.
            If _Arbeitspapier.WiederaufnahmeDurch.Length > 0 Then
                DateEditWiederaufnahme.EditValue = _Arbeitspapier.WiederauflageAM
                ' Assigning the short date string back to DateTime keeps the stored day but drops
                ' its time part.
                DateEditWiederaufnahme.DateTime = _Arbeitspapier.WiederauflageAM.ToShortDateString
                TextEditWiederaufnahmeDurch.EditValue = _Arbeitspapier.WiederaufnahmeDurch
            Else
                ' With Intervall 6, the proposed date lies 6 + 3 = 9 months from now.
                Dim aDate = Now.AddMonths(_Arbeitspapier.Intervall)
                DateEditWiederaufnahme.EditValue = aDate.AddMonths(3)
                DateEditWiederaufnahme.DateTime = aDate.AddMonths(3)

                DateEditWiederaufnahme.Text = aDate.AddMonths(3).ToShortDateString
                ' The proposed responsible person is whoever opened the document.
                TextEditWiederaufnahmeDurch.EditValue = _Arbeitspapier.GeöffnetVon

            End If
        Else
            Dim aDate = Now.AddMonths(_Arbeitspapier.Intervall)
            DateEditWiederaufnahme.EditValue = aDate.AddMonths(3)
            DateEditWiederaufnahme.DateTime = aDate.AddMonths(3)

            DateEditWiederaufnahme.Text = aDate.AddMonths(3).ToShortDateString
            TextEditWiederaufnahmeDurch.EditValue = _Arbeitspapier.GeöffnetVon
        End If
        ' For documents with ausTCMSAHLaden set, only comment edits remain and the release button
        ' is hidden, leaving intermediate save as the only save.
        If Arbeitspapier.ausTCMSAHLaden Then
            TextEditDateiname.Enabled = False
            TextEditAnzeigename.Enabled = False
            DateEditWiederaufnahme.Enabled = False
            TextEditWiederaufnahmeDurch.Enabled = False
            TextEditWiederaufnahmeDurch1.Enabled = False
            SimpleButton1.Visible = False
            BtnSpeichern.Text = "SPEICHERN"
        Else
            BtnSpeichern.Text = "SPEICHERN"
        End If


        ' The rights check runs after the origin lock, so users with hatWiederaufnahmeAendern get
        ' the follow-up fields back even for documents loaded from GARRIBEX AH, while file and display
        ' names stay locked.
        If _Update Then
            If frmStart.angemeldeterBenutzer.hatWiederaufnahmeAendern Then
                Me.Text = "Kommentar / Wiederaufnahme Datum ändern"
                DateEditWiederaufnahme.Enabled = True
                TextEditWiederaufnahmeDurch.Enabled = True
                TextEditWiederaufnahmeDurch1.Enabled = True

            Else
                Me.Text = "Kommentar ändern"
                DateEditWiederaufnahme.Enabled = False
                TextEditWiederaufnahmeDurch.Enabled = False
                TextEditWiederaufnahmeDurch1.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Draws the form border with MyFormPainter instead of the default skin painter.
    ''' </summary>
    Protected Overrides Function CreateFormBorderPainter() As DevExpress.Skins.XtraForm.FormPainter
        Return New MyFormPainter(Me, MyBase.LookAndFeel)
    End Function

    Private Sub BtnAbbrechen_Click(sender As Object, e As EventArgs) Handles BtnAbbrechen.Click
        abspeichern = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes the controls back into the shared Arbeitshilfe; it does not persist anything itself.
    ''' </summary>
    Private Sub dosave(istFreigegeben As Boolean)

        ' A previous release is remembered before istFreigegeben is overwritten; warFreigegeben is
        ' never reset here.
        If _Arbeitspapier.istFreigegeben Then _Arbeitspapier.warFreigegeben = True
        _Arbeitspapier.istFreigegeben = istFreigegeben

        ' A blank display name keeps the old one.
        If TextEditAnzeigename.Text.Length > 0 Then _Arbeitspapier.Anzeigename = TextEditAnzeigename.Text
        _Arbeitspapier.Kommentar = MemoEditKommentar.Text

        ' Follow-up data is taken only when both date and person are filled; otherwise the date
        ' becomes Date.MinValue while person and interval keep their old values.
        If DateEditWiederaufnahme.Text.Length > 0 And TextEditWiederaufnahmeDurch.Text.Length > 0 Then
            _Arbeitspapier.WiederauflageAM = DateEditWiederaufnahme.DateTime
            _Arbeitspapier.WiederaufnahmeDurch = TextEditWiederaufnahmeDurch.Text
            _Arbeitspapier.Intervall = TextEditWiederaufnahmeDurch1.Text
        Else
            _Arbeitspapier.WiederauflageAM = Date.MinValue
        End If
        _Arbeitspapier.AHStatus = Arbeitshilfe.DateiStatus.gespeichert

    End Sub

    ''' <summary>
    ''' Intermediate save: marks the document not released and leaves abspeichern as passed in.
    ''' </summary>
    Private Sub BtnSpeichern_Click(sender As Object, e As EventArgs) Handles BtnSpeichern.Click
        'Wenn noch nicht fertig
        dosave(False)
        Zwischenspeichern = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills the responsible dropdown with the abbreviation (column 2) of each user linked to the
    ''' document's ID_Orginal; no rows leaves the list empty.
    ''' </summary>
    Private Sub loadProfil()
        Dim connstring As String = My.Settings.IXLEREN_ConnectionString
        Dim returnvalue As New DataTable
        Using conn As New SqlConnection(connstring)
            With TextEditWiederaufnahmeDurch.Properties
                .BeginUpdate()

                Using cmd As New SqlCommand(" SELECT Id, Nachname, kuerzel FROM dbo.Benutzer a,  dbo.UserBearbeiter b where a.Id = b.Benutzer_ID and b.AH_ID = @AH_ID", conn)
                    cmd.Parameters.AddWithValue("@AH_ID", _Arbeitspapier.ID_Orginal)

                    conn.Open()
                    Dim result = cmd.ExecuteReader

                    If result.HasRows Then


                        While result.Read = True
                            TextEditWiederaufnahmeDurch.Properties.Items.Add(result.GetString(2))
                        End While
                    End If

                    conn.Close()

                End Using

                .EndUpdate()
            End With

        End Using


    End Sub

    Private Sub FrmSave_Load(sender As Object, e As EventArgs) Handles Me.Load
        BtnSpeichern.Appearance.BackColor = btnOkColor
        BtnAbbrechen.Appearance.BackColor = btnCancelColor

        SimpleButton1.Appearance.BackColor = btnOkColor
    End Sub

    ''' <summary>
    ''' Final save: marks the document released and sets abspeichern so the opener sees a completed
    ''' save.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        dosave(True)
        abspeichern = True
        Me.Close()
    End Sub

    Private Sub FrmSave_Resize(sender As Object, e As EventArgs) Handles Me.Resize

    End Sub
End Class
