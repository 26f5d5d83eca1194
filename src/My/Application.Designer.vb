Namespace My

    ' Names Form1 as the main form that the compiler's My.MyApplication.Main runs.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Calculador.Form1
        End Sub
    End Class
End Namespace
