Imports System.Collections.Specialized
Imports DevExpress.XtraEditors

''' <summary>
''' Keeps the splitter position of a SplitContainerControl in the user's settings, one entry per
''' control, keyed by the control's Name (for example "SplitContainerControl1=320").
''' The entries live in the user setting SplitterPositions (a StringCollection). As long as the
''' settings do not hold it, the positions are kept for the running session only.
''' </summary>
Public NotInheritable Class SplitterSaver
    Private Const SETTING_NAME As String = "SplitterPositions"
    Private Shared ReadOnly _positionen As New Dictionary(Of String, Integer)
    Private Shared _geladen As Boolean = False

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Remembers the current position of the control's splitter.
    ''' </summary>
    Public Shared Sub SavePosition(ctl As SplitContainerControl)
        If ctl Is Nothing Then Exit Sub
        Laden()
        _positionen(Schluessel(ctl)) = ctl.SplitterPosition
        Speichern()
    End Sub

    ''' <summary>
    ''' Puts the splitter back where SavePosition last saw it; without a saved position it stays.
    ''' </summary>
    Public Shared Sub RestorePosition(ctl As SplitContainerControl)
        If ctl Is Nothing Then Exit Sub
        Laden()
        Dim position As Integer
        If _positionen.TryGetValue(Schluessel(ctl), position) AndAlso position > 0 Then
            ctl.SplitterPosition = position
        End If
    End Sub

    Private Shared Function Schluessel(ctl As SplitContainerControl) As String
        If Not String.IsNullOrEmpty(ctl.Name) Then Return ctl.Name
        If ctl.Parent IsNot Nothing Then Return ctl.Parent.GetType().Name
        Return ctl.GetType().Name
    End Function

    ''' <summary>
    ''' Reads the saved entries once per session.
    ''' </summary>
    Private Shared Sub Laden()
        If _geladen Then Exit Sub
        _geladen = True
        Dim eintraege As StringCollection = Einstellung()
        If eintraege Is Nothing Then Exit Sub
        For Each eintrag As String In eintraege
            Dim teile() As String = eintrag.Split("="c)
            Dim position As Integer
            If teile.Length = 2 AndAlso Integer.TryParse(teile(1), position) Then
                _positionen(teile(0)) = position
            End If
        Next
    End Sub

    Private Shared Sub Speichern()
        Dim eintraege As New StringCollection()
        For Each paar As KeyValuePair(Of String, Integer) In _positionen
            eintraege.Add(paar.Key & "=" & paar.Value.ToString())
        Next
        Try
            ' Written back with the other user settings when the program ends (SaveMySettingsOnExit).
            My.Settings(SETTING_NAME) = eintraege
        Catch ex As Exception
            ' The settings do not hold SplitterPositions (SettingsPropertyNotFoundException; Mono may
            ' throw another exception there): the dictionary keeps the positions.
        End Try
    End Sub

    Private Shared Function Einstellung() As StringCollection
        Try
            Return TryCast(My.Settings(SETTING_NAME), StringCollection)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
End Class
