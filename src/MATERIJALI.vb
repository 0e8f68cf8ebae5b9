''' <summary>
''' Button1 toggles this form's visibility, hiding it when shown and showing it otherwise.
''' </summary>
Public Class MATERIJALI

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If Me.Visible = True Then
            Me.Hide()
        Else
            Me.Show()
        End If
    End Sub
End Class
