Imports Microsoft.Win32

Public Class StartTests

    <Fact>
    Public Sub Start_OpensForm1DefaultInstance_WithStoredUserAndEdgeDefaults()
        Dim saved = Registry.CurrentUser.GetValue("PPWizard")
        Registry.CurrentUser.SetValue("PPWizard", "ANA")
        Try
            Run(Sub()
                    Dim app As New PPWizard_5_2.My.MyApplication()
                    Dim kind = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase)
                    kind.GetMethod("OnCreateMainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(app, Nothing)
                    Dim main = CType(kind.GetProperty("MainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(app), Form)
                    Dim f = Forms.Form1
                    Assert.Same(f, main)
                    f.Show()
                    Assert.Equal("PANELI PROJEKT", f.Text)
                    Assert.Equal(420, f.cmbMATERIJAL.Items.Count)
                    Assert.Equal("ANA", f.tbKORISNIK.Text)
                    Assert.Equal("MEL-ISTI", f.cmbMEL.Text)
                    Assert.Equal("ABS-ISTI", f.cmbABS.Text)
                End Sub)
        Finally
            If saved Is Nothing Then Registry.CurrentUser.DeleteValue("PPWizard", False) Else Registry.CurrentUser.SetValue("PPWizard", saved)
        End Try
    End Sub

End Class
