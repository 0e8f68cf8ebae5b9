''' <summary>
''' Window that Form1's Button1 toggles and fills with area and edge totals.
''' </summary>
Public Class STATISTIKA

End Class
