''' <summary>
''' A small floating window that docks near the bottom-right corner of the screen and can expand to
''' show a local HTML page in an embedded browser. The form and Panel1 share one drag scheme. A
''' press stores the pointer's offset from the form's corner in two text boxes and disables
''' DragButton. The release then places the form at the pointer minus that offset. Closing through
''' bsave persists the checkbox state to settings.
''' </summary>
Public Class NewsForm

    Private Sub NewsForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F1 reuses the help button's handler, so the key and the button start the same program.
        If e.KeyCode = Keys.F1 Then bhelp_Click(sender, e)
    End Sub

    Private Sub NewsForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.TopMost = My.Settings.topmost
        ' Navigation starts while the browser is still hidden, so the page is already requested
        ' when the window is expanded.
        NewsBrowser.Navigate(My.Settings.currpath & "\new.htm")
        ' A height of 35 is the collapsed state, and bshow_Click tests Height <= 35 to choose
        ' between expanding and collapsing, so the two values must agree.
        Me.Height = 35
        Me.Top = My.Computer.Screen.Bounds.Height - 150
        Me.Left = My.Computer.Screen.Bounds.Width - (50 + Me.Width)
        NewsBrowser.Hide()
    End Sub

    ' MOVE THE CONTROL
    Private Sub NewsForm_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' The offsets are kept as text and later subtracted from numbers, which relies on VB
        ' converting them back. For example, a pointer at X 1600 with Left 1570 stores "30".
        OffsetXBox.Text = Control.MousePosition.X - Me.Left
        OffsetYBox.Text = Control.MousePosition.Y - Me.Top

        Me.Cursor = Cursors.SizeAll
        DragButton.Enabled = False
    End Sub

    Private Sub NewsForm_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' DragButton's Enabled flag marks a drag in progress; only a press on the form or panel
        ' clears it, so a stray release moves nothing.
        If DragButton.Enabled = False Then
            ' The form moves only on release. With an offset of "30", releasing at X 1000 gives
            ' Left 970.
            Me.Left = Control.MousePosition.X - OffsetXBox.Text
            Me.Top = Control.MousePosition.Y - OffsetYBox.Text

            Me.Cursor = Cursors.Arrow
            DragButton.Enabled = True
        End If
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If chkshow.Checked = True Then
            My.Settings.whtznew = False
            My.Settings.Save()
        End If
        Me.Close()
    End Sub


    Private Sub bsave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsave.Click

        ' The checkbox state is written whether checked or not.
        My.Settings.whtznew = chkshow.Checked
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' About is delegated to fMain's handler.
        fMain.AboutToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub HelpDeskToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpDeskToolStripMenuItem.Click
        Shell(My.Settings.currpath & "\Help.exe")
    End Sub

    Private Sub bhelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bhelp.Click
        Shell(My.Settings.currpath & "\Help.exe")
    End Sub

    Private Sub bshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bshow.Click
        If Me.Height <= 35 Then
            ' Both states keep the bottom edge 115 pixels above the screen bottom. On a 1080-high
            ' screen, the expanded Top is 480 and its bottom is 965, and the collapsed Top of 930
            ' plus height 35 also ends at 965.
            Me.Height = 485
            Me.Top = My.Computer.Screen.Bounds.Height - (115 + Me.Height)
            NewsBrowser.Show()
            bshow.Text = "Hide"
        Else
            Me.Height = 35
            Me.Top = My.Computer.Screen.Bounds.Height - 150
            ' Collapsing resets Left, so a dragged window snaps back to the corner, while
            ' expanding keeps the current Left.
            Me.Left = My.Computer.Screen.Bounds.Width - (50 + Me.Width)
            NewsBrowser.Hide()
            bshow.Text = "Show"
        End If
    End Sub

    ' MOVE THE CONTROL (using panel)

    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        ' These mirror the form's handlers so that a drag also works when the press lands on
        ' Panel1.
        OffsetXBox.Text = Control.MousePosition.X - Me.Left
        OffsetYBox.Text = Control.MousePosition.Y - Me.Top
        Me.Cursor = Cursors.SizeAll
        DragButton.Enabled = False
    End Sub

    Private Sub Panel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        If DragButton.Enabled = False Then
            Me.Left = Control.MousePosition.X - OffsetXBox.Text
            Me.Top = Control.MousePosition.Y - OffsetYBox.Text
            Me.Cursor = Cursors.Arrow
            DragButton.Enabled = True
        End If
    End Sub
End Class
