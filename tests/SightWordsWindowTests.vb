Imports RALTANEX.My

Public Class SightWordsWindowTests
    Implements IDisposable

    ''' <summary>
    ''' The default settings instance is shared, so values set here stay across tests and windows;
    ''' each test sets Grade and Word before opening a window.
    ''' </summary>
    Private ReadOnly settings As MySettings = MySettings.Default
    Private window As Form2

    ''' <summary>
    ''' Grade and Word are stored before the form is built because the window picks its list and
    ''' card from them when it opens.
    ''' </summary>
    Private Function Open(grade As Integer, word As Integer) As Form2
        settings.Grade = grade
        settings.Word = word
        window = New Form2()
        window.Show()
        Return window
    End Function

    ''' <summary>
    ''' Disposes only the last window that Open made; tests that open twice dispose the first window
    ''' themselves.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        window.Dispose()
    End Sub

    ' Where loadcard writes a word's card, deleted first so that a test sees it written anew.
    Private Shared Function CardFile(word As String) As String
        ' Cards are saved as JPEG files, named by the word, in the user's Pictures folder.
        Dim path = Environment.GetFolderPath(Environment.SpecialFolder.MyPictures) & "\" & word & ".jpg"
        ' File.Delete does nothing when the file is absent, so this also works on a first run.
        IO.File.Delete(path)
        Return path
    End Function

    ' True when the card shows ink: a dark pixel in the band where loadcard draws the word.
    Private Shared Function Inked(card As Image) As Boolean
        Dim bmp = CType(card, Bitmap)
        ' Rows 120 to 200 are where the word is drawn; a red value below 128 counts as ink, so a
        ' blank card returns False.
        For y = 120 To 200
            For x = 0 To bmp.Width - 1
                If bmp.GetPixel(x, y).R < 128 Then Return True
            Next
        Next
        Return False
    End Function

    <Fact>
    Public Sub StartShowsTheSavedWordOfTheSavedListAndWritesItsCard()
        settings.Name = "Ann"
        Dim card = CardFile("such")
        ' Grade 2 shows ListB, and word index 3 appears as "3" and writes the card for "such".
        Open(2, 3)

        Assert.Equal("Welcome to SightWord       Ann", window.Text)
        Assert.True(window.ListB.Visible)
        Assert.Equal("3", window.lblword.Text)
        Assert.True(Inked(window.PictureBox2.Image))
        Assert.True(IO.File.Exists(card))
    End Sub

    <Fact>
    Public Sub NextShowsTheNextCardAndSavesThePositionForTheNextStart()
        Open(1, 0)
        Dim card = CardFile("use")
        ' Button2 moves on one word and saves the grade and word straight away; the Reload below
        ' proves this by rereading the stored values.
        window.Button2.PerformClick()

        Assert.Equal("2", window.lblword.Text)
        Assert.True(IO.File.Exists(card))
        settings.Reload()
        Assert.Equal(1, settings.Grade)
        Assert.Equal(1, settings.Word)
        window.Dispose()

        ' Reopening at the saved position writes the same card again, which shows that the start
        ' uses the saved word.
        Dim again = CardFile("use")
        Open(settings.Grade, settings.Word)
        Assert.True(IO.File.Exists(again))
    End Sub

    <Fact>
    Public Sub NextWrapsToTheFirstWordAfterTheLast()
        ' Index 13 is the last word of grade 0's list, so Next wraps to index 0 and shows "Bingo".
        Open(0, 13)
        Dim card = CardFile("Bingo")
        window.Button2.PerformClick()
        Assert.True(IO.File.Exists(card))
        Assert.Equal("0", window.Label2.Text)
        Assert.Equal(0, settings.Word)

        ' The hidden Button3 steps through Mayaslist counting from one, and wraps after the last.
        window.Button3.Visible = True
        window.Button3.PerformClick()
        Assert.Equal("2", window.Label2.Text)
        ' Setting the label to 15 puts Button3 at its last index, so the next click wraps back to
        ' 1.
        window.Label2.Text = "15"
        window.Button3.PerformClick()
        Assert.Equal("1", window.Label2.Text)
        window.Dispose()

        ' Two steps from index 92 wrap list one back to index 0, whose card shows no word.
        Open(1, 92)
        window.Button2.PerformClick()
        window.Button2.PerformClick()
        Assert.Equal("0", window.Label2.Text)
        Assert.False(Inked(window.PictureBox2.Image))
        ' Button1, under the card, counts from one too.
        window.Button1.PerformClick()
        Assert.Equal("2", window.Label2.Text)
    End Sub

    <Fact>
    Public Sub LevelMenuSwitchesTheListAndShowsItsFirstCard()
        Open(1, 5)
        ' Each tuple pairs a menu item with the list it shows, that list's first word and the
        ' grade it saves; Zaraslist saves grade 0.
        Dim levels = {
            (window.Level2ToolStripMenuItem, window.ListB, "over", 2),
            (window.Level3ToolStripMenuItem, window.ListC, "Wish", 3),
            (window.ZaraslistToolStripMenuItem, window.Listd, "Love", 0),
            (window.Level1ToolStripMenuItem, window.Lista, "be", 1)}
        For Each level In levels
            Dim card = CardFile(level.Item3)
            level.Item1.PerformClick()
            Assert.True(level.Item2.Visible)
            Assert.True(IO.File.Exists(card))
            Assert.Equal("0", window.Label2.Text)
            Assert.Equal(level.Item4, settings.Grade)
        Next
    End Sub

    <Fact>
    Public Sub AboutOpensTheAboutBoxAndOkClosesIt()
        Open(1, 0)
        ' The about box opens without blocking, so the test can find it among the open forms and
        ' click OK itself.
        window.AboutToolStripMenuItem.PerformClick()
        Dim about = Application.OpenForms.OfType(Of AboutBox1)().Single()
        Assert.Equal("RALTANEX", about.LabelTitle.Text)
        ' The version comes from the assembly info, so this check follows any change to the
        ' assembly version.
        Assert.Equal("Version 1.0.0.0", about.LabelVersion.Text)

        about.OKButton.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub

    <Fact>
    Public Sub ExitAsksAndOnYesSavesAndCloses()
        Open(1, 0)
        ' Answering No to the confirmation still shows a second box, captioned YAY!, and leaves
        ' the window open.
        Assert.Equal({"Are you sure?", "YAY!"}, Dialogs.Answer(AddressOf window.ExitToolStripMenuItem.PerformClick, "No", "OK"))
        Assert.True(window.Visible)

        ' Set after opening so that the Reload below shows whether answering Yes saved the current
        ' settings.
        settings.Word = 7
        Assert.Equal({"Are you sure?", "BYE"}, Dialogs.Answer(AddressOf window.ExitToolStripMenuItem.PerformClick, "Yes", "OK"))
        Assert.True(window.IsDisposed)
        settings.Reload()
        Assert.Equal(7, settings.Word)
    End Sub
End Class
