' Stand-ins for three places where Mono's Windows Forms does less than Windows' in what Form1 rests on.
' RenbeTro.vbproj compiles this into the program only where the OS is not Windows.
Partial Class Form1

    ' Mono lacks ContainerControl.Validate ("not yet implemented"), and its BindingSource.EndEdit leaves out what
    ' Windows' does first: writing each bound control's value into its data source. Form1 calls Me.Validate()
    ' before each EndEdit, so this does that writing, and what a registration puts into the bound fields reaches
    ' the row that is saved.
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

    ' Mono's DataGridView adds its new-row placeholder to the data source as a pending row and makes it current,
    ' so the registration fields would show that empty row instead of this PC's registration. The grid is hidden;
    ' it takes no new rows here.
    Protected Overrides Sub OnLoad(e As EventArgs)
        RegData2018DataGridView.AllowUserToAddRows = False
        MyBase.OnLoad(e)
    End Sub

    ' Where the registrations' filter leaves no row, Windows empties the fields bound to them and Mono leaves the
    ' last row's values there, so a product this PC has no registration for would show another's.
    Private Sub EmptyBoundFields(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles RegData2018BindingSource.ListChanged
        If RegData2018BindingSource.Count > 0 Then Return
        For Each binding As Binding In RegData2018BindingSource.CurrencyManager.Bindings
            If TypeOf binding.Control Is TextBox Then binding.Control.Text = ""
        Next
    End Sub
End Class
