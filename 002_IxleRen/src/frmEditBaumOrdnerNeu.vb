' Dialog for creating a child folder under a selected tree node, or renaming that node, in the
' TreeView database table. The node-based constructor pre-fills the text box and sets the mode.
' The confirm button then either inserts a row with the next ID and the selected node's ID as
' parent, or updates the node's Titel. On success the chosen text, and for inserts the new ID, are
' left in the Friend fields before the form closes, so the opener can read them afterwards.
Imports System.Data.SqlClient
Imports IxleRen.modFunction
Public Class frmEditBaumOrdnerNeu
    Private _SelectedTreeListNode As DevExpress.XtraTreeList.Nodes.TreeListNode
    Private _orgOrdnername As String = String.Empty
    Private _NeuAnlegen As Boolean = False
    Friend newNodeText As String = String.Empty
    ''' <summary>
    ''' Holds the ID of an inserted row as a string; it stays at its initial value when renaming or
    ''' when the insert fails.
    ''' </summary>
    Friend newNodeTextID As String = 0

    Public Sub New(ByVal selectedNode As DevExpress.XtraTreeList.Nodes.TreeListNode, ByVal NeuAnlegen As Boolean)

        _SelectedTreeListNode = selectedNode
        _NeuAnlegen = NeuAnlegen
        InitializeComponent()
        ' Strips the " (RE)" and " (AH)" suffixes from the displayed title so only the bare folder
        ' name is edited and saved.
        Me.TextEditOrdner.Text = Replace(Replace(_SelectedTreeListNode.GetDisplayText("Titel").ToString, " (RE)", ""), " (AH)", "")
        ' In create mode the form keeps its designer caption; only rename mode gets the edit
        ' caption.
        If NeuAnlegen = False Then
            Me.Text = "ORDNER BEARBEITEN"
        End If
    End Sub

    ''' <summary>
    ''' Remembers the original name so that confirming with unchanged text closes without a database
    ''' write.
    ''' </summary>
    Public Sub New(ByVal updateText As String)
        _orgOrdnername = updateText

        InitializeComponent()
        Me.TextEditOrdner.Text = _orgOrdnername
    End Sub
    Protected Overrides Function CreateFormBorderPainter() As DevExpress.Skins.XtraForm.FormPainter
        Return New MyFormPainter(Me, Me.LookAndFeel)
    End Function

    ''' <summary>
    ''' Keeps the buttons right-aligned and vertically centred. For a panel 400 wide with two
    ''' buttons 80 wide, cancel sits at Left 310 and the create button at 310 - 80 - 20 = 210.
    ''' </summary>
    Private Sub frmEditBaumOrdner_Resize(sender As Object, e As EventArgs) Handles Me.Resize

        Me.BtnAbbrechen.Left = Me.PanelControl1.Width - BtnAbbrechen.Width - 10

        Me.BtnAnlegen.Left = Me.BtnAbbrechen.Left - BtnAnlegen.Width - 20
        Me.BtnAnlegen.Top = (Me.PanelControl1.Height - Me.BtnAbbrechen.Height) / 2
        Me.BtnAbbrechen.Top = (Me.PanelControl1.Height - Me.BtnAbbrechen.Height) / 2


    End Sub

    Private Sub BtnAbbrechen_Click(sender As Object, e As EventArgs) Handles BtnAbbrechen.Click
        Me.Close()
    End Sub

    Private Sub BtnAnlegen_Click(sender As Object, e As EventArgs) Handles BtnAnlegen.Click
        If Me.TextEditOrdner.Text.Length < 1 Then Exit Sub
        Dim strDBcmd As String = String.Empty
        Dim strSQL As String
        strSQL = "Select max(ID) from TreeView"

        Using con As New SqlConnection

        End Using

        Dim helpType As Integer = 0 'PIcat, 1 PI-Project,2 Link, FOLDER = -1

        Dim newText As String = Me.TextEditOrdner.Text
        Dim nodeID As Integer = _SelectedTreeListNode.GetValue("ID")
        Dim parentID As Integer = _SelectedTreeListNode.GetValue("ParentID")
        Dim handbuchID As Integer = _SelectedTreeListNode.GetValue("Handbuch_Id")
        Dim ListimageUrl As Integer = 0
        Dim Jahr As Integer = _SelectedTreeListNode.GetValue("Jahr")
        Dim arbeitshilfeID As Integer = 0
        Dim isSichtbar As Integer = 1
        Dim isReadonly As Integer = 0
        ' With the node-based constructor _orgOrdnername stays empty, and empty text already
        ' exited above, so this early close only applies to the text-based constructor.
        If Me.TextEditOrdner.Text = _orgOrdnername Then
            Me.Close()
            Exit Sub
        End If
        If _NeuAnlegen Then
            strDBcmd = " insert into [TreeView]([ID],[ParentID],[Titel],[Handbuch_Id],[Tooltip],[ListimageUrl],[Jahr],[ArbeitshilfeID],[istSichtbar],[istSchreibgeschuetzt])VALUES(@ID,@1,@2,@3,@4,@5,@6,@7,@8,@9)"

            Using Con As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
                With Con
                    .Open()
                    Using sqlCmdID As New SqlCommand(strDBcmd, Con)
                        ' The command is built with the insert text, but its CommandText is
                        ' swapped for the max(ID) query before running. For a table max of 57, the
                        ' new row gets ID 58.
                        sqlCmdID.CommandText = strSQL
                        newNodeTextID = Int(sqlCmdID.ExecuteScalar) + 1
                    End Using


                End With
                Using sqlCmd As New SqlCommand(strDBcmd, Con)
                    With sqlCmd
                        .Parameters.Clear()
                        .Parameters.Add("@ID", SqlDbType.Int).Value = CInt(newNodeTextID) 'ID
                        ' The selected node's ID becomes ParentID, so the new folder is created as
                        ' its child and inherits its Handbuch_Id and Jahr.
                        .Parameters.Add("@1", SqlDbType.Int).Value = nodeID
                        .Parameters.Add("@2", SqlDbType.NVarChar).Value = newText
                        .Parameters.Add("@3", SqlDbType.Int).Value = handbuchID
                        .Parameters.Add("@4", SqlDbType.NVarChar).Value = ""
                        .Parameters.Add("@5", SqlDbType.TinyInt).Value = ListimageUrl  '0
                        .Parameters.Add("@6", SqlDbType.Int).Value = Jahr
                        .Parameters.Add("@7", SqlDbType.Int).Value = arbeitshilfeID
                        .Parameters.Add("@8", SqlDbType.TinyInt).Value = isSichtbar
                        .Parameters.Add("@9", SqlDbType.TinyInt).Value = isReadonly

                        Try
                            .ExecuteNonQuery()

                        Catch ex As Exception
                            ' On failure the dialog stays open and newNodeText is left unchanged,
                            ' so the user can retry or cancel.
                            MsgBox("ERROR")
                            Exit Sub
                        End Try

                    End With

                End Using
                Con.Close()

            End Using


        Else
            strDBcmd = "Update [TreeView] Set Titel = @1 where ID=@2"

            Using Con As New SqlConnection(My.Settings.IXLEREN_ConnectionString)

                Using sqlCmd As New SqlCommand(strDBcmd, Con)

                    With sqlCmd

                        .Parameters.Clear()


                        .Parameters.Add("@1", SqlDbType.NVarChar).Value = newText
                        .Parameters.Add("@2", SqlDbType.Int).Value = nodeID

                        Con.Open()

                        Try
                            .ExecuteNonQuery()
                        Catch ex As Exception
                            MsgBox("ERROR")
                            Exit Sub
                        End Try
                    End With
                    Con.Close()

                End Using

            End Using

        End If
        ' Only reached after a successful insert or update, which makes a non-empty newNodeText
        ' the sign that a change was saved.
        newNodeText = newText
        Me.Close()

    End Sub

    Private Sub frmEditBaumOrdnerNeu_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Applies the shared button colours and the standard font when the form loads.
        Me.BtnAbbrechen.Appearance.BackColor = btnCancelColor
        Me.BtnAnlegen.Appearance.BackColor = btnOkColor
        Me.LayoutControlItem1.AppearanceItemCaption.Font = stdFont
        Me.TextEditOrdner.Font = stdFont

    End Sub
End Class
