' Turns keyboard input, mouse drags and the digit, decimal, plus and clear buttons into edits of
' the calculator's formula and button states, and restores saved settings when the form loads.
' Keys call the same click handlers as the buttons, mostly only while that button is enabled, so
' Enabled flags act as the input state: NewButton marks a cleared formula, bfst the first operand,
' AddXButton, bminx, MultiplyXButton and DivideXButton the pending operator, and DragButton a drag
' in progress. Digits append to ExpressionBox, the whole formula, and DisplayBox, the current
' operand. An operator clears DisplayBox, and bstart_Click and Bmath_Click switch which buttons
' may be pressed next.
Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the non-character keys. Enter, Backspace and the four function keys act only while
    ''' their button is enabled. Delete, Space and Escape call their handlers in every state.
    ''' </summary>
    Private Sub fMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Plays for every key that raises KeyDown, digits included. KeyDown comes before KeyPress,
        ' so the '=' branch of fMain_KeyPress can stop this sound and play the ding instead.
        ' bsize_Click stops it when Space is pressed.
        If My.Settings.sound = True Then
            My.Computer.Audio.Play(My.Resources._error, AudioPlayMode.Background)
        End If
        ' Enter evaluates here under the same bequal check as '=', but without stopping the error
        ' sound or playing the ding.
        If e.KeyCode = Keys.Enter Then
            If bequal.Enabled = True Then
                bequal_Click(sender, e)
            End If

        End If
        ' Delete clears without checking any Enabled flag, so it resets the calculator from any
        ' state.
        If e.KeyCode = Keys.Delete Then
            ClearAllButton_Click(sender, e)
        End If
        If e.KeyCode = Keys.Back Then
            If bbackspace.Enabled = True Then
                bbackspace_Click(sender, e)
            End If
        End If
        ' Insert, Home, PageUp and PageDown stand in for the sin, cos, tan and log10 buttons.
        ' Those buttons are disabled once an operand's first digit or decimal point is typed, so
        ' these keys do nothing in the middle of a number.
        If e.KeyCode = Keys.Insert Then
            If SinButton.Enabled = True Then
                SinButton_Click(sender, e)
            End If
        End If
        If e.KeyCode = Keys.Home Then
            If CosButton.Enabled = True Then
                CosButton_Click(sender, e)
            End If
        End If
        If e.KeyCode = Keys.PageUp Then
            If TanButton.Enabled = True Then
                TanButton_Click(sender, e)
            End If
        End If
        If e.KeyCode = Keys.PageDown Then
            If Log10Button.Enabled = True Then
                Log10Button_Click(sender, e)
            End If
        End If
        If e.KeyCode = Keys.Space Then
            bsize_Click(sender, e)
        End If
        If e.KeyCode = Keys.Escape Then
            btray_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Handles character keys. Digits are passed on without any Enabled check. The decimal point,
    ''' operators, '=' and the letter shortcuts act only while their button is enabled, and letters
    ''' match either case.
    ''' </summary>
    Private Sub fMain_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = "1" Then
            Digit1Button_Click(sender, e)

        End If
        If e.KeyChar = "2" Then
            Digit2Button_Click(sender, e)
        End If
        If e.KeyChar = "3" Then
            Digit3Button_Click(sender, e)
        End If
        If e.KeyChar = "4" Then
            Digit4Button_Click(sender, e)
        End If
        If e.KeyChar = "5" Then
            Digit5Button_Click(sender, e)
        End If
        If e.KeyChar = "6" Then
            Digit6Button_Click(sender, e)
        End If
        If e.KeyChar = "7" Then
            Digit7Button_Click(sender, e)
        End If
        If e.KeyChar = "8" Then
            Digit8Button_Click(sender, e)
        End If
        If e.KeyChar = "9" Then
            Digit9Button_Click(sender, e)
        End If
        If e.KeyChar = "0" Then
            Digit0Button_Click(sender, e)
        End If
        ' Allows one decimal point per operand: DecimalButton_Click disables this button, and only
        ' bstart_Click or ClearAllButton_Click enable it again.
        If e.KeyChar = "." Then
            If DecimalButton.Enabled = True Then
                DecimalButton_Click(sender, e)
            End If

        End If
        If e.KeyChar = "+" Then
            If PlusButton.Enabled = True Then
                plus_Click(sender, e)
            End If
        End If
        If e.KeyChar = "-" Then
            If MinusButton.Enabled = True Then
                min_Click(sender, e)
            End If
        End If
        If e.KeyChar = "*" Then
            If MultiplyButton.Enabled = True Then
                mul_Click(sender, e)
            End If
        End If
        If e.KeyChar = "/" Then
            If DivideButton.Enabled = True Then
                div_Click(sender, e)
            End If
        End If
        If e.KeyChar = "=" Then
            ' Stops the error sound that fMain_KeyDown started for this same key. The ding plays
            ' only if the evaluation actually ran.
            My.Computer.Audio.Stop()
            If bequal.Enabled = True Then
                bequal_Click(sender, e)

                My.Computer.Audio.Play(My.Resources.ding, AudioPlayMode.Background)

            End If
        End If
        If e.KeyChar = "s" Or e.KeyChar = "S" Then
            If bsquar.Enabled = True Then
                bsquar_Click(sender, e)
            End If
        End If
        If e.KeyChar = "e" Or e.KeyChar = "E" Then
            If bpower.Enabled = True Then
                bpower_Click(sender, e)
            End If
        End If
        If e.KeyChar = "Z" Or e.KeyChar = "z" Then
            If bmPlus.Enabled = True Then
                bmPlus_Click(sender, e)
            End If
        End If
        If e.KeyChar = "X" Or e.KeyChar = "x" Then
            If bmMinus.Enabled = True Then
                bmMinus_Click(sender, e)
            End If
        End If
        If e.KeyChar = "C" Or e.KeyChar = "c" Then
            If bmRecall.Enabled = True Then
                bmRecall_Click(sender, e)
            End If
        End If
        If e.KeyChar = "V" Or e.KeyChar = "v" Then
            If bmClear.Enabled = True Then
                bmClear_Click(sender, e)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs the startup sequence. Settings are read throughout and written back in a single Save
    ''' near the end. The form is made fully transparent and tstart is enabled only after position,
    ''' layout and fonts are applied.
    ''' </summary>
    Private Sub fMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' CreateDirectory succeeds when the folder already exists. cal.sni is written with "stop"
        ' only when it is missing, so an existing file is never overwritten.
        My.Computer.FileSystem.CreateDirectory("C:\Alrotro")
        If My.Computer.FileSystem.FileExists("C:\Alrotro\cal.sni") Then
        Else
            My.Computer.FileSystem.WriteAllText("C:\Alrotro\cal.sni", "stop", False)
        End If
        If My.Settings.First = True Then
            My.Settings.First = False
        End If

        ' currpath is refreshed from the executable's folder on every launch.
        My.Settings.currpath = My.Computer.FileSystem.GetParentPath(Application.ExecutablePath)
        If My.Settings.whtznew = True Then
            NewsForm.Show()
            NewsForm.BringToFront()
        End If
        ' Keeps ExpressionBox at a single-line height; AnswerBox_MouseClick restores the same 21
        ' pixels.
        ExpressionBox.Height = 21
        ' Position setting 1 centres the window. Any other value restores the last saved Left and
        ' Top. Setting 2 is the one that fMain_MouseUp keeps up to date.
        If My.Settings.position = 1 Then
            Me.StartPosition = FormStartPosition.CenterScreen
        Else
            Me.Left = My.Settings.left
            Me.Top = My.Settings.top
        End If
        ' rbr and NaturalRadio are forced on at every start, while the degree and base choices
        ' come from saved settings.
        rbr.Checked = True
        NaturalRadio.Checked = True
        DegreeRadio.Checked = My.Settings.degrees
        rb10.Checked = My.Settings.base1o
        If My.Settings.memload = True Then
            MemoryBox.Text = My.Settings.memory
        End If
        ' A saved complex layout is restored by running the same toggle that the Space key uses.
        If My.Settings.complex = True Then
            bsize_Click(sender, e)
        End If
        If My.Settings.defont = False Then
            AnswerBox.Font = My.Settings.font
        End If

        Me.TopMost = My.Settings.topmost
        If My.Settings.hotkey = True Then
            tmrtray.Enabled = True
        End If
        Me.Opacity = 0
        tstart.Enabled = True
        My.Settings.Save()
        Me.ShowInTaskbar = True
    End Sub
    ''' <summary>
    ''' Stores the cursor's offset from the window's top-left corner as text. DragButton.Enabled =
    ''' False marks a drag as in progress until MouseUp.
    ''' </summary>
    Private Sub fMain_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' The offsets are stored as text and turned back into numbers by implicit conversion in
        ' the MouseUp handlers. For example, a press at screen X 500 on a window whose Left is 400
        ' stores "100".
        XTextBox.Text = Control.MousePosition.X - Me.Left
        YTextBox.Text = Control.MousePosition.Y - Me.Top
        Me.Cursor = Cursors.SizeAll
        DragButton.Enabled = False
    End Sub

    ''' <summary>
    ''' Moves the window only on release, not while the mouse is moving, and keeps the cursor's
    ''' original offset. With "100" stored and a release at screen X 700, Left becomes 600. Fkeys is
    ''' then placed directly under the form, left-aligned with it.
    ''' </summary>
    Private Sub fMain_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If DragButton.Enabled = False Then
            Me.Left = Control.MousePosition.X - XTextBox.Text
            Me.Top = Control.MousePosition.Y - YTextBox.Text
            Fkeys.Top = Me.Top + Me.Height
            Fkeys.Left = Me.Left
            Me.Cursor = Cursors.Arrow
            DragButton.Enabled = True
            ' Only position mode 2 saves the moved position, and it saves immediately.
            If My.Settings.position = 2 Then
                My.Settings.left = Me.Left
                My.Settings.top = Me.Top
                My.Settings.Save()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Appends the digit to both the formula and the current operand. An enabled NewButton means
    ''' the formula was just cleared, so the box is emptied and the flag dropped; only the first
    ''' digit after a clear starts a fresh formula. Bmath_Click then enables the operators and = and
    ''' locks out the unary functions.
    ''' </summary>
    Private Sub Digit1Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Digit1Button.Click
        ss1_Click(sender, e)
        If NewButton.Enabled = True Then
            ExpressionBox.Clear()
            NewButton.Enabled = False
        End If
        ' Both branches leave the same text in ExpressionBox; an empty box simply receives the
        ' digit on its own.
        If ExpressionBox.TextLength >= 1 Then
            ExpressionBox.Text = ExpressionBox.Text & "1"
            DisplayBox.Text = DisplayBox.Text & "1"
            Bmath_Click(sender, e)
        Else
            ExpressionBox.Text = "1"
            DisplayBox.Text = DisplayBox.Text & "1"
        End If
        ' Also runs when the branch above already called it. Bmath_Click only sets fixed states,
        ' so the repeat changes nothing.
        Bmath_Click(sender, e)
        bbackspace.Enabled = True
        DisplayBox.Focus()
    End Sub

    Private Sub Digit2Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Digit2Button.Click
        ss1_Click(sender, e)
        If NewButton.Enabled = True Then
            ExpressionBox.Clear()
            NewButton.Enabled = False
        End If
        If ExpressionBox.TextLength >= 1 Then
            ExpressionBox.Text = ExpressionBox.Text & "2"
            DisplayBox.Text = DisplayBox.Text & "2"
            Bmath_Click(sender, e)
        Else
            ExpressionBox.Text = "2"
            DisplayBox.Text = DisplayBox.Text & "2"
        End If
        Bmath_Click(sender, e)
        bbackspace.Enabled = True
        DisplayBox.Focus()
    End Sub

    Private Sub Digit3Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Digit3Button.Click
        ss1_Click(sender, e)
        If NewButton.Enabled = True Then
            ExpressionBox.Clear()
            NewButton.Enabled = False
        End If
        If ExpressionBox.TextLength >= 1 Then
            ExpressionBox.Text = ExpressionBox.Text & "3"
            DisplayBox.Text = DisplayBox.Text & "3"
            Bmath_Click(sender, e)
        Else
            ExpressionBox.Text = "3"
            DisplayBox.Text = DisplayBox.Text & "3"
        End If
        Bmath_Click(sender, e)
        bbackspace.Enabled = True
        DisplayBox.Focus()
    End Sub

    Private Sub Digit4Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Digit4Button.Click
        ss1_Click(sender, e)
        If NewButton.Enabled = True Then
            ExpressionBox.Clear()
            NewButton.Enabled = False
        End If
        If ExpressionBox.TextLength >= 1 Then
            ExpressionBox.Text = ExpressionBox.Text & "4"
            DisplayBox.Text = DisplayBox.Text & "4"
            Bmath_Click(sender, e)
        Else
            ExpressionBox.Text = "4"
            DisplayBox.Text = DisplayBox.Text & "4"
        End If
        Bmath_Click(sender, e)
        bbackspace.Enabled = True
        DisplayBox.Focus()
    End Sub

    Private Sub Digit5Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Digit5Button.Click
        ss1_Click(sender, e)
        If NewButton.Enabled = True Then
            ExpressionBox.Clear()
            NewButton.Enabled = False
        End If
        If ExpressionBox.TextLength >= 1 Then
            ExpressionBox.Text = ExpressionBox.Text & "5"
            DisplayBox.Text = DisplayBox.Text & "5"
            Bmath_Click(sender, e)
        Else
            ExpressionBox.Text = "5"
            DisplayBox.Text = DisplayBox.Text & "5"
        End If
        Bmath_Click(sender, e)
        bbackspace.Enabled = True
        DisplayBox.Focus()
    End Sub

    ''' <summary>
    ''' Works like the other digit handlers, except that Bmath_Click runs exactly once, after either
    ''' branch.
    ''' </summary>
    Private Sub Digit6Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Digit6Button.Click
        ss1_Click(sender, e)
        If NewButton.Enabled = True Then
            ExpressionBox.Clear()
            NewButton.Enabled = False
        End If
        If ExpressionBox.TextLength >= 1 Then
            ExpressionBox.Text = ExpressionBox.Text & "6"
            DisplayBox.Text = DisplayBox.Text & "6"
        Else
            ExpressionBox.Text = "6"
            DisplayBox.Text = DisplayBox.Text & "6"
        End If
        Bmath_Click(sender, e)
        bbackspace.Enabled = True
        DisplayBox.Focus()
    End Sub

    Private Sub Digit7Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Digit7Button.Click
        ss1_Click(sender, e)
        If NewButton.Enabled = True Then
            ExpressionBox.Clear()
            NewButton.Enabled = False
        End If
        If ExpressionBox.TextLength >= 1 Then
            ExpressionBox.Text = ExpressionBox.Text & "7"
            DisplayBox.Text = DisplayBox.Text & "7"
        Else
            ExpressionBox.Text = "7"
            DisplayBox.Text = DisplayBox.Text & "7"
        End If
        Bmath_Click(sender, e)
        bbackspace.Enabled = True
        DisplayBox.Focus()
    End Sub

    Private Sub Digit8Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Digit8Button.Click
        ss1_Click(sender, e)
        If NewButton.Enabled = True Then
            ExpressionBox.Clear()
            NewButton.Enabled = False
        End If
        If ExpressionBox.TextLength >= 1 Then
            ExpressionBox.Text = ExpressionBox.Text & "8"
            DisplayBox.Text = DisplayBox.Text & "8"
        Else
            ExpressionBox.Text = "8"
            DisplayBox.Text = DisplayBox.Text & "8"
        End If
        Bmath_Click(sender, e)
        bbackspace.Enabled = True
        DisplayBox.Focus()
    End Sub

    Private Sub Digit9Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Digit9Button.Click
        ss1_Click(sender, e)
        If NewButton.Enabled = True Then
            ExpressionBox.Clear()
            NewButton.Enabled = False
        End If
        If ExpressionBox.TextLength >= 1 Then
            ExpressionBox.Text = ExpressionBox.Text & "9"
            DisplayBox.Text = DisplayBox.Text & "9"
            Bmath_Click(sender, e)
        Else
            ExpressionBox.Text = "9"
            DisplayBox.Text = DisplayBox.Text & "9"
        End If
        Bmath_Click(sender, e)
        bbackspace.Enabled = True
        DisplayBox.Focus()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Substring receives the string "4", which is converted to the integer 4, so "12+345"
        ' shows "45". A formula of exactly four characters gives an empty answer, and a shorter
        ' one throws.
        AnswerBox.Text = ExpressionBox.Text.Substring("4") '# will display everything after the 4th character
    End Sub

    Private Sub ltopic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ltopic.Click

    End Sub

    ''' <summary>
    ''' Starts the same drag as fMain_MouseDown, writing to the same XTextBox, YTextBox and
    ''' DragButton state.
    ''' </summary>
    Private Sub ltopic_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ltopic.MouseDown
        XTextBox.Text = Control.MousePosition.X - Me.Left
        YTextBox.Text = Control.MousePosition.Y - Me.Top
        Me.Cursor = Cursors.SizeAll
        DragButton.Enabled = False
    End Sub

    ''' <summary>
    ''' Unlike fMain_MouseUp, this release neither moves Fkeys under the form nor saves the position
    ''' in mode 2.
    ''' </summary>
    Private Sub ltopic_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ltopic.MouseUp
        If DragButton.Enabled = False Then
            Me.Left = Control.MousePosition.X - XTextBox.Text
            Me.Top = Control.MousePosition.Y - YTextBox.Text

            Me.Cursor = Cursors.Arrow
            DragButton.Enabled = True
        End If
    End Sub

    Private Sub AnswerBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AnswerBox.MouseClick
        ' Restores the single-line height that fMain_Load sets.
        ExpressionBox.Height = 21
    End Sub

    Private Sub AnswerBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnswerBox.TextChanged

    End Sub

    ''' <summary>
    ''' Unlike the other digits, Bmath_Click runs only when the formula already had text. A 0 typed
    ''' into an empty formula therefore leaves the operators and = as they were, which is disabled
    ''' right after a clear.
    ''' </summary>
    Private Sub Digit0Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Digit0Button.Click
        ss1_Click(sender, e)
        If NewButton.Enabled = True Then
            ExpressionBox.Clear()
            NewButton.Enabled = False
        End If
        If ExpressionBox.TextLength >= 1 Then
            ExpressionBox.Text = ExpressionBox.Text & "0"
            DisplayBox.Text = DisplayBox.Text & "0"
            Bmath_Click(sender, e)
        Else
            ExpressionBox.Text = "0"
            DisplayBox.Text = DisplayBox.Text & "0"
        End If

        bbackspace.Enabled = True
        DisplayBox.Focus()
    End Sub

    Private Sub tmul5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmul5.TextChanged

    End Sub

    ''' <summary>
    ''' Toggles between the narrow "A" and wide "H" layouts. Each direction undoes the other's shift
    ''' of 123, so a round trip returns the window to its place: width 300 at Left 500 becomes 600
    ''' at 377, then 300 at 500 again. Halving a doubled width is always exact.
    ''' </summary>
    Private Sub bsize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bsize.Click
        ' Stops the error sound that fMain_KeyDown plays when Space triggers this toggle.
        My.Computer.Audio.Stop()

        If bsize.Text = "A" Then

            bsize.Text = "H"

            Me.Width = Me.Width * 2

            Me.Left = Me.Left - 123
        Else
            bsize.Text = "A"

            Me.Width = Me.Width / 2

            Me.Left = Me.Left + 123
        End If
        DisplayBox.Focus()
    End Sub

    ''' <summary>
    ''' Runs after a digit to enter the state of an operand being typed. The binary operators and =
    ''' become available, and sin, cos, tan, log10 and square stay locked until bstart_Click or
    ''' ClearAllButton_Click starts a new operand.
    ''' </summary>
    Private Sub Bmath_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bmath.Click
        ' ClearAllButton_Click enables bfst and plus_Click disables it, so after a plus this hint
        ' replaces the one plus_Click set.
        If bfst.Enabled = False Then
            HintLabel.Text = "Press = to get the answer"
        End If

        PlusButton.Enabled = True
        MinusButton.Enabled = True
        MultiplyButton.Enabled = True
        DivideButton.Enabled = True
        ' Power is offered only while bpowerx is off; ClearAllButton_Click turns bpowerx off.
        If bpowerx.Enabled = False Then
            bpower.Enabled = True
        End If


        CosButton.Enabled = False
        SinButton.Enabled = False
        TanButton.Enabled = False
        Log10Button.Enabled = False
        bsquar.Enabled = False
        bequal.Enabled = True

    End Sub

    ''' <summary>
    ''' Adds a decimal point to the current operand. With an empty operand it writes "0." instead,
    ''' so after "12+" the formula becomes "12+0." and the display shows "0.".
    ''' </summary>
    Private Sub DecimalButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecimalButton.Click
        ss1_Click(sender, e)
        If NewButton.Enabled = True Then
            ExpressionBox.Clear()
            NewButton.Enabled = False
        End If
        If DisplayBox.TextLength >= 1 Then
            ExpressionBox.Text = ExpressionBox.Text & "."
            DisplayBox.Text = DisplayBox.Text & "."
        Else
            DisplayBox.Text = "0."
            ExpressionBox.Text = ExpressionBox.Text & "0."
        End If

        bbackspace.Enabled = True
        ' The button stays disabled until bstart_Click or ClearAllButton_Click runs, and the unary
        ' functions and power are locked. Bmath_Click is not called, so the operators keep their
        ' previous state.
        DecimalButton.Enabled = False
        SinButton.Enabled = False
        CosButton.Enabled = False
        TanButton.Enabled = False
        Log10Button.Enabled = False
        bsquar.Enabled = False
        bpower.Enabled = False
        DisplayBox.Focus()
    End Sub

    ''' <summary>
    ''' Records a pending addition. It appends "+" to the formula, settles any operator that was
    ''' already pending against the operand in DisplayBox, clears DisplayBox for the next operand
    ''' and marks addition as pending. For 5 + 3 +, the second + finds AddXButton enabled and calls
    ''' bplus_Click while DisplayBox still shows 3.
    ''' </summary>
    Private Sub plus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlusButton.Click
        ss2_Click(sender, e)
        HintLabel.Text = "Insert another value to calculate"
        btring_Click(sender, e)
        blog_Click(sender, e)
        bsq_Click(sender, e)
        ExpressionBox.Text = ExpressionBox.Text & "+"

        ' The pending operator is settled while DisplayBox still holds the operand just typed,
        ' because DisplayBox is cleared below. With no operator pending, as after a clear, the
        ' operand is stored in tplus1 instead.
        If ExpressionBox.TextLength = 0 Then
            tplus1.Text = DisplayBox.Text
            bfst.Enabled = False
        ElseIf AddXButton.Enabled = True Then
            bplus_Click(sender, e)
        ElseIf bminx.Enabled = True Then
            bmin_Click(sender, e)
        ElseIf MultiplyXButton.Enabled = True Then
            bmul_Click(sender, e)
        ElseIf DivideXButton.Enabled = True Then
            bdiv_Click(sender, e)
        Else
            tplus1.Text = DisplayBox.Text
        End If

        ' bstart_Click disables the operators until a digit arrives and re-enables the decimal
        ' point and unary functions for the new operand.
        DisplayBox.Clear()
        bstart_Click(sender, e)

        ' Exactly one of the four X flags stays on, recording + as the operator that the next
        ' operator press will settle.
        AddXButton.Enabled = True
        bminx.Enabled = False
        MultiplyXButton.Enabled = False
        DivideXButton.Enabled = False
        bequal.Enabled = True
        bfst.Enabled = False
        DisplayBox.Focus()
    End Sub

    ''' <summary>
    ''' Returns every flag and store to the starting state. NewButton makes the next digit or
    ''' decimal point empty ExpressionBox first. bfst keeps the 'press =' hint away until an
    ''' operator is entered. All four X flags are cleared, so the next operator stores its operand
    ''' in tplus1 rather than settling a pending one.
    ''' </summary>
    Private Sub ClearAllButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearAllButton.Click
        ss2_Click(sender, e)
        HintLabel.Text = "Insert a formula to calculate"
        NewButton.Enabled = True
        PlusButton.Enabled = False
        MinusButton.Enabled = False
        MultiplyButton.Enabled = False
        DivideButton.Enabled = False
        DecimalButton.Enabled = True
        bpower.Enabled = False

        AddXButton.Enabled = False
        bminx.Enabled = False
        MultiplyXButton.Enabled = False
        DivideXButton.Enabled = False
        bfst.Enabled = True
        bbackspace.Enabled = False

        CosFunctionButton.Enabled = False
        bsinx.Enabled = False
        btanx.Enabled = False
        blogx.Enabled = False
        bsquarx.Enabled = False
        bpowerx.Enabled = False

        CosButton.Enabled = True
        SinButton.Enabled = True
        TanButton.Enabled = True
        Log10Button.Enabled = True
        bsquar.Enabled = True
        bpower.Enabled = False
        ' The number 0 is converted to the text "0" for display.
        AnswerBox.Text = 0
        ExpressionBox.Clear()
        DisplayBox.Clear()
        ' Clears every operand store: ten each for addition and subtraction, five each for
        ' multiplication and division, then the exponent box.
        tplus1.Clear()
        tplus2.Clear()
        tplus3.Clear()
        tplus4.Clear()
        tplus5.Clear()
        tplus6.Clear()
        tplus7.Clear()
        tplus8.Clear()
        tplus9.Clear()
        tplus10.Clear()

        tmin1.Clear()
        tmin2.Clear()
        tmin3.Clear()
        tmin4.Clear()
        tmin5.Clear()
        tmin6.Clear()
        tmin7.Clear()
        tmin8.Clear()
        tmin9.Clear()
        tmin10.Clear()

        tmul1.Clear()
        tmul2.Clear()
        tmul3.Clear()
        tmul4.Clear()
        tmul5.Clear()

        tdiv1.Clear()
        tdiv2.Clear()
        tdiv3.Clear()
        tdiv4.Clear()
        tdiv5.Clear()

        ExponentBox.Clear()
        DisplayBox.Focus()
    End Sub

    ''' <summary>
    ''' Sets the buttons to their state before an operand's first key. The operators and power wait
    ''' for a digit, which re-enables them through Bmath_Click, while the decimal point and the
    ''' unary functions become available. bequal is left as it is.
    ''' </summary>
    Private Sub bstart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bstart.Click

        PlusButton.Enabled = False
        MinusButton.Enabled = False
        MultiplyButton.Enabled = False
        DivideButton.Enabled = False
        bpower.Enabled = False
        CosButton.Enabled = True
        SinButton.Enabled = True
        TanButton.Enabled = True
        Log10Button.Enabled = True
        bsquar.Enabled = True

        DecimalButton.Enabled = True


    End Sub
End Class
