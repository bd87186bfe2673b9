''' <summary>
''' Tests how choosing a product in the combo box sets the system code and the Free Register button,
''' on a server that holds only the rows a test stores itself. Each test drives Form1 through
''' WithProgram: it changes controls on the window's thread with Invoke and reads them back with
''' OnForm. The "Program" collection gives every test the one shared ServerFixture, and the
''' ProgramTest base deletes all of RegData2018 before each test.
''' </summary>
<Collection("Program")>
Public Class ProductTests
    Inherits ProgramTest

    Public Sub New(server As ServerFixture)
        MyBase.New(server)
    End Sub

    <Fact>
    Public Sub ChoosingAProductBuildsThisPcsSystemCodeWithTheProductsMark()
        WithProgram(server.Connection,
                    Sub(form)
                        ' Each product the combo offers is chosen in turn in one window, so the
                        ' code must be rebuilt on every change and not only at start.
                        For Each product In {"DordaFen", "ChequePulse", "ChequePulseSE"}
                            form.Invoke(Sub() form.SoftNameCmb.Text = product)
                            ' The mark is the only part of the code that depends on the product,
                            ' and both ChequePulse products share CP18.
                            Dim mark = If(product = "DordaFen", "ABZ", "CP18")
                            Assert.Equal(Environment.MachineName, OnForm(form, Function() form.pcname.Text))
                            ' An empty CPU id would still satisfy the concatenation below, so it
                            ' is checked on its own.
                            Assert.NotEqual("", OnForm(form, Function() form.lblCpuIds.Text))
                            ' Pieces such as SHOP-PC, 1, ABZ and 2 give "SHOP-PC-1ABZ2RAY", the
                            ' shape of code that StartTests stores.
                            Assert.Equal(OnForm(form, Function() form.pcname.Text & "-" & form.lblCpuIds.Text & mark & form.lblSystemSerialNumbers.Text & "RAY"),
                                         OnForm(form, Function() form.SystemCode.Text))
                            ' With no row stored, the button is enabled for every product.
                            Assert.True(OnForm(form, Function() form.FreeRegBtn.Enabled))
                        Next
                    End Sub)
    End Sub

    <Fact>
    Public Sub ARegisteredPcHasFreeRegisterDisabledAndItsDetailsInBothTabs()
        ' SystemCodeOf runs a program of its own to learn the code, so the stored row carries
        ' exactly this PC's ChequePulse code.
        StoreFreeRegistration(server.Connection, SystemCodeOf(server.Connection, "ChequePulse"), "ChequePulse")
        WithProgram(server.Connection,
                    Sub(form)
                        form.Invoke(Sub() form.SoftNameCmb.Text = "ChequePulse")
                        Assert.False(OnForm(form, Function() form.FreeRegBtn.Enabled))
                        Dim details = {"owner@shop.example", "Corner Shop", "1 High Street", "Ireland", "01 234", "087 123", "shop.example"}
                        ' Both tabs show the stored row, field for field, in the same order.
                        Assert.Equal(details, OnForm(form, Function() From box In {form.FreeEmail, form.FreeBusinessName, form.FreeAddress, form.FreeCountry, form.FreePhone, form.FreeMob, form.FreeWeb} Select box.Text))
                        Assert.Equal(details, OnForm(form, Function() From box In {form.LiEmail, form.LiBusinessName, form.LiBusAddress, form.LiCountry, form.LiPhone, form.LiMob, form.LiWeb} Select box.Text))

                        ' The row is for ChequePulse only, so DordaFen finds no registration and
                        ' the button is enabled again.
                        form.Invoke(Sub() form.SoftNameCmb.Text = "DordaFen")
                        Assert.True(OnForm(form, Function() form.FreeRegBtn.Enabled))
                    End Sub)
    End Sub
End Class
