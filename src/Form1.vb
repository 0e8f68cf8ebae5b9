Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for non-control components; Dispose releases it only when disposing is True and it
    ''' was created.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Material picker: a selection picks the preview picture, its text goes to the MATERIJALI
    ''' label on each btnDEKOR click, and a loaded list sets it from the line after MATERIJAL.
    ''' </summary>
    Friend WithEvents cmbMATERIJAL As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Customer name, filled from the line after KUPAC; while it holds any text at all, Button3
    ''' refuses to load another list.
    ''' </summary>
    Friend WithEvents tbKUPAC As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Second dimension box; its KeyPress handler lets only digits and Backspace through, and a
    ''' click selects its whole text.
    ''' </summary>
    Friend WithEvents tb2MJERA As System.Windows.Forms.TextBox
    ''' <summary>
    ''' First dimension box, with the same digit-only filter and select-on-click rule as tb2MJERA.
    ''' </summary>
    Friend WithEvents tb1MJERA As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Takes the line after a DEBLJINA marker when a list is loaded.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A click selects its whole text, so typing replaces the old value.
    ''' </summary>
    Friend WithEvents tbKOM As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Rows of a loaded list; each ELEMENT block adds one item plus 14 subitems, so the view needs
    ''' 15 columns to show every value.
    ''' </summary>
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    ''' <summary>
    ''' Material preview; cmbMATERIJAL_SelectedIndexChanged copies whatever it shows to
    ''' MATERIJALI.PBMAT.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Its folder and filter are set again on every load, just before it is shown.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

    ''' <summary>
    ''' Loads a saved list only into an empty order; a filled customer box means the current list
    ''' has not been cleared yet.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Only the customer box is tested, and any text, even spaces, counts as filled. Rows
        ' already in ListView1 do not block a load; the new rows are added after them.
        If tbKUPAC.Text <> "" Then
            ' Nothing is read and no field changes; the user must start a fresh order with an
            ' empty customer box first.
            MsgBox("Snimite predhodnu krojnu listu!" & vbCrLf & "Otvorite novi nalog bez imena kupca!", MsgBoxStyle.Exclamation)
        Else
            ' The RichTextBox is never placed on the form; it only splits the file text into the
            ' Lines array that the loop walks by index.
            Dim CAL As New RichTextBox
            ' This is only where the dialog opens; the user can still browse to any other folder.
            OpenFileDialog1.InitialDirectory = "C:\PPLISTE"
            ' The filter lists only files ending in .txt.
            OpenFileDialog1.Filter = " .txt| *.txt"
            ' On Cancel CAL stays empty, so the loop below adds nothing.
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The whole file is read at once, so every marker can read its values further down
                ' by index.
                CAL.Text = IO.File.ReadAllText(OpenFileDialog1.FileName)
            End If
            ' i tracks the index of linija, so CAL.Lines(i + n) reads the n-th line after the
            ' current marker. Every line, values included, is tested against the marker names.
            Dim i As Integer = 0
            ' Markers are matched against the whole line, exactly and case-sensitively. A marker
            ' with extra spaces or lower-case letters is treated as an ordinary line and skipped.
            For Each linija As String In CAL.Lines
                ' Each value must be on the line right after its marker. If a marker is the last
                ' line, CAL.Lines(i + 1) is past the end of the array and throws
                ' IndexOutOfRangeException. If a marker appears twice, the later value wins.
                If linija = "KUPAC" Then tbKUPAC.Text = CAL.Lines(i + 1)
                ' The value goes to the text of ComboBox1 as it stands; nothing checks it against
                ' the list entries.
                If linija = "DEBLJINA" Then ComboBox1.Text = CAL.Lines(i + 1)
                ' Assigning Text raises cmbMATERIJAL_TextChanged, which clears the preview only
                ' when this value is empty.
                If linija = "MATERIJAL" Then cmbMATERIJAL.Text = CAL.Lines(i + 1)
                ' An ELEMENT marker must be followed by 15 lines: the item text, then 14 subitems
                ' in column order. Items are appended to ListView1, never replacing rows already
                ' there.
                If linija = "ELEMENT" Then
                    ' A new item is made for each ELEMENT marker, so a file with three blocks adds
                    ' three rows.
                    Dim aD As New System.Windows.Forms.ListViewItem
                    ' Example: if ELEMENT is at index 10, the item text comes from index 11 and
                    ' the subitems from indexes 12 to 25. Fewer than 15 lines after the marker
                    ' throws on the first index that does not exist.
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
                    ' Rows are appended in file order.
                    ListView1.Items.Add(aD)
                End If
                ' This increment is the only step that keeps i equal to the index of linija.
                ' Adding a Continue or Exit before it would make every later Lines(i + n) read the
                ' wrong line.
                i = i + 1
            Next
        End If
    End Sub


    ''' <summary>
    ''' Toggles the material window. The label below is refreshed only here, so after a new
    ''' selection it keeps the old name until this button is clicked again.
    ''' </summary>
    Private Sub btnDEKOR_Click(sender As Object, e As EventArgs) Handles btnDEKOR.Click
        If MATERIJALI.Visible = True Then MATERIJALI.Hide() Else MATERIJALI.Show()
        ' Runs on every click, so the label follows the current material whether the window was
        ' just shown or hidden.
        MATERIJALI.lblMATERIJAL.Text = cmbMATERIJAL.Text
    End Sub

    ''' <summary>
    ''' Same show/hide toggle as the other window buttons: a visible window is hidden and a hidden
    ''' one is shown.
    ''' </summary>
    Private Sub btnVODILICE_Click(sender As Object, e As EventArgs) Handles btnVODILICE.Click
        If VODILICE.Visible = True Then VODILICE.Hide() Else VODILICE.Show()
    End Sub

    ''' <summary>
    ''' Fires on typing as well as on assignments from code, including the assignment made while
    ''' loading a list.
    ''' </summary>
    Private Sub cmbMATERIJAL_TextChanged(sender As Object, e As EventArgs) Handles cmbMATERIJAL.TextChanged
        ' Non-empty text that matches no list entry leaves the last picture in place. This clears
        ' only PictureBox1; MATERIJALI.PBMAT keeps its image until the next selection.
        If cmbMATERIJAL.Text = "" Then
            ' Only an emptied material clears the preview.
            PictureBox1.Image = Nothing
        End If
    End Sub

    ''' <summary>
    ''' The match is exact, character by character, including spaces and letters such as Š and Ð. A
    ''' list entry spelled even slightly differently from its Case falls to Case Else and shows no
    ''' picture.
    ''' </summary>
    Private Sub cmbMATERIJAL_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbMATERIJAL.SelectedIndexChanged
        ' Several thicknesses of one decor share its picture. A material with no picture, and an
        ' empty entry of the list, leave the preview and the MATERIJAL INFO picture empty.
        Select Case cmbMATERIJAL.SelectedItem.ToString()
            ' The AK entries all end in 18MM, and each shade has its own picture.
            Case "AK ANTHRACITE SJAJ VA-110 18MM"
                PictureBox1.Image = My.Resources.AK_ANTRACITE_SJAJ_VA_110
            Case "AK BIJELI SJAJ VA-101 18MM"
                PictureBox1.Image = My.Resources.AK_BIJELI_SJAJ_VA_101
            Case "AK CAPUCCINO SJAJ VA-109 18MM"
                PictureBox1.Image = My.Resources.AK_CAPUCCINO_SJAJ_VA_109
            Case "AK CREAM SJAJ VA-103 18MM"
                PictureBox1.Image = My.Resources.AK_CREAM_SJAJ_VA_103
            Case "AK CRNI SJAJ VA-102 18MM"
                PictureBox1.Image = My.Resources.AK_CRNI_SJAJ_VA_102
            Case "AK DAMSON SJAJ VA-106 18MM"
                PictureBox1.Image = My.Resources.AK_DAMSON_SJAJ_VA_106
            Case "AK MAROON SJAJ VA-105 18MM"
                PictureBox1.Image = My.Resources.AK_MAROON_SJAJ_VA_105
            Case "AK RED SJAJ VA-104 18MM"
                PictureBox1.Image = My.Resources.AK_RED_SJAJ_VA_104
            Case "IV ACAI 19MM"
                PictureBox1.Image = My.Resources.IV_ACAI_19MM
            Case "IV ADOBE GREY 19MM"
                PictureBox1.Image = My.Resources.IV_ADOBE_GRAY_19MM
            Case "IV AHAT SIVI OM 19MM"
                PictureBox1.Image = My.Resources.IV_AHAT_SIVI_19MM
            Case "IV ARISTO 18MM"
                PictureBox1.Image = My.Resources.IV_ARISTO_18MM
            Case "IV ATLANTIC STONE GRAFIT 19MM"
                PictureBox1.Image = My.Resources.IV_ATLANTIC_STONE_GRAPHIT
            ' Listing several strings in one Case lets thicknesses or finishes of one decor share
            ' one resource.
            Case "IV BASALT 19MM", "IV BASALT OM 19MM"
                PictureBox1.Image = My.Resources.IV_BASALT_19MM
            Case "IV BETON ART BIJELI 19MM"
                PictureBox1.Image = My.Resources.IV_BETON_ART_BIJELI_19MM
            Case "IV BETON ART OPAL GRAY 19MM"
                PictureBox1.Image = My.Resources.IV_BETON_ART_OPAL__GRAY_19MM
            Case "IV BETON ART PEARL GRAY 19MM"
                PictureBox1.Image = My.Resources.IV_BETON_ART_PEARL_GRAY_19MM
            ' Example: choosing "IV BIJELI DIJAMANT OM 19MM" shows the same picture as the 18MM
            ' and 25MM boards.
            Case "IV BIJELI DIJAMANT BS 18MM", "IV BIJELI DIJAMANT BS 25MM", "IV BIJELI DIJAMANT OM 19MM"
                PictureBox1.Image = My.Resources.IV_BIJELI_DIJAMANT_18MM
            Case "IV BIJELI GOD 19MM"
                PictureBox1.Image = My.Resources.IV_BIJELI_GOD_19MM
            Case "IV BLACK BLUE OM 19MM"
                PictureBox1.Image = My.Resources.IV_BLACK_BLUE_19MM
            Case "IV BLACK GREEN 19MM"
                PictureBox1.Image = My.Resources.IV_BLACK_GREEN_19MM
            Case "IV BLACK SKY DARK 19MM"
                PictureBox1.Image = My.Resources.IV_BLACK_SKY_DARK_19MM
            Case "IV BLUE AVIO 19MM"
                PictureBox1.Image = My.Resources.IV_BLUE_AVIO_19MM
            Case "IV BRIJEST SANGALLO SHELL 19MM"
                PictureBox1.Image = My.Resources.IV_BRIJEST_SANGALLO_SHELL_19MM
            Case "IV BUKVA CORE 19MM"
                PictureBox1.Image = My.Resources.IV_BUKVA_CORE_19MM
            Case "IV BUKVA PARENA 18MM", "IV BUKVA PARENA 25MM"
                PictureBox1.Image = My.Resources.IV_BUKVA_PARENA_18MM
            Case "IV BUKVA STADBERG KREMASTI 19MM"
                PictureBox1.Image = My.Resources.IV_BUKVA_STADBERG_KREMASTI_19MM
            Case "IV CERAMIC RED 19MM"
                PictureBox1.Image = My.Resources.IV_CERAMIC_RED_19MM
            Case "IV CHAMPAGNE 19MM"
                PictureBox1.Image = My.Resources.IV_CHAMPAGNE_19MM
            ' This entry has a space between 19 and MM, so the list entry must have one too.
            Case "IV CORTENSTEEL 19 MM"
                PictureBox1.Image = My.Resources.IV_CORTENSTEEL_19_MM
            Case "IV CRNI GOD 19MM"
                PictureBox1.Image = My.Resources.IV_CRNI_GOD_19MM
            Case "IV CROSS BRASS 19MM"
                PictureBox1.Image = My.Resources.IV_CROSS_BRASS_19MM
            Case "IV CROSS STEEL 19MM"
                PictureBox1.Image = My.Resources.IV_CROSS_STEEL_19MM
            Case "IV HEMLOCK LAVA 19MM"
                PictureBox1.Image = My.Resources.IV_HEMLOCK_LAVA_19MM
            Case "IV HEMLOCK WETLAND 19MM"
                PictureBox1.Image = My.Resources.IV_HEMLOCK_WETLAND_19MM
            Case "IV HISTORIC CORNWALL 19MM"
                PictureBox1.Image = My.Resources.IV_HISTORIC_CORNWALL
            Case "IV HRAST ALPSKI SNJEZNI 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_ALPSKI_19MM
            ' Example: the 10, 19 and 25 mm boards of this decor all show one image.
            Case "IV HRAST AMAZONA 10MM", "IV HRAST AMAZONA 19MM", "IV HRAST AMAZONA 25MM"
                PictureBox1.Image = My.Resources.IV_HRAST_AMAZONA_19MM
            Case "IV HRAST AMAZONA SV. 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_AMAZONA_SV__19MM
            Case "IV HRAST ANTIQUE EXPRESSIVE 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_ANTIQUE_EXPRESSIVE_19MM
            Case "IV HRAST CHALET 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_CHALET_19MM
            Case "IV HRAST CRNIKA 19MM", "IV HRAST CRNIKA 25MM"
                PictureBox1.Image = My.Resources.IV_HRAST_CRNIKA_19MM
            Case "IV HRAST DIVLJI 19MM", "IV HRAST DIVLJI 25MM"
                PictureBox1.Image = My.Resources.IV_HRAST_DIVLJI_19MM
            Case "IV HRAST ELEGANT 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_ELEGANT_19MM
            Case "IV HRAST ENDGRAIN CLASSIC 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_ENDGRAIN_CLASSIC_19MM
            Case "IV HRAST ENDGRAIN COGNAC 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_ENDGRAIN_COGNAC_19MM
            Case "IV HRAST ENDGRAIN DELIGHT 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_ENDGRAIN_DELIGHT_19MM
            Case "IV HRAST ENDGRAIN ELEGANCE 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_ENDGRAIN_ELEGANCE_19MM
            Case "IV HRAST ENDGRAIN PURE 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_ENDGRAIN_PURE_19MM
            Case "IV HRAST ENDGRAIN RAW 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_ENDGRAIN_RAW_19MM
            Case "IV HRAST EVOKE DELIGHT 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_EVOKE_DELIGHT_19MM
            Case "IV HRAST EVOKE FOSSIL 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_EVOKE_FOSSIL_19MM
            Case "IV HRAST EVOKE SUNSET 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_EVOKE_SUNSET
            Case "IV HRAST EVOKE TREND 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_EVOKE_TREND_19MM
            Case "IV HRAST MOCVARNI 19MM", "IV HRAST MOCVARNI 25MM"
                PictureBox1.Image = My.Resources.IV_HRAST_MOCVARNI_19MM
            Case "IV HRAST NATUR ANTIQUE 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_NATUR_ANTIQUE
            Case "IV HRAST NATUR CLASSIC 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_NATUR_CLASSIC_19MM
            Case "IV HRAST NATUR GRUBI 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_NATUR_GRUBI
            Case "IV HRAST NATUR SVIJETLI 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_NATUR_SVIJETLI
            Case "IV HRAST ONTARIO 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_ONTARIO
            Case "IV HRAST PAINTED EARTH 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_PAINTED_EARTH_19MM
            Case "IV HRAST PRIRODNI 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_PRIRODNI
            Case "IV HRAST ROOSEVELT 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_ROOSEVELT_19MM
            Case "IV HRAST SALZBURG FRESH 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_SALZBURG_FRESH_19MM
            Case "IV HRAST SALZBURG MODERN 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_SALZBURG_MODERN_19MM
            Case "IV HRAST SANREMO BRONCA 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_SANREMO_BRONCA_19MM
            Case "IV HRAST SANREMO CLASSIC 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_SANREMO_CLASSIC_19MM
            ' The 8MM and 19MM boards share one picture; the same holds for PJESCANI below.
            Case "IV HRAST SANREMO KRISTAL 8MM", "IV HRAST SANREMO KRISTAL 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_SANREMO_KRISTAL_19MM
            Case "IV HRAST SANREMO NATUR 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_SANREMO_NATUR_19MM
            Case "IV HRAST SANREMO PJESCANI 8MM", "IV HRAST SANREMO PJESCANI 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_SANREMO_PJESCANI_19MM
            Case "IV HRAST SANREMO TERRA 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_SANREMO_TERRA
            Case "IV HRAST SANREMO TOBACCO 19MM"
                PictureBox1.Image = My.Resources.IV_HRAST_SANREMO_TOBACCO
            Case "IV HRAST SONOMA 18MM", "IV HRAST SONOMA 25MM"
                PictureBox1.Image = My.Resources.IV_HRAST_SONOMA_18MM
            Case "IV IVORY 19MM"
                PictureBox1.Image = My.Resources.IV_IVORY_19MM
            Case "IV JASEN COIMBRA 19MM", "IV JASEN COIMBRA 25MM"
                PictureBox1.Image = My.Resources.IV_JASEN_COIMBRA_19MM
            Case "IV JAVOR MURNAU 19MM", "IV JAVOR MURNAU 25MM"
                PictureBox1.Image = My.Resources.IV_JAVOR_MURNAU_19MM
            Case "IV JELA 19MM"
                PictureBox1.Image = My.Resources.IV_JELA_19MM
            Case "IV LAVARE 10MM", "IV LAVARE 19MM", "IV LAVARE 25MM"
                PictureBox1.Image = My.Resources.IV_LAVARE_19MM
            Case "IV LEVI 18MM"
                PictureBox1.Image = My.Resources.IV_LEVI_18MM
            Case "IV MAHAGONIJ SAPELI 19MM"
                PictureBox1.Image = My.Resources.IV_MAHAGONIJ_SAPELI
            Case "IV METALIC 19MM"
                PictureBox1.Image = My.Resources.IV_METALIC_19MM
            Case "IV METALIC GT 19MM"
                PictureBox1.Image = My.Resources.IV_METALIC_GT
            Case "IV MONTE BOR 18MM"
                PictureBox1.Image = My.Resources.IV_MONTE_BOR_18MM
            Case "IV MOSS GREEN 19MM"
                PictureBox1.Image = My.Resources.IV_MOSS_GREEN_19MM
            Case "IV OKSID TAMNO SMEDJI 19MM"
                PictureBox1.Image = My.Resources.IV_OKSID_TAMNO_SMEDJI_19MM
            Case "IV ORAH SICILIJA 19MM", "IV ORAH SICILIJA 25MM"
                PictureBox1.Image = My.Resources.IV_ORAH_SICILIJA_19MM
            Case "IV PATINA BRONZE 18MM"
                PictureBox1.Image = My.Resources.IV_PATINA_BRONZE_18MM
            Case "IV PETROL 19MM"
                PictureBox1.Image = My.Resources.IV_PETROL_19MM
            Case "IV PIETRA GREY 19MM"
                PictureBox1.Image = My.Resources.IV_PIETRA_GREY_19MM
            Case "IV PRADO AGATE GREY 18MM"
                PictureBox1.Image = My.Resources.IV_PRADO_AGATE_GREY_18MM
            Case "IV PRADO ALU GREY 18MM"
                PictureBox1.Image = My.Resources.IV_PRADO_ALU_GREY_18MM
            Case "IV RUSTY IRON 19MM"
                PictureBox1.Image = My.Resources.IV_RUSTY_IRON_19MM
            Case "IV RUSTY IRON OCEAN 19MM"
                PictureBox1.Image = My.Resources.IV_RUSTY_IRON_OCEAN_19MM
            Case "IV SALOON 18MM"
                PictureBox1.Image = My.Resources.IV_SALOON_18MM
            ' The two spellings are both matched here, so the 18MM and 25MM boards show the same
            ' light grey picture.
            Case "IV SIVA SVIJETLA 18MM", "IV SIVA SVJETLA 25MM"
                PictureBox1.Image = My.Resources.IV_SIVI_SVIJETLI_18MM
            Case "IV SIVA TAMNA 19MM", "IV SIVA TAMNA 25MM"
                PictureBox1.Image = My.Resources.IV_SIVI_TAMNI_19MM
            Case "IV SLONOVA KOST 18MM"
                PictureBox1.Image = My.Resources.IV_SLONOVA_KOST_18MM
            Case "IV STORM GREY 19MM"
                PictureBox1.Image = My.Resources.IV_STORM_GREY_19MM
            Case "IV SUNSET ORANGE 19MM"
                PictureBox1.Image = My.Resources.IV_SUNSET_ORANGE_19MM
            Case "IV TAUPE 19MM"
                PictureBox1.Image = My.Resources.IV_TAUPE_19MM
            Case "IV TAUPE GOD 19MM"
                PictureBox1.Image = My.Resources.IV_TAUPE_GOD
            Case "IV TEKSTIL ATLAS 19MM"
                PictureBox1.Image = My.Resources.IV_TEKSTIL_ATLAS_19MM
            Case "IV TEKSTIL GRAFIT 19MM"
                PictureBox1.Image = My.Resources.IV_TEKSTIL_GRAFIT_19MM
            Case "IV TERRE 19MM"
                PictureBox1.Image = My.Resources.IV_TERRE_19MM
            Case "IV TIKOVINA MAKALO 19MM"
                PictureBox1.Image = My.Resources.IV_TIKOVINA_MAKALO_19MM
            Case "IV TITAN 19MM"
                PictureBox1.Image = My.Resources.IV_TITAN_19MM
            Case "IV TITAN ANTRACIT 19MM"
                PictureBox1.Image = My.Resources.IV_TITAN_ANTRACIT_19MM
            ' These strings contain Š, so the list entries must use the same character to match.
            Case "IV TREŠNJA ACCO 19MM", "IV TREŠNJA ACCO 25MM"
                PictureBox1.Image = My.Resources.IV_TRESNJA_ACCO_19MM
            Case "IV VERDE 19MM"
                PictureBox1.Image = My.Resources.IV_VERDE_19MM
            Case "IV WENGE GONDOU 19MM", "IV WENGE GONDOU 25MM"
                PictureBox1.Image = My.Resources.IV_WENGE_GONDOU_19MM
            ' The PVC entries are all 18MM, with one picture per colour.
            Case "PVC BIJELI MAT VSM-01 18MM"
                PictureBox1.Image = My.Resources.PVC_BIJELI_MAT_VSM_01_18MM
            Case "PVC CRNI SJAJ VHG-02 18MM"
                PictureBox1.Image = My.Resources.PVC_CRNI_SJAJ_VHG_02_18MM
            Case "PVC GALAXY ANTRACIT VHG-12 18MM"
                PictureBox1.Image = My.Resources.PVC_GALAXY_ANTRACIT_VHG_12_18MM
            Case "PVC GALAXY BIJELA VHG-10 18MM"
                PictureBox1.Image = My.Resources.PVC_GALAXY_BIJELA_VHG_10_18MM
            Case "PVC GALAXY KREM VHG-11 18MM"
                PictureBox1.Image = My.Resources.PVC_GALAXY_KREM_VHG_11_18MM
            ' This string has two spaces before VHG-06, and the list entry must match it exactly.
            Case "PVC KAŠMIR SJAJ  VHG-06 18MM"
                PictureBox1.Image = My.Resources.PVC_KASMIR_SJAJ__VHG_06_18MM
            Case "PVC STONE GREY VSM-05 18MM"
                PictureBox1.Image = My.Resources.PVC_STONE_GREY_VSM_05_18MM
            Case "PVC STORM GREY VSM-04 18MM"
                PictureBox1.Image = My.Resources.PVC_STORM_GREY_VSM_04_18MM
            ' The R.P. entries carry no thickness, so each name maps to exactly one picture.
            Case "R.P. ANTRACIT"
                PictureBox1.Image = My.Resources.R__P__ANTRACIT
            Case "R.P. ARABESCATO"
                PictureBox1.Image = My.Resources.R__P__ARABESCATO
            Case "R.P. ARCTIS"
                PictureBox1.Image = My.Resources.R__P__ARCTIS
            Case "R.P. ARDESIA"
                PictureBox1.Image = My.Resources.R__P__ARDESIA
            Case "R.P. ATLANTIC STONE GRAPHITE"
                PictureBox1.Image = My.Resources.R__P__ATLANTIC_STONE
            Case "R.P. ATLANTIC STONE STEEL"
                PictureBox1.Image = My.Resources.R__P__ATLANTIC_STONE_STEEL
            Case "R.P. BETON ART"
                PictureBox1.Image = My.Resources.R__P__BETON_ART
            Case "R.P. BETON ART OPAL GREY"
                PictureBox1.Image = My.Resources.R__P__BETON_ART_OPAL_GREY
            Case "R.P. BETON ART PEARL GREY"
                PictureBox1.Image = My.Resources.R__P__BETON_ART_PEARL_GREY
            Case "R.P. BIJELA MAT"
                PictureBox1.Image = My.Resources.R__P__BIJELA_MAT
            Case "R.P. BLACK SKY DARK"
                PictureBox1.Image = My.Resources.R__P__BLACK_SKY_DARK
            Case "R.P. BLACK SKY LIGHT"
                PictureBox1.Image = My.Resources.R__P__BLACK_SKY_LIGHT
            Case "R.P. BOR ARIZONA"
                PictureBox1.Image = My.Resources.R__P__BOR_ARIZONA
            Case "R.P. BOR LARAMIE"
                PictureBox1.Image = My.Resources.R__P__BOR_LARAMIE
            Case "R.P. CHEPE"
                PictureBox1.Image = My.Resources.R__P__CHEPE
            Case "R.P. CONCRETE ANTHRACITE"
                PictureBox1.Image = My.Resources.R__P__CONCRETE_ANTHRACITE
            Case "R.P. CORTENSTEEL"
                PictureBox1.Image = My.Resources.R__P__CORTENSTEEL
            Case "R.P. HEMLOCK LAVA"
                PictureBox1.Image = My.Resources.R__P__HEMLOCK_LAVA
            Case "R.P. HRAST ALPSKI SNJEZNI"
                PictureBox1.Image = My.Resources.R__P__ALPSKI_HRAST
            Case "R.P. HRAST ANTIQUE EXPRESSIVE"
                PictureBox1.Image = My.Resources.R__P__HRAST_ANTIQUE_EXPRESSIVE
            Case "R.P. HRAST CHALET"
                PictureBox1.Image = My.Resources.R__P__HRAST_CHALET
            Case "R.P. HRAST ENDGRAIN CLASSIC"
                PictureBox1.Image = My.Resources.R__P__HRAST_ENDGRAIN_CLASSIC
            Case "R.P. HRAST ENDGRAIN COGNAC"
                PictureBox1.Image = My.Resources.R__P__HRAST_ENDGRAIN_COGNAC
            Case "R.P. HRAST ENDGRAIN RAW"
                PictureBox1.Image = My.Resources.R__P__HRAST_ENDGRAIN_RAW
            Case "R.P. HRAST EVOKE CLASSIC"
                PictureBox1.Image = My.Resources.R__P__HRAST_EVOKE_CLASSIC
            Case "R.P. HRAST EVOKE SUNSET"
                PictureBox1.Image = My.Resources.R__P__HRAST_EVOKE_SUNSET
            Case "R.P. HRAST NATUR SVIJETLI"
                PictureBox1.Image = My.Resources.R__P__HRAST_NATUR_SVIJETLI
            Case "R.P. HRAST ROOSEVELT"
                PictureBox1.Image = My.Resources.R__P__HRAST_ROOSEVELT
            ' This string uses Š, while IV HRAST SANREMO PJESCANI above does not; each must match
            ' its own list entry.
            Case "R.P. HRAST SANREMO PJEŠCANI"
                PictureBox1.Image = My.Resources.R__P__HRAST_SANREMO_PJESCANI
            Case "R.P. HRAST SONOMA SVIJETLI"
                PictureBox1.Image = My.Resources.R__P__HRAST_SONOMA_SVIJETLI
            Case "R.P. MOCCA"
                PictureBox1.Image = My.Resources.R__P__MOCCA
            Case "R.P. NERO ASSOLUTO SCOTTISH"
                PictureBox1.Image = My.Resources.R__P__NERO_ASSOLUTO_SCOTTISH
            Case "R.P. OKSID"
                PictureBox1.Image = My.Resources.R__P__OKSID
            ' This string contains Ð, and the list entry must use the same character.
            Case "R.P. OKSID TAMNO SMEÐI"
                PictureBox1.Image = My.Resources.R__P__OKSID_TAMNO_SMEDJI
            Case "R.P. OLDSTONE"
                PictureBox1.Image = My.Resources.R__P__OLDSTONE
            Case "R.P. ORAH ALMOND EXPRESSIVE"
                PictureBox1.Image = My.Resources.R__P__ORAH_ALMOND_EXPRESSIVE
            Case "R.P. ORAH BUTCHERBLOCK"
                PictureBox1.Image = My.Resources.R__P__ORAH_BUTCHERBLOCK
            Case "R.P. PIETRA GREY MAT"
                PictureBox1.Image = My.Resources.R__P__PIETRA_GREY_MAT
            Case "R.P. PRIRODNI KAMEN"
                PictureBox1.Image = My.Resources.R__P__PRIRODNI_KAMEN
            Case "R.P. RAVENA SIVA"
                PictureBox1.Image = My.Resources.R__P__RAVENA_SIVA
            Case "R.P. RUSTY IRON"
                PictureBox1.Image = My.Resources.R__P__RUSTY_IRON
            Case "R.P. RUSTY IRON OCEAN"
                PictureBox1.Image = My.Resources.R__P__RUSTY_IRON_OCEAN
            Case "R.P. SAHARA"
                PictureBox1.Image = My.Resources.R__P__SAHARA
            Case "R.P. STEEL GREY COFFEE"
                PictureBox1.Image = My.Resources.R__P__STEEL_GREY_COFFEE
            Case "R.P. STEEL GREY OCEAN"
                PictureBox1.Image = My.Resources.R__P__STEEL_GREY_OCEAN
            Case "R.P. TABACCO"
                PictureBox1.Image = My.Resources.R__P__TABACCO
            Case "R.P. TIBUR"
                PictureBox1.Image = My.Resources.R__P__TIBUR
            Case "R.P. TITAN"
                PictureBox1.Image = My.Resources.R__P__TITAN
            ' Covers every entry not named above, including an empty one, and clears the preview.
            Case Else
                PictureBox1.Image = Nothing
        End Select
        ' Placed after the Select so that every branch, Case Else included, is mirrored into the
        ' material window. When nothing matched, Nothing is copied too.
        MATERIJALI.PBMAT.Image = PictureBox1.Image
    End Sub

    ''' <summary>
    ''' Toggles the AVENTOS window the same way.
    ''' </summary>
    Private Sub btnAVENTOS_Click(sender As Object, e As EventArgs) Handles btnAVENTOS.Click
        If AVENTOS.Visible = True Then AVENTOS.Hide() Else AVENTOS.Show()
    End Sub

    ''' <summary>
    ''' Toggles the EMUCA window the same way.
    ''' </summary>
    Private Sub btnEMUCA_Click(sender As Object, e As EventArgs) Handles btnEMUCA.Click
        If EMUCA.Visible = True Then EMUCA.Hide() Else EMUCA.Show()
    End Sub

    ''' <summary>
    ''' Toggles the BUSENJE window the same way.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If BUSENJE.Visible = True Then BUSENJE.Hide() Else BUSENJE.Show()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ' Passes the address string to Process.Start, so the operating system decides which
        ' program opens it.
        System.Diagnostics.Process.Start("www.cabinetmaker.example")
    End Sub

    ''' <summary>
    ''' Toggles the UPUTSTVA window the same way.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If UPUTSTVA.Visible = True Then UPUTSTVA.Hide() Else UPUTSTVA.Show()
    End Sub

    ''' <summary>
    ''' Toggles the KORISNIK window the same way.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If KORISNIK.Visible = True Then KORISNIK.Hide() Else KORISNIK.Show()
    End Sub

    Private Sub tb1MJERA_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tb1MJERA.KeyPress
        ' 48 to 57 are the digits 0 to 9 and 8 is Backspace; every other key is dropped and a
        ' warning is shown.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 8 Then
        Else
            ' Marking the key handled keeps the character out of the box. The minus sign, a
            ' decimal point or comma and Enter are all rejected, so only whole non-negative
            ' numbers can be typed.
            e.Handled = True
            ' A warning appears for every rejected key. Delete raises no KeyPress, so it still
            ' works.
            MessageBox.Show("Unesite broj!")
        End If
    End Sub

    ''' <summary>
    ''' Uses the same rule as tb1MJERA: digits 0 to 9 and Backspace pass, and every other character
    ''' is rejected with the same warning.
    ''' </summary>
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
        ' Same select-on-click rule as tb1MJERA.
        tb2MJERA.SelectAll()
    End Sub

    Private Sub tbKOM_Click(sender As Object, e As EventArgs) Handles tbKOM.Click
        ' Same select-on-click rule for the count box.
        tbKOM.SelectAll()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form is disposed even if disposing the components
        ' throws.
        Try
            ' disposing is False when the call comes from finalization; then only the base class
            ' runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Always called, in both paths, so the form's own handles and controls are released.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
