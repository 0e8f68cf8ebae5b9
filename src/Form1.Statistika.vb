' Builds summary figures from the rows of ListView1 and shows them in the STATISTIKA form, toggles
' two groups of four checkboxes together, and opens or closes the OKOV form. Each click of Button1
' recomputes every total from the current list contents, so nothing carries over between clicks.
' The statistics code reads fixed sub-item positions, so each row needs at least fifteen
' sub-items. Values in columns 1 and 3 are divided by 1000 before use, and column 5 acts as a
' multiplier.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' The totals below are recomputed and written on every click, including the click that
        ' hides the form.
        If STATISTIKA.Visible Then
            STATISTIKA.Hide()
        Else
            STATISTIKA.Show()
        End If
        ' These are locals, so they start at zero on each click and the sums never build on an
        ' earlier run.
        Dim sb1, sp1, sd1, sg1, sa1, sa2, sa3, sa4 As Double
        Dim k, i As Double
        Dim n As Double
        ' The sub-item text is converted to Double implicitly. Non-numeric or empty text in
        ' columns 1, 3 or 5 throws.
        For Each LI As ListViewItem In ListView1.Items

            ' A row with 600 in column 1, 400 in column 3 and 2 in column 5 adds 0.6 * 0.4 * 2 =
            ' 0.48, which shows as "0.480".
            n = n + ((LI.SubItems(1).Text / 1000) * (LI.SubItems(3).Text / 1000) * LI.SubItems(5).Text)
        Next
        STATISTIKA.TextBox2.Text = Format(n, "0.000")

        ' Columns 11 and 13 take the column 1 value, and columns 12 and 14 take the column 3
        ' value. A value counts toward k when its flag is "M" and toward i when it is "A". Any
        ' other flag counts as zero.
        For Each LI As ListViewItem In ListView1.Items
            If LI.SubItems(11).Text = "M" Then
                sb1 = CDbl(LI.SubItems(1).Text) / 1000
            Else
                ' Each Else branch resets its value to zero, so a row never inherits a value from
                ' the previous row.
                sb1 = 0
            End If
            If LI.SubItems(12).Text = "M" Then
                sp1 = CDbl(LI.SubItems(3).Text) / 1000
            Else
                sp1 = 0
            End If
            If LI.SubItems(13).Text = "M" Then
                sd1 = CDbl(LI.SubItems(1).Text) / 1000
            Else
                sd1 = 0
            End If
            If LI.SubItems(14).Text = "M" Then
                sg1 = CDbl(LI.SubItems(3).Text) / 1000
            Else
                sg1 = 0
            End If
            If LI.SubItems(11).Text = "A" Then
                sa1 = CDbl(LI.SubItems(1).Text) / 1000
            Else
                sa1 = 0
            End If
            If LI.SubItems(12).Text = "A" Then
                sa2 = CDbl(LI.SubItems(3).Text) / 1000
            Else
                sa2 = 0
            End If
            If LI.SubItems(13).Text = "A" Then
                sa3 = CDbl(LI.SubItems(1).Text) / 1000
            Else
                sa3 = 0
            End If
            If LI.SubItems(14).Text = "A" Then
                sa4 = CDbl(LI.SubItems(3).Text) / 1000
            Else
                sa4 = 0
            End If
            ' With 600, 400 and 2 in columns 1, 3 and 5, and flags "M", "M", "A", "" in columns 11
            ' to 14, k gains (0.6 + 0.4) * 2 = 2.0 and i gains 0.6 * 2 = 1.2.
            k = k + ((sb1 + sp1 + sd1 + sg1) * LI.SubItems(5).Text)
            i = i + ((sa1 + sa2 + sa3 + sa4) * LI.SubItems(5).Text)
        Next

        ' These two totals use two decimals, while TextBox2 above uses three.
        STATISTIKA.TextBox5.Text = Format(k, "0.00")
        STATISTIKA.TextBox6.Text = Format(i, "0.00")
        STATISTIKA.TextBox1.Text = cmbMATERIJAL.Text
        STATISTIKA.TextBox3.Text = tbKUPAC.Text
        STATISTIKA.TextBox4.Text = ComboBox1.Text
    End Sub

    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Private Sub Panel3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseDown
        ' The four boxes change only when they all agree: all checked become unchecked, and all
        ' unchecked become checked. A mixed state is left as it is.
        If chb1LM.Checked = True And chb2DM.Checked = True And chb1DM.Checked = True And chb2GM.Checked = True Then
            chb1LM.Checked = False
            chb2DM.Checked = False
            chb1DM.Checked = False
            chb2GM.Checked = False
        ElseIf chb1LM.Checked = False And chb2DM.Checked = False And chb1DM.Checked = False And chb2GM.Checked = False Then
            chb1LM.Checked = True
            chb2DM.Checked = True
            chb1DM.Checked = True
            chb2GM.Checked = True
        End If

    End Sub
    ''' <summary>
    ''' Works the same way as Panel3, applied to the second set of four checkboxes.
    ''' </summary>
    Private Sub Panel4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDown
        If chb1LA.Checked = True And chb2DA.Checked = True And chb1DA.Checked = True And chb2GA.Checked = True Then
            chb1LA.Checked = False
            chb2DA.Checked = False
            chb1DA.Checked = False
            chb2GA.Checked = False
        ElseIf chb1LA.Checked = False And chb2DA.Checked = False And chb1DA.Checked = False And chb2GA.Checked = False Then
            chb1LA.Checked = True
            chb2DA.Checked = True
            chb1DA.Checked = True
            chb2GA.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Declaring the control WithEvents is what allows Button2_Click to attach to it through
    ''' Handles.
    ''' </summary>
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        If OKOV.Visible Then
            OKOV.Hide()
        Else
            OKOV.Show()
        End If
        ' The text is copied on every click, including the click that hides OKOV.
        OKOV.tbKUPAC.Text = tbKUPAC.Text
    End Sub
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents btnDEKOR As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnVODILICE As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnAVENTOS As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btnEMUCA As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
End Class
