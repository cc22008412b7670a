' Dialog that either registers a new document under a selected tree node or edits the metadata of
' an existing one, writing to the TreeviewDateien and TreeView tables through SqlClient. The
' constructor's two flags choose the mode: edit mode fills the editors from the node's columns,
' and new mode shows either a template lookup or a file picker. In new mode the file bytes come
' from the template lookup's EditValueChanged handler (into _myfile and _extension) or from the
' disk path set by openDiag, and BtnAnlegen_Click consumes them. On success that handler fills the
' Friend newNode* fields, sets FireOk to True and closes the form; cancel closes it with FireOk
' False.
Imports System.Data.SqlClient
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraEditors

Public Class frmEditBaumDateiNeu

''' <summary>
''' The node the dialog was opened on. In new mode its ID becomes the ParentID of the inserted
''' TreeView row, and in edit mode its ID and ArbeitshilfeID select the rows to update.
''' </summary>
Private _SelectedTreeListNode As TreeListNode
Private _NeuAnlegen As Boolean = False 'Flag das anzeigt ob Neu angelegt oder Editiert werden soll
Private _intArbeitshilfeNEUID As Integer
'Felder der neuen Zeile
Private _istVorlage As Boolean
''' <summary>
''' Template content and extension, set only by the template lookup handler. In template mode
''' BtnAnlegen_Click returns without doing anything while _myfile is Nothing.
''' </summary>
Private _myfile As Byte()
Private _extension As String
''' <summary>
''' The Friend newNode* fields are filled by BtnAnlegen_Click so code in the same assembly can read
''' the result after the form closes. The file ID and the image index are set only on the new path.
''' </summary>
Friend newNodeText As String = String.Empty
Friend newNodeTextID As String = 0
Friend newNodeFiletID As String = 0
Friend newNodeListImageUrl As String = 0
Friend bewNodeFileName As String = ""
Friend newNodeTage As Integer = 0
Friend newNodeistWiederauflage As Boolean = False
Friend newNodeDateiname As String = String.Empty
Friend newnodeKommentar As String = String.Empty
Friend newNodeVersionMajor As Integer = 0
Friend newNodeVersionMinor As Integer = 0
Friend newNodeVersionText As String = "0.0"
Friend newnodeArt As Integer = 0
'Flags für Beenden des Formulars
Friend FireOk As Boolean = False

''' <summary>
''' The fields are stored before InitializeComponent, but the editors are filled only after it,
''' because the controls exist only once it has run.
''' </summary>
Public Sub New(ByVal selectedNode As TreeListNode, ByVal NeuAnlegen As Boolean, ByVal istVorlage As Boolean)

    _SelectedTreeListNode = selectedNode
    _NeuAnlegen = NeuAnlegen
    _istVorlage = istVorlage
    ' Dieser Aufruf ist für den Designer erforderlich.
    InitializeComponent()
    ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
    If (Not NeuAnlegen) Then

            ' Edit mode hides the same layout items that the two new-mode branches below toggle,
            ' so neither content source is offered. The edit update never writes the Daten column.
            LayoutControlItem6.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LayoutControlItem2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LayoutControlItem1.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            EmptySpaceItem6.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            BtnAnlegen.Text = "ÄNDERN"
            ' Removes the " (AH)" and " (RE)" suffixes from the displayed title, so "Plan (AH)" is
            ' edited as "Plan". The Titel update later writes the text back without a suffix.
            TextEditNodeName.Text = Replace(Replace(_SelectedTreeListNode.GetDisplayText("Titel").ToString, " (AH)", ""), " (RE)", "")
            TextEditFileName.Text = _SelectedTreeListNode.GetDisplayText("Dateiname").ToString
            MemoEditDatei.Text = _SelectedTreeListNode.GetDisplayText("Kommentar").ToString
            TextEditVersionMajor.Text = _SelectedTreeListNode.GetValue("VersionUp").ToString
            TextEditVersionMinor.Text = _SelectedTreeListNode.GetValue("VersionLo").ToString
        ' The stored Art value is used directly as the combo index, so it must lie within the
        ' combo's item range.
        ComboBoxEditArt.SelectedIndex = CInt(_SelectedTreeListNode.GetValue("Art"))

        Me.Text = "ZEILE BEARBEITEN"
        LayoutControlItem2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        LayoutControlItem1.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        EmptySpaceItem6.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
    Else
            ' Template mode shows LayoutControlItem6 and hides items 1, 2 and the spacer; file
            ' mode does the reverse.
            If istVorlage = True Then
                LayoutControlItem6.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LayoutControlItem2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                LayoutControlItem1.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                EmptySpaceItem6.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            Else
                LayoutControlItem6.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                LayoutControlItem2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                LayoutControlItem1.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                EmptySpaceItem6.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            End If


            Me.Text = "ARBEITSPAPIER EINSPIELEN"
        BtnAnlegen.Text = "ANLEGEN"
        ' New entries start at Art index 0 until openDiag's suffix check or a chosen template
        ' overrides it.
        ComboBoxEditArt.SelectedIndex = 0

    End If


