Imports System.Data.SqlClient
Imports System.IO
Imports DevExpress.Skins.XtraForm

''' <summary>
''' Spielt eine neue Vorlage aus einer Datei in die Tabelle [Vorlagen] ein ("Einspielen") oder
''' bearbeitet den Eintrag einer vorhandenen Vorlage ("Eintrag bearbeiten"). Beim Bearbeiten kann
''' zusätzlich eine neue Datei gewählt werden; ihr Inhalt wird über Vorlage.SaveDocinDB gespeichert.
''' </summary>
Public Class frmVorlageNeu

    ''' <summary>
    ''' Die bearbeitete Vorlage; Nothing beim Einspielen einer neuen Vorlage.
    ''' </summary>
    Private _Vorlage As Vorlage
    Private _NeuAnlegen As Boolean = True
    ''' <summary>
    ''' Dateiendung mit Punkt (".docx"), wie sie in [Vorlagen].[Endung] steht.
    ''' </summary>
    Private _Endung As String = String.Empty
    ''' <summary>
    ''' True, sobald gespeichert wurde; Abbrechen und Fehler lassen es auf False.
    ''' </summary>
    Friend FireOk As Boolean = False

    ''' <summary>
    ''' Neue Vorlage einspielen.
    ''' </summary>
    Public Sub New()
        _NeuAnlegen = True
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        Me.Text = "VORLAGE EINSPIELEN"
        BtnAnlegen.Text = "ANLEGEN"
        ComboBoxEditArt.SelectedIndex = 0
        CheckEditFreigegeben.Checked = True
    End Sub

    ''' <summary>
    ''' Den Eintrag der übergebenen Vorlage bearbeiten. Die Vorlage hat Dateiname, Anzeigename und
    ''' ihre Arbeitskopie schon geladen; die übrigen Spalten werden hier gelesen.
    ''' </summary>
    Public Sub New(myVorlage As Vorlage)
        _Vorlage = myVorlage
        _NeuAnlegen = False
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        Me.Text = "VORLAGE BEARBEITEN"
        BtnAnlegen.Text = "ÄNDERN"
        LabelControlDatei.Text = "Neue Datei:"
        TextEditAnzeigename.Text = _Vorlage.Anzeigename
        TextEditDateiname.Text = _Vorlage.Dateiname
        _Endung = Path.GetExtension(_Vorlage.Dateiname)
        ComboBoxEditArt.SelectedIndex = 0
        ladeVorlagenEintrag()
    End Sub

    Protected Overrides Function CreateFormBorderPainter() As FormPainter
        Return New MyFormPainter(Me, LookAndFeel)
    End Function

    ''' <summary>
    ''' Liest Art, Endung, Version, Kommentar, Sortierung und Freigabe der Vorlage _Vorlage.DateiID.
    ''' Leere Spalten (NULL) lassen die Vorbelegung stehen.
    ''' </summary>
    Private Sub ladeVorlagenEintrag()
        Dim sql As String = "Select [Art],[Endung],[VersionUp],[VersionLo],[Kommentar],[Sortierung],[istFreigegeben] from [Vorlagen] where ID=@ID"
        Try
            Using connection As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
                Using command As New SqlCommand(sql, connection)
                    command.Parameters.Add("@ID", SqlDbType.Int).Value = _Vorlage.DateiID
                    connection.Open()
                    Using reader As SqlDataReader = command.ExecuteReader()
                        If reader.Read() Then
                            ' Art 0 ist Arbeitshilfe, 1 Regelung (wie in UCVorlagen angezeigt).
                            If Not reader.IsDBNull(0) Then ComboBoxEditArt.SelectedIndex = If(CInt(reader(0)) = 1, 1, 0)
                            If Not reader.IsDBNull(1) AndAlso CStr(reader(1)).Length > 0 Then _Endung = CStr(reader(1))
                            If Not reader.IsDBNull(2) Then TextEditVersionMajor.Text = CStr(reader(2))
                            If Not reader.IsDBNull(3) Then TextEditVersionMinor.Text = CStr(reader(3))
                            If Not reader.IsDBNull(4) Then MemoEditKommentar.Text = CStr(reader(4))
                            If Not reader.IsDBNull(5) Then TextEditSortierung.Text = CStr(reader(5))
                            If Not reader.IsDBNull(6) Then CheckEditFreigegeben.Checked = CBool(reader(6))
                        End If
                    End Using
                End Using
            End Using
        Catch ex As Exception
            MsgBox("Fehler beim Einlesen der Vorlage (Fehler:" & ex.Message & ").", MsgBoxStyle.Critical, "Fehler")
        End Try
    End Sub

    Private Sub frmVorlageNeu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BtnAbbrechen.Appearance.BackColor = btnCancelColor
        BtnAnlegen.Appearance.BackColor = btnOkColor
        For Each feld As Control In New Control() {TextEditPath, TextEditAnzeigename, TextEditDateiname, ComboBoxEditArt,
                TextEditVersionMajor, TextEditVersionMinor, TextEditSortierung, MemoEditKommentar, CheckEditFreigegeben,
                LabelControlDatei, LabelControlAnzeigename, LabelControlDateiname, LabelControlArt, LabelControlVersion,
                LabelControlPunkt, LabelControlSortierung, LabelControlKommentar}
            feld.Font = stdFont
        Next
    End Sub

    Private Sub SimpleButtonDatei_Click(sender As Object, e As EventArgs) Handles SimpleButtonDatei.Click
        openDiag()
    End Sub

    ''' <summary>
    ''' Datei wählen. Beim Einspielen werden Anzeigename und Dateiname aus dem Dateinamen vorbelegt;
    ''' ein Name auf _AH oder _RE setzt die Art.
    ''' </summary>
    Private Sub openDiag()
        Using nOpenDialog As New OpenFileDialog
            nOpenDialog.Filter = "Word Dateien (*.doc,*.docx)|*.doc;*.docx"
            nOpenDialog.Filter &= "|Excel Dateien (*.xls,*.xlsx)|*.xls;*.xlsx"
            nOpenDialog.Filter &= "|PDF Dateien (*.pdf)|*.pdf"
            nOpenDialog.Filter &= "|Alle Dateien (*.*)|*.*"
            nOpenDialog.FilterIndex = 1
            nOpenDialog.RestoreDirectory = True

            If nOpenDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                dateiUebernehmen(nOpenDialog.FileName)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Übernimmt den Pfad der gewählten Datei in das Formular.
    ''' </summary>
    Private Sub dateiUebernehmen(ByVal dateiPfad As String)
        TextEditPath.Text = dateiPfad
        If _NeuAnlegen Then
            Dim nameOhneEndung As String = Path.GetFileNameWithoutExtension(dateiPfad)
            TextEditAnzeigename.Text = nameOhneEndung
            TextEditDateiname.Text = Path.GetFileName(dateiPfad)
            If nameOhneEndung.EndsWith("_AH", StringComparison.Ordinal) Then
                ComboBoxEditArt.SelectedIndex = 0
            ElseIf nameOhneEndung.EndsWith("_RE", StringComparison.Ordinal) Then
                ComboBoxEditArt.SelectedIndex = 1
            End If
        Else
            ' Eine neue Datei mit anderer Endung ändert auch die Endung des Dateinamens.
            TextEditDateiname.Text = Path.GetFileNameWithoutExtension(TextEditDateiname.Text) & Path.GetExtension(dateiPfad)
        End If
    End Sub

    Private Sub BtnAbbrechen_Click(sender As Object, e As EventArgs) Handles BtnAbbrechen.Click
        FireOk = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Legt die Vorlage an oder speichert den geänderten Eintrag. Fehlende Angaben und
    ''' Datenbankfehler werden gemeldet; das Formular bleibt dann offen.
    ''' </summary>
    Private Sub BtnAnlegen_Click(sender As Object, e As EventArgs) Handles BtnAnlegen.Click
        Dim anzeigename As String = TextEditAnzeigename.Text.Trim()
        Dim dateiPfad As String = TextEditPath.Text.Trim()
        Dim versionUp As Integer
        Dim versionLo As Integer

        '------------------ Überprüfungen -----------------------------------------------------------
        If _NeuAnlegen AndAlso Not File.Exists(dateiPfad) Then
            MsgBox("Bitte eine vorhandene Datei wählen.", MsgBoxStyle.Exclamation, "Vorlage")
            Exit Sub
        End If
        If Not _NeuAnlegen AndAlso dateiPfad.Length > 0 AndAlso Not File.Exists(dateiPfad) Then
            MsgBox("Die gewählte Datei ist nicht vorhanden.", MsgBoxStyle.Exclamation, "Vorlage")
            Exit Sub
        End If
        If anzeigename.Length = 0 Then
            MsgBox("Bitte einen Anzeigenamen eingeben.", MsgBoxStyle.Exclamation, "Vorlage")
            Exit Sub
        End If
        If Not Integer.TryParse(TextEditVersionMajor.Text, versionUp) Or Not Integer.TryParse(TextEditVersionMinor.Text, versionLo) Then
            MsgBox("Die Version muss aus zwei ganzen Zahlen bestehen.", MsgBoxStyle.Exclamation, "Vorlage")
            Exit Sub
        End If

        ' Die Endung kommt von der (neuen) Datei, sonst bleibt die gespeicherte.
        If dateiPfad.Length > 0 Then _Endung = Path.GetExtension(dateiPfad)
        ' [Dateiname] trägt die Endung, denn Vorlage liest die Endung aus dem Dateinamen.
        Dim dateiname As String = TextEditDateiname.Text.Trim()
        If dateiname.Length = 0 Then dateiname = anzeigename
        If Path.GetExtension(dateiname).Length = 0 Then dateiname &= _Endung

        Dim kuerzel As String = String.Empty
        If frmStart.angemeldeterBenutzer IsNot Nothing Then kuerzel = frmStart.angemeldeterBenutzer.Kuerzel

        Try
            If _NeuAnlegen Then
                vorlageEinspielen(GetFile(dateiPfad), anzeigename, dateiname, versionUp, versionLo, kuerzel)
            Else
                If dateiPfad.Length > 0 Then
                    ' Der Inhalt geht über die Arbeitskopie der Vorlage in die Datenbank.
                    File.Copy(dateiPfad, _Vorlage.Dateipfad, True)
                    _Vorlage.SaveDocinDB()
                End If
                vorlagenEintragAendern(anzeigename, dateiname, versionUp, versionLo, kuerzel, dateiPfad.Length > 0)
            End If
        Catch ex As Exception
            MsgBox("Fehler beim Speichern der Vorlage (Fehler:" & ex.Message & ").", MsgBoxStyle.Critical, "Fehler")
            Exit Sub
        End Try

        FireOk = True
        frmStart.UCVorlagen_refresh()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fügt die neue Vorlage mit ihrem Dateiinhalt in [Vorlagen] ein.
    ''' </summary>
    Private Sub vorlageEinspielen(daten As Byte(), anzeigename As String, dateiname As String, versionUp As Integer, versionLo As Integer, kuerzel As String)
        Dim sql As String = "insert into [Vorlagen]([Daten],[Anzeigename],[Art],[Dateiname],[Endung],[Eingespielt],[VersionUp],[VersionLo],[Kommentar],[Erstellt am],[Erstellt von],[letzteAenderung am],[letzteAenderung von],[istFreigegeben],[Sortierung])" &
            " VALUES(@1,@2,@3,@4,@5,@6,@7,@8,@9,@10,@11,@12,@13,@14,@15)"
        Dim jetzt As Date = Now()
        Using connection As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            connection.Open()
            Using command As New SqlCommand(sql, connection)
                command.Parameters.Add("@1", SqlDbType.Image, daten.Length).Value = daten
                command.Parameters.Add("@2", SqlDbType.NVarChar).Value = anzeigename
                command.Parameters.Add("@3", SqlDbType.Int).Value = Math.Max(ComboBoxEditArt.SelectedIndex, 0)
                command.Parameters.Add("@4", SqlDbType.NVarChar).Value = dateiname
                command.Parameters.Add("@5", SqlDbType.NVarChar).Value = _Endung
                command.Parameters.Add("@6", SqlDbType.DateTime).Value = jetzt
                command.Parameters.Add("@7", SqlDbType.Int).Value = versionUp
                command.Parameters.Add("@8", SqlDbType.Int).Value = versionLo
                command.Parameters.Add("@9", SqlDbType.NVarChar).Value = MemoEditKommentar.Text
                command.Parameters.Add("@10", SqlDbType.DateTime).Value = jetzt
                command.Parameters.Add("@11", SqlDbType.NVarChar).Value = kuerzel
                command.Parameters.Add("@12", SqlDbType.DateTime).Value = jetzt
                command.Parameters.Add("@13", SqlDbType.NVarChar).Value = kuerzel
                command.Parameters.Add("@14", SqlDbType.Bit).Value = CheckEditFreigegeben.Checked
                command.Parameters.Add("@15", SqlDbType.NVarChar).Value = TextEditSortierung.Text
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Schreibt die Angaben des Eintrags _Vorlage.DateiID zurück. Mit neueDatei wird auch
    ''' [Eingespielt] auf jetzt gesetzt (den Inhalt hat SaveDocinDB schon geschrieben).
    ''' </summary>
    Private Sub vorlagenEintragAendern(anzeigename As String, dateiname As String, versionUp As Integer, versionLo As Integer, kuerzel As String, neueDatei As Boolean)
        Dim sql As String = "Update [Vorlagen] set [Anzeigename]=@1,[Art]=@2,[Dateiname]=@3,[Endung]=@4,[VersionUp]=@5,[VersionLo]=@6,[Kommentar]=@7," &
            "[Sortierung]=@8,[istFreigegeben]=@9,[letzteAenderung am]=@10,[letzteAenderung von]=@11"
        If neueDatei Then sql &= ",[Eingespielt]=@10"
        sql &= " where ID=@ID"
        Using connection As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            connection.Open()
            Using command As New SqlCommand(sql, connection)
                command.Parameters.Add("@ID", SqlDbType.Int).Value = _Vorlage.DateiID
                command.Parameters.Add("@1", SqlDbType.NVarChar).Value = anzeigename
                command.Parameters.Add("@2", SqlDbType.Int).Value = Math.Max(ComboBoxEditArt.SelectedIndex, 0)
                command.Parameters.Add("@3", SqlDbType.NVarChar).Value = dateiname
                command.Parameters.Add("@4", SqlDbType.NVarChar).Value = _Endung
                command.Parameters.Add("@5", SqlDbType.Int).Value = versionUp
                command.Parameters.Add("@6", SqlDbType.Int).Value = versionLo
                command.Parameters.Add("@7", SqlDbType.NVarChar).Value = MemoEditKommentar.Text
                command.Parameters.Add("@8", SqlDbType.NVarChar).Value = TextEditSortierung.Text
                command.Parameters.Add("@9", SqlDbType.Bit).Value = CheckEditFreigegeben.Checked
                command.Parameters.Add("@10", SqlDbType.DateTime).Value = Now()
                command.Parameters.Add("@11", SqlDbType.NVarChar).Value = kuerzel
                command.ExecuteNonQuery()
            End Using
        End Using
        _Vorlage.Anzeigename = anzeigename
        _Vorlage.Dateiname = dateiname
        _Vorlage.Kommentar = MemoEditKommentar.Text
    End Sub

End Class
