Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test body on one STA thread, because the program's forms (default instances
''' included) live on the thread that made them, and Mono delivers their messages and timer
''' ticks only there. Also hands keys and clicks to controls as the message loop does.
''' </summary>
Friend Module Ui
    Private ReadOnly Jobs As New BlockingCollection(Of Action)
    Private Worker As Thread

    ''' <summary>The folder that stands for the program folder: Help.exe and the pages lie here.</summary>
    Public ReadOnly ProgramFolder As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c)

    Public Sub Run(ByVal body As Action)
        If Worker Is Nothing Then
            Worker = New Thread(Sub()
                                    For Each job In Jobs.GetConsumingEnumerable()
                                        job()
                                    Next
                                End Sub)
            Worker.SetApartmentState(ApartmentState.STA)
            Worker.IsBackground = True
            Worker.Start()
        End If
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        Jobs.Add(Sub()
                     Try
                         body()
                     Catch ex As Exception
                         failure = ex
                     Finally
                         done.Set()
                     End Try
                 End Sub)
        done.Wait()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' The calculator's main window, the default instance that My.Application starts, shown
    ''' and cleared with AC. Settings start from their defaults, without the what's-new note.
    ''' </summary>
    Public Function Calculator() As ValdeNex.fMain
        Dim settings = ValdeNex.My.MySettings.Default
        settings.Reset()
        settings.whtznew = False
        Dim main = ValdeNex.My.MyProject.Forms.fMain
        main.Show()
        main.Opacity = 1
        settings.currpath = ProgramFolder
        main.ClearAllButton.PerformClick()
        Return main
    End Function

    ''' <summary>Types a formula on the main window and returns what AnswerBox then shows.</summary>
    Public Function Answer(ByVal main As ValdeNex.fMain, ByVal formula As String) As String
        Type(main.DisplayBox, formula)
        Return main.AnswerBox.Text
    End Function

    ''' <summary>Lets the message loop run, so timers tick.</summary>
    Public Sub Pump(ByVal milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While Now < until
    End Sub

    ''' <summary>
    ''' Hands a key to the focused control the way the message loop does: shortcuts and dialog
    ''' keys first, then the control's own handling, which passes it to the form's KeyPreview.
    ''' </summary>
    Public Sub Press(ByVal target As Control, ByVal key As Keys)
        Send(target, &H100, CInt(key), 0)
    End Sub

    ''' <summary>Types each character as the WM_CHAR message that a key press makes.</summary>
    Public Sub Type(ByVal target As Control, ByVal text As String)
        For Each c As Char In text
            Send(target, &H102, AscW(c), 0)
        Next
    End Sub

    ''' <summary>Presses and releases the left button inside the control.</summary>
    Public Sub Click(ByVal target As Control)
        Send(target, &H201, 1, &H20002)
        Send(target, &H202, 0, &H20002)
    End Sub

    Public Sub Send(ByVal target As Control, ByVal code As Integer, ByVal wParam As Integer, ByVal lParam As Integer)
        Dim msg As Message = Message.Create(target.Handle, code, New IntPtr(wParam), New IntPtr(lParam))
        If target.PreProcessMessage(msg) Then Return
        GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {msg})
    End Sub

    ''' <summary>
    ''' Runs an action that opens a modal window, calls check with that window once it shows,
    ''' then closes it if check left it open.
    ''' </summary>
    Public Sub WhileOpen(ByVal opens As Action, ByVal check As Action(Of Form))
        Dim before = Application.OpenForms.Cast(Of Form).ToList()
        Dim seen As Form = Nothing
        Dim failure As Exception = Nothing
        Dim timer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Visible AndAlso Not before.Contains(f))
                                   If dialog Is Nothing Then Return
                                   timer.Stop()
                                   seen = dialog
                                   Try
                                       check(dialog)
                                   Catch ex As Exception
                                       failure = ex
                                   End Try
                                   If dialog.Visible Then dialog.Close()
                               End Sub
        timer.Start()
        opens()
        timer.Stop()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        Assert.NotNull(seen)
    End Sub

    ''' <summary>The text of a MsgBox window (Mono's MessageBoxForm keeps it in msgbox_text).</summary>
    Public Function MessageText(ByVal box As Form) As String
        Return CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
    End Function

    ''' <summary>
    ''' Runs an action that should start Help.exe from the program folder, and returns once that
    ''' program runs. The stand-in waits for its message to be read, so it is ended here.
    ''' </summary>
    Public Sub StartsHelp(ByVal action As Action)
        Programs.EndAll("Help.exe")
        action()
        Dim until As Date = Now.AddSeconds(15)
        Do While Programs.Running(ProgramFolder & "\Help.exe").Count = 0
            Assert.True(Now < until, "Help.exe was not started from " & ProgramFolder)
            Pump(100)
        Loop
        Programs.EndAll("Help.exe")
    End Sub
End Module
