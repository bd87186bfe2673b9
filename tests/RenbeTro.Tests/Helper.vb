''' <summary>
''' The helper: starts the program in a process of its own, as RenbeTro.exe beside it, for what a test can't run
''' in its own: what the program does at start with the files beside it, and a free registration, which ends the
''' program (its End). Arguments: the connection string; for a free registration then the product, Email, Business
''' Name, Business Address, Country, Phone, Mobile and Web Site. It prints the product chosen at start as
''' "chosen: " and the system code, and each message the program shows as "message: " and its text.
''' </summary>
Module Helper
    Sub Main(args As String())
        Dim form = StartProgram(args(0))
        Console.WriteLine("chosen: " & OnForm(form, Function() form.SoftNameCmb.Text & " " & form.SystemCode.Text))
        If args.Length = 1 Then
            form.Invoke(Sub() form.Close())
            Return
        End If
        form.Invoke(Sub()
                        form.SoftNameCmb.Text = args(1)
                        Dim fields = {form.FreeEmail, form.FreeBusinessName, form.FreeAddress, form.FreeCountry, form.FreePhone, form.FreeMob, form.FreeWeb}
                        For i = 0 To fields.Length - 1
                            fields(i).Text = args(i + 2)
                        Next
                    End Sub)
        form.BeginInvoke(Sub() form.FreeRegBtn.PerformClick())
        Do
            Console.WriteLine("message: " & AnswerMessageBox(form))
        Loop
    End Sub
End Module
