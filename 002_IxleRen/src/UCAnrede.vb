''' <summary>
''' User control that lists the salutations from the Anrede table and lets the user add, edit or
''' delete them. Loading and each completed change go through refresh_List, which rebinds the list
''' to a fresh query. New and edit open frmAnredeNewEdit modally while the parent form is dimmed,
''' and reload only when that dialog leaves DoRefreshList at 1.
''' </summary>
Public Class UCAnrede
    Private Sub UCAnrede_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Hier werden die Buttons rechtsbündig angeordnet
        Dim RechterRand As Integer = 30
        Dim DeltaX As Integer = 10
        ' Buttons are placed right to left, each left of the previous one: for a width of 800 and
        ' 75-wide buttons, Abbrechen sits at 695, Delete at 410 (extra 200 gap), Edit at 325 and
        ' New at 240.
        BtnAbbrechen.Left = Me.Width - BtnAbbrechen.Width - RechterRand
        BtnDelete.Left = BtnAbbrechen.Left - BtnDelete.Width - DeltaX - 200
        BtnEdit.Left = BtnDelete.Left - BtnEdit.Width - DeltaX
        BtnNew.Left = BtnEdit.Left - BtnNew.Width - DeltaX
    End Sub
    Private Sub UCAnrede_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'return der Werte Anreden fürs Control
        refresh_List()
    End Sub
    Private Sub refresh_List()
        'return der Werte Anreden fürs Control
        Using Con As New SqlClient.SqlConnection(My.Settings.IXLEREN_ConnectionString)
            Con.Open()
            ' ID becomes the value and Anrede the shown text, so SelectedValue yields the ID.
            Using Cmd As New SqlClient.SqlCommand("select ID,Anrede from Anrede order By Anrede Asc", Con)
                Dim Adpt As New SqlClient.SqlDataAdapter(Cmd)
                Dim Tbl As New DataTable
                Adpt.Fill(Tbl)
                ListBoxControl.DataSource = Tbl
                ListBoxControl.DisplayMember = "Anrede"
                ListBoxControl.ValueMember = "ID"
            End Using
        End Using
    End Sub
    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        ' Hier wird der Eintrag gelöscht
        If ListBoxControl.SelectedItems.Count = 0 Then Exit Sub
        Me.ParentForm.Opacity = 0.5
        If MsgBox("Wollen Sie wirklich diese Anrede löschen?", vbOKCancel, "Frage") = vbOK Then
            Using Con As New SqlClient.SqlConnection(My.Settings.IXLEREN_ConnectionString)
                Con.Open()
                Using Cmd As New SqlClient.SqlCommand("delete from Anrede where ID = @ID", Con)
                    ' SelectedItem is a row of the bound DataTable, and index 0 is ID because the
                    ' query selects it first.
                    Cmd.Parameters.AddWithValue("@ID", ListBoxControl.SelectedItem(0).ToString)
                    Cmd.ExecuteScalar()
                End Using
            End Using
            refresh_List()
        End If
        ' Restored whether or not the deletion was confirmed.
        Me.ParentForm.Opacity = 1.0
    End Sub

    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click
        ' Hier wird das Formular zum Editieren aufgerufen
        Dim F As New frmAnredeNewEdit(CInt(ListBoxControl.SelectedValue), ListBoxControl.GetItemText(ListBoxControl.SelectedIndex))
        F.StartPosition = FormStartPosition.CenterParent
        Me.ParentForm.Opacity = 0.5
        F.ShowDialog()
        If F.DoRefreshList = 1 Then
            refresh_List()
        End If
        F.Dispose()
        Me.ParentForm.Opacity = 1.0
    End Sub

    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        ' Hier wird das Formular zum Editieren aufgerufen
        Dim F As New frmAnredeNewEdit
        F.StartPosition = FormStartPosition.CenterParent
        Me.ParentForm.Opacity = 0.5
        F.ShowDialog()
        If F.DoRefreshList = 1 Then
            refresh_List()
        End If
        F.Dispose()
        Me.ParentForm.Opacity = 1.0
    End Sub

    Private Sub BtnAbbrechen_Click(sender As Object, e As EventArgs) Handles BtnAbbrechen.Click
        ' Closes the whole host form, not only this control.
        Me.ParentForm.Close()
    End Sub
End Class
