' Implements the arithmetic and memory side of a button-driven calculator form. Operands are not
' kept in variables: each number typed into DisplayBox is filed into the first empty text box of
' one of four slot groups (tplus, tmin, tmul, tdiv). Which of AddXButton, bminx, MultiplyXButton
' or DivideXButton is enabled records the group that receives the next number, and an enabled bfst
' means no operand has been filed yet. bequal_Click files the last operand, folds the groups into
' AnswerBox and then calls bfst_Click to empty the slots and reset the flags. ExpressionBox
' mirrors the formula as typed, and MemoryBox is persisted through My.Settings.
Imports System.Drawing.Color
Imports System.text
Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grows the expression box to two lines once the text passes 32 characters and shrinks it back
    ''' at 32 or fewer.
    ''' </summary>
    Private Sub ExpressionBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExpressionBox.TextChanged
        If ExpressionBox.Text.Length > 32 Then
            ' Checking for the single-line height of 21 makes the doubling happen once, giving 42
            ' rather than doubling again on every keystroke past 32.
            If ExpressionBox.Height = 21 Then
                ExpressionBox.Height = ExpressionBox.Height * 2
            End If
        Else
            ExpressionBox.Height = 21
        End If

    End Sub


    Private Sub min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinusButton.Click
        ' Clears the result-on-screen marker, so later function or memory presses do not wipe
        ' ExpressionBox.
        NewButton.Enabled = False
        ss2_Click(sender, e)
        HintLabel.Text = "Insert another value to calculate"

        btring_Click(sender, e)
        blog_Click(sender, e)
        bsq_Click(sender, e)
        ExpressionBox.Text = ExpressionBox.Text & "-"

        ' Files the number just typed under the operator that was pending before this press; with
        ' bfst still enabled this is the first operand, so it goes straight into tplus1.
        If bfst.Enabled = True Then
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
        End If
        ' Clearing must come after the filing step, which reads DisplayBox.Text.
        DisplayBox.Clear()
        bstart_Click(sender, e)
        ' Only bminx is left enabled, so the next number entered is filed as a subtrahend; the
        ' flags are set after the dispatch above because that dispatch must see the previous
        ' operator.
        AddXButton.Enabled = False
        bminx.Enabled = True
        MultiplyXButton.Enabled = False
        DivideXButton.Enabled = False
        bequal.Enabled = True
        DisplayBox.Focus()
    End Sub


    ''' <summary>
    ''' Same sequence as the minus handler, but leaves MultiplyXButton as the pending operator, so
    ''' the next number is filed into the tmul group.
    ''' </summary>
    Private Sub mul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiplyButton.Click

        ss2_Click(sender, e)
        HintLabel.Text = "Insert another value to calculate"

        btring_Click(sender, e)
        blog_Click(sender, e)
        bsq_Click(sender, e)
        ExpressionBox.Text = ExpressionBox.Text & "*"

        If bfst.Enabled = True Then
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
        End If
        DisplayBox.Clear()
        bstart_Click(sender, e)
        AddXButton.Enabled = False
        bminx.Enabled = False
        MultiplyXButton.Enabled = True
        DivideXButton.Enabled = False
        bequal.Enabled = True
        DisplayBox.Focus()

    End Sub


    ''' <summary>
    ''' Stores the current DisplayBox value in the first empty tmin slot; in VB a string compared
    ''' with Nothing equals the empty string, so these tests behave like the "" tests in
    ''' bplus_Click.
    ''' </summary>
    Private Sub bmin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bminx.Click
        If tmin1.Text = Nothing Then
            tmin1.Text = DisplayBox.Text
        ElseIf tmin2.Text = Nothing Then
            tmin2.Text = DisplayBox.Text
        ElseIf tmin3.Text = Nothing Then
            tmin3.Text = DisplayBox.Text
        ElseIf tmin4.Text = Nothing Then
            tmin4.Text = DisplayBox.Text
        ElseIf tmin5.Text = Nothing Then
            tmin5.Text = DisplayBox.Text
        ElseIf tmin6.Text = Nothing Then
            tmin6.Text = DisplayBox.Text
        ElseIf tmin7.Text = Nothing Then
            tmin7.Text = DisplayBox.Text
        ElseIf tmin8.Text = Nothing Then
            tmin8.Text = DisplayBox.Text
        ElseIf tmin9.Text = Nothing Then
            tmin9.Text = DisplayBox.Text
        ElseIf tmin10.Text = Nothing Then
            tmin10.Text = DisplayBox.Text
        Else
            ' With all ten slots filled the value is not stored anywhere and only the message box
            ' appears.
            MsgBox("min calculations are overloaded", MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Stores the current value in the first empty tplus slot; tplus1 is also written directly by
    ''' the operator handlers for the very first operand.
    ''' </summary>
    Private Sub bplus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddXButton.Click
        If tplus1.Text = "" Then
            tplus1.Text = DisplayBox.Text
        ElseIf tplus2.Text = "" Then
            tplus2.Text = DisplayBox.Text
        ElseIf tplus3.Text = "" Then
            tplus3.Text = DisplayBox.Text
        ElseIf tplus4.Text = "" Then
            tplus4.Text = DisplayBox.Text
        ElseIf tplus5.Text = "" Then
            tplus5.Text = DisplayBox.Text
        ElseIf tplus6.Text = "" Then
            tplus6.Text = DisplayBox.Text
        ElseIf tplus7.Text = "" Then
            tplus7.Text = DisplayBox.Text
        ElseIf tplus8.Text = "" Then
            tplus8.Text = DisplayBox.Text
        ElseIf tplus9.Text = "" Then
            tplus9.Text = DisplayBox.Text
        ElseIf tplus10.Text = "" Then
            tplus10.Text = DisplayBox.Text
        Else
            MsgBox("Plus calculations are overloaded", MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' The multiply and divide groups hold five values each, half the ten held by the plus and
    ''' minus groups.
    ''' </summary>
    Private Sub bmul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiplyXButton.Click

        If tmul1.Text = Nothing Then
            tmul1.Text = DisplayBox.Text
        ElseIf tmul2.Text = Nothing Then
            tmul2.Text = DisplayBox.Text
        ElseIf tmul3.Text = Nothing Then
            tmul3.Text = DisplayBox.Text
        ElseIf tmul4.Text = Nothing Then
            tmul4.Text = DisplayBox.Text
        ElseIf tmul5.Text = Nothing Then
            tmul5.Text = DisplayBox.Text
        Else
            MsgBox("mul calculations are overloaded", MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as the minus handler, but leaves DivideXButton as the pending operator, so the
    ''' next number is filed as a divisor.
    ''' </summary>
    Private Sub div_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DivideButton.Click
        ss2_Click(sender, e)
        HintLabel.Text = "Insert another value to calculate"

        btring_Click(sender, e)
        blog_Click(sender, e)
        bsq_Click(sender, e)
        ExpressionBox.Text = ExpressionBox.Text & "/"

        If bfst.Enabled = True Then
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
        End If
        DisplayBox.Clear()
        bstart_Click(sender, e)
        AddXButton.Enabled = False
        bminx.Enabled = False
        MultiplyXButton.Enabled = False
        DivideXButton.Enabled = True
        bequal.Enabled = True
        DisplayBox.Focus()

    End Sub

    ''' <summary>
    ''' Stores the current value in the first empty tdiv slot; all filled divisors are later
    ''' multiplied together into one divisor.
    ''' </summary>
    Private Sub bdiv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DivideXButton.Click


        If tdiv1.Text = Nothing Then
            tdiv1.Text = DisplayBox.Text
        ElseIf tdiv2.Text = Nothing Then
            tdiv2.Text = DisplayBox.Text
        ElseIf tdiv3.Text = Nothing Then
            tdiv3.Text = DisplayBox.Text
        ElseIf tdiv4.Text = Nothing Then
            tdiv4.Text = DisplayBox.Text
        ElseIf tdiv5.Text = Nothing Then
            tdiv5.Text = DisplayBox.Text
        Else
            MsgBox("div calculations are overloaded", MsgBoxStyle.Critical)

        End If
    End Sub

    ''' <summary>
    ''' Evaluates the formula. It is called directly by the Equals button and by the memory plus and
    ''' minus handlers whenever no result is on screen.
    ''' </summary>
    Private Sub bequal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bequal.Click
        ss2_Click(sender, e)
        btring_Click(sender, e)
        blog_Click(sender, e)

        bsq_Click(sender, e)
        bext_Click(sender, e)

        ' NewButton enabled marks that a result is on screen. The function and memory handlers
        ' then clear ExpressionBox before starting a new formula. new_ keeps the state from before
        ' this press for the lone operand below.
        Dim new_ As Boolean = NewButton.Enabled
        NewButton.Enabled = True

        ' Turns off every function evaluation button and re-enables the function entry buttons, so
        ' a half-entered cos, sin, tan, log or square root is abandoned.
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
        DecimalButton.Enabled = True

        bsquar.Enabled = True
        bpower.Enabled = False

        Dim div_ As Double

        Dim min_ As Double

        Dim mul_ As Double
        ' With bfst still enabled no operator was pressed, so the answer is simply the typed
        ' value.
        If bfst.Enabled = True Then
            AnswerBox.Text = DisplayBox.Text
            If ExpressionBox.Text <> "" Then
                bequal.Enabled = False
            End If
            ' Appends "=" only when no result was on screen before this press.
            If new_ = False Then
                ExpressionBox.Text = ExpressionBox.Text & "="
            End If
        Else
            ' Files the final operand under the pending operator, using the same dispatch as the
            ' operator handlers.
            If AddXButton.Enabled = True Then
                bplus_Click(sender, e)
            ElseIf bminx.Enabled = True Then
                bmin_Click(sender, e)
            ElseIf MultiplyXButton.Enabled = True Then
                bmul_Click(sender, e)
            ElseIf DivideXButton.Enabled = True Then
                bdiv_Click(sender, e)
            End If
            DisplayBox.Focus()


            ' The starting values 0, 0, 1 and 1 let empty slots contribute nothing; with no
            ' divisor entered div_ stays 1.
            Dim plus_ As Double = 0
            min_ = 0

            mul_ = 1
            div_ = 1

            ' Each slot's text is converted to Double by VB's implicit conversion, so text that is
            ' not a number raises an InvalidCastException here.
            If tplus10.Text <> "" Then
                plus_ = plus_ + tplus10.Text
            End If
            If tplus9.Text <> "" Then
                plus_ = plus_ + tplus9.Text
            End If
            If tplus8.Text <> "" Then
                plus_ = plus_ + tplus8.Text
            End If
            If tplus7.Text <> "" Then
                plus_ = plus_ + tplus7.Text
            End If
            If tplus6.Text <> "" Then
                plus_ = plus_ + tplus6.Text
            End If
            If tplus5.Text <> "" Then
                plus_ = plus_ + tplus5.Text
            End If
            If tplus4.Text <> "" Then
                plus_ = plus_ + tplus4.Text
            End If
            If tplus3.Text <> "" Then
                plus_ = plus_ + tplus3.Text
            End If
            If tplus2.Text <> "" Then
                plus_ = plus_ + tplus2.Text
            End If
            If tplus1.Text <> "" Then
                plus_ = plus_ + tplus1.Text
            End If

            If tmin10.Text <> "" Then
                min_ = min_ + tmin10.Text
            End If
            If tmin9.Text <> "" Then
                min_ = min_ + tmin9.Text
            End If
            If tmin8.Text <> "" Then
                min_ = min_ + tmin8.Text
            End If
            If tmin7.Text <> "" Then
                min_ = min_ + tmin7.Text
            End If
            If tmin6.Text <> "" Then
                min_ = min_ + tmin6.Text
            End If
            If tmin5.Text <> "" Then
                min_ = min_ + tmin5.Text
            End If
            If tmin4.Text <> "" Then
                min_ = min_ + tmin4.Text
            End If
            If tmin3.Text <> "" Then
                min_ = min_ + tmin3.Text
            End If
            If tmin2.Text <> "" Then
                min_ = min_ + tmin2.Text
            End If
            If tmin1.Text <> "" Then
                min_ = min_ + tmin1.Text
            End If


            ' A filled tmul slot holding 0 makes mul_ zero, and with it the whole answer.
            If tmul5.Text <> "" Then
                mul_ = mul_ * tmul5.Text
            End If
            If tmul4.Text <> "" Then
                mul_ = mul_ * tmul4.Text
            End If
            If tmul3.Text <> "" Then
                mul_ = mul_ * tmul3.Text
            End If
            If tmul2.Text <> "" Then
                mul_ = mul_ * tmul2.Text
            End If
            If tmul1.Text <> "" Then
                mul_ = mul_ * tmul1.Text
            End If


            ' Divisors are multiplied together: 12 / 3 / 2 files 12 in tplus1 and 3 and 2 in tdiv1
            ' and tdiv2, giving div_ = 6 and an answer of 2.
            If tdiv5.Text <> "" Then
                div_ = div_ * tdiv5.Text
            End If
            If tdiv4.Text <> "" Then
                div_ = div_ * tdiv4.Text
            End If
            If tdiv3.Text <> "" Then
                div_ = div_ * tdiv3.Text
            End If
            If tdiv2.Text <> "" Then
                div_ = div_ * tdiv2.Text
            End If
            If tdiv1.Text <> "" Then
                div_ = div_ * tdiv1.Text
            End If


            ' The groups combine as ((sum of plus) − (sum of minus)) / (product of divisors) ×
            ' (product of multipliers). For 8 − 3 × 2, tplus1=8, tmin1=3 and tmul1=2 give
            ' ((8−3)/1)×2 = 10. A zero divisor yields Infinity or NaN, following Double rules.
            AnswerBox.Text = ((plus_ - min_) / div_) * (mul_)
            ' An empty display means the formula ended on an operator, so that trailing character
            ' is replaced by "=", turning "5+" into "5=".
            If DisplayBox.Text = Nothing Then
                ExpressionBox.Text = ExpressionBox.Text.Remove(ExpressionBox.TextLength - 1, 1) & "="
            Else
                ExpressionBox.Text = ExpressionBox.Text & "="
            End If
        End If


        ' The reset runs only after the slots have been read; it leaves AnswerBox alone, so the
        ' result stays visible.
        bfst_Click(sender, e)
        ' An empty answer is shown as "0", which also lets the memory handlers convert
        ' AnswerBox.Text to Double without an exception.
        If AnswerBox.TextLength.Equals(0) Then
            AnswerBox.Text = "0"
        End If
        HintLabel.Text = "Insert a formula to calculate"
        bequal.Enabled = False

    End Sub

    ''' <summary>
    ''' Resets the calculation: disables the four operator buttons and all four pending-operator
    ''' flags, then clears the display and all 30 operand slots.
    ''' </summary>
    Private Sub bfst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bfst.Click

        PlusButton.Enabled = False
        MinusButton.Enabled = False
        MultiplyButton.Enabled = False
        DivideButton.Enabled = False
        AddXButton.Enabled = False
        bminx.Enabled = False
        MultiplyXButton.Enabled = False
        DivideXButton.Enabled = False

        ' Enabling bfst makes the next operator press file the typed value into tplus1 as the
        ' first operand.
        bfst.Enabled = True

        CosButton.Enabled = True
        SinButton.Enabled = True
        TanButton.Enabled = True
        Log10Button.Enabled = True

        bsquar.Enabled = True
        DisplayBox.Clear()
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
    End Sub

    Private Sub bnew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewButton.Click

    End Sub


    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    Private Sub bbackspace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bbackspace.Click
        ss2_Click(sender, e)
        ' On an empty display there is nothing to delete, so backspace and the four operator
        ' buttons are disabled instead.
        If DisplayBox.TextLength < 1 Then
            bbackspace.Enabled = False
            PlusButton.Enabled = False
            MinusButton.Enabled = False
            MultiplyButton.Enabled = False
            DivideButton.Enabled = False
        Else
            ' Removes one character from both the display and the expression text, keeping the two
            ' in step for digits typed since the last operator.
            DisplayBox.Text = DisplayBox.Text.Remove(DisplayBox.TextLength - 1, 1)
            ExpressionBox.Text = ExpressionBox.Text.Remove(ExpressionBox.TextLength - 1, 1)

        End If
        DisplayBox.Focus()
    End Sub

    ''' <summary>
    ''' Starts a square-root entry: bsquarx becomes the evaluation button and bsquar stays disabled
    ''' until bequal_Click or bfst_Click re-enables it.
    ''' </summary>
    Private Sub bsquar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bsquar.Click

        ss1_Click(sender, e)
        HintLabel.Text = "Insert a value to get the square root"
        ' If a finished result is showing, the old formula text is discarded before the new one
        ' starts.
        If NewButton.Enabled = True Then
            ExpressionBox.Clear()
            NewButton.Enabled = False
        End If
        bsquarx.Enabled = True
        bsquar.Enabled = False


        ' The button's own caption is what gets recorded in the expression text.
        ExpressionBox.Text = ExpressionBox.Text & bsquar.Text

        DisplayBox.Focus()

    End Sub
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        DisplayBox.Focus()


        AnswerBox.Text = Math.Sqrt(DisplayBox.Text)

    End Sub

    ''' <summary>
    ''' Starts a power entry, leaving bpowerx as the button that completes it.
    ''' </summary>
    Private Sub bpower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bpower.Click
        ss1_Click(sender, e)
        HintLabel.Text = "Insert a value as a power"
        bpowerx.Enabled = True
        bpower.Enabled = False
        ExpressionBox.Text = ExpressionBox.Text & "^"
        ' The value typed so far moves to ExponentBox and the display is cleared, so the second
        ' value is typed on its own.
        ExponentBox.Text = DisplayBox.Text
        DisplayBox.Clear()

        DisplayBox.Focus()
    End Sub

    ''' <summary>
    ''' Adds the current answer to memory; if no result is on screen, the formula is first evaluated
    ''' through bequal_Click so AnswerBox holds a value.
    ''' </summary>
    Private Sub bmPlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bmPlus.Click
        ss2_Click(sender, e)

        If NewButton.Enabled = False Then
            bequal_Click(sender, e)
        End If

        ' Both boxes are converted to Double, so they must hold numbers; memory 5 with answer 3
        ' gives 8.
        Dim temp_mem As Double = MemoryBox.Text
        Dim temp_ans As Double = AnswerBox.Text
        temp_mem = temp_mem + temp_ans
        MemoryBox.Text = temp_mem
        HintLabel.Text = "Added to memory " & AnswerBox.Text & ", Current memory " & MemoryBox.Text

        DisplayBox.Focus()
        ' Saving the setting keeps the memory value across program restarts.
        My.Settings.memory = MemoryBox.Text
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Mirror of bmPlus_Click that subtracts instead: memory 5 with answer 3 gives 2.
    ''' </summary>
    Private Sub bmMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bmMinus.Click
        ss2_Click(sender, e)

        If NewButton.Enabled = False Then
            bequal_Click(sender, e)
        End If

        Dim temp_mem As Double = MemoryBox.Text
        Dim temp_ans As Double = AnswerBox.Text
        temp_mem = temp_mem - temp_ans
        MemoryBox.Text = temp_mem
        HintLabel.Text = "Reduced from memory " & AnswerBox.Text & ", Current memory " & MemoryBox.Text

        DisplayBox.Focus()
        My.Settings.memory = MemoryBox.Text
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Recalls memory into the display, but only when the display is empty; otherwise the typed
    ''' value is kept and only the later steps run.
    ''' </summary>
    Private Sub bmRecall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bmRecall.Click

        ss2_Click(sender, e)

        HintLabel.Text = "Memory recalled"
        If NewButton.Enabled = True Then
            ExpressionBox.Clear()
            NewButton.Enabled = False
        End If

        If DisplayBox.Text = Nothing Then
            DisplayBox.Text = MemoryBox.Text
            ExpressionBox.Text = ExpressionBox.Text & MemoryBox.Text
        Else
        End If

        ' NewButton is set to False after this call, so the marker is off on exit whatever
        ' Bmath_Click does with it.
        Bmath_Click(sender, e)
        NewButton.Enabled = False
        DisplayBox.Focus()

    End Sub

    Private Sub bmClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bmClear.Click

        ss2_Click(sender, e)

        HintLabel.Text = "Memory Cleared"
        ' Memory is reset to "0" rather than to empty text, because the plus and minus handlers
        ' convert MemoryBox.Text to Double.
        MemoryBox.Text = "0"
        DisplayBox.Focus()
        My.Settings.memory = "0"
        My.Settings.Save()

    End Sub


    ''' <summary>
    ''' Starts a cosine entry: only CosFunctionButton is enabled for evaluation, and all four
    ''' function entry buttons are disabled, so only one function can be pending; bequal_Click
    ''' re-enables them.
    ''' </summary>
    Private Sub CosButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CosButton.Click
        ss1_Click(sender, e)
        HintLabel.Text = "Insert a angle"

        If NewButton.Enabled = True Then
            ExpressionBox.Clear()
            NewButton.Enabled = False
        End If
        CosFunctionButton.Enabled = True
        bsinx.Enabled = False

        btanx.Enabled = False
        CosButton.Enabled = False
        SinButton.Enabled = False
        TanButton.Enabled = False
        Log10Button.Enabled = False
        ' The apostrophe after the function name marks where the angle's digits follow in the
        ' expression text.
        ExpressionBox.Text = ExpressionBox.Text & "cos'"

        DisplayBox.Focus()
    End Sub

    ''' <summary>
    ''' Same pattern as CosButton_Click, with bsinx as the only enabled evaluation button.
    ''' </summary>
    Private Sub SinButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SinButton.Click

        ss1_Click(sender, e)


        HintLabel.Text = "Insert a angle"

        If NewButton.Enabled = True Then
            ExpressionBox.Clear()
            NewButton.Enabled = False
        End If
        CosFunctionButton.Enabled = False


        bsinx.Enabled = True
        btanx.Enabled = False
        CosButton.Enabled = False
        SinButton.Enabled = False
        TanButton.Enabled = False
        Log10Button.Enabled = False
        ExpressionBox.Text = ExpressionBox.Text & "sin'"

        DisplayBox.Focus()
    End Sub

    ''' <summary>
    ''' Same pattern as CosButton_Click, with btanx as the only enabled evaluation button.
    ''' </summary>
    Private Sub TanButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TanButton.Click

        ss1_Click(sender, e)


        HintLabel.Text = "Insert a angle"

        If NewButton.Enabled = True Then
            ExpressionBox.Clear()
            NewButton.Enabled = False
        End If
        CosFunctionButton.Enabled = False
        bsinx.Enabled = False


        btanx.Enabled = True
        CosButton.Enabled = False
        SinButton.Enabled = False
        TanButton.Enabled = False
        Log10Button.Enabled = False
        ExpressionBox.Text = ExpressionBox.Text & "tan'"

        DisplayBox.Focus()
    End Sub

End Class
