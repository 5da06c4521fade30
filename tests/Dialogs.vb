' The forms' MsgBox calls open modal boxes: while click runs, each box that opens is noted by its
' caption and answered with the next of the given buttons.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Dialogs
    Function Answer(click As Action, ParamArray buttons As String()) As List(Of String)
        Dim captions As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.Modal AndAlso Not answered.Contains(f)).ToList()
                    answered.Add(box)
                    captions.Add(box.Text)
                    box.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = buttons(captions.Count - 1)).PerformClick()
                Next
            End Sub
        timer.Start()
        click()
        timer.Dispose()
        Return captions
    End Function
End Module
