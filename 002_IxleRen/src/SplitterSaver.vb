Imports System.Collections.Specialized
Imports DevExpress.XtraEditors

''' <summary>
''' Keeps the splitter position of a SplitContainerControl in the user setting SplitterPositions,
''' one entry per control, keyed by the control's Name (for example "SplitContainerControl1=320").
''' </summary>
Public NotInheritable Class SplitterSaver

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Remembers the current position of the control's splitter.
    ''' </summary>
    Public Shared Sub SavePosition(ctl As SplitContainerControl)
        Dim eintraege As StringCollection = If(My.Settings.SplitterPositions, New StringCollection())
        Dim eintrag As String = Eintrag_suchen(eintraege, ctl.Name)
        If eintrag IsNot Nothing Then eintraege.Remove(eintrag)
        eintraege.Add(ctl.Name & "=" & ctl.SplitterPosition.ToString())
        My.Settings.SplitterPositions = eintraege
    End Sub

    ''' <summary>
    ''' Puts the splitter back where SavePosition last saw it; without a saved position it stays.
    ''' </summary>
    Public Shared Sub RestorePosition(ctl As SplitContainerControl)
        Dim eintrag As String = Eintrag_suchen(My.Settings.SplitterPositions, ctl.Name)
        Dim position As Integer
        If eintrag IsNot Nothing AndAlso Integer.TryParse(eintrag.Substring(ctl.Name.Length + 1), position) AndAlso position > 0 Then
            ctl.SplitterPosition = position
        End If
    End Sub

    Private Shared Function Eintrag_suchen(eintraege As StringCollection, name As String) As String
        If eintraege Is Nothing Then Return Nothing
        For Each eintrag As String In eintraege
            If eintrag.StartsWith(name & "=") Then Return eintrag
        Next
        Return Nothing
    End Function
End Class
