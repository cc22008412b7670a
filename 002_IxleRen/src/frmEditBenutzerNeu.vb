Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid


''' <summary>
''' Form for creating a new user or editing an existing one. The edit constructor copies one grid
''' row into the fields and editors. Load reads the user's current role and unit assignments.
''' BtnNew_Click writes the user and rebuilds both assignment tables.
''' </summary>
Public Class frmEditBenutzerNeu

#Region "Declarations"
    ''' <summary>
    ''' Friend, so code in the same assembly can read it after the form closes. BtnNew_Click clears
    ''' it at the start of a save, sets it True at the end of the insert branch and False at the end
    ''' of the edit branch.
    ''' </summary>
    Friend DoRefreshList As Boolean = False
    ''' <summary>
    ''' True when the sorted IDs checked at save time differ from the sorted IDs read at load time
    ''' in _orgProfile.
    ''' </summary>
    Friend DoRefreshRollList As Boolean = False
    ''' <summary>
    ''' Grid the edited row comes from. It stays Nothing when the parameterless constructor is used,
    ''' and the edit branch writes saved values back into its data row.
    ''' </summary>
    Dim _myGrid As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' -1 marks a new user; BtnNew_Click takes the insert branch for any negative value and the
    ''' update branch otherwise.
    ''' </summary>
    Dim _myClickedHandle As Integer = -1
    Dim _UniqueID As Integer = 0
    Dim _orgColor As System.Drawing.Color
    ''' <summary>
    ''' The _org* fields hold the values shown when the form opened, and BtnNew_Click compares the
    ''' editors against them to detect an unchanged form. _orgName has no initializer, but VB string
    ''' comparison treats Nothing as equal to "", so an empty name box still matches.
    ''' </summary>
    Dim _orgName As String
    Dim _orgAbteilung As String = ""
    Dim _orgVorname As String = ""
    Dim _orgEMail As String = ""
    Dim _orgProfil As String = ""
    Dim _orgKuerzel As String = ""
    Dim _orgKommentar As String = ""
    ''' <summary>
    ''' Role IDs from loadProfil followed by unit IDs from loadPEinheit, as strings in read order.
    ''' BtnNew_Click sorts it and compares it with newRoles, so loaded "3","1" matches checked items
    ''' 1 and 3.
    ''' </summary>
    Dim _orgProfile As List(Of String) = New List(Of String)
#End Region

