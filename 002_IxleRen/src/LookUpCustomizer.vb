' Configures a LookUpEdit's value field, display field and data source, and hides its dropdown
' header and footer.
Imports DevExpress.XtraEditors
Public Class LookUpCustomizer
    Public Shared Sub SetUpLookUpEdit(ByVal editor As LookUpEdit, ByVal valueMember As String, ByVal displayMember As String, ByVal dataSource As Object)
        ' ValueMember names the field whose value becomes the editor's EditValue.
        editor.Properties.ValueMember = valueMember
        editor.Properties.DisplayMember = displayMember
        editor.Properties.DataSource = dataSource
        editor.Properties.ShowHeader = False
        editor.Properties.ShowFooter = False
    End Sub


End Class
