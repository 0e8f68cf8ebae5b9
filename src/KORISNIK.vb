''' <summary>
''' Copies a non-empty user name into Form1.tbKORISNIK and the current user's PPWizard registry
''' value, then closes.
''' </summary>
Public Class KORISNIK

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' An empty name only shows a message and leaves the form open.
        If tbKORISNIK1.Text = "" Then
            MsgBox("Unesite ime korisnika")
        End If

        If tbKORISNIK1.Text <> "" Then
            Form1.tbKORISNIK.Text = tbKORISNIK1.Text
            Microsoft.Win32.Registry.CurrentUser.SetValue("PPWizard", tbKORISNIK1.Text)
            Me.Close()
        End If

    End Sub
End Class
