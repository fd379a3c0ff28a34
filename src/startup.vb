' Shows a form where the user picks one of four driver installer executables, by Windows version
' and architecture, and launches it. The click handler checks the options in a fixed order, starts
' the first checked installer, and closes the application; with nothing checked, it beeps and
' keeps the form open.
Partial Class startup
    'Start up chương trình và dò form
    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(startup)
    End Sub

    ''' <summary>
    ''' Relative paths, so Process.Start resolves them against the current working directory.
    ''' </summary>
    Dim win7_x86path As String = "USBPortDriver\Win7\dpinst_x86.exe"
    Dim win7_x64path As String = "USBPortDriver\Win7\dpinst_amd64.exe"
    Dim win8_x86path As String = "USBPortDriver\Win8\dpinst_x86.exe"
    Dim win8_x64path As String = "USBPortDriver\Win8\dpinst_amd64.exe"
    ''' <summary>
    ''' Only the first checked option in this chain is launched. If the installer file cannot be
    ''' started, Process.Start throws before Application.Exit runs.
    ''' </summary>
    Private Sub SelectButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectButton.Click
     
        'win7_x86
        If Win7_x86.Checked = True Then
            Console.Write(win7_x86path + "is selected")
            'Chạy exe Win7_x86
            Process.Start(win7_x86path)
            'exit
            Application.Exit()
        ElseIf Win7_x64.Checked = True Then
            Console.Write(win7_x64path + "is selected")
            Process.Start(win7_x64path)
            Application.Exit()
        ElseIf Win8_x86.Checked = True Then
            Console.Write(win8_x86path + "is selected")
            Process.Start(win8_x86path)
            Application.Exit()
        ElseIf Win8_x64.Checked = True Then
            Console.Write(win8_x64path + "is selected(")
            Process.Start(win8_x64path)
            Application.Exit()
        Else : Beep()
            Console.WriteLine("Nothing selected")
        End If
    End Sub
   
    Private Sub Win8Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Win8Label.Click

    End Sub
End Class
