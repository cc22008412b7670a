' Main window that asks for a login in a modal dialog the first time it is shown and records its
' window state, location and size in My.Settings when it closes. The toolbar item handlers either
' call the empty clearAll routine or do nothing. The four view fields are created together with
' the form.
Imports DevExpress.XtraEditors
Public Class Start
    ''' <summary>
    ''' These instances are built when the form is constructed, before the Load and Shown handlers
    ''' run.
    ''' </summary>
    Dim AnzeigeListeGARRIBEX As New UCArbeitshilfenEdit
    Dim StammdatenFormular As New frmStammdaten
    Dim AnzeigeListeBenutzer As New UCBenutzerListe
    Dim AnzeigeListeGARRIBEXBearbeiten As New UCTCMSEdit

    Private Sub clearAll()
    End Sub


    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub


    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Saving these values in FormClosing captures the window as it was at the moment the user
        ' closed it.
        My.Settings.F1State = Me.WindowState
        My.Settings.F1Location = Me.Location
        My.Settings.F1Size = Me.Size

    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        clearAll()

    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick

    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        clearAll()

    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        clearAll()
    End Sub

    ''' <summary>
    ''' Shown is raised only the first time the form is displayed, so the login prompt appears once
    ''' per form instance.
    ''' </summary>
    Private Sub frmHome_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim frmLoginFormular As New frmLogin()

        ' ShowDialog blocks here until the login form closes. A form shown modally is not disposed
        ' when it closes, so the following Dispose call releases it.
        frmLoginFormular.ShowDialog()
        frmLoginFormular.Dispose()
        Exit Sub
    End Sub

    Private Sub BarButtonItem11_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem11.ItemClick
        clearAll()

    End Sub
End Class
