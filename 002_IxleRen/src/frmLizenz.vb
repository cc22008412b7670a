' Shows the current license (licensee, serial number, user count) from the shared meineLizenz
' object and lets the user enter an unlock code. Load styles the labels, layout items and buttons
' with shared fonts and colors. The submit click checks the code's length and passes it to
' lizenzSpeichern. A code of ten zeros, after two confirmations, deletes the stored license rows
' and then runs the registration and version checks again.
Imports System.Reflection.Emit
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Button
Imports DevExpress.Utils
Imports System.Data.SqlClient

Public Class frmLizenz

    Protected Overrides Function CreateFormBorderPainter() As DevExpress.Skins.XtraForm.FormPainter
        Return New MyFormPainter(Me, Me.LookAndFeel)
    End Function

    ''' <summary>
    ''' Copies the license fields into labels and applies shared styling, fixing several items at a
    ''' height of 50 so the rows line up.
    ''' </summary>
    Private Sub frmLizenz_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblModulGARRIBEX.Font = stdFont
        lblLizenznehmer.Font = stdFont
        lblSeriennummer.Font = stdFont
        lblBenutzeranzahl.Font = stdFont

        Label1.Font = stdFont
        Label2.Font = stdFont
        Label3.Font = stdFont
        Label3.Height = 50
        lblSeriennummer.Height = 50
        Label4.Font = stdFont
        LayoutControlItem6.AppearanceItemCaption.Font = stdFont

        lblLizenznehmer.Text = meineLizenz.Name
        lblSeriennummer.Text = meineLizenz.regNumber
        lblBenutzeranzahl.Text = meineLizenz.licUser.ToString


        txtFreischaltcode.Font = stdFont

        LayoutControlItem11.Height = 50
        LayoutControlItem3.Height = 50
        LayoutControlItem4.Height = 50
        LayoutControlItem5.Height = 50
        LayoutControlItem6.Height = 50
        LayoutControlItem9.Height = 50

        BtnAnmelden.Appearance.BackColor = btnOkColor
        BtnAnmelden.Appearance.ForeColor = btnOKForeColor
        BtnAnmelden.Appearance.Font = btndFontOK

        btnSchliessen.Appearance.BackColor = btnOkColor
        btnSchliessen.Appearance.ForeColor = btnOKForeColor
        btnSchliessen.Appearance.Font = btndFontOK

        lblInfo.AppearanceItemCaption.Font = stdFontInfo
        lblInfoInhalt.Font = stdFont

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles BtnAnmelden.Click

        ' Only the length is checked here: "1234" shows the error, while "12345" goes on to
        ' lizenzSpeichern.
        If txtFreischaltcode.Text.Length < 5 Then
            MsgBox("Bitte Prüfen alle Felder auf korrekte Eingaben.", MsgBoxStyle.Critical)
        Else
            lizenzSpeichern(txtFreischaltcode.Text)
        End If

    End Sub


    Sub lizenzSpeichern(ByVal myFreischaltcode As String)

        Dim Lizenzbefehl As Boolean = False
        Dim connectionString As String = My.Settings.IXLEREN_ConnectionString

        ' Reads the text box rather than the parameter, so both hold the same value only when
        ' called from the click handler.
        If txtFreischaltcode.Text = "0000000000" Then

            If MsgBox("Möchten Sie die Lizenz wirklich zurücksetzen?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If MsgBox("Danach ist eine erneute Freischaltung notwendig!", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical) = MsgBoxResult.Ok Then


                    ' There is no WHERE clause, so every row in LicVersion is removed.
                    Dim query = "delete from LicVersion"
                    Using con As New SqlConnection(connectionString)
                        con.Open()
                        Using cmd As New SqlCommand(query, con)
                            cmd.ExecuteNonQuery()
                        End Using
                        con.Close()
                    End Using

                    MsgBox("Die Lizenz wurde zurückgesetzt. Bitte registrieren Sie Ihr Produkt erneut.", MsgBoxStyle.Information)
                    ' A new registration key is requested only when the serial number is shorter
                    ' than two characters.
                    If meineLizenz.regNumber.Length < 2 Then
                        getRegKey()
                    End If

                    versionCheck(False)
                Else
                    ' Cancelling the second dialog leaves the database untouched.
                    Exit Sub
                End If
            End If


        Else

        End If

    End Sub

    Private Sub frmLizenz_Resize(sender As Object, e As EventArgs) Handles Me.Resize

        ' Keeps the close button 10 pixels from the panel's right edge. For a panel 60 high and a
        ' button 30 high, Top becomes 30 - 15 = 15, which centers it vertically.
        Me.btnSchliessen.Left = Me.PanelControl1.Width - Me.btnSchliessen.Width - 10
        Me.btnSchliessen.Top = Me.PanelControl1.Height / 2 - Me.btnSchliessen.Height / 2

    End Sub

    Private Sub btnAbbrechen_Click_1(sender As Object, e As EventArgs) Handles btnSchliessen.Click
        Me.Close()
    End Sub

End Class
