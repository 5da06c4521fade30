''' <summary>
''' Shows sight words one at a time as picture cards, taken from one of four list boxes chosen by
''' grade: 1, 2 and 3 pick Lista, ListB and ListC, and 0 picks Listd. Every card is drawn by
''' loadcard, which paints the word onto a template bitmap, puts the result in PictureBox2 and also
''' writes it as a JPEG to the user's Pictures folder. The position in the list is kept as text in
''' Label2 and shared by the three buttons: Button2 reads it as a zero-based index, while Button1
''' and Button3 read it as one-based. Load restores grade and word from My.Settings and the level
''' menu items reset them, but only Button2 and a confirmed Exit save them. PictureBox2 must already
''' hold an image before Load runs, because every card swap disposes the current image first.
''' </summary>
Public Class Form2
    Public grade As Byte
    ''' <summary>
    ''' Counts Label2 from one: Items(n - 1) is drawn, and n wraps to 1 after Count. A 0 left by
    ''' Button2 or a level counts as 1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The blank card cloned from PictureBox1 stays visible only if no branch below draws,
        ' because loadcard disposes it and replaces it again.
        PictureBox2.Image.Dispose()
        PictureBox2.Image = PictureBox1.Image.Clone
        If Val(Label2.Text) < 1 Then Label2.Text = 1
        If grade = 1 Then
            ' Label2.Text - 1 converts the text to a number implicitly. For example, with Label2
            ' "3" and three items, Items(2) is drawn and the next line wraps the counter to 1.
            loadcard(Lista.Items(Label2.Text - 1))
            If Val(Label2.Text) = Lista.Items.Count Then
                Label2.Text = 1
            Else
                Label2.Text = Val(Label2.Text) + 1
            End If
        End If
        ' Only one of these branches runs, since grade holds a single value. A grade outside 0 to
        ' 3 draws nothing, and this handler never updates lblword or the settings.
        If grade = 2 Then
            loadcard(ListB.Items(Label2.Text - 1))
            If Val(Label2.Text) = ListB.Items.Count Then
                Label2.Text = 1
            Else
                Label2.Text = Val(Label2.Text) + 1
            End If
        ElseIf grade = 3 Then
            loadcard(ListC.Items(Label2.Text - 1))

            If Val(Label2.Text) = ListC.Items.Count Then
                Label2.Text = 1
            Else
                Label2.Text = Val(Label2.Text) + 1
            End If
        End If
        If grade = 0 Then
            loadcard(Listd.Items(Label2.Text - 1))
            If Val(Label2.Text) = Listd.Items.Count Then
                Label2.Text = 1
            Else
                Label2.Text = Val(Label2.Text) + 1
            End If

        End If
    End Sub


    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A stored grade outside 0 to 255 throws when converted to Byte.
        grade = My.Settings.Grade
        ' Word holds the index of the card last shown, so setting Label2 one past it makes the
        ' next Button2 click show the following card. For Word 4, Items(4) is shown now and Label2
        ' becomes 5.
        Label2.Text = My.Settings.Word + 1
        Me.Text = "Welcome to SightWord       " & My.Settings.Name
        lbllvl.Text = My.Settings.Grade
        lblword.Text = My.Settings.Word


        ' Each grade shows only its own list box. A grade outside 0 to 3 loads no card and changes
        ' no visibility.
        If grade = 1 Then

            loadcard(Lista.Items(My.Settings.Word))
            ListB.Visible = False
            ListC.Visible = False
            Listd.Visible = False
            Lista.Visible = True
        End If
        If grade = 2 Then
            loadcard(ListB.Items(My.Settings.Word))
            ListB.Visible = True
            ListC.Visible = False
            Listd.Visible = False
            Lista.Visible = False
        End If
        If grade = 3 Then
            loadcard(ListC.Items(My.Settings.Word))
            ListB.Visible = False
            ListC.Visible = True
            Listd.Visible = False
            Lista.Visible = False
        End If
        If grade = 0 Then
            loadcard(Listd.Items(My.Settings.Word))
            ListB.Visible = False
            ListC.Visible = False
            Listd.Visible = True
            Lista.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' The text starts at PictureBox2's width divided by spaces, a divisor picked from the word's
    ''' length, so longer words start further left. For a 5-letter word spaces is 7, so in a
    ''' 700-pixel-wide box the text starts at x 100.
    ''' </summary>
    Private Sub loadcard(ByVal word As String)
        Dim spaces As Integer
        If word.Length = 3 Or word.Length = 4 Then
            spaces = 4
        End If
        If word.Length = 5 Then
            spaces = 7
        End If
        If word.Length = 6 Then
            spaces = 8
        End If
        If word.Length = 7 Then
            spaces = 15
        End If
        If word.Length = 1 Then
            spaces = 2
        End If
        If word.Length = 2 Then
            spaces = 3
        End If
        If word.Length = 8 Then
            spaces = 18
        End If

        ' The template is read from the program's folder on every call, so a missing
        ' sighttempt.bmp throws here. Copying it into a new Bitmap lets the file-backed image be
        ' disposed straight away.
        Dim imgbase As Image = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sighttempt.bmp"))
        Dim img As New Bitmap(imgbase.Width, imgbase.Height)
        Dim grfx = Graphics.FromImage(img)
        grfx.DrawImageUnscaled(imgbase, 0, 0)
        If word.Length >= 8 Then
            ' Words of eight or more letters ignore spaces and use a fifth of the width with
            ' Label17's font. The offsets come from PictureBox2's size but are drawn on a bitmap
            ' sized like the template. A zero layout width leaves the line unwrapped.
            grfx.DrawString(word, Label17.Font, Brushes.Black, New RectangleF((PictureBox2.Width / 5), PictureBox2.Height / 2 - 30, 0, 50))
        Else
            grfx.DrawString(word, Label1.Font, Brushes.Black, New RectangleF((PictureBox2.Width / spaces), PictureBox2.Height / 2 - 40, 0, 50))
        End If
        grfx.Dispose()
        imgbase.Dispose()

        ' PictureBox2 must already hold an image here or this call throws.
        PictureBox2.Image.Dispose()
        PictureBox2.Image = img
        Dim path As String = Environment.GetFolderPath(Environment.SpecialFolder.MyPictures)
        path = path & "\" & word & ".jpg"
        ' The file is named after the word, so drawing the same word again overwrites its JPEG. A
        ' save happens for every card drawn, including those at Load and on level changes.
        img.Save(path, Imaging.ImageFormat.Jpeg)
    End Sub
    ''' <summary>
    ''' Unlike Button1, this always steps through Listd whatever the grade, using the same one-based
    ''' counting and wrap to 1.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        PictureBox2.Image.Dispose()
        PictureBox2.Image = PictureBox1.Image.Clone
        If Val(Label2.Text) < 1 Then Label2.Text = 1
        loadcard(Listd.Items(Label2.Text - 1))
        If Val(Label2.Text) = Listd.Items.Count Then
            Label2.Text = 1
        Else
            Label2.Text = Val(Label2.Text) + 1
        End If

    End Sub

    Private Sub MenuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuToolStripMenuItem.Click
    End Sub

    Private Sub Level1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Level1ToolStripMenuItem.Click
        grade = 1
        ' With Label2 at 0, the next Button2 click draws Items(0) again, and Button1 treats 0 as 1
        ' and also draws Items(0). The settings changed here are not saved until Button2 runs or
        ' Exit is confirmed.
        Label2.Text = (0)
        ListB.Visible = False
        ListC.Visible = False
        Listd.Visible = False
        Lista.Visible = True
        lbllvl.Text = (1)
        lblword.Text = (1)
        loadcard(Lista.Items(0))
        My.Settings.Grade = 1
        My.Settings.Word = 0
    End Sub
    Private Sub Level2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Level2ToolStripMenuItem.Click
        grade = 2
        ' Same reset as Level 1 but for ListB, except that lblword is left unchanged.
        Label2.Text = (0)
        ListB.Visible = True
        ListC.Visible = False
        Listd.Visible = False
        Lista.Visible = False
        loadcard(ListB.Items(0))
        lbllvl.Text = (2)
        My.Settings.Grade = 2
        My.Settings.Word = 0
    End Sub
    Private Sub Level3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Level3ToolStripMenuItem.Click
        grade = 3
        Label2.Text = (0)
        ListB.Visible = False
        ListC.Visible = True
        Listd.Visible = False
        Lista.Visible = False
        loadcard(ListC.Items(0))
        lbllvl.Text = (3)
        My.Settings.Grade = 3
        My.Settings.Word = 0
    End Sub
    Private Sub ZaraslistToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZaraslistToolStripMenuItem.Click
        grade = 0
        Label2.Text = (0)
        ListB.Visible = False
        ListC.Visible = False
        Listd.Visible = True
        Lista.Visible = False
        loadcard(Listd.Items(0))
        lbllvl.Text = (0)
        My.Settings.Grade = 0
        My.Settings.Word = 0
    End Sub


    ''' <summary>
    ''' Draws Items(n) for the counter n, then advances n. The new value is shown in lblword and
    ''' saved as Word = n - 1, which is the index just drawn.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        PictureBox2.Image.Dispose()
        PictureBox2.Image = PictureBox1.Image.Clone
        If grade = 1 Then
            ' For grade 1, a counter above 93 is reset to 0 without drawing, leaving the blank
            ' card. Otherwise the counter wraps to 1 only when it equals Count, whereas the other
            ' grades wrap to 0 one step earlier.
            If Val(Label2.Text) > 93 Then
                Label2.Text = 0
            Else
                loadcard(Lista.Items(Val(Label2.Text)))
                If Val(Label2.Text) = Lista.Items.Count Then
                    Label2.Text = 1
                Else
                    Label2.Text = Val(Label2.Text) + 1
                End If
            End If
        End If
        If grade = 2 Then
            loadcard(ListB.Items(Val(Label2.Text)))
            ' Wrap example: with ten items and Label2 "9", Items(9) is drawn and Label2 becomes 0.
            If Val(Label2.Text) >= ListB.Items.Count - 1 Then
                Label2.Text = 0
            Else
                Label2.Text = Val(Label2.Text) + 1
            End If
        ElseIf grade = 3 Then
            loadcard(ListC.Items(Val(Label2.Text)))
            If Val(Label2.Text) >= ListC.Items.Count - 1 Then
                Label2.Text = 0
            Else
                Label2.Text = Val(Label2.Text) + 1
            End If
        End If
        If grade = 0 Then
            loadcard(Listd.Items(Val(Label2.Text)))
            If Val(Label2.Text) >= (Listd.Items.Count - 1) Then
                Label2.Text = 0
            Else
                Label2.Text = Val(Label2.Text) + 1
            End If

        End If
        lblword.Text = Val(Label2.Text)

        ' A counter of 0 after a wrap is saved as Word 0, so the next Load shows Items(0) with
        ' Label2 at 1.
        If Val(Label2.Text) >= 1 Then
            My.Settings.Word = Val(Label2.Text) - 1
        Else : My.Settings.Word = 0
        End If
        My.Settings.Save()
    End Sub

    Private Sub LevelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LevelToolStripMenuItem.Click

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Choosing No shows a message and leaves without saving. Choosing Yes closes the form, and
        ' the save and Application.Exit below still run because Close does not end this handler.
        Dim result As MsgBoxResult = MsgBox("Exit?", MsgBoxStyle.YesNo, "Are you sure?")
        If result = MsgBoxResult.Yes Then
            MsgBox("Goodbye Friends!", MsgBoxStyle.OkOnly, "BYE")
            Me.Close()
        Else
            MsgBox("I am Glad you could stay!", MsgBoxStyle.OkOnly, "YAY!")

            Exit Sub
        End If
        My.Settings.Save()
        Application.Exit()

    End Sub



    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Show is non-modal, so this form stays usable while the About box is open.
        AboutBox1.Show()
    End Sub
End Class
