''' <summary>
''' The launcher, Off and the exit item end their process with End, so they are run as the
''' programs themselves, each in a folder of its own that holds its C:\Alrotro markers.
''' </summary>
Public Class LauncherAndExit

    ''' <summary>
    ''' Both programs are run from the test output folder, which Ui treats as the program folder.
    ''' </summary>
    Private Shared ReadOnly LauncherExe As String = IO.Path.Combine(Ui.ProgramFolder, "DorneNix.exe")
    Private Shared ReadOnly CalculatorExe As String = IO.Path.Combine(Ui.ProgramFolder, "Calculator.exe")

    <Fact>
    Public Sub Launch_WritesStartAndStartsTheCalculatorBesideIt()
        ' A fresh working folder keeps this run's C:\Alrotro markers apart from those of other
        ' tests.
        Dim folder = Programs.NewFolder()
        ' The windows listed before the start let NewWindow pick only the calculator window that
        ' the launcher opens.
        Dim before = Programs.Windows("ValdeNex")
        Dim launcher = Programs.Start(LauncherExe, folder)
        Assert.True(launcher.WaitForExit(20000))
        Assert.Equal("start", Programs.Marker(folder, "cal.sni"))
        Assert.NotEqual("", Programs.NewWindow("ValdeNex", before))
        Assert.NotEmpty(Programs.Running(CalculatorExe))
        Programs.EndAll(CalculatorExe)
    End Sub

    <Fact>
    Public Sub Launch_WithoutTheCalculator_SaysItIsMissing()
        Dim folder = Programs.NewFolder()
        ' Only the launcher and System.*.dll are copied, so no Calculator.exe lies beside it; the
        ' launcher still writes start and then shows a box that Return closes.
        For Each part In IO.Directory.GetFiles(Ui.ProgramFolder, "DorneNix.exe*").Concat(IO.Directory.GetFiles(Ui.ProgramFolder, "System.*.dll"))
            IO.File.Copy(part, IO.Path.Combine(folder, IO.Path.GetFileName(part)))
        Next
        Dim launcher = Programs.Start(IO.Path.Combine(folder, "DorneNix.exe"), folder)
        Dim box = Programs.NewWindow("Alrotro Calculator launcher", {})
        Assert.NotEqual("", box)
        Assert.Equal("start", Programs.Marker(folder, "cal.sni"))
        Programs.Xdotool("key --window " & box & " Return")
        Assert.True(launcher.WaitForExit(20000))
    End Sub

    ''' <summary>Starts the calculator in a new folder and returns its process and its window.</summary>
    Private Shared Function StartCalculator(ByRef window As String) As Process
        Dim before = Programs.Windows("ValdeNex")
        Dim main = Programs.Start(CalculatorExe, Programs.NewFolder())
        window = Programs.NewWindow("ValdeNex", before)
        Return main
    End Function

    <Fact>
    Public Sub Off_WritesTheStatusAndEndsTheCalculator()
        Dim window As String = ""
        Dim main = StartCalculator(window)
        ' The click point is scaled by the window width over 246: at width 492 the scale is 2, so
        ' (136,13) becomes (272,26).
        Dim scale = Integer.Parse(Programs.Xdotool("getwindowgeometry --shell " & window).Split(ChrW(10)).First(Function(l) l.StartsWith("WIDTH=")).Substring(6)) / 246
        Programs.Xdotool(String.Format("mousemove --window {0} {1} {2} click 1", window, CInt(136 * scale), CInt(13 * scale)))
        Assert.True(main.WaitForExit(20000))
        Assert.Equal("1", Programs.Marker(main.StartInfo.WorkingDirectory, "status.sni"))
    End Sub

    <Fact>
    Public Sub ExitItem_EndsTheCalculator()
        Dim window As String = ""
        Dim main = StartCalculator(window)
        ' Button 3 opens the context menu, and Up then Return picks the exit item.
        Programs.Xdotool("mousemove --window " & window & " 150 30 click 3")
        Threading.Thread.Sleep(1000)
        Programs.Xdotool("key Up Return")
        Assert.True(main.WaitForExit(20000))
    End Sub
End Class
