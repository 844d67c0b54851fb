''' <summary>
''' Edits the application's stored preferences: on load it copies values from My.Settings into the
''' dialog's controls, and bsave writes them back, calls My.Settings.Save, then applies the font and
''' topmost choice to fMain before closing. Cancel and the close button only close the form, so
''' My.Settings is left unchanged. The position and font radio handlers enable only the inputs that
''' the selected option uses. The form is moved by a MouseDown and MouseUp pair, and F1 or the help
''' items start an external help program.
''' </summary>
Public Class fsettings
    Private Sub fsettings_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then 'F1 is pressed call the help funcion
            bhelp_Click(sender, e)
        End If
    End Sub
    Private Sub fsettings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The dialog takes the saved topmost flag, so it stays above fMain when that form is also
        ' topmost.
        Me.TopMost = My.Settings.topmost

        ' Example: a working area 1920 wide and an fMain 400 wide give a maximum left of 1520,
        ' which keeps the whole main form on screen.
        nmleft.Maximum = My.Computer.Screen.WorkingArea.Width - fMain.Width 'set bounds
        nmtop.Maximum = My.Computer.Screen.WorkingArea.Height - fMain.Height
        ' Show the saved left and top, kept within those bounds, so saving keeps them.
        nmleft.Value = Math.Min(Math.Max(My.Settings.left, nmleft.Minimum), nmleft.Maximum)
        nmtop.Value = Math.Min(Math.Max(My.Settings.top, nmtop.Minimum), nmtop.Maximum)

        ' Position codes are 1 for centre and 2 for last. Any other stored value, including 3,
        ' selects custom.
        If My.Settings.position = 1 Then
            rbcenter.Checked = True
        ElseIf My.Settings.position = 2 Then
            rblast.Checked = True
        Else
            rbcustom.Checked = True
        End If

        ' These defaults stay checked wherever the saved flag below is False. Setting a partner
        ' button to False does not uncheck them.
        rbrad.Checked = True 'set defaults
        rbnat.Checked = True
        rbMC.Checked = True
        rbnorm.Checked = True

        rbdeg.Checked = My.Settings.degrees
        rb10.Checked = My.Settings.base1o
        rbmload.Checked = My.Settings.memload
        rbcomp.Checked = My.Settings.complex
        rbcusfont.Checked = True
        rbdefault.Checked = My.Settings.defont
        chktop.Checked = My.Settings.topmost

        chksound.Checked = My.Settings.sound
        Chkhotkey.Checked = My.Settings.hotkey
        ' The preview starts from the font fMain is showing now, so reopening the dialog shows the
        ' current font.
        lpre.Font = fMain.AnswerBox.Font
    End Sub
    ''' <summary>
    ''' The borderless form is dragged by hand. The hidden x and y boxes hold the grab offset, and a
    ''' disabled DragButton marks a drag in progress. Example: press at screen X 500 with Left 420
    ''' gives offset 80.
    ''' </summary>
    Private Sub fsettings_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        x.Text = MousePosition.X - Me.Left
        y.Text = MousePosition.Y - Me.Top
        Me.Cursor = System.Windows.Forms.Cursors.SizeAll
        DragButton.Enabled = False
    End Sub
    Private Sub fsettings_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If DragButton.Enabled = False Then
            ' The saved offset is subtracted from the release point. Example: release at X 600
            ' with offset 80 puts Left at 520. The text is converted to a number implicitly.
            Me.Left = MousePosition.X - x.Text
            Me.Top = MousePosition.Y - y.Text
            Me.Cursor = System.Windows.Forms.Cursors.Arrow
            DragButton.Enabled = True
        End If
    End Sub

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        ' Closing without saving keeps every setting as it was, because My.Settings is only
        ' written in bsave.
        bcan_Click(sender, e)
    End Sub

    Private Sub bcan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bcan.Click
        Me.Close()
    End Sub

    Private Sub rbcustom_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbcustom.CheckedChanged
        If rbcustom.Checked Then
            l1.Enabled = True
            l2.Enabled = True
            nmleft.Enabled = True
            nmtop.Enabled = True
        End If
    End Sub

    Private Sub rblast_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rblast.CheckedChanged
        ' Each handler tests rbcustom rather than its own button, so the custom inputs are
        ' disabled only once custom is really unchecked, whatever order the events fire in.
        If rbcustom.Checked = False Then
            l1.Enabled = False
            l2.Enabled = False
            nmleft.Enabled = False
            nmtop.Enabled = False
        End If
    End Sub

    Private Sub rbcenter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbcenter.CheckedChanged
        If rbcustom.Checked = False Then
            l1.Enabled = False
            l2.Enabled = False
            nmleft.Enabled = False
            nmtop.Enabled = False
        End If
    End Sub

    Private Sub rbcusfont_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbcusfont.CheckedChanged
        If rbcusfont.Checked Then
            l3.Enabled = True
            lpre.Enabled = True
            bchange.Enabled = True
        End If
    End Sub

    Private Sub rbdefault_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbdefault.CheckedChanged
        If rbdefault.Checked Then
            l3.Enabled = False
            lpre.Enabled = False
            bchange.Enabled = False
        End If
    End Sub

    Private Sub bchange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bchange.Click
        ' The font dialog opens on the preview font. Cancel leaves the preview unchanged.
        fontD.Font = lpre.Font
        If fontD.ShowDialog = Windows.Forms.DialogResult.OK Then
            lpre.Font = fontD.Font
        End If
    End Sub

    Private Sub bsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bsave.Click
        If rbcenter.Checked Then
            My.Settings.position = 1
        ElseIf rblast.Checked Then
            My.Settings.position = 2
        Else
            ' Left and top are stored only for custom. Choosing centre or last keeps the
            ' previously saved coordinates.
            My.Settings.position = 3
            My.Settings.left = nmleft.Value
            My.Settings.top = nmtop.Value
        End If

        My.Settings.degrees = rbdeg.Checked
        My.Settings.base1o = rb10.Checked
        My.Settings.memload = rbmload.Checked
        My.Settings.complex = rbcomp.Checked
        My.Settings.defont = rbdefault.Checked
        ' The preview font is stored even when the default font is chosen, so a later switch back
        ' to custom starts from it.
        My.Settings.font = lpre.Font
        My.Settings.topmost = chktop.Checked

        My.Settings.sound = chksound.Checked
        My.Settings.hotkey = Chkhotkey.Checked
        My.Settings.Save()

        If rbdefault.Checked Then
            ' The default choice takes its font from fMain.tfont, not from the stored font.
            fMain.AnswerBox.Font = fMain.tfont.Font
        Else
            fMain.AnswerBox.Font = lpre.Font
        End If
        If chktop.Checked Then
            fMain.TopMost = True
        End If
        ' This line sets fMain.TopMost to the saved flag either way, so clearing the box also
        ' turns topmost off.
        fMain.TopMost = My.Settings.topmost

        Me.Close()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        fMain.AboutToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub HelpDeskToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpDeskToolStripMenuItem.Click
        ' A fixed text is put on the clipboard before Help.exe is started from the stored currpath
        ' folder.
        My.Computer.Clipboard.SetText("calhhset")
        ' With Wait set to False, Shell returns at once and the help program runs separately in a
        ' minimized window that has focus.
        Shell(My.Settings.currpath & "\Help.exe", AppWinStyle.MinimizedFocus, False, -1)
    End Sub

    Private Sub bhelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bhelp.Click
        ' The F1 key handler reaches this through bhelp_Click, so all help entries run the same
        ' launch code.
        HelpDeskToolStripMenuItem_Click(sender, e)
    End Sub
End Class
