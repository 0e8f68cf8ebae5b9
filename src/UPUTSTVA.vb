''' <summary>
''' Public class with an empty body, so it declares no members here.
''' </summary>
Public Class UPUTSTVA

End Class
