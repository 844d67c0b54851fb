Public Class fAbout

    ''' <summary>
    ''' The OK button, bok, is both AcceptButton and CancelButton, so Enter and Esc also close the
    ''' form.
    ''' </summary>
    Private Sub bok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bok.Click
        Me.Close()
    End Sub
   
    Private Sub fAbout_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' Help.exe is looked up in the folder stored in My.Settings.currpath; Wait is False,
            ' so the about box keeps running while help is open.
            Shell(My.Settings.currpath & "\Help.exe", AppWinStyle.NormalFocus, False, -1)
        End If
    End Sub

    Private Sub fAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ico As Icon = Icon.ExtractAssociatedIcon(Application.ExecutablePath)
        picon.BackgroundImage = ico.ToBitmap
        ' ToBitmap yields a separate bitmap, so the icon can be released right after copying it.
        ico.Dispose()

        ldescr.Text = My.Application.Info.Description
        lpname.Text = ": " & My.Application.Info.Title
        lversion.Text = ": " & My.Application.Info.Version.ToString
        MemoryValueLabel.Text = My.Application.Info.WorkingSet
        CopyrightLabel.Text = My.Application.Info.Copyright
        ' Each threshold is a power of ten but each divisor is a power of 1024. Example: a working
        ' set of 123456789 is over 1000000; divided by 1048576 it gives 117.7375..., whose text is
        ' longer than five characters and is cut to "117.7", ending as ": 117.7 MB".
        If MemoryValueLabel.Text > 1000000000 Then
            MemoryValueLabel.Text = MemoryValueLabel.Text / 1024 ^ 3
            If MemoryValueLabel.Text.Length > 5 Then
                ' Remove keeps the first five characters, so the decimal separator counts among
                ' them and the remaining digits are truncated, not rounded.
                MemoryValueLabel.Text = MemoryValueLabel.Text.Remove(5, MemoryValueLabel.Text.Length - 5) & " GB"
            Else
                MemoryValueLabel.Text = MemoryValueLabel.Text & " GB"
            End If
        Else
            If MemoryValueLabel.Text > 1000000 Then
                MemoryValueLabel.Text = MemoryValueLabel.Text / 1024 ^ 2
                If MemoryValueLabel.Text.Length > 5 Then
                    MemoryValueLabel.Text = MemoryValueLabel.Text.Remove(5, MemoryValueLabel.Text.Length - 5) & " MB"
                Else
                    MemoryValueLabel.Text = MemoryValueLabel.Text & " MB"
                End If
            Else
                If MemoryValueLabel.Text > 1000 Then
                    MemoryValueLabel.Text = MemoryValueLabel.Text / 1024
                    If MemoryValueLabel.Text.Length > 5 Then
                        MemoryValueLabel.Text = MemoryValueLabel.Text.Remove(5, MemoryValueLabel.Text.Length - 5) & " KB"
                    Else
                        MemoryValueLabel.Text = MemoryValueLabel.Text & " KB"
                    End If
                Else
                    MemoryValueLabel.Text = MemoryValueLabel.Text
                    If MemoryValueLabel.Text.Length > 5 Then
                        MemoryValueLabel.Text = MemoryValueLabel.Text.Remove(5, MemoryValueLabel.Text.Length - 5) & " B"
                    Else
                        MemoryValueLabel.Text = MemoryValueLabel.Text & " B"
                    End If
                End If
            End If
        End If
        ' The prefix is added last so that the numeric comparisons above see only the number.
        MemoryValueLabel.Text = ": " & MemoryValueLabel.Text

        ' The setting is read once, when the form loads.
        TopMost = My.Settings.topmost
    End Sub

    ''' <summary>
    ''' The hidden x and y boxes hold the cursor offset from the form's corner. DragButton.Enabled =
    ''' False marks a drag in progress.
    ''' </summary>
    Private Sub fAbout_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown

        x.Text = MousePosition.X - Me.Left
        y.Text = MousePosition.Y - Me.Top

        Cursor = Cursors.SizeAll
        DragButton.Enabled = False
    End Sub

    Private Sub fAbout_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If DragButton.Enabled = False Then
            ' The form jumps to its new place only when the button is released, not while the
            ' mouse moves. Example: pressing at (500, 300) with the form at (400, 250) stores 100
            ' and 50; releasing at (700, 400) puts the form at (600, 350).
            Me.Left = MousePosition.X - x.Text
            Me.Top = MousePosition.Y - y.Text
            Cursor = Cursors.Arrow
            DragButton.Enabled = True
        End If
    End Sub

    Private Sub MemoryTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MemoryTimer.Tick
        ' The working set is read again on each tick and goes through the same scaling and
        ' truncation as in fAbout_Load.
        MemoryValueLabel.Text = My.Application.Info.WorkingSet

        If MemoryValueLabel.Text > 1000000000 Then
            MemoryValueLabel.Text = MemoryValueLabel.Text / 1024 ^ 3
            If MemoryValueLabel.Text.Length > 5 Then
                MemoryValueLabel.Text = MemoryValueLabel.Text.Remove(5, MemoryValueLabel.Text.Length - 5) & " GB"
            Else
                MemoryValueLabel.Text = MemoryValueLabel.Text & " GB"
            End If
        Else
            If MemoryValueLabel.Text > 1000000 Then
                MemoryValueLabel.Text = MemoryValueLabel.Text / 1024 ^ 2
                If MemoryValueLabel.Text.Length > 5 Then
                    MemoryValueLabel.Text = MemoryValueLabel.Text.Remove(5, MemoryValueLabel.Text.Length - 5) & " MB"
                Else
                    MemoryValueLabel.Text = MemoryValueLabel.Text & " MB"
                End If
            Else
                If MemoryValueLabel.Text > 1000 Then
                    MemoryValueLabel.Text = MemoryValueLabel.Text / 1024
                    If MemoryValueLabel.Text.Length > 5 Then
                        MemoryValueLabel.Text = MemoryValueLabel.Text.Remove(5, MemoryValueLabel.Text.Length - 5) & " KB"
                    Else
                        MemoryValueLabel.Text = MemoryValueLabel.Text & " KB"
                    End If
                Else
                    MemoryValueLabel.Text = MemoryValueLabel.Text
                    If MemoryValueLabel.Text.Length > 5 Then
                        MemoryValueLabel.Text = MemoryValueLabel.Text.Remove(5, MemoryValueLabel.Text.Length - 5) & " B"
                    Else
                        MemoryValueLabel.Text = MemoryValueLabel.Text & " B"
                    End If
                End If
            End If
        End If
        MemoryValueLabel.Text = ": " & MemoryValueLabel.Text
    End Sub

End Class
