''' <summary>
''' Runs a timed multiplication drill on one form: each question multiplies two random numbers whose
''' size depends on the chosen difficulty, the player types the product and presses Enter, and a
''' second Enter moves on. Show_Next_Calculation sets up a question and restarts the per-question
''' counter. Check_Answer stops that counter, grades the typed value against REAL_ANSWER and calls
''' UpdateStats to refresh the displayed totals. The TOTAL_ fields are shared by these methods and
''' are cleared here only in Button3_Click. Pausing hides Panel2 to uncover a label that resumes the
''' session when clicked, and Say keeps a newest-first log of events.
''' </summary>
Public Class Main
    ''' <summary>
    ''' Tick count for the current question only; Show_Next_Calculation zeroes it and Check_Answer
    ''' adds it into TOTAL_SECONDS_OVERALL.
    ''' </summary>
    Public SECONDS_PASSED As Integer = 0
    Public TOTAL_CALCULATIONS As Integer = 0
    Public TOTAL_CORRECT As Integer = 0
    Public TOTAL_INCORRECT As Integer = 0
    Public REAL_ANSWER As Double = 0
    Public USER_ANSWER As Double = 0
    Public TOTAL_SECONDS_OVERALL As Integer = 0
    ''' <summary>
    ''' Grows by twice the difficulty level for each correct answer, so a correct answer at level 3
    ''' adds 6 points; wrong answers add nothing.
    ''' </summary>
    Public TOTAL_SCORE As Integer = 0

    Private Sub Main_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next

        INIT_OBRILIN()


        Say("Type your answer and press Enter. Then press Enter again to continue.")
        Say("Get calculating!")

        DIFFICULTY.Items.Add("1) Easy = Single Digits")
        DIFFICULTY.Items.Add("2) Moderate = Single Double")
        DIFFICULTY.Items.Add("3) Hard = Double Digits")
        DIFFICULTY.Items.Add("4) Very Hard = Double Triple")
        DIFFICULTY.Items.Add("5) Extreme = Triple Digits")
        DIFFICULTY.Items.Add("6) Impossible = Four Digits")
        ' Index 1 is the level-2 entry; setting it raises DIFFICULTY_SelectedIndexChanged, which
        ' already shows a calculation before the explicit call at the end of this method.
        DIFFICULTY.SelectedIndex = 1

        ' Home positions for the press effect: the MouseDown and MouseUp handlers offset the
        ' buttons from these saved values, not from where the buttons currently are.
        b3L = Button3.Left
        b3T = Button3.Top
        b4L = Button4.Left
        b4T = Button4.Top

        ' Centers lblPaused over Panel2 and puts it behind the panel, so it stays covered until
        ' PauseSession hides Panel2.
        lblPaused.Left = Panel2.Left + (Panel2.ClientRectangle.Width / 2) - (lblPaused.ClientRectangle.Width / 2)
        lblPaused.Top = Panel2.Top + (Panel2.ClientRectangle.Height / 2) - (lblPaused.ClientRectangle.Height / 2)
        lblPaused.SendToBack()
        lblPaused.Visible = True

        Application.DoEvents()

        Show_Next_Calculation()
    End Sub

    Private Sub lblURL_Click(sender As System.Object, e As System.EventArgs) Handles lblURL.Click
        OPEN_ORDERING_URL()
    End Sub

    Private Sub ORDERBUTTON_Click(sender As System.Object, e As System.EventArgs) Handles ORDERBUTTON.Click
        OPEN_ORDERING_URL()
    End Sub


    Sub Say(s As String)
        On Error Resume Next

        ' Newest entries go on top, stamped with the current time.
        RESULTS.Items.Insert(0, TimeOfDay.ToLongTimeString & " - " & s)

        Dim MAX_LINES_OF_TEXT As Integer = 1000
        ' Each call adds one item, so removing the single item at index 1000, the oldest, keeps
        ' the log at no more than 1000 lines.
        If RESULTS.Items.Count > MAX_LINES_OF_TEXT Then
            RESULTS.Items.RemoveAt(MAX_LINES_OF_TEXT)
        End If

        Application.DoEvents()

    End Sub

    Private Sub RESULTS_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles RESULTS.SelectedIndexChanged

    End Sub

    Private Sub chkRecursive_CheckedChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub chkRecursive_ClientSizeChanged(sender As Object, e As System.EventArgs)

    End Sub

    Private Sub HScrollBar1_Scroll(sender As System.Object, e As System.Windows.Forms.ScrollEventArgs)

    End Sub


    ''' <summary>
    ''' Reads the level from the digits before the first ')' in the selected text, so '3) Hard =
    ''' Double Digits' gives 3; text without ')' falls back to 2.
    ''' </summary>
    Function difficulty_level() As Integer
        On Error Resume Next
        Dim DL_STRING As String = Trim(DIFFICULTY.Text)
        Dim DL As Integer = 0
        If InStr(DL_STRING, ")") > 0 Then
            DL = Val(Mid(DL_STRING, 1, InStr(DL_STRING, ")") - 1))
            ' When IS_TRIAL_VERSION is set, levels above 2 are capped: reselecting index 1 raises
            ' DIFFICULTY_SelectedIndexChanged, which shows a new calculation, and then 2 is
            ' returned.
            If IS_TRIAL_VERSION Then
                If DL > 2 Then
                    DIFFICULTY.SelectedIndex = 1
                    Say("DEMO IS LIMITED TO LEVEL 2. Please upgrade for more difficulty.")
                    Return 2
                End If
            End If
            Return Val(Mid(DL_STRING, 1, InStr(DL_STRING, ")") - 1))
        Else
            Return 2
        End If
    End Function
    ''' <summary>
    ''' Picks two factors for the current level, stores their product in REAL_ANSWER, clears and
    ''' places the answer box, and restarts the per-question counter.
    ''' </summary>
    Sub Show_Next_Calculation()
        Randomize()
        Dim number1 As Integer = 0
        Dim number2 As Integer = 0
        Dim diffmode As Integer = 0

        ' Int(Rnd() * 8) + 2 gives 2 to 9, Int(Rnd() * 99) + 1 gives 1 to 99, and so on; at level
        ' 6 the largest product, 9999 * 9999 = 99980001, still fits in an Integer.
        Select Case difficulty_level()
            Case 1
                number1 = Int(Rnd() * 8) + 2
                number2 = Int(Rnd() * 8) + 2
            Case 2
                ' A coin flip decides which of the two factors gets the larger range.
                diffmode = Int(Rnd() * 2)
                If diffmode = 1 Then
                    number1 = Int(Rnd() * 99) + 1
                    number2 = Int(Rnd() * 8) + 2
                Else
                    number1 = Int(Rnd() * 8) + 2
                    number2 = Int(Rnd() * 99) + 1
                End If

            Case 3
                number1 = Int(Rnd() * 99) + 1
                number2 = Int(Rnd() * 99) + 1
            Case 4
                diffmode = Int(Rnd() * 2)
                If diffmode = 1 Then
                    number1 = Int(Rnd() * 999) + 1
                    number2 = Int(Rnd() * 99) + 1
                Else
                    number1 = Int(Rnd() * 99) + 1
                    number2 = Int(Rnd() * 999) + 1
                End If
            Case 5
                number1 = Int(Rnd() * 999) + 1
                number2 = Int(Rnd() * 999) + 1
            Case 6
                number1 = Int(Rnd() * 9999) + 1
                number2 = Int(Rnd() * 9999) + 1
        End Select

        lNumber1.Text = number1
        lNumber2.Text = number2

        Application.DoEvents()

        REAL_ANSWER = number1 * number2
        lblAnswer.Text = REAL_ANSWER.ToString
        tAnswer.Text = ""

        ' Places the answer box under Label8, with its right edge 10 pixels left of the second
        ' number's right edge.
        tAnswer.Top = Label8.Bottom + 10
        tAnswer.Left = lNumber2.Right - tAnswer.ClientRectangle.Width - 10

        tAnswer.Visible = True
        lStatus.Visible = False
        lYourAnswer.Visible = False

        tmrSeconds.Enabled = True
        ' The count for the new question starts again from 0.
        SECONDS_PASSED = 0
        lCounter.Text = SECONDS_PASSED

        Application.DoEvents()
        tAnswer.Focus()
    End Sub

    Private Sub DIFFICULTY_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles DIFFICULTY.SelectedIndexChanged

        If IS_TRIAL_VERSION Then
            If difficulty_level() > 2 Then
            End If
        End If

        Show_Next_Calculation()


    End Sub

    ''' <summary>
    ''' Acts as a toggle: while the answer box is shown it grades the answer, otherwise, once
    ''' Check_Answer has hidden the box, it moves on to the next question.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        If tAnswer.Visible = True Then
            Check_Answer()
        Else
            Show_Next_Calculation()
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Show_Next_Calculation()

    End Sub

    Private Sub tmrSeconds_Tick(sender As System.Object, e As System.EventArgs) Handles tmrSeconds.Tick
        On Error Resume Next
        SECONDS_PASSED += 1
        lCounter.Text = SECONDS_PASSED

    End Sub

    Sub Check_Answer()
        On Error Resume Next

        ' The counter stops before the answer is read, so the time added to TOTAL_SECONDS_OVERALL
        ' is only the time spent answering.
        tmrSeconds.Enabled = False
        ' An empty or non-number answer fails to convert and leaves 0, which no product equals, so
        ' it counts as wrong.
        USER_ANSWER = 0
        USER_ANSWER = Int(tAnswer.Text)
        TOTAL_SECONDS_OVERALL += SECONDS_PASSED
        ' Hiding the box is what switches Button1 from grading to advancing.
        tAnswer.Visible = False
        TOTAL_CALCULATIONS += 1

        lYourAnswer.Text = "You answered " & USER_ANSWER

        If USER_ANSWER = REAL_ANSWER Then
            TOTAL_CORRECT += 1

            lblAnswer.ForeColor = Color.Green
            lStatus.Text = "CORRECT"
            lStatus.ForeColor = lblAnswer.ForeColor
            lYourAnswer.ForeColor = lblAnswer.ForeColor
            Say(USER_ANSWER & " is correct! : " & lNumber1.Text & " * " & lNumber2.Text & " = " & REAL_ANSWER.ToString)

            TOTAL_SCORE += difficulty_level() * 2


        Else
            TOTAL_INCORRECT += 1

            lblAnswer.ForeColor = Color.DarkRed
            lStatus.Text = "INCORRECT"
            lStatus.ForeColor = lblAnswer.ForeColor
            lYourAnswer.ForeColor = lblAnswer.ForeColor
            Say(USER_ANSWER & " is NOT correct! : " & lNumber1.Text & " * " & lNumber2.Text & " = " & REAL_ANSWER.ToString)
        End If

        lStatus.Visible = True
        lYourAnswer.Visible = True

        UpdateStats()
        ' Focus moves to Button1, so the second Enter press clicks it and brings up the next
        ' question.
        Button1.Focus()
    End Sub

    Sub UpdateStats()
        On Error Resume Next

        lTotal.Text = TOTAL_CALCULATIONS
        lScore.Text = TOTAL_SCORE

        ' Guarded because both averages divide by TOTAL_CALCULATIONS; for example, 3 correct out
        ' of 4 with 10 seconds in all shows 75.00% and 2.50 seconds.
        If TOTAL_CALCULATIONS > 0 Then
            Dim accuracy As Double = TOTAL_CORRECT / TOTAL_CALCULATIONS * 100
            lAccuracy.Text = FormatNumber(accuracy, 2) & "%"

            Dim response_time As Double = TOTAL_SECONDS_OVERALL / TOTAL_CALCULATIONS
            lResponseTime.Text = FormatNumber(response_time, 2) & " seconds."
        Else
            lAccuracy.Text = "100%"
            lResponseTime.Text = "0 seconds."
        End If

        Application.DoEvents()

    End Sub


    Private Sub tAnswer_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles tAnswer.KeyDown
        If e.KeyCode = Keys.Enter Then
            Check_Answer()
        End If
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        On Error Resume Next

        ' Resumes first, so a paused session starts visible and counting, then clears every total
        ' before the first new question.
        ResumeSession()
        TOTAL_CALCULATIONS = 0
        TOTAL_CORRECT = 0
        TOTAL_INCORRECT = 0
        TOTAL_SECONDS_OVERALL = 0
        TOTAL_SCORE = 0
        UpdateStats()
        Show_Next_Calculation()
        Say("New Session Started.")

    End Sub

    Private Sub lStatus_Click(sender As System.Object, e As System.EventArgs) Handles lStatus.Click

    End Sub

    Private Sub tAnswer_TextChanged(sender As System.Object, e As System.EventArgs) Handles tAnswer.TextChanged

    End Sub

    Sub PauseSession()
        On Error Resume Next
        ' Hiding Panel2 uncovers lblPaused, which Main_Load placed behind it; clicking that label
        ' calls ResumeSession.
        Panel2.Visible = False
        tmrSeconds.Enabled = False

        Say("Paused.")
    End Sub
    Sub ResumeSession()
        On Error Resume Next
        Panel2.Visible = True
        ' BringToFront puts the panel back above lblPaused, so the label is covered again.
        Panel2.BringToFront()
        tmrSeconds.Enabled = True
        Say("Resumed.")
    End Sub
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        PauseSession()
    End Sub

    Private Sub lblPaused_Click(sender As System.Object, e As System.EventArgs) Handles lblPaused.Click
        ResumeSession()
    End Sub

    ''' <summary>
    ''' Runs once: it disables itself after moving focus to the answer box.
    ''' </summary>
    Private Sub tmrFocus_Tick(sender As System.Object, e As System.EventArgs) Handles tmrFocus.Tick
        On Error Resume Next

        tAnswer.Focus()
        tmrFocus.Enabled = False
    End Sub

    Dim b3L As Integer
    Dim b3T As Integer
    Dim b4L As Integer
    Dim b4T As Integer

    ''' <summary>
    ''' Shifts the button 2 pixels right and down from its saved home so it looks pressed; MouseUp
    ''' puts it back at the home position.
    ''' </summary>
    Private Sub Button3_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Button3.MouseDown
        On Error Resume Next

        Button3.Left = b3L + 2
        Button3.Top = b3T + 2


    End Sub

    Private Sub Button3_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Button3.MouseUp
        On Error Resume Next

        Button3.Left = b3L
        Button3.Top = b3T
    End Sub

    ''' <summary>
    ''' Same press effect for Button4, using its own saved home position.
    ''' </summary>
    Private Sub Button4_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Button4.MouseDown
        On Error Resume Next

        Button4.Left = b4L + 2
        Button4.Top = b4T + 2
    End Sub

    Private Sub Button4_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Button4.MouseUp
        On Error Resume Next

        Button4.Left = b4L
        Button4.Top = b4T
    End Sub
End Class
