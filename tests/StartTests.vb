Public Class StartTests

    ' Runs the program's own start step, as My.Application does before it opens the main form.
    Private Class Start
        Inherits RALTANEX.My.MyApplication

        Function Open() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartMakesTheMathWindowMainAndOpensTheSightWordsWindow()
        Dim main = New Start().Open()

        Assert.IsType(Of Form1)(main)
        Dim words = Application.OpenForms.OfType(Of Form2)().Single()
        Assert.True(words.Visible)
        words.Dispose()
        main.Dispose()
    End Sub
End Class
