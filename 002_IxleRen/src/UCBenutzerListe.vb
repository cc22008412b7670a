' Shows the user table in a read-only DevExpress grid and lets the operator create, edit, delete
' and reset passwords for users through buttons, a bar menu and row context menus. The field
' _klickedHandle carries the row handle chosen by a row click or right-click to the edit, delete
' and password actions, and -1 means no data row is chosen. The edit dialogs report through their
' DoRefreshList and DoRefreshRollList flags whether this grid, the role list on the parent form,
' or both must reload. Deleting removes the user row and then clears the user's rows from
' dependent tables.
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient

Public Class UCBenutzerListe
    Dim _Id As Integer
    Dim _Name As String
    Dim _intColor As Integer
    ''' <summary>
    ''' Row handle of the last chosen data row; it is reset to -1 after every reload, because
    ''' handles from the old data source no longer point at the same rows.
    ''' </summary>
    Private _klickedHandle As Integer = -1
    Public Sub New()

        ' DIES IST ERFORDERLICH FÜR DEN DESIGNER.
        InitializeComponent()

        GridView1.OptionsBehavior.Editable = False
        GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        'Markierung des akt. Eintrages aufheben
        GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        GridView1.RowHeight = 45
        GridView1.GroupRowHeight = 45
        GridView1.Appearance.GroupRow.Font = New Drawing.Font(New FontFamily("Verdana"), 11, FontStyle.Bold)
        GridView1.Appearance.Row.Font = New Drawing.Font(New FontFamily("Verdana"), 11, FontStyle.Regular)
        GridView1.Appearance.Row.Options.UseFont = True
        GridView1.ColumnPanelRowHeight = 45
        GridView1.Appearance.HeaderPanel.Font = New Drawing.Font(New FontFamily("Verdana"), 11, FontStyle.Bold)
        'UI aktualisieren Start
        GridView1.BeginUpdate()
        ' The auto-filter row has to be visible while it is focused, so the current setting is
        ' saved, turned on for the focus change and then put back. BeginUpdate and EndUpdate keep
        ' the grid from redrawing in between.
        Dim showAutoFilter As Boolean = GridView1.OptionsView.ShowAutoFilterRow
        If Not showAutoFilter = True Then GridView1.OptionsView.ShowAutoFilterRow = True

        GridView1.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle
        If Not showAutoFilter = True Then GridView1.OptionsView.ShowAutoFilterRow = False
        GridView1.EndUpdate()
        'UI aktualisieren Ende
    End Sub
    Private Sub refreshRollenListe()
        ' The search runs through the parent form's control tree by name and takes the first
        ' match, so a control with that name must exist on the form.
        Dim searchControls As Object = ParentForm.Controls.Find("UCTCMSRolleListe", True)
        Dim listRollen As UCTCMSRolleListe = searchControls(0)
        listRollen.reload()

    End Sub
    Private Sub UCBenutzerListe_Load(sender As Object, e As EventArgs) Handles Me.Load

        ShowData()
    End Sub

    Sub ShowData()
        Dim strConnect As String = My.Settings.IXLEREN_ConnectionString
        Dim DTB_Benu As New DataTable

        Using conn As New SqlClient.SqlConnection(strConnect)
        conn.Open()

        ' Users are sorted by last name, which sets the row order and therefore the row handles
        ' that the other actions read.
        Dim adapterBenu As New SqlClient.SqlDataAdapter("Select Benutzer.* from Benutzer order by Nachname", conn)

        adapterBenu.Fill(DTB_Benu)

        ' If the query returns no rows, the grid keeps its previous data source instead of being
        ' cleared.
        If DTB_Benu.Rows.Count > 0 Then

            Me.GridControl1.DataSource = DTB_Benu

        End If
        conn.Close()
        End Using
        _klickedHandle = -1

    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        ' A value of -1 means no data row was clicked, for example after a reload or a click on a
        ' group row.
        If _klickedHandle < 0 Then Exit Sub


        Dim frm = New frmEditBenutzerNeu(_klickedHandle, GridView1)

        frm.ShowDialog()
        frm.Dispose()

        GridView1.RefreshRow(_klickedHandle)

    End Sub

    ''' <summary>
    ''' Negative handles belong to non-data rows such as group rows or the auto-filter row, so they
    ''' clear the selection instead of setting it.
    ''' </summary>
    Private Sub GridView1_RowClick(sender As Object, e As RowClickEventArgs) Handles GridView1.RowClick
        _klickedHandle = -1
        If e.RowHandle < 0 Then Exit Sub

        _klickedHandle = e.RowHandle

    End Sub

    Private Sub BarButtonItemBearbeiten_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemBearbeiten.ItemClick
        OpenEditUser()


    End Sub

    Private Sub OpenNewUser()

        ' The check only matches when the row count equals the licensed count exactly; for
        ' example, a licUser of 5 with 5 users shown blocks the new-user dialog.
        If meineLizenz.licUser = GridControl1.MainView.RowCount Then
            MsgBox("Maximale Benutzeranzahl erreicht. Wenden Sie sich an den Support.")
            Exit Sub
        End If

        Dim rep As New frmEditBenutzerNeu
        Dim f As New ShaddowForm(rep, ParentForm.Size, ParentForm.Location)


        f.ShowDialog()
        ' The flags are read after the modal dialog closes and before both forms are disposed.
        If rep.DoRefreshList Then ShowData()
        If rep.DoRefreshRollList Then refreshRollenListe()
        f.Dispose()
        rep.Dispose()

    End Sub

    Private Sub OpenEditUser()
        Dim rep As New frmEditBenutzerNeu(_klickedHandle, GridView1)
        Dim f As New ShaddowForm(rep, ParentForm.Size, ParentForm.Location)
        f.ShowDialog()
        If rep.DoRefreshRollList Then refreshRollenListe()
        If rep.DoRefreshList Then ShowData()
        f.Dispose()
        rep.Dispose()
    End Sub
    Private Sub BarButtonItemNeu_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemNeu.ItemClick
        OpenNewUser()
    End Sub

    Private Sub UCBenutzerListe_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Dim space = 10
        Dim rightMargin = 60

        ' The buttons are aligned from the right edge. With a width of 800 and buttons 100 wide,
        ' Delete sits at 640, Edit at 530 (640-100-10) and New at 420.
        BtnDelete.Left = Me.Width - BtnDelete.Width - rightMargin
        BtnEdit.Left = BtnDelete.Left - BtnEdit.Width - space
        BtnNew.Left = BtnEdit.Left - BtnNew.Width - space

    End Sub

    Private Sub loescheBenutzer(clickedIndex As Integer, DB_ID As Integer)

        ' IDs below 1 stop the method before the grid or the database is changed.
        If DB_ID < 1 Then Exit Sub

        Dim dataRow As DataRow = GridView1.GetDataRow(clickedIndex)
        ' The grid row is marked deleted first, so it disappears even before the database call
        ' runs.
        dataRow.Delete()


        Dim strConnect As String = My.Settings.IXLEREN_ConnectionString
        Using conn As New SqlConnection(strConnect)
            Using command As New SqlClient.SqlCommand("Delete from Benutzer where ID=@ID")

                'Command definieren
                command.Connection = conn
                command.Parameters.Clear()

                command.Parameters.Add("@ID", SqlDbType.Int).Value = DB_ID

                Try
                    'Connection öffnen
                    conn.Open()

                    'SQL ausführen mittels ExecuteNonQuery
                    command.ExecuteNonQuery()

                Catch ex As Exception

                    MsgBox("Fehler beim Löschen (Code UCBL150). Fehlerbeschreibung: " & ex.Message & ").", vbCritical, "Fehler")
                    ' If the main delete fails, the method returns here and skips the cleanup of
                    ' dependent tables.
                    Exit Sub

                Finally
                    ' Connection schließen, da nicht mehr benötigt
                    If conn.State = ConnectionState.Open Then conn.Close()



                End Try
                ' These statements remove every row whose Benutzer_ID no longer exists in
                ' Benutzer, so they also clear leftovers from earlier deletions, not only this
                ' user's rows.
                Dim sql_list As New List(Of String)

                sql_list.Add("delete from UserArbeitshilfen where Benutzer_ID not in (select ID from Benutzer )")
                sql_list.Add("delete from UserBearbeiter where Benutzer_ID Not in (select ID from Benutzer )")
                sql_list.Add("delete from UserKontrolle where Benutzer_ID Not in (select ID from Benutzer )")



                Using commandProfile As New SqlClient.SqlCommand("Delete from UserProfilMembers where user_id=@ID")
                    commandProfile.Connection = conn
                    'Connection öffnen
                    conn.Open()

                    commandProfile.Parameters.Clear()

                    commandProfile.Parameters.Add("@ID", SqlDbType.Int).Value = DB_ID

                    'Auch in UserProfilMembers bereinigen
                    commandProfile.ExecuteNonQuery()
                    ' The cleanup statements take no parameters, so the @ID value is removed
                    ' before the same command object is reused for them.
                    commandProfile.Parameters.Clear()

                    'Liste der anderen Bereinigungen abarbeiten

                    For Each sql_query As String In sql_list

                        ' Each cleanup statement has its own Try block, so a failing statement
                        ' shows its message and the loop continues with the next one.
                        Try

                            'SQL ausführen mittels ExecuteNonQuery
                            commandProfile.CommandText = sql_query

                            commandProfile.ExecuteNonQuery()

                        Catch ex As Exception

                            MsgBox("Fehler beim Löschen (Code UCBL176). Fehlerbeschreibung: " & ex.Message & ").", vbCritical, "Fehler")

                        End Try
                    Next
                    If conn.State = ConnectionState.Open Then conn.Close()

                End Using


            End Using
        End Using

    End Sub

    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click

        ' Both values are read from the row chosen last by a click or the context menu.
        Dim nachname As Object = GridView1.GetRowCellValue(_klickedHandle, "Nachname")
        Dim DB_ID As Integer = Convert.ToInt32(GridView1.GetRowCellValue(_klickedHandle, "Id"))

        If MsgBox("Möchte Sie wirklich " & nachname & " löschen?", vbOKCancel, "Löschen - Betätigung") = vbOK Then
            loescheBenutzer(_klickedHandle, DB_ID)

            ' Reloading from the database rebuilds the grid after the deletion, and ShowData
            ' resets the chosen handle to -1.
            ShowData()

        End If
    End Sub

    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        OpenNewUser()

    End Sub

    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click
        ' This is the same as _klickedHandle >= 0, so it only opens the editor when a data row is
        ' chosen.
        If _klickedHandle + 1 > 0 Then
            OpenEditUser()


        End If
    End Sub

    Private Sub BarButtonItemLöschen_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemLöschen.ItemClick
        Dim nachname As Object = GridView1.GetRowCellValue(_klickedHandle, "Nachname")
        ' This runs the same flow as the delete button, but converts the ID with CInt.
        Dim DB_ID As Integer = CInt(GridView1.GetRowCellValue(_klickedHandle, "Id"))

        If MsgBox("Möchte Sie wirklich " & nachname & " löschen?", vbOKCancel, "Löschen - Betätigung") = vbOK Then
            loescheBenutzer(_klickedHandle, DB_ID)

            ShowData()

        End If
    End Sub

    Private Sub GridView1_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles GridView1.PopupMenuShowing
        ' Only hits inside a row are handled. A negative handle shows PopupMenu2 for column menus
        ' and otherwise nothing, while a data row is recorded and gets PopupMenu1 at the mouse
        ' position.
        If e.HitInfo.InRow Then


            _klickedHandle = -1
            Dim pt As Point = MousePosition
            If e.HitInfo.RowHandle < 0 Then

                If e.MenuType = GridMenuType.Column Then
                    PopupMenu2.ShowPopup(pt)

                End If

                Exit Sub


            End If
            _klickedHandle = e.HitInfo.RowHandle

            PopupMenu1.ShowPopup(pt)
        End If
    End Sub

    Private Sub BtnNew_Click_1(sender As Object, e As EventArgs) Handles BtnNew.Click

    End Sub

    Private Sub BarButtonItemResetPass_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemResetPass.ItemClick

        ' The password dialog gets the chosen row handle and the view, and the grid is not
        ' reloaded afterward.
        Dim rep As New frmEditBenutzerPasswort(_klickedHandle, GridView1)
        Dim f As New ShaddowForm(rep, ParentForm.Size, ParentForm.Location)


        f.ShowDialog()


    End Sub
End Class
