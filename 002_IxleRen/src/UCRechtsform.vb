' Lists the rows of the Rechtsformen table and lets the user add, edit or delete them.
' refresh_List reads ID and Rechtsform sorted by name and binds them to ListBoxControl, showing
' Rechtsform and keeping ID as the value; it runs on load and after each change. New and edit open
' frmRechtsformNewEdit modally and reload only when its DoRefreshList is 1. While a dialog or
' message box is open, the parent form is dimmed to half opacity and then restored.
Imports System.Data.SqlClient
Imports DevExpress.Office.Crypto
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native

Public Class UCRechtsform
    Private Sub UCRechtsform_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call refresh_List()
    End Sub

    Private Sub refresh_List()

        With Me
            Using myConnection As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
                myConnection.Open()

                Dim sql As String = "select ID,Rechtsform from Rechtsformen order by Rechtsform "

                Using myCommand = New SqlCommand(sql, myConnection)


                    Dim myAdapter As New SqlDataAdapter(myCommand)
                    Dim mydt As New DataTable
                    myAdapter.Fill(mydt)
                    ' Binding a new DataTable replaces the earlier list, so removed or renamed
                    ' rows vanish after each refresh.
                    .ListBoxControl.DataSource = mydt


                    .ListBoxControl.DisplayMember = "Rechtsform"
                    .ListBoxControl.ValueMember = "ID"

                End Using
            End Using

        End With

    End Sub
    ''' <summary>
    ''' Lays the buttons out right to left from the control's right edge. For example, with width
    ''' 800 and 100-wide buttons: BtnAbbrechen at 670, BtnDelete at 670-100-10-200=360, BtnEdit at
    ''' 250, BtnNew at 140; the extra 200 sets delete apart from cancel.
    ''' </summary>
    Private Sub UC_Rechtsform_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Dim rand = 30
        Dim freier_raum = 10


        BtnAbbrechen.Left = Width - BtnAbbrechen.Width - rand
        BtnDelete.Left = BtnAbbrechen.Left - BtnDelete.Width - freier_raum - 200
        BtnEdit.Left = BtnDelete.Left - BtnEdit.Width - freier_raum
        BtnNew.Left = BtnEdit.Left - BtnNew.Width - freier_raum
    End Sub


    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click

        ' With no selection, no question is shown and the database is not touched.
        If ListBoxControl.SelectedItems.Count = 0 Then
            Exit Sub
        End If

        ParentForm.Opacity = 0.5

        Dim ergebnis = MsgBox("Wollen Sie wirklich diese Rechtsform löschen?", MsgBoxStyle.OkCancel, "Frage")

        If ergebnis = MsgBoxResult.Ok Then

            Using myCon As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
                myCon.Open()
                Dim sql = "delete from Rechtsformen where ID = @ID"
                Using myCmd As New SqlCommand(sql, myCon)
                    myCmd.Parameters.AddWithValue("@ID", ListBoxControl.SelectedItem(0).ToString)
                    myCmd.ExecuteScalar()
                End Using
            End Using
            Call refresh_List()
        End If

        ParentForm.Opacity = 1
    End Sub

    Private Sub BtnAbbrechen_Click(sender As Object, e As EventArgs) Handles BtnAbbrechen.Click
        ParentForm.Close()
    End Sub

    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click

        Dim neu As New frmRechtsformNewEdit
        neu.StartPosition = FormStartPosition.CenterParent

        ParentForm.Opacity = 0.5
        neu.ShowDialog()

        If neu.DoRefreshList = 1 Then
            Call refresh_List()
        End If
        neu.Dispose()

        ParentForm.Opacity = 1
    End Sub

    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click

        ' Passes the selected ID from ValueMember and its shown text to the dialog.
        Dim neu As New frmRechtsformNewEdit(CInt(ListBoxControl.SelectedValue), ListBoxControl.GetItemText(ListBoxControl.SelectedItem))
        neu.StartPosition = FormStartPosition.CenterParent

        ParentForm.Opacity = 0.5
        neu.ShowDialog()

        If neu.DoRefreshList = 1 Then
            Call refresh_List()
        End If

        neu.Dispose()
        ParentForm.Opacity = 1
    End Sub


End Class
