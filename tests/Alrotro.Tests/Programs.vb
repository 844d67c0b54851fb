''' <summary>
''' Starts the programs as processes, finds them by their command line in /proc, ends them, and
''' drives their windows with xdotool, as a user would.
''' </summary>
Friend Module Programs

    Public Function Start(ByVal program As String, ByVal folder As String) As Process
        Return Process.Start(New ProcessStartInfo("mono", """" & program & """") With {.WorkingDirectory = folder, .UseShellExecute = False})
    End Function

    Public Function Running(ByVal commandLinePart As String) As List(Of Integer)
        Dim found As New List(Of Integer)
        For Each entry In IO.Directory.GetDirectories("/proc")
            Dim id As Integer
            If Not Integer.TryParse(IO.Path.GetFileName(entry), id) Then Continue For
            Try
                If IO.File.ReadAllText(entry & "/cmdline").Contains(commandLinePart) Then found.Add(id)
            Catch ex As IO.IOException
            End Try
        Next
        Return found
    End Function

    Public Sub EndAll(ByVal commandLinePart As String)
        For Each id In Running(commandLinePart)
            Try
                Process.GetProcessById(id).Kill()
            Catch ex As ArgumentException
            End Try
        Next
    End Sub

    ''' <summary>Runs xdotool and returns what it printed.</summary>
    Public Function Xdotool(ByVal arguments As String) As String
        Dim tool = Process.Start(New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim output = tool.StandardOutput.ReadToEnd()
        tool.WaitForExit()
        Return output.Trim()
    End Function

    ''' <summary>The shown top-level windows with this exact name.</summary>
    Public Function Windows(ByVal name As String) As String()
        Return Xdotool("search --onlyvisible --maxdepth 1 --name ""^" & name & "$""").Split({ChrW(10)}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ''' <summary>Waits up to 20 seconds for a shown window with this name that was not there before.</summary>
    Public Function NewWindow(ByVal name As String, ByVal before As String()) As String
        Dim until As Date = Now.AddSeconds(20)
        Do
            Dim found = Windows(name).Except(before).FirstOrDefault()
            If found IsNot Nothing Then Return found
            Threading.Thread.Sleep(200)
        Loop While Now < until
        Return ""
    End Function

    Public Function NewFolder() As String
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>The marker file that "C:\Alrotro\cal.sni" names under Mono: a file in the working folder.</summary>
    Public Function Marker(ByVal folder As String, ByVal name As String) As String
        Return IO.File.ReadAllText(IO.Path.Combine(folder, "C:\Alrotro\" & name))
    End Function
End Module
