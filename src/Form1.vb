''' <summary>
''' Runs a team quiz on a grid of 36 question tiles. btnStart hides the settings and fills Questions
''' and Answers from the checked question types, with number ranges scaled by the level scrollbar.
''' Each turn then runs in order: btnTeam opens the keypad, Equals accepts a team number and unlocks
''' the tiles, a tile click shows its question and starts Timer1, and a second Equals checks the
''' typed answer against Answers at that tile's index. A checked answer or the countdown reaching
''' zero stops the timer, restores the time from vsbTime and re-enables btnTeam for the next turn.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Indexed by the tile's Tag; btnStart fills slots 1 to 36 and leaves slot 0 unused.
    ''' </summary>
    Dim Questions(36) As String
    Dim Answers(36) As String
    ''' <summary>
    ''' Shared scratch values for btnStart's generators; ChosenIndex keeps the clicked tile's index
    ''' until Equals checks the answer.
    ''' </summary>
    Dim a, b, x, i, j, k, LCM, ChosenIndex As Integer
    Dim ChosenTile As System.Windows.Forms.Label
    ''' <summary>
    ''' R picks the question type for each slot and S picks one of four equation layouts.
    ''' </summary>
    Dim Team, R, S As Integer
    Dim ItsAPrime As Boolean
    Dim TotalOfPrimes As Integer
    Dim QuestionGenerated As Boolean


    ''' <summary>
    ''' Each digit label's Tag holds its digit. A display of "0" is replaced rather than appended
    ''' to, so no leading zero builds up.
    ''' A quick second tap raises DoubleClick instead of Click, so it is handled too.
    ''' </summary>
    Private Sub lblDigit_Click(sender As Object, e As EventArgs) Handles lbl1.Click, lbl7.Click, lbl8.Click, lbl9.Click, lbl6.Click, lbl5.Click, lbl4.Click, lbl3.Click, lbl2.Click, lbl0.Click, lbl1.DoubleClick, lbl7.DoubleClick, lbl8.DoubleClick, lbl9.DoubleClick, lbl6.DoubleClick, lbl5.DoubleClick, lbl4.DoubleClick, lbl3.DoubleClick, lbl2.DoubleClick, lbl0.DoubleClick
        If lblDisplay.Text = "0" Then
            lblDisplay.Text = Format(sender.tag, "")
        Else
            lblDisplay.Text = lblDisplay.Text + Format(sender.tag, "")
        End If
        ' The length is checked after appending, so with 999999 shown, tapping 1 gives 9999991 and
        ' the display resets to "0".
        If Val(lblDisplay.Text) > 999999 Then
            lblDisplay.Text = "0"
            MsgBox("The maximum number you can enter is 999999", , "Invalid number")
        End If
    End Sub

    Private Sub lblClear_Click(sender As Object, e As EventArgs) Handles lblClear.Click
        lblDisplay.Text = "0"
    End Sub

    Private Sub btnFinish_Click(sender As Object, e As EventArgs) Handles btnFinish.Click
        ' End stops the whole application at once, with no further form events.
        If MsgBox("Do you really want to finish?", vbYesNo, "End of program") = vbYes Then End
    End Sub

    Private Sub lblQuestion_Click(sender As Object, e As EventArgs) Handles lblQuestion14.Click, lblQuestion13.Click, lblQuestion12.Click, lblQuestion11.Click, lblQuestion10.Click, lblQuestion9.Click, lblQuestion8.Click, lblQuestion7.Click, lblQuestion6.Click, lblQuestion5.Click, lblQuestion4.Click, lblQuestion36.Click, lblQuestion35.Click, lblQuestion34.Click, lblQuestion33.Click, lblQuestion32.Click, lblQuestion31.Click, lblQuestion30.Click, lblQuestion3.Click, lblQuestion29.Click, lblQuestion28.Click, lblQuestion27.Click, lblQuestion26.Click, lblQuestion25.Click, lblQuestion24.Click, lblQuestion23.Click, lblQuestion22.Click, lblQuestion21.Click, lblQuestion20.Click, lblQuestion2.Click, lblQuestion19.Click, lblQuestion18.Click, lblQuestion17.Click, lblQuestion16.Click, lblQuestion15.Click, lblQuestion1.Click
        ' The countdown starts from whatever lblTime holds, which the scrollbar, Timer1 and Equals
        ' each reset to vsbTime's value.
        Timer1.Enabled = True
        ' Locking the tiles keeps ChosenTile and ChosenIndex fixed until the answer is checked.
        gbxQuestions.Enabled = False
        gbxKeyboard.Enabled = True
        lblDisplayQuestion.Text = Questions(sender.tag)
        lblDisplay.Text = "0"
        ' Kept so Equals can relabel and lock this exact tile when the answer is right.
        ChosenTile = sender
        ChosenIndex = sender.tag
    End Sub

    ''' <summary>
    ''' The keypad does two jobs. While btnTeam is enabled the entry is a team number, accepted only
    ''' if it is 9 or less. Otherwise the entry is an answer to the tile stored in ChosenIndex.
    ''' </summary>
    Private Sub lblEquals_Click(sender As Object, e As EventArgs) Handles lblEquals.Click
        If btnTeam.Enabled = True Then
            Team = Val(lblDisplay.Text)
            If Team > 9 Then
                MsgBox("Team numbers must be between 0 and 10", , "Invalid team number")
                lblDisplay.Text = "0"
            Else
                lblTeamNumber.Text = Format(Team, "")
                btnTeam.Enabled = False
                gbxKeyboard.Enabled = False
                gbxQuestions.Enabled = True
            End If
        Else
            ' Re-enabling btnTeam switches the next Equals back to team-number mode; the tiles
            ' stay locked until a new team number is accepted.
            btnTeam.Enabled = True
            btnStart.Enabled = False
            gbxKeyboard.Enabled = False
            ' Val makes the check numeric, so a typed entry is compared as a number against the
            ' stored answer text.
            If Val(lblDisplay.Text) = Val(Answers(ChosenIndex)) Then
                ' The tile shows the winning team's number and is disabled, so it cannot be chosen
                ' again.
                ChosenTile.Text = Format(Team, "")
                ChosenTile.BackColor = System.Drawing.Color.LightGreen
                ChosenTile.Enabled = False
                lblResult.Text = "Correct"
            Else
                lblResult.Text = "Wrong"
            End If
            Timer1.Enabled = False
            lblTime.Text = Format(vsbTime.Value, "")
        End If
    End Sub

    ''' <summary>
    ''' Opens the keypad for a team number; because btnTeam is still enabled at this point, the next
    ''' Equals reads the entry as a team.
    ''' </summary>
    Private Sub btnTeam_Click(sender As Object, e As EventArgs) Handles btnTeam.Click
        lblResult.Text = ""
        gbxKeyboard.Enabled = True
        lblDisplay.Text = "0"
        lblDisplayQuestion.Text = ""
        lblTeamNumber.Text = ""

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each tick takes one off the countdown; at zero the turn ends just as a checked answer
        ' does, but with no tile change.
        If Val(lblTime.Text) > 0 Then
            lblTime.Text = Format(Val(lblTime.Text) - 1, "")
        Else
            btnTeam.Enabled = True
            btnStart.Enabled = False
            gbxKeyboard.Enabled = False
            Timer1.Enabled = False
            lblTime.Text = Format(vsbTime.Value, "")
            lblResult.Text = "Timed out"
        End If
    End Sub

    Private Sub vsbTime_Scroll(sender As Object, e As ScrollEventArgs) Handles vsbTime.Scroll
        lblTimeDisplay.Text = Format(vsbTime.Value, "")
        ' Updates both the shown setting and the live countdown, so the next tile starts from the
        ' new time.
        lblTime.Text = Format(vsbTime.Value, "")

    End Sub

    Private Sub vsbLevel_Scroll(sender As Object, e As ScrollEventArgs) Handles vsbLevel.Scroll
        lblLevelDisplay.Text = Format(vsbLevel.Value, "")
    End Sub

    Private Sub btnStart_Click(sender As Object, e As EventArgs) Handles btnStart.Click
        Randomize()
        gbxSettings.Visible = False
        btnTeam.Enabled = True
        ' i only advances when a slot gets a question, so the loop runs until all 36 slots are
        ' filled.
        i = 1
        Do
            QuestionGenerated = False
            ' R is 1 to 9, one value per question type; if R lands on an unchecked type, nothing
            ' is generated and the same slot is tried again.
            R = Int((9 * Rnd()) + 1)

            'Add
            If cbxAdd.Checked And R = 1 Then
                ' Operands run from 2 up to 100 times the level plus 1, so level 1 gives 2 to 101.
                a = Int((100 * Rnd()) * Val(lblLevelDisplay.Text) + 2)
                b = Int((100 * Rnd()) * Val(lblLevelDisplay.Text) + 2)

                Answers(i) = Format(a + b, "")
                Questions(i) = Format(a, "") + " + " + Format(b, "")
                QuestionGenerated = True
            End If

            'Subtract
            If cbxSubtract.Checked And R = 2 Then
                a = Int((100 * Rnd()) * Val(lblLevelDisplay.Text) + 2)
                b = Int((100 * Rnd()) * Val(lblLevelDisplay.Text) + 2)
                ' The question is built as (a + b) - b, so the answer a is never negative.
                Answers(i) = Format(a, "")
                Questions(i) = Format(a + b, "") + " - " + Format(b, "")
                QuestionGenerated = True
            End If

            'Multiply
            If cbxMultiply.Checked And R = 3 Then
                a = Int((10 * Rnd()) * Val(lblLevelDisplay.Text) + 2)
                b = Int((10 * Rnd()) * Val(lblLevelDisplay.Text) + 2)
                Answers(i) = Format(a * b, "")
                Questions(i) = Format(a, "") + " x " + Format(b, "")
                QuestionGenerated = True
            End If

            'Divide
            If cbxDivide.Checked And R = 4 Then
                a = Int((10 * Rnd()) * Val(lblLevelDisplay.Text) + 2)
                b = Int((10 * Rnd()) * Val(lblLevelDisplay.Text) + 2)
                Answers(i) = Format(a, "")
                ' The dividend is a * b, so division always comes out exact with answer a.
                Questions(i) = Format(a * b, "") + " / " + Format(b, "")
                QuestionGenerated = True
            End If

            'LCM
            If cbxLCM.Checked And R = 5 Then
                a = Int((10 * Rnd()) * Val(lblLevelDisplay.Text) + 2)
                b = Int((10 * Rnd()) * Val(lblLevelDisplay.Text) + 2)
                ' The first j whose multiple a * j matches some multiple of b gives the smallest
                ' common multiple; for 4 and 6, j = 3 gives 12, which equals 6 * 2.
                For j = 1 To a * b
                    For k = 1 To a * b
                        If a * j = b * k Then
                            LCM = a * j
                            GoTo 10
                        End If
                    Next k
                Next j
