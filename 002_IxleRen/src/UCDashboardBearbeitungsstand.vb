''' <summary>
''' Ansicht "Bearbeitungsstand" (Ribbon GARRIBEX Dashboard): zeigt das Dashboard
''' Win_Dashboards.Dashboard1 mit dem Bearbeitungsstand der Prozesse im DashboardViewer.
''' </summary>
Public Class UCDashboardBearbeitungsstand

    Public Sub New()
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        ' Das Dashboard wird erst beim ersten refreshDashboard geladen, damit das Anlegen der
        ' Ansicht beim Start des Hauptfensters noch keine Abfrage an die Datenbank schickt.
    End Sub

    ''' <summary>
    ''' Lädt die Daten des Dashboards neu. Beim ersten Aufruf wird das Dashboard angelegt (das lädt
    ''' seine Daten), danach werden nur die Abfragen der Datenquellen erneut ausgeführt. Die
    ''' Verbindung setzt Dashboard1 im Ereignis ConfigureDataConnection.
    ''' </summary>
    Public Sub refreshDashboard()
        If DashboardViewer1.Dashboard Is Nothing Then
            DashboardViewer1.Dashboard = New Win_Dashboards.Dashboard1()
        Else
            DashboardViewer1.ReloadData()
        End If
    End Sub

    Private Sub UCDashboardBearbeitungsstand_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Dock = DockStyle.Fill
    End Sub

End Class
