' Manages which users belong to a role profile. The profiles from UserProfile fill the lookup,
' ListBoxControl1 shows the members of the selected profile and ListBoxControl2 shows every other
' user. The two buttons move the selected users between the lists and write the change to
' UserProfilMembers. The public Rolle_ methods delete, add or edit a profile and then rebuild the
' view. _selectedProfilId holds the profile that every membership change is written to, so the
' lookup must be loaded before the lists. Users are matched only by their "Nachname, Vorname"
' text. After each change the user list on the parent form is reloaded.
Imports System.Data.SqlClient

Public Class UCTCMSRolleListe

    ''' <summary>
    ''' The profile that the add and remove buttons write to. It is set on load, on reload and by
    ''' ladeProfile whenever the lookup changes.
    ''' </summary>
    Private _selectedProfilId As Integer
    ''' <summary>
    ''' Display text used to pick the selection each time the profiles are loaded, so every reload
    ''' selects this profile again.
    ''' </summary>
    Private _orgProfil As String = "Administrator"


    Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' One font object is shared by the lookup, both lists, the captions and the dropdown.
        Dim myFont As New Font(New FontFamily("Verdana"), 11, FontStyle.Regular)

        LookUpEditRolle.Font = myFont

        ListBoxControl1.Font = myFont
        ListBoxControl2.Font = myFont

        LayoutControlItem3.AppearanceItemCaption.Font = myFont
        LayoutControlItem4.AppearanceItemCaption.Font = myFont
        LayoutControlItem9.AppearanceItemCaption.Font = myFont

        LookUpEditRolle.Properties.AppearanceDropDown.Font = myFont
        LookUpEditRolle.Properties.AppearanceDropDownHeader.Font = myFont
    End Sub

    ''' <summary>
    ''' Fills the lookup with all profiles ordered by name, showing name and keyed by profil_id. It
    ''' then selects the profile whose text equals _orgProfil and returns that key as an Integer. If
    ''' EditValue is Nothing, Convert.ToInt32 returns 0.
    ''' </summary>
    Private Function loadProfil_and_getSelectedID() As Integer

        'Profile vom Server holen

        Dim myConnection As String = Global.IxleRen.My.Settings.IXLEREN_ConnectionString
        Dim DTZeilen As New DataTable

        Using Connection As New SqlConnection(myConnection)
            Using Command As New SqlCommand("Select name, profil_id from UserProfile order by name", Connection)
                Connection.Open()
                Dim drZeilen As SqlDataReader = Command.ExecuteReader
                ' Load reads the whole result into the DataTable, so the table stays usable as the
                ' data source after the connection closes.
                DTZeilen.Load(drZeilen)

                LookUpEditRolle.Properties.DataSource = DTZeilen
                LookUpEditRolle.Properties.DisplayMember = "name"
                LookUpEditRolle.Properties.ValueMember = "profil_id"

                Connection.Close()

            End Using
        End Using

        'Selektieren
        LookUpEditRolle.EditValue = LookUpEditRolle.Properties.GetKeyValueByDisplayText(_orgProfil)

        'Spalten einblenden / ausblenden
        LookUpEditRolle.Properties.PopulateColumns()

        ' PopulateColumns creates one column per DataTable field, so the profil_id column only
        ' exists to be hidden after that call.
        LookUpEditRolle.Properties.Columns("profil_id").Visible = False

        Return Convert.ToInt32(LookUpEditRolle.EditValue)

    End Function

    ''' <summary>
    ''' Runs the same sequence as Load, for callers outside the control.
    ''' </summary>
    Friend Sub reload()
        _selectedProfilId = loadProfil_and_getSelectedID()
        ladeMitglieder(_selectedProfilId)
        ladeNichtMitglieder(_selectedProfilId)
    End Sub

    Private Sub UCTCMSRolleListe_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The profiles come first because both list queries need the id that this call returns.
        _selectedProfilId = loadProfil_and_getSelectedID()
        ladeMitglieder(_selectedProfilId)
        ladeNichtMitglieder(_selectedProfilId)

    End Sub

    ''' <summary>
    ''' Clears ListBoxControl2 and fills it with every Benutzer row that has no UserProfilMembers
    ''' row for newID. For example, with users 1, 2 and 3 where only 2 is in profile 5, the list
    ''' shows 1 and 3.
    ''' </summary>
    Private Sub ladeNichtMitglieder(ByVal newID As Integer)
        'Vorhergehende einträge entfernen
        ListBoxControl2.Items.Clear()

        Dim myConnection As String = Global.IxleRen.My.Settings.IXLEREN_ConnectionString
        Dim DTZeilen As New DataTable

        Using Connection As New SqlConnection(myConnection)
            Using Command As New SqlCommand("select Nachname + ', ' + Vorname from Benutzer where id Not In (Select a.id from Benutzer a, UserProfilMembers b, UserProfile c where a.id = b.user_id And b.profil_id = c.profil_id And c.profil_id = @newID )order by Nachname asc", Connection)
                Command.Parameters.AddWithValue("@newID", newID)
                Connection.Open()
                Dim DRZeilen As SqlDataReader = Command.ExecuteReader

                ' The query returns one string column, "Nachname, Vorname", which is read with
                ' GetString(0).
                If DRZeilen.HasRows Then
                    While DRZeilen.Read
                        ListBoxControl2.Items.Add(DRZeilen.GetString(0))
                    End While
                End If
                Connection.Close()

            End Using
        End Using
        ' Ascending order also keeps items added later by the buttons in sorted position.
        ListBoxControl2.SortOrder = SortOrder.Ascending
    End Sub

    ''' <summary>
    ''' Clears ListBoxControl1 and fills it with the users joined to profile newID through
    ''' UserProfilMembers, ordered by Nachname.
    ''' </summary>
    Private Sub ladeMitglieder(ByVal newID As Integer)
        'Vorhergehende einträge entfernen
        ListBoxControl1.Items.Clear()

        Dim myConnection As String = Global.IxleRen.My.Settings.IXLEREN_ConnectionString
        Dim DTZeilen As New DataTable

        Using Connection As New SqlConnection(myConnection)
            Using Command As New SqlCommand("select Nachname + ', ' + Vorname from Benutzer a, UserProfilMembers b, UserProfile c where a.id = b.user_id and b.profil_id = c.profil_id and c.profil_id = @newID order by a.Nachname asc", Connection)
                Command.Parameters.AddWithValue("@newID", newID)
                Connection.Open()
                Dim DRZeilen As SqlDataReader = Command.ExecuteReader

                If DRZeilen.HasRows Then
                    While DRZeilen.Read
                        ListBoxControl1.Items.Add(DRZeilen.GetString(0))
                    End While
                End If
                Connection.Close()

            End Using
        End Using
        ListBoxControl1.SortOrder = SortOrder.Ascending
    End Sub

    Private Sub LookUpEditRolle_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEditRolle.EditValueChanged
        ' The lookup key is profil_id, so the new value is the id of the chosen profile.
        Dim MyNewID As Integer = Convert.ToInt32(LookUpEditRolle.EditValue)
        ladeProfile(MyNewID)

    End Sub

    ''' <summary>
    ''' The lists are loaded first and the field is updated after them. The buttons read the field,
    ''' so it must match the lists shown.
    ''' </summary>
    Private Sub ladeProfile(ByVal myNewID As Integer)
        ladeMitglieder(myNewID)
        ladeNichtMitglieder(myNewID)
        _selectedProfilId = myNewID
    End Sub

    ''' <summary>
    ''' Wired to SimpleButton5. It adds the selected non-members to the current profile. The
    ''' selection is copied first, because removing items from ListBoxControl2 in the loop would
    ''' shift SelectedIndices.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim myListUsers As New ArrayList
        For Each Index As Integer In ListBoxControl2.SelectedIndices
            myListUsers.Add(ListBoxControl2.Items(Index))
        Next

        ' The insert takes the Benutzer IDs whose combined name equals the list text. If two users
        ' share that text, both are added. If none matches, no row is inserted but the item is
        ' still moved.
        Dim strSQL As String = "insert into UserProfilMembers(profil_id, user_id) select @1, ID from Benutzer where Benutzer.Nachname + ', '+ Benutzer.Vorname =@2"
        Using Connection As New SqlConnection(Global.IxleRen.My.Settings.IXLEREN_ConnectionString)
            Connection.Open()
            ' One open connection serves all inserts. A new command per user keeps the @1 and @2
            ' parameters from building up.
            For Each user As Object In myListUsers
                Using Command As New SqlCommand
                    With Command
                        .Connection = Connection
                        .CommandType = CommandType.Text
                        .CommandText = strSQL
                        .Parameters.AddWithValue("@1", _selectedProfilId)
                        .Parameters.AddWithValue("@2", user)

                        'Fehlerbehandlung
                        Try
                            .ExecuteNonQuery()
                        Catch ex As Exception
                            MsgBox("Fehler beim Speichern des Benutzers in seiner Rolle.")
                            ' On failure the message is shown for that user and the move below is
                            ' skipped, so the item stays among the non-members.
                            Continue For
                        End Try

                    End With
                End Using
                'Der User kann nicht im zweiten select bleiben
                ListBoxControl2.Items.Remove(user)

                'Und in List1 hinzufügen
                ListBoxControl1.Items.Add(user)

            Next
            Connection.Close()
        End Using

        'Userlist neu laden
        refreshBenutzerListe()

    End Sub

    ''' <summary>
    ''' Wired to SimpleButton4. It removes the selected members from the current profile and moves
    ''' them to the non-member list.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Dim myListUsers As New ArrayList
        For Each Index As Integer In ListBoxControl1.SelectedIndices
            'Löschen wenn nicht Benutzer: admin
            If Not (_selectedProfilId = 1 And InStr(1, ListBoxControl1.Items(Index).ToString, "admin") > 0) Then
                myListUsers.Add(ListBoxControl1.Items(Index))
            End If

        Next

        ' Deletes the membership rows of every user whose combined name equals the item text,
        ' limited to the current profile.
        Dim strSQL As String = "delete from UserProfilMembers where profil_id = @1 and user_id in (select ID from Benutzer where Benutzer.Nachname + ', '+ Benutzer.Vorname =@2)"

        Using Connection As New SqlConnection(Global.IxleRen.My.Settings.IXLEREN_ConnectionString)
            Connection.Open()
            For Each user As Object In myListUsers
                Using Command As New SqlCommand
                    With Command
                        .Connection = Connection
                        .CommandType = CommandType.Text
                        .CommandText = strSQL
                        .Parameters.AddWithValue("@1", _selectedProfilId)
                        .Parameters.AddWithValue("@2", user)

                        'Fehlerbehandlung
                        Try
                            .ExecuteNonQuery()
                        Catch ex As Exception
                            MsgBox("Fehler beim Lödschen des Benutzers in seiner Rolle.")
                            Continue For
                        End Try

                    End With
                End Using
                ' Reached only after a successful delete, because a failure continues the loop
                ' before this point.
                ListBoxControl1.Items.Remove(user)
                ListBoxControl2.Items.Add(user)

            Next
            Connection.Close()
        End Using

        'Userlist neu laden
        refreshBenutzerListe()

    End Sub

    ''' <summary>
    ''' Works on the profile currently selected in the lookup and reads its name and id from the
    ''' selected row.
    ''' </summary>
    Public Sub Rolle_löschen()
        'Name Nehmen bevor gelöscht wird
        Dim ProfilName As String = CType(LookUpEditRolle.GetColumnValue("name"), String)
        Dim ProfilID As Integer = CType(LookUpEditRolle.GetColumnValue("profil_id"), Integer)

        'Administrator kann nicht gelöscht werden
        If ProfilID = 1 Then
            MsgBox("Profil: " & ProfilName & " kann nicht gelöscht werden!", MsgBoxStyle.Critical, "Achtung!")
            Exit Sub
        End If

        'Mitglierderzahl checken
        Dim myConnection As String = Global.IxleRen.My.Settings.IXLEREN_ConnectionString
        ' The member count only chooses which confirmation text is shown.
        Dim strSQL As String = "select count(profil_id) from UserProfilMembers where profil_id = @1"
        Dim AnzahlMitglieder As Integer = 0

        Using Connection As New SqlConnection(myConnection)
            Using Command As New SqlCommand
                With Command
                    .Connection = Connection
                    .CommandType = CommandType.Text
                    .CommandText = strSQL
                    .Parameters.AddWithValue("@1", ProfilID)
                    Try
                        Connection.Open()
                        AnzahlMitglieder = Convert.ToInt32(.ExecuteScalar())
                        Connection.Close()
                    Catch ex As Exception
                        MsgBox("Fehler beim Auslesen der Profile.")
                        ' Exit Sub still runs the Finally block, so the connection is closed on
                        ' this path as well.
                        Exit Sub
                    Finally
                        If Connection.State = ConnectionState.Open Then Connection.Close()
                    End Try

                End With
            End Using
        End Using

        ' Both branches delete, reload and refresh in the same way, and only the prompt differs.
        ' With 3 members the prompt reads "beinhaltet 3 Benutzer". After the reload the selection
        ' goes back to _orgProfil.
        If AnzahlMitglieder > 0 Then
            If MsgBox("Profil: " & ProfilName & " beinhaltet " & AnzahlMitglieder & " Benutzer." & vbCrLf & "Beim Löschen müssen diese ggf neu zugeordnet werden.", vbOKCancel, "Profil: " & ProfilName & " löschen.") = MsgBoxResult.Ok Then
                'Profillöschen
                profillöschen(ProfilID)
                'Reaload
                ladeProfile(loadProfil_and_getSelectedID())
                'BenutzerListe aktualisieren
                refreshBenutzerListe()
            End If
        Else
            If MsgBox("Profil: " & ProfilName & " löschen", vbOKCancel, "Profil: " & ProfilName & " löschen.") = MsgBoxResult.Ok Then
                'Profillöschen
                profillöschen(ProfilID)
                'Reaload
                ladeProfile(loadProfil_and_getSelectedID())
                'BenutzerListe aktualisieren
                refreshBenutzerListe()
            End If

        End If

    End Sub

    Private Sub profillöschen(ByVal profilID As Integer)

        'Aus Profile löschen
        Dim myConnection As String = Global.IxleRen.My.Settings.IXLEREN_ConnectionString
        Dim strSQL As String = "delete from UserProfile where profil_id = @1"
        Dim strSQL2 As String = "delete from UserProfilMembers where profil_id = @1"
        Dim AnzahlMitglieder As Integer = 0

        Using Connection As New SqlConnection(myConnection)
            Using Command As New SqlCommand
                With Command
                    .Connection = Connection
                    .CommandType = CommandType.Text
                    .CommandText = strSQL2
                    .Parameters.AddWithValue("@1", profilID)
                    Try
                        Connection.Open()
                        'Aus Member löschen
                        .ExecuteNonQuery()
                        'Aus Profile löschen
                        .CommandText = strSQL
                        ' The two deletes are separate statements. If this one fails, the
                        ' membership rows removed by the first stay removed.
                        .ExecuteNonQuery()
                        Connection.Close()
                    Catch ex As Exception
                        MsgBox("Fehler beim Löschen des Profils.")
                        Exit Sub

                    Finally
                        If Connection.State = ConnectionState.Open Then Connection.Close()
                    End Try

                End With
            End Using
        End Using


    End Sub

    ''' <summary>
    ''' Searches the parent form recursively for a control named "UCBenutzerListe" and calls
    ''' ShowData on the first match. An empty result makes TMP(0) throw, so that control must be on
    ''' the same form.
    ''' </summary>
    Private Sub refreshBenutzerListe()
        Dim TMP As Object = ParentForm.Controls.Find("UCBenutzerListe", True)
        Dim myBenutzerListe As UCBenutzerListe = TMP(0)
        myBenutzerListe.ShowData()
    End Sub


    Public Sub Rolle_hinzufügen()

        ' The form without arguments is used for a new profile. It is shown modally inside a
        ' ShaddowForm with the parent form's size and location.
        Dim myForm As New frmRolleEdit
        Dim myshaddow As New ShaddowForm(myForm, ParentForm.Size, ParentForm.Location)
        myshaddow.ShowDialog()
        ' The view is rebuilt only when the dialog was not cancelled. Both forms are disposed in
        ' either case.
        If Not myForm.Cancel Then
            'Reaload
            ladeProfile(loadProfil_and_getSelectedID())
            'BenutzerListe aktualisieren
            refreshBenutzerListe()
        End If
        myshaddow.Dispose()
        myForm.Dispose()

    End Sub

    Public Sub Rolle_ändern()
        Dim ProfilName As String = CType(LookUpEditRolle.GetColumnValue("name"), String)
        Dim ProfilID As Integer = CType(LookUpEditRolle.GetColumnValue("profil_id"), Integer)

        ' The id and name of the selected profile are passed so the dialog edits that profile.
        Dim myForm As New frmRolleEdit(ProfilID, ProfilName)
        Dim myshaddow As New ShaddowForm(myForm, ParentForm.Size, ParentForm.Location)
        myshaddow.ShowDialog()
        ' As when adding, a rebuild goes back to the _orgProfil selection rather than the profile
        ' just edited.
        If Not myForm.Cancel Then
            'Reaload
            ladeProfile(loadProfil_and_getSelectedID())
            'BenutzerListe aktualisieren
            refreshBenutzerListe()
        End If
        myshaddow.Dispose()
        myForm.Dispose()

    End Sub


End Class
