' One test a job of the form, as the program creates and shows it, then the rules the jobs rest on.
Public Class MainTests
    ''' <summary>
    ''' Showing the form raises its Load work, and DoEvents then handles the queued window messages,
    ''' so the controls hold their start-up values before a test reads them.
    ''' </summary>
    Private Shared Function Open() As Main
        Dim f As New Main()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' Raises a control's event as the user's click or key does, through its protected On... method.
    Private Shared Sub Raise(c As Control, method As String, e As EventArgs)
        ' The method is looked up on Control, not on c's own type, so one name such as OnClick or
        ' OnKeyDown serves buttons, labels and text boxes alike. Invoke still reaches any override
        ' in the control's class.
        GetType(Control).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
    End Sub

    ' Types the text into the answer box and presses Enter.
    Private Shared Sub Answer(f As Main, text As String)
        f.tAnswer.Text = text
        ' The form reacts to Enter in the answer box's KeyDown, so only this key event is raised.
        ' No KeyPress or KeyUp follows.
        Raise(f.tAnswer, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    Private Shared Function Product(f As Main) As Integer
        ' The expected correct answer is the product of the two factors the form shows, read back
        ' from their labels.
        Return CInt(f.lNumber1.Text) * CInt(f.lNumber2.Text)
    End Function

    Private Shared Function History(f As Main, index As Integer) As String
        ' Index 0 is the newest line, because the history puts each new line on top.
        Return f.RESULTS.Items(index).ToString()
    End Function

    ' Lets the form's timers run until the condition holds, for at most five seconds.
    Private Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim deadline = Now.AddSeconds(5)
        ' WinForms timers tick on this thread, so DoEvents lets them run between 10 ms sleeps. On
        ' timeout the loop just returns, and the assertion that follows reports the failure.
        Do Until condition() OrElse Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    <Fact>
    Public Sub StartShowsTheNameLevelsQuestionAndGreeting()
        Using f = Open()
            Assert.Equal("Multiply In Your Head", f.Text)
            Assert.Equal(f.Text, f.lblTITLE.Text)
            Assert.NotEqual("Application Title", f.lblShortDesc.Text)
            Assert.Equal(6, f.DIFFICULTY.Items.Count)
            ' The level list starts on the second of its six entries.
            Assert.Equal("2) Moderate = Single Double", f.DIFFICULTY.Text)
            Assert.True(Product(f) > 0)
            Assert.Equal("x", f.Label7.Text)
            Assert.Same(f.tAnswer, f.ActiveControl)
            ' Newest on top: the greeting at index 0 was written after the instruction line at
            ' index 1.
            Assert.EndsWith(" - Get calculating!", History(f, 0))
            Assert.EndsWith(" - Type your answer and press Enter. Then press Enter again to continue.", History(f, 1))
        End Using
    End Sub

    <Fact>
    Public Sub AnswerIsCheckedScoredAndCounted()
        Using f = Open()
            ' An empty answer still counts as a try. It is marked wrong and scores nothing.
            Answer(f, "")
            Assert.Equal("INCORRECT", f.lStatus.Text)
            Assert.Equal("0", f.lScore.Text)

            f.Button1.PerformClick()
            ' The question text is taken before answering, because the history line repeats it
            ' after the verdict.
            Dim question = f.lNumber1.Text & " * " & f.lNumber2.Text & " = " & Product(f)
            ' The Integer is passed where text is expected, so it becomes its decimal string.
            Answer(f, Product(f))
            Assert.Equal("CORRECT", f.lStatus.Text)
            Assert.Equal(Drawing.Color.Green, f.lStatus.ForeColor)
            Assert.Equal("You answered " & Product(f), f.lYourAnswer.Text)
            Assert.False(f.tAnswer.Visible)
            Assert.Equal(CStr(Product(f)), f.lblAnswer.Text)
            Assert.EndsWith(" - " & Product(f) & " is correct! : " & question, History(f, 0))
            ' At level 2 a correct answer scores 4, twice the level. Total 2 counts the empty try
            ' and this one, so accuracy is 1 of 2 = 50.00%.
            Assert.Equal("4", f.lScore.Text)
            Assert.Equal("2", f.lTotal.Text)
            Assert.Equal("50.00%", f.lAccuracy.Text)
            Assert.EndsWith(" seconds.", f.lResponseTime.Text)

            f.Button1.PerformClick()
            question = f.lNumber1.Text & " * " & f.lNumber2.Text & " = " & Product(f)
            Answer(f, Product(f) + 1)
            Assert.Equal("INCORRECT", f.lStatus.Text)
            Assert.Equal(Drawing.Color.DarkRed, f.lStatus.ForeColor)
            Assert.EndsWith(" - " & (Product(f) + 1) & " is NOT correct! : " & question, History(f, 0))
            ' A wrong answer adds no score. Accuracy falls to 1 correct of 3 tries = 33.33%.
            Assert.Equal("4", f.lScore.Text)
            Assert.Equal("33.33%", f.lAccuracy.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NextAndSkipShowANewQuestionAndSkipCountsNothing()
        Using f = Open()
            Answer(f, Product(f))
            ' Button1 moves to the next question. It shows the answer box again, cleared, hides
            ' the verdict and keeps the chosen level.
            f.Button1.PerformClick()
            Assert.True(f.tAnswer.Visible)
            Assert.False(f.lStatus.Visible)
            Assert.Equal("", f.tAnswer.Text)
            Assert.Equal(1, f.DIFFICULTY.SelectedIndex)

            Dim lines = f.RESULTS.Items.Count
            ' Skipping with Button2 brings a new question but leaves the total and the history
            ' unchanged.
            f.Button2.PerformClick()
            Assert.Equal("1", f.lTotal.Text)
            Assert.Equal(lines, f.RESULTS.Items.Count)
            Answer(f, Product(f))
            Assert.Equal("CORRECT", f.lStatus.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LevelsSetTheRangesAndTheTrialStopsAtLevelTwo()
        Using f = Open()
            f.DIFFICULTY.SelectedIndex = 0
            ' Thirty draws at level 1 check that both factors stay in 2..9.
            For i = 1 To 30
                f.Button2.PerformClick()
                Assert.InRange(CInt(f.lNumber1.Text), 2, 9)
                Assert.InRange(CInt(f.lNumber2.Text), 2, 9)
            Next

            f.DIFFICULTY.SelectedIndex = 1
            For i = 1 To 30
                f.Button2.PerformClick()
                Dim a = CInt(f.lNumber1.Text), b = CInt(f.lNumber2.Text)
                ' At level 2 one factor is in 2..9 and the other in 1..99, on either side of the
                ' sign.
                Assert.True((a >= 2 AndAlso a <= 9 AndAlso b >= 1 AndAlso b <= 99) OrElse
                            (b >= 2 AndAlso b <= 9 AndAlso a >= 1 AndAlso a <= 99), a & " x " & b)
            Next

            Dim lines = f.RESULTS.Items.Count
            ' With IS_TRIAL_VERSION set, picking level 5 snaps back to level 2 and adds exactly
            ' one history line.
            f.DIFFICULTY.SelectedIndex = 4
            Assert.Equal(1, f.DIFFICULTY.SelectedIndex)
            Assert.Equal(lines + 1, f.RESULTS.Items.Count)
            Assert.EndsWith(" - DEMO IS LIMITED TO LEVEL 2. Please upgrade for more difficulty.", History(f, 0))
        End Using
    End Sub

    <Fact>
    Public Sub ScoreIsTwiceTheLevel()
        Using f = Open()
            f.DIFFICULTY.SelectedIndex = 0
            Answer(f, Product(f))
            ' A correct answer at level 1 scores 2, twice the level.
            Assert.Equal("2", f.lScore.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CounterCountsTheOpenQuestionAndTheAverageCoversAnswersOnly()
        Using f = Open()
            ' The counter starts at 0 for the open question and ticks once per second.
            WaitFor(Function() f.lCounter.Text = "1")
            Assert.Equal("1", f.lCounter.Text)
            Answer(f, Product(f))
            Assert.Equal("1.00 seconds.", f.lResponseTime.Text)

            f.Button1.PerformClick()
            ' Moving to the next question resets the counter to 0.
            Assert.Equal("0", f.lCounter.Text)
            WaitFor(Function() f.lCounter.Text = "1")
            f.Button2.PerformClick()
            Answer(f, Product(f))
            ' The expected 0.50 comes from two answers of 1 and 0 seconds: (1 + 0) / 2. The
            ' skipped question's waited second does not enter the average.
            Assert.Equal("0.50 seconds.", f.lResponseTime.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PauseHidesTheQuestionAndStopsTheCounterUntilResumed()
        Using f = Open()
            ' Pausing hides the question panel, shows the paused label and stops the seconds
            ' timer.
            Raise(f.Button4, "OnClick", EventArgs.Empty)
            Assert.False(f.Panel2.Visible)
            Assert.True(f.lblPaused.Visible)
            Assert.StartsWith("Session is Paused.", f.lblPaused.Text)
            Assert.False(f.tmrSeconds.Enabled)
            Assert.EndsWith(" - Paused.", History(f, 0))

            ' Clicking the paused label resumes the session.
            Raise(f.lblPaused, "OnClick", EventArgs.Empty)
            Assert.True(f.Panel2.Visible)
            Assert.True(f.tmrSeconds.Enabled)
            Assert.EndsWith(" - Resumed.", History(f, 0))
        End Using
    End Sub

    <Fact>
    Public Sub NewSessionResetsTheProfileAndResumes()
        Using f = Open()
            Answer(f, Product(f))
            Raise(f.Button4, "OnClick", EventArgs.Empty)
            ' A new session while paused resumes first: "Resumed." is older, at index 1. The
            ' profile reset line is then written on top.
            Raise(f.Button3, "OnClick", EventArgs.Empty)
            Assert.True(f.Panel2.Visible)
            Assert.True(f.tAnswer.Visible)
            Assert.Equal("0", f.lScore.Text)
            Assert.Equal("0", f.lTotal.Text)
            ' After a reset the accuracy reads "100%" without decimals, unlike the two-decimal
            ' form shown after answers.
            Assert.Equal("100%", f.lAccuracy.Text)
            Assert.Equal("0 seconds.", f.lResponseTime.Text)
            Assert.EndsWith(" - New Session Started.", History(f, 0))
            Assert.EndsWith(" - Resumed.", History(f, 1))
        End Using
    End Sub

    <Fact>
    Public Sub BuyItNowAndTheAddressOpenTheOrderingPage()
        ' stubs/xdg-open, first on PATH, records each address here.
        Dim log = IO.Path.Combine(IO.Path.GetTempPath(), "xdg-open.log")
        ' The log is cleared so that only this test's two openings are counted.
        IO.File.Delete(log)
        Using f = Open()
            f.ORDERBUTTON.PerformClick()
            Raise(f.lblURL, "OnClick", EventArgs.Empty)
            ' Each xdg-open runs as a separate process, so the log fills asynchronously. The test
            ' waits until it holds two lines.
            WaitFor(Function() IO.File.Exists(log) AndAlso IO.File.ReadAllLines(log).Length = 2)
            ' Both the order button and the address label open the address lblURL shows.
            Assert.Equal({f.lblURL.Text, f.lblURL.Text}, IO.File.ReadAllLines(log))
        End Using
    End Sub

    <Fact>
    Public Sub HistoryPutsTheNewestLineOnTopAndKeepsAThousand()
        Using f = Open()
            For i = 1 To 1000
                ' After the two start-up lines, 1000 more lines push the oldest out. The list
                ' holds exactly 1000, with "1000" on top and "1" at the bottom.
                f.Say(CStr(i))
            Next
            Assert.Equal(1000, f.RESULTS.Items.Count)
            Assert.EndsWith(" - 1000", History(f, 0))
            Assert.EndsWith(" - 1", History(f, 999))
        End Using
    End Sub
End Class