End Sub
Protected Overrides Function CreateFormBorderPainter() As DevExpress.Skins.XtraForm.FormPainter
    ' Hands the form's border drawing to MyFormPainter with the form's current LookAndFeel.
    Return New MyFormPainter(Me, LookAndFeel)
End Function
''' <summary>
''' Opens a picker limited to text, Word, Excel and PDF files and preselects the Word filter
''' (FilterIndex is 1-based). On OK the full path goes to TextEditPath and the bare name goes to
''' both name boxes. For example, "Bericht_RE.docx" yields "Bericht_RE" and Art index 1. A name with
''' neither suffix keeps the current Art.
''' </summary>
Private Sub openDiag()

        Dim filePath As String = String.Empty
        Dim fileName As String = String.Empty
        Using nOpenDialog As New OpenFileDialog
            nOpenDialog.InitialDirectory = "c:\\"
            nOpenDialog.Filter = "txt files (*.txt)|*.txt"
            nOpenDialog.Filter &= "|Word Dateien (*.doc,*.docx)|*.doc;*.docx"
            nOpenDialog.Filter &= "|Excel Dateien (*.xls,*.xlsx)|*.xls;*.xlsx"
            nOpenDialog.Filter &= "|PDF Dateien (*.pdf)|*.pdf"
            nOpenDialog.FilterIndex = 2
            nOpenDialog.RestoreDirectory = True

            If nOpenDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                fileName = nOpenDialog.FileName
                TextEditPath.Text = fileName
                TextEditNodeName.Text = System.IO.Path.GetFileNameWithoutExtension(fileName)
                TextEditFileName.Text = System.IO.Path.GetFileNameWithoutExtension(fileName)
                ' The comparison is ordinal, so a lower-case "_ah" does not match.
                If TextEditNodeName.Text.EndsWith("_AH", StringComparison.Ordinal) Then
                    ComboBoxEditArt.SelectedIndex = 0
                ElseIf TextEditNodeName.Text.EndsWith("_RE", StringComparison.Ordinal) Then
                    ComboBoxEditArt.SelectedIndex = 1

                End If
            End If

        End Using
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        openDiag()
    End Sub

    Private Sub BtnAbbrechen_Click(sender As Object, e As EventArgs) Handles BtnAbbrechen.Click
        ' Closing with FireOk False tells the caller nothing was saved.
        FireOk = False
        Me.Close()
    End Sub

    Private Sub BtnAnlegen_Click(sender As Object, e As EventArgs) Handles BtnAnlegen.Click

        'Zeiger auf Prozess setzen
        Dim aktuellerProzess As TreeListNode = _SelectedTreeListNode
        ' Climbs from the selected node to its level-1 ancestor. That ancestor's Titel is stored
        ' as Prozess, and its ID is passed to Arbeitshilfe, so the selected node must sit at level
        ' 1 or deeper.
        Do Until aktuellerProzess.Level = 1
            aktuellerProzess = aktuellerProzess.ParentNode
        Loop
        Dim cmd As String = String.Empty
        'New node string stuff
        Dim newNodText As String = TextEditNodeName.Text
        ' handbuchId holds the selected node's own ID and becomes the new row's ParentID.
        ' handbuchName holds the node's Handbuch_Id.
        Dim handbuchId As Integer = CInt(_SelectedTreeListNode.GetValue("ID"))
        Dim handbuchName As Integer = CInt(_SelectedTreeListNode.GetValue("Handbuch_Id"))
        Dim jahr As Integer = CInt(_SelectedTreeListNode.GetValue("Jahr"))
        Dim pozess As String = CStr(aktuellerProzess.GetValue("Titel"))
        Dim isSichtbar As Integer = 1
        Dim isSchreibgeschutzt As Integer = 0
        'Standardwerte  des Baumknotens die abgelegt werden sollen.
        newNodeTextID = 0
        ' These defaults match the WiederauflageTage value 3 and the WiederauflageVerpflichtend
        ' value False written to the database below.
        newNodeTage = 3
        newNodeistWiederauflage = False
        newNodeText = newNodText
        newNodeDateiname = TextEditFileName.Text
        ' CInt is applied to both version boxes before any database work, so non-integer text
        ' throws here and nothing is written.
        newNodeVersionMajor = CInt(TextEditVersionMajor.Text)
        newNodeVersionMinor = CInt(TextEditVersionMinor.Text)
        ' Major 2 and minor 5 give "2.5".
        newNodeVersionText = TextEditVersionMajor.Text & "." & TextEditVersionMinor.Text
        newnodeArt = ComboBoxEditArt.SelectedIndex
        newnodeKommentar = MemoEditDatei.Text
        If _NeuAnlegen = True Then
                '------------------ Überprüfungen -------------------------------------------------------------------------------------
                Dim myfileData As Byte()
                Dim myFileExtension As String
                ' Template mode takes the bytes picked from the lookup. File mode reads the file
                ' at TextEditPath.
                If _istVorlage = True Then
                    If _myfile Is Nothing Then Exit Sub
                    myfileData = _myfile
                    myFileExtension = _extension
                Else
                    ' File mode returns silently, leaving the form open, if the path does not
                    ' exist or the title is empty.
                    If Not System.IO.File.Exists(TextEditPath.Text) Or TextEditNodeName.Text.Length < 1 Then
                        Exit Sub
                    Else
                        myfileData = GetFile(TextEditPath.Text)
                        ' GetExtension keeps the leading dot, for example ".docx", which the
                        ' Select Case below expects.
                        myFileExtension = System.IO.Path.GetExtension(TextEditPath.Text)
                    End If
                End If

            '--------------- SQL Stuff -------------------------------------------------------------------------------
            '-------------------------------- TreeviewDateien --------------------------------------------------------
            Dim cmdSelectMAXtxt As String = "Select max(ID) from TreeView"
                '--- wurde automatisiert über SQL
                Dim newNodeTableId As Integer = 0
                Dim listImageUrl As Integer

                ' Maps the extension, ignoring case, to a tree image index: Word 2, Excel 5, PDF
                ' 6. ".txt" and anything else keep the Integer default.
                Select Case myFileExtension.ToLower
                    Case ".doc", ".docx"
                        listImageUrl = 2

                    Case ".xls", ".xlsx"
                        listImageUrl = 5
                    Case ".pdf"
                        listImageUrl = 6
                    Case Else
                        'Image im Baum 0 = leer

                End Select
                newNodeListImageUrl = listImageUrl
                '------------------------------------TreeviewDateien -------------------------------------------------
                cmd = " insert into [TreeviewDateien]([Daten],[Dateiname],[Endung],[Eingespielt],[VersionUp],[VersionLo],[WiederauflageTage],[WiederauflageVerpflichtend],[EingespieltVon],[Kommentar],[Art],[Prozess],[istSTD])" & _
                    "VALUES(@1,@2,@3,@4,@5,@6,@7,@8,@9,@10,@11,@12,@13)"
                ' All statements run in sequence on one connection. The TreeviewDateien insert
                ' must come first because its identity value is needed by the TreeView row and by
                ' the DOCID update.
                Using myConn As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
                    myConn.Open()
                    Using myCommand As New SqlCommand(cmd, myConn)
                    myCommand.Parameters.Clear()
                        ' The Image parameter is sized to the byte length of the content.
                        myCommand.Parameters.Add("@1", SqlDbType.Image, myfileData.Length).Value = myfileData
                        myCommand.Parameters.Add("@2", SqlDbType.NVarChar).Value = TextEditFileName.Text
                        myCommand.Parameters.Add("@3", SqlDbType.NVarChar).Value = myFileExtension
                        myCommand.Parameters.Add("@4", SqlDbType.DateTime).Value = Now()
                        myCommand.Parameters.Add("@5", SqlDbType.Int).Value = Convert.ToInt32(TextEditVersionMajor.Text)
                        myCommand.Parameters.Add("@6", SqlDbType.Int).Value = Convert.ToInt32(TextEditVersionMinor.Text)
                        myCommand.Parameters.Add("@7", SqlDbType.Int).Value = 3
                        myCommand.Parameters.Add("@8", SqlDbType.Bit).Value = False
                        ' EingespieltVon records the user name of frmStart.angemeldeterBenutzer.
                        myCommand.Parameters.Add("@9", SqlDbType.NVarChar).Value = frmStart.angemeldeterBenutzer.BenutzerName
                        myCommand.Parameters.Add("@10", SqlDbType.NVarChar).Value = MemoEditDatei.Text
                        myCommand.Parameters.Add("@11", SqlDbType.Int).Value = ComboBoxEditArt.SelectedIndex
                        myCommand.Parameters.Add("@12", SqlDbType.NVarChar).Value = pozess
                        myCommand.Parameters.Add("@13", SqlDbType.Bit).Value = False
                    Try
                            myCommand.ExecuteNonQuery()
                            myCommand.CommandText = "Select @@IDENTITY"
                            ' @@IDENTITY is read on the same connection right after the insert,
                            ' and it becomes the file row's ID. The TreeView row links to it
                            ' through ArbeitshilfeID, and the DOCID update and the Arbeitshilfe
                            ' object both use it. If the insert throws, a message is shown and
                            ' the method returns without saving anything further.
                            newNodeTableId = myCommand.ExecuteScalar()
                            ' The same identity value is kept in newNodeFiletID for the caller.
                            newNodeFiletID = newNodeTableId

                        Catch ex As Exception
                            MsgBox("ERROR")
                            Exit Sub
                        End Try
                    End Using
                    '------------------------------------- Treeview --------------------------------------------------


                    cmd = " insert into [TreeView]([Id],[ParentID],[Titel],[Handbuch_Id],[Tooltip],[ListimageUrl],[Jahr],[ArbeitshilfeID],[istSichtbar],[istSchreibgeschuetzt])" &
                    "VALUES(@ID,@1,@2,@3,@4,@5,@6,@7,@8,@9)"
                    ' The new TreeView ID is computed as MAX(ID) + 1 on this connection before the
                    ' insert; a current maximum of 57 gives 58. CommandText is replaced so this
                    ' command runs only the select.
                    Using myCommandtxt As New SqlCommand(cmd, myConn)
                        myCommandtxt.CommandText = cmdSelectMAXtxt
                        newNodeTextID = Int(myCommandtxt.ExecuteScalar) + 1

                    End Using
                    Using myCommand As New SqlCommand(cmd, myConn)
                    myCommand.Parameters.Clear()
                        myCommand.Parameters.Add("@ID", SqlDbType.Int).Value = CInt(newNodeTextID)
                        ' ParentID is the selected node's ID, so the new row appears as its child.
                        myCommand.Parameters.Add("@1", SqlDbType.Int).Value = handbuchId
                        myCommand.Parameters.Add("@2", SqlDbType.NVarChar).Value = newNodeText
                        myCommand.Parameters.Add("@3", SqlDbType.Int).Value = handbuchName
                    myCommand.Parameters.Add("@4", SqlDbType.NVarChar).Value = ""
                        myCommand.Parameters.Add("@5", SqlDbType.TinyInt).Value = listImageUrl
                        myCommand.Parameters.Add("@6", SqlDbType.Int).Value = jahr
                        ' ArbeitshilfeID links the tree row to the file row just inserted.
                        myCommand.Parameters.Add("@7", SqlDbType.Int).Value = newNodeTableId
                        myCommand.Parameters.Add("@8", SqlDbType.TinyInt).Value = isSichtbar
                        myCommand.Parameters.Add("@9", SqlDbType.TinyInt).Value = isSchreibgeschutzt

                        ' If the tree insert fails, the file row inserted above is deleted so it
                        ' is not left without a tree entry. Errors from that delete are ignored,
                        ' and the method returns with FireOk still False.
                        Try
                        myCommand.ExecuteNonQuery()

                    Catch ex As Exception
                        MsgBox("ERROR")
                        Try
                            Using myCommandDel As New SqlCommand("delete from [TreeviewDateien] where ID = @ID", myConn)
                                myCommandDel.Parameters.Add("@ID", SqlDbType.Int).Value = newNodeTableId
                                myCommandDel.ExecuteNonQuery()
                            End Using
                        Catch
                        End Try
                        Exit Sub
                    End Try
                End Using

                'DocID anlegen YYJJ/dateiId
                cmd = "Update [TreeviewDateien] set DOCID = CONCAT(@YY, FORMAT (ID, '000000'),'0') from [TreeviewDateien] where ID = @ID"
                ' DOCID is built from the two-digit current year, then the ID padded to six
                ' digits, then "0". ID 42 gives the year digits followed by "0000420". FORMAT and
                ' CONCAT run on the server.
                Using myCommanddocid As New SqlCommand(cmd, myConn)
                    myCommanddocid.Parameters.Clear()
                    myCommanddocid.Parameters.Add("@ID", SqlDbType.Int).Value = newNodeTableId
                    myCommanddocid.Parameters.Add("@YY", SqlDbType.NVarChar).Value = Now.ToString("yy")
                    myCommanddocid.ExecuteNonQuery()
                End Using
                myConn.Close()
            End Using

            ' Built after the connection is closed, from the file row ID, the process node's ID,
            ' the title and the logged-in user. It carries the process title before the document
            ' is saved.
            Dim ah As Arbeitshilfe
            'newNode wird von form aus über mein verzeichnis in den baum geschrieben
            ah = New Arbeitshilfe(newNodeTableId, CInt(aktuellerProzess.GetValue("ID")), newNodeText, frmStart.angemeldeterBenutzer)
            ah.Prozess = pozess
            ah.SaveDocInArbeitsplatz() ''datei wird ins arbeitsplatzverzeichnis gelegt
            '------------------------------------------------------------------------------------------------------------------------

        Else
            '------------------------------------ Nicht Neu anlegen --------------------------------------------------------------
            cmd = " Update [TreeviewDateien] Set [Dateiname]=@1,[Eingespielt]=@3,[VersionUp]=@4,[VersionLo]=@5,[WiederauflageTage]=@6,[WiederauflageVerpflichtend]=@7,[EingespieltVon]=@8,[Kommentar]=@9,[Art]=@10,[Prozess]=@11 where ID=@ID"
            ' Edit path: the file row is updated by the node's ArbeitshilfeID, then the tree title
            ' by the node's ID. Each statement commits on its own, so a failing title update
            ' returns after the file row has already changed.
            Using myConn As New SqlConnection(My.Settings.IXLEREN_ConnectionString)
                myConn.Open()
                Using myCommand As New SqlCommand(cmd, myConn)
                myCommand.Parameters.Clear()
                    myCommand.Parameters.Add("@ID", SqlDbType.Int).Value = CInt(_SelectedTreeListNode.GetValue("ArbeitshilfeID"))
                    myCommand.Parameters.Add("@1", SqlDbType.NVarChar).Value = TextEditFileName.Text
                    myCommand.Parameters.Add("@3", SqlDbType.DateTime).Value = Now()
                    ' The version texts are passed as strings into Int parameters. CInt above has
                    ' already made sure they are integers.
                    myCommand.Parameters.Add("@4", SqlDbType.Int).Value = TextEditVersionMajor.Text
                    myCommand.Parameters.Add("@5", SqlDbType.Int).Value = TextEditVersionMinor.Text
                    myCommand.Parameters.Add("@6", SqlDbType.Int).Value = 3
                    myCommand.Parameters.Add("@7", SqlDbType.Bit).Value = False
                    myCommand.Parameters.Add("@8", SqlDbType.NVarChar).Value = frmStart.angemeldeterBenutzer.BenutzerName
                    myCommand.Parameters.Add("@9", SqlDbType.NVarChar).Value = MemoEditDatei.Text
                    myCommand.Parameters.Add("@10", SqlDbType.Int).Value = ComboBoxEditArt.SelectedIndex
                    myCommand.Parameters.Add("@11", SqlDbType.NVarChar).Value = pozess
                Try
                    myCommand.ExecuteNonQuery()
                Catch ex As Exception
                    ' Any update error shows this message and returns, leaving the form open with
                    ' FireOk unchanged.
                    MsgBox("Fehler beim Ändern als GARRIBEX Datei")
                    Exit Sub
                End Try
            End Using

                '-------------------
                cmd = " Update [Treeview] Set [Titel]=@1 where ID=@ID"
                Using myCommandboard As New SqlCommand(cmd, myConn)
                    myCommandboard.Parameters.Clear()
                    myCommandboard.Parameters.Add("@ID", SqlDbType.Int).Value = CInt(_SelectedTreeListNode.GetValue("ID"))
                    myCommandboard.Parameters.Add("@1", SqlDbType.NVarChar).Value = TextEditNodeName.Text
                    Try
                        myCommandboard.ExecuteNonQuery()
                    Catch ex As Exception
                        MsgBox("Fehler beim Ändern im GARRIBEX Baum")
                        Exit Sub
                    End Try
                End Using
                myConn.Close()
            End Using

        End If
        ' Reached only when every step succeeded. Each earlier Exit Sub leaves FireOk as it was
        ' and the form open.
        FireOk = True
        Me.Close()
    End Sub


    Private Sub frmEditBaumDateiNeu_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Vorlagen is loaded twice: FillByAktiv refills it below. Errors from FillByAktiv are
        ' shown in a message box, while errors from this Fill are not caught here.
        VorlagenTableAdapter.Fill(Me.IXLERENDataSet3.Vorlagen)

        ' Colours and fonts come from shared settings so this dialog matches the others.
        BtnAbbrechen.Appearance.BackColor = btnCancelColor
        BtnAnlegen.Appearance.BackColor = btnOkColor
        TextEditNodeName.Font = stdFont
        TextEditPath.Font = stdFont
        ComboBoxEditArt.Properties.AppearanceDropDown.Font = stdFont
        ComboBoxEditVorlage.Properties.AppearanceDropDown.Font = stdFont
        TextEditVersionMajor.Font = stdFont
        TextEditVersionMinor.Font = stdFont
        TextEditFileName.Font = stdFont
        MemoEditDatei.Font = stdFont
        ComboBoxEditArt.Font = stdFont
        ComboBoxEditVorlage.Font = stdFont
        SimpleLabelItem1.AppearanceItemCaption.Font = stdFont
        LayoutControlItem11.AppearanceItemCaption.Font = stdFont
        LayoutControlItem1.AppearanceItemCaption.Font = stdFont
        LayoutControlItem2.AppearanceItemCaption.Font = stdFont
        LayoutControlItem3.AppearanceItemCaption.Font = stdFont
        LayoutControlItem4.AppearanceItemCaption.Font = stdFont
        LayoutControlItem5.AppearanceItemCaption.Font = stdFont
        LayoutControlItem6.AppearanceItemCaption.Font = stdFont
        LayoutControlItem8.AppearanceItemCaption.Font = stdFont
        LayoutControlItem9.AppearanceItemCaption.Font = stdFont

        Try
            VorlagenTableAdapter.FillByAktiv(Me.IXLERENDataSet3.Vorlagen)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Keeps the buttons right-aligned in PanelControl1. With a panel width of 500 and two buttons
    ''' 100 wide, cancel is placed at Left 390 and the other button at 270.
    ''' </summary>
    Private Sub frmEditBaumDateiNeu_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize

        BtnAbbrechen.Left = PanelControl1.Width - BtnAbbrechen.Width - 10
        BtnAnlegen.Left = BtnAbbrechen.Left - BtnAnlegen.Width - 20

        ' "/" gives a Double that is rounded on assignment to Top; a panel height of 50 and a
        ' button height of 25 give 12.5, which becomes 12.
        BtnAnlegen.Top = (PanelControl1.Height - BtnAbbrechen.Height) / 2
        BtnAbbrechen.Top = (PanelControl1.Height - BtnAbbrechen.Height) / 2

    End Sub

    ''' <summary>
    ''' Although the handler is wired to ComboBoxEditVorlage, the sender is cast to LookUpEdit to
    ''' read columns of the selected template row. It fills the editors and stores the content that
    ''' BtnAnlegen_Click uses in template mode.
    ''' </summary>
    Private Sub ComboBoxEditVorlage_EditValueChanged(sender As Object, e As EventArgs) Handles ComboBoxEditVorlage.EditValueChanged

        Dim LookUpEdit As LookUpEdit = TryCast(sender, LookUpEdit)

        Dim data As Object = LookUpEdit.GetColumnValue("Daten")
        ' TryCast yields Nothing when Daten is not a byte array, and BtnAnlegen_Click then returns
        ' without saving.
        _myfile = TryCast(data, Byte())
        _extension = LookUpEdit.GetColumnValue("Endung").ToString()

        'Daten aktualisieren
        TextEditNodeName.Text = ComboBoxEditVorlage.Text
        ' Version, file name and comment are copied from the template row, so the new entry starts
        ' with the template's values until the user edits them.
        TextEditVersionMajor.Text = LookUpEdit.GetColumnValue("VersionUp").ToString
        TextEditVersionMinor.Text = LookUpEdit.GetColumnValue("VersionLo").ToString
        TextEditFileName.Text = LookUpEdit.GetColumnValue("Dateiname").ToString
        MemoEditDatei.Text = LookUpEdit.GetColumnValue("Kommentar").ToString
        ' As in edit mode, the stored Art value is used directly as the combo index.
        ComboBoxEditArt.SelectedIndex = CInt(LookUpEdit.GetColumnValue("Art"))

    End Sub

End Class
