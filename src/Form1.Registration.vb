Imports System.IO
Imports System.Data.SqlClient

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim con As New SqlConnection
    Dim cmd As New SqlCommand

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Ends the pending edit of the current RegData2018 row, then saves the pending changes of both
    ''' tables through TableAdapterManager.UpdateAll.
    ''' </summary>
    Private Sub RegData2018BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.RegData2018BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RayregdataDataSet)

    End Sub
    ''' <summary>
    ''' Queries WMI for each Win32_BaseBoard instance and joins their SerialNumber values with ", ".
    ''' Each value is prefixed with the separator and Substring(2) strips the first one, so boards A
    ''' and B give "A, B", and no boards give an empty string. The calls on wmi and mb are
    ''' late-bound.
    ''' </summary>
    Private Function SystemSerialNumber() As String
        Dim wmi As Object = GetObject("WinMgmts:")
        Dim serials As String = ""
        Dim mbs As Object = wmi.InstancesOf("Win32_BaseBoard")
        For Each mb As Object In mbs
            serials &= ", " & mb.SerialNumber
        Next mb
        If serials.Length > 0 Then serials = serials.Substring(2)
        Return serials
    End Function

    ''' <summary>
    ''' Uses the same joining scheme as SystemSerialNumber over the ProcessorId of each
    ''' Win32_Processor on the local machine ("."), queried in root\cimv2 with impersonation.
    ''' Processors X and Y give "X, Y".
    ''' </summary>
    Private Function CpuId() As String
        Dim computer As String = "."
        Dim wmi As Object = GetObject("winmgmts:{impersonationLevel=impersonate}!\\" & computer & "\root\cimv2")
        Dim processors As Object = wmi.ExecQuery("Select * from Win32_Processor")

        Dim cpuInfo As String = ""
        For Each cpu As Object In processors
            cpuInfo = cpuInfo & ", " & cpu.ProcessorId
        Next
        If cpuInfo.Length > 0 Then cpuInfo = cpuInfo.Substring(2)
        Return cpuInfo

    End Function

    ''' <summary>
    ''' Runs at start-up. It sets the current user's Windows short-date pattern, opens con, fills
    ''' both tables of RayregdataDataSet, and puts the first line of AppName.dll from the
    ''' application folder into SoftNameCmb as the product name. An exception in any step skips the
    ''' steps after it.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        con.ConnectionString = My.Settings.rayregdataConnectionString
        cmd.Connection = con
        Try
            ' Only this open connection, con, is opened here. The table adapters build their own
            ' connection from the same setting, so the Open mainly decides whether the fills run
            ' at all.
            con.Open()
            Me.RegData2018TableAdapter.Fill(Me.RayregdataDataSet.RegData2018)
            Me.LicenBank2018TableAdapter.Fill(Me.RayregdataDataSet.LicenBank2018)
            Dim FilePath As String = My.Application.Info.DirectoryPath
            Dim DLLPath As String = FilePath + "\AppName.dll"
            ' AppName.dll is read as plain text, not loaded as an assembly, and only its first
            ' line is used.
            Dim MySReader As StreamReader = My.Computer.FileSystem.OpenTextFileReader(DLLPath)
            Dim mylines As String = MySReader.ReadLine

            SoftNameCmb.Text = mylines
            MySReader.Close()

        Catch ex As Exception
            ' The error message is shown only if SoftNameCmb already holds text, so a failure
            ' before the product name is read (for example in con.Open) shows nothing when the
            ' combo is still empty.
            If SoftNameCmb.Text <> "" Then
                MsgBox("Registration Server Error. Please Contact Technical Support - www.support.example")
            End If

        End Try
    End Sub

    Private Sub FreeRegBtn_Click(sender As Object, e As EventArgs) Handles FreeRegBtn.Click
        ' Email, business name, country and mobile are required for a free registration. Address,
        ' phone and web may stay empty.
        If FreeEmail.Text = "" Or FreeBusinessName.Text = "" Or FreeCountry.Text = "" Or FreeMob.Text = "" Then

            MsgBox("Please Fill Required Columns. It Mention Yellow Color")

        Else

            ' AddNew adds a row and makes it current, so the bound Reg* text boxes below write
            ' into that new row rather than into an existing registration.
            RegData2018BindingSource.AddNew()

            RegSysIDTextBox.Text = SystemCode.Text
            RegRegDateDateTimePicker.Value = DateTimePicker1.Value
            RegEmailTextBox.Text = FreeEmail.Text
            RegSoftNameTextBox.Text = SoftNameCmb.Text
            RegBusinessNameTextBox.Text = FreeBusinessName.Text
            RegBusinessAddressTextBox.Text = FreeAddress.Text
            RegCountryTextBox.Text = FreeCountry.Text
            RegPhoneTextBox.Text = FreePhone.Text
            RegMobileTextBox.Text = FreeMob.Text
            RegWebSiteTextBox.Text = FreeWeb.Text
            ' A free registration expires online 100 days after DateTimePicker1's date. For
            ' example, 1 January of a non-leap year gives 11 April.
            RegOnlineExpDateDateTimePicker.Value = DateTimePicker1.Value.AddDays(100)
            ' Free rows get an offline count of 400, while licensed rows get 400000000000. Both
            ' are stored as text.
            RegOfflineExpCountTextBox.Text = "400"
            RegPermissionTextBox.Text = "Free"
            RegSoftTypeTextBox.Text = "Professional"

            ' EndEdit commits the bound values into the new DataRow so that UpdateAll sees it as
            ' an Added row. Until then the row added by AddNew is still being edited and is not
            ' saved.
            Me.Validate()
            Me.RegData2018BindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RayregdataDataSet)

            MsgBox("Registered - Please Re-Open Application")

            Dim FilePath As String = My.Application.Info.DirectoryPath
            Dim ExePath As String

            ' Each of the three product names maps to its executable in the application folder.
            If SoftNameCmb.Text = "ChequePulseSE" Then
                ExePath = FilePath + "\ChequPulseSE18.1.exe"
            End If
            If SoftNameCmb.Text = "DordaFen" Then
                ExePath = FilePath + "\DordaFen_ERP.exe"
            End If
            If SoftNameCmb.Text = "ChequePulse" Then
                ExePath = FilePath + "\ChequePulse.exe"
            End If

            Dim psi As New ProcessStartInfo
            Dim p As New Process()
            With psi
                .UseShellExecute = True
                .WindowStyle = ProcessWindowStyle.Normal
                .Verb = "runas"
            End With
            ' The bare End that follows terminates the application right after the product is
            ' started, which is why the message asks the user to reopen it.
            p = Process.Start(ExePath)

            End
        End If

    End Sub


    Private Sub RegKey_TextChanged(sender As Object, e As EventArgs) Handles RegKey.TextChanged

    End Sub

    Private Sub RegKey_LostFocus(sender As Object, e As EventArgs) Handles RegKey.LostFocus
        ' Keeps only licence rows whose LBCDKey equals the typed key. Single quotes are doubled
        ' for the filter expression, so O'B becomes 'O''B'. The grid follows this filter, so its
        ' row count and current row below come from the matching rows.
        LicenBank2018BindingSource.Filter = "LBCDKey = '" + RegKey.Text.Replace("'", "''") + "'"
        If LicenBank2018DataGridView.RowCount = 0 Then
            RegKey.BackColor = Color.Red

        Else
            ' Green needs all three conditions: column 2 of the current matching row reads
            ' Available, column 4 equals the selected product, and the key is not empty.
            ' LiRegister_Click checks this colour rather than the key itself.
            If LicenBank2018DataGridView.CurrentRow.Cells(2).Value = "Available" And SoftNameCmb.Text = LicenBank2018DataGridView.CurrentRow.Cells(4).Value And RegKey.Text <> "" Then
                RegKey.BackColor = Color.Green
            Else
                RegKey.BackColor = Color.Red

            End If
        End If


    End Sub

    Private Sub LiRegister_Click(sender As Object, e As EventArgs) Handles LiRegister.Click
        ' Key, email, business name, country and phone are required. Address, mobile and web may
        ' stay empty.
        If RegKey.Text = "" Or LiEmail.Text = "" Or LiBusinessName.Text = "" Or LiCountry.Text = "" Or LiPhone.Text = "" Then


            MsgBox("Please Fill Required Columns. It Mention Yellow Color")
            Exit Sub

        End If
        ' A red key only shows a message and the sub continues. Both branches below need green,
        ' though, so nothing is saved.
        If RegKey.BackColor = Color.Red Then

            MsgBox("Error Registration Key")

        End If
        ' An empty RegSysIDTextBox means the filter set in SoftNameCmb_SelectedIndexChanged found
        ' no row for this machine's SystemCode, so a new registration row is added. A machine that
        ' already has a row is handled by the last branch.
        If RegKey.BackColor = Color.Green And RegSysIDTextBox.Text = "" Then

            RegData2018BindingSource.AddNew()

            RegSysIDTextBox.Text = SystemCode.Text
            RegCDKeyTextBox.Text = RegKey.Text
            RegRegDateDateTimePicker.Value = DateTimePicker1.Value
            RegEmailTextBox.Text = LiEmail.Text
            RegSoftNameTextBox.Text = SoftNameCmb.Text
            ' The licence type and the online expiry come from columns 5 and 3 of the matched
            ' licence row.
            RegSoftTypeTextBox.Text = LicenBank2018DataGridView.CurrentRow.Cells(5).Value
            RegBusinessNameTextBox.Text = LiBusinessName.Text
            RegBusinessAddressTextBox.Text = LiBusAddress.Text
            RegCountryTextBox.Text = LiCountry.Text
            RegPhoneTextBox.Text = LiPhone.Text
            RegMobileTextBox.Text = LiMob.Text
            RegWebSiteTextBox.Text = LiWeb.Text
            RegOnlineExpDateDateTimePicker.Value = LicenBank2018DataGridView.CurrentRow.Cells(3).Value
            RegOfflineExpCountTextBox.Text = "400000000000"
            RegPermissionTextBox.Text = "Licensed"
            ' Marks the licence row Registered and stamps it with this machine's SystemCode and
            ' the email. After that the key no longer turns green, because green needs Available.
            LicenBank2018DataGridView.CurrentRow.Cells(2).Value = "Registered"
            LicenBank2018DataGridView.CurrentRow.Cells(6).Value = SystemCode.Text
            LicenBank2018DataGridView.CurrentRow.Cells(7).Value = LiEmail.Text

            Me.Validate()
            ' The licence table is saved first through its own adapter, which accepts the saved
            ' rows' changes. The UpdateAll that follows therefore finds those rows unchanged and
            ' saves the RegData2018 row.
            Me.LicenBank2018BindingSource.EndEdit()
            Me.LicenBank2018TableAdapter.Update(Me.RayregdataDataSet)

            Me.Validate()
            Me.RegData2018BindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RayregdataDataSet)

            MsgBox("Registered - Please Re-Open Application")

            Dim FilePath As String = My.Application.Info.DirectoryPath
            Dim ExePath As String

            If SoftNameCmb.Text = "ChequePulseSE" Then
                ExePath = FilePath + "\ChequPulseSE18.1.exe"
            End If
            If SoftNameCmb.Text = "DordaFen" Then
                ExePath = FilePath + "\DordaFen_ERP.exe"
            End If
            If SoftNameCmb.Text = "ChequePulse" Then
                ExePath = FilePath + "\ChequePulse.exe"
            End If

            Dim psi As New ProcessStartInfo
            Dim p As New Process()
            With psi
                .UseShellExecute = True
                .WindowStyle = ProcessWindowStyle.Normal
                .Verb = "runas"
            End With
            p = Process.Start(ExePath)

            End
        End If
        ' Re-registers a machine that already has a row: the current filtered row is overwritten
        ' in place without AddNew, and the licence row is marked and saved as above. This is
        ' reached only when the branch above did not run, since that branch ends the application.
        If RegKey.BackColor = Color.Green And RegSysIDTextBox.Text = SystemCode.Text Then

            RegSysIDTextBox.Text = SystemCode.Text
            RegCDKeyTextBox.Text = RegKey.Text
            RegRegDateDateTimePicker.Value = DateTimePicker1.Value
            RegEmailTextBox.Text = LiEmail.Text
            RegSoftNameTextBox.Text = SoftNameCmb.Text
            RegSoftTypeTextBox.Text = LicenBank2018DataGridView.CurrentRow.Cells(5).Value
            RegBusinessNameTextBox.Text = LiBusinessName.Text
            RegBusinessAddressTextBox.Text = LiBusAddress.Text
            RegCountryTextBox.Text = LiCountry.Text
            RegPhoneTextBox.Text = LiPhone.Text
            RegMobileTextBox.Text = LiMob.Text
            RegWebSiteTextBox.Text = LiWeb.Text
            RegOnlineExpDateDateTimePicker.Value = LicenBank2018DataGridView.CurrentRow.Cells(3).Value
            RegOfflineExpCountTextBox.Text = "400000000000"
            RegPermissionTextBox.Text = "Licensed"
            LicenBank2018DataGridView.CurrentRow.Cells(2).Value = "Registered"
            LicenBank2018DataGridView.CurrentRow.Cells(6).Value = SystemCode.Text
            LicenBank2018DataGridView.CurrentRow.Cells(7).Value = LiEmail.Text
            Me.Validate()
            Me.LicenBank2018BindingSource.EndEdit()
            Me.LicenBank2018TableAdapter.Update(Me.RayregdataDataSet)


            Me.Validate()
            Me.RegData2018BindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RayregdataDataSet)

            MsgBox("Registerd - Please Re-Open Application")

            Dim FilePath As String = My.Application.Info.DirectoryPath
            Dim ExePath As String

            If SoftNameCmb.Text = "ChequePulseSE" Then
                ExePath = FilePath + "\ChequPulseSE18.1.exe"
            End If
            If SoftNameCmb.Text = "DordaFen" Then
                ExePath = FilePath + "\DordaFen_ERP.exe"
            End If
            If SoftNameCmb.Text = "ChequePulse" Then
                ExePath = FilePath + "\ChequePulse.exe"
            End If

            Dim psi As New ProcessStartInfo
            Dim p As New Process()
            With psi
                .UseShellExecute = True
                .WindowStyle = ProcessWindowStyle.Normal
                .Verb = "runas"
            End With
            p = Process.Start(ExePath)

            End
        End If
    End Sub

    ''' <summary>
    ''' Saves the pending changes of both tables, not only LicenBank2018, because UpdateAll goes
    ''' over both adapters the manager holds.
    ''' </summary>
    Private Sub LicenBank2018BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LicenBank2018BindingNavigatorSaveItem.Click
        Me.Validate()
        Me.LicenBank2018BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RayregdataDataSet)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SoftNameCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SoftNameCmb.SelectedIndexChanged

        ' The system code joins the computer name, CPU IDs, a product infix, board serials and a
        ' fixed suffix. Computer OFFICE, CPU X1 and board S9 give OFFICE-X1ABZS9RAY for DordaFen
        ' and OFFICE-X1CP18S9RAY for both ChequePulse products, so those two share a code on one
        ' machine. Any other product name leaves SystemCode unchanged.
        If SoftNameCmb.Text = "DordaFen" Then
            pcname.Text = My.Computer.Name
            lblSystemSerialNumbers.Text = SystemSerialNumber()
            lblCpuIds.Text = CpuId()
            SystemCode.Text = pcname.Text + "-" + lblCpuIds.Text + "ABZ" + lblSystemSerialNumbers.Text + "RAY"
        End If
        If SoftNameCmb.Text = "ChequePulseSE" Then
            pcname.Text = My.Computer.Name
            lblSystemSerialNumbers.Text = SystemSerialNumber()
            lblCpuIds.Text = CpuId()
            SystemCode.Text = pcname.Text + "-" + lblCpuIds.Text + "CP18" + lblSystemSerialNumbers.Text + "RAY"
        End If
        If SoftNameCmb.Text = "ChequePulse" Then
            pcname.Text = My.Computer.Name
            lblSystemSerialNumbers.Text = SystemSerialNumber()
            lblCpuIds.Text = CpuId()
            SystemCode.Text = pcname.Text + "-" + lblCpuIds.Text + "CP18" + lblSystemSerialNumbers.Text + "RAY"
        End If

        ' Narrows RegData2018 to this machine's registration, so the Reg* text boxes show that
        ' row, or stay empty when there is none.
        RegData2018BindingSource.Filter = "RegSysID = '" + SystemCode.Text.Replace("'", "''") + "'"

        ' An empty permission means there is no registration row, so free registration stays
        ' enabled. Otherwise free registration is disabled, and the stored details and key are
        ' copied into both the free and licensed fields so that a re-registration starts from
        ' them.
        If RegPermissionTextBox.Text = "" Then
            FreeRegBtn.Enabled = True
        Else
            FreeRegBtn.Enabled = False

            FreeEmail.Text = RegEmailTextBox.Text
            FreeBusinessName.Text = RegBusinessNameTextBox.Text
            FreeAddress.Text = RegBusinessAddressTextBox.Text
            FreeCountry.Text = RegCountryTextBox.Text
            FreePhone.Text = RegPhoneTextBox.Text
            FreeMob.Text = RegMobileTextBox.Text
            FreeWeb.Text = RegWebSiteTextBox.Text

            RegKey.Text = RegCDKeyTextBox.Text

            LiEmail.Text = RegEmailTextBox.Text
            LiBusinessName.Text = RegBusinessNameTextBox.Text
            LiBusAddress.Text = RegBusinessAddressTextBox.Text
            LiCountry.Text = RegCountryTextBox.Text
            LiPhone.Text = RegPhoneTextBox.Text
            LiMob.Text = RegMobileTextBox.Text
            LiWeb.Text = RegWebSiteTextBox.Text

        End If
    End Sub

    ''' <summary>
    ''' Disposes the designer components only when called through Dispose rather than from a
    ''' finalizer. The base class is disposed in every case through Finally.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
