''' <summary>
''' The helper: runs a free registration, which ends the program (its End), in a process of its own.
''' Arguments: the connection string, the product, then Email, Business Name, Business Address, Country, Phone,
''' Mobile and Web Site. It prints each message the program shows as "message: " and its text.
''' </summary>
Module Helper
    Sub Main(args As String())
        Dim form = StartProgram(args(0))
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
