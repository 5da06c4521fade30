''' <summary>
''' Runs a single-window arithmetic quiz: the player picks an operation (kept in signage as 1 add, 2
''' subtract, 3 multiply, 4 divide) and a level (lvlselect 1 or 2), then Begin reveals two operands
''' and three answer buttons. Each generator fills one and Two, stores the correct result as text in
''' answer, and ends by calling shuffler, which places that result and two distractors on the
''' buttons. An answer click compares its number to answer: a hit adds five to the number in the
''' window title and draws a new question of the same operation, while a miss only turns that button
''' red until shuffler resets the colours. The generators read signage and lvlselect, so both should
''' be set before Begin or a menu item fires.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Operation code read by every dispatcher: 1 addition, 2 subtraction, 3 multiplication, 4
    ''' division. While it is still 0, no generator is called.
    ''' </summary>
    Public signage As Byte
    ''' <summary>
    ''' Difficulty set by Button2 (1) or Button3 (2). With any other value the generators skip their
    ''' operand draws.
    ''' </summary>
    Public lvlselect As Byte
    Public value1 As String
    Public value2 As String
    ''' <summary>
    ''' Correct result kept as text. Comparisons and the distractor sums rely on VB converting it
    ''' back to a number.
    ''' </summary>
    Public answer As String
    Public began As Boolean
    Public beenthere As Boolean
    Public rsgo As Boolean
    Public rgo As Boolean
    ''' <summary>
    ''' Switches from the setup controls to the quiz controls, then draws the first question for the
    ''' chosen operation and shows its symbol.
    ''' </summary>
    Private Sub Begin_Click(sender As Object, e As EventArgs) Handles Begin.Click
        Begin.Visible = False
        Answer1.Visible = True
        Answer2.Visible = True
        Answer3.Visible = True
        one.Visible = True
        Two.Visible = True
        Sign.Visible = True

        select1.Visible = False
        select2.Visible = False
        select3.Visible = False
        select4.Visible = False
        Button1.Visible = True

        ' Seeds from the tick count. Addition, multiplication, division and shuffler reseed the
        ' same way, but subtraction does not.
        Randomize(My.Computer.Clock.TickCount)
        If signage = 1 Then
            addition(lvlselect)
            Sign.Text = "+"
        ElseIf signage = 2 Then
            subtraction()
            Sign.Text = "-"
        ElseIf signage = 3 Then
            multiplication()
            Sign.Text = "X"
        ElseIf signage = 4 Then
            division()
            Sign.Text = "÷"
        End If

    End Sub
    Private Sub select1_Click(sender As Object, e As EventArgs) Handles select1.Click
        select1.BackColor = Color.Green
        select2.BackColor = Color.Red
        select3.BackColor = Color.Red
        select4.BackColor = Color.Red

        signage = 1

        Label4.Text = signage

        ' LblScore shows the operation code plus 6, so addition shows 7, subtraction 8,
        ' multiplication 9 and division 10.
        LblScore.Text = add(signage, 6)
    End Sub
    Private Sub select3_Click(sender As Object, e As EventArgs) Handles select3.Click
        select1.BackColor = Color.Red
        select2.BackColor = Color.Red
        select3.BackColor = Color.Green
        select4.BackColor = Color.Red
        ' select3 chooses subtraction (2), and select2 chooses multiplication (3), so each
        ' button's code, not its name, fixes the operation.
        signage = 2

        Label4.Text = signage

        LblScore.Text = add(signage, 6)
    End Sub
    Private Sub select2_Click(sender As Object, e As EventArgs) Handles select2.Click
        select1.BackColor = Color.Red
        select2.BackColor = Color.Green
        select3.BackColor = Color.Red
        select4.BackColor = Color.Red

        signage = 3


        Label4.Text = signage

        LblScore.Text = add(signage, 6)
    End Sub
    Private Sub select4_Click(sender As Object, e As EventArgs) Handles select4.Click
        select1.BackColor = Color.Red
        select2.BackColor = Color.Red
        select3.BackColor = Color.Red
        select4.BackColor = Color.Green

        signage = 4

        Label4.Text = signage

        LblScore.Text = add(signage, 6)
    End Sub
    Private Function add(ByVal num1 As Integer, ByVal num2 As Integer) As Integer
        add = num1 + num2
    End Function

    ''' <summary>
    ''' Draws a fresh question of the current operation without touching the score.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If signage = 1 Then
            addition(lvlselect)
        ElseIf signage = 2 Then
            subtraction()
        ElseIf signage = 3 Then
            multiplication()
        ElseIf signage = 4 Then
            division()
        End If
    End Sub

    ''' <summary>
    ''' Same dispatch by signage as Button1_Click and correctanswer.
    ''' </summary>
    Private Function generate()
        If signage = 1 Then
            addition(lvlselect)
        ElseIf signage = 2 Then
            subtraction()
        ElseIf signage = 3 Then
            multiplication()
        ElseIf signage = 4 Then
            division()
        End If
    End Function

    ''' <summary>
    ''' Branches on the lvlselect field, not on lvl. Level 1 rounds Rnd()*10 through the "##"
    ''' format, giving 0 to 10. Level 2 adds 10 first, giving 10 to 20.
    ''' </summary>
    Private Function addition(ByVal lvl As Byte)
        Randomize(My.Computer.Clock.TickCount)

        If lvlselect = 1 Then
            one.Text = Format((Rnd() * 10), "##")

            Two.Text = Format((Rnd() * 10), "##")
            ' An operand that reads as 0 or below, or above 20, is rewritten as "0".
            If Val(one.Text) <= 0 Or Val(one.Text) > 20 Then
                one.Text = "0"
            End If

            If Val(Two.Text) <= 0 Or Val(Two.Text) > 20 Then
                Two.Text = "0"
            End If


            ' Val returns Double and the sum is stored as text, so 7 and 5 give answer "12".
            answer = Val(one.Text) + Val(Two.Text)

            ' These placements are replaced when shuffler rewrites all three buttons below.
            Answer1.Text = answer
            Answer2.Text = answer + 1
            Answer3.Text = Answer1.Text + 2

        ElseIf lvlselect = 2 Then
            value1 = Format((Rnd() * 10) + 10, "##")
            one.Text = value1

            value2 = Format((Rnd() * 10) + 10, "##")
            Two.Text = value2
            If Val(one.Text) <= 0 Or Val(one.Text) > 20 Then
                one.Text = "0"
            End If

            If Val(Two.Text) <= 0 Or Val(Two.Text) > 20 Then
                Two.Text = "0"
            End If

            answer = Val(one.Text) + Val(Two.Text)

            Answer1.Text = Val(answer)
            Answer2.Text = Val(Answer1.Text) + 1
            Answer3.Text = Val(Answer1.Text) + 2
        End If
        shuffler()
    End Function
    Private Function shuffler()
        ' Restores the form's own background, clearing any red that wronganswer left on the
        ' previous question.
        Answer1.BackColor = BackColor
        Answer2.BackColor = BackColor
        Answer3.BackColor = BackColor

        Randomize(My.Computer.Clock.TickCount)
        ' Rounding Rnd()*3 gives 0 to 3. Only [0,0.5) rounds to 0 and only [2.5,3) rounds to 3, so
        ' pairing them below gives Answer3 roughly the same one-in-three chance as Answer1 and
        ' Answer2.
        Dim rand As Integer = Val((Format(Rnd() * 3, "##")))

        ' The distractors are answer+1 and answer+3. For example, Rnd 0.9 gives 2.7, which rounds
        ' to 3; with answer 12, Answer3 shows 12, Answer2 13 and Answer1 15.
        If rand = 1 Then
            Answer1.Text = answer
            Answer2.Text = answer + 1
            Answer3.Text = answer + 3

        ElseIf rand = 2 Then
            Answer2.Text = answer
            Answer3.Text = answer + 1
            Answer1.Text = answer + 3

        ElseIf rand = 3 Or rand = 0 Then
            Answer3.Text = answer
            Answer2.Text = answer + 1
            Answer1.Text = answer + 3
        End If

    End Function
    ''' <summary>
    ''' Keeps the result non-negative by putting the larger operand in one.
    ''' </summary>
    Private Function subtraction()
        Dim temp As Integer
        If lvlselect = 1 Then
            one.Text = Format((Rnd() * 10), "##")

            Two.Text = Format((Rnd() * 10), "##")
            If Val(one.Text) <= 0 Or Val(one.Text) > 20 Then
                one.Text = "0"
            End If

            If Val(Two.Text) <= 0 Or Val(Two.Text) > 20 Then
                Two.Text = "0"
            End If
            ' Equal operands give 0. Otherwise the smaller operand is moved to Two, so one 3 and
            ' Two 8 become 8 - 3 = 5.
            If Val(Two.Text) = Val(one.Text) Then
                answer = Val(one.Text) - Val(Two.Text)
            ElseIf Val(one.Text) < Val(Two.Text) Then
                temp = Val(one.Text)
                one.Text = Two.Text
                Two.Text = temp


                answer = Val(one.Text) - Val(Two.Text)
            ElseIf Val(one.Text) > Val(Two.Text) Then
                answer = Val(one.Text) - Val(Two.Text)

            End If

            Answer1.Text = answer
            Answer2.Text = answer + 1
            Answer3.Text = Answer1.Text + 2

        ElseIf lvlselect = 2 Then
            value1 = Format((Rnd() * 10) + 10, "##")
            one.Text = value1

            ' The second level-2 operand is drawn from 5 to 15, so it can exceed the first and be
            ' swapped.
            value2 = Format((Rnd() * 10) + 5, "##")
            Two.Text = value2
            If Val(one.Text) <= 0 Or Val(one.Text) > 20 Then
                one.Text = "0"
            End If

            If Val(Two.Text) <= 0 Or Val(Two.Text) > 20 Then
                Two.Text = "0"
            End If
            If Val(Two.Text) = Val(one.Text) Then
                answer = Val(one.Text) - Val(Two.Text)
            ElseIf Val(one.Text) < Val(Two.Text) Then
                temp = Val(one.Text)
                one.Text = Two.Text
                Two.Text = temp
                answer = Val(one.Text) - Val(Two.Text)
            ElseIf Val(one.Text) > Val(Two.Text) Then
                answer = Val(one.Text) - Val(Two.Text)

            End If

            Answer1.Text = Val(answer)
            Answer2.Text = Val(Answer1.Text) + 1
            Answer3.Text = Val(Answer1.Text) + 2
        End If
        shuffler()
    End Function

    ''' <summary>
    ''' Level 1 multiplies 1..8 by 0..6, and level 2 multiplies 1..13 by 0..8. The second factor is
    ''' drawn from 1 upward and then decremented, so zero products occur.
    ''' </summary>
    Private Function multiplication()
        Randomize(My.Computer.Clock.TickCount)
        If lvlselect = 1 Then
            value1 = Format((Rnd() * 7) + 1, "##")
            one.Text = value1
            value2 = Format((Rnd() * 6) + 1, "##")
            ' value2 is a String, so -= converts it to a number and back; "4" becomes "3".
            value2 -= 1
            Two.Text = value2
        End If
        If lvlselect = 2 Then
            value1 = Format((Rnd() * 12) + 1, "##")
            one.Text = value1

            value2 = Format((Rnd() * 8) + 1, "##")
            value2 = value2 - 1
            Two.Text = value2
        End If

        answer = Val(one.Text) * Val(Two.Text)

        Answer1.Text = Val(answer)
        Answer2.Text = Val(Answer1.Text) + 1
        Answer3.Text = Val(Answer1.Text) + 2
        shuffler()
    End Function

    Private Function division()
        Randomize(My.Computer.Clock.TickCount)
        ' Builds an exact division: one shows the drawn quotient times the divisor, so a quotient
        ' of 4 with divisor 5 shows 20 ÷ 5 with answer 4. Quotients run 1..6 at level 1 and 10..15
        ' at level 2.
        If lvlselect = 1 Then
            one.Text = Format((Rnd() * 5) + 1, "##")

            ' The divisor is at least 3 here and at least 10 at level 2. Before a level is picked
            ' none is drawn, and the division below is skipped.
            Two.Text = Format((Rnd() * 5) + 3, "##")
            one.Text = Val(one.Text) * Val(Two.Text)
        End If

        If lvlselect = 2 Then
            one.Text = Format((Rnd() * 5) + 10, "##")

            Two.Text = Format((Rnd() * 5) + 10, "##")
            one.Text = Val(one.Text) * Val(Two.Text)
        End If

        ' Integer division returns the drawn quotient because the dividend was built as a product.
        If Val(Two.Text) <> 0 Then answer = Val(one.Text) \ Val(Two.Text)

        Answer1.Text = Val(answer)
        Answer2.Text = Val(Answer1.Text) + 1
        Answer3.Text = Val(Answer1.Text) + 2
        shuffler()
    End Function

    ''' <summary>
    ''' Reports a miss and marks only the clicked button (1, 2 or 3) red. The question stays, so the
    ''' player can try another button.
    ''' </summary>
    Private Function wronganswer(ByVal answered As Byte)
        MsgBox("wrog")

        If (answered = 1) Then
            Answer1.BackColor = Color.Red
        End If
        If (answered = 2) Then
            Answer2.BackColor = Color.Red
        End If
        If (answered = 3) Then
            Answer3.BackColor = Color.Red
        End If


    End Function

    ''' <summary>
    ''' Scores first, then draws the next question of the same operation; that draw also clears red
    ''' buttons through shuffler.
    ''' </summary>
    Private Function correctanswer()
        MsgBox("yeh")
        scoreup()
        If signage = 1 Then
            addition(lvlselect)
        ElseIf signage = 2 Then
            subtraction()
        ElseIf signage = 3 Then
            multiplication()
        ElseIf signage = 4 Then
            division()
        End If
    End Function

    Private Function scoreup()

        ' The window title doubles as the score. Val reads only its leading number, so a title
        ' with no leading digits counts as 0 and the first hit makes it 5.
        Me.Text = Val(Me.Text) + 5

    End Function
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Level 2 shows Begin regardless of began.
        lvlselect = 2
        Button3.BackColor = Color.Azure
        Button2.BackColor = Color.Red
        Begin.Visible = True

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        lvlselect = 1
        Button2.BackColor = Color.Azure
        Button3.BackColor = Color.Red
        ' rgo is set just before the test, so Begin reappears whenever began is False.
        rgo = True
        If began = False AndAlso rgo = True Then
            Begin.Visible = True
        End If
    End Sub


    Private Sub Answer1_Click(sender As Object, e As EventArgs) Handles Answer1.Click
        ' answer is converted from text for the comparison, so "12" matches 12.
        If Val(Answer1.Text) = answer Then
            correctanswer()

        Else
            wronganswer(1)

        End If
    End Sub

    Private Sub Answer2_Click(sender As Object, e As EventArgs) Handles Answer2.Click
        If Val(Answer2.Text) = answer Then
            correctanswer()

        Else
            wronganswer(2)

        End If
    End Sub

    Private Sub Answer3_Click(sender As Object, e As EventArgs) Handles Answer3.Click
        If Val(Answer3.Text) = answer Then
            correctanswer()

        Else
            wronganswer(3)

        End If
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Menu choices set the operation and draw a question at once, without hiding the selectors or
    ''' showing the answer buttons. With no level chosen the draws are skipped, and the operands
    ''' keep their current text.
    ''' </summary>
    Private Sub MultiplicationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MultiplicationToolStripMenuItem.Click
        signage = 3
        multiplication()
        Sign.Text = "X"
    End Sub

    Private Sub DivisionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DivisionToolStripMenuItem.Click
        signage = 4
        division()
        Sign.Text = "÷"
    End Sub

    Private Sub AdditionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AdditionToolStripMenuItem.Click
        signage = 1
        addition(lvlselect)
        Sign.Text = "+"
    End Sub

    Private Sub SubtractionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SubtractionToolStripMenuItem.Click
        signage = 2
        subtraction()
        Sign.Text = "-"
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub


End Class
