' Deserializes a JSON string into a new instance of the given type.
Imports Newtonsoft.Json
Module json

    Public Function JsonToObject(Of T As New)(ByVal jString As String) As T
        Return JsonConvert.DeserializeObject(Of T)(jString)
    End Function

End Module
