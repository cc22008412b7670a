Option Strict Off
Option Explicit On

Partial Public Class IXLERENDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TreeViewIxleRenRow
        Inherits Global.System.Data.DataRow
        
        Private tableTreeViewIxleRen As TreeViewIxleRenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTreeViewIxleRen = CType(Me.Table,TreeViewIxleRenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTreeViewIxleRen.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ParentID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.ParentIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ParentID in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.ParentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Referenz() As String
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.ReferenzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Referenz in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.ReferenzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Titel() As String
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.TitelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Titel in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.TitelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nettorisiko() As String
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.NettorisikoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nettorisiko in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.NettorisikoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.NAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NA in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.NAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Ja() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.JaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Ja in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.JaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nein() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.NeinColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nein in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.NeinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Stand_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.Stand_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Stand am in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.Stand_amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Kontrolle_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.Kontrolle_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kontrolle am in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.Kontrolle_amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Kontrolle_durch() As String
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.Kontrolle_durchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kontrolle durch in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.Kontrolle_durchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Sichtbar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.SichtbarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sichtbar in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.SichtbarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ArbeitshilfeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.ArbeitshilfeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ArbeitshilfeID in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.ArbeitshilfeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property isBold() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.isBoldColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte isBold in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.isBoldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAVorhanden() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.NAVorhandenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NAVorhanden in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.NAVorhandenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KontrolleVorhanden() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.KontrolleVorhandenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KontrolleVorhanden in Tabelle TreeViewIxleRen ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.KontrolleVorhandenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NettoRisikoVorhanden() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.NettoRisikoVorhandenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NettoRisikoVorhanden in Tabelle TreeViewIxleRen ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.NettoRisikoVorhandenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Wiederaufnahme_am() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.Wiederaufnahme_amColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Wiederaufnahme am in Tabelle TreeViewIxleRen ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.Wiederaufnahme_amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Wiederaufnahme_durch() As String
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.Wiederaufnahme_durchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Wiederaufnahme durch in Tabelle TreeViewIxleRen ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.Wiederaufnahme_durchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RefParentID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.RefParentIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RefParentID in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.RefParentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Expr1() As Integer
            Get
                Return CType(Me(Me.tableTreeViewIxleRen.Expr1Column),Integer)
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.Expr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Expr2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.Expr2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Expr2 in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.Expr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Expr3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.Expr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Expr3 in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.Expr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Expr4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.Expr4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Expr4 in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.Expr4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Expr5() As String
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.Expr5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Expr5 in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.Expr5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Expr6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.Expr6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Expr6 in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.Expr6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Expr7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.Expr7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Expr7 in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.Expr7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Expr8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.Expr8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Expr8 in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.Expr8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Expr9() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.Expr9Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Expr9 in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.Expr9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Expr10() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.Expr10Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Expr10 in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.Expr10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Expr11() As String
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.Expr11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Expr11 in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.Expr11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Expr12() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.Expr12Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Expr12 in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.Expr12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Expr13() As String
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.Expr13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Expr13 in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.Expr13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Expr14() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.Expr14Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Expr14 in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.Expr14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Expr15() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.Expr15Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Expr15 in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.Expr15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Expr16() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTreeViewIxleRen.Expr16Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Expr16 in Tabelle TreeViewIxleRen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreeViewIxleRen.Expr16Column) = value
            End Set
        End Property
        
    End Class
    
End Class
