Namespace My

    ' The program's start: the application framework opens Form1 as the main form.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.RenbeTro.Form1
        End Sub
    End Class
End Namespace
