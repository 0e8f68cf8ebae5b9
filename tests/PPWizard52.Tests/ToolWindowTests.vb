Imports Microsoft.Win32

Public Class ToolWindowTests

    ''' <summary>Chooses a runner model and width in VODILICE and presses its button.</summary>
    Private Shared Function Sizes(v As PPWizard_5_2.VODILICE, model As String, width As String) As String()
        ' Returns the four size boxes and then the model box in a fixed order, so each assertion
        ' can compare one five-element array.
        v.cmbVODILICA.SelectedItem = model
        v.txtSVJETLIOTVOR.Text = width
        v.Button1.PerformClick()
        Return {v.txtSIRINAVOD.Text, v.txtDUBINAVOD.Text, v.txtSIRINAL.Text, v.txtVISINAL.Text, v.txtVODILICA.Text}
    End Function

    <Fact>
    Public Sub Vodilice_WritesBottomAndBackSizesByEachFamilysRule()
        Run(Sub()
                Main().btnVODILICE.PerformClick()
                Dim v = Forms.VODILICE
                Assert.True(v.Visible)
                ' With a 600 mm opening, each family gives its own sizes: METABOX gives 568 twice
                ' (600 − 32), ANTARO 525 and 513, FDS 400B 514 and 503, and SMART SLIDE 570 and
                ' 554, with "/" in place of a fourth size.
                Assert.Equal({"568", "398", "568", "70", "METABOX FDS 86x400"}, Sizes(v, "METABOX FDS 86x400", "600"))
                Assert.Equal({"525", "426", "513", "167", "TANDEMBOX BLUM ANTARO C 450MM - KOMPLET"}, Sizes(v, "TANDEMBOX BLUM ANTARO C 450MM - KOMPLET", "600"))
                Assert.Equal({"514", "376", "503", "135", "TANDEMBOX FDS 400B"}, Sizes(v, "TANDEMBOX FDS 400B", "600"))
                Assert.Equal({"570", "290", "554", "/", "VODILICA SMART SLIDE 300"}, Sizes(v, "VODILICA SMART SLIDE 300", "600"))
                Assert.NotNull(v.ptbVODILICE.Image)
                Assert.Equal("Visina stranica prilagodjena visini fronte", v.Label11.Text)
                Assert.True(v.txtSIRINAVOD.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Vodilice_LadicaHidesSizes_MissingModelOrWidthWarnsAndClears()
        Run(Sub()
                Main().btnVODILICE.PerformClick()
                Dim v = Forms.VODILICE
                ' A normal press comes first, so the LADICA hiding is seen against boxes that were
                ' filled and visible.
                Sizes(v, "METABOX FDS 54x500", "600")
                ' A LADICA model still echoes its name, but it hides the size boxes and Label1 and
                ' changes the note in Label11.
                Assert.Equal("VODILICA LADICA 300", Sizes(v, "VODILICA LADICA 300", "600")(4))
                Assert.False(v.txtSIRINAVOD.Visible OrElse v.txtVISINAL.Visible OrElse v.Label1.Visible)
                Assert.Equal("Svijetli otvor - 26 mm je raspoloziv prostor", v.Label11.Text)
                ' The model is cleared after each press, so a second press lacks it.
                Answer(DialogResult.OK)
                ' With no model selected, the press warns, then empties every size box, the
                ' opening width and the note, and removes the picture.
                v.Button1.PerformClick()
                Assert.Equal({"", "", "", "", "", ""}, {v.txtSIRINAVOD.Text, v.txtDUBINAVOD.Text, v.txtSIRINAL.Text, v.txtVISINAL.Text, v.txtSVJETLIOTVOR.Text, v.Label11.Text})
                Assert.Null(v.ptbVODILICE.Image)
                Answer(DialogResult.OK)
                ' An empty width also warns and leaves the sizes empty, yet the picture for the
                ' chosen model is still set.
                Assert.Equal({"", "", "", "", ""}, Sizes(v, "TANDEMBOX FDS 300", ""))
                Assert.NotNull(v.ptbVODILICE.Image)
                ' Each Answer call handled exactly one dialog, and both dialogs had the same
                ' caption.
                Assert.Equal({"Upozorenje", "Upozorenje"}, Answered)
            End Sub)
    End Sub

    ''' <summary>Checks a lift type in AVENTOS, types the cabinet's size and presses IZRACUNAJ.</summary>
    Private Shared Function Lift(a As PPWizard_5_2.AVENTOS, type As CheckBox, width As String, height As String) As String()
        ' Checking a type unchecks the other lift types, as the assertion after the HL runs shows.
        type.Checked = True
        a.txtSIRINAKORPUSA.Text = width
        a.txtVISINAKORPUSA.Text = height
        a.Button2.PerformClick()
        Return {a.txtFAKTORSNAGE.Text, a.txtSIFRAFS.Text, a.txtSIFRADP.Text}
    End Function

    <Fact>
    Public Sub Aventos_EachTypeComputesPowerFactorAndCodes()
        Run(Sub()
                Main().btnAVENTOS.PerformClick()
                Dim a = Forms.AVENTOS
                Assert.True(a.Visible)
                ' An HKS lift at 600 by 300 mm gives factor 735 and only the first code.
                Assert.Equal({"735", "20K2C00", ""}, Lift(a, a.chbHKS, "600", "300"))
                Assert.Equal({"1280", "20K2300.05", ""}, Lift(a, a.chbHK, "600", "400"))
                ' HK takes heights from 205 mm, as its note says.
                Assert.Equal({"649", "20K2300.05", ""}, Lift(a, a.chbHK, "1000", "220"))
                ' HF is the first type here that fills the second code, and its box becomes
                ' visible.
                Assert.Equal({"2820", "20F2200.05", "20F3500"}, Lift(a, a.chbHF, "600", "600"))
                Assert.True(a.txtSIFRADP.Visible)
                ' The decimal factor is expected with a period, under the invariant culture that
                ' Run sets for the thread.
                Assert.Equal({"4.7", "20L2500.05", "20L3800.05"}, Lift(a, a.chbHL, "800", "450"))
                ' A height on the edge of a band, such as 400, is in that band.
                Assert.Equal({"4.2", "20L2500.05", "20L3800.05"}, Lift(a, a.chbHL, "800", "400"))
                Assert.Equal("AVENTOS HL", a.txtAVENTOS.Text)
                Assert.False(a.chbHKS.Checked OrElse a.chbHK.Checked OrElse a.chbHF.Checked)
                Assert.False(a.Label13.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Aventos_HeightOutOfRangeShowsLabel13_FactorInNoBandLeavesNoCode_NoTypeOrNoNumberWarns()
        Run(Sub()
                Main().btnAVENTOS.PerformClick()
                Dim a = Forms.AVENTOS
                Answer(DialogResult.OK)
                ' Pressing IZRACUNAJ with no type checked warns.
                a.Button2.PerformClick()
                Assert.Equal({"Upozorenje"}, Answered)
                Lift(a, a.chbHK, "600", "400")
                ' A width of 0 still yields factor 80, but that factor lies in no code band, so
                ' both codes are empty.
                Assert.Equal({"80", "", ""}, Lift(a, a.chbHK, "0", "400"))
                Answer(DialogResult.OK)
                ' An empty height warns like a missing type does; the returned values are not
                ' checked.
                Lift(a, a.chbHK, "600", "")
                Assert.Equal({"Upozorenje", "Upozorenje"}, Answered)
                ' A height of 450 mm is outside the HKS range, so all three boxes stay empty and
                ' Label13 appears.
                Assert.Equal({"", "", ""}, Lift(a, a.chbHKS, "600", "450"))
                Assert.True(a.Label13.Visible)
                ' A height of 200 mm is under the 205 mm floor for HK, so the factor and the first
                ' code are empty and Label13 stays shown.
                Assert.Equal({"", ""}, Lift(a, a.chbHK, "600", "200").Take(2))
                Assert.True(a.Label13.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Korisnik_StoresNameInForm1AndRegistryAndCloses_EmptyNameWarns()
        KeepingStoredUser(
            Sub()
                Run(Sub()
                        Dim f = Main()
                        f.Button6.PerformClick()
                        Dim k = Forms.KORISNIK
                        Assert.True(k.Visible)
                        Answer(DialogResult.OK)
                        ' An empty name gives exactly one warning and keeps the window open.
                        k.Button1.PerformClick()
                        Assert.Single(Answered)
                        Assert.True(k.Visible)
                        k.tbKORISNIK1.Text = "IVAN"
                        ' A typed name is copied to Form1, and the window is disposed rather than
                        ' hidden.
                        k.Button1.PerformClick()
                        Assert.Equal("IVAN", f.tbKORISNIK.Text)
                        Assert.True(k.IsDisposed)
                    End Sub)
                ' This is read after Run has disposed every window, so the press itself must have
                ' written the name to the registry; KeepingStoredUser then restores the old value.
                Assert.Equal("IVAN", Registry.CurrentUser.GetValue("PPWizard"))
            End Sub)
    End Sub

    <Fact>
    Public Sub MaterijalInfo_ShowsCurrentMaterial_IzlazHidesIt()
        Run(Sub()
                Dim f = Main()
                f.cmbMATERIJAL.Text = "IV LAVARE 25MM"
                ' The info window takes the material from Form1's combo box text at the moment of
                ' the click.
                f.btnDEKOR.PerformClick()
                Dim m = Forms.MATERIJALI
                Assert.True(m.Visible)
                Assert.Equal("IV LAVARE 25MM", m.lblMATERIJAL.Text)
                m.Button1.PerformClick()
                Assert.False(m.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Okov_ShowsTheCustomer()
        Run(Sub()
                Dim f = Main()
                f.tbKUPAC.Text = "MARKO"
                ' Button2 shows OKOV with the customer name copied from Form1.
                f.Button2.PerformClick()
                Assert.True(Forms.OKOV.Visible)
                Assert.Equal("MARKO", Forms.OKOV.tbKUPAC.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub EmucaBusenjeUpute_EachClickShowsTheWindow_TheNextHidesIt()
        Run(Sub()
                Dim f = Main()
                ' Each button toggles its window: the first click shows it and the second hides
                ' it. The Func reads the default instance only after each click.
                For Each pair In {Tuple.Create(Of Button, Func(Of Form))(f.btnEMUCA, Function() Forms.EMUCA),
                                  Tuple.Create(Of Button, Func(Of Form))(f.Button4, Function() Forms.BUSENJE),
                                  Tuple.Create(Of Button, Func(Of Form))(f.Button5, Function() Forms.UPUTSTVA)}
                    pair.Item1.PerformClick()
                    Assert.True(pair.Item2.Invoke().Visible)
                    pair.Item1.PerformClick()
                    Assert.False(pair.Item2.Invoke().Visible)
                Next
            End Sub)
    End Sub

End Class
