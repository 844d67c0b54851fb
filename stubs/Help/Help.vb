' Stand-in for Help.exe, the separate Alrotro help program that is not in this repository.
' The calculator puts a topic such as "calhhmain" on the clipboard and then starts Help.exe
' from its own folder. This stand-in only shows the topic it finds, or that none was given.
Module Help

    <STAThread()> _
    Sub Main()
        Dim topic As String = Clipboard.GetText()
        If topic = "" Then
            MsgBox("No help topic was given.", MsgBoxStyle.Information, "Alrotro Help")
        Else
            MsgBox("Help topic: " & topic, MsgBoxStyle.Information, "Alrotro Help")
        End If
    End Sub
End Module
