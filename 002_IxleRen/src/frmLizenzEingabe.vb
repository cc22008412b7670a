' Collects a licensee name and an activation code, then either registers the product or resets the
' stored license. On load, the license code box is filled from getRegKey, and the fonts and button
' colors are set. The sign-in button checks the fields, stores the name in meineLizenz and passes
' the activation code to lizenzSpeichern. A code of ten zeros, after two confirmations, deletes
' every row of LicVersion and calls versionCheck(False). Any other code longer than three
' characters goes to softwareRegistrieren.
Imports System.Data.SqlClient
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins
Imports DevExpress.Skins.XtraForm
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors


Public Class frmLizenzEingabe
    Private Sub Button2_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub BtnAnmelden_Click(sender As Object, e As EventArgs) Handles BtnAnmelden.Click
        If (txtLizenznehmer.Text.Length < 1 Or txtLizenzcode.Text.Length < 0 Or txtFreischaltcode.Text.Length < 1) Then
            MsgBox("Bitte prüfen Sie alle Felder auf korrekte Eingabe.", MsgBoxStyle.Critical)
        Else
            ' The name is stored before registration runs, so it stays set even when
            ' softwareRegistrieren later returns False.
            meineLizenz.Name = txtLizenznehmer.Text
            lizenzSpeichern(txtFreischaltcode.Text)
        End If
    End Sub
    Private Sub frmLizenzEingabe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' One Font instance is shared by all three captions and all three editors.
        Dim myFont As New Font(New FontFamily("Verdana"), 11, FontStyle.Regular)
        txtLizenzcode.Font = myFont
        LayoutControlItem1.AppearanceItemCaption.Font = myFont
        LayoutControlItem2.AppearanceItemCaption.Font = myFont
        LayoutControlItem3.AppearanceItemCaption.Font = myFont
        txtLizenzcode.Font = myFont
        txtLizenznehmer.Font = myFont
        txtFreischaltcode.Font = myFont
        txtLizenzcode.Text = getRegKey()
        BtnAnmelden.Appearance.BackColor = btnOkColor
        BtnAbbrechen.Appearance.BackColor = btnCancelColor
    End Sub
    Public Sub lizenzSpeichern(myFreischaltcode As String)
        'On Error Resume Next
        Dim isOk As Boolean = False
        Dim connIxleRen As String = My.Settings.IXLEREN_ConnectionString
        ' A code of exactly ten zeros is the reset path, and it needs both dialogs confirmed.
        If myFreischaltcode = "0000000000" Then
            If MsgBox("Möchten Sie die Lizenz wirklich zurücksetzen?", vbYesNo + vbQuestion) = vbYes Then
                If MsgBox("Danach ist eine erneute Freischaltung notwendig!", vbOKCancel + vbCritical) = vbOK Then
                    Dim strSQL As String = "delete from LicVersion"
                    Using conn As New SqlConnection(connIxleRen)
                        conn.Open()
                        Using cmd As New SqlCommand(strSQL, conn)
                            cmd.ExecuteNonQuery()
                        End Using
                        conn.Close()
                    End Using
                    MsgBox("Die Lizenz wurde zurückgesetzt. Bitte registrieren Sie Ihr Produkt erneut.", vbInformation)
                    ' The return value of getRegKey is discarded here, and the call happens only
                    ' when regNumber has fewer than two characters.
                    If meineLizenz.regNumber.Length < 2 Then getRegKey()
                    versionCheck(False)
                End If
            End If
        Else

            ' Codes of three characters or fewer do nothing and leave the form open, as does a
            ' failed registration.
            If myFreischaltcode.Length > 3 Then
                If softwareRegistrieren(myFreischaltcode) Then
                    MsgBox("Produkt wurde erfolgreich lizensiert.", MsgBoxStyle.Information)
                    Me.Close()
                End If
            Else
            End If
        End If
    End Sub
    ''' <summary>
    ''' The border is drawn by MyFormPainter using this form's LookAndFeel.
    ''' </summary>
    Protected Overrides Function CreateFormBorderPainter() As FormPainter
        Return New MyFormPainter(Me, LookAndFeel)
    End Function

    Private Sub BtnAbbrechen_Click(sender As Object, e As EventArgs) Handles BtnAbbrechen.Click
        Me.Close()
    End Sub
End Class
