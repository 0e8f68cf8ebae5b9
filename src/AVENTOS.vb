''' <summary>
''' Picks AVENTOS lift-up fitting codes from a cabinet body's width and height. Four check boxes
''' work as a single type selector: checking one unchecks the others, shows that type's picture and
''' size notes, resets both sizes to 0 and blanks the results. Button2 then reads the chosen type
''' and sizes, computes a power factor, and writes a fitting code into txtSIFRAFS, plus a second
''' code into txtSIFRADP for HF and HL. The KeyPress handlers limit typing in the size fields to
''' digits and backspace, and the load handler hides the second-code controls until HF or HL is
''' chosen.
''' </summary>
Public Class AVENTOS

    ''' <summary>
    ''' Configures the form for HKS, which needs no second code, so txtSIFRADP and its labels stay
    ''' hidden.
    ''' </summary>
    Private Sub chbHKS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbHKS.CheckedChanged
        If chbHKS.Checked Then
            ' The other boxes are unchecked before this type's picture and texts are set, because
            ' each one's CheckedChanged Else branch clears txtAVENTOS, the picture and the notes.
            ' If the unchecking came after, it would wipe what this handler has just written.
            chbHK.Checked = False
            chbHF.Checked = False
            chbHL.Checked = False
            txtSIFRADP.Visible = False
            Label11.Visible = False
            Label10.Visible = False
            Label12.Visible = False
            Label13.Visible = False
            ptbAVENTOS.Image = My.Resources.AVENTOS_HKS_SL
            txtAVENTOS.Text = "AVENTOS HKS / HKS TIP ON"
            txtNAPOMENAVISINA.Text = "MAX.VISINA KORPUSA 400 mm"
            txtNAPOMENASIRINA.Text = "MAX.SIRINA KORPUSA NIJE DEFINIRANA"
            ' Resetting the sizes to 0 and blanking the results keeps a code computed for a
            ' previous type from being shown against this one.
            txtSIRINAKORPUSA.Text = "0"
            txtVISINAKORPUSA.Text = "0"
            txtFAKTORSNAGE.Text = ""
            txtSIFRAFS.Text = ""
            txtSIFRADP.Text = ""
        Else
            ' Unchecking only clears this type's display. The size and result fields keep their
            ' values until another type's handler resets them.
            txtAVENTOS.Text = ""
            ptbAVENTOS.Image = Nothing
            txtNAPOMENAVISINA.Text = ""
            txtNAPOMENASIRINA.Text = ""
        End If


    End Sub

    ''' <summary>
    ''' Same pattern as chbHKS_CheckedChanged, for HK. The note states the 205 to 600 mm height
    ''' range that Button2_Click enforces.
    ''' </summary>
    Private Sub chbHK_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbHK.CheckedChanged
        If chbHK.Checked Then
            chbHKS.Checked = False
            chbHF.Checked = False
            chbHL.Checked = False
            txtSIFRADP.Visible = False
            Label11.Visible = False
            Label10.Visible = False
            Label12.Visible = False
            Label13.Visible = False
            ptbAVENTOS.Image = My.Resources.AVENTOS_HK_SL
            txtAVENTOS.Text = "AVENTOS HK / HK TIP ON"
            txtNAPOMENAVISINA.Text = "VISINA KORPUSA OD 205 DO 600 mm"
            txtNAPOMENASIRINA.Text = "MAX.SIRINA 1800 mm"
            txtSIRINAKORPUSA.Text = "0"
            txtVISINAKORPUSA.Text = "0"
            txtFAKTORSNAGE.Text = ""
            txtSIFRAFS.Text = ""
            txtSIFRADP.Text = ""
        Else
            txtAVENTOS.Text = ""
            ptbAVENTOS.Image = Nothing
            txtNAPOMENAVISINA.Text = ""
            txtNAPOMENASIRINA.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for HF, except that HF also gets a second code, so txtSIFRADP, Label10 and
    ''' Label11 are shown on check.
    ''' </summary>
    Private Sub chbHF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbHF.CheckedChanged
        If chbHF.Checked Then
            chbHKS.Checked = False
            chbHK.Checked = False
            chbHL.Checked = False
            txtSIFRADP.Visible = True
            Label11.Visible = True
            Label10.Visible = True
            Label12.Visible = False
            Label13.Visible = False
            ptbAVENTOS.Image = My.Resources.AVENTOS_HF_SL
            txtAVENTOS.Text = "AVENTOS HF"
            txtNAPOMENAVISINA.Text = "VISINA KORPUSA OD 480 DO 1040 mm"
            txtNAPOMENASIRINA.Text = "MAX.SIRINA 1800 mm"
            txtSIRINAKORPUSA.Text = "0"
            txtVISINAKORPUSA.Text = "0"
            txtFAKTORSNAGE.Text = ""
            txtSIFRAFS.Text = ""
            txtSIFRADP.Text = ""
        Else
            txtAVENTOS.Text = ""
            ptbAVENTOS.Image = Nothing
            txtNAPOMENAVISINA.Text = ""
            txtNAPOMENASIRINA.Text = ""
            ' Hidden on uncheck so that clearing the box leaves none of the second-code controls
            ' visible.
            txtSIFRADP.Visible = False
            Label11.Visible = False
            Label10.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same as the HF handler but for HL, whose results also fill txtSIFRADP.
    ''' </summary>
    Private Sub chbHL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbHL.CheckedChanged
        If chbHL.Checked Then
            chbHKS.Checked = False
            chbHK.Checked = False
            chbHF.Checked = False
            txtSIFRADP.Visible = True
            Label11.Visible = True
            Label10.Visible = True
            Label12.Visible = False
            Label13.Visible = False
            ptbAVENTOS.Image = My.Resources.AVENTOS_HL_SL
            txtAVENTOS.Text = "AVENTOS HL"
            txtNAPOMENAVISINA.Text = "VISINA KORPUSA OD 300 DO 580 mm"
            txtNAPOMENASIRINA.Text = "MAX.SIRINA 1800 mm"
            txtSIRINAKORPUSA.Text = "0"
            txtVISINAKORPUSA.Text = "0"
            txtFAKTORSNAGE.Text = ""
            txtSIFRAFS.Text = ""
            txtSIFRADP.Text = ""
        Else
            txtAVENTOS.Text = ""
            ptbAVENTOS.Image = Nothing
            txtNAPOMENAVISINA.Text = ""
            txtNAPOMENASIRINA.Text = ""
            txtSIFRADP.Visible = False
            Label11.Visible = False
            Label10.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The form opens with only the controls common to all types. The type handlers and
    ''' Button2_Click make these controls visible as needed.
    ''' </summary>
    Private Sub AVENTOS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Form loading

        txtSIFRADP.Visible = False
        Label11.Visible = False
        Label10.Visible = False
        Label12.Visible = False
        Label13.Visible = False

    End Sub

    ''' <summary>
    ''' Computes the result for whichever type box is checked. The handlers keep the boxes mutually
    ''' exclusive, so at most one of the four type blocks below runs.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Poziv MsgBox funkcije

        If chbHKS.Checked = False And chbHK.Checked = False And chbHF.Checked = False And chbHL.Checked = False Then
            MsgBox("Izaberite vrstu Aventosa!", , "Upozorenje")
        ElseIf Not IsNumeric(txtSIRINAKORPUSA.Text) Or Not IsNumeric(txtVISINAKORPUSA.Text) Then
            ' Backspace or a paste can leave a size that is not a number, which the late-bound
            ' comparisons below cannot convert.
            MsgBox("Molim unesite broj!", , "Upozorenje")
            Exit Sub
        End If

        If chbHKS.Checked Then
            ' Text is compared to numbers through late-bound conversion, so both fields must hold
            ' a number, which the check above makes sure of.
            If txtVISINAKORPUSA.Text > 400 Then
                ' A height over 400 mm is outside the HKS range shown on selection, so Label13 is
                ' shown and the results are blanked instead of computed.
                Label13.Visible = True
                txtFAKTORSNAGE.Text = ""
                txtSIFRAFS.Text = ""
            Else
                Label13.Visible = False
                txtSIFRAFS.Text = ""
                ' Power factor = height × (width/1000 × height/1000 × 12.5 + 0.2), with sizes in
                ' mm. Example: width 600, height 300 gives 300 × (0.6 × 0.3 × 12.5 + 0.2) = 300 ×
                ' 2.45 = 735. The factor is stored as text and converted back for the comparisons
                ' below.
                txtFAKTORSNAGE.Text = txtVISINAKORPUSA.Text * ((txtSIRINAKORPUSA.Text / 1000) * (txtVISINAKORPUSA.Text / 1000) * 12.5 + 0.2)
                ' The bands overlap and are tested in order without Else, so the last matching
                ' band wins. A factor of 735 falls only in 400–1000 and yields 20K2C00, while 450
                ' matches both 400–1000 and 220–500 and ends as 20K2B00. A factor outside all
                ' bands leaves txtSIFRAFS blank.
                If txtFAKTORSNAGE.Text > 960 And txtFAKTORSNAGE.Text < 2040 Then
                    txtSIFRAFS.Text = "20K2E00"
                End If
                If txtFAKTORSNAGE.Text > 400 And txtFAKTORSNAGE.Text < 1000 Then
                    txtSIFRAFS.Text = "20K2C00"
                End If
                If txtFAKTORSNAGE.Text > 220 And txtFAKTORSNAGE.Text < 500 Then
                    txtSIFRAFS.Text = "20K2B00"
                End If
            End If
        End If

        If chbHK.Checked Then
            ' Heights outside 205–600 mm show Label13 and blank the results instead of computing.
            If txtVISINAKORPUSA.Text < 205 Or txtVISINAKORPUSA.Text > 600 Then
                Label13.Visible = True
                txtFAKTORSNAGE.Text = ""
                txtSIFRAFS.Text = ""
            Else
                Label13.Visible = False
                txtSIFRAFS.Text = ""
                txtFAKTORSNAGE.Text = txtVISINAKORPUSA.Text * ((txtSIRINAKORPUSA.Text / 1000) * (txtVISINAKORPUSA.Text / 1000) * 12.5 + 0.2)
                ' Same last-match-wins order as HKS. Example: width 1000, height 400 gives 400 ×
                ' (1 × 0.4 × 12.5 + 0.2) = 2080. That matches 1500–4900 and then 750–2500, so the
                ' code ends as 20K2500.05.
                If txtFAKTORSNAGE.Text > 3200 And txtFAKTORSNAGE.Text < 9000 Then
                    txtSIFRAFS.Text = "20K2900.05"
                End If
                If txtFAKTORSNAGE.Text > 1500 And txtFAKTORSNAGE.Text < 4900 Then
                    txtSIFRAFS.Text = "20K2700.05"
                End If
                If txtFAKTORSNAGE.Text > 750 And txtFAKTORSNAGE.Text < 2500 Then
                    txtSIFRAFS.Text = "20K2500.05"
                End If
                If txtFAKTORSNAGE.Text > 480 And txtFAKTORSNAGE.Text < 1500 Then
                    txtSIFRAFS.Text = "20K2300.05"
                End If

            End If
        End If

        If chbHF.Checked Then
            If txtVISINAKORPUSA.Text < 480 Or txtVISINAKORPUSA.Text > 1040 Then
                Label13.Visible = True
                txtFAKTORSNAGE.Text = ""
                txtSIFRAFS.Text = ""
                ' The second code is blanked as well, so an out-of-range height shows no codes at
                ' all.
                txtSIFRADP.Text = ""
            Else
                Label13.Visible = False
                txtSIFRAFS.Text = ""
                txtSIFRADP.Text = ""
                txtFAKTORSNAGE.Text = txtVISINAKORPUSA.Text * ((txtSIRINAKORPUSA.Text / 1000) * (txtVISINAKORPUSA.Text / 1000) * 12.5 + 0.2)
                ' Bands overlap and the last match wins. For example, 9500 falls in 9000–17250 and
                ' then in 5350–10150, and ends as 20F2500.05.
                If txtFAKTORSNAGE.Text > 13500 And txtFAKTORSNAGE.Text < 25900 Then
                    txtSIFRAFS.Text = "20F2800.05"
                End If
                If txtFAKTORSNAGE.Text > 9000 And txtFAKTORSNAGE.Text < 17250 Then
                    txtSIFRAFS.Text = "20F2800.05"
                End If
                If txtFAKTORSNAGE.Text > 5350 And txtFAKTORSNAGE.Text < 10150 Then
                    txtSIFRAFS.Text = "20F2500.05"
                End If
                If txtFAKTORSNAGE.Text > 2600 And txtFAKTORSNAGE.Text < 5500 Then
                    txtSIFRAFS.Text = "20F2200.05"
                End If
                ' The second code depends on height alone, again with overlapping bands where the
                ' later one wins. A height of 565 matches 480–570 and then 560–710, giving
                ' 20F3500.
                If txtVISINAKORPUSA.Text >= 480 And txtVISINAKORPUSA.Text < 570 Then
                    txtSIFRADP.Text = "20F3200"
                End If
                If txtVISINAKORPUSA.Text > 560 And txtVISINAKORPUSA.Text < 710 Then
                    txtSIFRADP.Text = "20F3500"
                End If
                If txtVISINAKORPUSA.Text > 700 And txtVISINAKORPUSA.Text < 900 Then
                    txtSIFRADP.Text = "20F3800"
                End If
                If txtVISINAKORPUSA.Text > 760 And txtVISINAKORPUSA.Text <= 1040 Then
                    txtSIFRADP.Text = "20F3900"
                End If

            End If
        End If

        If chbHL.Checked Then
            If txtVISINAKORPUSA.Text < 300 Or txtVISINAKORPUSA.Text > 580 Then
                Label13.Visible = True
                txtFAKTORSNAGE.Text = ""
                txtSIFRAFS.Text = ""
                txtSIFRADP.Text = ""

            Else
                Label13.Visible = False
                txtSIFRAFS.Text = ""
                txtSIFRADP.Text = ""
                ' Unlike the other types, the HL factor is not multiplied by the height. Example:
                ' width 800, height 320 gives 0.8 × 0.32 × 12.5 + 0.2 = 3.4.
                txtFAKTORSNAGE.Text = ((txtSIRINAKORPUSA.Text / 1000) * (txtVISINAKORPUSA.Text / 1000) * 12.5 + 0.2)

                ' Each HL rule pairs a factor band with a height band and sets both codes
                ' together. For 3.4 at height 320, only this rule matches, giving 20L2100.05 and
                ' 20L3200.05. Since 3.4 is not above 3.5, the next rule does not replace it.
                If txtFAKTORSNAGE.Text > 1.25 And txtFAKTORSNAGE.Text < 4.25 And txtVISINAKORPUSA.Text >= 300 And txtVISINAKORPUSA.Text <= 349 Then
                    txtSIFRAFS.Text = "20L2100.05"
                    txtSIFRADP.Text = "20L3200.05"
                End If
                If txtFAKTORSNAGE.Text > 3.5 And txtFAKTORSNAGE.Text < 7.25 And txtVISINAKORPUSA.Text >= 300 And txtVISINAKORPUSA.Text <= 349 Then
                    txtSIFRAFS.Text = "20L2300.05"
                    txtSIFRADP.Text = "20L3200.05"
                End If
                If txtFAKTORSNAGE.Text > 6.5 And txtFAKTORSNAGE.Text < 12 And txtVISINAKORPUSA.Text >= 300 And txtVISINAKORPUSA.Text <= 349 Then
                    txtSIFRAFS.Text = "20L2500.05"
                    txtSIFRADP.Text = "20L3200.05"
                End If
                If txtFAKTORSNAGE.Text > 11 And txtFAKTORSNAGE.Text < 20 And txtVISINAKORPUSA.Text >= 300 And txtVISINAKORPUSA.Text <= 349 Then
                    txtSIFRAFS.Text = "20L2700.05"
                    txtSIFRADP.Text = "20L3200.05"
                End If

                ' Heights 350 to 399 pair with 20L3500.05. Their factor bands differ from the
                ' 300–349 group, so the same factor can give a different first code.
                If txtFAKTORSNAGE.Text > 1.25 And txtFAKTORSNAGE.Text < 2.5 And txtVISINAKORPUSA.Text >= 350 And txtVISINAKORPUSA.Text <= 399 Then
                    txtSIFRAFS.Text = "20L2100.05"
                    txtSIFRADP.Text = "20L3500.05"
                End If
                If txtFAKTORSNAGE.Text > 1.75 And txtFAKTORSNAGE.Text < 5 And txtVISINAKORPUSA.Text >= 350 And txtVISINAKORPUSA.Text <= 399 Then
                    txtSIFRAFS.Text = "20L2300.05"
                    txtSIFRADP.Text = "20L3500.05"
                End If
                If txtFAKTORSNAGE.Text > 4.25 And txtFAKTORSNAGE.Text < 9 And txtVISINAKORPUSA.Text >= 350 And txtVISINAKORPUSA.Text <= 399 Then
                    txtSIFRAFS.Text = "20L2500.05"
                    txtSIFRADP.Text = "20L3500.05"
                End If
                If txtFAKTORSNAGE.Text > 8 And txtFAKTORSNAGE.Text < 14.75 And txtVISINAKORPUSA.Text >= 350 And txtVISINAKORPUSA.Text <= 399 Then
                    txtSIFRAFS.Text = "20L2700.05"
                    txtSIFRADP.Text = "20L3500.05"
                End If
                If txtFAKTORSNAGE.Text > 13.5 And txtFAKTORSNAGE.Text < 20 And txtVISINAKORPUSA.Text >= 350 And txtVISINAKORPUSA.Text <= 399 Then
                    txtSIFRAFS.Text = "20L2900.05"
                    txtSIFRADP.Text = "20L3500.05"
                End If

                ' The 400–549 group overlaps the group below for heights above 450 and below 550,
                ' so a match there replaces both codes. Example: width 1000, height 500 gives
                ' 6.45. That matches 2.75–6.75 and 5.75–11.75 here, then 4.25–9.25 below, and ends
                ' as 20L2700.05 and 20L3900.05.
                If txtFAKTORSNAGE.Text > 1.75 And txtFAKTORSNAGE.Text < 3.5 And txtVISINAKORPUSA.Text >= 400 And txtVISINAKORPUSA.Text < 550 Then
                    txtSIFRAFS.Text = "20L2300.05"
                    txtSIFRADP.Text = "20L3800.05"
                End If
                If txtFAKTORSNAGE.Text > 2.75 And txtFAKTORSNAGE.Text < 6.75 And txtVISINAKORPUSA.Text >= 400 And txtVISINAKORPUSA.Text < 550 Then
                    txtSIFRAFS.Text = "20L2500.05"
                    txtSIFRADP.Text = "20L3800.05"
                End If
                If txtFAKTORSNAGE.Text > 5.75 And txtFAKTORSNAGE.Text < 11.75 And txtVISINAKORPUSA.Text >= 400 And txtVISINAKORPUSA.Text < 550 Then
                    txtSIFRAFS.Text = "20L2700.05"
                    txtSIFRADP.Text = "20L3800.05"
                End If
                If txtFAKTORSNAGE.Text > 10.5 And txtFAKTORSNAGE.Text < 20 And txtVISINAKORPUSA.Text >= 400 And txtVISINAKORPUSA.Text < 550 Then
                    txtSIFRAFS.Text = "20L2900.05"
                    txtSIFRADP.Text = "20L3800.05"
                End If

                ' No rule covers factors of 2 or less for heights from 550 to 580. For example,
                ' width 100 and height 550 gives about 0.89 and leaves both codes blank.
                If txtFAKTORSNAGE.Text > 2 And txtFAKTORSNAGE.Text < 5.25 And txtVISINAKORPUSA.Text > 450 And txtVISINAKORPUSA.Text <= 580 Then
                    txtSIFRAFS.Text = "20L2500.05"
                    txtSIFRADP.Text = "20L3900.05"
                End If
                If txtFAKTORSNAGE.Text > 4.25 And txtFAKTORSNAGE.Text < 9.25 And txtVISINAKORPUSA.Text > 450 And txtVISINAKORPUSA.Text <= 580 Then
                    txtSIFRAFS.Text = "20L2700.05"
                    txtSIFRADP.Text = "20L3900.05"
                End If
                If txtFAKTORSNAGE.Text > 8.25 And txtFAKTORSNAGE.Text < 16.5 And txtVISINAKORPUSA.Text > 450 And txtVISINAKORPUSA.Text <= 580 Then
                    txtSIFRAFS.Text = "20L2900.05"
                    txtSIFRADP.Text = "20L3900.05"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rejects every key except the digits 0–9 (character codes 48–57) and backspace (8). And binds
    ''' tighter than Or, so the test reads as (digit) Or backspace. Setting Handled stops the
    ''' character from reaching the box, so typed sizes are whole non-negative millimetres.
    ''' </summary>
    Private Sub txtSIRINAKORPUSA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSIRINAKORPUSA.KeyPress

        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 8) Then

        Else
            e.Handled = True
            MessageBox.Show("Molim unesite broj!")
        End If
    End Sub

    ''' <summary>
    ''' Same filter for the height field.
    ''' </summary>
    Private Sub txtVISINAKORPUSA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVISINAKORPUSA.KeyPress

        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or Asc(e.KeyChar) = 8) Then

        Else
            e.Handled = True
            MessageBox.Show("Molim unesite broj!")
        End If

    End Sub

End Class
