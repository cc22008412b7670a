''' <summary>
''' The settings as the views read them under the root namespace (Settings.Default.IXLEREN_ConnectionString):
''' the same values as My.Settings.
''' </summary>
Friend NotInheritable Class Settings
    Public Shared ReadOnly Property [Default] As My.MySettings
        Get
            Return My.Settings
        End Get
    End Property
End Class