#Region "Form Creation"

    ' This function overrides CreateFormBorderPainter
    Protected Overrides Function CreateFormBorderPainter() As DevExpress.Skins.XtraForm.FormPainter
        ' Border drawing is handed to MyFormPainter with this form and its look-and-feel.
        Return New MyFormPainter(Me, MyBase.LookAndFeel)
    End Function

    ''' <summary>
    ''' Reads every profil_id assigned to _UniqueID and joins them with commas, so IDs 2 and 5
    ''' become "2,5". That string is passed to SetEditValue on the role editor, and each ID is also
    ''' recorded in _orgProfile.
    ''' </summary>
    Private Sub loadProfil()

        Dim connectionString As String = My.Settings.IXLEREN_ConnectionString
        Dim selectSQL As String = "Select [profil_id] from [UserProfilMembers] where [user_id] = @1"
        Dim profilID As String = ""

        Dim data2 As DataTable = New DataTable()

        Using sqlCnn As SqlClient.SqlConnection = New SqlClient.SqlConnection(connectionString)
            Using sqlCmd As SqlClient.SqlCommand = New SqlClient.SqlCommand(selectSQL, sqlCnn)
                sqlCmd.Connection = sqlCnn
                sqlCmd.CommandType = CommandType.Text
                sqlCmd.CommandText = selectSQL

                sqlCmd.Parameters.AddWithValue("@1", _UniqueID)
                Try
                    sqlCnn.Open()

                    Dim rdr As SqlClient.SqlDataReader = sqlCmd.ExecuteReader()

                    If rdr.HasRows = True Then
                        While rdr.Read()

                            ' The first ID is stored without a leading comma so the joined list
                            ' never starts with a separator.
                            If profilID.Length = 0 Then
                                profilID = Convert.ToString(rdr.GetInt32(0))
                            Else
                                profilID = profilID & "," & rdr.GetInt32(0)
                            End If
                            ' Recorded for change detection in BtnNew_Click, independent of the
                            ' joined string.
                            _orgProfile.Add(rdr.GetInt32(0).ToString())
                        End While
                    End If

                    sqlCnn.Close()
                Catch ex As Exception
                    ' On a failure the message is shown and loading continues; IDs read before the
                    ' error are still applied below.
                    MsgBox("Fehler beim Auslesen (Code FEBN64).")
                Finally
                    ' Check whether the connection is open. If so, close it.
                    If (sqlCnn.State = ConnectionState.Open) Then
                        sqlCnn.Close()
                    End If
                End Try

            End Using
        End Using

        ' With no rows the editor keeps the text the edit constructor put in it.
        If (profilID.Length > 0) Then
            Me.ComboBoxEditRolle.SetEditValue(profilID)
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as loadProfil for einheit_id in UserEinheit. The IDs go to the unit editor and
    ''' are appended to the same _orgProfile list that BtnNew_Click compares against newRoles.
    ''' </summary>
    Private Sub loadPEinheit()

        Dim connectionString As String = My.Settings.IXLEREN_ConnectionString
        Dim selectSQL As String = "Select [einheit_id] from [UserEinheit] where [user_id] = @1"
        Dim einheitID As String = ""

        Dim data2 As DataTable = New DataTable()

        Using sqlCnn As SqlClient.SqlConnection = New SqlClient.SqlConnection(connectionString)
            Using sqlCmd As SqlClient.SqlCommand = New SqlClient.SqlCommand(selectSQL, sqlCnn)
                sqlCmd.Connection = sqlCnn
                sqlCmd.CommandType = CommandType.Text
                sqlCmd.CommandText = selectSQL

                sqlCmd.Parameters.AddWithValue("@1", _UniqueID)
                Try
                    sqlCnn.Open()

                    Dim rdr As SqlClient.SqlDataReader = sqlCmd.ExecuteReader()

                    If rdr.HasRows = True Then
                        While rdr.Read()

                            If einheitID.Length = 0 Then
                                einheitID = Convert.ToString(rdr.GetInt32(0))
                            Else
                                einheitID = einheitID & "," & rdr.GetInt32(0)
                            End If
                            _orgProfile.Add(rdr.GetInt32(0).ToString())
                        End While
                    End If

                    sqlCnn.Close()
                Catch ex As Exception
                    MsgBox("Fehler beim Auslesen (Code LEBN64).")
                Finally
                    ' Check whether the connection is open. If so, close it.
                    If (sqlCnn.State = ConnectionState.Open) Then
                        sqlCnn.Close()
                    End If
                End Try

            End Using
        End Using

        ' With no rows the unit editor stays empty, as the edit constructor set it.
        If (einheitID.Length > 0) Then
            Me.ComboBoxEditEinheit.SetEditValue(einheitID)
        End If

    End Sub


    ''' <summary>
    ''' Must run after InitializeComponent because it touches designer controls. One Font instance
    ''' is shared by all editors. The first password item and the note item get 15 instead of 5 top
    ''' padding to set them apart visually.
    ''' </summary>
    Private Sub initFontsAndPadding()

        'Fonts für die Elemente
        Dim selectedFont As New System.Drawing.Font(New System.Drawing.FontFamily("Verdana"), 11, FontStyle.Regular)

        Me.TextEditName.Font = selectedFont
        Me.TextEditAbteilung.Font = selectedFont
        Me.TextEditEMail.Font = selectedFont
        Me.TextEditPasswort1.Font = selectedFont
        Me.TextEditPasswort2.Font = selectedFont
        Me.TextEditVorname.Font = selectedFont
        Me.TextEditKuerzel.Font = selectedFont
        Me.ComboBoxEditRolle.Font = selectedFont
        Me.ComboBoxEditEinheit.Font = selectedFont
        Me.MemoEditBemerkungen.Font = selectedFont

        Me.LayoutControlItemName.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 5)
        Me.LayoutControlItemVorname.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 5)
        Me.LayoutControlItemAbteilung.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 5)
        Me.LayoutControlItemEMAIL.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 5)
        Me.LayoutControlItemPasswort1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 15, 5)
        Me.LayoutControlItemPasswort2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 5)
        Me.LayoutControlItemNote.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 15, 5)
        Me.LayoutControlItemProfil.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 5)
        Me.LayoutControlItemKuerzel.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 5)
    End Sub

    ''' <summary>
    ''' Constructor for a new user: _myClickedHandle stays -1 and _UniqueID 0. The password boxes
    ''' start empty, so the length check in BtnNew_Click forces a password.
    ''' </summary>
    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        initFontsAndPadding()

    End Sub

    ''' <summary>
    ''' Constructor for editing the row at myClickedHandle. Cell values are read into fields before
    ''' InitializeComponent, and the editors are filled only after it has created them. A DBNull
    ''' cell leaves the field at its default.
    ''' </summary>
    Public Sub New(ByVal myClickedHandle As Integer, ByRef GridView1 As DevExpress.XtraGrid.Views.Grid.GridView)

        _myGrid = GridView1
        _myClickedHandle = myClickedHandle

        If (Not IsDBNull(_myGrid.GetRowCellValue(_myClickedHandle, "Nachname"))) Then
            _orgName = _myGrid.GetRowCellValue(_myClickedHandle, "Nachname")
        End If
        If (Not IsDBNull(_myGrid.GetRowCellValue(_myClickedHandle, "Abteilung"))) Then
            _orgAbteilung = _myGrid.GetRowCellValue(_myClickedHandle, "Abteilung")
        End If
        If (Not IsDBNull(_myGrid.GetRowCellValue(_myClickedHandle, "Vorname"))) Then
            _orgVorname = _myGrid.GetRowCellValue(_myClickedHandle, "Vorname")
        End If
        If (Not IsDBNull(_myGrid.GetRowCellValue(_myClickedHandle, "Email"))) Then
            _orgEMail = _myGrid.GetRowCellValue(_myClickedHandle, "Email")
        End If
        If (Not IsDBNull(_myGrid.GetRowCellValue(_myClickedHandle, "name"))) Then
            _orgProfil = _myGrid.GetRowCellValue(_myClickedHandle, "name")
        End If
        If (Not IsDBNull(_myGrid.GetRowCellValue(_myClickedHandle, "kuerzel"))) Then
            _orgKuerzel = _myGrid.GetRowCellValue(_myClickedHandle, "kuerzel")
        End If
        If (Not IsDBNull(_myGrid.GetRowCellValue(_myClickedHandle, "Kommentar"))) Then
            _orgKommentar = _myGrid.GetRowCellValue(_myClickedHandle, "Kommentar")
        End If

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Appends the surname to the designer caption, e.g. "Benutzer - Meier".
        Me.Text = Me.Text & " - " & _orgName


        ' Read without a DBNull check and converted implicitly to Integer; this Id drives both
        ' load queries and the update.
        _UniqueID = _myGrid.GetRowCellValue(_myClickedHandle, "Id")

        Me.TextEditName.Text = _orgName
        Me.TextEditAbteilung.Text = _orgAbteilung
        Me.TextEditEMail.Text = _orgEMail
        Me.TextEditVorname.Text = _orgVorname
        Me.ComboBoxEditRolle.Text = _orgProfil
        ' Units are filled on Load by loadPEinheit, not from the grid row.
        Me.ComboBoxEditEinheit.Text = ""
        Me.TextEditKuerzel.Text = _orgKuerzel
        Me.MemoEditBemerkungen.Text = _orgKommentar
        ' Both boxes get the literal "Startpasswort". BtnNew_Click treats exactly this text as
        ' "password unchanged" and then leaves Passwort and PassGeandertAm untouched.
        Me.TextEditPasswort1.Text = "Startpasswort"
        Me.TextEditPasswort2.Text = "Startpasswort"

        initFontsAndPadding()

    End Sub


    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click

        ' ValidateChildren runs the Validating handlers below; an empty name, first name or Kürzel
        ' cancels, and the save stops here.
        If (Not Me.ValidateChildren) Then
            Exit Sub
        End If

        DoRefreshList = False

        Dim sqlCommands As New List(Of String)()
        Dim newRoles As New List(Of String)()
        Dim rollenList As String = ""

        ' The placeholder is 13 characters long, so it passes this check.
        If (TextEditPasswort1.Text.Length < 4) Then
            MsgBox("Passwört muss mindestens 4 Zeichen lang sein.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If (TextEditPasswort1.Text <> TextEditPasswort2.Text) Then
            MsgBox("Passwörter nicht gleich. Datensatz kann nicht gespeichert werden.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        'delete all roles
        sqlCommands.Add("delete from [UserProfilMembers] where [user_id]=" & _UniqueID.ToString)

        ' Each checked role becomes one insert. The delete above embeds _UniqueID as a literal,
        ' while the inserts use @ID, which is bound to _UniqueID only when each statement
        ' executes.
        For Each i As DevExpress.XtraEditors.Controls.CheckedListBoxItem In Me.ComboBoxEditRolle.Properties.Items
            If i.CheckState = CheckState.Checked Then
                sqlCommands.Add("insert into [UserProfilMembers]([profil_id],[user_id]) VALUES( " + CInt(i.Value).ToString + ",@ID)")
                ' Role and unit IDs both go into newRoles, mirroring how _orgProfile is filled.
                newRoles.Add(i.Value.ToString())
            End If
        Next

        'delete all einheit
        sqlCommands.Add("delete from [UserEinheit] where [user_id]=" & _UniqueID.ToString)

        For Each i As DevExpress.XtraEditors.Controls.CheckedListBoxItem In Me.ComboBoxEditEinheit.Properties.Items
            If i.CheckState = CheckState.Checked Then
                sqlCommands.Add("insert into [UserEinheit]([einheit_id],[user_id]) VALUES( " + CInt(i.Value).ToString + ",@ID)")
                newRoles.Add(i.Value.ToString())
            End If
        Next


        ' Sorting both lists lets SequenceEqual compare the selections regardless of check order;
        ' e.g. loaded "5","2" and checked "2","5" both sort to "2","5" and compare equal.
        newRoles.Sort()
        _orgProfile.Sort()

        Dim sqlCmdText As String = String.Empty

        Using sqlCnn As New SqlClient.SqlConnection

        End Using

        Dim uniqueID As Integer = 0
        Dim strUnter As String = Me.TextEditAbteilung.Text
        Dim strVorname As String = Me.TextEditVorname.Text
        Dim strNachname As String = Me.TextEditName.Text
        ' The hash is computed even for the placeholder, but it is only written on insert or when
        ' the password text changed.
        Dim strPW As String = modMD5.CalculateMD5(Me.TextEditPasswort1.Text)
        Dim strMail As String = Me.TextEditEMail.Text
        Dim strKürzel As String = Me.TextEditKuerzel.Text
        Dim strKommentar As String = Me.MemoEditBemerkungen.Text
        Dim uniqueI As Integer = _UniqueID

        DoRefreshRollList = Not _orgProfile.SequenceEqual(newRoles)

        ' If every text still matches its original, the placeholder is untouched and the ID lists
        ' are equal, the form closes without any database write.
        If strKommentar = _orgKommentar And Me.TextEditPasswort1.Text = "Startpasswort" And strNachname = _orgName And
            strUnter = _orgAbteilung And strVorname = _orgVorname And strMail = _orgEMail And _orgKuerzel = strKürzel And Not DoRefreshRollList Then
            Me.Close()
            Exit Sub
        End If

        ' Not wrapped in Using; the Finally blocks below close it on every path.
        Dim sqlCnnW As SqlClient.SqlConnection = New SqlClient.SqlConnection(My.Settings.IXLEREN_ConnectionString)
        Dim sqlInsertCommand As String = "Insert into [Benutzer]([Vorname],[Nachname],[Passwort],[kuerzel],[Email],[Kommentar],[alleMandanten],[Abteilung])VALUES(@1,@2,@3,@4,@5,@6,@7,@8)"
        Dim sqlEditCommand As String = "Update [Benutzer] Set Vorname = @1, Nachname=@2, Passwort=@3,kuerzel =@4,Email =@5,Kommentar=@6,alleMandanten=@7, [PassGeandertAm]=@8,[Abteilung]=@9 where ID=@ID"

        ' Replace only works while these fragments match the literal above character for
        ' character. With the placeholder the update becomes "Update [Benutzer] Set Vorname = @1,
        ' Nachname=@2,kuerzel =@4,...", so @3 and @8 must not be added.
        If (Me.TextEditPasswort1.Text = "Startpasswort") Then
            sqlEditCommand = sqlEditCommand.Replace(", Passwort=@3", "")
            sqlEditCommand = sqlEditCommand.Replace(", [PassGeandertAm]=@8", "")
        End If

        ' Insert branch for a form opened by the parameterless constructor.
        If _myClickedHandle < 0 Then ' Insert data

            Try
                sqlCnnW.Open()

                Using SQLCmd As SqlClient.SqlCommand = New SqlClient.SqlCommand(sqlInsertCommand, sqlCnnW)
                    SQLCmd.Parameters.Clear()
                    SQLCmd.Parameters.Add("@1", SqlDbType.NVarChar).Value = strVorname
                    SQLCmd.Parameters.Add("@2", SqlDbType.NVarChar).Value = strNachname
                    SQLCmd.Parameters.Add("@3", SqlDbType.NVarChar).Value = strPW
                    SQLCmd.Parameters.Add("@4", SqlDbType.NVarChar).Value = strKürzel
                    SQLCmd.Parameters.Add("@5", SqlDbType.NVarChar).Value = strMail
                    SQLCmd.Parameters.Add("@6", SqlDbType.NVarChar).Value = strKommentar
                    ' Parameters bind by name, so adding @8 before @7 is harmless; in the insert
                    ' text @8 is Abteilung and @7 is alleMandanten.
                    SQLCmd.Parameters.Add("@8", SqlDbType.NVarChar).Value = strUnter
                    SQLCmd.Parameters.Add("@7", SqlDbType.Int).Value = 0
                    SQLCmd.ExecuteNonQuery()

                    'get the uniqe ID from table fields
                    SQLCmd.CommandText = "Select @@IDENTITY"
                    ' @@IDENTITY is read on the same open connection right after the insert, and
                    ' its value is converted implicitly to Integer.
                    _UniqueID = SQLCmd.ExecuteScalar

                    SQLCmd.Parameters.Clear()

                    ' Runs the deletes and inserts one after another on the same command.
                    ' Parameters are cleared and @ID rebound before each statement, and no
                    ' transaction groups them.
                    For Each cmd As String In sqlCommands
                        SQLCmd.Parameters.Clear()
                        SQLCmd.Parameters.Add("@ID", SqlDbType.NVarChar).Value = _UniqueID
                        SQLCmd.CommandText = cmd
                        SQLCmd.ExecuteNonQuery()
                    Next

                End Using
                sqlCnnW.Close()
            Catch ex As Exception
                MsgBox("Fehler beim Speichern (Code FEBN244).")
                ' If the error happened before the identity was read, the form stays open.
                ' Otherwise execution continues, marks the list for refresh and closes.
                If _UniqueID = 0 Then Exit Sub
            Finally
                ' Check whether the connection is open. If so, close it.
                If (sqlCnnW.State = ConnectionState.Open) Then
                    sqlCnnW.Close()
                End If
            End Try

            DoRefreshList = True

        Else        ' EDIT Data

            ' Update branch for an existing user, identified by _UniqueID.
            Try
                sqlCnnW.Open()

                Using SQLCmd As SqlClient.SqlCommand = New SqlClient.SqlCommand(sqlEditCommand, sqlCnnW)
                    SQLCmd.Parameters.Clear()
                    SQLCmd.Parameters.Add("@ID", SqlDbType.Int).Value = _UniqueID
                    SQLCmd.Parameters.Add("@1", SqlDbType.NVarChar).Value = strVorname
                    SQLCmd.Parameters.Add("@2", SqlDbType.NVarChar).Value = strNachname
                    ' Added only when the command still contains Passwort=@3 and
                    ' [PassGeandertAm]=@8, matching the Replace calls above.
                    If (Me.TextEditPasswort1.Text <> "Startpasswort") Then
                        SQLCmd.Parameters.Add("@3", SqlDbType.NVarChar).Value = strPW
                        SQLCmd.Parameters.Add("@8", SqlDbType.DateTime).Value = Now
                    End If

                    SQLCmd.Parameters.Add("@4", SqlDbType.NVarChar).Value = strKürzel
                    SQLCmd.Parameters.Add("@5", SqlDbType.NVarChar).Value = strMail
                    SQLCmd.Parameters.Add("@6", SqlDbType.NVarChar).Value = strKommentar
                    SQLCmd.Parameters.Add("@7", SqlDbType.Int).Value = 0
                    SQLCmd.Parameters.Add("@9", SqlDbType.NVarChar).Value = strUnter
                    SQLCmd.ExecuteNonQuery()
                    SQLCmd.Parameters.Clear()

                    For Each cmd As String In sqlCommands
                        SQLCmd.Parameters.Clear()
                        SQLCmd.Parameters.Add("@ID", SqlDbType.NVarChar).Value = _UniqueID
                        SQLCmd.CommandText = cmd
                        SQLCmd.ExecuteNonQuery()
                    Next

                End Using
                sqlCnnW.Close()
            Catch ex As Exception
                MsgBox("Fehler beim Speichern (Code FEBN286).")
                ' On failure the form stays open and the grid row is not touched.
                Exit Sub
            Finally
                ' Check whether the connection is open. If so, close it.
                If (sqlCnnW.State = ConnectionState.Open) Then
                    sqlCnnW.Close()
                End If
            End Try

            ' Copies the saved values into the grid's DataRow so the list shows them without a
            ' reload, which is why DoRefreshList stays False. Role and unit changes are not
            ' written to the row.
            Dim aktRow As DataRow = _myGrid.GetDataRow(_myClickedHandle)
            aktRow("Vorname") = strVorname
            aktRow("Nachname") = strNachname
            aktRow("kuerzel") = strKürzel
            aktRow("Email") = strMail
            aktRow("Abteilung") = strUnter
            If (Me.TextEditPasswort1.Text <> "Startpasswort") Then aktRow("PassGeandertAm") = Now
            aktRow("Kommentar") = strKommentar

            DoRefreshList = False

        End If
        Me.Close()

    End Sub

    ''' <summary>
    ''' Fills the unit and profile lookup tables, then loads the current assignments, and finally
    ''' positions the buttons for the initial size.
    ''' </summary>
    Private Sub frmEditBenutzerNeu_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.EinheitTableAdapter.Fill(Me.IXLERENDataSet5.Einheit)

        Me.UserProfileTableAdapter.Fill(Me.IXLERENDataSet.UserProfile)

        loadProfil()
        loadPEinheit()


        Me.btnAbbrechen.Appearance.BackColor = btnCancelColor
        Me.BtnNew.Appearance.BackColor = btnOkColor

        refreshForm()
    End Sub

    Private Sub btnAbbrechen_Click(sender As Object, e As EventArgs) Handles btnAbbrechen.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Right-aligns Cancel 10 px from the panel edge and places OK 20 px to its left, both centred
    ''' vertically. With a 600 px panel, 100 px buttons of height 30 and a 50 px panel height:
    ''' Cancel.Left = 490, OK.Left = 370, Top = (50 - 30) / 2 = 10.
    ''' </summary>
    Private Sub refreshForm()
        Me.btnAbbrechen.Left = Me.PanelControl1.Width - Me.btnAbbrechen.Width - 10
        Me.BtnNew.Left = Me.btnAbbrechen.Left - Me.BtnNew.Width - 20
        Me.BtnNew.Top = (Me.PanelControl1.Height - Me.btnAbbrechen.Height) / 2
        Me.btnAbbrechen.Top = (Me.PanelControl1.Height - Me.btnAbbrechen.Height) / 2
    End Sub

    ''' <summary>
    ''' Recomputes the button positions whenever the form size changes.
    ''' </summary>
    Private Sub frmEditBenutzerNeu_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        refreshForm()
    End Sub

#End Region

    ''' <summary>
    ''' Only an empty text cancels, so whitespace passes. A cancel makes ValidateChildren in
    ''' BtnNew_Click return False, and the editor then raises InvalidValue.
    ''' </summary>
    Private Sub TextEditName_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles TextEditName.Validating
        Dim textEdit = TryCast(sender, DevExpress.XtraEditors.TextEdit)
        If textEdit IsNot Nothing Then
            If textEdit.Text.Length = 0 Then e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' DisplayError shows ErrorText in a message box captioned WindowCaption.
    ''' </summary>
    Private Sub TextEditName_InvalidValue(sender As Object, e As InvalidValueExceptionEventArgs) Handles TextEditName.InvalidValue
        e.ExceptionMode = ExceptionMode.DisplayError
        e.WindowCaption = "Eingabefehler"
        e.ErrorText = "Bitte geben Sie einen gültigen Namen ein."
    End Sub


    ''' <summary>
    ''' Same empty-text rule as the name field, for Kürzel.
    ''' </summary>
    Private Sub TextEditKuerzel_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles TextEditKuerzel.Validating
        Dim textEdit = TryCast(sender, DevExpress.XtraEditors.TextEdit)
        If textEdit IsNot Nothing Then
            If textEdit.Text.Length = 0 Then e.Cancel = True
        End If
    End Sub

    Private Sub TextEditKuerzel_InvalidValue(sender As Object, e As InvalidValueExceptionEventArgs) Handles TextEditKuerzel.InvalidValue
        e.ExceptionMode = ExceptionMode.DisplayError
        e.WindowCaption = "Eingabefehler"
        e.ErrorText = "Bitte geben Sie ein Kürzel ein."
    End Sub

    ''' <summary>
    ''' Same empty-text rule, for the first name.
    ''' </summary>
    Private Sub TextEditVorname_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles TextEditVorname.Validating
        Dim textEdit = TryCast(sender, DevExpress.XtraEditors.TextEdit)
        If textEdit IsNot Nothing Then
            If textEdit.Text.Length = 0 Then e.Cancel = True
        End If
    End Sub

    Private Sub TextEditVorname_InvalidValue(sender As Object, e As InvalidValueExceptionEventArgs) Handles TextEditVorname.InvalidValue
        e.ExceptionMode = ExceptionMode.DisplayError
        e.WindowCaption = "Eingabefehler"
        e.ErrorText = "Bitte geben Sie einen gültigen Vorname ein."
    End Sub


    ''' <summary>
    ''' Empty handler: the e-mail box accepts any text, including an empty one.
    ''' </summary>
    Private Sub TextEditEMail_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles TextEditEMail.Validating
    End Sub

End Class
