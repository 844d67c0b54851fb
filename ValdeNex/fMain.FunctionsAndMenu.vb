' Runs the calculator form's scientific-function buttons, memory recall, tray show and hide, and
' menu commands. A function is entered in two steps. Log10Button disables the function-choice
' buttons, enables the pending apply button blogx and appends a label to ExpressionBox. The apply
' handler then replaces DisplayBox's number with the result and disables itself, so it runs once
' per choice. tmrtray and tmrtrayup take turns polling a shared status file to hide the window and
' later show it again, and showing fades the window in through tstart.
Partial Public Class fMain
    Inherits Form

    ''' <summary>
    ''' Applies whichever trig function is pending, judged by which of CosFunctionButton, bsinx and
    ''' btanx is still enabled. In degree mode 90 becomes 90/180*π ≈ 1.5708 before the call, so its
    ''' cosine comes out near zero rather than exactly zero.
    ''' </summary>
    Private Sub btring_Click(sender As Object, e As EventArgs) Handles btring.Click
        If CosFunctionButton.Enabled = True Then
            If DegreeRadio.Checked = True Then
                If Not DisplayBox.Text = Nothing Then
                    ' The text is converted to a Double implicitly for the arithmetic, and the
                    ' Double result is written back as text.
                    DisplayBox.Text = Math.Cos(DisplayBox.Text / 180 * Math.PI)
                End If
            Else
                If Not DisplayBox.Text = Nothing Then
                    DisplayBox.Text = Math.Cos(DisplayBox.Text)
                End If
            End If
        End If
        If bsinx.Enabled = True Then
            If DegreeRadio.Checked = True Then
                If Not DisplayBox.Text = Nothing Then
                    DisplayBox.Text = Math.Sin(DisplayBox.Text / 180 * Math.PI)
                End If
            Else
                If Not DisplayBox.Text = Nothing Then
                    DisplayBox.Text = Math.Sin(DisplayBox.Text)
                End If
            End If
        End If
        If btanx.Enabled = True Then
            If DegreeRadio.Checked = True Then
                If Not DisplayBox.Text = Nothing Then
                    DisplayBox.Text = Math.Tan(DisplayBox.Text / 180 * Math.PI)
                End If
            Else
                If Not DisplayBox.Text = Nothing Then
                    DisplayBox.Text = Math.Tan(DisplayBox.Text)
                End If
            End If
        End If
        ' The pending functions are disabled so each is applied only once.
        CosFunctionButton.Enabled = False
        bsinx.Enabled = False
        btanx.Enabled = False
    End Sub

    Private Sub bcos_Click(sender As Object, e As EventArgs) Handles CosFunctionButton.Click

    End Sub

    Private Sub Log10Button_Click(sender As Object, e As EventArgs) Handles Log10Button.Click
        ' Plays the optional click sound through ss1_Click before setting up the pending
        ' logarithm.
        ss1_Click(sender, e)
        HintLabel.Text = "Insert a number to get the logarithm"
        ' While NewButton is enabled, the old expression is cleared so the label starts a fresh
        ' line, and NewButton is then disabled.
        If NewButton.Enabled = True Then
            ExpressionBox.Clear()
            NewButton.Enabled = False
        End If
        blogx.Enabled = True
        CosButton.Enabled = False
        SinButton.Enabled = False
        TanButton.Enabled = False
        Log10Button.Enabled = False

        ' The label follows the same radio button that blog_Click reads: "log" for the natural
        ' logarithm, "lg" for base 10.
        If NaturalRadio.Checked = True Then
            ExpressionBox.Text = ExpressionBox.Text & "log"
        Else
            ExpressionBox.Text = ExpressionBox.Text & "lg"
        End If
        DisplayBox.Focus()
    End Sub

    ''' <summary>
    ''' Replaces the display with its logarithm, so 100 gives 2 in base-10 mode and about 4.605 in
    ''' natural mode.
    ''' </summary>
    Private Sub blog_Click(sender As Object, e As EventArgs) Handles blogx.Click
        If blogx.Enabled = True Then
            If Not DisplayBox.Text = Nothing Then
                If NaturalRadio.Checked = True Then
                    DisplayBox.Text = Math.Log(DisplayBox.Text)
                Else
                    DisplayBox.Text = Math.Log10(DisplayBox.Text)
                End If
            End If
            ' Cleared even when the display was empty, so a second click does nothing until
            ' Log10Button arms it again.
            blogx.Enabled = False
        End If
    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub bsq_Click(sender As Object, e As EventArgs) Handles bsquarx.Click
        If bsquarx.Enabled = True Then
            If Not DisplayBox.Text = Nothing Then
                ' 16 gives 4.
                DisplayBox.Text = Math.Sqrt(DisplayBox.Text)
            End If
            bsquarx.Enabled = False
        End If
    End Sub

    Private Sub bext_Click(sender As Object, e As EventArgs) Handles bpowerx.Click
        If bpowerx.Enabled = True Then
            If Not DisplayBox.Text = Nothing Then
                ' ExponentBox supplies the base and DisplayBox the exponent, so 2 and 3 give 8.
                DisplayBox.Text = Math.Pow(ExponentBox.Text, DisplayBox.Text)
            End If
            bpowerx.Enabled = False
        End If
    End Sub

    Private Sub bOff_Click(sender As Object, e As EventArgs) Handles bOff.Click
        ' Overwrites the status file with "1". End then stops the process at once, without running
        ' the form's closing events.
        My.Computer.FileSystem.WriteAllText("C:\Alrotro\status.sni", "1", False)
        End
    End Sub


    Private Sub rbn_CheckedChanged(sender As Object, e As EventArgs) Handles NaturalRadio.CheckedChanged

    End Sub

    Private Sub bset_Click(sender As Object, e As EventArgs) Handles bset.Click
        ' Disposing the default instance makes the next access create a new form, so the settings
        ' dialog opens fresh each time.
        fsettings.Dispose()
        fsettings.ShowDialog()
    End Sub

    Private Sub MinimizeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MinimizeToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub MemoryBox_TextChanged(sender As Object, e As EventArgs) Handles MemoryBox.TextChanged
        ' Only the exact text "0" hides recall, so "0.0" or an empty box still shows it.
        If MemoryBox.Text = "0" Then
            MemoryRecallButton.Visible = False
        Else
            MemoryRecallButton.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Restores the answer that was saved in tmem2 and its right alignment. The timer then turns
    ''' itself off, so the memory value stays visible for one interval.
    ''' </summary>
    Private Sub MemoryTimer_Tick(sender As Object, e As EventArgs) Handles MemoryTimer.Tick
        AnswerBox.Text = tmem2.Text
        AnswerBox.TextAlign = HorizontalAlignment.Right
        MemoryTimer.Enabled = False
    End Sub

    Private Sub MemoryRecallButton_Click(sender As Object, e As EventArgs) Handles MemoryRecallButton.Click
        ' The current answer is saved in tmem2 so MemoryTimer_Tick can put it back.
        tmem2.Text = AnswerBox.Text
        AnswerBox.Text = "MEM= " & MemoryBox.Text
        AnswerBox.TextAlign = HorizontalAlignment.Left
        MemoryTimer.Enabled = True
    End Sub
    Friend Sub ShowToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowToolStripMenuItem.Click
        ' Opacity starts at 0 so that tstart can fade the window in after Show.
        Opacity = 0
        Me.Show()
        Me.BringToFront()
        tstart.Enabled = True
        tmrtray.Enabled = False
        NewButton.Focus()
    End Sub

    Private Sub NewCalculationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewCalculationToolStripMenuItem.Click
        ' Brings the window up first, then clears everything for a new calculation.
        ShowToolStripMenuItem_Click(sender, e)
        ClearAllButton_Click(sender, e)
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SettingsToolStripMenuItem.Click
        bset_Click(sender, e)
    End Sub

    Private Sub tmrtray_Tick(sender As Object, e As EventArgs) Handles tmrtray.Tick
        ' ReadAllText throws if the file is missing. While the file reads "start", the window stays
        ' up. Any other content hides it and hands polling over to tmrtrayup.
        If My.Computer.FileSystem.ReadAllText("C:\Alrotro\cal.sni") = "start" Then
            Exit Sub
        End If
        btray_Click(sender, e)
        tmrtray.Enabled = False
        tmrtrayup.Enabled = True
    End Sub

    Private Sub ss1_Click(sender As Object, e As EventArgs) Handles ss1.Click
        If My.Settings.sound = True Then
            My.Computer.Audio.Play(My.Resources.Click, AudioPlayMode.Background)
        End If
    End Sub

    Private Sub ss2_Click(sender As Object, e As EventArgs) Handles ss2.Click
        If My.Settings.sound = True Then
            My.Computer.Audio.Play(My.Resources.ding, AudioPlayMode.Background)
        End If
    End Sub

    Private Sub tstart_Tick(sender As Object, e As EventArgs) Handles tstart.Tick
        If Me.Opacity < 1 Then
            ' Each tick adds 0.05, so fading from 0 reaches full opacity in about 20 ticks.
            Me.Opacity = Me.Opacity + 0.05
        Else
            tstart.Enabled = False
        End If
    End Sub

    Friend Sub KeyLabel_Click(sender As Object, e As EventArgs) Handles KeyLabel.Click
        ' Toggles the Fkeys window, showing it when hidden and closing it when shown.
        If Fkeys.Visible = False Then
            Fkeys.Show()
        Else
            Fkeys.Close()
        End If

    End Sub

    Private Sub KeyLabel_MouseHover(sender As Object, e As EventArgs) Handles KeyLabel.MouseHover
        KeyLabel.ForeColor = Color.Red
    End Sub

    Private Sub KeyLabel_MouseLeave(sender As Object, e As EventArgs) Handles KeyLabel.MouseLeave
        KeyLabel.ForeColor = Color.Navy
    End Sub

    Friend Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        ' Same dispose-then-show pattern as bset_Click, so each About dialog is a new instance.
        fAbout.Dispose()
        fAbout.ShowDialog()
    End Sub
    Private Sub HelpDeskToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HelpDeskToolStripMenuItem.Click
        ' Puts a fixed token on the clipboard, then starts Help.exe from the folder stored in
        ' settings. Shell does not wait for it to exit.
        My.Computer.Clipboard.SetText("calhhmain")
        Shell(My.Settings.currpath & "\Help.exe", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub tmrtrayup_Tick(sender As Object, e As EventArgs) Handles tmrtrayup.Tick
        ' Once the file reads "start" again the window is shown, and this timer stops so the show
        ' runs only once.
        If My.Computer.FileSystem.ReadAllText("C:\Alrotro\cal.sni") = "start" Then
            ShowToolStripMenuItem_Click(sender, e)
            tmrtrayup.Enabled = False
        Else

        End If
    End Sub

End Class
