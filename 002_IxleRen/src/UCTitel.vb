' Lists the rows of the Titel table in a list box and lets the user create, edit, delete or close.
' refresh_List reloads the list on load, after a confirmed delete and after a dialog sets
' DoRefreshList to 1. New and edit open frmTitelNewEdit modally, with the parent form dimmed to
' half opacity until it closes.
Imports System.Data.SqlClient

Public Class UCTitel

    Private Sub UCTitel_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Dim y_abstand = 30
        Dim x_abstand = 10
        ' Buttons are placed leftwards from the right edge: with width 800 and 75-wide buttons,
        ' Abbrechen sits at 695 and Delete at 695-75-10-200 = 410, leaving an extra 200 gap.
        BtnAbbrechen.Left = Me.Width - BtnAbbrechen.Width - y_abstand
        BtnDelete.Left = BtnAbbrechen.Left - BtnDelete.Width - x_abstand - 200
        BtnEdit.Left = BtnDelete.Left - BtnEdit.Width - x_abstand
        BtnNew.Left = BtnEdit.Left - BtnNew.Width - x_abstand
    End Sub
    Friend Sub refresh_List()
        Using Connection As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
            Connection.Open()
            Using cmd As New SqlCommand("select ID,Titel from Titel", Connection)
                Dim sqlDataAdapter As New SqlDataAdapter(cmd)
                Dim dataTable As New DataTable()
                sqlDataAdapter.Fill(dataTable)
                ' Titel is shown while SelectedValue yields ID, which BtnEdit_Click passes to the
                ' dialog.
                ListBoxControl.DataSource = dataTable
                ListBoxControl.DisplayMember = "Titel"
                ListBoxControl.ValueMember = "ID"
            End Using
        End Using
    End Sub
    Private Sub UCTitel_Load(sender As Object, e As EventArgs) Handles Me.Load
        refresh_List()
    End Sub
    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        ' With no selection the handler returns before dimming, so opacity stays unchanged.
        If ListBoxControl.SelectedItems.Count = 0 Then Exit Sub
        ParentForm.Opacity = 0.5
        If MsgBox("Wollen Sie wirklich diesen Titel löschen?", vbOKCancel, "Frage") = vbOK Then
            Using Connection As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
                Connection.Open()
                Using cmd As New SqlCommand("delete from Titel where ID = @ID", Connection)
                    ' The selected item is a row of the bound table, and index 0 is its ID column
                    ' because the query selects ID first.
                    cmd.Parameters.AddWithValue("@ID", ListBoxControl.SelectedItem(0).ToString)
                    cmd.ExecuteScalar()
                End Using
            End Using
            refresh_List()
        End If
        ' Opacity is restored whether the delete was confirmed or cancelled.
        ParentForm.Opacity = 1
    End Sub
    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        Dim frm = New frmTitelNewEdit
        frm.StartPosition = FormStartPosition.CenterParent
        ParentForm.Opacity = 0.5
        frm.ShowDialog()
        If frm.DoRefreshList = 1 Then refresh_List()
        frm.Dispose()
        ParentForm.Opacity = 1
    End Sub

    Private Sub BtnAbbrechen_Click(sender As Object, e As EventArgs) Handles BtnAbbrechen.Click
        ' Closes the whole hosting form, not just this control.
        ParentForm.Close()

    End Sub

    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click
        Dim frm = New frmTitelNewEdit(CInt(ListBoxControl.SelectedValue), ListBoxControl.GetItemText(ListBoxControl.SelectedIndex))
        frm.StartPosition = FormStartPosition.CenterParent
        ParentForm.Opacity = 0.5
        frm.ShowDialog()
        If frm.DoRefreshList = 1 Then refresh_List()
        frm.Dispose()
        ParentForm.Opacity = 1

    End Sub
End Class
