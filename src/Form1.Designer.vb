Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New ComponentModel.Container()
        Dim RegSysIDLabel1 As System.Windows.Forms.Label
        Dim RegCDKeyLabel1 As System.Windows.Forms.Label
        Dim RegRegDateLabel As System.Windows.Forms.Label
        Dim RegEmailLabel As System.Windows.Forms.Label
        Dim RegSoftNameLabel As System.Windows.Forms.Label
        Dim RegSoftTypeLabel As System.Windows.Forms.Label
        Dim RegBusinessNameLabel As System.Windows.Forms.Label
        Dim RegBusinessAddressLabel As System.Windows.Forms.Label
        Dim RegCountryLabel As System.Windows.Forms.Label
        Dim RegPhoneLabel As System.Windows.Forms.Label
        Dim RegMobileLabel As System.Windows.Forms.Label
        Dim RegWebSiteLabel As System.Windows.Forms.Label
        Dim RegOnlineExpDateLabel As System.Windows.Forms.Label
        Dim RegOfflineExpCountLabel As System.Windows.Forms.Label
        Dim RegPermissionLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.LiRegister = New System.Windows.Forms.Button()
        Me.LiWeb = New System.Windows.Forms.TextBox()
        Me.LiMob = New System.Windows.Forms.TextBox()
        Me.LiPhone = New System.Windows.Forms.TextBox()
        Me.LiCountry = New System.Windows.Forms.TextBox()
        Me.LiBusAddress = New System.Windows.Forms.TextBox()
        Me.LiBusinessName = New System.Windows.Forms.TextBox()
        Me.LiEmail = New System.Windows.Forms.TextBox()
        Me.RegKey = New System.Windows.Forms.TextBox()
        Me.FreeEmail = New System.Windows.Forms.TextBox()
        Me.FreeRegBtn = New System.Windows.Forms.Button()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.FreeWeb = New System.Windows.Forms.TextBox()
        Me.FreeMob = New System.Windows.Forms.TextBox()
        Me.FreePhone = New System.Windows.Forms.TextBox()
        Me.FreeCountry = New System.Windows.Forms.TextBox()
        Me.FreeAddress = New System.Windows.Forms.TextBox()
        Me.FreeBusinessName = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RegPermissionTextBox = New System.Windows.Forms.TextBox()
        Me.RegData2018BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RayregdataDataSet = New RenbeTro.rayregdataDataSet()
        Me.RegOfflineExpCountTextBox = New System.Windows.Forms.TextBox()
        Me.RegOnlineExpDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.RegWebSiteTextBox = New System.Windows.Forms.TextBox()
        Me.RegMobileTextBox = New System.Windows.Forms.TextBox()
        Me.RegPhoneTextBox = New System.Windows.Forms.TextBox()
        Me.RegCountryTextBox = New System.Windows.Forms.TextBox()
        Me.RegBusinessAddressTextBox = New System.Windows.Forms.TextBox()
        Me.RegBusinessNameTextBox = New System.Windows.Forms.TextBox()
        Me.RegSoftTypeTextBox = New System.Windows.Forms.TextBox()
        Me.RegSoftNameTextBox = New System.Windows.Forms.TextBox()
        Me.RegEmailTextBox = New System.Windows.Forms.TextBox()
        Me.RegRegDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.RegCDKeyTextBox = New System.Windows.Forms.TextBox()
        Me.RegSysIDTextBox = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.LicenBank2018BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.LicenBank2018BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.LicenBank2018BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.pcname = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SystemCode = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblCpuIds = New System.Windows.Forms.Label()
        Me.lblSystemSerialNumbers = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LicenBank2018DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RegData2018DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LicenBank2018TableAdapter = New RenbeTro.rayregdataDataSetTableAdapters.LicenBank2018TableAdapter()
        Me.TableAdapterManager = New RenbeTro.rayregdataDataSetTableAdapters.TableAdapterManager()
        Me.RegData2018TableAdapter = New RenbeTro.rayregdataDataSetTableAdapters.RegData2018TableAdapter()
        Me.SoftNameCmb = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button16 = New System.Windows.Forms.Button()
        RegSysIDLabel1 = New System.Windows.Forms.Label()
        RegCDKeyLabel1 = New System.Windows.Forms.Label()
        RegRegDateLabel = New System.Windows.Forms.Label()
        RegEmailLabel = New System.Windows.Forms.Label()
        RegSoftNameLabel = New System.Windows.Forms.Label()
        RegSoftTypeLabel = New System.Windows.Forms.Label()
        RegBusinessNameLabel = New System.Windows.Forms.Label()
        RegBusinessAddressLabel = New System.Windows.Forms.Label()
        RegCountryLabel = New System.Windows.Forms.Label()
        RegPhoneLabel = New System.Windows.Forms.Label()
        RegMobileLabel = New System.Windows.Forms.Label()
        RegWebSiteLabel = New System.Windows.Forms.Label()
        RegOnlineExpDateLabel = New System.Windows.Forms.Label()
        RegOfflineExpCountLabel = New System.Windows.Forms.Label()
        RegPermissionLabel = New System.Windows.Forms.Label()
        Me.TabPage2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.RegData2018BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RayregdataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        CType(Me.LicenBank2018BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LicenBank2018BindingNavigator.SuspendLayout()
        CType(Me.LicenBank2018BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.LicenBank2018DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegData2018DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'RegSysIDLabel1
        '
        RegSysIDLabel1.AutoSize = True
        RegSysIDLabel1.Location = New System.Drawing.Point(73, 37)
        RegSysIDLabel1.Name = "RegSysIDLabel1"
        RegSysIDLabel1.Size = New System.Drawing.Size(64, 13)
        RegSysIDLabel1.TabIndex = 33
        RegSysIDLabel1.Text = "Reg Sys ID:"
        '
        'RegCDKeyLabel1
        '
        RegCDKeyLabel1.AutoSize = True
        RegCDKeyLabel1.Location = New System.Drawing.Point(71, 63)
        RegCDKeyLabel1.Name = "RegCDKeyLabel1"
        RegCDKeyLabel1.Size = New System.Drawing.Size(66, 13)
        RegCDKeyLabel1.TabIndex = 34
        RegCDKeyLabel1.Text = "Reg CDKey:"
        '
        'RegRegDateLabel
        '
        RegRegDateLabel.AutoSize = True
        RegRegDateLabel.Location = New System.Drawing.Point(58, 90)
        RegRegDateLabel.Name = "RegRegDateLabel"
        RegRegDateLabel.Size = New System.Drawing.Size(79, 13)
        RegRegDateLabel.TabIndex = 35
        RegRegDateLabel.Text = "Reg Reg Date:"
        '
        'RegEmailLabel
        '
        RegEmailLabel.AutoSize = True
        RegEmailLabel.Location = New System.Drawing.Point(79, 114)
        RegEmailLabel.Name = "RegEmailLabel"
        RegEmailLabel.Size = New System.Drawing.Size(58, 13)
        RegEmailLabel.TabIndex = 36
        RegEmailLabel.Text = "Reg Email:"
        '
        'RegSoftNameLabel
        '
        RegSoftNameLabel.AutoSize = True
        RegSoftNameLabel.Location = New System.Drawing.Point(54, 140)
        RegSoftNameLabel.Name = "RegSoftNameLabel"
        RegSoftNameLabel.Size = New System.Drawing.Size(83, 13)
        RegSoftNameLabel.TabIndex = 37
        RegSoftNameLabel.Text = "Reg Soft Name:"
        '
        'RegSoftTypeLabel
        '
        RegSoftTypeLabel.AutoSize = True
        RegSoftTypeLabel.Location = New System.Drawing.Point(58, 166)
        RegSoftTypeLabel.Name = "RegSoftTypeLabel"
        RegSoftTypeLabel.Size = New System.Drawing.Size(79, 13)
        RegSoftTypeLabel.TabIndex = 38
        RegSoftTypeLabel.Text = "Reg Soft Type:"
        '
        'RegBusinessNameLabel
        '
        RegBusinessNameLabel.AutoSize = True
        RegBusinessNameLabel.Location = New System.Drawing.Point(31, 192)
        RegBusinessNameLabel.Name = "RegBusinessNameLabel"
        RegBusinessNameLabel.Size = New System.Drawing.Size(106, 13)
        RegBusinessNameLabel.TabIndex = 39
        RegBusinessNameLabel.Text = "Reg Business Name:"
        '
        'RegBusinessAddressLabel
        '
        RegBusinessAddressLabel.AutoSize = True
        RegBusinessAddressLabel.Location = New System.Drawing.Point(21, 218)
        RegBusinessAddressLabel.Name = "RegBusinessAddressLabel"
        RegBusinessAddressLabel.Size = New System.Drawing.Size(116, 13)
        RegBusinessAddressLabel.TabIndex = 40
        RegBusinessAddressLabel.Text = "Reg Business Address:"
        '
        'RegCountryLabel
        '
        RegCountryLabel.AutoSize = True
        RegCountryLabel.Location = New System.Drawing.Point(68, 244)
        RegCountryLabel.Name = "RegCountryLabel"
        RegCountryLabel.Size = New System.Drawing.Size(69, 13)
        RegCountryLabel.TabIndex = 41
        RegCountryLabel.Text = "Reg Country:"
        '
        'RegPhoneLabel
        '
        RegPhoneLabel.AutoSize = True
        RegPhoneLabel.Location = New System.Drawing.Point(73, 270)
        RegPhoneLabel.Name = "RegPhoneLabel"
        RegPhoneLabel.Size = New System.Drawing.Size(64, 13)
        RegPhoneLabel.TabIndex = 42
        RegPhoneLabel.Text = "Reg Phone:"
        '
        'RegMobileLabel
        '
        RegMobileLabel.AutoSize = True
        RegMobileLabel.Location = New System.Drawing.Point(73, 296)
        RegMobileLabel.Name = "RegMobileLabel"
        RegMobileLabel.Size = New System.Drawing.Size(64, 13)
        RegMobileLabel.TabIndex = 43
        RegMobileLabel.Text = "Reg Mobile:"
        '
        'RegWebSiteLabel
        '
        RegWebSiteLabel.AutoSize = True
        RegWebSiteLabel.Location = New System.Drawing.Point(60, 322)
        RegWebSiteLabel.Name = "RegWebSiteLabel"
        RegWebSiteLabel.Size = New System.Drawing.Size(77, 13)
        RegWebSiteLabel.TabIndex = 44
        RegWebSiteLabel.Text = "Reg Web Site:"
        '
        'RegOnlineExpDateLabel
        '
        RegOnlineExpDateLabel.AutoSize = True
        RegOnlineExpDateLabel.Location = New System.Drawing.Point(27, 349)
        RegOnlineExpDateLabel.Name = "RegOnlineExpDateLabel"
        RegOnlineExpDateLabel.Size = New System.Drawing.Size(110, 13)
        RegOnlineExpDateLabel.TabIndex = 45
        RegOnlineExpDateLabel.Text = "Reg Online Exp Date:"
        '
        'RegOfflineExpCountLabel
        '
        RegOfflineExpCountLabel.AutoSize = True
        RegOfflineExpCountLabel.Location = New System.Drawing.Point(22, 374)
        RegOfflineExpCountLabel.Name = "RegOfflineExpCountLabel"
        RegOfflineExpCountLabel.Size = New System.Drawing.Size(115, 13)
        RegOfflineExpCountLabel.TabIndex = 46
        RegOfflineExpCountLabel.Text = "Reg Offline Exp Count:"
        '
        'RegPermissionLabel
        '
        RegPermissionLabel.AutoSize = True
        RegPermissionLabel.Location = New System.Drawing.Point(54, 400)
        RegPermissionLabel.Name = "RegPermissionLabel"
        RegPermissionLabel.Size = New System.Drawing.Size(83, 13)
        RegPermissionLabel.TabIndex = 47
        RegPermissionLabel.Text = "Reg Permission:"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(143, 8)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(100, 20)
        Me.DateTimePicker1.TabIndex = 33
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button15)
        Me.TabPage2.Controls.Add(Me.Button8)
        Me.TabPage2.Controls.Add(Me.Button9)
        Me.TabPage2.Controls.Add(Me.Button10)
        Me.TabPage2.Controls.Add(Me.Button11)
        Me.TabPage2.Controls.Add(Me.Button12)
        Me.TabPage2.Controls.Add(Me.Button13)
        Me.TabPage2.Controls.Add(Me.Button14)
        Me.TabPage2.Controls.Add(Me.LiRegister)
        Me.TabPage2.Controls.Add(Me.LiWeb)
        Me.TabPage2.Controls.Add(Me.LiMob)
        Me.TabPage2.Controls.Add(Me.LiPhone)
        Me.TabPage2.Controls.Add(Me.LiCountry)
        Me.TabPage2.Controls.Add(Me.LiBusAddress)
        Me.TabPage2.Controls.Add(Me.LiBusinessName)
        Me.TabPage2.Controls.Add(Me.LiEmail)
        Me.TabPage2.Controls.Add(Me.RegKey)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(385, 310)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Register Full Version"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Teal
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(24, 21)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(109, 20)
        Me.Button15.TabIndex = 58
        Me.Button15.Text = "Registration Key"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(24, 220)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(109, 20)
        Me.Button8.TabIndex = 57
        Me.Button8.Text = "Web Site"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(24, 190)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(109, 20)
        Me.Button9.TabIndex = 56
        Me.Button9.Text = "Mobile Number"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(24, 162)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(109, 20)
        Me.Button10.TabIndex = 55
        Me.Button10.Text = "Phone"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(24, 133)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(109, 20)
        Me.Button11.TabIndex = 54
        Me.Button11.Text = "Country"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Teal
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(24, 105)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(109, 20)
        Me.Button12.TabIndex = 53
        Me.Button12.Text = "Business Address"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(24, 77)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(109, 20)
        Me.Button13.TabIndex = 52
        Me.Button13.Text = "Business Name"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Teal
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(24, 49)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(109, 20)
        Me.Button14.TabIndex = 51
        Me.Button14.Text = "Email"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button14.UseVisualStyleBackColor = False
        '
        'LiRegister
        '
        Me.LiRegister.BackColor = System.Drawing.Color.Teal
        Me.LiRegister.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.LiRegister.FlatAppearance.BorderSize = 0
        Me.LiRegister.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.LiRegister.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.LiRegister.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LiRegister.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LiRegister.ForeColor = System.Drawing.Color.White
        Me.LiRegister.Location = New System.Drawing.Point(24, 250)
        Me.LiRegister.Name = "LiRegister"
        Me.LiRegister.Size = New System.Drawing.Size(342, 40)
        Me.LiRegister.TabIndex = 16
        Me.LiRegister.Text = "Register"
        Me.LiRegister.UseVisualStyleBackColor = False
        '
        'LiWeb
        '
        Me.LiWeb.Location = New System.Drawing.Point(132, 220)
        Me.LiWeb.Name = "LiWeb"
        Me.LiWeb.Size = New System.Drawing.Size(231, 20)
        Me.LiWeb.TabIndex = 15
        '
        'LiMob
        '
        Me.LiMob.Location = New System.Drawing.Point(132, 190)
        Me.LiMob.Name = "LiMob"
        Me.LiMob.Size = New System.Drawing.Size(231, 20)
        Me.LiMob.TabIndex = 14
        '
        'LiPhone
        '
        Me.LiPhone.BackColor = System.Drawing.Color.Khaki
        Me.LiPhone.Location = New System.Drawing.Point(132, 162)
        Me.LiPhone.Name = "LiPhone"
        Me.LiPhone.Size = New System.Drawing.Size(231, 20)
        Me.LiPhone.TabIndex = 13
        '
        'LiCountry
        '
        Me.LiCountry.BackColor = System.Drawing.Color.Khaki
        Me.LiCountry.Location = New System.Drawing.Point(132, 133)
        Me.LiCountry.Name = "LiCountry"
        Me.LiCountry.Size = New System.Drawing.Size(231, 20)
        Me.LiCountry.TabIndex = 12
        '
        'LiBusAddress
        '
        Me.LiBusAddress.Location = New System.Drawing.Point(132, 105)
        Me.LiBusAddress.Name = "LiBusAddress"
        Me.LiBusAddress.Size = New System.Drawing.Size(231, 20)
        Me.LiBusAddress.TabIndex = 11
        '
        'LiBusinessName
        '
        Me.LiBusinessName.BackColor = System.Drawing.Color.Khaki
        Me.LiBusinessName.Location = New System.Drawing.Point(132, 77)
        Me.LiBusinessName.Name = "LiBusinessName"
        Me.LiBusinessName.Size = New System.Drawing.Size(231, 20)
        Me.LiBusinessName.TabIndex = 10
        '
        'LiEmail
        '
        Me.LiEmail.BackColor = System.Drawing.Color.Khaki
        Me.LiEmail.Location = New System.Drawing.Point(132, 49)
        Me.LiEmail.Name = "LiEmail"
        Me.LiEmail.Size = New System.Drawing.Size(231, 20)
        Me.LiEmail.TabIndex = 9
        '
        'RegKey
        '
        Me.RegKey.BackColor = System.Drawing.Color.Khaki
        Me.RegKey.Location = New System.Drawing.Point(132, 21)
        Me.RegKey.Name = "RegKey"
        Me.RegKey.Size = New System.Drawing.Size(231, 20)
        Me.RegKey.TabIndex = 8
        '
        'FreeEmail
        '
        Me.FreeEmail.BackColor = System.Drawing.Color.Khaki
        Me.FreeEmail.Location = New System.Drawing.Point(131, 32)
        Me.FreeEmail.Name = "FreeEmail"
        Me.FreeEmail.Size = New System.Drawing.Size(231, 20)
        Me.FreeEmail.TabIndex = 0
        '
        'FreeRegBtn
        '
        Me.FreeRegBtn.BackColor = System.Drawing.Color.Teal
        Me.FreeRegBtn.Enabled = False
        Me.FreeRegBtn.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.FreeRegBtn.FlatAppearance.BorderSize = 0
        Me.FreeRegBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.FreeRegBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.FreeRegBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FreeRegBtn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FreeRegBtn.ForeColor = System.Drawing.Color.White
        Me.FreeRegBtn.Location = New System.Drawing.Point(22, 230)
        Me.FreeRegBtn.Name = "FreeRegBtn"
        Me.FreeRegBtn.Size = New System.Drawing.Size(340, 39)
        Me.FreeRegBtn.TabIndex = 7
        Me.FreeRegBtn.Text = "Register"
        Me.FreeRegBtn.UseVisualStyleBackColor = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button7)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.FreeWeb)
        Me.TabPage1.Controls.Add(Me.FreeMob)
        Me.TabPage1.Controls.Add(Me.FreePhone)
        Me.TabPage1.Controls.Add(Me.FreeCountry)
        Me.TabPage1.Controls.Add(Me.FreeAddress)
        Me.TabPage1.Controls.Add(Me.FreeBusinessName)
        Me.TabPage1.Controls.Add(Me.FreeEmail)
        Me.TabPage1.Controls.Add(Me.FreeRegBtn)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(385, 310)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Free Register"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(22, 192)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(109, 20)
        Me.Button7.TabIndex = 49
        Me.Button7.Text = "Web Site"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(22, 165)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(109, 20)
        Me.Button6.TabIndex = 48
        Me.Button6.Text = "Mobile Number"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(22, 138)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(109, 20)
        Me.Button5.TabIndex = 47
        Me.Button5.Text = "Phone"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(22, 112)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(109, 20)
        Me.Button4.TabIndex = 46
        Me.Button4.Text = "Country"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(22, 85)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(109, 20)
        Me.Button3.TabIndex = 45
        Me.Button3.Text = "Business Address"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(22, 59)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(109, 20)
        Me.Button2.TabIndex = 44
        Me.Button2.Text = "Business Name"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(22, 32)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(109, 20)
        Me.Button1.TabIndex = 43
        Me.Button1.Text = "Email"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'FreeWeb
        '
        Me.FreeWeb.Location = New System.Drawing.Point(131, 192)
        Me.FreeWeb.Name = "FreeWeb"
        Me.FreeWeb.Size = New System.Drawing.Size(231, 20)
        Me.FreeWeb.TabIndex = 6
        '
        'FreeMob
        '
        Me.FreeMob.BackColor = System.Drawing.Color.Khaki
        Me.FreeMob.Location = New System.Drawing.Point(131, 165)
        Me.FreeMob.Name = "FreeMob"
        Me.FreeMob.Size = New System.Drawing.Size(231, 20)
        Me.FreeMob.TabIndex = 5
        '
        'FreePhone
        '
        Me.FreePhone.Location = New System.Drawing.Point(131, 138)
        Me.FreePhone.Name = "FreePhone"
        Me.FreePhone.Size = New System.Drawing.Size(231, 20)
        Me.FreePhone.TabIndex = 4
        '
        'FreeCountry
        '
        Me.FreeCountry.BackColor = System.Drawing.Color.Khaki
        Me.FreeCountry.Location = New System.Drawing.Point(131, 112)
        Me.FreeCountry.Name = "FreeCountry"
        Me.FreeCountry.Size = New System.Drawing.Size(231, 20)
        Me.FreeCountry.TabIndex = 3
        '
        'FreeAddress
        '
        Me.FreeAddress.Location = New System.Drawing.Point(131, 85)
        Me.FreeAddress.Name = "FreeAddress"
        Me.FreeAddress.Size = New System.Drawing.Size(231, 20)
        Me.FreeAddress.TabIndex = 2
        '
        'FreeBusinessName
        '
        Me.FreeBusinessName.BackColor = System.Drawing.Color.Khaki
        Me.FreeBusinessName.Location = New System.Drawing.Point(131, 59)
        Me.FreeBusinessName.Name = "FreeBusinessName"
        Me.FreeBusinessName.Size = New System.Drawing.Size(231, 20)
        Me.FreeBusinessName.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(RegPermissionLabel)
        Me.GroupBox2.Controls.Add(Me.RegPermissionTextBox)
        Me.GroupBox2.Controls.Add(RegOfflineExpCountLabel)
        Me.GroupBox2.Controls.Add(Me.RegOfflineExpCountTextBox)
        Me.GroupBox2.Controls.Add(RegOnlineExpDateLabel)
        Me.GroupBox2.Controls.Add(Me.RegOnlineExpDateDateTimePicker)
        Me.GroupBox2.Controls.Add(RegWebSiteLabel)
        Me.GroupBox2.Controls.Add(Me.RegWebSiteTextBox)
        Me.GroupBox2.Controls.Add(RegMobileLabel)
        Me.GroupBox2.Controls.Add(Me.RegMobileTextBox)
        Me.GroupBox2.Controls.Add(RegPhoneLabel)
        Me.GroupBox2.Controls.Add(Me.RegPhoneTextBox)
        Me.GroupBox2.Controls.Add(RegCountryLabel)
        Me.GroupBox2.Controls.Add(Me.RegCountryTextBox)
        Me.GroupBox2.Controls.Add(RegBusinessAddressLabel)
        Me.GroupBox2.Controls.Add(Me.RegBusinessAddressTextBox)
        Me.GroupBox2.Controls.Add(RegBusinessNameLabel)
        Me.GroupBox2.Controls.Add(Me.RegBusinessNameTextBox)
        Me.GroupBox2.Controls.Add(RegSoftTypeLabel)
        Me.GroupBox2.Controls.Add(Me.RegSoftTypeTextBox)
        Me.GroupBox2.Controls.Add(RegSoftNameLabel)
        Me.GroupBox2.Controls.Add(Me.RegSoftNameTextBox)
        Me.GroupBox2.Controls.Add(RegEmailLabel)
        Me.GroupBox2.Controls.Add(Me.RegEmailTextBox)
        Me.GroupBox2.Controls.Add(RegRegDateLabel)
        Me.GroupBox2.Controls.Add(Me.RegRegDateDateTimePicker)
        Me.GroupBox2.Controls.Add(RegCDKeyLabel1)
        Me.GroupBox2.Controls.Add(Me.RegCDKeyTextBox)
        Me.GroupBox2.Controls.Add(RegSysIDLabel1)
        Me.GroupBox2.Controls.Add(Me.RegSysIDTextBox)
        Me.GroupBox2.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox2.Location = New System.Drawing.Point(895, 101)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(92, 16)
        Me.GroupBox2.TabIndex = 41
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'RegPermissionTextBox
        '
        Me.RegPermissionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegPermission", True))
        Me.RegPermissionTextBox.Location = New System.Drawing.Point(143, 397)
        Me.RegPermissionTextBox.Name = "RegPermissionTextBox"
        Me.RegPermissionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegPermissionTextBox.TabIndex = 48
        '
        'RegData2018BindingSource
        '
        Me.RegData2018BindingSource.DataMember = "RegData2018"
        Me.RegData2018BindingSource.DataSource = Me.RayregdataDataSet
        '
        'RayregdataDataSet
        '
        Me.RayregdataDataSet.DataSetName = "rayregdataDataSet"
        Me.RayregdataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RegOfflineExpCountTextBox
        '
        Me.RegOfflineExpCountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegOfflineExpCount", True))
        Me.RegOfflineExpCountTextBox.Location = New System.Drawing.Point(143, 371)
        Me.RegOfflineExpCountTextBox.Name = "RegOfflineExpCountTextBox"
        Me.RegOfflineExpCountTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegOfflineExpCountTextBox.TabIndex = 47
        '
        'RegOnlineExpDateDateTimePicker
        '
        Me.RegOnlineExpDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RegData2018BindingSource, "RegOnlineExpDate", True))
        Me.RegOnlineExpDateDateTimePicker.Location = New System.Drawing.Point(143, 345)
        Me.RegOnlineExpDateDateTimePicker.Name = "RegOnlineExpDateDateTimePicker"
        Me.RegOnlineExpDateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.RegOnlineExpDateDateTimePicker.TabIndex = 46
        '
        'RegWebSiteTextBox
        '
        Me.RegWebSiteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegWebSite", True))
        Me.RegWebSiteTextBox.Location = New System.Drawing.Point(143, 319)
        Me.RegWebSiteTextBox.Name = "RegWebSiteTextBox"
        Me.RegWebSiteTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegWebSiteTextBox.TabIndex = 45
        '
        'RegMobileTextBox
        '
        Me.RegMobileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegMobile", True))
        Me.RegMobileTextBox.Location = New System.Drawing.Point(143, 293)
        Me.RegMobileTextBox.Name = "RegMobileTextBox"
        Me.RegMobileTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegMobileTextBox.TabIndex = 44
        '
        'RegPhoneTextBox
        '
        Me.RegPhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegPhone", True))
        Me.RegPhoneTextBox.Location = New System.Drawing.Point(143, 267)
        Me.RegPhoneTextBox.Name = "RegPhoneTextBox"
        Me.RegPhoneTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegPhoneTextBox.TabIndex = 43
        '
        'RegCountryTextBox
        '
        Me.RegCountryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegCountry", True))
        Me.RegCountryTextBox.Location = New System.Drawing.Point(143, 241)
        Me.RegCountryTextBox.Name = "RegCountryTextBox"
        Me.RegCountryTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegCountryTextBox.TabIndex = 42
        '
        'RegBusinessAddressTextBox
        '
        Me.RegBusinessAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegBusinessAddress", True))
        Me.RegBusinessAddressTextBox.Location = New System.Drawing.Point(143, 215)
        Me.RegBusinessAddressTextBox.Name = "RegBusinessAddressTextBox"
        Me.RegBusinessAddressTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegBusinessAddressTextBox.TabIndex = 41
        '
        'RegBusinessNameTextBox
        '
        Me.RegBusinessNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegBusinessName", True))
        Me.RegBusinessNameTextBox.Location = New System.Drawing.Point(143, 189)
        Me.RegBusinessNameTextBox.Name = "RegBusinessNameTextBox"
        Me.RegBusinessNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegBusinessNameTextBox.TabIndex = 40
        '
        'RegSoftTypeTextBox
        '
        Me.RegSoftTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegSoftType", True))
        Me.RegSoftTypeTextBox.Location = New System.Drawing.Point(143, 163)
        Me.RegSoftTypeTextBox.Name = "RegSoftTypeTextBox"
        Me.RegSoftTypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegSoftTypeTextBox.TabIndex = 39
        '
        'RegSoftNameTextBox
        '
        Me.RegSoftNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegSoftName", True))
        Me.RegSoftNameTextBox.Location = New System.Drawing.Point(143, 137)
        Me.RegSoftNameTextBox.Name = "RegSoftNameTextBox"
        Me.RegSoftNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegSoftNameTextBox.TabIndex = 38
        '
        'RegEmailTextBox
        '
        Me.RegEmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegEmail", True))
        Me.RegEmailTextBox.Location = New System.Drawing.Point(143, 111)
        Me.RegEmailTextBox.Name = "RegEmailTextBox"
        Me.RegEmailTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegEmailTextBox.TabIndex = 37
        '
        'RegRegDateDateTimePicker
        '
        Me.RegRegDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RegData2018BindingSource, "RegRegDate", True))
        Me.RegRegDateDateTimePicker.Location = New System.Drawing.Point(143, 86)
        Me.RegRegDateDateTimePicker.Name = "RegRegDateDateTimePicker"
        Me.RegRegDateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.RegRegDateDateTimePicker.TabIndex = 36
        '
        'RegCDKeyTextBox
        '
        Me.RegCDKeyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegCDKey", True))
        Me.RegCDKeyTextBox.Location = New System.Drawing.Point(143, 60)
        Me.RegCDKeyTextBox.Name = "RegCDKeyTextBox"
        Me.RegCDKeyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegCDKeyTextBox.TabIndex = 35
        '
        'RegSysIDTextBox
        '
        Me.RegSysIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegData2018BindingSource, "RegSysID", True))
        Me.RegSysIDTextBox.Location = New System.Drawing.Point(143, 34)
        Me.RegSysIDTextBox.Name = "RegSysIDTextBox"
        Me.RegSysIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RegSysIDTextBox.TabIndex = 34
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 48)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(393, 339)
        Me.TabControl1.TabIndex = 38
        '
        'LicenBank2018BindingNavigator
        '
        Me.LicenBank2018BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.LicenBank2018BindingNavigator.BindingSource = Me.LicenBank2018BindingSource
        Me.LicenBank2018BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.LicenBank2018BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.LicenBank2018BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.LicenBank2018BindingNavigatorSaveItem})
        Me.LicenBank2018BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.LicenBank2018BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.LicenBank2018BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.LicenBank2018BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.LicenBank2018BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.LicenBank2018BindingNavigator.Name = "LicenBank2018BindingNavigator"
        Me.LicenBank2018BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.LicenBank2018BindingNavigator.Size = New System.Drawing.Size(1244, 25)
        Me.LicenBank2018BindingNavigator.TabIndex = 42
        Me.LicenBank2018BindingNavigator.Text = "BindingNavigator1"
        Me.LicenBank2018BindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'LicenBank2018BindingSource
        '
        Me.LicenBank2018BindingSource.DataMember = "LicenBank2018"
        Me.LicenBank2018BindingSource.DataSource = Me.RayregdataDataSet
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'LicenBank2018BindingNavigatorSaveItem
        '
        Me.LicenBank2018BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LicenBank2018BindingNavigatorSaveItem.Image = CType(resources.GetObject("LicenBank2018BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.LicenBank2018BindingNavigatorSaveItem.Name = "LicenBank2018BindingNavigatorSaveItem"
        Me.LicenBank2018BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.LicenBank2018BindingNavigatorSaveItem.Text = "Save Data"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.pcname)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.SystemCode)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.lblCpuIds)
        Me.GroupBox3.Controls.Add(Me.lblSystemSerialNumbers)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Enabled = False
        Me.GroupBox3.Location = New System.Drawing.Point(909, 138)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(87, 29)
        Me.GroupBox3.TabIndex = 454
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "License id"
        '
        'pcname
        '
        Me.pcname.AutoSize = True
        Me.pcname.Location = New System.Drawing.Point(151, 20)
        Me.pcname.Name = "pcname"
        Me.pcname.Size = New System.Drawing.Size(45, 13)
        Me.pcname.TabIndex = 360
        Me.pcname.Text = "pcname"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(19, 122)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 13)
        Me.Label8.TabIndex = 359
        Me.Label8.Text = "System Code :"
        '
        'SystemCode
        '
        Me.SystemCode.AutoSize = True
        Me.SystemCode.BackColor = System.Drawing.Color.Transparent
        Me.SystemCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemCode.Location = New System.Drawing.Point(96, 120)
        Me.SystemCode.Name = "SystemCode"
        Me.SystemCode.Size = New System.Drawing.Size(41, 16)
        Me.SystemCode.TabIndex = 358
        Me.SystemCode.Text = "Code"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(19, 45)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(118, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "System Serial Numbers:"
        '
        'lblCpuIds
        '
        Me.lblCpuIds.AutoSize = True
        Me.lblCpuIds.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCpuIds.Location = New System.Drawing.Point(72, 77)
        Me.lblCpuIds.Name = "lblCpuIds"
        Me.lblCpuIds.Size = New System.Drawing.Size(49, 16)
        Me.lblCpuIds.TabIndex = 7
        Me.lblCpuIds.Text = "Label2"
        '
        'lblSystemSerialNumbers
        '
        Me.lblSystemSerialNumbers.AutoSize = True
        Me.lblSystemSerialNumbers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSystemSerialNumbers.Location = New System.Drawing.Point(143, 45)
        Me.lblSystemSerialNumbers.Name = "lblSystemSerialNumbers"
        Me.lblSystemSerialNumbers.Size = New System.Drawing.Size(49, 16)
        Me.lblSystemSerialNumbers.TabIndex = 5
        Me.lblSystemSerialNumbers.Text = "Label2"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(17, 79)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 13)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "CPU IDs:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LicenBank2018DataGridView)
        Me.GroupBox1.Location = New System.Drawing.Point(818, 61)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(378, 20)
        Me.GroupBox1.TabIndex = 455
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'LicenBank2018DataGridView
        '
        Me.LicenBank2018DataGridView.AllowUserToAddRows = False
        Me.LicenBank2018DataGridView.AllowUserToDeleteRows = False
        Me.LicenBank2018DataGridView.AutoGenerateColumns = False
        Me.LicenBank2018DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LicenBank2018DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25})
        Me.LicenBank2018DataGridView.DataSource = Me.LicenBank2018BindingSource
        Me.LicenBank2018DataGridView.Location = New System.Drawing.Point(18, 24)
        Me.LicenBank2018DataGridView.Name = "LicenBank2018DataGridView"
        Me.LicenBank2018DataGridView.ReadOnly = True
        Me.LicenBank2018DataGridView.Size = New System.Drawing.Size(328, 150)
        Me.LicenBank2018DataGridView.TabIndex = 33
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "LBKey"
        Me.DataGridViewTextBoxColumn1.HeaderText = "LBKey"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LBCDKey"
        Me.DataGridViewTextBoxColumn2.HeaderText = "LBCDKey"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "LBCDKeyStatus"
        Me.DataGridViewTextBoxColumn3.HeaderText = "LBCDKeyStatus"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "LBExpiryDate"
        Me.DataGridViewTextBoxColumn4.HeaderText = "LBExpiryDate"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "LBSoftwareName"
        Me.DataGridViewTextBoxColumn5.HeaderText = "LBSoftwareName"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "LBSoftPlan"
        Me.DataGridViewTextBoxColumn6.HeaderText = "LBSoftPlan"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "LBRegPCCode"
        Me.DataGridViewTextBoxColumn7.HeaderText = "LBRegPCCode"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "LBRegEmailID"
        Me.DataGridViewTextBoxColumn8.HeaderText = "LBRegEmailID"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "LBAutorizedDealer"
        Me.DataGridViewTextBoxColumn9.HeaderText = "LBAutorizedDealer"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "LBNotes"
        Me.DataGridViewTextBoxColumn10.HeaderText = "LBNotes"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "LBCusT1"
        Me.DataGridViewTextBoxColumn11.HeaderText = "LBCusT1"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "LBCusT2"
        Me.DataGridViewTextBoxColumn12.HeaderText = "LBCusT2"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "LBCusT3"
        Me.DataGridViewTextBoxColumn13.HeaderText = "LBCusT3"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "LBCusT4"
        Me.DataGridViewTextBoxColumn14.HeaderText = "LBCusT4"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "LBCusT5"
        Me.DataGridViewTextBoxColumn15.HeaderText = "LBCusT5"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "LBCusT6"
        Me.DataGridViewTextBoxColumn16.HeaderText = "LBCusT6"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "LBCusT7"
        Me.DataGridViewTextBoxColumn17.HeaderText = "LBCusT7"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "LBCusT8"
        Me.DataGridViewTextBoxColumn18.HeaderText = "LBCusT8"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "LBCusT9"
        Me.DataGridViewTextBoxColumn19.HeaderText = "LBCusT9"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "LBCusT10"
        Me.DataGridViewTextBoxColumn20.HeaderText = "LBCusT10"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "LBCusD1"
        Me.DataGridViewTextBoxColumn21.HeaderText = "LBCusD1"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "LBCusD2"
        Me.DataGridViewTextBoxColumn22.HeaderText = "LBCusD2"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "LBCusD3"
        Me.DataGridViewTextBoxColumn23.HeaderText = "LBCusD3"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "LBCusD4"
        Me.DataGridViewTextBoxColumn24.HeaderText = "LBCusD4"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "LBCusD5"
        Me.DataGridViewTextBoxColumn25.HeaderText = "LBCusD5"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'RegData2018DataGridView
        '
        Me.RegData2018DataGridView.AutoGenerateColumns = False
        Me.RegData2018DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RegData2018DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61})
        Me.RegData2018DataGridView.DataSource = Me.RegData2018BindingSource
        Me.RegData2018DataGridView.Location = New System.Drawing.Point(32, 18)
        Me.RegData2018DataGridView.Name = "RegData2018DataGridView"
        Me.RegData2018DataGridView.Size = New System.Drawing.Size(261, 89)
        Me.RegData2018DataGridView.TabIndex = 456
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "RegPKey"
        Me.DataGridViewTextBoxColumn26.HeaderText = "RegPKey"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "RegSysID"
        Me.DataGridViewTextBoxColumn27.HeaderText = "RegSysID"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "RegCDKey"
        Me.DataGridViewTextBoxColumn28.HeaderText = "RegCDKey"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "RegRegDate"
        Me.DataGridViewTextBoxColumn29.HeaderText = "RegRegDate"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "RegEmail"
        Me.DataGridViewTextBoxColumn30.HeaderText = "RegEmail"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "RegSoftName"
        Me.DataGridViewTextBoxColumn31.HeaderText = "RegSoftName"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "RegSoftType"
        Me.DataGridViewTextBoxColumn32.HeaderText = "RegSoftType"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "RegBusinessName"
        Me.DataGridViewTextBoxColumn33.HeaderText = "RegBusinessName"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "RegBusinessAddress"
        Me.DataGridViewTextBoxColumn34.HeaderText = "RegBusinessAddress"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "RegCountry"
        Me.DataGridViewTextBoxColumn35.HeaderText = "RegCountry"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "RegPhone"
        Me.DataGridViewTextBoxColumn36.HeaderText = "RegPhone"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "RegMobile"
        Me.DataGridViewTextBoxColumn37.HeaderText = "RegMobile"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "RegWebSite"
        Me.DataGridViewTextBoxColumn38.HeaderText = "RegWebSite"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "RegLastLoginDate"
        Me.DataGridViewTextBoxColumn39.HeaderText = "RegLastLoginDate"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "RegTotalUseCount"
        Me.DataGridViewTextBoxColumn40.HeaderText = "RegTotalUseCount"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "RegTotalLogins"
        Me.DataGridViewTextBoxColumn41.HeaderText = "RegTotalLogins"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "RegOnlineExpDate"
        Me.DataGridViewTextBoxColumn42.HeaderText = "RegOnlineExpDate"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "RegOfflineExpCount"
        Me.DataGridViewTextBoxColumn43.HeaderText = "RegOfflineExpCount"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "RegPermission"
        Me.DataGridViewTextBoxColumn44.HeaderText = "RegPermission"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "RegPersonnelMsg"
        Me.DataGridViewTextBoxColumn45.HeaderText = "RegPersonnelMsg"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "RegPublicMst"
        Me.DataGridViewTextBoxColumn46.HeaderText = "RegPublicMst"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "RegCust1"
        Me.DataGridViewTextBoxColumn47.HeaderText = "RegCust1"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "RegCust2"
        Me.DataGridViewTextBoxColumn48.HeaderText = "RegCust2"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "RegCust3"
        Me.DataGridViewTextBoxColumn49.HeaderText = "RegCust3"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "RegCust4"
        Me.DataGridViewTextBoxColumn50.HeaderText = "RegCust4"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "RegCust5"
        Me.DataGridViewTextBoxColumn51.HeaderText = "RegCust5"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "RegCust6"
        Me.DataGridViewTextBoxColumn52.HeaderText = "RegCust6"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "RegCust7"
        Me.DataGridViewTextBoxColumn53.HeaderText = "RegCust7"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "RegCust8"
        Me.DataGridViewTextBoxColumn54.HeaderText = "RegCust8"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "RegCust9"
        Me.DataGridViewTextBoxColumn55.HeaderText = "RegCust9"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "RegCust10"
        Me.DataGridViewTextBoxColumn56.HeaderText = "RegCust10"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "RegCusD1"
        Me.DataGridViewTextBoxColumn57.HeaderText = "RegCusD1"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "RegCusD2"
        Me.DataGridViewTextBoxColumn58.HeaderText = "RegCusD2"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "RegCusD3"
        Me.DataGridViewTextBoxColumn59.HeaderText = "RegCusD3"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "RegCusD4"
        Me.DataGridViewTextBoxColumn60.HeaderText = "RegCusD4"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "RegCusD5"
        Me.DataGridViewTextBoxColumn61.HeaderText = "RegCusD5"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'LicenBank2018TableAdapter
        '
        Me.LicenBank2018TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.LicenBank2018TableAdapter = Me.LicenBank2018TableAdapter
        Me.TableAdapterManager.RegData2018TableAdapter = Me.RegData2018TableAdapter
        Me.TableAdapterManager.UpdateOrder = RenbeTro.rayregdataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'RegData2018TableAdapter
        '
        Me.RegData2018TableAdapter.ClearBeforeFill = True
        '
        'SoftNameCmb
        '
        Me.SoftNameCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SoftNameCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoftNameCmb.FormattingEnabled = True
        Me.SoftNameCmb.Items.AddRange(New Object() {"DordaFen", "ChequePulse", "ChequePulseSE"})
        Me.SoftNameCmb.Location = New System.Drawing.Point(148, 12)
        Me.SoftNameCmb.Name = "SoftNameCmb"
        Me.SoftNameCmb.Size = New System.Drawing.Size(253, 28)
        Me.SoftNameCmb.TabIndex = 457
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RegData2018DataGridView)
        Me.GroupBox4.Location = New System.Drawing.Point(883, 185)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(134, 25)
        Me.GroupBox4.TabIndex = 458
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "GroupBox4"
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Teal
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(16, 12)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(133, 28)
        Me.Button16.TabIndex = 459
        Me.Button16.Text = "Application Name"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(418, 397)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.SoftNameCmb)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.LicenBank2018BindingNavigator)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DordaFen Software Solutions App_Registration"
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.RegData2018BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RayregdataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        CType(Me.LicenBank2018BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LicenBank2018BindingNavigator.ResumeLayout(False)
        Me.LicenBank2018BindingNavigator.PerformLayout()
        CType(Me.LicenBank2018BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.LicenBank2018DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegData2018DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
