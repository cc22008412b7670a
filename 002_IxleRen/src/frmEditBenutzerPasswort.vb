Imports DevExpress.Skins.XtraForm
Imports DevExpress.LookAndFeel

''' <summary>
''' Form for setting a user's password: the parameterless constructor targets the signed-in user,
''' and the grid constructor targets the user in the clicked row.
''' </summary>
Public Class frmEditBenutzerPasswort
    Private _myGrid As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' Row handle in _myGrid from which the user's fields are read; it stays -1 until the grid
    ''' constructor sets it.
    ''' </summary>
    Private _myClickedHandle As Integer = -1
    ''' <summary>
    ''' Id of the clicked row's user; the save uses it only when _Passwort_resett is True.
    ''' </summary>
    Private _UniqueID As Integer = 0
    Private _orgColor As Color
    Private _orgName As String = ""
    Private _orgAbteilung As String = ""
    Private _orgVorname As String = ""
    Private _orgEMail As String = ""
    Private _orgProfil As String = ""
    Private _orgKuerzel As String = ""
    Private _orgKommentar As String = ""
    ''' <summary>
    ''' True only when the form is built from a grid row, which makes the save update _UniqueID
    ''' instead of the signed-in user's BenutzerID.
    ''' </summary>
    Private _Passwort_resett As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Reads the clicked row's columns before InitializeComponent; a DBNull cell leaves the
    ''' matching field at its empty default.
    ''' </summary>
    Public Sub New(ByVal myClickedHandle As Integer, ByRef GridView1 As DevExpress.XtraGrid.Views.Grid.GridView)
        _Passwort_resett = True
        _myGrid = GridView1
        _myClickedHandle = myClickedHandle
        If Not IsDBNull(_myGrid.GetRowCellValue(_myClickedHandle, "Nachname")) Then _orgName = CType(_myGrid.GetRowCellValue(_myClickedHandle, "Nachname"), String)

        If Not IsDBNull(_myGrid.GetRowCellValue(_myClickedHandle, "Abteilung")) Then _orgAbteilung = CType(_myGrid.GetRowCellValue(_myClickedHandle, "Abteilung"), String)
        If Not IsDBNull(_myGrid.GetRowCellValue(_myClickedHandle, "Vorname")) Then _orgVorname = CType(_myGrid.GetRowCellValue(_myClickedHandle, "Vorname"), String)
        If Not IsDBNull(_myGrid.GetRowCellValue(_myClickedHandle, "Email")) Then _orgEMail = CType(_myGrid.GetRowCellValue(_myClickedHandle, "Email"), String)
        If Not IsDBNull(_myGrid.GetRowCellValue(_myClickedHandle, "name")) Then _orgProfil = CType(_myGrid.GetRowCellValue(_myClickedHandle, "name"), String)
        If Not IsDBNull(_myGrid.GetRowCellValue(_myClickedHandle, "kuerzel")) Then _orgKuerzel = CType(_myGrid.GetRowCellValue(_myClickedHandle, "kuerzel"), String)
        If Not IsDBNull(_myGrid.GetRowCellValue(_myClickedHandle, "Kommentar")) Then _orgKommentar = CType(_myGrid.GetRowCellValue(_myClickedHandle, "Kommentar"), String)

        InitializeComponent()

        ' Appends " - " and the surname to the caption that InitializeComponent sets, so it must
        ' run after that call.
        Me.Text = Me.Text & " - " & _orgName
        ' The Id cell is cast without a DBNull check, so the row must hold an Id value.
        _UniqueID = CType(_myGrid.GetRowCellValue(_myClickedHandle, "Id"), Integer)
    End Sub

    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnSpeichern.Click
        ' The length check runs first, so a 3-character entry is rejected before the two fields
        ' are compared.
        If TextEditPasswort1.Text.Length < 4 Then
            MsgBox("Passwört muss mindestens 4 Zeichen lang sein.", MsgBoxStyle.Critical)
            Return
        End If

        If Not TextEditPasswort1.Text = TextEditPasswort2.Text Then
            MsgBox("Passwörter nicht gleich. Das Passwort konnte nicht geändert werden.", MsgBoxStyle.Critical)
            Return
        End If

        ' Only the hash from CalculateMD5 is written to the table, never the typed text.
        Dim NewPasswort As String = CalculateMD5(TextEditPasswort1.Text)

        Dim myConnection As SqlClient.SqlConnection = New SqlClient.SqlConnection(My.Settings.IXLEREN_ConnectionString)
        Dim mySQLStr As String = "Update [Benutzer] Set Passwort=@Passwort where ID=@ID"

        Try
            myConnection.Open()

            Using myCommand As New SqlClient.SqlCommand(mySQLStr, myConnection)
                myCommand.Parameters.Clear()
                myCommand.Parameters.Add("@Passwort", SqlDbType.NVarChar).Value = NewPasswort
                ' Picks the target row: the grid row's Id on a reset, otherwise the signed-in
                ' user's BenutzerID.
                myCommand.Parameters.Add("@ID", SqlDbType.NVarChar).Value = IIf(_Passwort_resett, _UniqueID, frmStart.angemeldeterBenutzer.BenutzerID)
                myCommand.ExecuteNonQuery()
            End Using

            myConnection.Close()
            MsgBox("Passwort erfolgreich geändert!")

            ' The form closes only after a successful update; on an exception it stays open so the
            ' user can try again.
            Me.Close()

        Catch ex As Exception
            MsgBox("Fehler beim Ändern des Passwortes")
        Finally
            ' Closes the connection when the exception came after Open; the success path has
            ' already closed it.
            If myConnection.State = ConnectionState.Open Then myConnection.Close()
        End Try
    End Sub

    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnAbbrechen.Click
        Me.Close()
    End Sub

    Protected Overrides Function CreateFormBorderPainter() As FormPainter
        Return New MyFormPainter(Me, Me.LookAndFeel)
    End Function

    Private Sub frmEditBenutzerPasswort_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' On every resize, keeps Abbrechen 10 pixels from the panel's right edge and Speichern 20
        ' pixels to the left of Abbrechen.
        BtnAbbrechen.Left = PanelControl1.Width - BtnAbbrechen.Width - 10
        BtnSpeichern.Left = BtnAbbrechen.Left - BtnSpeichern.Width - 20
    End Sub

    Private Sub frmEditBenutzerPasswort_Load(sender As Object, e As EventArgs) Handles Me.Load
        BtnAbbrechen.Appearance.BackColor = btnCancelColor
        BtnSpeichern.Appearance.BackColor = btnOkColor
    End Sub
End Class
