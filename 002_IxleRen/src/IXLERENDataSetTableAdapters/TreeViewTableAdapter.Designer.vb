Namespace IXLERENDataSetTableAdapters
    
    Public Class TreeViewTableAdapter
        
        Sub New()
            MyBase.New
        End Sub
    End Class
    
End Namespace
