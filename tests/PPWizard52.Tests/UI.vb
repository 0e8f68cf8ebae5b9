Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test body on a thread of its own, in the invariant culture, as the program's UI
''' thread: the default instances of My.Forms belong to a thread, so every test starts with new
''' windows. Answer closes the dialogs that the body opens, the way a user would.
''' </summary>
Friend Module UI

    ''' <summary>The captions of the dialogs answered in the running test, in order.</summary>
    Friend Answered As List(Of String)

    Private timers As List(Of System.Windows.Forms.Timer)

    Friend ReadOnly Property Forms As PPWizard_5_2.My.MyProject.MyForms
        Get
            Return PPWizard_5_2.My.MyProject.Forms
        End Get
    End Property

    Friend Sub Run(body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim ui As New Thread(
            Sub()
                Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
                Answered = New List(Of String)
                timers = New List(Of System.Windows.Forms.Timer)
                Try
                    body()
                Catch ex As Exception
                    failure = ExceptionDispatchInfo.Capture(ex)
                Finally
                    For Each t In timers
                        t.Dispose()
                    Next
                    For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                        f.Dispose()
                    Next
                End Try
            End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        If Not ui.Join(TimeSpan.FromMinutes(1)) Then Throw New TimeoutException("A dialog was left open.")
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Form1's default instance, shown as the program shows it at its start.</summary>
    Friend Function Main() As PPWizard_5_2.Form1
        Forms.Form1.Show()
        Return Forms.Form1
    End Function

    ''' <summary>Raises a control's event the way a mouse or key does, through its On method.</summary>
    Friend Sub Raise(control As Control, onMethod As String, e As EventArgs)
        GetType(Control).GetMethod(onMethod, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(control, {e})
    End Sub

    ''' <summary>Runs body in a new empty working folder, where the saved lists go.</summary>
    Friend Sub InTempFolder(body As Action)
        Dim before = Environment.CurrentDirectory
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        Try
            body()
        Finally
            Environment.CurrentDirectory = before
            IO.Directory.Delete(folder, True)
        End Try
    End Sub

    ''' <summary>Runs body and then puts back the user name stored under the registry value PPWizard.</summary>
    Friend Sub KeepingStoredUser(body As Action)
        Dim saved = Microsoft.Win32.Registry.CurrentUser.GetValue("PPWizard")
        Try
            body()
        Finally
            If saved Is Nothing Then
                Microsoft.Win32.Registry.CurrentUser.DeleteValue("PPWizard", False)
            Else
                Microsoft.Win32.Registry.CurrentUser.SetValue("PPWizard", saved)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Answers the next dialog that opens with this result. A file dialog is answered OK with the
    ''' file typed into its name box when fileName is given.
    ''' </summary>
    Friend Sub Answer(result As DialogResult, Optional fileName As String = Nothing)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                If dialog Is Nothing Then Return
                timer.Stop()
                Answered.Add(dialog.Text)
                If fileName Is Nothing Then
                    dialog.DialogResult = result
                Else
                    Find(Of ComboBox)(dialog).First(Function(c) c.Visible AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                    Find(Of Button)(dialog).First(Function(b) b.Text.Replace("&", "") = "Open").PerformClick()
                End If
            End Sub
        timers.Add(timer)
        timer.Start()
    End Sub

    Private Function Find(Of T As Control)(parent As Control) As IEnumerable(Of T)
        Return parent.Controls.OfType(Of T)().Concat(parent.Controls.Cast(Of Control)().SelectMany(Function(c) Find(Of T)(c)))
    End Function

End Module
