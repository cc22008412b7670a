' Defines custom DevExpress grid view, view info and handler subclasses. Only CustomGridView1
' changes behavior: its find panel search also covers columns that are hidden and not grouped. The
' view info and handler classes only pass their view to the base constructor.
Imports System.Collections.Generic
Imports DevExpress.Data
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.BandedGrid.ViewInfo
Imports DevExpress.XtraGrid.Views.BandedGrid.Handler
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.Handler

Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Public Class CustomBandedGridView1Info
    Inherits BandedGridViewInfo
    Public Sub New(gridView As BandedGridView)
        MyBase.New(gridView)
    End Sub
End Class


Public Class CustomGridView1
    Inherits GridView
    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(grid As GridControl)
        MyBase.New(grid)
    End Sub

    ''' <summary>
    ''' Returns the name that identifies this view type.
    ''' </summary>
    Protected Overrides ReadOnly Property ViewName() As String
       Get
           Return "CustomGridView1"
       End Get
    End Property


    ''' <summary>
    ''' Starts from the base list of columns the find panel searches. It then appends every column
    ''' that is not visible and has GroupIndex -1, so text typed in the find panel also matches
    ''' hidden data. A column that is hidden because it is grouped is not added.
    ''' </summary>
    Protected Overrides Function GetFindToColumnsCollection() As List(Of IDataColumnInfo)
        Dim result As List(Of IDataColumnInfo) = MyBase.GetFindToColumnsCollection()

        For Each column As GridColumn In Columns
            If Not column.Visible AndAlso column.GroupIndex = -1 Then
                result.Add(CreateIDataColumnInfoForFilter(column))
            End If
        Next

        Return result
    End Function
End Class

Public Class CustomBandedGridView1Handler
    Inherits BandedGridHandler
    Public Sub New(view As BandedGridView)
        MyBase.New(view)
    End Sub

    
End Class

Public Class CustomGridView1Handler
    Inherits GridHandler
    Public Sub New(view As GridView)
        MyBase.New(view)
    End Sub

End Class
