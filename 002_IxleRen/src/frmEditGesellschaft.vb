' A form for creating or editing one row of the Einheit table, together with its linked users in
' UserEinheit. The parameterless constructor starts an empty record with the handle at -1. The
' grid constructor copies one row's cells into the editors and remembers the row handle and Id. On
' Load the Benutzer table is filled and the user ids already linked to the Id are checked in the
' combo box. Saving validates every editor, then inserts or updates Einheit. On the same
' connection it replays a list of UserEinheit statements bound to the row's Id, and afterwards it
' updates the grid row or sets DoRefreshList.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel
Imports System.Data.SqlClient

Public Class frmEditGesellschaft

    ''' <summary>
    ''' Set to True after a new record is inserted and to False in the update path; the form itself
    ''' never reads it.
    ''' </summary>
    Friend DoRefreshList As Boolean = False
    Friend DoRefreshRollList As Boolean = False
    Private _myGrid As GridView
    ''' <summary>
    ''' -1 marks a new record; any value above -1 makes the save take the update path and delete the
    ''' existing user links first.
    ''' </summary>
    Private _myClickedHandle As Integer = -1
    ''' <summary>
    ''' Einheit Id of the record; 0 for a new record until the insert replaces it with the identity
    ''' value the database generated.
    ''' </summary>
    Private _UniqueID As Integer = 0

    Private _orgColor As Color
    ''' <summary>
    ''' User ids already linked to this unit, added as strings by loadPEinheit while it reads
    ''' UserEinheit.
    ''' </summary>
    Private _orgBenutzer As New List(Of String)
    Private treffer As Integer = 0

    'originale Werte
    Private _org_strName As String
    Private _org_strBranche As String
    Private _org_strStrasse As String
    Private _org_strPLZ As String
    Private _org_strOrt As String
    Private _org_strTel As String
    Private _org_strFax As String
    Private _org_strEMail As String

    Private _org_strNotiz As String

    ''' <summary>
    ''' Used for a new record: the handle stays -1 and _UniqueID stays 0, so the editors start empty
    ''' and loadPEinheit looks up einheit_id 0.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        initFontsAndPadding()
    End Sub

    ''' <summary>
    ''' Reads every user id linked to _UniqueID and joins them with commas, so rows 3 and 7 give
    ''' "3,7". That string becomes the combo box's edit value, which checks the matching user items.
    ''' </summary>
    Private Sub loadPEinheit()


        Dim connectionString As String = My.Settings.IXLEREN_ConnectionString
        Dim queryString As String = "Select [user_id] from [UserEinheit] where [einheit_id] = @1"
        Dim rString As String = ""
        Dim dt As DataTable = New DataTable

        Using connection As New SqlConnection(connectionString)
            Using command As New SqlCommand(queryString, connection)

                command.Connection = connection
                command.CommandType = CommandType.Text
                command.CommandText = queryString
                command.Parameters.AddWithValue("@1", _UniqueID)

                Try
                    connection.Open()
                    Dim exReader As SqlDataReader = command.ExecuteReader()
                    Dim treffer As Boolean = exReader.HasRows
                    If treffer Then
                        While exReader.Read()
                            ' The first id goes in without a leading comma; every later one is
                            ' prefixed with ",".
                            If rString.Length = 0 Then
                                rString &= Convert.ToString(exReader.GetInt32(0))
                            Else
                                rString = rString & "," & exReader.GetInt32(0)
                            End If
                            _orgBenutzer.Add(exReader.GetInt32(0).ToString)
                        End While
                    End If
                    connection.Close()
                Catch ex As Exception
                    ' A failure is only reported with a message; any ids read before it still
                    ' reach the combo box below.
                    MsgBox("Fehler beim Auslesen (Code LEBN64).")
                Finally

                    ' Closes the connection when an exception left it open after Open succeeded.
                    If connection.State = ConnectionState.Open Then
                        connection.Close()
                    End If

                End Try

            End Using
        End Using

        ' With no linked users, as for a new record, the combo box keeps its empty value, which
        ' its Validating handler later rejects.
        If rString.Length > 0 Then
            ComboBoxEditBenutzer.SetEditValue(rString)
        End If


    End Sub

    ''' <summary>
    ''' Reads the row's cells into the _org fields before InitializeComponent, and copies them into
    ''' the editors only after it, once the editors exist.
    ''' </summary>
    Public Sub New(ByVal myClickedHandle As Integer, ByRef GridView1 As GridView)
        _myGrid = GridView1
        _myClickedHandle = myClickedHandle
        _org_strName = Convert.ToString(_myGrid.GetRowCellValue(_myClickedHandle, "Name"))
        _org_strStrasse = Convert.ToString(_myGrid.GetRowCellValue(_myClickedHandle, "Adresse"))
        ' The grid holds postal code and city in cells of their own, as the list and the save keep them.
        _org_strOrt = Convert.ToString(_myGrid.GetRowCellValue(_myClickedHandle, "Ort"))
        _org_strPLZ = Convert.ToString(_myGrid.GetRowCellValue(_myClickedHandle, "PLZ"))
        _org_strEMail = Convert.ToString(_myGrid.GetRowCellValue(_myClickedHandle, "Email"))
        _org_strNotiz = Convert.ToString(_myGrid.GetRowCellValue(_myClickedHandle, "Notizen"))
        _org_strBranche = Convert.ToString(_myGrid.GetRowCellValue(_myClickedHandle, "Branche"))

        ' Dieser Aufruf ist für den Designer erforderlich.

        InitializeComponent()

        ' The record name is appended to the designer caption, giving for example "<caption> -
        ' <name>".
        Text &= " - " & _org_strName

        ' The Id cell must hold a number; CInt throws on an empty or DBNull cell.
        _UniqueID = CInt(_myGrid.GetRowCellValue(_myClickedHandle, "Id"))

        TextEditBranche.Text = _org_strBranche
        TextEditPLZ.Text = _org_strPLZ
        TextEditOrt.Text = _org_strOrt
        TextEditEMail.Text = _org_strEMail
        TextEditName.Text = _org_strName
        TextEditStrasse.Text = _org_strStrasse
        MemoEditNotiz.Text = _org_strNotiz
        ' Must run after InitializeComponent, because it sets properties on the designer-created
        ' editors and layout items.
        initFontsAndPadding()

    End Sub
    ''' <summary>
    ''' Supplies MyFormPainter, built from this form and its LookAndFeel, as the painter for the
    ''' form border.
    ''' </summary>
    Protected Overrides Function CreateFormBorderPainter() As DevExpress.Skins.XtraForm.FormPainter
        Return New MyFormPainter(Me, Me.LookAndFeel)
    End Function

    ''' <summary>
    ''' All editors share one Verdana 11 font. Every layout item gets padding 2, 2, 5, 5 (left,
    ''' right, top, bottom), except the note item, which gets 15 on top.
    ''' </summary>
    Private Sub initFontsAndPadding()
        Dim font As New Font(New FontFamily("Verdana"), 11, FontStyle.Regular)

        TextEditBranche.Font = font
        TextEditPLZ.Font = font
        TextEditEMail.Font = font
        TextEditTel.Font = font
        TextEditFax.Font = font
        TextEditOrt.Font = font
        TextEditName.Font = font
        TextEditStrasse.Font = font
        ComboBoxEditBenutzer.Font = font
        MemoEditNotiz.Font = font

        LayoutControlItemBranche.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 5)
        LayoutControlItemName.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 5)
        LayoutControlItemPLZ.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 5)
        LayoutControlItemEMAIL.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 5)
        LayoutControlItemTel.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 5)
        LayoutControlItemFax.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 5)
        LayoutControlItemNoziz.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 15, 5)
        LayoutControlItemBenutzer.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 5)
        LayoutControlItemStrasse.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 5)
        LayoutControlItemOrt.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 5)
    End Sub
    ''' <summary>
    ''' Right-aligns the cancel button 10 pixels inside the panel, with the save button 20 pixels to
    ''' its left. For a panel 500 wide and buttons 100 wide, cancel gets Left 390 and save gets Left
    ''' 270. Both buttons are centred vertically using the cancel button's height.
    ''' </summary>
    Private Sub frmEditGesellschaft_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        btnAbbrechen.Left = PanelControl1.Width - btnAbbrechen.Width - 10
        BtnNew.Left = btnAbbrechen.Left - BtnNew.Width - 20

        BtnNew.Top = (PanelControl1.Height - btnAbbrechen.Height) / 2
        btnAbbrechen.Top = (PanelControl1.Height - btnAbbrechen.Height) / 2
    End Sub

    Private Sub btnAbbrechen_Click(sender As Object, e As EventArgs) Handles btnAbbrechen.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The Benutzer table is filled before loadPEinheit runs, so the combo box has its user items
    ''' when the stored ids are applied to it.
    ''' </summary>
    Private Sub frmEditGesellschaft_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BenutzerTableAdapter1.Fill(IxleRenDataSet1.Benutzer)
        loadPEinheit()
        btnAbbrechen.Appearance.BackColor = btnCancelColor
        BtnNew.Appearance.BackColor = btnOkColor
    End Sub
    Private Sub loadBenutzer()
        BenutzerTableAdapter1.Fill(IxleRenDataSet1.Benutzer)
    End Sub

    Private Function Check_Fields_New() As String
    End Function

    ''' <summary>
    ''' Saves the record and its user links: insert when the handle is below 0, update otherwise.
    ''' </summary>
    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click

        ' ValidateChildren runs every Validating handler below. An empty name, street, place or
        ' user selection, or an empty or non-numeric PLZ, stops the save before the database is
        ' touched.
        If Me.ValidateChildren = False Then
            Exit Sub
        End If

        DoRefreshList = False


        Dim liste As New List(Of String)
        Dim listeBenutzer As New List(Of String)

        Dim rString As String = ""
        ' When editing, the old links are deleted first, so the inserts that follow in the list
        ' replace them instead of adding duplicates.
        If _myClickedHandle > -1 Then
            liste.Add("delete from [UserEinheit] where [einheit_id]=" & _UniqueID.ToString)
        End If

        For Each citem As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ComboBoxEditBenutzer.Properties.Items
            If citem.CheckState = CheckState.Checked Then
                ' The user id is written into the statement text, while the unit id stays as @ID
                ' because a new record has no Id until after its insert.
                liste.Add("insert into [UserEinheit]([user_id],[einheit_id]) VALUES( " & CInt(citem.Value).ToString & ",@ID)")
                listeBenutzer.Add(citem.Value.ToString)
            End If
        Next

        Dim neuID As Integer = 0

        Dim myName As String = TextEditName.Text
        Dim myBranche As String = TextEditBranche.Text
        Dim myStrasse As String = TextEditStrasse.Text
        Dim myPLZ As String = TextEditPLZ.Text
        Dim myOrt As String = TextEditOrt.Text
        Dim myTel As String = TextEditTel.Text
        Dim myFax As String = TextEditFax.Text
        Dim myEmail As String = TextEditEMail.Text
        Dim myNotiz As String = MemoEditNotiz.Text

        Dim uID As Integer = _UniqueID


        Dim _Connection As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
        Dim insertString As String = "
            INSERT INTO [dbo].[Einheit]
           ([Name]
           ,[Branche]
           ,[Adresse]
           ,[PLZ]
           ,[Ort]
           ,[Notizen]
           ,[Mutterkonzern])
     VALUES
        (@1,@2,@3,@4,@5,@6,@7)"
        Dim updateString As String = "
            UPDATE [dbo].[Einheit]
            SET [Name] = @1
            ,[Branche] = @2
            ,[Adresse] = @3
            ,[PLZ] = @4
            ,[Ort] = @5
            ,[Notizen] = @6
            ,[Mutterkonzern] = @7
            WHERE ID=@ID"

        ' Insert path for a new record; Mutterkonzern is written as 0 here and in the update path.
        If _myClickedHandle < 0 Then
            'new
            Try
                _Connection.Open()
                Using command As New SqlCommand(insertString, _Connection)
                    command.Parameters.Clear()
                    command.Parameters.Add("@1", SqlDbType.NVarChar).Value = myName
                    command.Parameters.Add("@2", SqlDbType.NVarChar).Value = myBranche
                    command.Parameters.Add("@3", SqlDbType.NVarChar).Value = myStrasse
                    command.Parameters.Add("@4", SqlDbType.NVarChar).Value = myPLZ
                    command.Parameters.Add("@5", SqlDbType.NVarChar).Value = myOrt
                    command.Parameters.Add("@6", SqlDbType.NVarChar).Value = myNotiz
                    command.Parameters.Add("@7", SqlDbType.Int).Value = 0
                    command.ExecuteNonQuery()

                    ' Runs on the same open connection right after the insert, so it returns the
                    ' identity value this session just generated, which becomes _UniqueID.
                    Dim GetID As String = "Select @@IDENTITY"
                    command.CommandText() = GetID
                    _UniqueID = CInt(command.ExecuteScalar())

                    command.Parameters.Clear()
                    For Each strCommand In liste
                        ' Each link statement gets a fresh @ID parameter carrying the new Id.
                        command.Parameters.Clear()
                        command.Parameters.Add("@ID", SqlDbType.NVarChar).Value = _UniqueID

                        command.CommandText() = strCommand
                        command.ExecuteNonQuery()
                    Next
                End Using
                _Connection.Close()
            Catch ex As Exception
                ' No Exit Sub follows this message, so DoRefreshList is still set to True after a
                ' failed insert.
                MsgBox("Fehler beim Speichern (Code FEEN215).")
            Finally
                If _Connection.State = ConnectionState.Open Then
                    _Connection.Close()
                End If
            End Try

            DoRefreshList = True

        Else
            ' Update path: the WHERE clause uses the Id read from the grid row in the constructor.
            Try
                _Connection.Open()
                Using command As New SqlCommand(updateString, _Connection)
                    command.Parameters.Clear()
                    command.Parameters.Add("@1", SqlDbType.NVarChar).Value = myName
                    command.Parameters.Add("@2", SqlDbType.NVarChar).Value = myBranche
                    command.Parameters.Add("@3", SqlDbType.NVarChar).Value = myStrasse
                    command.Parameters.Add("@4", SqlDbType.NVarChar).Value = myPLZ
                    command.Parameters.Add("@5", SqlDbType.NVarChar).Value = myOrt
                    command.Parameters.Add("@6", SqlDbType.NVarChar).Value = myNotiz
                    command.Parameters.Add("@7", SqlDbType.Int).Value = 0
                    command.Parameters.Add("@ID", SqlDbType.Int).Value = _UniqueID
                    command.ExecuteNonQuery()

                    command.Parameters.Clear()

                    ' The list starts with the delete of the old links, followed by one insert per
                    ' checked user, all run in that order.
                    For Each strCommand In liste
                        command.Parameters.Clear()
                        command.Parameters.Add("@ID", SqlDbType.NVarChar).Value = _UniqueID
                        command.CommandText() = strCommand
                        command.ExecuteNonQuery()
                    Next
                End Using
                _Connection.Close()
            Catch ex As Exception
                MsgBox("Fehler beim Speichern (Code FEBN286).")
                ' On failure the method returns here, so the grid row below keeps its old values.
                Exit Sub
            Finally
                If _Connection.State = ConnectionState.Open Then
                    _Connection.Close()
                End If
            End Try

            ' Writes Name, PLZ and Notizen back into the grid's data row so the list shows them
            ' without a reload; DoRefreshList stays False.
            Dim GridRow As DataRow = _myGrid.GetDataRow(_myClickedHandle)
            GridRow("Name") = myName
            GridRow("PLZ") = myPLZ
            GridRow("Notizen") = myNotiz
            DoRefreshList = False


        End If

    End Sub

    ''' <summary>
    ''' An empty name cancels validation; the editor then raises InvalidValue, whose handler sets
    ''' the caption and text of the error shown.
    ''' </summary>
    Private Sub TextEditName_Validating(sender As Object, e As CancelEventArgs) Handles TextEditName.Validating
        Dim myTE As TextEdit = TryCast(sender, TextEdit)
        If myTE IsNot Nothing Then
            If myTE.Text.Length = 0 Then
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub TextEditStrasse_Validating(sender As Object, e As CancelEventArgs) Handles TextEditStrasse.Validating
        Dim myTE As TextEdit = TryCast(sender, TextEdit)
        If myTE IsNot Nothing Then
            If myTE.Text.Length = 0 Then
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the error with the caption "Eingabefehler" and a request to enter a street.
    ''' </summary>
    Private Sub TextEditStrasse_InvalidValue(sender As Object, e As InvalidValueExceptionEventArgs) Handles TextEditStrasse.InvalidValue
        e.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.DisplayError
        e.WindowCaption = "Eingabefehler"
        e.ErrorText = "Bitte geben Sie eine Strasse ein."
    End Sub

    Private Sub TextEditName_InvalidValue(sender As Object, e As InvalidValueExceptionEventArgs) Handles TextEditName.InvalidValue
        e.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.DisplayError
        e.WindowCaption = "Eingabefehler"
        e.ErrorText = "Bitte geben Sie einen Namen ein."
    End Sub

    ''' <summary>
    ''' The checked combo box shows empty text when no user is checked, so at least one user is
    ''' required.
    ''' </summary>
    Private Sub ComboBoxEditBenutzer_Validating(sender As Object, e As CancelEventArgs) Handles ComboBoxEditBenutzer.Validating
        Dim myTE As CheckedComboBoxEdit = TryCast(sender, CheckedComboBoxEdit)
        If myTE IsNot Nothing Then
            If myTE.Text.Length = 0 Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub ComboBoxEditBenutzer_InvalidValue(sender As Object, e As InvalidValueExceptionEventArgs) Handles ComboBoxEditBenutzer.InvalidValue
        e.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.DisplayError
        e.WindowCaption = "Eingabefehler"
        e.ErrorText = "Bitte geben Sie mindestens einen Benutzer an."
    End Sub

    ''' <summary>
    ''' The PLZ must be non-empty and numeric: "8001" passes, "80A1" fails.
    ''' </summary>
    Private Sub TextEditPLZ_Validating(sender As Object, e As CancelEventArgs) Handles TextEditPLZ.Validating
        Dim myTE As TextEdit = TryCast(sender, TextEdit)
        If myTE IsNot Nothing Then
            If myTE.Text.Length = 0 Or Not IsNumeric(myTE.Text) Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub TextEditPLZ_InvalidValue(sender As Object, e As InvalidValueExceptionEventArgs) Handles TextEditPLZ.InvalidValue
        e.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.DisplayError
        e.WindowCaption = "Eingabefehler"
        e.ErrorText = "Bitte geben Sie eine gültige Postleitzahl ein."
    End Sub

    ''' <summary>
    ''' An empty place name cancels validation the same way as the other text fields.
    ''' </summary>
    Private Sub TextEditOrt_Validating(sender As Object, e As CancelEventArgs) Handles TextEditOrt.Validating
        Dim myTE As TextEdit = TryCast(sender, TextEdit)
        If myTE IsNot Nothing Then
            If myTE.Text.Length = 0 Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub TextEditOrt_InvalidValue(sender As Object, e As InvalidValueExceptionEventArgs) Handles TextEditOrt.InvalidValue
        e.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.DisplayError
        e.WindowCaption = "Eingabefehler"
        e.ErrorText = "Bitte geben Sie ein gültigen Ort ein."
    End Sub


End Class
