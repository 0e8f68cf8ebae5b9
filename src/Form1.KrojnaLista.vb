Imports System.IO
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents tbKORISNIK As System.Windows.Forms.TextBox
    Friend WithEvents tbDATETIME As System.Windows.Forms.TextBox

    Private Sub btnPRIHVATI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPRIHVATI.Click

        Dim RCHJEDNA As Integer

        Dim RCHDVA As Integer


        ' TryParse leaves 0 when the text is not a whole number, so a non-numeric size counts as
        ' below 140 and blocks any edging on that side.
        Integer.TryParse(tb1MJERA.Text, RCHJEDNA)

        Integer.TryParse(tb2MJERA.Text, RCHDVA)


        '**************************************************************
        If tbKUPAC.Text = "" Or cmbMATERIJAL.Text = "" Or ComboBox1.Text = "" Or tb1MJERA.Text = "" Or tb2MJERA.Text = "" Or tbKOM.Text = "" Then
            MsgBox("Zelena polja moraju biti ispunjena!", , "Upozorenje")
        ElseIf RCHJEDNA < 140 And chb1LM.Checked = True Or RCHJEDNA < 140 And chb1DM.Checked = True Or RCHJEDNA < 140 And chb1LA.Checked = True Or RCHJEDNA < 140 And chb1DA.Checked = True Or RCHDVA < 140 And chb2DM.Checked = True Or RCHDVA < 140 And chb2GM.Checked = True Or RCHDVA < 140 And chb2DA.Checked = True Or RCHDVA < 140 And chb2GA.Checked = True Then
            ' And binds tighter than Or, so the first size is checked only against the first-size
            ' boxes (chb1LM, chb1DM, chb1LA, chb1DA) and the second size only against the other
            ' four. For example, 120 x 600 with only chb2DM checked is accepted.
            MsgBox("NE MOZE SE KANTIRATI!" & vbCrLf & "MINIMALNA SIRINA JE 140 mm" & vbCrLf & "U NAPOMENU NAVEDITE KOJU MJERU ZELITE!", , "Upozorenje")
            '***************************************************************

        Else

            ' Column layout used everywhere by index: 0 row number, 1 first size, 2 "X", 3 second
            ' size, 4 "mm", 5 quantity, 6-9 edge names, 10 note, 11-14 M/A codes. Columns 6 to 9
            ' pair with 11 to 14 in the same order, so the add order must not change.
            Dim LIST As ListViewItem = ListView1.Items.Add("")

            LIST.SubItems.Add(tb1MJERA.Text)

            LIST.SubItems.Add("X")

            LIST.SubItems.Add(tb2MJERA.Text)

            LIST.SubItems.Add("mm")

            LIST.SubItems.Add(tbKOM.Text)

            LIST.SubItems.Add(rtbKANTL.Text)

            LIST.SubItems.Add(rtbKANTDO.Text)

            LIST.SubItems.Add(rtbKANTD.Text)

            LIST.SubItems.Add(rtbKANTG.Text)

            LIST.SubItems.Add(tbNAPOMENA.Text)

            LIST.SubItems.Add(RichTextBox1.Text)

            LIST.SubItems.Add(RichTextBox4.Text)

            LIST.SubItems.Add(RichTextBox2.Text)

            LIST.SubItems.Add(RichTextBox3.Text)


            ' "0" is not empty, so the required-field check passes, but 0 is below 140, so edging
            ' stays blocked until real sizes are entered.
            tb1MJERA.Text = "0"

            tb2MJERA.Text = "0"

            tbKOM.Text = "1"

            tbNAPOMENA.Text = ""

            tb1MJERA.Focus()

            ' Unchecking fires each handler, which clears the edge text and code, so the next row
            ' starts with no edging.
            chb1LM.Checked = False

            chb2DM.Checked = False

            chb1DM.Checked = False

            chb2GM.Checked = False

            chb1LA.Checked = False

            chb2DA.Checked = False

            chb1DA.Checked = False

            chb2GA.Checked = False


            '***********************************
            Dim I As Integer


            For I = 0 To ListView1.Items.Count - 1

                ' Renumbers every row from 1 after each add. For example, the third row shows
                ' "3.".
                ListView1.Items(I).Text = (I + 1) & "."

            Next

        End If
        '****************************************

    End Sub

    ''' <summary>
    ''' Only the first selected row is removed.
    ''' </summary>
    Private Sub btnOBRISI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOBRISI.Click
        'PROVJERAVAMO AKO POSTOJE SVI 1 ZAPIS, AKO POSTOJI 1 ZAPIS JE AKTV, PONOVO ĆE SE PRONAĆI ZBOG COUNT - AKO NE POSTOJI ZAPIS NEĆE SE PRONAĆI, ZBOG TOA JE VEĆE OD 0
        If ListView1.SelectedItems.Count > 0 Then

            '    'ZA ODREĐI SELECTED INDEX UZIMA SE LISTVIEW(0)
            Dim Item As ListViewItem = ListView1.SelectedItems(0)
            Item.Remove()

            ' The rows after the removed one move up, so they are numbered again from 1.
            For I As Integer = 0 To ListView1.Items.Count - 1
                ListView1.Items(I).Text = (I + 1) & "."
            Next

            tb1MJERA.Text = "0"

            tb2MJERA.Text = "0"

            tbKOM.Text = "1"

            tbNAPOMENA.Text = ""

            tb1MJERA.Focus()
        End If
        '************************************
    End Sub

    ''' <summary>
    ''' Also runs on VisibleChanged and copies the selected row back into the input fields by the
    ''' same column indexes.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged, ListView1.VisibleChanged
        'PROVJERAVAMO AKO POSTOJE SVI 1 ZAPIS, AKO POSTOJI 1 ZAPIS JE AKTV, PONOVO ĆE SE PRONAĆI ZBOG COUNT - AKO NE POSTOJI ZAPIS NEĆE SE PRONAĆI, ZBOG TOA JE VEĆE OD 0
        If ListView1.SelectedItems.Count > 0 Then
            '    'ZA ODREĐI SELECTED INDEX UZIMA SE LISTVIEW(0)
            Dim Item As ListViewItem = ListView1.SelectedItems(0)
            tb1MJERA.Text = Item.SubItems(1).Text
            tb2MJERA.Text = Item.SubItems(3).Text
            tbKOM.Text = Item.SubItems(5).Text
            tbNAPOMENA.Text = Item.SubItems(10).Text
            RichTextBox1.Text = Item.SubItems(11).Text
            RichTextBox4.Text = Item.SubItems(12).Text
            RichTextBox2.Text = Item.SubItems(13).Text
            RichTextBox3.Text = Item.SubItems(14).Text


            ' Setting a box here fires its CheckedChanged handler when the state changes, and that
            ' handler rewrites the edge text and code from the current cmbMEL or cmbABS selection,
            ' or clears them. The boxes therefore follow the row's own codes, and the row's edge
            ' names are copied after them.
            If Item.SubItems(11).Text = "M" Then
                chb1LM.Checked = True
            Else
                chb1LM.Checked = False
            End If

            If Item.SubItems(12).Text = "M" Then
                chb2DM.Checked = True
            Else
                chb2DM.Checked = False
            End If

            If Item.SubItems(13).Text = "M" Then
                chb1DM.Checked = True
            Else
                chb1DM.Checked = False
            End If

            If Item.SubItems(14).Text = "M" Then
                chb2GM.Checked = True
            Else
                chb2GM.Checked = False
            End If

            If Item.SubItems(11).Text = "A" Then
                chb1LA.Checked = True
            Else
                chb1LA.Checked = False
            End If

            If Item.SubItems(12).Text = "A" Then
                chb2DA.Checked = True
            Else
                chb2DA.Checked = False
            End If

            If Item.SubItems(13).Text = "A" Then
                chb1DA.Checked = True
            Else
                chb1DA.Checked = False
            End If

            If Item.SubItems(14).Text = "A" Then
                chb2GA.Checked = True
            Else
                chb2GA.Checked = False
            End If

            rtbKANTL.Text = Item.SubItems(6).Text
            rtbKANTDO.Text = Item.SubItems(7).Text
            rtbKANTD.Text = Item.SubItems(8).Text
            rtbKANTG.Text = Item.SubItems(9).Text

        End If
        '************************************

    End Sub

    Private Sub btnAZURIRAJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAZURIRAJ.Click
        'PROVJERAVAMO AKO POSTOJE SVI 1 ZAPIS, AKO POSTOJI 1 ZAPIS JE AKTV, PONOVO ĆE SE PRONAĆI ZBOG COUNT - AKO NE POSTOJI ZAPIS NEĆE SE PRONAĆI, ZBOG TOA JE VEĆE OD 0
        If ListView1.SelectedItems.Count > 0 Then
            ''ZA ODREĐI SELECTED INDEX UZIMA SE LISTVIEW(0)
            Dim Item As ListViewItem = ListView1.SelectedItems(0)
            ' The 140 mm minimum of PRIHVATI holds here too; an edge that cannot be done leaves
            ' the row as it was.
            Dim RCHJEDNA As Integer
            Dim RCHDVA As Integer
            Integer.TryParse(tb1MJERA.Text, RCHJEDNA)
            Integer.TryParse(tb2MJERA.Text, RCHDVA)
            If RCHJEDNA < 140 And chb1LM.Checked = True Or RCHJEDNA < 140 And chb1DM.Checked = True Or RCHJEDNA < 140 And chb1LA.Checked = True Or RCHJEDNA < 140 And chb1DA.Checked = True Or RCHDVA < 140 And chb2DM.Checked = True Or RCHDVA < 140 And chb2GM.Checked = True Or RCHDVA < 140 And chb2DA.Checked = True Or RCHDVA < 140 And chb2GA.Checked = True Then
                MsgBox("NE MOZE SE KANTIRATI!" & vbCrLf & "MINIMALNA SIRINA JE 140 mm" & vbCrLf & "U NAPOMENU NAVEDITE KOJU MJERU ZELITE!", , "Upozorenje")
                Exit Sub
            End If
            ' Writes back the same indexes. The row number and the "X" and "mm" columns are left
            ' unchanged.
            Item.SubItems(1).Text = tb1MJERA.Text
            Item.SubItems(3).Text = tb2MJERA.Text
            Item.SubItems(5).Text = tbKOM.Text

            Item.SubItems(6).Text = rtbKANTL.Text
            Item.SubItems(7).Text = rtbKANTDO.Text
            Item.SubItems(8).Text = rtbKANTD.Text
            Item.SubItems(9).Text = rtbKANTG.Text

            Item.SubItems(10).Text = tbNAPOMENA.Text

            Item.SubItems(11).Text = RichTextBox1.Text
            Item.SubItems(12).Text = RichTextBox4.Text
            Item.SubItems(13).Text = RichTextBox2.Text
            Item.SubItems(14).Text = RichTextBox3.Text

            tb1MJERA.Text = "0"

            tb2MJERA.Text = "0"

            tbKOM.Text = "1"

            tbNAPOMENA.Text = ""


            chb1LM.Checked = False

            chb2DM.Checked = False

            chb1DM.Checked = False

            chb2GM.Checked = False

            chb1LA.Checked = False

            chb2DA.Checked = False

            chb1DA.Checked = False

            chb2GA.Checked = False

            tb1MJERA.Focus()

        End If
        '************************************

    End Sub

    ''' <summary>
    ''' For each side, the M and A boxes exclude each other. Checking one sets the edge name and
    ''' code, and unchecking clears both.
    ''' </summary>
    Private Sub chbLM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb1LM.CheckedChanged

        If chb1LM.Checked = True Then

            ' The A box must be unchecked before the text is set: its handler clears rtbKANTL and
            ' RichTextBox1, so doing it afterwards would wipe the melamine values written below.
            chb1LA.Checked = False

            rtbKANTL.Text = cmbMEL.Text
            RichTextBox1.Text = "M"


        End If
        If chb1LM.Checked = False Then

            rtbKANTL.Text = ""
            RichTextBox1.Text = ""


        End If

    End Sub

    Private Sub chb1LA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb1LA.CheckedChanged

        If chb1LA.Checked = True Then

            chb1LM.Checked = False


            rtbKANTL.Text = cmbABS.Text
            RichTextBox1.Text = "A"


        End If
        If chb1LA.Checked = False Then

            rtbKANTL.Text = ""
            RichTextBox1.Text = ""
        End If

    End Sub

    Private Sub chb2DM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb2DM.CheckedChanged
        If chb2DM.Checked = True Then

            chb2DA.Checked = False

            rtbKANTDO.Text = cmbMEL.Text
            RichTextBox4.Text = "M"

        End If
        If chb2DM.Checked = False Then

            rtbKANTDO.Text = ""
            RichTextBox4.Text = ""

        End If
    End Sub

    Private Sub chb2DA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb2DA.CheckedChanged

        If chb2DA.Checked = True Then

            chb2DM.Checked = False

            rtbKANTDO.Text = cmbABS.Text
            RichTextBox4.Text = "A"

        End If
        If chb2DA.Checked = False Then


            rtbKANTDO.Text = ""
            RichTextBox4.Text = ""

        End If
    End Sub

    Private Sub chb1DM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb1DM.CheckedChanged

        If chb1DM.Checked = True Then

            chb1DA.Checked = False

            rtbKANTD.Text = cmbMEL.Text
            RichTextBox2.Text = "M"

        End If
        If chb1DM.Checked = False Then


            rtbKANTD.Text = ""
            RichTextBox2.Text = ""

        End If
    End Sub

    Private Sub chb1DA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb1DA.CheckedChanged

        If chb1DA.Checked = True Then

            chb1DM.Checked = False

            rtbKANTD.Text = cmbABS.Text
            RichTextBox2.Text = "A"

        End If
        If chb1DA.Checked = False Then

            rtbKANTD.Text = ""
            RichTextBox2.Text = ""
        End If
    End Sub

    Private Sub chb2GM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb2GM.CheckedChanged

        If chb2GM.Checked = True Then

            chb2GA.Checked = False

            rtbKANTG.Text = cmbMEL.Text
            RichTextBox3.Text = "M"

        End If
        If chb2GM.Checked = False Then

            rtbKANTG.Text = ""
            RichTextBox3.Text = ""
        End If
    End Sub

    Private Sub chg2GA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb2GA.CheckedChanged

        If chb2GA.Checked = True Then

            chb2GM.Checked = False

            rtbKANTG.Text = cmbABS.Text
            RichTextBox3.Text = "A"


        End If
        If chb2GA.Checked = False Then

            rtbKANTG.Text = ""
            RichTextBox3.Text = ""
        End If
    End Sub

    Private Sub btnSNIMI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSNIMI.Click
        If tbKUPAC.Text = "" Then
            MsgBox("Nemate podatak za snimiti")
            Exit Sub
        End If

        ' Second resolution: two saves within the same second for the same user, customer and
        ' material get the same file names, and StreamWriter(path) overwrites an existing file.
        tbDATETIME.Text = Now.ToString("yyMMdd_HHmmss")

        If tbKORISNIK.Text = "" Then
            MsgBox("Unesite ime korisnika")
            KORISNIK.Show()
        End If

        ' Checked again because the name can still be empty after KORISNIK.Show() returns; saving
        ' then stops, and the user has to save again.
        If tbKORISNIK.Text = "" Then
            Exit Sub
        End If
        '****************************************************************************
        Dim SFLD As String
        Dim SKUF As String


        If MessageBox.Show("Snimi", "Snimi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ' The root folder is fixed and is created on first save.
            SFLD = "C:\PPLISTE"

            If Directory.Exists(SFLD) Then

            Else
                Directory.CreateDirectory(SFLD)
            End If

            ' One folder per user and customer, built straight from the text boxes. Characters
            ' that are not allowed in paths make CreateDirectory or StreamWriter throw.
            SKUF = SFLD & "\" & tbKORISNIK.Text & "_" & tbKUPAC.Text

            If Directory.Exists(SKUF) Then

            Else
                Directory.CreateDirectory(SKUF)
            End If


            ' The .txt and .CPW files share one base name and differ only by extension.
            Dim SW As New StreamWriter(SKUF & "\" & tbKORISNIK.Text & "_" & tbKUPAC.Text & "_" & cmbMATERIJAL.Text & "_" & tbDATETIME.Text & ".txt")
            Dim SWC As New StreamWriter(SKUF & "\" & tbKORISNIK.Text & "_" & tbKUPAC.Text & "_" & cmbMATERIJAL.Text & "_" & tbDATETIME.Text & ".CPW")

            For Each LI As ListViewItem In ListView1.Items

                ' FORMAT and MATERIJAL are written again before every ELEMENT, so each row is a
                ' three-line block.
                SWC.WriteLine("FORMAT;CORPUS->PW;002600;")
                SWC.WriteLine("MATERIJAL;" & cmbMATERIJAL.Text & ";" & ComboBox1.Text & ";")
                ' ELEMENT field order differs from the column order: note, both sizes, quantity,
                ' four codes, four edge names. For example, 600 x 300, 2 pieces, melamine on one
                ' edge: ELEMENT;note;600;300;2;M;;;;name;;;;
                SWC.WriteLine("ELEMENT;" & LI.SubItems(10).Text & ";" & LI.SubItems(1).Text & ";" & LI.SubItems(3).Text & ";" & LI.SubItems(5).Text & ";" & LI.SubItems(11).Text & ";" & LI.SubItems(12).Text & ";" & LI.SubItems(13).Text & ";" & LI.SubItems(14).Text & ";" & LI.SubItems(6).Text & ";" & LI.SubItems(7).Text & ";" & LI.SubItems(8).Text & ";" & LI.SubItems(9).Text & ";")

                ' Each row writes 22 lines: the customer, thickness and material headers with
                ' their values, then ELEMENT and all 15 columns, including the literal X and mm.
                SW.WriteLine("KUPAC")
                SW.WriteLine(tbKUPAC.Text)
                SW.WriteLine("DEBLJINA")
                SW.WriteLine(ComboBox1.Text)
                SW.WriteLine("MATERIJAL")
                SW.WriteLine(cmbMATERIJAL.Text)
                SW.WriteLine("ELEMENT")
                SW.WriteLine(LI.SubItems(0).Text)
                SW.WriteLine(LI.SubItems(1).Text)
                SW.WriteLine("X")
                SW.WriteLine(LI.SubItems(3).Text)
                SW.WriteLine("mm")
                SW.WriteLine(LI.SubItems(5).Text)
                SW.WriteLine(LI.SubItems(6).Text)
                SW.WriteLine(LI.SubItems(7).Text)
                SW.WriteLine(LI.SubItems(8).Text)
                SW.WriteLine(LI.SubItems(9).Text)
                SW.WriteLine(LI.SubItems(10).Text)
                SW.WriteLine(LI.SubItems(11).Text)
                SW.WriteLine(LI.SubItems(12).Text)
                SW.WriteLine(LI.SubItems(13).Text)
                SW.WriteLine(LI.SubItems(14).Text)

            Next

            ' With no rows, both files are still created and left empty.
            SWC.Close()
            SW.Close()


        End If

    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Reads the value "PPWizard" directly under HKEY_CURRENT_USER. If it is missing, the box
        ' keeps its current text.
        tbKORISNIK.Text = Registry.CurrentUser.GetValue("PPWizard", tbKORISNIK.Text)


        ' Index 0 throws if the combo box has no items.
        cmbMEL.SelectedIndex = 0
        cmbABS.SelectedIndex = 0

    End Sub

End Class
