Namespace My

    'Starts the program: the math window (Form1) is the main form, and the sight-words window
    '(Form2) opens beside it.
    Partial Friend Class MyApplication

        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.RALTANEX.Form1
            Global.RALTANEX.Form2.Show()
        End Sub
    End Class
End Namespace
