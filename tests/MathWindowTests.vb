''' <summary>
''' Drives the math window through its buttons and toolbar menu, then checks the problem, answer and
''' score it shows. Each test gets a fresh window: it is shown in the constructor and disposed
''' through Dispose, so no state carries between tests. BeginLevel1Addition picks addition, level
''' one and then Begin. RightButton finds the answer button matching the window's answer field.
''' Message boxes raised by answering are handled through Dialogs.Answer.
''' </summary>
Public Class MathWindowTests
    Implements IDisposable

    Private ReadOnly window As New Form1()

    Public Sub New()
        window.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        window.Dispose()
    End Sub

    ' The one answer button that holds the right answer; Single fails when none or several do.
    Private Function RightButton() As Button
        ' Val compares the numbers rather than the text, so differences in how the button text is
        ' formatted don't matter.
        Return {window.Answer1, window.Answer2, window.Answer3}.Single(Function(b) Val(b.Text) = Val(window.answer))
    End Function

    Private Sub BeginLevel1Addition()
        ' select1 sets the operation to addition and Button2 picks level one, after which Begin is
        ' visible, as EitherLevelShowsBegin checks.
        window.select1.PerformClick()
        window.Button2.PerformClick()
        window.Begin.PerformClick()
    End Sub

    <Fact>
    Public Sub PickingAnOperationMarksItGreenAndSetsItsCode()
        window.select2.PerformClick()
        ' select2 sets signage to 3 and select3 sets it to 2, so the codes don't follow the button
        ' order.
        Assert.Equal(3, CInt(window.signage))
        Assert.Equal(Color.Green, window.select2.BackColor)
        Assert.All({window.select1, window.select3, window.select4}, Sub(b) Assert.Equal(Color.Red, b.BackColor))

        window.select3.PerformClick()
        Assert.Equal(2, CInt(window.signage))
    End Sub

    <Fact>
    Public Sub EitherLevelShowsBegin()
        window.select1.PerformClick()
        window.Button2.PerformClick()
        Assert.True(window.Begin.Visible)
        Assert.Equal(1, CInt(window.lvlselect))

        ' Begin is hidden again so the next assertion proves that Button3 shows it, rather than it
        ' staying visible from Button2.
        window.Begin.Visible = False
        window.Button3.PerformClick()
        Assert.True(window.Begin.Visible)
        Assert.Equal(2, CInt(window.lvlselect))
    End Sub

    <Fact>
    Public Sub BeginShowsALevel1AdditionProblemWithOneRightAnswer()
        BeginLevel1Addition()

        Assert.False(window.select1.Visible)
        Assert.True(window.Answer1.Visible)
        Assert.Equal("+", window.Sign.Text)
        Assert.InRange(Val(window.one.Text), 0, 10)
        Assert.InRange(Val(window.Two.Text), 0, 10)
        Assert.Equal(Val(window.one.Text) + Val(window.Two.Text), Val(window.answer))
        ' Called only for its Single check, which throws unless exactly one answer button holds
        ' the sum.
        RightButton()
    End Sub

    <Fact>
    Public Sub RightAnswerScoresFiveInTheTitleAndDrawsANewProblem()
        BeginLevel1Addition()
        ' Marking an operand with "?" lets the last assertion see that a new problem was drawn,
        ' since a fresh random one could equal the old one.
        window.one.Text = "?"

        ' The right answer raises one message box captioned RALTANEX, answered with OK. The score
        ' kept in the window's title goes from 0 to 5.
        Assert.Equal({"RALTANEX"}, Dialogs.Answer(AddressOf RightButton().PerformClick, "OK"))
        Assert.Equal("5", window.Text)
        Assert.NotEqual("?", window.one.Text)
    End Sub

    <Fact>
    Public Sub WrongAnswerMarksItRedAndKeepsTheProblem()
        BeginLevel1Addition()
        ' Any other button is wrong, because RightButton guarantees exactly one match.
        Dim wrong = {window.Answer1, window.Answer2, window.Answer3}.First(Function(b) b IsNot RightButton())
        Dim problem = window.one.Text & window.Two.Text

        Dialogs.Answer(AddressOf wrong.PerformClick, "OK")
        Assert.Equal(Color.Red, wrong.BackColor)
        ' The title stays "0" because a wrong answer adds nothing to the score.
        Assert.Equal("0", window.Text)
        Assert.Equal(problem, window.one.Text & window.Two.Text)
    End Sub

    <Fact>
    Public Sub TesterDrawsANewProblem()
        BeginLevel1Addition()
        window.one.Text = "?"

        window.Button1.PerformClick()
        Assert.NotEqual("?", window.one.Text)
        RightButton()
    End Sub

    <Fact>
    Public Sub ToolbarMenuSwitchesTheOperationAndDrawsAProblem()
        window.DivisionToolStripMenuItem.PerformClick()
        Assert.Equal("÷", window.Sign.Text)
        ' With level two chosen, each menu item draws a problem at once, without Begin being
        ' clicked.
        window.Button3.PerformClick()
        Dim picks = {
            (window.AdditionToolStripMenuItem, "+", New Func(Of Double, Double, Double)(Function(a, b) a + b)),
            (window.SubtractionToolStripMenuItem, "-", Function(a, b) a - b),
            (window.MultiplicationToolStripMenuItem, "X", Function(a, b) a * b),
            (window.DivisionToolStripMenuItem, "÷", Function(a, b) a / b)}
        For Each pick In picks
            pick.Item1.PerformClick()
            Assert.Equal(pick.Item2, window.Sign.Text)
            ' Recomputes the answer from the operands shown; the next line also requires that
            ' subtraction and division never give a negative answer.
            Assert.Equal(pick.Item3(Val(window.one.Text), Val(window.Two.Text)), Val(window.answer))
            Assert.True(Val(window.answer) >= 0)
            RightButton()
        Next
    End Sub

    <Fact>
    Public Sub ToolbarExitClosesTheMathWindow()
        window.ExitToolStripMenuItem.PerformClick()
        ' Closing a form shown without ShowDialog disposes it.
        Assert.True(window.IsDisposed)
    End Sub
End Class
