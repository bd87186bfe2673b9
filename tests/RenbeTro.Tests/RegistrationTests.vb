Imports System.IO

<Collection("Program")>
Public Class RegistrationTests
    Inherits ProgramTest

    Private Const Required = "Please Fill Required Columns. It Mention Yellow Color"

    Public Sub New(server As ServerFixture)
        MyBase.New(server)
    End Sub

    <Fact>
    Public Sub FreeRegistrationSavesThePcStartsTheProductAndEnds()
        ' The started product's name is read from products.log beside RenbeTro.exe; deleting it
        ' first means the wait below can only find what this run writes.
        Dim log = Path.Combine(Folder, "products.log")
        File.Delete(log)
        ' A free registration ends the program's process, so it runs in the helper; Address, Phone
        ' and Web Site are left empty, yet the registration still succeeds.
        Dim output = RunHelper(server.Connection, "ChequePulse", "owner@shop.example", "Corner Shop", "", "Ireland", "", "087 123", "")
        ' The message is the last thing the helper prints before its process ends.
        Assert.EndsWith("message: Registered - Please Re-Open Application", output.Trim())
        ' The log may appear only after the helper's output has ended, so it is waited for.
        WaitFor(Function() If(File.Exists(log), log, Nothing))
        Assert.Equal("ChequePulse.exe", File.ReadAllText(log).Trim())

        ' Single fails unless exactly one row was saved.
        Dim row = Query(server.Connection, "SELECT * FROM RegData2018").Rows.Cast(Of DataRow)().Single()
        Assert.Equal(Today, CDate(row("RegRegDate")).Date)
        Assert.Equal(Today.AddDays(100), CDate(row("RegOnlineExpDate")).Date)
        ' Each column is compared as a string, so the count 400 is matched as "400".
        Assert.Equal({"400", "Free", "Professional", "ChequePulse", "owner@shop.example", "Corner Shop", "Ireland", "087 123"},
                     From column In {"RegOfflineExpCount", "RegPermission", "RegSoftType", "RegSoftName", "RegEmail", "RegBusinessName", "RegCountry", "RegMobile"} Select CStr(row(column)))

        ' A fresh program on the same server has to find the row that the helper's program saved.
        WithProgram(server.Connection,
                    Sub(form)
                        form.Invoke(Sub() form.SoftNameCmb.Text = "ChequePulse")
                        Assert.Equal(row("RegSysID"), OnForm(form, Function() form.SystemCode.Text))
                        Assert.False(OnForm(form, Function() form.FreeRegBtn.Enabled))
                        Assert.Equal("Corner Shop", OnForm(form, Function() form.LiBusinessName.Text))
                    End Sub)
    End Sub

    <Fact>
    Public Sub FreeRegistrationWithoutAProductOrMobileSavesNothing()
        WithProgram(server.Connection,
                    Sub(form)
                        form.Invoke(Sub()
                                        form.FreeEmail.Text = "owner@shop.example"
                                        form.FreeBusinessName.Text = "Corner Shop"
                                        form.FreeCountry.Text = "Ireland"
                                        form.FreeMob.Text = "087 123"
                                    End Sub)
                        ' With no product chosen, the button stays disabled even though every
                        ' required field is filled.
                        Assert.False(OnForm(form, Function() form.FreeRegBtn.Enabled))

                        form.Invoke(Sub()
                                        form.SoftNameCmb.Text = "DordaFen"
                                        form.FreeMob.Text = ""
                                    End Sub)
                        ' BeginInvoke is used because the click shows a modal box: Invoke would
                        ' wait for it to close, and AnswerMessageBox could never find it.
                        form.BeginInvoke(Sub() form.FreeRegBtn.PerformClick())
                        Assert.Equal(Required, AnswerMessageBox(form))
                        ' The window stays open here, whereas a successful free registration ends
                        ' the program.
                        Assert.True(OnForm(form, Function() form.Visible))
                        Assert.Equal(0, Query(server.Connection, "SELECT * FROM RegData2018").Rows.Count)
                    End Sub)
    End Sub

    <Fact>
    Public Sub AKeyThatIsNotInTheLicenceBankIsRedAndRefused()
        WithProgram(server.Connection,
                    Sub(form)
                        form.Invoke(Sub()
                                        form.SoftNameCmb.Text = "ChequePulse"
                                        ' TabPage2 is the "Register Full Version" tab.
                                        form.TabControl1.SelectedTab = form.TabPage2
                                        form.RegKey.Text = "NOT-A-KEY"
                                        form.LiEmail.Text = "owner@shop.example"
                                        form.LiBusinessName.Text = "Corner Shop"
                                        form.LiCountry.Text = "Ireland"
                                        form.LiPhone.Text = "01 234"
                                        ' Focus goes to the key and then, below, moves away, so
                                        ' the key box loses focus before its colour is read.
                                        form.RegKey.Focus()
                                    End Sub)
                        form.Invoke(Sub() form.LiEmail.Focus())
                        Assert.Equal(Color.Red, OnForm(form, Function() form.RegKey.BackColor))
                        form.BeginInvoke(Sub() form.LiRegister.PerformClick())
                        Assert.Equal("Error Registration Key", AnswerMessageBox(form))
                        ' The refused key leaves the table empty.
                        Assert.Equal(0, Query(server.Connection, "SELECT * FROM RegData2018").Rows.Count)

                        ' With the key still wrong and Phone emptied, the required-fields message
                        ' is shown instead of the key error.
                        form.Invoke(Sub() form.LiPhone.Text = "")
                        form.BeginInvoke(Sub() form.LiRegister.PerformClick())
                        Assert.Equal(Required, AnswerMessageBox(form))
                    End Sub)
    End Sub

    <Fact>
    Public Sub SavingTheLicenceBankSavesTheDataSetsEdits()
        StoreFreeRegistration(server.Connection, SystemCodeOf(server.Connection, "DordaFen"), "DordaFen")
        WithProgram(server.Connection,
                    Sub(form)
                        form.Invoke(Sub()
                                        form.SoftNameCmb.Text = "DordaFen"
                                        ' The edit goes straight into the data set and not into a
                                        ' bound control, so only the save button's own work can
                                        ' carry it to the server.
                                        form.RayregdataDataSet.RegData2018.Rows(0)("RegPhone") = "01 999"
                                        form.LicenBank2018BindingNavigatorSaveItem.PerformClick()
                                    End Sub)
                        ' The value is read back through a separate connection, so it shows what
                        ' the server holds.
                        Assert.Equal("01 999", Query(server.Connection, "SELECT RegPhone FROM RegData2018").Rows(0)(0))
                    End Sub)
    End Sub
End Class
