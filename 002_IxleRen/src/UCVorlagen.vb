' A user control that lists the Vorlagen table in a DevExpress grid and runs delete,
' activate/deactivate, copy, edit and open actions on a chosen row when the hosting start form
' calls its public methods. A row click stores the row handle in _klickedHandle and sets the start
' form's bar buttons from the row's istFreigegeben value. The row action methods then read ID and
' other cells through that stored handle, so a row must be clicked before one of them is called.
' Changes go straight to SQL Server through SqlCommand using the connection string from
' My.Settings, and the grid is then reloaded through the table adapter or patched in place.
' ParentForm is cast to frmStart in the load, click and activation code, so the control must sit
' on that form.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Public Class UCVorlagen

    ''' <summary>
    ''' Row handle of the last clicked data row, or -1 when none is selected; GridView1_RowClick
    ''' sets it, and so does Kopie_Erstellen. Kopie_Erstellen, Vorlage_Bearbeiten and
    ''' Vorlage_Oeffnen return early while it is negative.
    ''' </summary>
    Dim _klickedHandle As Integer = -1

    Public Sub New()


        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Loads the Vorlagen table of the dataset through the table adapter before the grid is
        ' configured; refresh_list repeats this same Fill later.
        VorlagenTableAdapter1.Fill(IxleRenDataSet21.Vorlagen)

        ' The grid is view-only: editing is off and the focused cell gets no separate look, so a
        ' click only picks a row for the toolbar actions. Rows, group rows and headers are all 45
        ' pixels high and use 11 pt Verdana.
        GridView1.OptionsBehavior.Editable = False
        GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        GridView1.FocusRectStyle = DrawFocusRectStyle.CellFocus
        GridView1.RowHeight = 45
        GridView1.GroupRowHeight = 45
        GridView1.Appearance.GroupRow.Font = New Font(New FontFamily("Verdana"), 11, FontStyle.Bold)
        GridView1.Appearance.Row.Font = New Font(New FontFamily("Verdana"), 11, FontStyle.Regular)
        GridView1.Appearance.Row.Options.UseFont = True
        GridView1.ColumnPanelRowHeight = 45
        GridView1.Appearance.HeaderPanel.Font = New Font(New FontFamily("Verdana"), 11, FontStyle.Bold)

        ' Focuses the auto-filter row inside BeginUpdate/EndUpdate. The filter row is switched on
        ' for this step if it was hidden, and the original ShowAutoFilterRow value is put back
        ' afterwards, so the option ends as it started.
        GridView1.BeginUpdate()
        Dim ShowAutoFilterRow As Boolean = GridView1.OptionsView.ShowAutoFilterRow
        If (ShowAutoFilterRow = False) Then
            GridView1.OptionsView.ShowAutoFilterRow = True
        End If
        GridView1.FocusedRowHandle = GridControl.AutoFilterRowHandle
        If (ShowAutoFilterRow = False) Then
            GridView1.OptionsView.ShowAutoFilterRow = False
        End If
        colletzteAenderungam.Caption = "Geändert am"
        colletzteAenderungvon.Caption = "von"
        colErstelltvon.Caption = "von"
        colErstelltam.Caption = "Erstellt am"
        GridView1.EndUpdate()


        colAnzeigename.Width = 200
        colDateiname.Width = 200
        colKommentar.Width = 250
        colArt.Width = 70

        colAnzeigename.GetBestWidth()


        colistFreigegeben.Width = 30
    End Sub

    ''' <summary>
    ''' Shows the display name of the clicked row in a confirmation box, e.g. "Möchte Sie wirklich
    ''' Brief löschen?". Only on OK is the row deleted by its ID, and the list is then reloaded from
    ''' the database.
    ''' </summary>
    Public Sub Dialog_lösche_Vorlage_anzeigen()

        Dim Vorlagen_Name = GridView1.GetRowCellValue(_klickedHandle, colAnzeigename)
        Dim Vorlagen_ID As Integer = GridView1.GetRowCellValue(_klickedHandle, colID)
        If MsgBox("Möchte Sie wirklich " & Vorlagen_Name & " löschen?", MsgBoxStyle.OkCancel, "Löschen - Betätigung") = MsgBoxResult.Ok Then

            loescheVorlage(_klickedHandle, Vorlagen_ID)
            refresh_list()

        End If

    End Sub

    ''' <summary>
    ''' Writes istFreigegeben = 0 for the clicked template and then sets the grid cell to 0
    ''' directly, so the row shows the new state without a reload. aktiviereVorlage also swaps the
    ''' toolbar buttons.
    ''' </summary>
    Public Sub Vorlage_Deaktivieren()

        Dim Vorlagen_Name = GridView1.GetRowCellValue(_klickedHandle, "Name")
        Dim Vorlagen_ID As Integer = GridView1.GetRowCellValue(_klickedHandle, "ID")
        aktiviereVorlage(False, _klickedHandle, Vorlagen_ID)
        GridView1.SetRowCellValue(_klickedHandle, colistFreigegeben, 0)
    End Sub

    ''' <summary>
    ''' Mirror of Vorlage_Deaktivieren: stores the released state in the database and sets the grid
    ''' cell to 1.
    ''' </summary>
    Public Sub Vorlage_Aktivieren()

        Dim Vorlagen_Name = GridView1.GetRowCellValue(_klickedHandle, "Name")
        Dim Vorlagen_ID As Integer = GridView1.GetRowCellValue(_klickedHandle, "ID")
        aktiviereVorlage(True, _klickedHandle, Vorlagen_ID)
        GridView1.SetRowCellValue(_klickedHandle, colistFreigegeben, 1)

    End Sub

    Private Sub aktiviereVorlage(ByVal istFreigegeben As Boolean, clickedIndex As Integer, DB_ID As Integer)

        If DB_ID < 1 Then Exit Sub

        '================================================================================='
        'Update in der Datenbank
        '================================================================================='
        Dim conStr As String = My.Settings.IXLEREN_ConnectionString
        Using con As New SqlConnection(conStr)

            Using cmd As New SqlCommand("Update Vorlagen set [istFreigegeben] = " & CInt(istFreigegeben) & " where ID=@ID")
                cmd.Connection = con
                cmd.Parameters.Clear()
                cmd.Parameters.Add("@ID", SqlDbType.Int).Value = DB_ID

                Try
                    con.Open()
                    cmd.ExecuteNonQuery()
                    '================================================================================='
                    'Buttons bearbeiten ++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++'
                    '================================================================================='

                    Dim f As frmStart = Me.ParentForm
                    ' The start form's buttons change only after ExecuteNonQuery succeeds, and an
                    ' exception skips this block. A released template then offers only
                    ' Deaktivieren, and an unreleased one offers only Aktiv. This is the same rule
                    ' GridView1_RowClick applies.
                    If istFreigegeben = True Then
                        f.BarButtonItemVorlageAktiv.Enabled = False
                        f.BarButtonItemVorlageAktiv.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                        f.BarButtonItemVorlageDeaktivieren.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                        f.BarButtonItemVorlageDeaktivieren.Enabled = True
                    Else
                        f.BarButtonItemVorlageAktiv.Enabled = True
                        f.BarButtonItemVorlageAktiv.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                        f.BarButtonItemVorlageDeaktivieren.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                        f.BarButtonItemVorlageDeaktivieren.Enabled = False
                    End If

                Catch ex As Exception
                    MsgBox("Fehler beim Update der Vorlage (Fehler:" & ex.Message & ").", MsgBoxStyle.Critical, "Fehler")
                Finally
                    If con.State = ConnectionState.Open Then con.Close()
                End Try

            End Using
        End Using

    End Sub

    ''' <summary>
    ''' Deletes the DataRow in the dataset first, which hides it from the grid, and then deletes the
    ''' database row by ID. If the SQL delete fails, an error box is shown. The row stays out of the
    ''' grid until the caller's refresh_list reloads the table from the database.
    ''' </summary>
    Private Sub loescheVorlage(clickedIndex As Integer, DB_ID As Integer)

        If DB_ID < 1 Then Exit Sub
        '================================================================================='
        'Löschen des kompletten Datensatzes im Grid
        '================================================================================='
        Dim myDataRow As DataRow
        myDataRow = GridView1.GetDataRow(clickedIndex)
        myDataRow.Delete()
        '================================================================================='
        'Löschen aus der Datenbank
        '================================================================================='
        Dim conStr As String = My.Settings.IXLEREN_ConnectionString
        Using con As New SqlConnection(conStr)

            Using cmd As New SqlCommand("Delete from Vorlagen where ID=@ID")
                cmd.Connection = con
                cmd.Parameters.Clear()
                cmd.Parameters.Add("@ID", SqlDbType.Int).Value = DB_ID

                Try
                    con.Open()
                    cmd.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Fehler beim Loschen der Vorlage (Fehler:" & ex.Message & ").", MsgBoxStyle.Critical, "Fehler")
                Finally
                    If con.State = ConnectionState.Open Then con.Close()
                End Try

            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Reloads the Vorlagen table from the database. It is used after deleting and copying, and by
    ''' Liste_Aktualisieren.
    ''' </summary>
    Public Sub refresh_list()
        VorlagenTableAdapter1.Fill(IxleRenDataSet21.Vorlagen)
    End Sub

    ''' <summary>
    ''' Enables all six template buttons on the start form when the grid has rows and disables them
    ''' when it is empty. The 0/1 values convert to False/True. Aktiv is then shown and Deaktivieren
    ''' hidden until a row click picks the right one of the pair.
    ''' </summary>
    Private Sub UCVorlagen_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim f As frmStart = Me.ParentForm
        If GridControlVorlagen.MainView.RowCount = 0 Then

            f.BarButtonItemVorlagenDelete.Enabled = 0
            f.BarButtonItemVorlageEdit.Enabled = 0
            f.BarButtonItemVorlageAktiv.Enabled = 0
            f.BarButtonItemVorlageKopie.Enabled = 0
            f.BarButtonItemVorlageDeaktivieren.Enabled = 0
            f.BarButtonItemVorlageOpen.Enabled = 0
        Else
            f.BarButtonItemVorlagenDelete.Enabled = 1
            f.BarButtonItemVorlageEdit.Enabled = 1
            f.BarButtonItemVorlageAktiv.Enabled = 1
            f.BarButtonItemVorlageDeaktivieren.Enabled = 1
            f.BarButtonItemVorlageOpen.Enabled = 1
            f.BarButtonItemVorlageKopie.Enabled = 1


        End If

        f.BarButtonItemVorlageAktiv.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        f.BarButtonItemVorlageDeaktivieren.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
    End Sub

    Public Sub Kopie_Erstellen()
        If _klickedHandle < 0 Then Exit Sub
        Dim VorlagenID As Integer = 0
        Dim DateiName As String = String.Empty
        Dim AnzeigeName As String = String.Empty
        AnzeigeName = GridView1.GetRowCellValue(_klickedHandle, colAnzeigename).ToString()
        VorlagenID = GridView1.GetRowCellValue(_klickedHandle, colID)
        DateiName = GridView1.GetRowCellValue(_klickedHandle, colDateiname).ToString

        'Kopie in der Datenbank anlegen +++++++++++++++++++++++++++++++++++++++++++++++++++++++
        Dim sql As String = "insert into Vorlagen(
	                                    [Daten],
	                                    [Anzeigename],
	                                    [Art],
	                                    [Dateiname],
	                                    [Endung],
	                                    [Eingespielt],
	                                    [VersionUp],
	                                    [VersionLo],
	                                    [Kommentar],
	                                    [Erstellt am],
	                                    [Erstellt von],
	                                    [letzteAenderung am],
	                                    [letzteAenderung von],
	                                    [istFreigegeben],
	                                    [Sortierung])
	                                    select 
	                                    [Daten],
	                                    'Kopie von ' + [Anzeigename],
	                                    [Art],
	                                    [Dateiname],
	                                    [Endung],
	                                    [Eingespielt],
	                                    [VersionUp],
	                                    [VersionLo],
	                                    [Kommentar],
	                                    [Erstellt am],
	                                    [Erstellt von],
	                                    [letzteAenderung am],
	                                    [letzteAenderung von],
	                                    [istFreigegeben],
	                                    [Sortierung] from Vorlagen where ID = @1;Select @@IDENTITY"
        Dim NeueID As Integer
        Dim conStr As String = My.Settings.IXLEREN_ConnectionString
        Using con As New SqlConnection(conStr)
            con.Open()
            Using cmd As New SqlCommand(sql, con)
                cmd.Parameters.Clear()
                cmd.Parameters.Add("@1", SqlDbType.Int).Value = VorlagenID
                NeueID = cmd.ExecuteScalar
            End Using
            con.Close()
        End Using


        refresh_list()

        ' Finds the new row after the reload. LocateByDisplayText searches from RowHandle + 1,
        ' which is 0 on the first pass, for a row whose ID text matches. The loop goes on until
        ' the displayed ID equals NeueID or the search returns Int32.MinValue, which it treats as
        ' not found. Example: NeueID 13 found at handle 5 gives Val("13") = 13 and the loop ends.
        Dim RowHandle As Integer = -1
        Dim fpID As Integer = -1
        While fpID <> NeueID And Not RowHandle = Int32.MinValue
            RowHandle = GridView1.LocateByDisplayText(RowHandle + 1, colID, CStr(NeueID))
            fpID = Val(GridView1.GetRowCellDisplayText(RowHandle, colID))
        End While

        ' Focuses the copy and stores its handle, so the following Edit, Open or Delete calls act
        ' on the new row rather than the original.
        GridView1.FocusedRowHandle = RowHandle
        _klickedHandle = RowHandle

    End Sub


    ''' <summary>
    ''' Reapplies the focused row handle after the reload. This restores the same grid position,
    ''' which holds the same record only if the row order did not change.
    ''' </summary>
    Public Sub Liste_Aktualisieren()
        Dim intRowHandle As Integer = GridView1.FocusedRowHandle
        refresh_list()
        GridView1.FocusedRowHandle = intRowHandle
        GridView1.SelectRow(intRowHandle)

        GridView1.Focus()
    End Sub

    ''' <summary>
    ''' Opens frmVorlageNeu for the clicked template inside a ShaddowForm, passing the logged-in
    ''' user's Kuerzel. ShowDialog blocks until the dialog closes, and the list is then reloaded at
    ''' the same position.
    ''' </summary>
    Public Sub Vorlage_Bearbeiten()
        If _klickedHandle < 0 Then Exit Sub
        Dim VorlagenID As Integer = 0
        Dim DateiName As String = String.Empty
        Dim AnzeigeName As String = String.Empty
        AnzeigeName = GridView1.GetRowCellValue(_klickedHandle, colAnzeigename).ToString()
        VorlagenID = GridView1.GetRowCellValue(_klickedHandle, colID)
        DateiName = GridView1.GetRowCellValue(_klickedHandle, colDateiname).ToString


        Dim vo As New Vorlage(VorlagenID, frmStart.angemeldeterBenutzer.Kuerzel, True)
        Dim frm As New frmVorlageNeu(vo)

        Dim shadow As New ShaddowForm(frm, ParentForm.Size, Me.Location)
        shadow.ShowDialog()

        Liste_Aktualisieren()
    End Sub

    ''' <summary>
    ''' Opens the template in FrmWord without write protection and without blocking; only IDs above
    ''' 0 are opened. The user's BenutzerName is passed here, not the Kuerzel that
    ''' Vorlage_Bearbeiten uses, and no list reload follows.
    ''' </summary>
    Public Sub Vorlage_Oeffnen()
        If _klickedHandle < 0 Then Exit Sub
        Dim VorlagenID As Integer = 0
        Dim DateiName As String = String.Empty
        Dim AnzeigeName As String = String.Empty
        AnzeigeName = GridView1.GetRowCellValue(_klickedHandle, colAnzeigename).ToString()
        VorlagenID = GridView1.GetRowCellValue(_klickedHandle, colID)
        DateiName = GridView1.GetRowCellValue(_klickedHandle, colDateiname).ToString

        If VorlagenID > 0 Then
            Dim vo As New Vorlage(VorlagenID, frmStart.angemeldeterBenutzer.BenutzerName, True)
            vo.hatSchreibschutz = False
            Dim frmW As New FrmWord(vo, Me)
            frmW.Show()
        End If
    End Sub


    ''' <summary>
    ''' Clears the stored handle first, so a click on a negative handle, such as a group or
    ''' auto-filter row, leaves it at -1 and disables the row actions. In that case Deaktivieren
    ''' stays visible but disabled. For a data row the handle is stored, and its istFreigegeben
    ''' value decides which button of the Aktiv/Deaktivieren pair is shown and enabled.
    ''' </summary>
    Private Sub GridView1_RowClick(sender As Object, e As RowClickEventArgs) Handles GridView1.RowClick
        _klickedHandle = -1
        Dim f As frmStart = Me.ParentForm
        If (e.RowHandle < 0) Then
            f.BarButtonItemVorlagenDelete.Enabled = 0
            f.BarButtonItemVorlageAktiv.Enabled = 0
            f.BarButtonItemVorlageEdit.Enabled = 0
            f.BarButtonItemVorlageOpen.Enabled = 0
            f.BarButtonItemVorlageAktiv.Enabled = 0
            f.BarButtonItemVorlageKopie.Enabled = 0
            f.BarButtonItemVorlageAktiv.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            f.BarButtonItemVorlageDeaktivieren.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            f.BarButtonItemVorlageDeaktivieren.Enabled = False
        Else
            _klickedHandle = e.RowHandle
            f.BarButtonItemVorlagenDelete.Enabled = True
            f.BarButtonItemVorlageEdit.Enabled = True
            f.BarButtonItemVorlageOpen.Enabled = True
            f.BarButtonItemVorlageKopie.Enabled = True

            Dim istFreigegeben As Boolean = GridView1.GetRowCellValue(_klickedHandle, "istFreigegeben")

            If istFreigegeben = True Then

                f.BarButtonItemVorlageAktiv.Enabled = 0
                f.BarButtonItemVorlageAktiv.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                f.BarButtonItemVorlageDeaktivieren.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                f.BarButtonItemVorlageDeaktivieren.Enabled = 1

            Else

                f.BarButtonItemVorlageAktiv.Enabled = 1
                f.BarButtonItemVorlageAktiv.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                f.BarButtonItemVorlageDeaktivieren.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                f.BarButtonItemVorlageDeaktivieren.Enabled = 0

            End If

        End If

    End Sub

    ''' <summary>
    ''' Shows the numeric Art column as text: "0" becomes "Arbeitshilfe" and "1" becomes "Regelung".
    ''' Any other value keeps its raw text, and the cell value itself is unchanged.
    ''' </summary>
    Private Sub GridView1_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles GridView1.CustomColumnDisplayText
        If e.Column.Name = colArt.Name Then
            If e.DisplayText = "0" Then
                e.DisplayText = "Arbeitshilfe"
            ElseIf e.DisplayText = "1" Then
                e.DisplayText = "Regelung"
            End If
        End If
    End Sub
End Class