10:             Answers(i) = Format(LCM, "")
                Questions(i) = "What is the LCM of " + Format(a, "") + " and " + Format(b, "")
                QuestionGenerated = True
            End If

            'HCF
            If cbxHCF.Checked And R = 6 Then
                a = Int((50 * Rnd()) * Val(lblLevelDisplay.Text) + 2)
                b = Int((50 * Rnd()) * Val(lblLevelDisplay.Text) + 2)
                ' Searching down from a, the first j dividing both is the highest common factor;
                ' for 12 and 18 that is 6. If none above 1 exists, as with 7 and 9, nothing is
                ' stored and the slot is retried.
                For j = a To 2 Step -1
                    If a / j = Int(a / j) And b / j = Int(b / j) Then
                        Answers(i) = Format(j, "")
                        Questions(i) = "What is the HCF of " + Format(a, "") + " and " + Format(b, "")
                        QuestionGenerated = True
                        ' Jumping to label 1 advances i directly, since QuestionGenerated is
                        ' already set.
                        GoTo 1
                    End If
                Next j
            End If

            'Equations
            If cbxEquations.Checked And R = 7 Then
                a = Int((2 * Rnd()) * Val(lblLevelDisplay.Text) + 2)
                b = Int((2 * Rnd()) * Val(lblLevelDisplay.Text) + 2)
                x = Int((10 * Rnd()) * Val(lblLevelDisplay.Text) + 2)
                Answers(i) = Format(x, "")

                ' S picks the form; the right-hand side is computed from x, so x is always the
                ' exact solution.
                S = Int((4 * Rnd()) + 1)

                Select Case S
                    Case 1
                        Questions(i) = "Solve " + Format(a, "") + "x + " + Format(b, "") + " = " + Format(a * x + b, "")
                    Case 2
                        Questions(i) = "Solve " + Format(a, "") + "x - " + Format(b, "") + "  =" + Format(a * x - b, "")
                    Case 3
                        Questions(i) = "Solve " + Format(a, "") + "(x + " + Format(b, "") + ") = " + Format(a * (x + b), "")
                    Case 4
                        Questions(i) = "Solve " + Format(a, "") + "(x - " + Format(b, "") + ") = " + Format(a * (x - b), "")
                End Select
                QuestionGenerated = True
            End If

            'Prime +
            If cbxPrime.Checked And R = 8 Then
                a = Int((40 * Rnd()) * Val(lblLevelDisplay.Text) + 2)
                TotalOfPrimes = 0
                Questions(i) = "What is the sum of the prime factors of " + Format(a, "") + " ?"
                ' Only distinct prime divisors count, so 12 gives 2 + 3 = 5, and a prime a gives
                ' itself.
                For j = 2 To a
                    If a / j = Int(a / j) Then
                        ItsAPrime = True
                        For k = 2 To j - 1
                            If j / k = Int(j / k) Then ItsAPrime = False
                        Next k
                        ' After the inner loop completes, k has gone one past j - 1 and equals j,
                        ' so adding k adds the prime divisor.
                        If ItsAPrime = True Then TotalOfPrimes = TotalOfPrimes + k
                    End If
                Next j
                Answers(i) = Format(TotalOfPrimes, "")
                QuestionGenerated = True
            End If

            'Prime x
            If cbxPrimex.Checked And R = 9 Then
                a = Int((40 * Rnd()) * Val(lblLevelDisplay.Text) + 2)
                ' The product starts at 1, so for 12 it becomes 1 * 2 * 3 = 6.
                TotalOfPrimes = 1
                Questions(i) = "What is the product of the prime factors of " + Format(a, "") + " ?"
                For j = 2 To a
                    If a / j = Int(a / j) Then
                        ItsAPrime = True
                        For k = 2 To j - 1
                            If j / k = Int(j / k) Then ItsAPrime = False
                        Next k
                        If ItsAPrime = True Then TotalOfPrimes = TotalOfPrimes * k
                    End If
                Next j
                Answers(i) = Format(TotalOfPrimes, "")
                QuestionGenerated = True
            End If

            ' Skipping label 1 leaves i unchanged, so the slot is filled on a later pass.
            If QuestionGenerated = False Then GoTo 2
1:          i = i + 1
2:      Loop While i < 37
    End Sub

    Private Sub cbxType_CheckedChanged(sender As Object, e As EventArgs) Handles cbxSubtract.CheckedChanged, cbxPrimex.CheckedChanged, cbxPrime.CheckedChanged, cbxMultiply.CheckedChanged, cbxLCM.CheckedChanged, cbxHCF.CheckedChanged, cbxEquations.CheckedChanged, cbxDivide.CheckedChanged, cbxAdd.CheckedChanged
        ' At least one type stays checked, which the generation loop needs, since with no type
        ' checked no slot could ever be filled.
        If cbxAdd.Checked = False And cbxSubtract.Checked = False And cbxMultiply.Checked = False And cbxDivide.Checked = False And cbxHCF.Checked = False And cbxLCM.Checked = False And cbxEquations.Checked = False And cbxPrime.Checked = False And cbxPrimex.Checked = False Then cbxAdd.Checked = True
    End Sub
End Class
