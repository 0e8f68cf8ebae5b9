Imports Microsoft.Win32

Public Class StartTests

    <Fact>
    Public Sub Start_OpensForm1DefaultInstance_WithStoredUserAndEdgeDefaults()
        ' Runs the body and then restores whatever PPWizard registry value existed before, so
        ' storing ANA here leaves the real stored name unchanged.
        KeepingStoredUser(
            Sub()
                Registry.CurrentUser.SetValue("PPWizard", "ANA")
                Run(Sub()
                        Dim app As New PPWizard_5_2.My.MyApplication()
                        Dim kind = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase)
                        Dim hidden = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
                        ' OnCreateMainForm is protected, so reflection calls it the way the
                        ' program's start does; the next assertion shows that it makes MainForm
                        ' the same Form1 default instance that My.Forms returns.
                        kind.GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
                        Dim f = Forms.Form1
                        Assert.Same(f, kind.GetProperty("MainForm", hidden).GetValue(app))
                        f.Show()
                        Assert.Equal("PANELI PROJEKT", f.Text)
                        Assert.Equal(420, f.cmbMATERIJAL.Items.Count)
                        Assert.Equal("ANA", f.tbKORISNIK.Text)
                        Assert.Equal("MEL-ISTI", f.cmbMEL.Text)
                        Assert.Equal("ABS-ISTI", f.cmbABS.Text)
                    End Sub)
            End Sub)
    End Sub

End Class
