''' <summary>
''' Declares hatiku with an empty body: no fields, methods or event handlers.
''' </summary>
Public Class hatiku

End Class
