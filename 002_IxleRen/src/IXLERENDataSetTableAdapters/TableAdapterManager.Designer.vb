Option Strict Off
Option Explicit On

Namespace IXLERENDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSDesigner, Versi"& _ 
        "on=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Private _updateOrder As UpdateOrderOption

        Private _anredeTableAdapter As AnredeTableAdapter

        Private _arbeitshilfen_AblageTableAdapter As Arbeitshilfen_AblageTableAdapter

        Private _arbeitshilfenTableAdapter As ArbeitshilfenTableAdapter

        Private _benutzerTableAdapter As BenutzerTableAdapter

        Private _treeViewIxleRenAnlageBTableAdapter As TreeViewIxleRenAnlageBTableAdapter

        Private _treeViewIxleRenTableAdapter As TreeViewIxleRenTableAdapter

        Private _userProfileTableAdapter As UserProfileTableAdapter

        Private _backupDataSetBeforeUpdate As Boolean

        Private _connection As Global.System.Data.IDbConnection

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
                "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
                "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property AnredeTableAdapter() As AnredeTableAdapter
            Get
                Return Me._anredeTableAdapter
            End Get
            Set
                Me._anredeTableAdapter = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
                "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
                "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Arbeitshilfen_AblageTableAdapter() As Arbeitshilfen_AblageTableAdapter
            Get
                Return Me._arbeitshilfen_AblageTableAdapter
            End Get
            Set
                Me._arbeitshilfen_AblageTableAdapter = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
                "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
                "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ArbeitshilfenTableAdapter() As ArbeitshilfenTableAdapter
            Get
                Return Me._arbeitshilfenTableAdapter
            End Get
            Set
                Me._arbeitshilfenTableAdapter = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
                "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
                "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property BenutzerTableAdapter() As BenutzerTableAdapter
            Get
                Return Me._benutzerTableAdapter
            End Get
            Set
                Me._benutzerTableAdapter = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
                "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
                "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TreeViewIxleRenAnlageBTableAdapter() As TreeViewIxleRenAnlageBTableAdapter
            Get
                Return Me._treeViewIxleRenAnlageBTableAdapter
            End Get
            Set
                Me._treeViewIxleRenAnlageBTableAdapter = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
                "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
                "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TreeViewIxleRenTableAdapter() As TreeViewIxleRenTableAdapter
            Get
                Return Me._treeViewIxleRenTableAdapter
            End Get
            Set
                Me._treeViewIxleRenTableAdapter = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
                "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
                "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property UserProfileTableAdapter() As UserProfileTableAdapter
            Get
                Return Me._userProfileTableAdapter
            End Get
            Set
                Me._userProfileTableAdapter = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._anredeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._anredeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._anredeTableAdapter.Connection
                End If
                If ((Not (Me._arbeitshilfen_AblageTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._arbeitshilfen_AblageTableAdapter.Connection) Is Nothing)) Then
                    Return Me._arbeitshilfen_AblageTableAdapter.Connection
                End If
                If ((Not (Me._arbeitshilfenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._arbeitshilfenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._arbeitshilfenTableAdapter.Connection
                End If
                If ((Not (Me._benutzerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._benutzerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._benutzerTableAdapter.Connection
                End If
                If ((Not (Me._treeViewIxleRenAnlageBTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._treeViewIxleRenAnlageBTableAdapter.Connection) Is Nothing)) Then
                    Return Me._treeViewIxleRenAnlageBTableAdapter.Connection
                End If
                If ((Not (Me._treeViewIxleRenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._treeViewIxleRenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._treeViewIxleRenTableAdapter.Connection
                End If
                If ((Not (Me._userProfileTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._userProfileTableAdapter.Connection) Is Nothing)) Then
                    Return Me._userProfileTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._anredeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._arbeitshilfen_AblageTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._arbeitshilfenTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._benutzerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._treeViewIxleRenAnlageBTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._treeViewIxleRenTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._userProfileTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property

        '''<summary>
        '''Update all changes to the dataset. Simplified: each set adapter saves its own table in the order
        '''of the properties above (no shared transaction, no backup copy).
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As IXLERENDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim result As Integer = 0
            If (Not (Me._anredeTableAdapter) Is Nothing) Then
                result = (result + Me._anredeTableAdapter.Update(dataSet.Anrede))
            End If
            If (Not (Me._arbeitshilfen_AblageTableAdapter) Is Nothing) Then
                result = (result + Me._arbeitshilfen_AblageTableAdapter.Update(dataSet.Arbeitshilfen_Ablage))
            End If
            If (Not (Me._arbeitshilfenTableAdapter) Is Nothing) Then
                result = (result + Me._arbeitshilfenTableAdapter.Update(dataSet.Arbeitshilfen))
            End If
            If (Not (Me._benutzerTableAdapter) Is Nothing) Then
                result = (result + Me._benutzerTableAdapter.Update(dataSet.Benutzer))
            End If
            If (Not (Me._treeViewIxleRenAnlageBTableAdapter) Is Nothing) Then
                result = (result + Me._treeViewIxleRenAnlageBTableAdapter.Update(dataSet.TreeViewIxleRenAnlageB))
            End If
            If (Not (Me._treeViewIxleRenTableAdapter) Is Nothing) Then
                result = (result + Me._treeViewIxleRenTableAdapter.Update(dataSet.TreeViewIxleRen))
            End If
            If (Not (Me._userProfileTableAdapter) Is Nothing) Then
                result = (result + Me._userProfileTableAdapter.Update(dataSet.UserProfile))
            End If
            Return result
        End Function

        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
    
End Namespace
