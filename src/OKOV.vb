''' <summary>
''' Window that Form1's Button2 shows or hides, copying the customer into its tbKUPAC.
''' </summary>
Public Class OKOV

End Class
