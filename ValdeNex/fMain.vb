' Main window that can be minimized or sent to the system tray, where a balloon tip names
' Ctrl+Alt+C and icon double-click as ways to start it again. Sending it to the tray overwrites
' two marker files, starts tmrtrayup, closes Fkeys and hides the form, while exiting and closing
' both hide the tray icon.
Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    Private WithEvents ExpressionBox As System.Windows.Forms.TextBox
    Private WithEvents tstart As System.Windows.Forms.Timer

    Private Sub bminimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bminimize.Click
        Me.WindowState = FormWindowState.Minimized
        DisplayBox.Focus()
    End Sub

    Private Sub btray_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btray.Click

        ' The False argument replaces any existing contents rather than appending, and status.sni
        ' is written only after the form has been hidden.
        My.Computer.FileSystem.WriteAllText("C:\Alrotro\cal.sni", "stop", False)
        NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info

        NotifyIcon1.BalloonTipTitle = "ValdeNex"

        NotifyIcon1.BalloonTipText = "Ready to use." + vbCr + "Press Ctrl+Alt+C or double click on this icon to start calculator"
        ' The timeout of 5 is in milliseconds; Windows applies its own minimum, so the balloon
        ' stays visible longer.
        NotifyIcon1.ShowBalloonTip(5)
        DisplayBox.Focus()
        tmrtrayup.Enabled = True
        Fkeys.Close()
        Me.Hide()
        My.Computer.FileSystem.WriteAllText("C:\Alrotro\status.sni", "1", False)


    End Sub

    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        ' Double-clicking the icon reuses the Show menu item's handler, so both paths behave
        ' identically.
        ShowToolStripMenuItem_Click(sender, e)

    End Sub

    ''' <summary>
    ''' End stops the process at once, without raising form closing events such as fMain_FormClosed,
    ''' so the tray icon is hidden here first.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        NotifyIcon1.Visible = False
        End
    End Sub

    Private Sub fMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Hiding the icon on close keeps a stale icon from lingering in the notification area
        ' after the process ends.
        NotifyIcon1.Visible = False

    End Sub
End Class
