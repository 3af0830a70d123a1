Imports Microsoft.Win32

' The splash, the registration check and the listener start, through formMain as the program shows it.
' Run after stubs/windows-productid.sh, which gives Mono's registry the Windows ProductID the tick reads.
Public Class FormMainTests
    Implements IDisposable

    Private Const CodeKey As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Ellevex Software\Syslog Teldavan Server"

    Public Sub New()
        RemoveStoredCode()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        RemoveStoredCode()
    End Sub

    Private Shared Sub RemoveStoredCode()
        Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\Ellevex Software", False)
    End Sub

    ' Pumps the form's messages until the splash timer's tick or the window manager has done its work.
    Private Shared Sub PumpUntil(ByVal done As Func(Of Boolean))
        Dim limit As Date = Now.AddSeconds(15)
        Do Until done() OrElse Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Assert.True(done(), "the splash did not get there")
    End Sub

    <Fact>
    Public Sub SplashShowsTheVersion()
        Using form As New formMain()
            form.lblVersione.Text = ""
            form.Show()
            Assert.Matches("^Versione \d+\.\d+\.\d+\.\d+$", form.lblVersione.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FirstTickOpensRegistrationThatStoresTheTypedCode()
        Dim dialog As formRegistrazione = Nothing
        Using form As New formMain(), typist As New Timer With {.Interval = 100}
            ' While the modal dialog is open, the typist enters a code and presses its button.
            AddHandler typist.Tick,
                Sub()
                    dialog = Application.OpenForms.OfType(Of formRegistrazione)().FirstOrDefault(Function(f) f.Visible)
                    If dialog Is Nothing Then Return
                    typist.Stop()
                    dialog.txtCodice.Text = "A-TYPED-CODE"
                    dialog.cmdRegistra.PerformClick()
                End Sub
            typist.Start()
            form.Show()
            PumpUntil(Function() form.UdpListening.IsBusy)
        End Using
        Assert.NotNull(dialog)
        Assert.False(dialog.Visible)
        Assert.Equal("A-TYPED-CODE", Registry.GetValue(CodeKey, "ProductID", Nothing))
    End Sub

    <Fact>
    Public Sub StoredCodeThatDoesNotMatchRunsAsDemoAndStartsTheListener()
        Registry.SetValue(CodeKey, "ProductID", "A0123456789ABCDEF")
        Using form As New formMain()
            form.Show()
            PumpUntil(Function() form.lblVersione.Text = "Versione Demo")
            Assert.True(form.UdpListening.IsBusy)
            PumpUntil(Function() form.WindowState = FormWindowState.Minimized)
            Assert.DoesNotContain(Application.OpenForms.OfType(Of formRegistrazione)(), Function(f) f.Visible)
        End Using
        Assert.True(IsDemo)
    End Sub

    <Fact>
    Public Sub OkMinimizesTheSplash()
        Using form As New formMain()
            form.Show()
            form.cmdOk.PerformClick()
            PumpUntil(Function() form.WindowState = FormWindowState.Minimized)
        End Using
    End Sub

End Class
