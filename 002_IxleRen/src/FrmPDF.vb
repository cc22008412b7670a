''' <summary>
''' Zeigt ein Arbeitspapier im PDF-Format (Arbeitshilfe.DateiPfad) im PDF-Betrachter
''' AxCoPDFXCview, schreibgeschützt, wenn verlangt. Solange das Fenster offen ist, steht es in
''' frmStart.myOpenPDF. Wo der Betrachter (ein ActiveX-Steuerelement) nicht angezeigt werden kann,
''' etwa unter Mono, meldet das Fenster dies und schließt sich wieder.
''' </summary>
Public Class FrmPDF

    Dim _myArbeitspapier As Arbeitshilfe
    Dim _schreibschutz As Boolean
    ''' <summary>
    ''' True, wenn der PDF-Betrachter hier nicht zur Verfügung steht; das Fenster schließt sich
    ''' dann nach der Meldung, sobald es angezeigt wird.
    ''' </summary>
    Dim BetrachterNichtVerfuegbar As Boolean = False

    Public Sub New(myArbeitspapier As Arbeitshilfe, schreibschutz As Boolean)
        Me._myArbeitspapier = myArbeitspapier
        Me._myArbeitspapier.AHStatus = Arbeitshilfe.DateiStatus.geöffnet
        Me._schreibschutz = schreibschutz
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        Me.Text = _myArbeitspapier.Dateiname

        ' Das Fenster des Betrachters wird hier angelegt, nicht erst beim Anzeigen: Wo kein
        ' ActiveX-Steuerelement laufen kann, wirft das eine NotSupportedException, die sonst aus
        ' Show() beim Aufrufer ankäme.
        Try
            Dim fenster As IntPtr = AxCoPDFXCview1.Handle
        Catch ex As NotSupportedException
            betrachterEntfernen()
        End Try
    End Sub

    ''' <summary>
    ''' Nimmt den nicht verwendbaren Betrachter aus dem Fenster.
    ''' </summary>
    Private Sub betrachterEntfernen()
        BetrachterNichtVerfuegbar = True
        Me.Controls.Remove(AxCoPDFXCview1)
        AxCoPDFXCview1.Dispose()
        AxCoPDFXCview1 = Nothing
    End Sub

    ''' <summary>
    ''' Öffnet die Arbeitskopie im Betrachter. Eine fehlende Datei lässt den Betrachter leer.
    ''' </summary>
    Private Sub DateiÖffnen(ByVal myPfad As String)
        AxCoPDFXCview1.ReadOnly = _schreibschutz
        If System.IO.File.Exists(myPfad) Then
            AxCoPDFXCview1.OpenDocument(myPfad)
        End If
    End Sub

    Private Sub FrmPDF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Das Fenster gilt als offen, solange es in der Liste des Hauptfensters steht.
        If frmStart.myOpenPDF IsNot Nothing AndAlso Not frmStart.myOpenPDF.Contains(Me) Then
            frmStart.myOpenPDF.Add(Me)
        End If
        If BetrachterNichtVerfuegbar Then Exit Sub
        Try
            DateiÖffnen(_myArbeitspapier.DateiPfad)
        Catch ex As Exception When TypeOf ex Is NotSupportedException OrElse TypeOf ex Is AxHost.InvalidActiveXStateException _
                OrElse TypeOf ex Is System.Runtime.InteropServices.COMException
            ' Das Steuerelement ist nicht eingerichtet (kein Betrachter installiert).
            betrachterEntfernen()
        End Try
    End Sub

    Private Sub FrmPDF_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If BetrachterNichtVerfuegbar Then
            MsgBox("Der PDF-Betrachter steht auf diesem System nicht zur Verfügung. Die Datei """ &
                   _myArbeitspapier.Dateiname & """ kann hier nicht angezeigt werden.", MsgBoxStyle.Information, "PDF")
            Me.Close()
        End If
    End Sub

    Private Sub FrmPDF_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        _myArbeitspapier.entsperreAP()
    End Sub

    Private Sub FrmPDF_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        If frmStart.myOpenPDF IsNot Nothing Then
            frmStart.myOpenPDF.Remove(Me)
        End If
    End Sub

End Class
