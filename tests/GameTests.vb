''' <summary>
''' Plays the real Form1 as a class would: each control is found by its Name and gets the event
''' that a click, a scroll or the timer's tick raises. Every test is in this one class, so none
''' runs in parallel with another.
''' </summary>
Public Class GameTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new GameTests for each test, so every test gets its own Form1, and Dispose
    ''' closes it afterwards.
    ''' </summary>
    Private ReadOnly form As New WindowsApplication1.Form1()

    Public Sub New()
        ' The form is shown so its controls report Visible as True, because Click refuses any
        ' control that is hidden or disabled.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>Run by the Finish test in a process of its own: it exits 0 only through End.</summary>
    Public Shared Function Main() As Integer
        Dim finishing As New GameTests()
        ' Answering Yes is expected to end the process from inside the click. If the click returns
        ' instead, Main goes on to return 1, and a wrong title throws, so the Finish test then
        ' sees a non-zero exit code.
        Assert.Equal("End of program", Answer(DialogResult.Yes, Sub() finishing.Click("btnFinish")))
        Return 1
    End Function

    <Fact>
    Public Sub StartOpensTheBoardSettingsKeyboardQuestionAndActions()
        Assert.Equal(GetType(WindowsApplication1.Form1), GetType(WindowsApplication1.Form1).Assembly.EntryPoint.DeclaringType)
        Assert.Equal("Timed Out", form.Text)
        ' The board holds the 36 tiles, lblQuestion1 to lblQuestion36, which the theory below
        ' walks in turn.
        Assert.Equal(36, Find("gbxQuestions").Controls.Count)
        For Each box In {"gbxSettings", "gbxKeyboard", "gbxDisplayQuestion", "gbxActions"}
            Assert.True(Find(box).Visible, box)
        Next
    End Sub

    <Fact>
    Public Sub TimeScrollShowsTheSettingAndTheCountdown()
        Scroll("vsbTime", 25)
        Assert.Equal("25", Text("lblTimeDisplay"))
        Assert.Equal("25", Text("lblTime"))
    End Sub

    <Fact>
    Public Sub LevelScrollShowsTheLevelAndGrowsTheOperands()
        StartWith("cbxAdd", 4)
        ' Questions() may hold Nothing entries, so the check skips them before splitting on
        ' spaces.
        Assert.Equal("4", Text("lblLevelDisplay"))
        ' At level 1 no operand of a sum is over 101.
        Assert.Contains(Questions(), Function(q) q IsNot Nothing AndAlso q.Split(" "c).Any(Function(w) Val(w) > 101))
    End Sub

    <Fact>
    Public Sub ClearingEveryTypeChecksAddAgain()
        Dim types = {"cbxAdd", "cbxSubtract", "cbxMultiply", "cbxDivide", "cbxLCM", "cbxHCF", "cbxEquations", "cbxPrime", "cbxPrimex"}
        Assert.Equal({"+", "-", "x", "/", "LCM", "HCF", "Equations", "Prime +", "Prime x"}, types.Select(AddressOf Text))
        Dim add = DirectCast(Find("cbxAdd"), CheckBox)
        ' Turning HCF on and then Add off leaves HCF as the only checked type. Turning HCF off
        ' then leaves none, and the form is expected to check Add again.
        Click("cbxHCF")
        Click("cbxAdd")
        Assert.False(add.Checked)
        Click("cbxHCF")
        Assert.True(add.Checked)
    End Sub

    <Fact>
    Public Sub StartFillsEveryTileFromTheCheckedTypesAndHidesSettings()
        StartWith("cbxDivide", 1)
        ' Entry 0 of Questions is not a tile, so only entries 1 to 36 are checked.
        Assert.All(Questions().Skip(1), Sub(q) Assert.Matches("^\d+ / \d+$", q))
        Assert.False(Find("gbxSettings").Visible)
        Assert.True(Find("btnTeam").Enabled)
    End Sub

    <Fact>
    Public Sub KeypadBuildsANumberClearsAndCapsAtSixDigits()
        StartWith("cbxAdd", 1)
        Click("btnTeam")
        ' The display starts at 0, so the leading 0 adds nothing: "0120" shows as 120.
        Keys("0120")
        Assert.Equal("120", Text("lblDisplay"))
        ' A quick second tap on the 0 just pressed raises DoubleClick in place of Click.
        Raise(Find("lbl0"), "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("1200", Text("lblDisplay"))
        Click("lblClear")
        Assert.Equal("0", Text("lblDisplay"))
        ' Six 9s fill the display. A seventh digit should open an "Invalid number" box, which is
        ' answered with OK, and then the display resets to 0.
        Keys("999999")
        Assert.Equal("Invalid number", Answer(DialogResult.OK, Sub() Keys("9")))
        Assert.Equal("0", Text("lblDisplay"))
    End Sub

    <Fact>
    Public Sub TeamNumberOpensTheBoardAndOverNineIsRefused()
        StartWith("cbxAdd", 1)
        Click("btnTeam")
        ' Teams are numbered 1 to 9, so 10 is refused, the display is cleared and the board stays
        ' locked.
        Keys("10")
        Assert.Equal("Invalid team number", Answer(DialogResult.OK, Sub() Click("lblEquals")))
        Assert.Equal("0", Text("lblDisplay"))
        Assert.False(Find("gbxQuestions").Enabled)
        Keys("3")
        Click("lblEquals")
        Assert.Equal("3", Text("lblTeamNumber"))
        Assert.True(Find("gbxQuestions").Enabled)
        Assert.False(Find("gbxKeyboard").Enabled)
    End Sub

    <Fact>
    Public Sub PickingATileShowsItsQuestionAndStartsTheCountdown()
        StartWith("cbxMultiply", 1)
        TakeTurn("1")
        Click("lblQuestion7")
        ' Tile n shows Questions(n), so lblQuestion7 maps to index 7.
        Assert.Equal(Questions()(7), Text("lblDisplayQuestion"))
        Assert.True(Timer1.Enabled)
        Assert.True(Find("gbxKeyboard").Enabled)
        Assert.False(Find("gbxQuestions").Enabled)
    End Sub

    <Fact>
    Public Sub RightAnswerClaimsTheTileAndWrongOneLeavesItOpen()
        StartWith("cbxAdd", 1)
        TakeTurn("4")
        Click("lblQuestion1")
        ' Keying 1 as the answer is expected to be wrong, which leaves tile 1 open for the next
        ' team.
        Keys("1")
        Click("lblEquals")
        Assert.Equal("Wrong", Text("lblResult"))
        TakeTurn("5")
        Assert.Equal("16", Text("lblQuestion1"))
        Click("lblQuestion1")
        ' One tick runs first, so the countdown has moved before the right answer stops it. The
        ' time then resets to the default of 10, since this test never scrolls vsbTime.
        Tick()
        Keys(CStr(Solve(Text("lblDisplayQuestion"))))
        Click("lblEquals")
        Assert.Equal("Correct", Text("lblResult"))
        Assert.Equal("5", Text("lblQuestion1"))
        Assert.Equal(Drawing.Color.LightGreen, Find("lblQuestion1").BackColor)
        Assert.False(Timer1.Enabled)
        Assert.Equal("10", Text("lblTime"))
        ' Once claimed, a tile stays disabled on later turns while the unclaimed tiles are
        ' enabled.
        TakeTurn("6")
        Assert.False(Find("lblQuestion1").Enabled)
        Assert.True(Find("lblQuestion2").Enabled)
    End Sub

    <Fact>
    Public Sub CountdownTimesOutAtZero()
        Scroll("vsbTime", 5)
        StartWith("cbxAdd", 1)
        TakeTurn("2")
        Click("lblQuestion36")
        For secondsLeft = 4 To 0 Step -1
            Tick()
            Assert.Equal(CStr(secondsLeft), Text("lblTime"))
        Next
        Tick()
        Assert.Equal("Timed out", Text("lblResult"))
        Assert.False(Find("gbxKeyboard").Enabled)
        Assert.True(Find("btnTeam").Enabled)
        Assert.False(Timer1.Enabled)
        Assert.Equal("5", Text("lblTime"))
    End Sub

    <Fact>
    Public Sub FinishNoLeavesTheGameAndYesEndsTheProgram()
        ' Answering No shows the same box but leaves the process running, so the test can go on.
        Assert.Equal("End of program", Answer(DialogResult.No, Sub() Click("btnFinish")))
        ' This test assembly is started again under mono in a new process, which runs Main above.
        ' The Yes path can then end that process without ending the test run.
        Using program = Process.Start(New ProcessStartInfo("mono", """" & New Uri(GetType(GameTests).Assembly.CodeBase).LocalPath & """") With {.UseShellExecute = False})
            ' The child process gets up to 60000 ms, that is 60 seconds, to exit.
            Assert.True(program.WaitForExit(60000))
            Assert.Equal(0, program.ExitCode)
        End Using
    End Sub

    <Theory>
    <InlineData("cbxAdd")>
    <InlineData("cbxSubtract")>
    <InlineData("cbxMultiply")>
    <InlineData("cbxDivide")>
    <InlineData("cbxLCM")>
    <InlineData("cbxHCF")>
    <InlineData("cbxEquations")>
    <InlineData("cbxPrime")>
    <InlineData("cbxPrimex")>
    Public Sub EveryTypeExpectsTheRightAnswerToTheQuestionItShows(type As String)
        ' Level 4 with team 1 on every turn, so each of the 36 tiles is answered once. A failure
        ' reports the question it failed on.
        StartWith(type, 4)
        For tile = 1 To 36
            TakeTurn("1")
            Click("lblQuestion" & tile)
            Dim question = Text("lblDisplayQuestion")
            Keys(CStr(Solve(question)))
            Click("lblEquals")
            Assert.True(Text("lblResult") = "Correct", question)
        Next
    End Sub

    Private Function Find(name As String) As Control
        ' The search covers nested group boxes. Single fails if the name is missing or appears
        ' twice.
        Return form.Controls.Find(name, True).Single()
    End Function

    Private Function Text(name As String) As String
        Return Find(name).Text
    End Function

    Private Shared Sub Raise(target As Object, method As String, e As EventArgs)
        ' The protected On methods are called through reflection. Each one raises its event
        ' handlers just as real input would, with no message loop or waiting.
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    Private Sub Click(name As String)
        Dim control = Find(name)
        ' Only clicks that a user could actually make are allowed.
        Assert.True(control.Enabled AndAlso control.Visible, name & " cannot be clicked")
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    Private Sub Scroll(name As String, value As Integer)
        Dim bar = DirectCast(Find(name), ScrollBar)
        ' Value is set before the Scroll event, so a handler that reads bar.Value sees the new
        ' setting.
        bar.Value = value
        Raise(bar, "OnScroll", New ScrollEventArgs(ScrollEventType.EndScroll, value))
    End Sub

    Private ReadOnly Property Timer1 As Timer
        Get
            ' Timer1 is a non-public instance property of the form, so it is read through
            ' reflection.
            Return form.GetType().GetProperty("Timer1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
        End Get
    End Property

    Private Function Questions() As String()
        ' The questions are a non-public array indexed by tile number.
        Return form.GetType().GetField("Questions", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function

    Private Sub Tick()
        ' Each call moves the countdown one step at once, whatever the timer's interval is.
        Raise(Timer1, "OnTick", EventArgs.Empty)
    End Sub

    Private Sub Keys(number As String)
        For Each digit In number
            ' Each character names a keypad label, lbl0 to lbl9, so only digit strings can be
            ' keyed.
            Click("lbl" & digit)
        Next
    End Sub

    Private Sub TakeTurn(team As String)
        Click("btnTeam")
        Keys(team)
        Click("lblEquals")
    End Sub

    Private Sub StartWith(type As String, level As Integer)
        ' The level is set before Start. The chosen type is checked before Add is cleared, because
        ' clearing the last checked type would check Add again.
        Scroll("vsbLevel", level)
        If type <> "cbxAdd" Then
            Click(type)
            Click("cbxAdd")
        End If
        Click("btnStart")
    End Sub

    ''' <summary>Answers the message box that action opens and returns its title.</summary>
    Private Shared Function Answer(result As DialogResult, action As Action) As String
        Dim title As String = Nothing
        ' action blocks while the box is open. The box's message loop keeps running this timer,
        ' which checks every 100 ms for a form other than Form1 and answers it.
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick,
            Sub()
                Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) Not TypeOf f Is WindowsApplication1.Form1)
                If box IsNot Nothing Then
                    ' The timer stops first, so one box is answered only once.
                    closer.Stop()
                    title = box.Text
                    box.DialogResult = result
                End If
            End Sub
        closer.Start()
        action()
        closer.Dispose()
        ' If no box opened, the title stays Nothing.
        Return title
    End Function

    ''' <summary>Works out the answer to a question as the board shows it.</summary>
    Private Shared Function Solve(question As String) As Long
        ' Every signed integer in the question is taken, in the order it appears.
        Dim n = Regex.Matches(question, "-?\d+").Cast(Of Match)().Select(Function(m) CLng(m.Value)).ToArray()
        Select Case True
            ' LCM is a·b/HCF, so 4 and 6 give 24 \ 2 = 12.
            Case question.Contains("LCM") : Return n(0) * n(1) \ HcfOf(n(0), n(1))
            Case question.Contains("HCF") : Return HcfOf(n(0), n(1))
            Case question.Contains("prime factors")
                ' This sums or multiplies the distinct prime factors. For 12: p=2 gives sum 2 and
                ' product 2, leaving 3; then p=3 gives sum 5 and product 6.
                Dim sum As Long = 0, product As Long = 1, rest = n(0)
                For p = 2L To n(0)
                    If rest Mod p = 0 Then sum += p : product *= p
                    While rest Mod p = 0 : rest \= p : End While
                Next
                Return If(question.Contains("sum"), sum, product)
            ' The equation is read as n(0)(x + n(1)) = n(2), so 3(x + 2) = 15 gives 15 \ 3 − 2 =
            ' 3. The bracketed forms are tested before "x +", and the "x" forms before " + ",
            ' because each later text is contained in the earlier one.
            Case question.Contains("(x +") : Return n(2) \ n(0) - n(1)
            Case question.Contains("(x -") : Return n(2) \ n(0) + n(1)
            ' The equation is read as n(0)x + n(1) = n(2), so 3x + 2 = 11 gives (11 − 2) \ 3 = 3.
            Case question.Contains("x +") : Return (n(2) - n(1)) \ n(0)
            Case question.Contains("x -") : Return (n(2) + n(1)) \ n(0)
            Case question.Contains(" + ") : Return n(0) + n(1)
            Case question.Contains(" - ") : Return n(0) - n(1)
            Case question.Contains(" x ") : Return n(0) * n(1)
            Case Else : Return n(0) \ n(1)
        End Select
    End Function

    Private Shared Function HcfOf(a As Long, b As Long) As Long
        ' This is Euclid's rule. HcfOf(12, 18) steps to (18, 12), then (12, 6), then (6, 0), and
        ' returns 6.
        Return If(b = 0, a, HcfOf(b, a Mod b))
    End Function
End Class
