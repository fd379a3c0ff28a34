' Stand-in for dpinst, the driver package installer on the USB port driver disc: a host program
' that installs device drivers into Windows, which this machine can't run. It installs nothing.
' It shows which installer the launcher started: it prints its own full path and appends that
' path as a line to dpinst.log in the current folder.
Module dpinst
    Sub Main()
        Dim path As String = System.Reflection.Assembly.GetEntryAssembly().Location
        Console.WriteLine(path)
        System.IO.File.AppendAllText("dpinst.log", path & Environment.NewLine)
    End Sub
End Module
