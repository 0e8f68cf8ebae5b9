Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmbMATERIJAL As System.Windows.Forms.ComboBox
    Friend WithEvents tbKUPAC As System.Windows.Forms.TextBox
    Friend WithEvents tb2MJERA As System.Windows.Forms.TextBox
    Friend WithEvents tb1MJERA As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents tbKOM As System.Windows.Forms.TextBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

    ''' <summary>
    ''' Loads a saved list only into an empty order; a filled customer box means the current list
    ''' has not been cleared yet.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If tbKUPAC.Text <> "" Then
            MsgBox("Snimite predhodnu krojnu listu!" & vbCrLf & "Otvorite novi nalog bez imena kupca!", MsgBoxStyle.Exclamation)
        Else
            Dim CAL As New RichTextBox
            OpenFileDialog1.InitialDirectory = "C:\PPLISTE"
            OpenFileDialog1.Filter = " .txt| *.txt"
            ' On Cancel CAL stays empty, so the loop below adds nothing.
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                CAL.Text = IO.File.ReadAllText(OpenFileDialog1.FileName)
            End If
            ' i tracks the index of linija, so CAL.Lines(i + n) reads the n-th line after the
            ' current marker. Every line, values included, is tested against the marker names.
            Dim i As Integer = 0
            For Each linija As String In CAL.Lines
                If linija = "KUPAC" Then tbKUPAC.Text = CAL.Lines(i + 1)
                If linija = "DEBLJINA" Then ComboBox1.Text = CAL.Lines(i + 1)
                If linija = "MATERIJAL" Then cmbMATERIJAL.Text = CAL.Lines(i + 1)
                ' An ELEMENT marker must be followed by 15 lines: the item text, then 14 subitems
                ' in column order. Items are appended to ListView1, never replacing rows already
                ' there.
                If linija = "ELEMENT" Then
                    Dim aD As New System.Windows.Forms.ListViewItem
                    aD.Text = CAL.Lines(i + 1)
                    aD.SubItems.Add(CAL.Lines(i + 2))
                    aD.SubItems.Add(CAL.Lines(i + 3))
                    aD.SubItems.Add(CAL.Lines(i + 4))
                    aD.SubItems.Add(CAL.Lines(i + 5))
                    aD.SubItems.Add(CAL.Lines(i + 6))
                    aD.SubItems.Add(CAL.Lines(i + 7))
                    aD.SubItems.Add(CAL.Lines(i + 8))
                    aD.SubItems.Add(CAL.Lines(i + 9))
                    aD.SubItems.Add(CAL.Lines(i + 10))
                    aD.SubItems.Add(CAL.Lines(i + 11))
                    aD.SubItems.Add(CAL.Lines(i + 12))
                    aD.SubItems.Add(CAL.Lines(i + 13))
                    aD.SubItems.Add(CAL.Lines(i + 14))
                    aD.SubItems.Add(CAL.Lines(i + 15))
                    ListView1.Items.Add(aD)
                End If
                i = i + 1
            Next
        End If
    End Sub


    Private Sub btnDEKOR_Click(sender As Object, e As EventArgs) Handles btnDEKOR.Click
        If MATERIJALI.Visible = True Then MATERIJALI.Hide() Else MATERIJALI.Show()
        ' Runs on every click, so the label follows the current material whether the window was
        ' just shown or hidden.
        MATERIJALI.lblMATERIJAL.Text = cmbMATERIJAL.Text
    End Sub

    Private Sub btnVODILICE_Click(sender As Object, e As EventArgs) Handles btnVODILICE.Click
        If VODILICE.Visible = True Then VODILICE.Hide() Else VODILICE.Show()
    End Sub

    Private Sub cmbMATERIJAL_TextChanged(sender As Object, e As EventArgs) Handles cmbMATERIJAL.TextChanged
        If cmbMATERIJAL.Text = "" Then
            ' Only an emptied material clears the preview.
            PictureBox1.Image = Nothing
        End If
    End Sub

    Private Sub btnAVENTOS_Click(sender As Object, e As EventArgs) Handles btnAVENTOS.Click
        If AVENTOS.Visible = True Then AVENTOS.Hide() Else AVENTOS.Show()
    End Sub

    Private Sub btnEMUCA_Click(sender As Object, e As EventArgs) Handles btnEMUCA.Click
        If EMUCA.Visible = True Then EMUCA.Hide() Else EMUCA.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If BUSENJE.Visible = True Then BUSENJE.Hide() Else BUSENJE.Show()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        System.Diagnostics.Process.Start("www.cabinetmaker.example")
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If UPUTSTVA.Visible = True Then UPUTSTVA.Hide() Else UPUTSTVA.Show()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If KORISNIK.Visible = True Then KORISNIK.Hide() Else KORISNIK.Show()
    End Sub

    Private Sub tb1MJERA_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tb1MJERA.KeyPress
        ' 48 to 57 are the digits 0 to 9 and 8 is Backspace; every other key is dropped and a
        ' warning is shown.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 8 Then
        Else
            e.Handled = True
            MessageBox.Show("Unesite broj!")
        End If
    End Sub

    Private Sub tb2MJERA_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tb2MJERA.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 8 Then
        Else
            e.Handled = True
            MessageBox.Show("Unesite broj!")
        End If
    End Sub

    Private Sub tb1MJERA_Click(sender As Object, e As EventArgs) Handles tb1MJERA.Click
        ' Selecting on click lets a new value replace the old one instead of being appended.
        tb1MJERA.SelectAll()
    End Sub

    Private Sub tb2MJERA_Click(sender As Object, e As EventArgs) Handles tb2MJERA.Click
        tb2MJERA.SelectAll()
    End Sub

    Private Sub tbKOM_Click(sender As Object, e As EventArgs) Handles tbKOM.Click
        tbKOM.SelectAll()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
