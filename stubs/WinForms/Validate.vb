' Stand-in for ContainerControl.Validate, which Mono's Windows Forms lacks ("not yet implemented"), and for the
' part of BindingSource.EndEdit that Mono's leaves out: writing each bound control's value into its data source.
' Form1 calls Me.Validate() before each EndEdit, so what a registration puts into the bound fields reaches the row
' that is saved, as on Windows. RenbeTro.vbproj compiles it into the program only where the OS is not Windows.
Partial Class Form1

    Public Shadows Function Validate() As Boolean
        WriteBindings(Me)
        Return True
    End Function

    Private Shared Sub WriteBindings(parent As Control)
        For Each child As Control In parent.Controls
            For Each binding As Binding In child.DataBindings
                binding.WriteValue()
            Next
            WriteBindings(child)
        Next
    End Sub
End Class
