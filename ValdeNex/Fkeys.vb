''' <summary>
''' Shows the local index.htm help page in a browser control, docked directly beneath fMain at the
''' same width, with back and forward buttons; F1 or the help button starts Help.exe from the
''' configured path.
''' </summary>
Public Class Fkeys
    Private Sub Fkeys_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            Shell(My.MySettings.Default.currpath & "\Help.exe", AppWinStyle.NormalFocus)
        End If
    End Sub

#Region "Help Screen"

    Private Sub Fkeys_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = My.MySettings.Default.topmost

        ' Sets the top edge to fMain's bottom edge; for example, if fMain has Top 100 and Height
        ' 300, this form starts at 400.
        Me.Top = fMain.Top + fMain.Height
        Me.Left = fMain.Left
        Me.Width = fMain.Width
        web.Navigate(My.MySettings.Default.currpath & "\index.htm")
    End Sub
#End Region
    Private Sub Bhide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bhide.Click
        ' Hiding is handled by fMain's KeyLabel_Click, which gets this button as the sender.
        fMain.KeyLabel_Click(sender, e)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        web.GoBack()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        web.GoForward()
    End Sub
    Private Sub bback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bback.Click
        web.GoBack()
    End Sub

    Private Sub bforward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bforward.Click
        web.GoForward()
    End Sub
    Private Sub BHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BHelp.Click
        Shell(My.MySettings.Default.currpath & "\Help.exe", AppWinStyle.NormalFocus)
    End Sub

End Class
