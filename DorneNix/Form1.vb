''' <summary>
''' On load, writes a start marker file, runs Calculator.exe from this program's own folder, shows
''' an error if that launch fails, then ends the process.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        My.Computer.FileSystem.CreateDirectory("C:\Alrotro")
        ' False overwrites any earlier content, so the file holds only "start".
        My.Computer.FileSystem.WriteAllText("C:\Alrotro\cal.sni", "start", False)
        tmrend.Enabled = True
        Dim cal As String = My.Computer.FileSystem.GetParentPath(Application.ExecutablePath)
        Try
            Shell(My.Computer.FileSystem.CombinePath(cal, "Calculator.exe"), AppWinStyle.NormalFocus)
        Catch ex As Exception
            ' Reached when Shell throws, which happens if Calculator.exe cannot be found or
            ' started.
            MsgBox("Alrotro Calculator is missing or not installed.", MsgBoxStyle.Critical, "Alrotro Calculator launcher")
        End Try
        End
    End Sub

    Private Sub tmrend_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrend.Tick

    End Sub
End Class
