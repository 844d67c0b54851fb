Imports ValdeNex

''' <summary>One short test for each feature of the calculator, through its own windows.</summary>
Public Class CalculatorFeatures

    ''' <summary>
    ''' Shared handle on the program's default settings object, the same one the forms read; values
    ''' written here persist into later tests unless a test or Ui.Calculator resets them.
    ''' </summary>
    Private Shared ReadOnly Settings As ValdeNex.My.MySettings = ValdeNex.My.MySettings.Default

    <Fact>
    Public Sub Start_AppliesTheSavedSettingsAndFadesIn()
        Ui.Run(Sub()
                   ' Setting the default instance to Nothing makes the next access build a new
                   ' fMain, so its startup code runs again with the settings set below.
                   ValdeNex.My.MyProject.Forms.fMain = Nothing
                   ' Deleting the marker lets the later read prove that the window itself wrote
                   ' "stop" while starting.
                   If IO.File.Exists("C:\Alrotro\cal.sni") Then IO.File.Delete("C:\Alrotro\cal.sni")
                   ' Reset first, so only the values set on the next lines differ from their
                   ' defaults.
                   Settings.Reset()
                   ' Position mode 2 with left 400 and top 50 is expected to place the window at
                   ' left 277, the saved left less 123, and at top 50.
                   Settings.position = 2 : Settings.left = 400 : Settings.top = 50
                   Settings.degrees = True : Settings.base1o = True
                   Settings.memload = True : Settings.memory = "7"
                   Settings.complex = True
                   Dim font As New Drawing.Font("Courier New", 12)
                   ' With defont False the saved custom font is used, so AnswerBox is expected to
                   ' carry this same Font object.
                   Settings.defont = False : Settings.font = font
                   Settings.topmost = True : Settings.hotkey = True
                   Dim main = ValdeNex.My.MyProject.Forms.fMain
                   main.Show()
                   Assert.Equal("stop", My.Computer.FileSystem.ReadAllText("C:\Alrotro\cal.sni"))
                   ' With the hotkey timer running, any marker other than start hides the window,
                   ' so start is written here to keep it shown through the fade below.
                   My.Computer.FileSystem.WriteAllText("C:\Alrotro\cal.sni", "start", False)
                   ' The window starts fully transparent; Pump(1500) lets its timer raise Opacity
                   ' to 1.0.
                   Assert.Equal(0.0, main.Opacity)
                   Assert.Equal(400 - 123, main.Left)
                   Assert.Equal(50, main.Top)
                   Assert.True(main.DegreeRadio.Checked)
                   Assert.True(main.rb10.Checked)
                   Assert.Equal("7", main.MemoryBox.Text)
                   ' With complex True the window starts wide, and in that size the size button
                   ' reads H.
                   Assert.Equal("H", main.bsize.Text)
                   Assert.Equal(font, main.AnswerBox.Font)
                   Assert.True(main.TopMost)
                   Assert.True(main.tmrtray.Enabled)
                   ' The what's-new note is left at its reset value here and shows together with
                   ' the main window.
                   Assert.True(ValdeNex.My.MyProject.Forms.NewsForm.Visible)
                   ' Startup stores the folder of the running executable in currpath.
                   Assert.Equal(My.Computer.FileSystem.GetParentPath(Application.ExecutablePath), Settings.currpath)
                   Ui.Pump(1500)
                   Assert.Equal(1.0, main.Opacity)
                   Assert.True(main.Visible)
                   ' Both default instances are dropped so that later tests, which run on the same
                   ' thread, get fresh forms.
                   ValdeNex.My.MyProject.Forms.NewsForm = Nothing
                   ValdeNex.My.MyProject.Forms.fMain = Nothing
               End Sub)
    End Sub

    <Fact>
    Public Sub Arithmetic_ByButtonAndKey()
        Ui.Run(Sub()
                   Dim main = Ui.Calculator()
                   ' The buttons build 10-3*2=, and the answer 14 is (10-3)*2: each operator works
                   ' on the running result, not by precedence, which would give 4.
                   For Each b In {main.Digit1Button, main.Digit0Button, main.MinusButton, main.Digit3Button, main.MultiplyButton, main.Digit2Button, main.bequal}
                       b.PerformClick()
                   Next
                   Assert.Equal("14", main.AnswerBox.Text)
                   ' ExpressionBox is reached by name through Controls; it keeps the whole formula
                   ' with its closing =.
                   Assert.Equal("10-3*2=", main.Controls("ExpressionBox").Text)
                   Ui.Type(main.DisplayBox, "8/2")
                   ' Enter finishes a typed formula the way = does: 8/2 gives 4.
                   Ui.Press(main.DisplayBox, Keys.Enter)
                   Assert.Equal("4", main.AnswerBox.Text)
                   Assert.Equal("3.5", Ui.Answer(main, "1.5+2="))
                   ' After = the entry line is empty again, ready for the next operand.
                   Assert.Equal("", main.DisplayBox.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Correcting_BackspaceAndClearAll()
        Ui.Run(Sub()
                   Dim main = Ui.Calculator()
                   Ui.Type(main.DisplayBox, "12+34")
                   ' Back removes the last typed digit, so of the operand 34 only 3 is left.
                   Ui.Press(main.DisplayBox, Keys.Back)
                   Assert.Equal("3", main.DisplayBox.Text)
                   ' The backspace button then removes that one-digit operand, leaving the
                   ' expression at 12+.
                   main.bbackspace.PerformClick()
                   Assert.Equal("12+", main.Controls("ExpressionBox").Text)
                   ' Delete acts as clear all: the expression and tplus1 are emptied, the answer
                   ' goes back to 0 and the hint text returns.
                   Ui.Press(main.DisplayBox, Keys.Delete)
                   Assert.Equal("", main.Controls("ExpressionBox").Text)
                   Assert.Equal("0", main.AnswerBox.Text)
                   Assert.Equal("", main.tplus1.Text)
                   Assert.Equal("Insert a formula to calculate", main.HintLabel.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Functions_SquareRootPowerTrigonometryAndLogarithm()
        Ui.Run(Sub()
                   Dim main = Ui.Calculator()
                   ' s before an operand takes its square root (81 gives 9), and e raises the
                   ' operand before it to the power of the one after it (2e3 gives 8).
                   Assert.Equal("9", Ui.Answer(main, "s81="))
                   Assert.Equal("8", Ui.Answer(main, "2e3="))
                   main.DegreeRadio.Checked = True
                   Ui.Press(main.DisplayBox, Keys.Insert)
                   ' With degrees on, Insert before 30 gives 0.5, the sine of 30 degrees.
                   Assert.Equal("0.5", Ui.Answer(main, "30="))
                   Ui.Press(main.DisplayBox, Keys.Home)
                   ' Home gives the cosine: cos 180° = -1.
                   Assert.Equal("-1", Ui.Answer(main, "180="))
                   Ui.Press(main.DisplayBox, Keys.PageUp)
                   ' The function on PageUp gives 0 for 0.
                   Assert.Equal("0", Ui.Answer(main, "0="))
                   main.rb10.Checked = True
                   Ui.Press(main.DisplayBox, Keys.PageDown)
                   ' With base ten chosen, PageDown gives lg 1000 = 3, and the expression records
                   ' it as lg1000.
                   Assert.Equal("3", Ui.Answer(main, "1000="))
                   Assert.StartsWith("lg1000", main.Controls("ExpressionBox").Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Memory_AddSubtractRecallShowAndClear()
        Ui.Run(Sub()
                   Dim main = Ui.Calculator()
                   ' z adds the answer 5 to the memory and x subtracts 2, leaving 3; that value is
                   ' saved to Settings.memory at once and makes the recall button show.
                   Ui.Type(main.DisplayBox, "5=z")
                   Ui.Type(main.DisplayBox, "2=x")
                   Assert.Equal("3", main.MemoryBox.Text)
                   Assert.Equal("3", Settings.memory)
                   Assert.True(main.MemoryRecallButton.Visible)
                   ' c puts the stored 3 into the formula: 3+1 = 4.
                   Assert.Equal("4", Ui.Answer(main, "c+1="))
                   main.MemoryRecallButton.PerformClick()
                   ' The recall button shows MEM= 3 in AnswerBox only for a while; after 1.8 s of
                   ' pumped timer ticks the last answer, 4, is back.
                   Assert.Equal("MEM= 3", main.AnswerBox.Text)
                   Ui.Pump(1800)
                   Assert.Equal("4", main.AnswerBox.Text)
                   ' v clears the memory to 0, saves that value and hides the recall button.
                   Ui.Type(main.DisplayBox, "v")
                   Assert.Equal("0", main.MemoryBox.Text)
                   Assert.Equal("0", Settings.memory)
                   Assert.False(main.MemoryRecallButton.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Size_SpaceAndTheSizeButtonDoubleAndHalveTheWidth()
        Ui.Run(Sub()
                   Dim main = Ui.Calculator()
                   Dim width = main.Width
                   ' Space doubles the width and the size button then reads H; clicking the button
                   ' halves the width again and makes it read A.
                   Ui.Press(main.DisplayBox, Keys.Space)
                   Assert.Equal(2 * width, main.Width)
                   Assert.Equal("H", main.bsize.Text)
                   main.bsize.PerformClick()
                   Assert.Equal(width, main.Width)
                   Assert.Equal("A", main.bsize.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Window_DragSavesTheLastPositionAndEscapeHidesToTheTray()
        Ui.Run(Sub()
                   Dim main = Ui.Calculator()
                   ' The drag is checked under position mode 2, where the saved left and top are
                   ' expected to follow the window.
                   Settings.position = 2
                   main.Location = New Drawing.Point(100, 100)
                   Cursor.Position = New Drawing.Point(150, 110)
                   ' 0x201 and 0x202 are left button down and up. The window moves by the cursor's
                   ' travel between them, (100,60), so it goes from (100,100) to (200,160).
                   Ui.Send(main, &H201, 1, 0)
                   Cursor.Position = New Drawing.Point(250, 170)
                   Ui.Send(main, &H202, 0, 0)
                   Assert.Equal(New Drawing.Point(200, 160), main.Location)
                   Assert.Equal(200, Settings.left)
                   Assert.Equal(160, Settings.top)
                   ' Escape hides the window to the tray, writes stop to cal.sni and 1 to
                   ' status.sni, and starts tmrtrayup.
                   Ui.Press(main.DisplayBox, Keys.Escape)
                   Assert.False(main.Visible)
                   Assert.Equal("stop", My.Computer.FileSystem.ReadAllText("C:\Alrotro\cal.sni"))
                   Assert.Equal("1", My.Computer.FileSystem.ReadAllText("C:\Alrotro\status.sni"))
                   Assert.True(main.tmrtrayup.Enabled)
                   ' Turned off so that it does not keep ticking during later tests on the shared
                   ' thread.
                   main.tmrtrayup.Enabled = False
               End Sub)
    End Sub

    <Fact>
    Public Sub Tray_ShowNewCalculationAndTheLauncherMarkerBringTheWindowBack()
        Ui.Run(Sub()
                   Dim main = Ui.Calculator()
                   main.btray.PerformClick()
                   Ui.Pump(600)
                   Assert.False(main.Visible)
                   ' Writing start to cal.sni lets tmrtrayup show the window again within 1.2 s
                   ' and stop itself.
                   My.Computer.FileSystem.WriteAllText("C:\Alrotro\cal.sni", "start", False)
                   Ui.Pump(1200)
                   Assert.True(main.Visible)
                   Assert.False(main.tmrtrayup.Enabled)
                   main.Hide()
                   ' OnMouseDoubleClick is not public on NotifyIcon, so it is invoked by
                   ' reflection to act as a double-click on the tray icon.
                   GetType(NotifyIcon).GetMethod("OnMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main.NotifyIcon1, New Object() {New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)})
                   Assert.True(main.Visible)
                   ' The half-typed 7+ shows that New calculation in the tray menu both brings the
                   ' window back and clears the formula.
                   Ui.Type(main.DisplayBox, "7+")
                   main.Hide()
                   main.NewCalculationToolStripMenuItem.PerformClick()
                   Assert.True(main.Visible)
                   Assert.Equal("", main.Controls("ExpressionBox").Text)
                   Assert.Equal("", main.tplus1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Settings_ShowSaveApplyCancelAndHelp()
        Ui.Run(Sub()
                   Dim main = Ui.Calculator()
                   ' With degrees set, the dialog is expected to open with rbdeg checked, the
                   ' centre position and the default font.
                   Settings.degrees = True
                   Dim font As New Drawing.Font("Courier New", 11)
                   Ui.WhileOpen(Sub() main.bset.PerformClick(),
                                Sub(dialog)
                                    Dim s = DirectCast(dialog, fsettings)
                                    Assert.True(s.rbcenter.Checked)
                                    Assert.True(s.rbdeg.Checked)
                                    Assert.True(s.rbdefault.Checked)
                                    ' A custom position saves mode 3 together with the numeric
                                    ' left and top; the custom font is taken from the preview
                                    ' label lpre.
                                    s.rbcustom.Checked = True
                                    s.nmleft.Value = 10
                                    s.nmtop.Value = 20
                                    s.rb10.Checked = True
                                    s.rbcusfont.Checked = True
                                    s.lpre.Font = font
                                    s.chktop.Checked = True
                                    s.chksound.Checked = True
                                    ' Save stores the settings and applies the font and TopMost to
                                    ' the main window at once.
                                    s.bsave.PerformClick()
                                End Sub)
                   Assert.Equal(3, Settings.position)
                   Assert.Equal(10, Settings.left)
                   Assert.Equal(20, Settings.top)
                   Assert.True(Settings.base1o)
                   Assert.False(Settings.defont)
                   Assert.Equal(font, Settings.font)
                   Assert.True(Settings.sound)
                   Assert.Equal(font, main.AnswerBox.Font)
                   Assert.True(main.TopMost)
                   Ui.WhileOpen(Sub() main.SettingsToolStripMenuItem.PerformClick(),
                                Sub(dialog)
                                    Dim s = DirectCast(dialog, fsettings)
                                    ' When reopened, the dialog reads back the saved custom
                                    ' position.
                                    Assert.True(s.rbcustom.Checked)
                                    Assert.Equal(10D, s.nmleft.Value)
                                    Assert.Equal(20D, s.nmtop.Value)
                                    s.chksound.Checked = False
                                    ' F1 in this dialog starts help with the topic calhhset on the
                                    ' clipboard.
                                    Ui.StartsHelp(Sub() Ui.Press(s.bsave, Keys.F1))
                                    Assert.Equal("calhhset", Clipboard.GetText())
                                    ' Cancel drops the unsaved sound change, so sound stays True.
                                    s.bcan.PerformClick()
                                End Sub)
                   Assert.True(Settings.sound)
                   ' Sound and TopMost are put back because the main window carries over to later
                   ' tests.
                   Settings.sound = False
                   main.TopMost = False
               End Sub)
    End Sub

    <Fact>
    Public Sub About_ShowsTheProductAndMemoryInUseAndClosesOnEnter()
        Ui.Run(Sub()
                   Dim main = Ui.Calculator()
                   Ui.WhileOpen(Sub() Ui.Press(main.DisplayBox, Keys.F2),
                                Sub(dialog)
                                    Dim about = DirectCast(dialog, fAbout)
                                    ' Each value label shows its value after a ": " prefix.
                                    Assert.Equal(": ValdeNex", about.lpname.Text)
                                    Assert.Equal(": 1.0.0.0", about.lversion.Text)
                                    Assert.Equal("A desktop calculator with memory and a tray mode.", about.ldescr.Text)
                                    Assert.Equal("Copyright © Alrotro 2009", about.CopyrightLabel.Text)
                                    Assert.NotNull(about.picon.BackgroundImage)
                                    ' The memory in use is printed with an MB unit; only the unit
                                    ' is checked because the amount differs from run to run.
                                    Assert.EndsWith(" MB", about.MemoryValueLabel.Text)
                                    Ui.StartsHelp(Sub() Ui.Press(about.bok, Keys.F1))
                                    ' Enter on OK closes the dialog.
                                    Ui.Press(about.bok, Keys.Enter)
                                    Assert.False(about.Visible)
                                End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub Shortcuts_OpenUnderTheMainWindowWithTheKeysPage()
        Ui.Run(Sub()
                   Dim main = Ui.Calculator()
                   ' Clicking KeyLabel opens the Fkeys panel right under the main window: its top
                   ' is the main window's bottom edge and its left edge matches.
                   Ui.Click(main.KeyLabel)
                   Dim panel = ValdeNex.My.MyProject.Forms.Fkeys
                   Assert.True(panel.Visible)
                   Assert.Equal(main.Top + main.Height, panel.Top)
                   Assert.Equal(main.Left, panel.Left)
                   ' The keys page is index.htm in currpath, which Ui.Calculator sets to the
                   ' program folder.
                   Assert.Contains("Page Down", IO.File.ReadAllText(Settings.currpath & "/index.htm"))
                   Ui.StartsHelp(Sub() Ui.Press(panel.Bhide, Keys.F1))
                   Ui.StartsHelp(Sub() panel.BHelp.PerformClick())
                   ' Back and forward are only checked not to throw; Bhide closes the panel and
                   ' disposes it.
                   panel.bback.PerformClick()
                   panel.bforward.PerformClick()
                   panel.Bhide.PerformClick()
                   Assert.True(panel.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub WhatsNew_ExpandsToTheNoteAndSavesTheCheckbox()
        Ui.Run(Sub()
                   Ui.Calculator()
                   ' The note is shown by hand because Ui.Calculator turned whtznew off. It opens
                   ' collapsed at 35 pixels, and bshow grows it to 485 and shows the browser.
                   Settings.whtznew = True
                   Dim note = ValdeNex.My.MyProject.Forms.NewsForm
                   note.Show()
                   Assert.Equal(35, note.Height)
                   note.bshow.PerformClick()
                   Assert.Equal(485, note.Height)
                   Assert.True(note.NewsBrowser.Visible)
                   Assert.Contains("What's new in ValdeNex", IO.File.ReadAllText(Settings.currpath & "/new.htm"))
                   Ui.StartsHelp(Sub() note.bhelp.PerformClick())
                   ' Unchecking chkshow and saving stores whtznew as False and hides the note.
                   note.chkshow.Checked = False
                   note.bsave.PerformClick()
                   Assert.False(Settings.whtznew)
                   Assert.False(note.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub HelpDesk_PutsItsTopicOnTheClipboardAndStartsHelp()
        Ui.Run(Sub()
                   Dim main = Ui.Calculator()
                   ' F1 on the main window puts calhhmain on the clipboard before Help.exe starts
                   ' from the program folder.
                   Ui.StartsHelp(Sub() Ui.Press(main.DisplayBox, Keys.F1))
                   Assert.Equal("calhhmain", Clipboard.GetText())
               End Sub)
    End Sub

    <Fact>
    Public Sub Sound_PlaysOnKeysAndButtonsWhenOn()
        Ui.Run(Sub()
                   Dim main = Ui.Calculator()
                   Settings.sound = True
                   ' Press sends only a key-down, which adds no digit, so the answer is 6*7 = 42
                   ' and not 66*7. Sound is on for key-down, typed characters and a button click,
                   ' and only the answer is checked.
                   Ui.Press(main.DisplayBox, Keys.D6)
                   Ui.Type(main.DisplayBox, "6*")
                   main.Digit7Button.PerformClick()
                   Assert.Equal("42", Ui.Answer(main, "="))
                   Settings.sound = False
               End Sub)
    End Sub
End Class
