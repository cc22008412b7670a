''' <summary>
''' Zeigt und bearbeitet ein Arbeitspapier im Excel-Format (.xls/.xlsx) im SpreadsheetControl, das
''' Gegenstück zu FrmWord für Tabellen. Die Datei ist die Arbeitskopie des Arbeitspapiers
''' (Arbeitshilfe.DateiPfad); gespeichert wird über den Speicherweg des Arbeitspapiers.
''' Solange das Fenster offen ist, steht es in frmStart.myOpenExcel.
''' </summary>
Public Class FrmExcel

    Dim _myArbeitspapier As Arbeitshilfe
    Dim _schreibschutz As Boolean
    Dim abbrechen As Boolean = True
    ''' <summary>
    ''' Wird vom Speichern-Dialog gesetzt; dann schließt sich das Fenster beim nächsten Aktivieren.
    ''' </summary>
    Public _schliessen As Boolean = False

    ''' <summary>
    ''' Wie FrmWord(Arbeitshilfe, Boolean): das Arbeitspapier wird weder gesperrt noch wird die
    ''' Sperre erneuert. Mit schreibschutz ist die Tabelle schreibgeschützt und die Befehlsleiste
    ''' ausgeblendet.
    ''' </summary>
    Public Sub New(myArbeitspapier As Arbeitshilfe, schreibschutz As Boolean)
        Me._myArbeitspapier = myArbeitspapier
        Me._myArbeitspapier.AHStatus = Arbeitshilfe.DateiStatus.geöffnet
        Me._schreibschutz = schreibschutz
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        If schreibschutz = True Then
            Me.SpreadsheetControl1.ReadOnly = True
            Me.PanelControlBefehle.Visible = False
        End If

        Me.Text = _myArbeitspapier.Dateiname

        DateiÖffnen(_myArbeitspapier.DateiPfad)
    End Sub

    ''' <summary>
    ''' Lädt die Arbeitskopie; eine fehlende Datei lässt die Tabelle leer.
    ''' </summary>
    Private Sub DateiÖffnen(ByVal myPfad As String)
        If System.IO.File.Exists(myPfad) Then
            SpreadsheetControl1.LoadDocument(myPfad)
        End If
        ' Das Öffnen zählt nicht als ungespeicherte Änderung.
        SpreadsheetControl1.Modified = False
    End Sub

    ''' <summary>
    ''' Speichert die Tabelle in die Arbeitskopie und fragt wie FrmWord im Speichern-Dialog nach
    ''' Kommentar und Wiederaufnahme; ist das Arbeitspapier danach gespeichert, geht es über
    ''' Arbeitshilfe.SaveDocinDB in die Datenbank.
    ''' </summary>
    Private Sub BtnSpeichern_Click(sender As Object, e As EventArgs) Handles BtnSpeichern.Click
        If _schreibschutz Then Exit Sub
        Try
            ' Nur Excel-Dateien werden hier gespeichert.
            If _myArbeitspapier.DateiEndung.ToLower <> "xls" And _myArbeitspapier.DateiEndung.ToLower <> "xlsx" Then Exit Sub

            SpreadsheetControl1.SaveDocument(_myArbeitspapier.DateiPfad)
            _myArbeitspapier.AHStatus = Arbeitshilfe.DateiStatus.geöffnet

            Dim myFrmSave As New FrmSave(_myArbeitspapier, abbrechen, _schliessen)
            myFrmSave.ShowDialog()
            _schliessen = myFrmSave.abspeichern

            If _myArbeitspapier.AHStatus = Arbeitshilfe.DateiStatus.gespeichert Then
                _myArbeitspapier.LetzteAenderungAM = Date.Now
                _myArbeitspapier.LetzteAenderungVON = _myArbeitspapier.GeöffnetVon
                _myArbeitspapier.SaveDocinDB()
                SpreadsheetControl1.Modified = False
            End If
            ' "Speichern und freigeben" im Dialog schließt das Fenster.
            If _schliessen = True Then Me.Close()
        Catch ex As Exception
            My.Application.Log.WriteEntry(Now.ToString("dd.MM.yyyy HH:mm") + " - Fehler beim Speichern FrmExcel (" + ex.Message + ")", TraceEventType.Error)
            MsgBox("Fehler beim Speichern der Datei (Fehler:" & ex.Message & ").", MsgBoxStyle.Critical, "Fehler")
        End Try
    End Sub

    Private Sub FrmExcel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BtnSpeichern.Appearance.BackColor = btnOkColor
        ' Das Fenster gilt als offen, solange es in der Liste des Hauptfensters steht.
        If frmStart.myOpenExcel IsNot Nothing AndAlso Not frmStart.myOpenExcel.Contains(Me) Then
            frmStart.myOpenExcel.Add(Me)
        End If
    End Sub

    Private Sub FrmExcel_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If _schliessen = True Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Gibt das Arbeitspapier frei und fragt bei ungespeicherten Änderungen einer bearbeitbaren
    ''' Tabelle, ob ohne Speichern geschlossen werden soll.
    ''' </summary>
    Private Sub FrmExcel_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        _myArbeitspapier.entsperreAP()
        If SpreadsheetControl1.ReadOnly = True Then
            e.Cancel = False
        ElseIf SpreadsheetControl1.Modified = True And _myArbeitspapier.AHStatus = Arbeitshilfe.DateiStatus.geöffnet Then
            Dim auswahl As MsgBoxResult = MsgBox("Die Datei ohne Änderungen schließen?", MsgBoxStyle.OkCancel, "Achtung")
            e.Cancel = auswahl <> MsgBoxResult.Ok
        End If
    End Sub

    Private Sub FrmExcel_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        If frmStart.myOpenExcel IsNot Nothing Then
            frmStart.myOpenExcel.Remove(Me)
        End If
    End Sub

End Class
