''' <summary>
''' Drives Form1 through its own controls. Each test builds a form with Main, fills the green fields
''' with Piece, clicks buttons with PerformClick and compares ListView rows column by column with
''' Columns. Before a click that raises a message box, the test calls Answer, then compares Answered
''' with the titles of the boxes it expects. Piece fills the header fields only when they are blank,
''' so every row in a test shares the first customer, material and thickness. The save tests expect
''' files under the fixed C:\PPLISTE root and run inside InTempFolder.
''' </summary>
Public Class Form1Tests

    ''' <summary>Fills the green fields of a piece, as the clerk types them.</summary>
    Private Shared Sub Piece(f As PPWizard_5_2.Form1, size1 As String, size2 As String, count As String)
        ' Only blank header fields are filled, so a second call keeps the first customer, material
        ' and thickness, and a test that sets them beforehand keeps its own.
        If f.tbKUPAC.Text = "" Then f.tbKUPAC.Text = "MARKO"
        If f.cmbMATERIJAL.Text = "" Then f.cmbMATERIJAL.SelectedItem = "IV ACAI 19MM"
        If f.ComboBox1.Text = "" Then f.ComboBox1.Text = "19"
        ' Sizes and count are always overwritten, and an empty string here trips the
        ' required-field check in btnPRIHVATI_Click.
        f.tb1MJERA.Text = size1
        f.tb2MJERA.Text = size2
        f.tbKOM.Text = count
    End Sub

    Private Shared Function Columns(row As ListViewItem) As String()
        ' Returns every sub-item text, index 0 included, so a full row compares as 15 strings: row
        ' number, first size, X, second size, mm, count, four edge names, note and four codes.
        Return row.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text).ToArray()
    End Function

    <Fact>
    Public Sub Prihvati_AddsRowWithAllColumnsInOrder_AndRenumbers()
        Run(Sub()
                Dim f = Main()
                Piece(f, "600", "400", "2")
                f.tbNAPOMENA.Text = "VRATA"
                ' chb1LM puts the cmbMEL text in column 6 and M in column 11, and chb2DA puts the
                ' cmbABS text in column 7 and A in column 12. MEL-ISTI and ABS-ISTI are the index
                ' 0 entries that Form1_Load selects.
                f.chb1LM.Checked = True
                f.chb2DA.Checked = True
                f.btnPRIHVATI.PerformClick()
                Assert.Equal({"1.", "600", "X", "400", "mm", "2", "MEL-ISTI", "ABS-ISTI", "", "", "VRATA", "M", "A", "", ""}, Columns(f.ListView1.Items(0)))
                ' The fields are ready for the next piece, with no edging.
                Assert.Equal({"0", "0", "1", ""}, {f.tb1MJERA.Text, f.tb2MJERA.Text, f.tbKOM.Text, f.tbNAPOMENA.Text})
                Assert.False(f.chb1LM.Checked OrElse f.chb2DA.Checked)
                Piece(f, "300", "200", "1")
                f.btnPRIHVATI.PerformClick()
                ' The second add renumbers both rows, so the first keeps 1. and the new one gets
                ' 2.
                Assert.Equal({"1.", "2."}, f.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub Prihvati_EmptyGreenFieldOrEdgeOnNarrowSide_WarnsAndAddsNothing()
        Run(Sub()
                Dim f = Main()
                Piece(f, "600", "", "1")
                Answer(DialogResult.OK)
                ' tb2MJERA is empty, so the required-field branch shows its warning and adds
                ' nothing. Both warnings share the title Upozorenje.
                f.btnPRIHVATI.PerformClick()
                Assert.Equal({"Upozorenje"}, Answered)
                ' Each size is checked only against the edges that run along it.
                Piece(f, "120", "600", "1")
                ' 120 is below 140 and chb1LM belongs to the first size, so this add is refused
                ' with a second warning.
                f.chb1LM.Checked = True
                Answer(DialogResult.OK)
                f.btnPRIHVATI.PerformClick()
                Assert.Equal(2, Answered.Count)
                Assert.Empty(f.ListView1.Items)
                f.chb1LM.Checked = False
                ' With only chb2DM checked, the 600 second size passes and the 120 first size is
                ' never tested, so no box appears and the row is added.
                f.chb2DM.Checked = True
                f.btnPRIHVATI.PerformClick()
                Assert.Equal(2, Answered.Count)
                Assert.Single(f.ListView1.Items)
            End Sub)
    End Sub

    <Fact>
    Public Sub SelectingRow_CopiesItBack_AzurirajWritesItBack_ObrisiRemovesIt()
        Run(Sub()
                Dim f = Main()
                Piece(f, "600", "400", "2")
                ' chb1DM sets column 8 to MEL-ISTI and code 13 to M, and chb2GA sets column 9 to
                ' ABS-ISTI and code 14 to A.
                f.chb1DM.Checked = True
                f.chb2GA.Checked = True
                f.btnPRIHVATI.PerformClick()
                Piece(f, "300", "200", "1")
                f.btnPRIHVATI.PerformClick()
                ' Selecting fires SelectedIndexChanged, which copies sizes, count, note and codes
                ' back and checks each box whose code matches.
                f.ListView1.Items(0).Selected = True
                Assert.Equal({"600", "400", "2"}, {f.tb1MJERA.Text, f.tb2MJERA.Text, f.tbKOM.Text})
                Assert.Equal({False, False, True, False, False, False, False, True},
                             {f.chb1LM.Checked, f.chb2DM.Checked, f.chb1DM.Checked, f.chb2GM.Checked, f.chb1LA.Checked, f.chb2DA.Checked, f.chb1DA.Checked, f.chb2GA.Checked})
                f.tbKOM.Text = "5"
                ' Unchecking chb1DM clears rtbKANTD and RichTextBox2. The update therefore writes
                ' empty strings to columns 8 and 13, while column 9 and code 14 keep ABS-ISTI and
                ' A.
                f.chb1DM.Checked = False
                f.btnAZURIRAJ.PerformClick()
                Assert.Equal({"1.", "600", "X", "400", "mm", "5", "", "", "", "ABS-ISTI", "", "", "", "", "A"}, Columns(f.ListView1.Items(0)))
                ' Clearing first leaves row 1 as the only selected item, so btnOBRISI removes it
                ' and renumbers the remaining row.
                f.ListView1.SelectedItems.Clear()
                f.ListView1.Items(1).Selected = True
                f.btnOBRISI.PerformClick()
                Assert.Equal({"600"}, f.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text).ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub SelectingRow_KeepsItsOwnEdges_AzurirajKeepsThe140Rule()
        Run(Sub()
                Dim f = Main()
                ' Each row is added under a different cmbMEL selection, so the two rows hold
                ' different melamine names.
                f.cmbMEL.SelectedItem = "MEL-DEKOR"
                Piece(f, "600", "400", "1")
                f.chb1LM.Checked = True
                f.btnPRIHVATI.PerformClick()
                f.cmbMEL.SelectedItem = "MEL-ISTI"
                Piece(f, "600", "400", "1")
                f.chb1LA.Checked = True
                f.btnPRIHVATI.PerformClick()
                ' Checking chb1LM here rewrites rtbKANTL from the current cmbMEL, which is
                ' MEL-ISTI. The handler then copies column 6 over it, so the row's own MEL-DEKOR
                ' stays.
                f.ListView1.Items(0).Selected = True
                Assert.Equal({"MEL-DEKOR", "M"}, {f.rtbKANTL.Text, f.RichTextBox1.Text})
                ' The next row's A box is checked although the M box of that side was.
                f.ListView1.SelectedItems.Clear()
                f.ListView1.Items(1).Selected = True
                ' For code A the handler first sets chb1LM to False, which clears the side, and
                ' then sets chb1LA to True, which writes ABS-ISTI and A.
                Assert.True(f.chb1LA.Checked AndAlso Not f.chb1LM.Checked)
                ' The fields go back unchanged, so column 6 and code 11 keep ABS-ISTI and A.
                ' Afterwards all boxes are unchecked.
                f.btnAZURIRAJ.PerformClick()
                Assert.Equal({"ABS-ISTI", "A"}, {f.ListView1.Items(1).SubItems(6).Text, f.ListView1.Items(1).SubItems(11).Text})
                f.ListView1.SelectedItems.Clear()
                ' Reselecting checks chb1LA again from code A, so 100 mm with that box breaks the
                ' 140 rule. The warning appears, Exit Sub skips the writes and column 1 stays 600.
                f.ListView1.Items(1).Selected = True
                f.tb1MJERA.Text = "100"
                Answer(DialogResult.OK)
                f.btnAZURIRAJ.PerformClick()
                Assert.Equal({"Upozorenje"}, Answered)
                Assert.Equal("600", f.ListView1.Items(1).SubItems(1).Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub EdgeBoxes_MAndAOnOneSideExcludeEachOther_PanelsFlipOnlyAWholeGroup()
        Run(Sub()
                Dim f = Main()
                f.cmbMEL.SelectedItem = "MEL-DEKOR"
                ' cmbMEL is set first because the M handler copies whatever it shows at the moment
                ' the box is checked.
                f.chb1LM.Checked = True
                Assert.Equal({"MEL-DEKOR", "M"}, {f.rtbKANTL.Text, f.RichTextBox1.Text})
                ' The A handler unchecks the M box before writing, so the side ends with the ABS
                ' text and A instead of being cleared.
                f.chb1LA.Checked = True
                Assert.False(f.chb1LM.Checked)
                Assert.Equal({"ABS-ISTI", "A"}, {f.rtbKANTL.Text, f.RichTextBox1.Text})
                ' All eight boxes are now clear, which is the state in which Panel3 turns the
                ' whole M group on.
                f.chb1LA.Checked = False
                Dim down = New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
                ' Each box the panel checks runs its own handler, so all four edge texts take the
                ' MEL-DEKOR selection.
                Raise(f.Panel3, "OnMouseDown", down)
                Assert.True(f.chb1LM.Checked AndAlso f.chb2DM.Checked AndAlso f.chb1DM.Checked AndAlso f.chb2GM.Checked)
                Assert.Equal({"MEL-DEKOR", "MEL-DEKOR", "MEL-DEKOR", "MEL-DEKOR"}, {f.rtbKANTL.Text, f.rtbKANTDO.Text, f.rtbKANTD.Text, f.rtbKANTG.Text})
                Raise(f.Panel3, "OnMouseDown", down)
                Assert.False(f.chb1LM.Checked OrElse f.chb2DM.Checked OrElse f.chb1DM.Checked OrElse f.chb2GM.Checked)
                ' The A group starts all clear because the previous click cleared it, so Panel4
                ' checks all four.
                Raise(f.Panel4, "OnMouseDown", down)
                Assert.True(f.chb1LA.Checked AndAlso f.chb2DA.Checked AndAlso f.chb1DA.Checked AndAlso f.chb2GA.Checked)
                f.chb2DA.Checked = False
                ' Three A boxes on and one off is a mixed group, so this click changes nothing.
                Raise(f.Panel4, "OnMouseDown", down)
                Assert.Equal({True, False, True, True}, {f.chb1LA.Checked, f.chb2DA.Checked, f.chb1DA.Checked, f.chb2GA.Checked})
            End Sub)
    End Sub

    <Fact>
    Public Sub Novo_YesEmptiesCustomerAndList_NoKeepsCustomer_CancelChangesNothing()
        Run(Sub()
                Dim f = Main()
                Piece(f, "600", "400", "2")
                f.btnPRIHVATI.PerformClick()
                ' Cancel takes neither branch of btnNOVO_Click. The 0 in tb1MJERA is the reset
                ' left by the previous add.
                Answer(DialogResult.Cancel)
                f.btnNOVO.PerformClick()
                Assert.Equal({"MARKO", "IV ACAI 19MM", "0"}, {f.tbKUPAC.Text, f.cmbMATERIJAL.Text, f.tb1MJERA.Text})
                Assert.Single(f.ListView1.Items)
                Answer(DialogResult.No)
                ' No clears material, thickness, sizes and the list but keeps the customer.
                f.btnNOVO.PerformClick()
                Assert.Equal({"MARKO", "", "", ""}, {f.tbKUPAC.Text, f.cmbMATERIJAL.Text, f.ComboBox1.Text, f.tb1MJERA.Text})
                Assert.Empty(f.ListView1.Items)
                Piece(f, "600", "400", "2")
                f.btnPRIHVATI.PerformClick()
                Answer(DialogResult.Yes)
                ' Yes also blanks tbKUPAC and tbKOM. The three Novi nalog titles show one box per
                ' click.
                f.btnNOVO.PerformClick()
                Assert.Equal({"", "", ""}, {f.tbKUPAC.Text, f.cmbMATERIJAL.Text, f.tbKOM.Text})
                Assert.Empty(f.ListView1.Items)
                Assert.Equal({"Novi nalog", "Novi nalog", "Novi nalog"}, Answered)
            End Sub)
    End Sub

    ''' <summary>
    ''' Saves one row, 600 x 400, 2 pieces, melamine on 1L, as ANA for MARKO, and gives the path of
    ''' the saved files without the extension.
    ''' </summary>
    Private Shared Function SaveOneRow(f As PPWizard_5_2.Form1) As String
        f.tbKORISNIK.Text = "ANA"
        Piece(f, "600", "400", "2")
        f.tbNAPOMENA.Text = "VRATA"
        ' An edge on 1L with cmbMEL at index 0 gives MEL-ISTI and M, the values the file checks
        ' expect.
        f.chb1LM.Checked = True
        f.btnPRIHVATI.PerformClick()
        ' This Yes answers the Snimi confirmation. tbKORISNIK is already set, so the name prompt
        ' never appears.
        Answer(DialogResult.Yes)
        f.btnSNIMI.PerformClick()
        ' The yyMMdd_HHmmss stamp is six digits, an underscore and six digits.
        Assert.Matches("^\d{6}_\d{6}$", f.tbDATETIME.Text)
        ' Rebuilds the path the same way btnSNIMI_Click does: root, user_customer folder, then
        ' user, customer, material and stamp joined by underscores.
        Return "C:\PPLISTE\ANA_MARKO\ANA_MARKO_IV ACAI 19MM_" & f.tbDATETIME.Text
    End Function

    <Fact>
    Public Sub Snimi_WritesTxtAndCpwUnderUserCustomerFolder()
        InTempFolder(
            Sub()
                Dim saved As String = Nothing
                Run(Sub() saved = SaveOneRow(Main()))
                ' One row gives a 22-line block: seven header lines, then the 15 columns,
                ' including the row number and the literal X and mm.
                Assert.Equal({"KUPAC", "MARKO", "DEBLJINA", "19", "MATERIJAL", "IV ACAI 19MM", "ELEMENT",
                              "1.", "600", "X", "400", "mm", "2", "MEL-ISTI", "", "", "", "VRATA", "M", "", "", ""}, IO.File.ReadAllLines(saved & ".txt"))
                ' The CPW block for each row is FORMAT, then MATERIJAL with material and
                ' thickness, then ELEMENT with note, sizes, count, the four codes and the four
                ' edge names.
                Assert.Equal({"FORMAT;CORPUS->PW;002600;", "MATERIJAL;IV ACAI 19MM;19;", "ELEMENT;VRATA;600;400;2;M;;;;MEL-ISTI;;;;"},
                             IO.File.ReadAllLines(saved & ".CPW"))
            End Sub)
    End Sub

    <Fact>
    Public Sub Snimi_WithoutCustomerOrUser_WritesNothing()
        InTempFolder(
            Sub()
                Run(Sub()
                        Dim f = Main()
                        f.tbKORISNIK.Text = "ANA"
                        Answer(DialogResult.OK)
                        ' tbKUPAC is empty, so the click stops at the first check with one box,
                        ' before the timestamp and user checks.
                        f.btnSNIMI.PerformClick()
                        Assert.Single(Answered)
                        f.tbKORISNIK.Text = ""
                        f.tbKUPAC.Text = "MARKO"
                        Answer(DialogResult.OK)
                        ' The customer now passes but the user is empty. A second box appears,
                        ' KORISNIK is shown, and the repeated empty check exits.
                        f.btnSNIMI.PerformClick()
                        Assert.Equal(2, Answered.Count)
                        Assert.True(Forms.KORISNIK.Visible)
                    End Sub)
                ' Neither click reaches the Yes confirmation, so the root folder is never created.
                Assert.False(IO.Directory.Exists("C:\PPLISTE"))
            End Sub)
    End Sub

    <Fact>
    Public Sub Ucitaj_LoadsSavedTxtBack_OnlyIntoAnEmptyOrder()
        InTempFolder(
            Sub()
                Run(Sub()
                        Dim f = Main()
                        Dim txt = IO.Path.GetFullPath(SaveOneRow(f) & ".txt")
                        Dim saved = Columns(f.ListView1.Items(0))
                        Answer(DialogResult.OK)
                        ' With a row still in the list, the test expects this click to leave the
                        ' order as it is.
                        f.Button3.PerformClick()
                        Assert.Single(f.ListView1.Items)
                        Answer(DialogResult.Yes)
                        f.btnNOVO.PerformClick()
                        ' Novo with Yes has emptied the list. The saved .txt path goes with the OK
                        ' answer, and the test expects customer, thickness, material and the whole
                        ' row back.
                        Answer(DialogResult.OK, txt)
                        f.Button3.PerformClick()
                        Assert.Equal({"MARKO", "19", "IV ACAI 19MM"}, {f.tbKUPAC.Text, f.ComboBox1.Text, f.cmbMATERIJAL.Text})
                        Assert.Equal(saved, Columns(f.ListView1.Items.Cast(Of ListViewItem)().Single()))
                    End Sub)
            End Sub)
    End Sub

    <Fact>
    Public Sub Statistika_AreaAndEdgeLengthsOfTheList()
        Run(Sub()
                Dim f = Main()
                Piece(f, "600", "400", "2")
                f.chb1LM.Checked = True
                f.chb2DM.Checked = True
                f.btnPRIHVATI.PerformClick()
                Piece(f, "500", "300", "1")
                f.chb1DA.Checked = True
                f.chb2GA.Checked = True
                f.btnPRIHVATI.PerformClick()
                ' The area is 0.6 x 0.4 x 2 + 0.5 x 0.3 x 1 = 0.630. The M codes 11 and 12 on row
                ' one give (0.6 + 0.4) x 2 = 2.00, and the A codes 13 and 14 on row two give 0.5 +
                ' 0.3 = 0.80.
                f.Button1.PerformClick()
                Dim s = Forms.STATISTIKA
                ' One click makes the window visible, and the totals are filled on that same
                ' click.
                Assert.True(s.Visible)
                Assert.Equal({"IV ACAI 19MM", "0.630", "MARKO", "19", "2.00", "0.80"},
                             {s.TextBox1.Text, s.TextBox2.Text, s.TextBox3.Text, s.TextBox4.Text, s.TextBox5.Text, s.TextBox6.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub Izlaz_NoLeavesTheWindowOpen()
        Run(Sub()
                Dim f = Main()
                Answer(DialogResult.No)
                ' No skips Application.Exit, so the form stays visible.
                f.btnIZLAZ.PerformClick()
                Assert.Equal({"Izlaz"}, Answered)
                Assert.True(f.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub SizeBoxes_TakeOnlyDigitsAndBackspace()
        Run(Sub()
                Dim f = Main()
                For Each box In {f.tb1MJERA, f.tb2MJERA}
                    For Each key In {"7"c, ChrW(8)}
                        Dim typed As New KeyPressEventArgs(key)
                        ' The test expects digits and ChrW(8), which is backspace, to pass with
                        ' Handled left False.
                        Raise(box, "OnKeyPress", typed)
                        Assert.False(typed.Handled)
                    Next
                    Dim letter As New KeyPressEventArgs("a"c)
                    Answer(DialogResult.OK)
                    ' A letter is expected to be blocked with a warning, so two size boxes give
                    ' two answered boxes.
                    Raise(box, "OnKeyPress", letter)
                    Assert.True(letter.Handled)
                Next
                Assert.Equal(2, Answered.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub Material_ShowsItsPictureInPreviewAndMaterialInfo()
        Run(Sub()
                Dim f = Main()
                For Each material In {"IV ACAI 19MM", "R.P. ANTRACIT"}
                    Dim before = f.PictureBox1.Image
                    ' Each listed material is expected to show a new image that the MATERIJALI
                    ' window's PBMAT shares.
                    f.cmbMATERIJAL.SelectedItem = material
                    Assert.NotNull(f.PictureBox1.Image)
                    Assert.NotSame(before, f.PictureBox1.Image)
                    Assert.Same(f.PictureBox1.Image, Forms.MATERIJALI.PBMAT.Image)
                Next
                ' Other materials are expected to leave both pictures empty, and clearing the
                ' combo text is expected to clear the preview.
                f.cmbMATERIJAL.SelectedItem = "MDF BIJELI 3MM"
                Assert.Null(f.PictureBox1.Image)
                Assert.Null(Forms.MATERIJALI.PBMAT.Image)
                f.cmbMATERIJAL.SelectedItem = "PVC BIJELI MAT VSM-01 18MM"
                f.cmbMATERIJAL.Text = ""
                Assert.Null(f.PictureBox1.Image)
            End Sub)
    End Sub

    <Fact>
    Public Sub Logo_OpensTheMakersAddressInTheBrowser()
        Dim log = IO.Path.GetTempFileName()
        ' The variable names the temp file that the test reads to see what the logo click opened.
        Environment.SetEnvironmentVariable("PPWIZARD_BROWSER_LOG", log)
        Try
            Run(Sub() Raise(Main().PictureBox2, "OnClick", EventArgs.Empty))
            Dim waited = Stopwatch.StartNew()
            ' Polls every 100 ms and stops when the log has text or when 20 seconds have passed.
            Do Until IO.File.ReadAllText(log) <> "" OrElse waited.Elapsed.TotalSeconds > 20
                Threading.Thread.Sleep(100)
            Loop
            Assert.Equal("www.cabinetmaker.example", IO.File.ReadAllText(log).Trim())
        Finally
            ' The variable and the log are removed in Finally, so a failed assert does not leave
            ' them behind.
            Environment.SetEnvironmentVariable("PPWIZARD_BROWSER_LOG", Nothing)
            IO.File.Delete(log)
        End Try
    End Sub

End Class
