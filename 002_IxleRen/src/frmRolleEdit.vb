' A DevExpress form that creates or edits one user role: a name plus eleven permission flags,
' stored as bit columns of one UserProfile row. The parameterless constructor starts with an empty
' form for a new role. The second constructor takes an existing profil_id and name and loads that
' row's flags into the check boxes. On save, BtnNew_Click counts other rows with the same name,
' then inserts or updates depending on whether the stored profile id is zero, and closes the form
' only when the write succeeds. Each database step opens its own connection from the IXLEREN
' connection string.
Imports DevExpress.XtraEditors
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins
Imports DevExpress.XtraEditors.Repository
Imports System.Drawing.Drawing2D
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Public Class frmRolleEdit
    Dim _EditModus As Boolean = False
    ''' <summary>
    ''' Id of the profile being edited. BtnNew_Click tests it against zero to choose between INSERT
    ''' and UPDATE, so zero always means a new role.
    ''' </summary>
    Dim _oldProfilID As Integer = 0
    Dim _oldProfilName As String
    ''' <summary>
    ''' Only the cancel button sets this to True. A successful save, or closing the window any other
    ''' way, leaves it False.
    ''' </summary>
    Public _Cancel As Boolean = False

    ''' <summary>
    ''' Read-only view of _Cancel for whoever opens the form. The setter is empty, so assigning
    ''' through the property changes nothing.
    ''' </summary>
    Public Property Cancel As Boolean
        Get
            Return _Cancel
        End Get
        Set(value As Boolean)
            ' Do not provide Set implementation.
        End Set
    End Property

    Public Sub New()
        MyBase.New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        Me.Text = "Rolle hinzufügen"
    End Sub
    ''' <summary>
    ''' Edit mode: the window title and name box are filled from the arguments, and the flags are
    ''' read from the database before the form is shown.
    ''' </summary>
    Public Sub New(ProfilID As Integer, ProfilName As String)
        MyBase.New()
        InitializeComponent()
        _EditModus = True
        _oldProfilID = ProfilID
        _oldProfilName = ProfilName
        Me.TextEditRollenNamen.Text = _oldProfilName

        Me.Text = "Rolle: " & ProfilName & " bearbeiten"
        Dim ConnectionString As String = My.Settings.IXLEREN_ConnectionString
        ' The GetBoolean ordinals 0 to 10 below follow this column list. Adding or reordering a
        ' column means changing those indexes as well.
        Dim SQLstring = "select [Rollenverwalten],[Benutzerverwalten],[IxleRenbearbeiten],[GARRIBEXInhaltVerwalten],[Arbeitshilfebearbeiten],[ArbeitshilfeZuordnen],[Serverkonfigurieren],[DashboardAnsicht],[IxleRenverwalten],[ArbeitshilfebearbeitenUebersicht],[WiederaufnahmeAendern] from UserProfile where profil_id = @1"
        Dim I As Integer = 0
        Dim dt As New System.Data.DataTable
        Using Db As New SqlConnection(ConnectionString)
            Using tc As New SqlCommand(SQLstring, Db)

                tc.Connection = Db
                tc.CommandType = CommandType.Text
                tc.CommandText = SQLstring
                tc.Parameters.AddWithValue("@1", _oldProfilID)
                Try
                    Db.Open()
                    Dim dr As SqlDataReader = tc.ExecuteReader()
                    ' If no row matches the id, the check boxes keep their designer defaults.
                    If dr.HasRows Then
                        ' If several rows matched, the last one read would decide the check box
                        ' values. A NULL flag column makes GetBoolean throw, and the Catch below
                        ' handles it.
                        While dr.Read
                            Me.CheckEditRollenVerwalten.EditValue = dr.GetBoolean(0)
                            Me.CheckEditBenutzerVerwalten.EditValue = dr.GetBoolean(1)
                            Me.CheckEditIxleRenBearbeiten.EditValue = dr.GetBoolean(2)
                            Me.CheckEditGARRIBEXInhaltVerwalten.EditValue = dr.GetBoolean(3)
                            Me.CheckEditArbeitshilfenBearbeiten.EditValue = dr.GetBoolean(4)
                            Me.CheckEditArbeitshilfenZuordnen.EditValue = dr.GetBoolean(5)
                            Me.CheckEditServerEinstellen.EditValue = dr.GetBoolean(6)
                            Me.CheckEditDashboard.EditValue = dr.GetBoolean(7)
                            Me.CheckEditIxleRenVerwalten.EditValue = dr.GetBoolean(8)
                            Me.CheckEditArbeitshilfenBearbeitenUebersicht.EditValue = dr.GetBoolean(9)
                            Me.CheckEditWiederaufnahmeAendern.EditValue = dr.GetBoolean(10)
                        End While
                    End If
                    Db.Close()
                Catch ex As Exception
                    MsgBox("Fehler beim Auslesen der Profildaten")
                    ' Without the stored flags, saving would overwrite them with the defaults.
                    Me.btnNew.Enabled = False
                Finally
                    ' Close already runs on the success path, so the state check only matters when
                    ' an exception left the connection open.
                    If Db.State = ConnectionState.Open Then Db.Close()
                End Try
            End Using
        End Using
    End Sub
    Protected Overrides Function CreateFormBorderPainter() As DevExpress.Skins.XtraForm.FormPainter
        Return New MyFormPainter(Me, LookAndFeel)
    End Function

    ''' <summary>
    ''' Saves the role. An empty name, a duplicate name or any database error shows a message and
    ''' returns with the form still open, so the user can correct the input. Only a completed INSERT
    ''' or UPDATE reaches Me.Close.
    ''' </summary>
    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        Dim RollenName As String = Me.TextEditRollenNamen.Text
        ' Only a zero-length name is rejected here. A name made only of spaces passes and goes on
        ' to the duplicate check.
        If RollenName.Length = 0 Then
            MsgBox("Bitte Rollennamen eingeben.", vbInformation + vbOKOnly, "Achtung")
        Else
            Dim ConnectionString As String = My.Settings.IXLEREN_ConnectionString
            ' New-role path. This test decides on _oldProfilID alone, so a form built with the
            ' edit constructor and an id of 0 would also insert.
            If _oldProfilID = 0 Then
                ' Counts roles that already use the entered name. Any count above zero blocks the
                ' insert.
                Dim SQLstring = "select count(profil_id) from UserProfile where name = @1"
                Dim Count As Integer = 0
                Using Db As New SqlConnection(ConnectionString)
                    Using tc As New SqlCommand()
                        tc.Connection = Db
                        tc.CommandType = CommandType.Text
                        tc.CommandText = SQLstring
                        tc.Parameters.AddWithValue("@1", RollenName)
                        Try
                            Db.Open()
                            ' ExecuteScalar returns the single count value as an object, which is
                            ' converted to Integer for the test below.
                            Count = System.Convert.ToInt32(tc.ExecuteScalar)
                            Db.Close()
                        Catch ex As Exception
                            MsgBox("Fehler beim Auslesen der Profile.")
                            ' Leaving here means no insert is tried when the duplicate check
                            ' itself could not run.
                            Exit Sub
                        Finally
                            If Db.State = ConnectionState.Open Then Db.Close()
                        End Try
                    End Using
                End Using
                If Count > 0 Then
                    MsgBox("Rollennamen: " & RollenName & " bereits vorhanden." & vbNewLine & "Bitte neuen Namen eingeben.", vbInformation + vbOKOnly, "Achtung")
                    Exit Sub
                End If
                'INSERT
                Dim SQLCommandText As String = "insert into [UserProfile] ([Name],[Rollenverwalten],[Benutzerverwalten],[IxleRenbearbeiten],[GARRIBEXInhaltVerwalten],[Arbeitshilfebearbeiten],[ArbeitshilfeZuordnen],[Serverkonfigurieren],[DashboardAnsicht],[IxleRenverwalten],[ArbeitshilfebearbeitenUebersicht],[WiederaufnahmeAendern]) " &
                    "VALUES(@1,@2,@3,@4,@5,@6,@7,@8,@9,@10,@11,@12)"

                ' Parameters @2 to @12 are filled in the same order as the column list, each from
                ' the matching check box's EditValue, sent as a bit.
                Using Db As New SqlConnection(ConnectionString)
                    Using tc As New SqlCommand(SQLCommandText, Db)
                        tc.Parameters.Clear()
                        tc.Parameters.Add("@1", SqlDbType.NVarChar).Value = RollenName
                        tc.Parameters.Add("@2", SqlDbType.Bit).Value = Me.CheckEditRollenVerwalten.EditValue
                        tc.Parameters.Add("@3", SqlDbType.Bit).Value = Me.CheckEditBenutzerVerwalten.EditValue
                        tc.Parameters.Add("@4", SqlDbType.Bit).Value = Me.CheckEditIxleRenBearbeiten.EditValue
                        tc.Parameters.Add("@5", SqlDbType.Bit).Value = Me.CheckEditGARRIBEXInhaltVerwalten.EditValue
                        tc.Parameters.Add("@6", SqlDbType.Bit).Value = Me.CheckEditArbeitshilfenBearbeiten.EditValue
                        tc.Parameters.Add("@7", SqlDbType.Bit).Value = Me.CheckEditArbeitshilfenZuordnen.EditValue
                        tc.Parameters.Add("@8", SqlDbType.Bit).Value = Me.CheckEditServerEinstellen.EditValue
                        tc.Parameters.Add("@9", SqlDbType.Bit).Value = Me.CheckEditDashboard.EditValue
                        tc.Parameters.Add("@10", SqlDbType.Bit).Value = Me.CheckEditIxleRenVerwalten.EditValue
                        tc.Parameters.Add("@11", SqlDbType.Bit).Value = Me.CheckEditArbeitshilfenBearbeitenUebersicht.EditValue
                        tc.Parameters.Add("@12", SqlDbType.Bit).Value = Me.CheckEditWiederaufnahmeAendern.EditValue

                        Try
                            Db.Open()
                            tc.ExecuteNonQuery()
                            Db.Close()
                        Catch ex As Exception
                            ' The message tells the user the save failed, and Exit Sub keeps the
                            ' form open with the entered values.
                            MsgBox("Fehler beim Speicher einer neuen Rolle")
                            Exit Sub
                        Finally
                            If Db.State = ConnectionState.Open Then Db.Close()
                        End Try
                    End Using
                    Db.Close()
                End Using
            Else
                'Update
                Dim SQLstring = "select count(profil_id) from UserProfile where name = @1 and not profil_id = @ID"
                ' Edit path: the count excludes the row being edited, so keeping the current name
                ' is allowed. Example: profile 5 named "Admin" is saved unchanged, no other row
                ' has that name, so the count is 0 and the update runs. If profile 7 is also named
                ' "Admin", the count is 1 and the save is refused.
                Dim Count As Integer = 0
                Using Db As New SqlConnection(ConnectionString)
                    Using tc As New SqlCommand()
                        tc.Connection = Db
                        tc.CommandType = CommandType.Text
                        tc.CommandText = SQLstring
                        tc.Parameters.AddWithValue("@1", RollenName)
                        tc.Parameters.AddWithValue("@ID", _oldProfilID)

                        Try
                            Db.Open()
                            Count = System.Convert.ToInt32(tc.ExecuteScalar)
                            Db.Close()
                        Catch ex As Exception
                            MsgBox("Fehler beim Auslesen der Profile.")
                            Exit Sub
                        Finally
                            If Db.State = ConnectionState.Open Then Db.Close()
                        End Try
                    End Using
                End Using
                If Count > 0 Then
                    MsgBox("Rollennamen: " & RollenName & " bereits vorhanden." & vbNewLine & "Bitte neuen Namen eingeben.", vbInformation + vbOKOnly, "Achtung")
                    Exit Sub
                End If

                ' Overwrites the name and all eleven flags of the row selected by @ID, so every
                ' flag is written from the current check box state.
                Dim SQLCommandText As String = "Update [UserProfile] set [Name]=@1,[Rollenverwalten]=@2,[Benutzerverwalten]=@3,[IxleRenbearbeiten]=@4,[GARRIBEXInhaltVerwalten]=@5,[Arbeitshilfebearbeiten]=@6,[ArbeitshilfeZuordnen]=@7,[Serverkonfigurieren]=@8,[DashboardAnsicht]=@9,[IxleRenverwalten]=@10,[ArbeitshilfebearbeitenUebersicht]=@11,[WiederaufnahmeAendern]=@12 WHERE profil_id=@ID"

                Using Db As New SqlConnection(ConnectionString)
                    Using tc As New SqlCommand(SQLCommandText, Db)
                        tc.Parameters.Clear()
                        tc.Parameters.Add("@ID", SqlDbType.NVarChar).Value = _oldProfilID
                        tc.Parameters.Add("@1", SqlDbType.NVarChar).Value = RollenName
                        tc.Parameters.Add("@2", SqlDbType.Bit).Value = Me.CheckEditRollenVerwalten.EditValue
                        tc.Parameters.Add("@3", SqlDbType.Bit).Value = Me.CheckEditBenutzerVerwalten.EditValue
                        tc.Parameters.Add("@4", SqlDbType.Bit).Value = Me.CheckEditIxleRenBearbeiten.EditValue
                        tc.Parameters.Add("@5", SqlDbType.Bit).Value = Me.CheckEditGARRIBEXInhaltVerwalten.EditValue
                        tc.Parameters.Add("@6", SqlDbType.Bit).Value = Me.CheckEditArbeitshilfenBearbeiten.EditValue
                        tc.Parameters.Add("@7", SqlDbType.Bit).Value = Me.CheckEditArbeitshilfenZuordnen.EditValue
                        tc.Parameters.Add("@8", SqlDbType.Bit).Value = Me.CheckEditServerEinstellen.EditValue
                        tc.Parameters.Add("@9", SqlDbType.Bit).Value = Me.CheckEditDashboard.EditValue
                        tc.Parameters.Add("@10", SqlDbType.Bit).Value = Me.CheckEditIxleRenVerwalten.EditValue
                        tc.Parameters.Add("@11", SqlDbType.Bit).Value = Me.CheckEditArbeitshilfenBearbeitenUebersicht.EditValue
                        tc.Parameters.Add("@12", SqlDbType.Bit).Value = Me.CheckEditWiederaufnahmeAendern.EditValue
                        Try
                            Db.Open()
                            tc.ExecuteNonQuery()
                            Db.Close()
                        Catch ex As Exception
                            ' On failure the form stays open and the row keeps whatever the
                            ' database held before.
                            MsgBox("Fehler beim Update der Rolle")
                            Exit Sub
                        Finally
                            If Db.State = ConnectionState.Open Then Db.Close()
                        End Try
                    End Using
                    Db.Close()
                End Using
            End If

            ' Reached only after the duplicate check passed and the INSERT or UPDATE completed
            ' without an exception, so _Cancel stays False.
            Me.Close()

        End If

    End Sub
    ''' <summary>
    ''' Marks the dialog as cancelled before closing, so the form's owner can tell a cancel apart
    ''' from a save.
    ''' </summary>
    Private Sub BtnAbbrechen_Click(sender As Object, e As EventArgs) Handles BtnAbbrechen.Click
        _Cancel = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Keeps both buttons right-aligned and vertically centred in PanelControl1. Example: a panel
    ''' 400 wide and 50 high with two buttons 100 wide and 30 high puts Abbrechen at left 290 and
    ''' btnNew at left 170, both at top 10. Both tops are computed from BtnAbbrechen's height.
    ''' </summary>
    Private Sub frmRolleEdit_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        Me.BtnAbbrechen.Left = Me.PanelControl1.Width - Me.BtnAbbrechen.Width - 10
        Me.btnNew.Left = Me.BtnAbbrechen.Left - Me.btnNew.Width - 20
        Me.btnNew.Top = CInt((Me.PanelControl1.Height - Me.BtnAbbrechen.Height) / 2)
        Me.BtnAbbrechen.Top = CInt((Me.PanelControl1.Height - Me.BtnAbbrechen.Height) / 2)
    End Sub

    ''' <summary>
    ''' Colours the save and cancel buttons with btnOkColor and btnCancelColor when the form loads.
    ''' </summary>
    Private Sub frmRolleEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.btnNew.Appearance.BackColor = btnOkColor
        Me.BtnAbbrechen.Appearance.BackColor = btnCancelColor

    End Sub
End Class
