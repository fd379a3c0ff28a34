' The launcher's jobs, through the window that Main hands to Application.Run: the My.Forms
' default instance.
Public Class StartupTests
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
End Class
