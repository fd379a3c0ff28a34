' The launcher's jobs, through the window that Main hands to Application.Run: the My.Forms
' default instance. The build lays the dpinst stand-in out under USBPortDriver beside this
' assembly; each installer it starts appends its own full path to dpinst.log there.
Public Class StartupTests
    Private Shared ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory
    Private Shared ReadOnly LogPath As String = Path.Combine(Folder, "dpinst.log")

    Private Shared Function ShownLauncher() As SetupUSDDriver.startup
        Environment.CurrentDirectory = Folder
        File.Delete(LogPath)
        Dim form = SetupUSDDriver.My.MyProject.Forms.startup
        form.Show()
        Return form
    End Function

    ' The lines the started installers logged, once one is there (waits at most 20 s).
    Private Shared Function LoggedLines() As String()
        For attempt = 1 To 200
            If File.Exists(LogPath) AndAlso New FileInfo(LogPath).Length > 0 Then
                Threading.Thread.Sleep(300)
                Return File.ReadAllLines(LogPath)
            End If
            Threading.Thread.Sleep(100)
        Next
        Return {}
    End Function

    <Fact>
    Public Sub WindowShowsTheHeadingsTheFourChoicesAndTheInstallButton()
        Dim form = SetupUSDDriver.My.MyProject.Forms.startup
        Assert.Equal("Please Select Your Operating System", form.Text)
        Assert.NotNull(form.Icon)
        Assert.Equal("Windows XP, Vista and 7 (unsigned drivers)", form.Win7Label.Text)
        Assert.Equal("Windows 8 and 10 (signed drivers)", form.Win8Label.Text)
        Assert.Equal({"32-Bit Windows", "64-bit Windows", "32-Bit Windows", "64-bit Windows"},
                     {form.Win7_x86.Text, form.Win7_x64.Text, form.Win8_x86.Text, form.Win8_x64.Text})
        Assert.Equal("Install USB Driver", form.SelectButton.Text)
    End Sub

    <Fact>
    Public Sub InstallStartsTheChosenInstallerAndClosesTheLauncher()
        For Each choice In {({"Win7_x86", "Win7/dpinst_x86.exe"}), ({"Win7_x64", "Win7/dpinst_amd64.exe"}),
                            ({"Win8_x86", "Win8/dpinst_x86.exe"}), ({"Win8_x64", "Win8/dpinst_amd64.exe"})}
            Dim form = ShownLauncher()
            CType(form.Controls(choice(0)), RadioButton).Checked = True
            form.SelectButton.PerformClick()
            Dim expected = Path.Combine(Folder, "USBPortDriver/" & choice(1)).Replace("\", "/")
            Assert.Equal({expected}, LoggedLines().Select(Function(line) line.Replace("\", "/")))
            Assert.True(form.IsDisposed, choice(0) & ": the launcher stays open")
        Next
    End Sub

    <Fact>
    Public Sub InstallWithNothingChosenStartsNothingAndStaysOpen()
        Dim form = ShownLauncher()
        form.SelectButton.PerformClick()
        Threading.Thread.Sleep(2000)
        Assert.False(File.Exists(LogPath))
        Assert.True(form.Visible)
        form.Close()
    End Sub
End Class
