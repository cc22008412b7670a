Imports System.Data.SqlClient
Imports DevExpress.Skins.XtraForm

''' <summary>
''' Anmeldung: Benutzer, Einheit und Passwort. Bei Erfolg sind frmStart.angemeldeterBenutzer und
''' frmStart.angemeldeteEinheit gesetzt; Abbrechen setzt abgebrochen.
''' </summary>
Public Class frmLogin
    ''' <summary>
    ''' Starts True, so closing the window in any way other than a successful login counts as
    ''' cancelled; only BtnAnmelden_Click sets it False.
    ''' </summary>
    Public abgebrochen As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmLogin_Load(sender As Object, e As EventArgs) Handles Me.Load
        BtnAbbrechen.Appearance.BackColor = btnCancelColor
        BtnAnmelden.Appearance.BackColor = btnOkColor
        Dim dt As New DataTable
        Using da As New SqlDataAdapter("select ID, Nachname + ', ' + Vorname as Name from Benutzer order by Nachname, Vorname", My.Settings.IXLEREN_ConnectionString)
            da.Fill(dt)
        End Using
        LookUpEditBenutzer.Properties.DataSource = dt
        LookUpEditBenutzer.Properties.DisplayMember = "Name"
        LookUpEditBenutzer.Properties.ValueMember = "ID"
        ' Preselecting the first user raises EditValueChanged, which fills the unit list for that
        ' user; with no users both lists stay empty.
        If dt.Rows.Count > 0 Then LookUpEditBenutzer.EditValue = dt.Rows(0)("ID")
    End Sub

    ''' <summary>
    ''' Die Einheiten, denen der gewählte Benutzer zugeordnet ist.
    ''' </summary>
    Private Sub LookUpEditBenutzer_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEditBenutzer.EditValueChanged
        Dim dt As New DataTable
        ' Without a user, the query is skipped and the unit list is bound to an empty table.
        If LookUpEditBenutzer.EditValue IsNot Nothing AndAlso Not IsDBNull(LookUpEditBenutzer.EditValue) Then
            Using da As New SqlDataAdapter("select Einheit.ID, Einheit.Name from Einheit inner join UserEinheit on UserEinheit.einheit_id = Einheit.ID where UserEinheit.user_id = @1 order by Einheit.Name", My.Settings.IXLEREN_ConnectionString)
                da.SelectCommand.Parameters.Add("@1", SqlDbType.Int).Value = CInt(LookUpEditBenutzer.EditValue)
                da.Fill(dt)
            End Using
        End If
        LookUpEditEinheit.Properties.DataSource = dt
        LookUpEditEinheit.Properties.DisplayMember = "Name"
        LookUpEditEinheit.Properties.ValueMember = "ID"
        ' The first unit is preselected; a user with no units leaves EditValue Nothing, which the
        ' login button then rejects.
        LookUpEditEinheit.EditValue = If(dt.Rows.Count > 0, dt.Rows(0)("ID"), Nothing)
    End Sub

    Private Sub BtnAnmelden_Click(sender As Object, e As EventArgs) Handles BtnAnmelden.Click
        ' Only the selections are checked here; ladeBenutzer checks the password.
        If LookUpEditBenutzer.EditValue Is Nothing OrElse LookUpEditEinheit.EditValue Is Nothing Then
            MsgBox("Bitte Benutzer und Einheit wählen.", MsgBoxStyle.Exclamation)
            Return
        End If
        Dim BenutzerID As Integer = CInt(LookUpEditBenutzer.EditValue)

        ' Runs before bereitsAngemeldet, so that check sees the login table after the cleanup.
        Benutzer.loescheInaktiveBenutzer()
        If Benutzer.bereitsAngemeldet(BenutzerID) Then
            ' Answering No keeps the other login and leaves this form open for another choice.
            If MsgBox("Der Benutzer ist bereits angemeldet. Die andere Anmeldung beenden?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) <> MsgBoxResult.Yes Then Return
            Benutzer.checkBenutzer_Login_delete(BenutzerID)
        End If

        Dim meinBenutzer As New Benutzer
        Dim strMessage As String = meinBenutzer.ladeBenutzer(BenutzerID, TextEditPasswort.Text)
        ' ladeBenutzer returns an empty string on success, otherwise the text to show; the
        ' password is cleared for a new attempt.
        If strMessage <> "" Then
            MsgBox(strMessage, MsgBoxStyle.Critical)
            TextEditPasswort.Text = ""
            Return
        End If

        ' The shared frmStart fields are set only after a successful load, so a failed attempt
        ' leaves them as they were.
        frmStart.angemeldeterBenutzer = meinBenutzer
        frmStart.angemeldeteEinheit = New Einheit(CInt(LookUpEditEinheit.EditValue))
        abgebrochen = False
        Me.Close()
    End Sub

    Private Sub BtnAbbrechen_Click(sender As Object, e As EventArgs) Handles BtnAbbrechen.Click
        abgebrochen = True
        Me.Close()
    End Sub

    Protected Overrides Function CreateFormBorderPainter() As FormPainter
        Return New MyFormPainter(Me, Me.LookAndFeel)
    End Function
End Class
