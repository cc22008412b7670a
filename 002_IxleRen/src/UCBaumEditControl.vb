''' <summary>
''' Public class declared here with an empty body, adding no fields or methods.
''' </summary>
Public Class UCBaumEditControl

End Class
