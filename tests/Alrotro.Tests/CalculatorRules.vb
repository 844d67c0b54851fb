Imports ValdeNex

''' <summary>The rules that the calculator's features rest on.</summary>
Public Class CalculatorRules

    ''' <summary>
    ''' Shared handle on the default settings, the same object that the forms read and write.
    ''' </summary>
    Private Shared ReadOnly Settings As ValdeNex.My.MySettings = ValdeNex.My.MySettings.Default

    <Fact>
    Public Sub Operands_AreGroupedByTheOperatorBeforeThem()
        Ui.Run(Sub()
                   Dim main = Ui.Calculator()
                   ' Operators work on the running result in order: (2+3)*4 = 20, 8-2-1 = 5 and
                   ' 100/2/5 = 10.
                   Assert.Equal("20", Ui.Answer(main, "2+3*4="))
                   Assert.Equal("5", Ui.Answer(main, "8-2-1="))
                   Assert.Equal("10", Ui.Answer(main, "100/2/5="))
                   Assert.Equal("7", Ui.Answer(main, "7="))
                   ' A trailing operator with no operand is dropped: 3+= answers 3 and the
                   ' expression reads 3=.
                   Assert.Equal("3", Ui.Answer(main, "3+="))
                   Assert.Equal("3=", main.Controls("ExpressionBox").Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub EachGroup_ShowsItsOverloadedMessageAndDropsTheOperandPastItsSlots()
        Ui.Run(Sub()
                   Dim main = Ui.Calculator()
                   ' Each formula has one operand more than its group takes. Eleven ones summed
                   ' would be 11, and 10 shows one was dropped; 99 less eleven ones would be 88,
                   ' not 89; six doublings of 1 would be 64, not 32; 64 halved six times would be
                   ' 1, not 2.
                   For Each c In {New With {.Formula = "1" & String.Concat(Enumerable.Repeat("+1", 10)), .Message = "Plus calculations are overloaded", .Answer = "10"},
                                  New With {.Formula = "99" & String.Concat(Enumerable.Repeat("-1", 11)), .Message = "min calculations are overloaded", .Answer = "89"},
                                  New With {.Formula = "1" & String.Concat(Enumerable.Repeat("*2", 6)), .Message = "mul calculations are overloaded", .Answer = "32"},
                                  New With {.Formula = "64" & String.Concat(Enumerable.Repeat("/2", 6)), .Message = "div calculations are overloaded", .Answer = "2"}}
                       Dim formula = c.Formula
                       ' The overload message is a modal MsgBox; WhileOpen catches it and reads
                       ' its text through Mono's private field, and the answer is checked after
                       ' the box closes.
                       Ui.WhileOpen(Sub() Ui.Type(main.DisplayBox, formula & "="), Sub(box) Assert.Equal(c.Message, Ui.MessageText(box)))
                       Assert.Equal(c.Answer, main.AnswerBox.Text)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub DecimalPoint_StartsWithZeroAndIsTakenOncePerOperand()
        Ui.Run(Sub()
                   Dim main = Ui.Calculator()
                   ' A leading point gets a 0 before it, and a second point in the same operand is
                   ' ignored, so .5.5 becomes 0.55.
                   Ui.Type(main.DisplayBox, ".5.5")
                   Assert.Equal("0.55", main.DisplayBox.Text)
                   ' A new operand may take its own point again: 0.55 + 0.5 = 1.05.
                   Assert.Equal("1.05", Ui.Answer(main, "+.5="))
               End Sub)
    End Sub

    <Fact>
    Public Sub Backspace_OnAnEmptyOperandDisablesTheOperators()
        Ui.Run(Sub()
                   Dim main = Ui.Calculator()
                   Ui.Type(main.DisplayBox, "4+")
                   ' Backspace on the empty operand after 4+ has nothing to remove, so backspace
                   ' and the operators are turned off and the expression stays 4+.
                   main.bbackspace.PerformClick()
                   Assert.False(main.bbackspace.Enabled)
                   Assert.False(main.PlusButton.Enabled)
                   Assert.Equal("4+", main.Controls("ExpressionBox").Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Trigonometry_TakesDegreesOrRadiansAndAppliesOnlyToItsOperand()
        Ui.Run(Sub()
                   Dim main = Ui.Calculator()
                   main.DegreeRadio.Checked = True
                   Ui.Press(main.DisplayBox, Keys.Insert)
                   ' Insert applies the sine to 30 only: sin 30° + 1 = 1.5.
                   Assert.Equal("1.5", Ui.Answer(main, "30+1="))
                   main.rbr.Checked = True
                   Ui.Press(main.DisplayBox, Keys.Home)
                   ' In radians, Home on 2 gives Math.Cos(2), compared in its string form.
                   Assert.Equal(CStr(Math.Cos(2)), Ui.Answer(main, "2="))
                   Ui.Press(main.DisplayBox, Keys.PageUp)
                   ' The PageUp function of 0 is 0, and the +3 after it is added unchanged, giving
                   ' 3.
                   Assert.Equal("3", Ui.Answer(main, "0+3="))
               End Sub)
    End Sub

    <Fact>
    Public Sub Logarithm_IsNaturalOrBaseTen()
        Ui.Run(Sub()
                   Dim main = Ui.Calculator()
                   main.NaturalRadio.Checked = True
                   Ui.Press(main.DisplayBox, Keys.PageDown)
                   ' Natural mode gives ln 100 and labels it log, while base ten gives 2.
                   Assert.Equal(CStr(Math.Log(100)), Ui.Answer(main, "100="))
                   Assert.StartsWith("log100", main.Controls("ExpressionBox").Text)
                   main.rb10.Checked = True
                   Ui.Press(main.DisplayBox, Keys.PageDown)
                   Assert.Equal("2", Ui.Answer(main, "100="))
               End Sub)
    End Sub

    <Fact>
    Public Sub MemoryKeys_FinishThePendingFormulaFirst()
        Ui.Run(Sub()
                   Dim main = Ui.Calculator()
                   ' z on the pending 2+3 first completes it to 5 and then stores 5 in memory.
                   Assert.Equal("5", Ui.Answer(main, "2+3z"))
                   Assert.Equal("5", main.MemoryBox.Text)
                   ' After 9 is typed, c leaves the display at 9.
                   Ui.Type(main.DisplayBox, "9c")
                   Assert.Equal("9", main.DisplayBox.Text)
                   ' v clears the memory that this test filled.
                   Ui.Type(main.DisplayBox, "v")
               End Sub)
    End Sub

    <Fact>
    Public Sub HotkeyMode_HidesWhileTheMarkerIsNotStartAndShowsAgainOnStart()
        Ui.Run(Sub()
                   Dim main = Ui.Calculator()
                   My.Computer.FileSystem.WriteAllText("C:\Alrotro\cal.sni", "start", False)
                   ' The tray timer polls cal.sni: stop hides the window and hands over to
                   ' tmrtrayup, and start brings the window back and stops that timer.
                   main.tmrtray.Enabled = True
                   Ui.Pump(1000)
                   Assert.True(main.Visible)
                   My.Computer.FileSystem.WriteAllText("C:\Alrotro\cal.sni", "stop", False)
                   Ui.Pump(1000)
                   Assert.False(main.Visible)
                   Assert.False(main.tmrtray.Enabled)
                   Assert.True(main.tmrtrayup.Enabled)
                   My.Computer.FileSystem.WriteAllText("C:\Alrotro\cal.sni", "start", False)
                   Ui.Pump(1000)
                   Assert.True(main.Visible)
                   Assert.False(main.tmrtrayup.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub SettingsSave_StoresEachPositionModeAndRestoresTheDefaultFont()
        Ui.Run(Sub()
                   Dim main = Ui.Calculator()
                   Settings.left = 5
                   main.AnswerBox.Font = New Drawing.Font("Courier New", 11)
                   ' Centre (1) and last (2) each store their mode but keep the saved left at 5,
                   ' ignoring the 30 in nmleft.
                   For Each mode In {1, 2}
                       Ui.WhileOpen(Sub() main.bset.PerformClick(),
                                    Sub(dialog)
                                        Dim s = DirectCast(dialog, fsettings)
                                        If mode = 1 Then s.rbcenter.Checked = True Else s.rblast.Checked = True
                                        s.nmleft.Value = 30
                                        s.bsave.PerformClick()
                                    End Sub)
                       Assert.Equal(mode, Settings.position)
                       Assert.Equal(5, Settings.left)
                   Next
                   ' Saving with the default font gives AnswerBox the font of tfont again,
                   ' replacing the Courier New set above.
                   Assert.Equal(main.tfont.Font, main.AnswerBox.Font)
               End Sub)
    End Sub
End Class
