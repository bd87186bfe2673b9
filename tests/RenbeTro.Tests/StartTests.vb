Imports System.IO

<Collection("Program")>
Public Class StartTests
    Inherits ProgramTest

    Public Sub New(server As ServerFixture)
        MyBase.New(server)
    End Sub

    <Fact>
    Public Sub WindowOpensWhenTheServerCannotBeReached()
        ' Nothing answers on loopback port 9, and the two-second timeout makes the failing
        ' connection at load end quickly; the window must still open.
        WithProgram("Data Source=127.0.0.1,9;Connect Timeout=2;User ID=test;Password=test",
                    Sub(form)
                        Assert.Equal("DordaFen Software Solutions App_Registration", OnForm(form, Function() form.Text))
                        ' The combo offers the three products in this order.
                        Assert.Equal({"DordaFen", "ChequePulse", "ChequePulseSE"}, form.SoftNameCmb.Items.Cast(Of String)())
                        Assert.Equal({"Free Register", "Register Full Version"}, From page As TabPage In form.TabControl1.TabPages Select page.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub LoadFillsTheRegistrationsFromTheServer()
        ' The code need not be this PC's, since load brings in every row and not only this PC's.
        StoreFreeRegistration(server.Connection, "SHOP-PC-1ABZ2RAY", "DordaFen")
        WithProgram(server.Connection,
                    Sub(form)
                        Dim row = OnForm(form, Function() form.RayregdataDataSet.RegData2018.Rows.Cast(Of DataRow)().Single())
                        Assert.Equal("SHOP-PC-1ABZ2RAY", row("RegSysID"))
                        Assert.Equal(Today.AddDays(100), row("RegOnlineExpDate"))
                        ' The count comes back as a 64-bit integer, so 400L is compared.
                        Assert.Equal(400L, row("RegOfflineExpCount"))
                    End Sub)
    End Sub

    <Fact>
    Public Sub StartChoosesTheProductThatAppNameDllNames()
        Dim appName = Path.Combine(Folder, "AppName.dll")
        ' The first line names ChequePulse, the product the program should choose at start.
        File.WriteAllText(appName, "ChequePulse" & vbCrLf & "setup 18.1" & vbCrLf)
        Try
            ' After the product comes a system code carrying the ChequePulse mark CP18 and ending
            ' in RAY.
            Assert.Matches("^chosen: ChequePulse \S+CP18\S*RAY$", RunHelper(server.Connection).Trim())
        Finally
            ' Deleting the file lets later programs start without it.
            File.Delete(appName)
        End Try
    End Sub
End Class
