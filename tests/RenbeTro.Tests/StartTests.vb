Imports System.IO

<Collection("Program")>
Public Class StartTests
    Private ReadOnly server As ServerFixture

    Public Sub New(server As ServerFixture)
        Me.server = server
        Query(server.Connection, "DELETE FROM RegData2018")
    End Sub

    <Fact>
    Public Sub WindowOpensWhenTheServerCannotBeReached()
        Dim form = StartProgram("Data Source=127.0.0.1,9;Connect Timeout=2;User ID=test;Password=test")
        Try
            Assert.Equal("DordaFen Software Solutions App_Registration", OnForm(form, Function() form.Text))
            Assert.Equal({"DordaFen", "ChequePulse", "ChequePulseSE"}, form.SoftNameCmb.Items.Cast(Of String)())
            Assert.Equal({"Free Register", "Register Full Version"}, From page As TabPage In form.TabControl1.TabPages Select page.Text)
        Finally
            form.Invoke(Sub() form.Close())
        End Try
    End Sub

    <Fact>
    Public Sub LoadFillsTheRegistrationsFromTheServer()
        StoreFreeRegistration(server.Connection, "SHOP-PC-1ABZ2RAY", "DordaFen")
        Dim form = StartProgram(server.Connection)
        Try
            Dim row = OnForm(form, Function() form.RayregdataDataSet.RegData2018.Rows.Cast(Of DataRow)().Single())
            Assert.Equal("SHOP-PC-1ABZ2RAY", row("RegSysID"))
            Assert.Equal(Today.AddDays(100), row("RegOnlineExpDate"))
            Assert.Equal(400L, row("RegOfflineExpCount"))
        Finally
            form.Invoke(Sub() form.Close())
        End Try
    End Sub

    <Fact>
    Public Sub StartChoosesTheProductThatAppNameDllNames()
        Dim appName = Path.Combine(Folder, "AppName.dll")
        File.WriteAllText(appName, "ChequePulse" & vbCrLf & "setup 18.1" & vbCrLf)
        Try
            Assert.Matches("^chosen: ChequePulse \S+CP18\S*RAY$", RunHelper(server.Connection).Trim())
        Finally
            File.Delete(appName)
        End Try
    End Sub
End Class
