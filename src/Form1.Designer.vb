<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnDisconnect = New System.Windows.Forms.Button()
        Me.btnConnect = New System.Windows.Forms.Button()
        Me.txtTimeout = New System.Windows.Forms.TextBox()
        Me.txtCommKey = New System.Windows.Forms.TextBox()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.txtDeviceID = New System.Windows.Forms.TextBox()
        Me.txtBaudrate = New System.Windows.Forms.TextBox()
        Me.txtComPort = New System.Windows.Forms.TextBox()
        Me.txtPort = New System.Windows.Forms.TextBox()
        Me.txtIP = New System.Windows.Forms.TextBox()
        Me.lblDeviceID = New System.Windows.Forms.Label()
        Me.lblBaudrate = New System.Windows.Forms.Label()
        Me.lblComPort = New System.Windows.Forms.Label()
        Me.rbCOM = New System.Windows.Forms.RadioButton()
        Me.rbTCP = New System.Windows.Forms.RadioButton()
        Me.lblPort = New System.Windows.Forms.Label()
        Me.lblIP = New System.Windows.Forms.Label()
        Me.btnDelAllUser = New System.Windows.Forms.Button()
        Me.btnDelUser = New System.Windows.Forms.Button()
        Me.btnSetUser = New System.Windows.Forms.Button()
        Me.btnGetUser = New System.Windows.Forms.Button()
        Me.btnGetAllUser = New System.Windows.Forms.Button()
        Me.txtExpireTime = New System.Windows.Forms.DateTimePicker()
        Me.txtMulticardGroup = New System.Windows.Forms.TextBox()
        Me.txtStartTime = New System.Windows.Forms.DateTimePicker()
        Me.txtPrivilege = New System.Windows.Forms.TextBox()
        Me.txtCardNum = New System.Windows.Forms.TextBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.txtUserID = New System.Windows.Forms.TextBox()
        Me.label11 = New System.Windows.Forms.Label()
        Me.label10 = New System.Windows.Forms.Label()
        Me.label9 = New System.Windows.Forms.Label()
        Me.label8 = New System.Windows.Forms.Label()
        Me.label6 = New System.Windows.Forms.Label()
        Me.label5 = New System.Windows.Forms.Label()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.btnDeleteAllAL = New System.Windows.Forms.Button()
        Me.btnDeleteUserAL = New System.Windows.Forms.Button()
        Me.btnSetUserAL = New System.Windows.Forms.Button()
        Me.btnGetAL = New System.Windows.Forms.Button()
        Me.btnGetAllAL = New System.Windows.Forms.Button()
        Me.txtALDoor = New System.Windows.Forms.TextBox()
        Me.txtALTimezone = New System.Windows.Forms.TextBox()
        Me.txtALUser = New System.Windows.Forms.TextBox()
        Me.label14 = New System.Windows.Forms.Label()
        Me.label15 = New System.Windows.Forms.Label()
        Me.label17 = New System.Windows.Forms.Label()
        Me.btnStartMonitor = New System.Windows.Forms.Button()
        Me.btnStopMonitor = New System.Windows.Forms.Button()
        Me.tabControl1 = New System.Windows.Forms.TabControl()
        Me.tabPage12 = New System.Windows.Forms.TabPage()
        Me.groupBox5 = New System.Windows.Forms.GroupBox()
        Me.label81 = New System.Windows.Forms.Label()
        Me.label82 = New System.Windows.Forms.Label()
        Me.btnSetLocalTime = New System.Windows.Forms.Button()
        Me.label83 = New System.Windows.Forms.Label()
        Me.btnSetTime = New System.Windows.Forms.Button()
        Me.label84 = New System.Windows.Forms.Label()
        Me.txtOptYear = New System.Windows.Forms.TextBox()
        Me.label85 = New System.Windows.Forms.Label()
        Me.txtOptMonth = New System.Windows.Forms.TextBox()
        Me.label86 = New System.Windows.Forms.Label()
        Me.txtOptDay = New System.Windows.Forms.TextBox()
        Me.txtOptSec = New System.Windows.Forms.TextBox()
        Me.txtOptHour = New System.Windows.Forms.TextBox()
        Me.txtOptMin = New System.Windows.Forms.TextBox()
        Me.groupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtRemoteDoor = New System.Windows.Forms.TextBox()
        Me.label78 = New System.Windows.Forms.Label()
        Me.btnRestart = New System.Windows.Forms.Button()
        Me.btnOffAlarm = New System.Windows.Forms.Button()
        Me.btnRemoteOpen = New System.Windows.Forms.Button()
        Me.btnRemoteClose = New System.Windows.Forms.Button()
        Me.groupBox3 = New System.Windows.Forms.GroupBox()
        Me.label77 = New System.Windows.Forms.Label()
        Me.label75 = New System.Windows.Forms.Label()
        Me.txtDoorV = New System.Windows.Forms.TextBox()
        Me.label76 = New System.Windows.Forms.Label()
        Me.cboDoorP = New System.Windows.Forms.ComboBox()
        Me.txtDoorDNo = New System.Windows.Forms.TextBox()
        Me.btnDoorGet = New System.Windows.Forms.Button()
        Me.btnDoorSet = New System.Windows.Forms.Button()
        Me.groupBox2 = New System.Windows.Forms.GroupBox()
        Me.label74 = New System.Windows.Forms.Label()
        Me.label73 = New System.Windows.Forms.Label()
        Me.cboSysP = New System.Windows.Forms.ComboBox()
        Me.txtSysV = New System.Windows.Forms.TextBox()
        Me.btnSysGet = New System.Windows.Forms.Button()
        Me.btnSysSet = New System.Windows.Forms.Button()
        Me.tabPage1 = New System.Windows.Forms.TabPage()
        Me.tabPage9 = New System.Windows.Forms.TabPage()
        Me.txtTemplate = New System.Windows.Forms.TextBox()
        Me.label69 = New System.Windows.Forms.Label()
        Me.btnDelAllTemp = New System.Windows.Forms.Button()
        Me.btnGetAllTemp = New System.Windows.Forms.Button()
        Me.btnDelTemp = New System.Windows.Forms.Button()
        Me.btnSetTemp = New System.Windows.Forms.Button()
        Me.btnGetTemp = New System.Windows.Forms.Button()
        Me.txtTempValid = New System.Windows.Forms.TextBox()
        Me.txtTemplateFinger = New System.Windows.Forms.TextBox()
        Me.txtTemplateUser = New System.Windows.Forms.TextBox()
        Me.label70 = New System.Windows.Forms.Label()
        Me.label71 = New System.Windows.Forms.Label()
        Me.label72 = New System.Windows.Forms.Label()
        Me.tabPage2 = New System.Windows.Forms.TabPage()
        Me.tabPage3 = New System.Windows.Forms.TabPage()
        Me.btnDelAllHoliday = New System.Windows.Forms.Button()
        Me.btnDeleteHoliday = New System.Windows.Forms.Button()
        Me.label4 = New System.Windows.Forms.Label()
        Me.btnSetHoliday = New System.Windows.Forms.Button()
        Me.label7 = New System.Windows.Forms.Label()
        Me.btnGetHoliday = New System.Windows.Forms.Button()
        Me.label12 = New System.Windows.Forms.Label()
        Me.txtLoop = New System.Windows.Forms.TextBox()
        Me.txtHoliday = New System.Windows.Forms.TextBox()
        Me.txtHolidayType = New System.Windows.Forms.TextBox()
        Me.btnGetAllHoliday = New System.Windows.Forms.Button()
        Me.tabPage4 = New System.Windows.Forms.TabPage()
        Me.txtTimezoneID = New System.Windows.Forms.TextBox()
        Me.label35 = New System.Windows.Forms.Label()
        Me.btnDeleteAllTimezone = New System.Windows.Forms.Button()
        Me.btnGetAllTimezone = New System.Windows.Forms.Button()
        Me.btnDeleteTimezone = New System.Windows.Forms.Button()
        Me.txtHol33E = New System.Windows.Forms.TextBox()
        Me.txtHol33S = New System.Windows.Forms.TextBox()
        Me.txtHol32E = New System.Windows.Forms.TextBox()
        Me.txtHol32S = New System.Windows.Forms.TextBox()
        Me.txtHol31E = New System.Windows.Forms.TextBox()
        Me.label34 = New System.Windows.Forms.Label()
        Me.txtHol31S = New System.Windows.Forms.TextBox()
        Me.txtHol23E = New System.Windows.Forms.TextBox()
        Me.txtHol23S = New System.Windows.Forms.TextBox()
        Me.txtHol22E = New System.Windows.Forms.TextBox()
        Me.txtHol22S = New System.Windows.Forms.TextBox()
        Me.txtHol21E = New System.Windows.Forms.TextBox()
        Me.label33 = New System.Windows.Forms.Label()
        Me.txtHol21S = New System.Windows.Forms.TextBox()
        Me.txtHol13E = New System.Windows.Forms.TextBox()
        Me.txtHol13S = New System.Windows.Forms.TextBox()
        Me.txtHol12E = New System.Windows.Forms.TextBox()
        Me.txtHol12S = New System.Windows.Forms.TextBox()
        Me.txtHol11E = New System.Windows.Forms.TextBox()
        Me.label32 = New System.Windows.Forms.Label()
        Me.txtHol11S = New System.Windows.Forms.TextBox()
        Me.txtSat3E = New System.Windows.Forms.TextBox()
        Me.txtSat3S = New System.Windows.Forms.TextBox()
        Me.txtSat2E = New System.Windows.Forms.TextBox()
        Me.txtSat2S = New System.Windows.Forms.TextBox()
        Me.txtSat1E = New System.Windows.Forms.TextBox()
        Me.label31 = New System.Windows.Forms.Label()
        Me.txtSat1S = New System.Windows.Forms.TextBox()
        Me.txtFri3E = New System.Windows.Forms.TextBox()
        Me.txtFri3S = New System.Windows.Forms.TextBox()
        Me.txtFri2E = New System.Windows.Forms.TextBox()
        Me.txtFri2S = New System.Windows.Forms.TextBox()
        Me.txtFri1E = New System.Windows.Forms.TextBox()
        Me.label30 = New System.Windows.Forms.Label()
        Me.txtFri1S = New System.Windows.Forms.TextBox()
        Me.txtThu3E = New System.Windows.Forms.TextBox()
        Me.txtThu3S = New System.Windows.Forms.TextBox()
        Me.txtThu2E = New System.Windows.Forms.TextBox()
        Me.txtThu2S = New System.Windows.Forms.TextBox()
        Me.txtThu1E = New System.Windows.Forms.TextBox()
        Me.label29 = New System.Windows.Forms.Label()
        Me.txtThu1S = New System.Windows.Forms.TextBox()
        Me.txtWed3E = New System.Windows.Forms.TextBox()
        Me.txtWed3S = New System.Windows.Forms.TextBox()
        Me.txtWed2E = New System.Windows.Forms.TextBox()
        Me.txtWed2S = New System.Windows.Forms.TextBox()
        Me.txtWed1E = New System.Windows.Forms.TextBox()
        Me.label28 = New System.Windows.Forms.Label()
        Me.txtWed1S = New System.Windows.Forms.TextBox()
        Me.txtTue3E = New System.Windows.Forms.TextBox()
        Me.txtTue3S = New System.Windows.Forms.TextBox()
        Me.txtTue2E = New System.Windows.Forms.TextBox()
        Me.txtTue2S = New System.Windows.Forms.TextBox()
        Me.txtTue1E = New System.Windows.Forms.TextBox()
        Me.label27 = New System.Windows.Forms.Label()
        Me.txtTue1S = New System.Windows.Forms.TextBox()
        Me.txtMon3E = New System.Windows.Forms.TextBox()
        Me.txtMon3S = New System.Windows.Forms.TextBox()
        Me.txtMon2E = New System.Windows.Forms.TextBox()
        Me.txtMon2S = New System.Windows.Forms.TextBox()
        Me.txtMon1E = New System.Windows.Forms.TextBox()
        Me.label18 = New System.Windows.Forms.Label()
        Me.txtMon1S = New System.Windows.Forms.TextBox()
        Me.txtSun3E = New System.Windows.Forms.TextBox()
        Me.txtSun3S = New System.Windows.Forms.TextBox()
        Me.txtSun2E = New System.Windows.Forms.TextBox()
        Me.txtSun2S = New System.Windows.Forms.TextBox()
        Me.txtSun1E = New System.Windows.Forms.TextBox()
        Me.label25 = New System.Windows.Forms.Label()
        Me.label26 = New System.Windows.Forms.Label()
        Me.label23 = New System.Windows.Forms.Label()
        Me.label24 = New System.Windows.Forms.Label()
        Me.label22 = New System.Windows.Forms.Label()
        Me.label21 = New System.Windows.Forms.Label()
        Me.label20 = New System.Windows.Forms.Label()
        Me.label19 = New System.Windows.Forms.Label()
        Me.label16 = New System.Windows.Forms.Label()
        Me.label13 = New System.Windows.Forms.Label()
        Me.txtSun1S = New System.Windows.Forms.TextBox()
        Me.btnSetTimezone = New System.Windows.Forms.Button()
        Me.btnGetTimezone = New System.Windows.Forms.Button()
        Me.tabPage5 = New System.Windows.Forms.TabPage()
        Me.btnDeleteAllGeneral = New System.Windows.Forms.Button()
        Me.btnGetAllGeneral = New System.Windows.Forms.Button()
        Me.btnDeleteGeneral = New System.Windows.Forms.Button()
        Me.btnSetGeneral = New System.Windows.Forms.Button()
        Me.btnGetGeneral = New System.Windows.Forms.Button()
        Me.label48 = New System.Windows.Forms.Label()
        Me.label47 = New System.Windows.Forms.Label()
        Me.label46 = New System.Windows.Forms.Label()
        Me.label45 = New System.Windows.Forms.Label()
        Me.label44 = New System.Windows.Forms.Label()
        Me.label43 = New System.Windows.Forms.Label()
        Me.txtGSecond = New System.Windows.Forms.TextBox()
        Me.txtGMinute = New System.Windows.Forms.TextBox()
        Me.txtGHour = New System.Windows.Forms.TextBox()
        Me.txtGDay = New System.Windows.Forms.TextBox()
        Me.txtGMonth = New System.Windows.Forms.TextBox()
        Me.txtGYear = New System.Windows.Forms.TextBox()
        Me.txtGInOut = New System.Windows.Forms.TextBox()
        Me.txtGEvent = New System.Windows.Forms.TextBox()
        Me.txtGDoor = New System.Windows.Forms.TextBox()
        Me.txtGVerify = New System.Windows.Forms.TextBox()
        Me.txtGCard = New System.Windows.Forms.TextBox()
        Me.txtGUser = New System.Windows.Forms.TextBox()
        Me.label42 = New System.Windows.Forms.Label()
        Me.label41 = New System.Windows.Forms.Label()
        Me.label40 = New System.Windows.Forms.Label()
        Me.label39 = New System.Windows.Forms.Label()
        Me.label38 = New System.Windows.Forms.Label()
        Me.label37 = New System.Windows.Forms.Label()
        Me.label36 = New System.Windows.Forms.Label()
        Me.tabPage6 = New System.Windows.Forms.TabPage()
        Me.btnDelAllFirst = New System.Windows.Forms.Button()
        Me.btnGetAllFirst = New System.Windows.Forms.Button()
        Me.btnDelFirst = New System.Windows.Forms.Button()
        Me.btnSetFirst = New System.Windows.Forms.Button()
        Me.btnGetFirst = New System.Windows.Forms.Button()
        Me.txtFirstTimezone = New System.Windows.Forms.TextBox()
        Me.txtFirstDoor = New System.Windows.Forms.TextBox()
        Me.txtFirstUser = New System.Windows.Forms.TextBox()
        Me.label51 = New System.Windows.Forms.Label()
        Me.label50 = New System.Windows.Forms.Label()
        Me.label49 = New System.Windows.Forms.Label()
        Me.tabPage7 = New System.Windows.Forms.TabPage()
        Me.txtMP5 = New System.Windows.Forms.TextBox()
        Me.label58 = New System.Windows.Forms.Label()
        Me.txtMP4 = New System.Windows.Forms.TextBox()
        Me.label57 = New System.Windows.Forms.Label()
        Me.txtMP3 = New System.Windows.Forms.TextBox()
        Me.label56 = New System.Windows.Forms.Label()
        Me.txtMP2 = New System.Windows.Forms.TextBox()
        Me.label55 = New System.Windows.Forms.Label()
        Me.btnDelAllMulti = New System.Windows.Forms.Button()
        Me.btnGetAllMulti = New System.Windows.Forms.Button()
        Me.btnDeleteMulti = New System.Windows.Forms.Button()
        Me.btnSetMulti = New System.Windows.Forms.Button()
        Me.btnGetMulti = New System.Windows.Forms.Button()
        Me.txtMP1 = New System.Windows.Forms.TextBox()
        Me.txtMDoor = New System.Windows.Forms.TextBox()
        Me.txtMIndex = New System.Windows.Forms.TextBox()
        Me.label52 = New System.Windows.Forms.Label()
        Me.label53 = New System.Windows.Forms.Label()
        Me.label54 = New System.Windows.Forms.Label()
        Me.tabPage8 = New System.Windows.Forms.TabPage()
        Me.txtLinkageOutTime = New System.Windows.Forms.TextBox()
        Me.label60 = New System.Windows.Forms.Label()
        Me.txtLinkageOutAdd = New System.Windows.Forms.TextBox()
        Me.label61 = New System.Windows.Forms.Label()
        Me.txtLinkageOutType = New System.Windows.Forms.TextBox()
        Me.label62 = New System.Windows.Forms.Label()
        Me.btnDelAllLinkage = New System.Windows.Forms.Button()
        Me.btnGetAllLinkage = New System.Windows.Forms.Button()
        Me.btnDelLinkage = New System.Windows.Forms.Button()
        Me.btnSetLinkage = New System.Windows.Forms.Button()
        Me.btnGetLinkage = New System.Windows.Forms.Button()
        Me.txtLinkageInAdd = New System.Windows.Forms.TextBox()
        Me.txtLinkageEvent = New System.Windows.Forms.TextBox()
        Me.txtLinkageIndex = New System.Windows.Forms.TextBox()
        Me.label63 = New System.Windows.Forms.Label()
        Me.label64 = New System.Windows.Forms.Label()
        Me.label65 = New System.Windows.Forms.Label()
        Me.tabPage10 = New System.Windows.Forms.TabPage()
        Me.tabPage11 = New System.Windows.Forms.TabPage()
        Me.btnChangeDevice = New System.Windows.Forms.Button()
        Me.btnScanDevice = New System.Windows.Forms.Button()
        Me.txtNewSubnet = New System.Windows.Forms.TextBox()
        Me.txtNewGateway = New System.Windows.Forms.TextBox()
        Me.label59 = New System.Windows.Forms.Label()
        Me.txtNewIP = New System.Windows.Forms.TextBox()
        Me.cboMAC = New System.Windows.Forms.ComboBox()
        Me.label68 = New System.Windows.Forms.Label()
        Me.label66 = New System.Windows.Forms.Label()
        Me.label67 = New System.Windows.Forms.Label()
        Me.txtCurrentStatus = New System.Windows.Forms.TextBox()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.groupBox1.SuspendLayout()
        Me.tabControl1.SuspendLayout()
        Me.tabPage12.SuspendLayout()
        Me.groupBox5.SuspendLayout()
        Me.groupBox4.SuspendLayout()
        Me.groupBox3.SuspendLayout()
        Me.groupBox2.SuspendLayout()
        Me.tabPage1.SuspendLayout()
        Me.tabPage9.SuspendLayout()
        Me.tabPage2.SuspendLayout()
        Me.tabPage3.SuspendLayout()
        Me.tabPage4.SuspendLayout()
        Me.tabPage5.SuspendLayout()
        Me.tabPage6.SuspendLayout()
        Me.tabPage7.SuspendLayout()
        Me.tabPage8.SuspendLayout()
        Me.tabPage10.SuspendLayout()
        Me.tabPage11.SuspendLayout()
        Me.SuspendLayout()
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.btnDisconnect)
        Me.groupBox1.Controls.Add(Me.btnConnect)
        Me.groupBox1.Controls.Add(Me.txtTimeout)
        Me.groupBox1.Controls.Add(Me.txtCommKey)
        Me.groupBox1.Controls.Add(Me.label2)
        Me.groupBox1.Controls.Add(Me.label1)
        Me.groupBox1.Controls.Add(Me.txtDeviceID)
        Me.groupBox1.Controls.Add(Me.txtBaudrate)
        Me.groupBox1.Controls.Add(Me.txtComPort)
        Me.groupBox1.Controls.Add(Me.txtPort)
        Me.groupBox1.Controls.Add(Me.txtIP)
        Me.groupBox1.Controls.Add(Me.lblDeviceID)
        Me.groupBox1.Controls.Add(Me.lblBaudrate)
        Me.groupBox1.Controls.Add(Me.lblComPort)
        Me.groupBox1.Controls.Add(Me.rbCOM)
        Me.groupBox1.Controls.Add(Me.rbTCP)
        Me.groupBox1.Controls.Add(Me.lblPort)
        Me.groupBox1.Controls.Add(Me.lblIP)
        Me.groupBox1.Location = New System.Drawing.Point(2, 3)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(252, 217)
        Me.groupBox1.TabIndex = 0
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Ingresuss Connector"
        '
        'btnDisconnect
        '
        Me.btnDisconnect.Location = New System.Drawing.Point(153, 187)
        Me.btnDisconnect.Name = "btnDisconnect"
        Me.btnDisconnect.Size = New System.Drawing.Size(75, 23)
        Me.btnDisconnect.TabIndex = 17
        Me.btnDisconnect.Text = "Disconnect"
        Me.btnDisconnect.UseVisualStyleBackColor = True
        '
        'btnConnect
        '
        Me.btnConnect.Location = New System.Drawing.Point(38, 187)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(75, 23)
        Me.btnConnect.TabIndex = 16
        Me.btnConnect.Text = "Connect"
        Me.btnConnect.UseVisualStyleBackColor = True
        '
        'txtTimeout
        '
        Me.txtTimeout.Location = New System.Drawing.Point(128, 155)
        Me.txtTimeout.Name = "txtTimeout"
        Me.txtTimeout.Size = New System.Drawing.Size(100, 20)
        Me.txtTimeout.TabIndex = 15
        Me.txtTimeout.Text = "5"
        '
        'txtCommKey
        '
        Me.txtCommKey.Location = New System.Drawing.Point(128, 129)
        Me.txtCommKey.Name = "txtCommKey"
        Me.txtCommKey.Size = New System.Drawing.Size(100, 20)
        Me.txtCommKey.TabIndex = 14
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(23, 158)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(45, 13)
        Me.label2.TabIndex = 13
        Me.label2.Text = "Timeout"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(25, 132)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(57, 13)
        Me.label1.TabIndex = 12
        Me.label1.Text = "Comm Key"
        '
        'txtDeviceID
        '
        Me.txtDeviceID.Location = New System.Drawing.Point(128, 103)
        Me.txtDeviceID.Name = "txtDeviceID"
        Me.txtDeviceID.Size = New System.Drawing.Size(100, 20)
        Me.txtDeviceID.TabIndex = 11
        Me.txtDeviceID.Text = "1"
        '
        'txtBaudrate
        '
        Me.txtBaudrate.Location = New System.Drawing.Point(128, 74)
        Me.txtBaudrate.Name = "txtBaudrate"
        Me.txtBaudrate.Size = New System.Drawing.Size(100, 20)
        Me.txtBaudrate.TabIndex = 10
        Me.txtBaudrate.Text = "115200"
        '
        'txtComPort
        '
        Me.txtComPort.Location = New System.Drawing.Point(128, 47)
        Me.txtComPort.Name = "txtComPort"
        Me.txtComPort.Size = New System.Drawing.Size(100, 20)
        Me.txtComPort.TabIndex = 9
        Me.txtComPort.Text = "1"
        '
        'txtPort
        '
        Me.txtPort.Location = New System.Drawing.Point(128, 74)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(100, 20)
        Me.txtPort.TabIndex = 8
        Me.txtPort.Text = "4370"
        '
        'txtIP
        '
        Me.txtIP.Location = New System.Drawing.Point(128, 48)
        Me.txtIP.Name = "txtIP"
        Me.txtIP.Size = New System.Drawing.Size(100, 20)
        Me.txtIP.TabIndex = 7
        Me.txtIP.Text = "192.168.1.201"
        '
        'lblDeviceID
        '
        Me.lblDeviceID.AutoSize = True
        Me.lblDeviceID.Location = New System.Drawing.Point(23, 103)
        Me.lblDeviceID.Name = "lblDeviceID"
        Me.lblDeviceID.Size = New System.Drawing.Size(55, 13)
        Me.lblDeviceID.TabIndex = 6
        Me.lblDeviceID.Text = "Device ID"
        '
        'lblBaudrate
        '
        Me.lblBaudrate.AutoSize = True
        Me.lblBaudrate.Location = New System.Drawing.Point(23, 78)
        Me.lblBaudrate.Name = "lblBaudrate"
        Me.lblBaudrate.Size = New System.Drawing.Size(50, 13)
        Me.lblBaudrate.TabIndex = 5
        Me.lblBaudrate.Text = "Baudrate"
        '
        'lblComPort
        '
        Me.lblComPort.AutoSize = True
        Me.lblComPort.Location = New System.Drawing.Point(23, 52)
        Me.lblComPort.Name = "lblComPort"
        Me.lblComPort.Size = New System.Drawing.Size(50, 13)
        Me.lblComPort.TabIndex = 4
        Me.lblComPort.Text = "Com Port"
        '
        'rbCOM
        '
        Me.rbCOM.AutoSize = True
        Me.rbCOM.Location = New System.Drawing.Point(153, 20)
        Me.rbCOM.Name = "rbCOM"
        Me.rbCOM.Size = New System.Drawing.Size(49, 17)
        Me.rbCOM.TabIndex = 3
        Me.rbCOM.Text = "COM"
        Me.rbCOM.UseVisualStyleBackColor = True
        '
        'rbTCP
        '
        Me.rbTCP.AutoSize = True
        Me.rbTCP.Checked = True
        Me.rbTCP.Location = New System.Drawing.Point(26, 20)
        Me.rbTCP.Name = "rbTCP"
        Me.rbTCP.Size = New System.Drawing.Size(67, 17)
        Me.rbTCP.TabIndex = 2
        Me.rbTCP.TabStop = True
        Me.rbTCP.Text = "TCP / IP"
        Me.rbTCP.UseVisualStyleBackColor = True
        '
        'lblPort
        '
        Me.lblPort.AutoSize = True
        Me.lblPort.Location = New System.Drawing.Point(23, 77)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(26, 13)
        Me.lblPort.TabIndex = 1
        Me.lblPort.Text = "Port"
        '
        'lblIP
        '
        Me.lblIP.AutoSize = True
        Me.lblIP.Location = New System.Drawing.Point(23, 51)
        Me.lblIP.Name = "lblIP"
        Me.lblIP.Size = New System.Drawing.Size(58, 13)
        Me.lblIP.TabIndex = 0
        Me.lblIP.Text = "IP Address"
        '
        'btnDelAllUser
        '
        Me.btnDelAllUser.Location = New System.Drawing.Point(238, 174)
        Me.btnDelAllUser.Name = "btnDelAllUser"
        Me.btnDelAllUser.Size = New System.Drawing.Size(101, 23)
        Me.btnDelAllUser.TabIndex = 23
        Me.btnDelAllUser.Text = "Delete All User"
        Me.btnDelAllUser.UseVisualStyleBackColor = True
        '
        'btnDelUser
        '
        Me.btnDelUser.Location = New System.Drawing.Point(288, 143)
        Me.btnDelUser.Name = "btnDelUser"
        Me.btnDelUser.Size = New System.Drawing.Size(75, 23)
        Me.btnDelUser.TabIndex = 22
        Me.btnDelUser.Text = "Delete User"
        Me.btnDelUser.UseVisualStyleBackColor = True
        '
        'btnSetUser
        '
        Me.btnSetUser.Location = New System.Drawing.Point(193, 143)
        Me.btnSetUser.Name = "btnSetUser"
        Me.btnSetUser.Size = New System.Drawing.Size(75, 23)
        Me.btnSetUser.TabIndex = 21
        Me.btnSetUser.Text = "Set User"
        Me.btnSetUser.UseVisualStyleBackColor = True
        '
        'btnGetUser
        '
        Me.btnGetUser.Location = New System.Drawing.Point(85, 143)
        Me.btnGetUser.Name = "btnGetUser"
        Me.btnGetUser.Size = New System.Drawing.Size(85, 23)
        Me.btnGetUser.TabIndex = 20
        Me.btnGetUser.Text = "Get User"
        Me.btnGetUser.UseVisualStyleBackColor = True
        '
        'btnGetAllUser
        '
        Me.btnGetAllUser.Location = New System.Drawing.Point(133, 174)
        Me.btnGetAllUser.Name = "btnGetAllUser"
        Me.btnGetAllUser.Size = New System.Drawing.Size(85, 23)
        Me.btnGetAllUser.TabIndex = 19
        Me.btnGetAllUser.Text = "Get All User"
        Me.btnGetAllUser.UseVisualStyleBackColor = True
        '
        'txtExpireTime
        '
        Me.txtExpireTime.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtExpireTime.Location = New System.Drawing.Point(324, 90)
        Me.txtExpireTime.Name = "txtExpireTime"
        Me.txtExpireTime.Size = New System.Drawing.Size(106, 20)
        Me.txtExpireTime.TabIndex = 18
        '
        'txtMulticardGroup
        '
        Me.txtMulticardGroup.Location = New System.Drawing.Point(323, 64)
        Me.txtMulticardGroup.Name = "txtMulticardGroup"
        Me.txtMulticardGroup.Size = New System.Drawing.Size(107, 20)
        Me.txtMulticardGroup.TabIndex = 17
        Me.txtMulticardGroup.Text = "1"
        '
        'txtStartTime
        '
        Me.txtStartTime.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtStartTime.Location = New System.Drawing.Point(85, 90)
        Me.txtStartTime.Name = "txtStartTime"
        Me.txtStartTime.Size = New System.Drawing.Size(100, 20)
        Me.txtStartTime.TabIndex = 16
        '
        'txtPrivilege
        '
        Me.txtPrivilege.Location = New System.Drawing.Point(85, 64)
        Me.txtPrivilege.Name = "txtPrivilege"
        Me.txtPrivilege.Size = New System.Drawing.Size(100, 20)
        Me.txtPrivilege.TabIndex = 13
        Me.txtPrivilege.Text = "1"
        '
        'txtCardNum
        '
        Me.txtCardNum.Location = New System.Drawing.Point(323, 38)
        Me.txtCardNum.Name = "txtCardNum"
        Me.txtCardNum.Size = New System.Drawing.Size(107, 20)
        Me.txtCardNum.TabIndex = 12
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(85, 41)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(100, 20)
        Me.txtPassword.TabIndex = 11
        '
        'txtUserName
        '
        Me.txtUserName.Location = New System.Drawing.Point(324, 15)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(107, 20)
        Me.txtUserName.TabIndex = 10
        '
        'txtUserID
        '
        Me.txtUserID.Location = New System.Drawing.Point(85, 15)
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.Size = New System.Drawing.Size(100, 20)
        Me.txtUserID.TabIndex = 9
        Me.txtUserID.Text = "1001"
        '
        'label11
        '
        Me.label11.AutoSize = True
        Me.label11.Location = New System.Drawing.Point(231, 64)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(82, 13)
        Me.label11.TabIndex = 8
        Me.label11.Text = "Multicard Group"
        '
        'label10
        '
        Me.label10.AutoSize = True
        Me.label10.Location = New System.Drawing.Point(231, 91)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(68, 13)
        Me.label10.TabIndex = 7
        Me.label10.Text = "Expired Time"
        '
        'label9
        '
        Me.label9.AutoSize = True
        Me.label9.Location = New System.Drawing.Point(19, 94)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(58, 13)
        Me.label9.TabIndex = 6
        Me.label9.Text = "Issue Time"
        '
        'label8
        '
        Me.label8.AutoSize = True
        Me.label8.Location = New System.Drawing.Point(231, 38)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(57, 13)
        Me.label8.TabIndex = 5
        Me.label8.Text = "Card Num."
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.Location = New System.Drawing.Point(24, 44)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(53, 13)
        Me.label6.TabIndex = 3
        Me.label6.Text = "Password"
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Location = New System.Drawing.Point(30, 70)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(47, 13)
        Me.label5.TabIndex = 2
        Me.label5.Text = "Privilege"
        '
        'lblUserName
        '
        Me.lblUserName.AutoSize = True
        Me.lblUserName.Location = New System.Drawing.Point(230, 15)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(57, 13)
        Me.lblUserName.TabIndex = 1
        Me.lblUserName.Text = "UserName"
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(35, 22)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(43, 13)
        Me.label3.TabIndex = 0
        Me.label3.Text = "User ID"
        '
        'btnDeleteAllAL
        '
        Me.btnDeleteAllAL.Location = New System.Drawing.Point(175, 165)
        Me.btnDeleteAllAL.Name = "btnDeleteAllAL"
        Me.btnDeleteAllAL.Size = New System.Drawing.Size(146, 23)
        Me.btnDeleteAllAL.TabIndex = 23
        Me.btnDeleteAllAL.Text = "Delete All User  Access Level"
        Me.btnDeleteAllAL.UseVisualStyleBackColor = True
        '
        'btnDeleteUserAL
        '
        Me.btnDeleteUserAL.Location = New System.Drawing.Point(86, 132)
        Me.btnDeleteUserAL.Name = "btnDeleteUserAL"
        Me.btnDeleteUserAL.Size = New System.Drawing.Size(164, 23)
        Me.btnDeleteUserAL.TabIndex = 22
        Me.btnDeleteUserAL.Text = "Delete User Access Level"
        Me.btnDeleteUserAL.UseVisualStyleBackColor = True
        '
        'btnSetUserAL
        '
        Me.btnSetUserAL.Location = New System.Drawing.Point(175, 101)
        Me.btnSetUserAL.Name = "btnSetUserAL"
        Me.btnSetUserAL.Size = New System.Drawing.Size(146, 23)
        Me.btnSetUserAL.TabIndex = 21
        Me.btnSetUserAL.Text = "Set User Access Level"
        Me.btnSetUserAL.UseVisualStyleBackColor = True
        '
        'btnGetAL
        '
        Me.btnGetAL.Location = New System.Drawing.Point(17, 101)
        Me.btnGetAL.Name = "btnGetAL"
        Me.btnGetAL.Size = New System.Drawing.Size(152, 23)
        Me.btnGetAL.TabIndex = 20
        Me.btnGetAL.Text = "Get User Access Level"
        Me.btnGetAL.UseVisualStyleBackColor = True
        '
        'btnGetAllAL
        '
        Me.btnGetAllAL.Location = New System.Drawing.Point(17, 165)
        Me.btnGetAllAL.Name = "btnGetAllAL"
        Me.btnGetAllAL.Size = New System.Drawing.Size(152, 23)
        Me.btnGetAllAL.TabIndex = 19
        Me.btnGetAllAL.Text = "Get All User Access Level"
        Me.btnGetAllAL.UseVisualStyleBackColor = True
        '
        'txtALDoor
        '
        Me.txtALDoor.Location = New System.Drawing.Point(161, 71)
        Me.txtALDoor.Name = "txtALDoor"
        Me.txtALDoor.Size = New System.Drawing.Size(100, 20)
        Me.txtALDoor.TabIndex = 13
        Me.txtALDoor.Text = "1"
        '
        'txtALTimezone
        '
        Me.txtALTimezone.Location = New System.Drawing.Point(161, 47)
        Me.txtALTimezone.Name = "txtALTimezone"
        Me.txtALTimezone.Size = New System.Drawing.Size(100, 20)
        Me.txtALTimezone.TabIndex = 11
        Me.txtALTimezone.Text = "1"
        '
        'txtALUser
        '
        Me.txtALUser.Location = New System.Drawing.Point(161, 24)
        Me.txtALUser.Name = "txtALUser"
        Me.txtALUser.Size = New System.Drawing.Size(100, 20)
        Me.txtALUser.TabIndex = 9
        Me.txtALUser.Text = "1001"
        '
        'label14
        '
        Me.label14.AutoSize = True
        Me.label14.Location = New System.Drawing.Point(26, 52)
        Me.label14.Name = "label14"
        Me.label14.Size = New System.Drawing.Size(120, 13)
        Me.label14.TabIndex = 3
        Me.label14.Text = "Authorized Timezone ID"
        '
        'label15
        '
        Me.label15.AutoSize = True
        Me.label15.Location = New System.Drawing.Point(26, 74)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(97, 13)
        Me.label15.TabIndex = 2
        Me.label15.Text = "Authorized Door ID"
        '
        'label17
        '
        Me.label17.AutoSize = True
        Me.label17.Location = New System.Drawing.Point(26, 28)
        Me.label17.Name = "label17"
        Me.label17.Size = New System.Drawing.Size(43, 13)
        Me.label17.TabIndex = 0
        Me.label17.Text = "User ID"
        '
        'btnStartMonitor
        '
        Me.btnStartMonitor.Location = New System.Drawing.Point(22, 23)
        Me.btnStartMonitor.Name = "btnStartMonitor"
        Me.btnStartMonitor.Size = New System.Drawing.Size(99, 23)
        Me.btnStartMonitor.TabIndex = 20
        Me.btnStartMonitor.Text = "Start Monitoring"
        Me.btnStartMonitor.UseVisualStyleBackColor = True
        '
        'btnStopMonitor
        '
        Me.btnStopMonitor.Enabled = False
        Me.btnStopMonitor.Location = New System.Drawing.Point(130, 23)
        Me.btnStopMonitor.Name = "btnStopMonitor"
        Me.btnStopMonitor.Size = New System.Drawing.Size(112, 23)
        Me.btnStopMonitor.TabIndex = 21
        Me.btnStopMonitor.Text = "Pause Monitoring"
        Me.btnStopMonitor.UseVisualStyleBackColor = True
        '
        'tabControl1
        '
        Me.tabControl1.Controls.Add(Me.tabPage12)
        Me.tabControl1.Controls.Add(Me.tabPage1)
        Me.tabControl1.Controls.Add(Me.tabPage9)
        Me.tabControl1.Controls.Add(Me.tabPage2)
        Me.tabControl1.Controls.Add(Me.tabPage3)
        Me.tabControl1.Controls.Add(Me.tabPage4)
        Me.tabControl1.Controls.Add(Me.tabPage5)
        Me.tabControl1.Controls.Add(Me.tabPage6)
        Me.tabControl1.Controls.Add(Me.tabPage7)
        Me.tabControl1.Controls.Add(Me.tabPage8)
        Me.tabControl1.Controls.Add(Me.tabPage10)
        Me.tabControl1.Controls.Add(Me.tabPage11)
        Me.tabControl1.Location = New System.Drawing.Point(0, 234)
        Me.tabControl1.Name = "tabControl1"
        Me.tabControl1.SelectedIndex = 0
        Me.tabControl1.Size = New System.Drawing.Size(981, 341)
        Me.tabControl1.TabIndex = 5
        '
        'tabPage12
        '
        Me.tabPage12.Controls.Add(Me.groupBox5)
        Me.tabPage12.Controls.Add(Me.groupBox4)
        Me.tabPage12.Controls.Add(Me.groupBox3)
        Me.tabPage12.Controls.Add(Me.groupBox2)
        Me.tabPage12.Location = New System.Drawing.Point(4, 22)
        Me.tabPage12.Name = "tabPage12"
        Me.tabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage12.Size = New System.Drawing.Size(973, 315)
        Me.tabPage12.TabIndex = 11
        Me.tabPage12.Text = "Ingressus Options"
        Me.tabPage12.UseVisualStyleBackColor = True
        '
        'groupBox5
        '
        Me.groupBox5.Controls.Add(Me.Button1)
        Me.groupBox5.Controls.Add(Me.label81)
        Me.groupBox5.Controls.Add(Me.label82)
        Me.groupBox5.Controls.Add(Me.btnSetLocalTime)
        Me.groupBox5.Controls.Add(Me.label83)
        Me.groupBox5.Controls.Add(Me.btnSetTime)
        Me.groupBox5.Controls.Add(Me.label84)
        Me.groupBox5.Controls.Add(Me.txtOptYear)
        Me.groupBox5.Controls.Add(Me.label85)
        Me.groupBox5.Controls.Add(Me.txtOptMonth)
        Me.groupBox5.Controls.Add(Me.label86)
        Me.groupBox5.Controls.Add(Me.txtOptDay)
        Me.groupBox5.Controls.Add(Me.txtOptSec)
        Me.groupBox5.Controls.Add(Me.txtOptHour)
        Me.groupBox5.Controls.Add(Me.txtOptMin)
        Me.groupBox5.Location = New System.Drawing.Point(24, 142)
        Me.groupBox5.Name = "groupBox5"
        Me.groupBox5.Size = New System.Drawing.Size(299, 155)
        Me.groupBox5.TabIndex = 13
        Me.groupBox5.TabStop = False
        Me.groupBox5.Text = "Date and Time settings"
        '
        'label81
        '
        Me.label81.AutoSize = True
        Me.label81.Location = New System.Drawing.Point(16, 22)
        Me.label81.Name = "label81"
        Me.label81.Size = New System.Drawing.Size(29, 13)
        Me.label81.TabIndex = 37
        Me.label81.Text = "Year"
        '
        'label82
        '
        Me.label82.AutoSize = True
        Me.label82.Location = New System.Drawing.Point(16, 48)
        Me.label82.Name = "label82"
        Me.label82.Size = New System.Drawing.Size(37, 13)
        Me.label82.TabIndex = 36
        Me.label82.Text = "Month"
        '
        'btnSetLocalTime
        '
        Me.btnSetLocalTime.Location = New System.Drawing.Point(10, 99)
        Me.btnSetLocalTime.Name = "btnSetLocalTime"
        Me.btnSetLocalTime.Size = New System.Drawing.Size(137, 23)
        Me.btnSetLocalTime.TabIndex = 4
        Me.btnSetLocalTime.Text = "Set Device Local Time"
        Me.btnSetLocalTime.UseVisualStyleBackColor = True
        '
        'label83
        '
        Me.label83.AutoSize = True
        Me.label83.Location = New System.Drawing.Point(16, 74)
        Me.label83.Name = "label83"
        Me.label83.Size = New System.Drawing.Size(26, 13)
        Me.label83.TabIndex = 35
        Me.label83.Text = "Day"
        '
        'btnSetTime
        '
        Me.btnSetTime.Location = New System.Drawing.Point(153, 99)
        Me.btnSetTime.Name = "btnSetTime"
        Me.btnSetTime.Size = New System.Drawing.Size(130, 23)
        Me.btnSetTime.TabIndex = 5
        Me.btnSetTime.Text = "Set Device Time"
        Me.btnSetTime.UseVisualStyleBackColor = True
        '
        'label84
        '
        Me.label84.AutoSize = True
        Me.label84.Location = New System.Drawing.Point(136, 22)
        Me.label84.Name = "label84"
        Me.label84.Size = New System.Drawing.Size(30, 13)
        Me.label84.TabIndex = 34
        Me.label84.Text = "Hour"
        '
        'txtOptYear
        '
        Me.txtOptYear.Location = New System.Drawing.Point(61, 19)
        Me.txtOptYear.MaxLength = 4
        Me.txtOptYear.Name = "txtOptYear"
        Me.txtOptYear.Size = New System.Drawing.Size(42, 20)
        Me.txtOptYear.TabIndex = 26
        Me.txtOptYear.Text = "2013"
        '
        'label85
        '
        Me.label85.AutoSize = True
        Me.label85.Location = New System.Drawing.Point(136, 48)
        Me.label85.Name = "label85"
        Me.label85.Size = New System.Drawing.Size(39, 13)
        Me.label85.TabIndex = 33
        Me.label85.Text = "Minute"
        '
        'txtOptMonth
        '
        Me.txtOptMonth.Location = New System.Drawing.Point(61, 45)
        Me.txtOptMonth.MaxLength = 2
        Me.txtOptMonth.Name = "txtOptMonth"
        Me.txtOptMonth.Size = New System.Drawing.Size(42, 20)
        Me.txtOptMonth.TabIndex = 27
        Me.txtOptMonth.Text = "01"
        '
        'label86
        '
        Me.label86.AutoSize = True
        Me.label86.Location = New System.Drawing.Point(136, 74)
        Me.label86.Name = "label86"
        Me.label86.Size = New System.Drawing.Size(44, 13)
        Me.label86.TabIndex = 32
        Me.label86.Text = "Second"
        '
        'txtOptDay
        '
        Me.txtOptDay.Location = New System.Drawing.Point(61, 71)
        Me.txtOptDay.MaxLength = 2
        Me.txtOptDay.Name = "txtOptDay"
        Me.txtOptDay.Size = New System.Drawing.Size(42, 20)
        Me.txtOptDay.TabIndex = 28
        Me.txtOptDay.Text = "01"
        '
        'txtOptSec
        '
        Me.txtOptSec.Location = New System.Drawing.Point(186, 71)
        Me.txtOptSec.MaxLength = 2
        Me.txtOptSec.Name = "txtOptSec"
        Me.txtOptSec.Size = New System.Drawing.Size(42, 20)
        Me.txtOptSec.TabIndex = 31
        Me.txtOptSec.Text = "00"
        '
        'txtOptHour
        '
        Me.txtOptHour.Location = New System.Drawing.Point(186, 19)
        Me.txtOptHour.MaxLength = 2
        Me.txtOptHour.Name = "txtOptHour"
        Me.txtOptHour.Size = New System.Drawing.Size(42, 20)
        Me.txtOptHour.TabIndex = 29
        Me.txtOptHour.Text = "12"
        '
        'txtOptMin
        '
        Me.txtOptMin.Location = New System.Drawing.Point(186, 45)
        Me.txtOptMin.MaxLength = 2
        Me.txtOptMin.Name = "txtOptMin"
        Me.txtOptMin.Size = New System.Drawing.Size(42, 20)
        Me.txtOptMin.TabIndex = 30
        Me.txtOptMin.Text = "00"
        '
        'groupBox4
        '
        Me.groupBox4.Controls.Add(Me.txtRemoteDoor)
        Me.groupBox4.Controls.Add(Me.label78)
        Me.groupBox4.Controls.Add(Me.btnRestart)
        Me.groupBox4.Controls.Add(Me.btnOffAlarm)
        Me.groupBox4.Controls.Add(Me.btnRemoteOpen)
        Me.groupBox4.Controls.Add(Me.btnRemoteClose)
        Me.groupBox4.Location = New System.Drawing.Point(663, 9)
        Me.groupBox4.Name = "groupBox4"
        Me.groupBox4.Size = New System.Drawing.Size(299, 159)
        Me.groupBox4.TabIndex = 12
        Me.groupBox4.TabStop = False
        Me.groupBox4.Text = "Remote Options"
        '
        'txtRemoteDoor
        '
        Me.txtRemoteDoor.Location = New System.Drawing.Point(80, 21)
        Me.txtRemoteDoor.MaxLength = 1
        Me.txtRemoteDoor.Name = "txtRemoteDoor"
        Me.txtRemoteDoor.Size = New System.Drawing.Size(100, 20)
        Me.txtRemoteDoor.TabIndex = 17
        Me.txtRemoteDoor.Text = "1"
        '
        'label78
        '
        Me.label78.AutoSize = True
        Me.label78.Location = New System.Drawing.Point(17, 24)
        Me.label78.Name = "label78"
        Me.label78.Size = New System.Drawing.Size(47, 13)
        Me.label78.TabIndex = 16
        Me.label78.Text = "Door No"
        '
        'btnRestart
        '
        Me.btnRestart.Location = New System.Drawing.Point(20, 104)
        Me.btnRestart.Name = "btnRestart"
        Me.btnRestart.Size = New System.Drawing.Size(120, 23)
        Me.btnRestart.TabIndex = 15
        Me.btnRestart.Text = "Restart Ingressus"
        Me.btnRestart.UseVisualStyleBackColor = True
        '
        'btnOffAlarm
        '
        Me.btnOffAlarm.Location = New System.Drawing.Point(146, 104)
        Me.btnOffAlarm.Name = "btnOffAlarm"
        Me.btnOffAlarm.Size = New System.Drawing.Size(120, 23)
        Me.btnOffAlarm.TabIndex = 14
        Me.btnOffAlarm.Text = "Turn Off Alarm"
        Me.btnOffAlarm.UseVisualStyleBackColor = True
        '
        'btnRemoteOpen
        '
        Me.btnRemoteOpen.Location = New System.Drawing.Point(143, 60)
        Me.btnRemoteOpen.Name = "btnRemoteOpen"
        Me.btnRemoteOpen.Size = New System.Drawing.Size(123, 23)
        Me.btnRemoteOpen.TabIndex = 12
        Me.btnRemoteOpen.Text = "Remote Open Door"
        Me.btnRemoteOpen.UseVisualStyleBackColor = True
        '
        'btnRemoteClose
        '
        Me.btnRemoteClose.Location = New System.Drawing.Point(20, 60)
        Me.btnRemoteClose.Name = "btnRemoteClose"
        Me.btnRemoteClose.Size = New System.Drawing.Size(120, 23)
        Me.btnRemoteClose.TabIndex = 13
        Me.btnRemoteClose.Text = "Remote Close Door"
        Me.btnRemoteClose.UseVisualStyleBackColor = True
        '
        'groupBox3
        '
        Me.groupBox3.Controls.Add(Me.label77)
        Me.groupBox3.Controls.Add(Me.label75)
        Me.groupBox3.Controls.Add(Me.txtDoorV)
        Me.groupBox3.Controls.Add(Me.label76)
        Me.groupBox3.Controls.Add(Me.cboDoorP)
        Me.groupBox3.Controls.Add(Me.txtDoorDNo)
        Me.groupBox3.Controls.Add(Me.btnDoorGet)
        Me.groupBox3.Controls.Add(Me.btnDoorSet)
        Me.groupBox3.Location = New System.Drawing.Point(352, 9)
        Me.groupBox3.Name = "groupBox3"
        Me.groupBox3.Size = New System.Drawing.Size(299, 159)
        Me.groupBox3.TabIndex = 11
        Me.groupBox3.TabStop = False
        Me.groupBox3.Text = "Door Options"
        '
        'label77
        '
        Me.label77.AutoSize = True
        Me.label77.Location = New System.Drawing.Point(17, 86)
        Me.label77.Name = "label77"
        Me.label77.Size = New System.Drawing.Size(34, 13)
        Me.label77.TabIndex = 18
        Me.label77.Text = "Value"
        '
        'label75
        '
        Me.label75.AutoSize = True
        Me.label75.Location = New System.Drawing.Point(17, 60)
        Me.label75.Name = "label75"
        Me.label75.Size = New System.Drawing.Size(50, 13)
        Me.label75.TabIndex = 16
        Me.label75.Text = "Door No."
        '
        'txtDoorV
        '
        Me.txtDoorV.Location = New System.Drawing.Point(99, 83)
        Me.txtDoorV.Name = "txtDoorV"
        Me.txtDoorV.Size = New System.Drawing.Size(141, 20)
        Me.txtDoorV.TabIndex = 17
        '
        'label76
        '
        Me.label76.AutoSize = True
        Me.label76.Location = New System.Drawing.Point(17, 29)
        Me.label76.Name = "label76"
        Me.label76.Size = New System.Drawing.Size(55, 13)
        Me.label76.TabIndex = 15
        Me.label76.Text = "Parameter"
        '
        'cboDoorP
        '
        Me.cboDoorP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDoorP.FormattingEnabled = True
        Me.cboDoorP.Items.AddRange(New Object() {"MultiCardOpenDoor", "FirstCardOpenDoor", "KeepOpenTimeZone", "Intertime", "VerifyType", "ValidTZ", "ForcePassWord", "SupperPassWord", "CloseAndLock", "SensorType", "Drivertime", "Detectortime"})
        Me.cboDoorP.Location = New System.Drawing.Point(99, 26)
        Me.cboDoorP.Name = "cboDoorP"
        Me.cboDoorP.Size = New System.Drawing.Size(141, 21)
        Me.cboDoorP.TabIndex = 11
        '
        'txtDoorDNo
        '
        Me.txtDoorDNo.Location = New System.Drawing.Point(99, 57)
        Me.txtDoorDNo.MaxLength = 1
        Me.txtDoorDNo.Name = "txtDoorDNo"
        Me.txtDoorDNo.Size = New System.Drawing.Size(141, 20)
        Me.txtDoorDNo.TabIndex = 14
        Me.txtDoorDNo.Text = "1"
        '
        'btnDoorGet
        '
        Me.btnDoorGet.Location = New System.Drawing.Point(20, 114)
        Me.btnDoorGet.Name = "btnDoorGet"
        Me.btnDoorGet.Size = New System.Drawing.Size(123, 23)
        Me.btnDoorGet.TabIndex = 12
        Me.btnDoorGet.Text = "Get Door Options"
        Me.btnDoorGet.UseVisualStyleBackColor = True
        '
        'btnDoorSet
        '
        Me.btnDoorSet.Location = New System.Drawing.Point(161, 114)
        Me.btnDoorSet.Name = "btnDoorSet"
        Me.btnDoorSet.Size = New System.Drawing.Size(120, 23)
        Me.btnDoorSet.TabIndex = 13
        Me.btnDoorSet.Text = "Set Door Options"
        Me.btnDoorSet.UseVisualStyleBackColor = True
        '
        'groupBox2
        '
        Me.groupBox2.Controls.Add(Me.label74)
        Me.groupBox2.Controls.Add(Me.label73)
        Me.groupBox2.Controls.Add(Me.cboSysP)
        Me.groupBox2.Controls.Add(Me.txtSysV)
        Me.groupBox2.Controls.Add(Me.btnSysGet)
        Me.groupBox2.Controls.Add(Me.btnSysSet)
        Me.groupBox2.Location = New System.Drawing.Point(24, 9)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Size = New System.Drawing.Size(299, 127)
        Me.groupBox2.TabIndex = 10
        Me.groupBox2.TabStop = False
        Me.groupBox2.Text = "System Options"
        '
        'label74
        '
        Me.label74.AutoSize = True
        Me.label74.Location = New System.Drawing.Point(19, 54)
        Me.label74.Name = "label74"
        Me.label74.Size = New System.Drawing.Size(34, 13)
        Me.label74.TabIndex = 10
        Me.label74.Text = "Value"
        '
        'label73
        '
        Me.label73.AutoSize = True
        Me.label73.Location = New System.Drawing.Point(19, 25)
        Me.label73.Name = "label73"
        Me.label73.Size = New System.Drawing.Size(55, 13)
        Me.label73.TabIndex = 9
        Me.label73.Text = "Parameter"
        '
        'cboSysP
        '
        Me.cboSysP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSysP.FormattingEnabled = True
        Me.cboSysP.Items.AddRange(New Object() {"IPAddress", "GATEIPAddress", "RS232BaudRate", "NetMask", "ComPwd", "InterLock", "AntiPassback"})
        Me.cboSysP.Location = New System.Drawing.Point(101, 22)
        Me.cboSysP.Name = "cboSysP"
        Me.cboSysP.Size = New System.Drawing.Size(121, 21)
        Me.cboSysP.TabIndex = 2
        '
        'txtSysV
        '
        Me.txtSysV.Location = New System.Drawing.Point(101, 51)
        Me.txtSysV.Name = "txtSysV"
        Me.txtSysV.Size = New System.Drawing.Size(121, 20)
        Me.txtSysV.TabIndex = 8
        '
        'btnSysGet
        '
        Me.btnSysGet.Location = New System.Drawing.Point(22, 86)
        Me.btnSysGet.Name = "btnSysGet"
        Me.btnSysGet.Size = New System.Drawing.Size(123, 23)
        Me.btnSysGet.TabIndex = 4
        Me.btnSysGet.Text = "Get System Options"
        Me.btnSysGet.UseVisualStyleBackColor = True
        '
        'btnSysSet
        '
        Me.btnSysSet.Location = New System.Drawing.Point(163, 86)
        Me.btnSysSet.Name = "btnSysSet"
        Me.btnSysSet.Size = New System.Drawing.Size(120, 23)
        Me.btnSysSet.TabIndex = 5
        Me.btnSysSet.Text = "Set System Options"
        Me.btnSysSet.UseVisualStyleBackColor = True
        '
        'tabPage1
        '
        Me.tabPage1.Controls.Add(Me.btnDelAllUser)
        Me.tabPage1.Controls.Add(Me.txtExpireTime)
        Me.tabPage1.Controls.Add(Me.label3)
        Me.tabPage1.Controls.Add(Me.btnGetAllUser)
        Me.tabPage1.Controls.Add(Me.lblUserName)
        Me.tabPage1.Controls.Add(Me.txtMulticardGroup)
        Me.tabPage1.Controls.Add(Me.label5)
        Me.tabPage1.Controls.Add(Me.btnDelUser)
        Me.tabPage1.Controls.Add(Me.label6)
        Me.tabPage1.Controls.Add(Me.txtStartTime)
        Me.tabPage1.Controls.Add(Me.label8)
        Me.tabPage1.Controls.Add(Me.btnGetUser)
        Me.tabPage1.Controls.Add(Me.label9)
        Me.tabPage1.Controls.Add(Me.btnSetUser)
        Me.tabPage1.Controls.Add(Me.label10)
        Me.tabPage1.Controls.Add(Me.txtPrivilege)
        Me.tabPage1.Controls.Add(Me.label11)
        Me.tabPage1.Controls.Add(Me.txtCardNum)
        Me.tabPage1.Controls.Add(Me.txtUserID)
        Me.tabPage1.Controls.Add(Me.txtPassword)
        Me.tabPage1.Controls.Add(Me.txtUserName)
        Me.tabPage1.Location = New System.Drawing.Point(4, 22)
        Me.tabPage1.Name = "tabPage1"
        Me.tabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage1.Size = New System.Drawing.Size(973, 315)
        Me.tabPage1.TabIndex = 0
        Me.tabPage1.Text = "User Info"
        Me.tabPage1.UseVisualStyleBackColor = True
        '
        'tabPage9
        '
        Me.tabPage9.Controls.Add(Me.txtTemplate)
        Me.tabPage9.Controls.Add(Me.label69)
        Me.tabPage9.Controls.Add(Me.btnDelAllTemp)
        Me.tabPage9.Controls.Add(Me.btnGetAllTemp)
        Me.tabPage9.Controls.Add(Me.btnDelTemp)
        Me.tabPage9.Controls.Add(Me.btnSetTemp)
        Me.tabPage9.Controls.Add(Me.btnGetTemp)
        Me.tabPage9.Controls.Add(Me.txtTempValid)
        Me.tabPage9.Controls.Add(Me.txtTemplateFinger)
        Me.tabPage9.Controls.Add(Me.txtTemplateUser)
        Me.tabPage9.Controls.Add(Me.label70)
        Me.tabPage9.Controls.Add(Me.label71)
        Me.tabPage9.Controls.Add(Me.label72)
        Me.tabPage9.Location = New System.Drawing.Point(4, 22)
        Me.tabPage9.Name = "tabPage9"
        Me.tabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage9.Size = New System.Drawing.Size(973, 315)
        Me.tabPage9.TabIndex = 8
        Me.tabPage9.Text = "User Template"
        Me.tabPage9.UseVisualStyleBackColor = True
        '
        'txtTemplate
        '
        Me.txtTemplate.Location = New System.Drawing.Point(102, 104)
        Me.txtTemplate.Multiline = True
        Me.txtTemplate.Name = "txtTemplate"
        Me.txtTemplate.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTemplate.Size = New System.Drawing.Size(328, 105)
        Me.txtTemplate.TabIndex = 42
        '
        'label69
        '
        Me.label69.AutoSize = True
        Me.label69.Location = New System.Drawing.Point(21, 107)
        Me.label69.Name = "label69"
        Me.label69.Size = New System.Drawing.Size(51, 13)
        Me.label69.TabIndex = 41
        Me.label69.Text = "Template"
        '
        'btnDelAllTemp
        '
        Me.btnDelAllTemp.Location = New System.Drawing.Point(229, 257)
        Me.btnDelAllTemp.Name = "btnDelAllTemp"
        Me.btnDelAllTemp.Size = New System.Drawing.Size(129, 23)
        Me.btnDelAllTemp.TabIndex = 40
        Me.btnDelAllTemp.Text = "Delete All Template"
        Me.btnDelAllTemp.UseVisualStyleBackColor = True
        '
        'btnGetAllTemp
        '
        Me.btnGetAllTemp.Location = New System.Drawing.Point(84, 257)
        Me.btnGetAllTemp.Name = "btnGetAllTemp"
        Me.btnGetAllTemp.Size = New System.Drawing.Size(129, 23)
        Me.btnGetAllTemp.TabIndex = 39
        Me.btnGetAllTemp.Text = "Get All Template"
        Me.btnGetAllTemp.UseVisualStyleBackColor = True
        '
        'btnDelTemp
        '
        Me.btnDelTemp.Location = New System.Drawing.Point(301, 215)
        Me.btnDelTemp.Name = "btnDelTemp"
        Me.btnDelTemp.Size = New System.Drawing.Size(129, 23)
        Me.btnDelTemp.TabIndex = 38
        Me.btnDelTemp.Text = "Delete Template"
        Me.btnDelTemp.UseVisualStyleBackColor = True
        '
        'btnSetTemp
        '
        Me.btnSetTemp.Location = New System.Drawing.Point(166, 215)
        Me.btnSetTemp.Name = "btnSetTemp"
        Me.btnSetTemp.Size = New System.Drawing.Size(129, 23)
        Me.btnSetTemp.TabIndex = 37
        Me.btnSetTemp.Text = "Set Template"
        Me.btnSetTemp.UseVisualStyleBackColor = True
        '
        'btnGetTemp
        '
        Me.btnGetTemp.Location = New System.Drawing.Point(22, 215)
        Me.btnGetTemp.Name = "btnGetTemp"
        Me.btnGetTemp.Size = New System.Drawing.Size(129, 23)
        Me.btnGetTemp.TabIndex = 36
        Me.btnGetTemp.Text = "Get Template"
        Me.btnGetTemp.UseVisualStyleBackColor = True
        '
        'txtTempValid
        '
        Me.txtTempValid.Location = New System.Drawing.Point(102, 78)
        Me.txtTempValid.Name = "txtTempValid"
        Me.txtTempValid.Size = New System.Drawing.Size(100, 20)
        Me.txtTempValid.TabIndex = 35
        Me.txtTempValid.Text = "1"
        '
        'txtTemplateFinger
        '
        Me.txtTemplateFinger.Location = New System.Drawing.Point(102, 49)
        Me.txtTemplateFinger.Name = "txtTemplateFinger"
        Me.txtTemplateFinger.Size = New System.Drawing.Size(100, 20)
        Me.txtTemplateFinger.TabIndex = 34
        Me.txtTemplateFinger.Text = "1"
        '
        'txtTemplateUser
        '
        Me.txtTemplateUser.Location = New System.Drawing.Point(102, 21)
        Me.txtTemplateUser.Name = "txtTemplateUser"
        Me.txtTemplateUser.Size = New System.Drawing.Size(100, 20)
        Me.txtTemplateUser.TabIndex = 33
        Me.txtTemplateUser.Text = "1001"
        '
        'label70
        '
        Me.label70.AutoSize = True
        Me.label70.Location = New System.Drawing.Point(21, 80)
        Me.label70.Name = "label70"
        Me.label70.Size = New System.Drawing.Size(30, 13)
        Me.label70.TabIndex = 32
        Me.label70.Text = "Valid"
        '
        'label71
        '
        Me.label71.AutoSize = True
        Me.label71.Location = New System.Drawing.Point(21, 52)
        Me.label71.Name = "label71"
        Me.label71.Size = New System.Drawing.Size(50, 13)
        Me.label71.TabIndex = 31
        Me.label71.Text = "Finger ID"
        '
        'label72
        '
        Me.label72.AutoSize = True
        Me.label72.Location = New System.Drawing.Point(21, 24)
        Me.label72.Name = "label72"
        Me.label72.Size = New System.Drawing.Size(43, 13)
        Me.label72.TabIndex = 30
        Me.label72.Text = "User ID"
        '
        'tabPage2
        '
        Me.tabPage2.Controls.Add(Me.btnDeleteAllAL)
        Me.tabPage2.Controls.Add(Me.btnDeleteUserAL)
        Me.tabPage2.Controls.Add(Me.label17)
        Me.tabPage2.Controls.Add(Me.btnSetUserAL)
        Me.tabPage2.Controls.Add(Me.label15)
        Me.tabPage2.Controls.Add(Me.btnGetAL)
        Me.tabPage2.Controls.Add(Me.label14)
        Me.tabPage2.Controls.Add(Me.txtALDoor)
        Me.tabPage2.Controls.Add(Me.txtALUser)
        Me.tabPage2.Controls.Add(Me.txtALTimezone)
        Me.tabPage2.Controls.Add(Me.btnGetAllAL)
        Me.tabPage2.Location = New System.Drawing.Point(4, 22)
        Me.tabPage2.Name = "tabPage2"
        Me.tabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage2.Size = New System.Drawing.Size(973, 315)
        Me.tabPage2.TabIndex = 1
        Me.tabPage2.Text = "User Access Level"
        Me.tabPage2.UseVisualStyleBackColor = True
        '
        'tabPage3
        '
        Me.tabPage3.Controls.Add(Me.btnDelAllHoliday)
        Me.tabPage3.Controls.Add(Me.btnDeleteHoliday)
        Me.tabPage3.Controls.Add(Me.label4)
        Me.tabPage3.Controls.Add(Me.btnSetHoliday)
        Me.tabPage3.Controls.Add(Me.label7)
        Me.tabPage3.Controls.Add(Me.btnGetHoliday)
        Me.tabPage3.Controls.Add(Me.label12)
        Me.tabPage3.Controls.Add(Me.txtLoop)
        Me.tabPage3.Controls.Add(Me.txtHoliday)
        Me.tabPage3.Controls.Add(Me.txtHolidayType)
        Me.tabPage3.Controls.Add(Me.btnGetAllHoliday)
        Me.tabPage3.Location = New System.Drawing.Point(4, 22)
        Me.tabPage3.Name = "tabPage3"
        Me.tabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage3.Size = New System.Drawing.Size(973, 315)
        Me.tabPage3.TabIndex = 2
        Me.tabPage3.Text = "Holiday"
        Me.tabPage3.UseVisualStyleBackColor = True
        '
        'btnDelAllHoliday
        '
        Me.btnDelAllHoliday.Location = New System.Drawing.Point(166, 135)
        Me.btnDelAllHoliday.Name = "btnDelAllHoliday"
        Me.btnDelAllHoliday.Size = New System.Drawing.Size(113, 23)
        Me.btnDelAllHoliday.TabIndex = 34
        Me.btnDelAllHoliday.Text = "Delete All Holiday"
        Me.btnDelAllHoliday.UseVisualStyleBackColor = True
        '
        'btnDeleteHoliday
        '
        Me.btnDeleteHoliday.Location = New System.Drawing.Point(231, 96)
        Me.btnDeleteHoliday.Name = "btnDeleteHoliday"
        Me.btnDeleteHoliday.Size = New System.Drawing.Size(117, 23)
        Me.btnDeleteHoliday.TabIndex = 33
        Me.btnDeleteHoliday.Text = "Delete Holiday"
        Me.btnDeleteHoliday.UseVisualStyleBackColor = True
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(21, 20)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(42, 13)
        Me.label4.TabIndex = 24
        Me.label4.Text = "Holiday"
        '
        'btnSetHoliday
        '
        Me.btnSetHoliday.Location = New System.Drawing.Point(116, 96)
        Me.btnSetHoliday.Name = "btnSetHoliday"
        Me.btnSetHoliday.Size = New System.Drawing.Size(109, 23)
        Me.btnSetHoliday.TabIndex = 32
        Me.btnSetHoliday.Text = "Set Holiday"
        Me.btnSetHoliday.UseVisualStyleBackColor = True
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.Location = New System.Drawing.Point(21, 66)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(31, 13)
        Me.label7.TabIndex = 25
        Me.label7.Text = "Loop"
        '
        'btnGetHoliday
        '
        Me.btnGetHoliday.Location = New System.Drawing.Point(13, 96)
        Me.btnGetHoliday.Name = "btnGetHoliday"
        Me.btnGetHoliday.Size = New System.Drawing.Size(97, 23)
        Me.btnGetHoliday.TabIndex = 31
        Me.btnGetHoliday.Text = "Get Holiday"
        Me.btnGetHoliday.UseVisualStyleBackColor = True
        '
        'label12
        '
        Me.label12.AutoSize = True
        Me.label12.Location = New System.Drawing.Point(21, 44)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(69, 13)
        Me.label12.TabIndex = 26
        Me.label12.Text = "Holiday Type"
        '
        'txtLoop
        '
        Me.txtLoop.Location = New System.Drawing.Point(156, 63)
        Me.txtLoop.Name = "txtLoop"
        Me.txtLoop.Size = New System.Drawing.Size(100, 20)
        Me.txtLoop.TabIndex = 29
        Me.txtLoop.Text = "1"
        '
        'txtHoliday
        '
        Me.txtHoliday.Location = New System.Drawing.Point(156, 16)
        Me.txtHoliday.Name = "txtHoliday"
        Me.txtHoliday.Size = New System.Drawing.Size(100, 20)
        Me.txtHoliday.TabIndex = 27
        Me.txtHoliday.Text = "20130101"
        '
        'txtHolidayType
        '
        Me.txtHolidayType.Location = New System.Drawing.Point(156, 39)
        Me.txtHolidayType.Name = "txtHolidayType"
        Me.txtHolidayType.Size = New System.Drawing.Size(100, 20)
        Me.txtHolidayType.TabIndex = 28
        Me.txtHolidayType.Text = "1"
        '
        'btnGetAllHoliday
        '
        Me.btnGetAllHoliday.Location = New System.Drawing.Point(54, 135)
        Me.btnGetAllHoliday.Name = "btnGetAllHoliday"
        Me.btnGetAllHoliday.Size = New System.Drawing.Size(106, 23)
        Me.btnGetAllHoliday.TabIndex = 30
        Me.btnGetAllHoliday.Text = "Get All Holiday"
        Me.btnGetAllHoliday.UseVisualStyleBackColor = True
        '
        'tabPage4
        '
        Me.tabPage4.Controls.Add(Me.txtTimezoneID)
        Me.tabPage4.Controls.Add(Me.label35)
        Me.tabPage4.Controls.Add(Me.btnDeleteAllTimezone)
        Me.tabPage4.Controls.Add(Me.btnGetAllTimezone)
        Me.tabPage4.Controls.Add(Me.btnDeleteTimezone)
        Me.tabPage4.Controls.Add(Me.txtHol33E)
        Me.tabPage4.Controls.Add(Me.txtHol33S)
        Me.tabPage4.Controls.Add(Me.txtHol32E)
        Me.tabPage4.Controls.Add(Me.txtHol32S)
        Me.tabPage4.Controls.Add(Me.txtHol31E)
        Me.tabPage4.Controls.Add(Me.label34)
        Me.tabPage4.Controls.Add(Me.txtHol31S)
        Me.tabPage4.Controls.Add(Me.txtHol23E)
        Me.tabPage4.Controls.Add(Me.txtHol23S)
        Me.tabPage4.Controls.Add(Me.txtHol22E)
        Me.tabPage4.Controls.Add(Me.txtHol22S)
        Me.tabPage4.Controls.Add(Me.txtHol21E)
        Me.tabPage4.Controls.Add(Me.label33)
        Me.tabPage4.Controls.Add(Me.txtHol21S)
        Me.tabPage4.Controls.Add(Me.txtHol13E)
        Me.tabPage4.Controls.Add(Me.txtHol13S)
        Me.tabPage4.Controls.Add(Me.txtHol12E)
        Me.tabPage4.Controls.Add(Me.txtHol12S)
        Me.tabPage4.Controls.Add(Me.txtHol11E)
        Me.tabPage4.Controls.Add(Me.label32)
        Me.tabPage4.Controls.Add(Me.txtHol11S)
        Me.tabPage4.Controls.Add(Me.txtSat3E)
        Me.tabPage4.Controls.Add(Me.txtSat3S)
        Me.tabPage4.Controls.Add(Me.txtSat2E)
        Me.tabPage4.Controls.Add(Me.txtSat2S)
        Me.tabPage4.Controls.Add(Me.txtSat1E)
        Me.tabPage4.Controls.Add(Me.label31)
        Me.tabPage4.Controls.Add(Me.txtSat1S)
        Me.tabPage4.Controls.Add(Me.txtFri3E)
        Me.tabPage4.Controls.Add(Me.txtFri3S)
        Me.tabPage4.Controls.Add(Me.txtFri2E)
        Me.tabPage4.Controls.Add(Me.txtFri2S)
        Me.tabPage4.Controls.Add(Me.txtFri1E)
        Me.tabPage4.Controls.Add(Me.label30)
        Me.tabPage4.Controls.Add(Me.txtFri1S)
        Me.tabPage4.Controls.Add(Me.txtThu3E)
        Me.tabPage4.Controls.Add(Me.txtThu3S)
        Me.tabPage4.Controls.Add(Me.txtThu2E)
        Me.tabPage4.Controls.Add(Me.txtThu2S)
        Me.tabPage4.Controls.Add(Me.txtThu1E)
        Me.tabPage4.Controls.Add(Me.label29)
        Me.tabPage4.Controls.Add(Me.txtThu1S)
        Me.tabPage4.Controls.Add(Me.txtWed3E)
        Me.tabPage4.Controls.Add(Me.txtWed3S)
        Me.tabPage4.Controls.Add(Me.txtWed2E)
        Me.tabPage4.Controls.Add(Me.txtWed2S)
        Me.tabPage4.Controls.Add(Me.txtWed1E)
        Me.tabPage4.Controls.Add(Me.label28)
        Me.tabPage4.Controls.Add(Me.txtWed1S)
        Me.tabPage4.Controls.Add(Me.txtTue3E)
        Me.tabPage4.Controls.Add(Me.txtTue3S)
        Me.tabPage4.Controls.Add(Me.txtTue2E)
        Me.tabPage4.Controls.Add(Me.txtTue2S)
        Me.tabPage4.Controls.Add(Me.txtTue1E)
        Me.tabPage4.Controls.Add(Me.label27)
        Me.tabPage4.Controls.Add(Me.txtTue1S)
        Me.tabPage4.Controls.Add(Me.txtMon3E)
        Me.tabPage4.Controls.Add(Me.txtMon3S)
        Me.tabPage4.Controls.Add(Me.txtMon2E)
        Me.tabPage4.Controls.Add(Me.txtMon2S)
        Me.tabPage4.Controls.Add(Me.txtMon1E)
        Me.tabPage4.Controls.Add(Me.label18)
        Me.tabPage4.Controls.Add(Me.txtMon1S)
        Me.tabPage4.Controls.Add(Me.txtSun3E)
        Me.tabPage4.Controls.Add(Me.txtSun3S)
        Me.tabPage4.Controls.Add(Me.txtSun2E)
        Me.tabPage4.Controls.Add(Me.txtSun2S)
        Me.tabPage4.Controls.Add(Me.txtSun1E)
        Me.tabPage4.Controls.Add(Me.label25)
        Me.tabPage4.Controls.Add(Me.label26)
        Me.tabPage4.Controls.Add(Me.label23)
        Me.tabPage4.Controls.Add(Me.label24)
        Me.tabPage4.Controls.Add(Me.label22)
        Me.tabPage4.Controls.Add(Me.label21)
        Me.tabPage4.Controls.Add(Me.label20)
        Me.tabPage4.Controls.Add(Me.label19)
        Me.tabPage4.Controls.Add(Me.label16)
        Me.tabPage4.Controls.Add(Me.label13)
        Me.tabPage4.Controls.Add(Me.txtSun1S)
        Me.tabPage4.Controls.Add(Me.btnSetTimezone)
        Me.tabPage4.Controls.Add(Me.btnGetTimezone)
        Me.tabPage4.Location = New System.Drawing.Point(4, 22)
        Me.tabPage4.Name = "tabPage4"
        Me.tabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage4.Size = New System.Drawing.Size(973, 315)
        Me.tabPage4.TabIndex = 3
        Me.tabPage4.Text = "Timezone"
        Me.tabPage4.UseVisualStyleBackColor = True
        '
        'txtTimezoneID
        '
        Me.txtTimezoneID.Location = New System.Drawing.Point(675, 43)
        Me.txtTimezoneID.Name = "txtTimezoneID"
        Me.txtTimezoneID.Size = New System.Drawing.Size(100, 20)
        Me.txtTimezoneID.TabIndex = 90
        Me.txtTimezoneID.Text = "1"
        '
        'label35
        '
        Me.label35.AutoSize = True
        Me.label35.Location = New System.Drawing.Point(593, 46)
        Me.label35.Name = "label35"
        Me.label35.Size = New System.Drawing.Size(67, 13)
        Me.label35.TabIndex = 89
        Me.label35.Text = "Timezone ID"
        '
        'btnDeleteAllTimezone
        '
        Me.btnDeleteAllTimezone.Location = New System.Drawing.Point(759, 125)
        Me.btnDeleteAllTimezone.Name = "btnDeleteAllTimezone"
        Me.btnDeleteAllTimezone.Size = New System.Drawing.Size(120, 23)
        Me.btnDeleteAllTimezone.TabIndex = 88
        Me.btnDeleteAllTimezone.Text = "Delete All Timezone"
        Me.btnDeleteAllTimezone.UseVisualStyleBackColor = True
        '
        'btnGetAllTimezone
        '
        Me.btnGetAllTimezone.Location = New System.Drawing.Point(633, 125)
        Me.btnGetAllTimezone.Name = "btnGetAllTimezone"
        Me.btnGetAllTimezone.Size = New System.Drawing.Size(120, 23)
        Me.btnGetAllTimezone.TabIndex = 87
        Me.btnGetAllTimezone.Text = "Get All Timezone"
        Me.btnGetAllTimezone.UseVisualStyleBackColor = True
        '
        'btnDeleteTimezone
        '
        Me.btnDeleteTimezone.Location = New System.Drawing.Point(821, 89)
        Me.btnDeleteTimezone.Name = "btnDeleteTimezone"
        Me.btnDeleteTimezone.Size = New System.Drawing.Size(115, 23)
        Me.btnDeleteTimezone.TabIndex = 86
        Me.btnDeleteTimezone.Text = "Delete Timezone"
        Me.btnDeleteTimezone.UseVisualStyleBackColor = True
        '
        'txtHol33E
        '
        Me.txtHol33E.Location = New System.Drawing.Point(506, 275)
        Me.txtHol33E.MaxLength = 4
        Me.txtHol33E.Name = "txtHol33E"
        Me.txtHol33E.Size = New System.Drawing.Size(49, 20)
        Me.txtHol33E.TabIndex = 85
        Me.txtHol33E.Text = "0000"
        '
        'txtHol33S
        '
        Me.txtHol33S.Location = New System.Drawing.Point(445, 275)
        Me.txtHol33S.MaxLength = 4
        Me.txtHol33S.Name = "txtHol33S"
        Me.txtHol33S.Size = New System.Drawing.Size(49, 20)
        Me.txtHol33S.TabIndex = 84
        Me.txtHol33S.Text = "0000"
        '
        'txtHol32E
        '
        Me.txtHol32E.Location = New System.Drawing.Point(341, 276)
        Me.txtHol32E.MaxLength = 4
        Me.txtHol32E.Name = "txtHol32E"
        Me.txtHol32E.Size = New System.Drawing.Size(49, 20)
        Me.txtHol32E.TabIndex = 83
        Me.txtHol32E.Text = "0000"
        '
        'txtHol32S
        '
        Me.txtHol32S.Location = New System.Drawing.Point(280, 276)
        Me.txtHol32S.MaxLength = 4
        Me.txtHol32S.Name = "txtHol32S"
        Me.txtHol32S.Size = New System.Drawing.Size(49, 20)
        Me.txtHol32S.TabIndex = 82
        Me.txtHol32S.Text = "0000"
        '
        'txtHol31E
        '
        Me.txtHol31E.Location = New System.Drawing.Point(172, 276)
        Me.txtHol31E.MaxLength = 4
        Me.txtHol31E.Name = "txtHol31E"
        Me.txtHol31E.Size = New System.Drawing.Size(49, 20)
        Me.txtHol31E.TabIndex = 81
        Me.txtHol31E.Text = "2359"
        '
        'label34
        '
        Me.label34.AutoSize = True
        Me.label34.Location = New System.Drawing.Point(38, 278)
        Me.label34.Name = "label34"
        Me.label34.Size = New System.Drawing.Size(48, 13)
        Me.label34.TabIndex = 80
        Me.label34.Text = "Holiday3"
        '
        'txtHol31S
        '
        Me.txtHol31S.Location = New System.Drawing.Point(111, 276)
        Me.txtHol31S.MaxLength = 4
        Me.txtHol31S.Name = "txtHol31S"
        Me.txtHol31S.Size = New System.Drawing.Size(49, 20)
        Me.txtHol31S.TabIndex = 79
        Me.txtHol31S.Text = "0000"
        '
        'txtHol23E
        '
        Me.txtHol23E.Location = New System.Drawing.Point(507, 251)
        Me.txtHol23E.MaxLength = 4
        Me.txtHol23E.Name = "txtHol23E"
        Me.txtHol23E.Size = New System.Drawing.Size(49, 20)
        Me.txtHol23E.TabIndex = 78
        Me.txtHol23E.Text = "0000"
        '
        'txtHol23S
        '
        Me.txtHol23S.Location = New System.Drawing.Point(446, 251)
        Me.txtHol23S.MaxLength = 4
        Me.txtHol23S.Name = "txtHol23S"
        Me.txtHol23S.Size = New System.Drawing.Size(49, 20)
        Me.txtHol23S.TabIndex = 77
        Me.txtHol23S.Text = "0000"
        '
        'txtHol22E
        '
        Me.txtHol22E.Location = New System.Drawing.Point(342, 252)
        Me.txtHol22E.MaxLength = 4
        Me.txtHol22E.Name = "txtHol22E"
        Me.txtHol22E.Size = New System.Drawing.Size(49, 20)
        Me.txtHol22E.TabIndex = 76
        Me.txtHol22E.Text = "0000"
        '
        'txtHol22S
        '
        Me.txtHol22S.Location = New System.Drawing.Point(281, 252)
        Me.txtHol22S.MaxLength = 4
        Me.txtHol22S.Name = "txtHol22S"
        Me.txtHol22S.Size = New System.Drawing.Size(49, 20)
        Me.txtHol22S.TabIndex = 75
        Me.txtHol22S.Text = "0000"
        '
        'txtHol21E
        '
        Me.txtHol21E.Location = New System.Drawing.Point(173, 252)
        Me.txtHol21E.MaxLength = 4
        Me.txtHol21E.Name = "txtHol21E"
        Me.txtHol21E.Size = New System.Drawing.Size(49, 20)
        Me.txtHol21E.TabIndex = 74
        Me.txtHol21E.Text = "2359"
        '
        'label33
        '
        Me.label33.AutoSize = True
        Me.label33.Location = New System.Drawing.Point(39, 254)
        Me.label33.Name = "label33"
        Me.label33.Size = New System.Drawing.Size(48, 13)
        Me.label33.TabIndex = 73
        Me.label33.Text = "Holiday2"
        '
        'txtHol21S
        '
        Me.txtHol21S.Location = New System.Drawing.Point(112, 252)
        Me.txtHol21S.MaxLength = 4
        Me.txtHol21S.Name = "txtHol21S"
        Me.txtHol21S.Size = New System.Drawing.Size(49, 20)
        Me.txtHol21S.TabIndex = 72
        Me.txtHol21S.Text = "0000"
        '
        'txtHol13E
        '
        Me.txtHol13E.Location = New System.Drawing.Point(507, 225)
        Me.txtHol13E.MaxLength = 4
        Me.txtHol13E.Name = "txtHol13E"
        Me.txtHol13E.Size = New System.Drawing.Size(49, 20)
        Me.txtHol13E.TabIndex = 71
        Me.txtHol13E.Text = "0000"
        '
        'txtHol13S
        '
        Me.txtHol13S.Location = New System.Drawing.Point(446, 225)
        Me.txtHol13S.MaxLength = 4
        Me.txtHol13S.Name = "txtHol13S"
        Me.txtHol13S.Size = New System.Drawing.Size(49, 20)
        Me.txtHol13S.TabIndex = 70
        Me.txtHol13S.Text = "0000"
        '
        'txtHol12E
        '
        Me.txtHol12E.Location = New System.Drawing.Point(342, 226)
        Me.txtHol12E.MaxLength = 4
        Me.txtHol12E.Name = "txtHol12E"
        Me.txtHol12E.Size = New System.Drawing.Size(49, 20)
        Me.txtHol12E.TabIndex = 69
        Me.txtHol12E.Text = "0000"
        '
        'txtHol12S
        '
        Me.txtHol12S.Location = New System.Drawing.Point(281, 226)
        Me.txtHol12S.MaxLength = 4
        Me.txtHol12S.Name = "txtHol12S"
        Me.txtHol12S.Size = New System.Drawing.Size(49, 20)
        Me.txtHol12S.TabIndex = 68
        Me.txtHol12S.Text = "0000"
        '
        'txtHol11E
        '
        Me.txtHol11E.Location = New System.Drawing.Point(173, 226)
        Me.txtHol11E.MaxLength = 4
        Me.txtHol11E.Name = "txtHol11E"
        Me.txtHol11E.Size = New System.Drawing.Size(49, 20)
        Me.txtHol11E.TabIndex = 67
        Me.txtHol11E.Text = "2359"
        '
        'label32
        '
        Me.label32.AutoSize = True
        Me.label32.Location = New System.Drawing.Point(39, 228)
        Me.label32.Name = "label32"
        Me.label32.Size = New System.Drawing.Size(48, 13)
        Me.label32.TabIndex = 66
        Me.label32.Text = "Holiday1"
        '
        'txtHol11S
        '
        Me.txtHol11S.Location = New System.Drawing.Point(112, 226)
        Me.txtHol11S.MaxLength = 4
        Me.txtHol11S.Name = "txtHol11S"
        Me.txtHol11S.Size = New System.Drawing.Size(49, 20)
        Me.txtHol11S.TabIndex = 65
        Me.txtHol11S.Text = "0000"
        '
        'txtSat3E
        '
        Me.txtSat3E.Location = New System.Drawing.Point(507, 199)
        Me.txtSat3E.MaxLength = 4
        Me.txtSat3E.Name = "txtSat3E"
        Me.txtSat3E.Size = New System.Drawing.Size(49, 20)
        Me.txtSat3E.TabIndex = 64
        Me.txtSat3E.Text = "0000"
        '
        'txtSat3S
        '
        Me.txtSat3S.Location = New System.Drawing.Point(446, 199)
        Me.txtSat3S.MaxLength = 4
        Me.txtSat3S.Name = "txtSat3S"
        Me.txtSat3S.Size = New System.Drawing.Size(49, 20)
        Me.txtSat3S.TabIndex = 63
        Me.txtSat3S.Text = "0000"
        '
        'txtSat2E
        '
        Me.txtSat2E.Location = New System.Drawing.Point(342, 200)
        Me.txtSat2E.MaxLength = 4
        Me.txtSat2E.Name = "txtSat2E"
        Me.txtSat2E.Size = New System.Drawing.Size(49, 20)
        Me.txtSat2E.TabIndex = 62
        Me.txtSat2E.Text = "0000"
        '
        'txtSat2S
        '
        Me.txtSat2S.Location = New System.Drawing.Point(281, 200)
        Me.txtSat2S.MaxLength = 4
        Me.txtSat2S.Name = "txtSat2S"
        Me.txtSat2S.Size = New System.Drawing.Size(49, 20)
        Me.txtSat2S.TabIndex = 61
        Me.txtSat2S.Text = "0000"
        '
        'txtSat1E
        '
        Me.txtSat1E.Location = New System.Drawing.Point(173, 200)
        Me.txtSat1E.MaxLength = 4
        Me.txtSat1E.Name = "txtSat1E"
        Me.txtSat1E.Size = New System.Drawing.Size(49, 20)
        Me.txtSat1E.TabIndex = 60
        Me.txtSat1E.Text = "2359"
        '
        'label31
        '
        Me.label31.AutoSize = True
        Me.label31.Location = New System.Drawing.Point(39, 202)
        Me.label31.Name = "label31"
        Me.label31.Size = New System.Drawing.Size(49, 13)
        Me.label31.TabIndex = 59
        Me.label31.Text = "Saturday"
        '
        'txtSat1S
        '
        Me.txtSat1S.Location = New System.Drawing.Point(112, 200)
        Me.txtSat1S.MaxLength = 4
        Me.txtSat1S.Name = "txtSat1S"
        Me.txtSat1S.Size = New System.Drawing.Size(49, 20)
        Me.txtSat1S.TabIndex = 58
        Me.txtSat1S.Text = "0000"
        '
        'txtFri3E
        '
        Me.txtFri3E.Location = New System.Drawing.Point(507, 174)
        Me.txtFri3E.MaxLength = 4
        Me.txtFri3E.Name = "txtFri3E"
        Me.txtFri3E.Size = New System.Drawing.Size(49, 20)
        Me.txtFri3E.TabIndex = 57
        Me.txtFri3E.Text = "0000"
        '
        'txtFri3S
        '
        Me.txtFri3S.Location = New System.Drawing.Point(446, 174)
        Me.txtFri3S.MaxLength = 4
        Me.txtFri3S.Name = "txtFri3S"
        Me.txtFri3S.Size = New System.Drawing.Size(49, 20)
        Me.txtFri3S.TabIndex = 56
        Me.txtFri3S.Text = "0000"
        '
        'txtFri2E
        '
        Me.txtFri2E.Location = New System.Drawing.Point(342, 175)
        Me.txtFri2E.MaxLength = 4
        Me.txtFri2E.Name = "txtFri2E"
        Me.txtFri2E.Size = New System.Drawing.Size(49, 20)
        Me.txtFri2E.TabIndex = 55
        Me.txtFri2E.Text = "0000"
        '
        'txtFri2S
        '
        Me.txtFri2S.Location = New System.Drawing.Point(281, 175)
        Me.txtFri2S.MaxLength = 4
        Me.txtFri2S.Name = "txtFri2S"
        Me.txtFri2S.Size = New System.Drawing.Size(49, 20)
        Me.txtFri2S.TabIndex = 54
        Me.txtFri2S.Text = "0000"
        '
        'txtFri1E
        '
        Me.txtFri1E.Location = New System.Drawing.Point(173, 175)
        Me.txtFri1E.MaxLength = 4
        Me.txtFri1E.Name = "txtFri1E"
        Me.txtFri1E.Size = New System.Drawing.Size(49, 20)
        Me.txtFri1E.TabIndex = 53
        Me.txtFri1E.Text = "2359"
        '
        'label30
        '
        Me.label30.AutoSize = True
        Me.label30.Location = New System.Drawing.Point(39, 177)
        Me.label30.Name = "label30"
        Me.label30.Size = New System.Drawing.Size(35, 13)
        Me.label30.TabIndex = 52
        Me.label30.Text = "Friday"
        '
        'txtFri1S
        '
        Me.txtFri1S.Location = New System.Drawing.Point(112, 175)
        Me.txtFri1S.MaxLength = 4
        Me.txtFri1S.Name = "txtFri1S"
        Me.txtFri1S.Size = New System.Drawing.Size(49, 20)
        Me.txtFri1S.TabIndex = 51
        Me.txtFri1S.Text = "0000"
        '
        'txtThu3E
        '
        Me.txtThu3E.Location = New System.Drawing.Point(507, 148)
        Me.txtThu3E.MaxLength = 4
        Me.txtThu3E.Name = "txtThu3E"
        Me.txtThu3E.Size = New System.Drawing.Size(49, 20)
        Me.txtThu3E.TabIndex = 50
        Me.txtThu3E.Text = "0000"
        '
        'txtThu3S
        '
        Me.txtThu3S.Location = New System.Drawing.Point(446, 148)
        Me.txtThu3S.MaxLength = 4
        Me.txtThu3S.Name = "txtThu3S"
        Me.txtThu3S.Size = New System.Drawing.Size(49, 20)
        Me.txtThu3S.TabIndex = 49
        Me.txtThu3S.Text = "0000"
        '
        'txtThu2E
        '
        Me.txtThu2E.Location = New System.Drawing.Point(342, 149)
        Me.txtThu2E.MaxLength = 4
        Me.txtThu2E.Name = "txtThu2E"
        Me.txtThu2E.Size = New System.Drawing.Size(49, 20)
        Me.txtThu2E.TabIndex = 48
        Me.txtThu2E.Text = "0000"
        '
        'txtThu2S
        '
        Me.txtThu2S.Location = New System.Drawing.Point(281, 149)
        Me.txtThu2S.MaxLength = 4
        Me.txtThu2S.Name = "txtThu2S"
        Me.txtThu2S.Size = New System.Drawing.Size(49, 20)
        Me.txtThu2S.TabIndex = 47
        Me.txtThu2S.Text = "0000"
        '
        'txtThu1E
        '
        Me.txtThu1E.Location = New System.Drawing.Point(173, 149)
        Me.txtThu1E.MaxLength = 4
        Me.txtThu1E.Name = "txtThu1E"
        Me.txtThu1E.Size = New System.Drawing.Size(49, 20)
        Me.txtThu1E.TabIndex = 46
        Me.txtThu1E.Text = "2359"
        '
        'label29
        '
        Me.label29.AutoSize = True
        Me.label29.Location = New System.Drawing.Point(39, 151)
        Me.label29.Name = "label29"
        Me.label29.Size = New System.Drawing.Size(51, 13)
        Me.label29.TabIndex = 45
        Me.label29.Text = "Thursday"
        '
        'txtThu1S
        '
        Me.txtThu1S.Location = New System.Drawing.Point(112, 149)
        Me.txtThu1S.MaxLength = 4
        Me.txtThu1S.Name = "txtThu1S"
        Me.txtThu1S.Size = New System.Drawing.Size(49, 20)
        Me.txtThu1S.TabIndex = 44
        Me.txtThu1S.Text = "0000"
        '
        'txtWed3E
        '
        Me.txtWed3E.Location = New System.Drawing.Point(507, 122)
        Me.txtWed3E.MaxLength = 4
        Me.txtWed3E.Name = "txtWed3E"
        Me.txtWed3E.Size = New System.Drawing.Size(49, 20)
        Me.txtWed3E.TabIndex = 43
        Me.txtWed3E.Text = "0000"
        '
        'txtWed3S
        '
        Me.txtWed3S.Location = New System.Drawing.Point(446, 122)
        Me.txtWed3S.MaxLength = 4
        Me.txtWed3S.Name = "txtWed3S"
        Me.txtWed3S.Size = New System.Drawing.Size(49, 20)
        Me.txtWed3S.TabIndex = 42
        Me.txtWed3S.Text = "0000"
        '
        'txtWed2E
        '
        Me.txtWed2E.Location = New System.Drawing.Point(342, 123)
        Me.txtWed2E.MaxLength = 4
        Me.txtWed2E.Name = "txtWed2E"
        Me.txtWed2E.Size = New System.Drawing.Size(49, 20)
        Me.txtWed2E.TabIndex = 41
        Me.txtWed2E.Text = "0000"
        '
        'txtWed2S
        '
        Me.txtWed2S.Location = New System.Drawing.Point(281, 123)
        Me.txtWed2S.MaxLength = 4
        Me.txtWed2S.Name = "txtWed2S"
        Me.txtWed2S.Size = New System.Drawing.Size(49, 20)
        Me.txtWed2S.TabIndex = 40
        Me.txtWed2S.Text = "0000"
        '
        'txtWed1E
        '
        Me.txtWed1E.Location = New System.Drawing.Point(173, 123)
        Me.txtWed1E.MaxLength = 4
        Me.txtWed1E.Name = "txtWed1E"
        Me.txtWed1E.Size = New System.Drawing.Size(49, 20)
        Me.txtWed1E.TabIndex = 39
        Me.txtWed1E.Text = "2359"
        '
        'label28
        '
        Me.label28.AutoSize = True
        Me.label28.Location = New System.Drawing.Point(39, 125)
        Me.label28.Name = "label28"
        Me.label28.Size = New System.Drawing.Size(64, 13)
        Me.label28.TabIndex = 38
        Me.label28.Text = "Wednesday"
        '
        'txtWed1S
        '
        Me.txtWed1S.Location = New System.Drawing.Point(112, 123)
        Me.txtWed1S.MaxLength = 4
        Me.txtWed1S.Name = "txtWed1S"
        Me.txtWed1S.Size = New System.Drawing.Size(49, 20)
        Me.txtWed1S.TabIndex = 37
        Me.txtWed1S.Text = "0000"
        '
        'txtTue3E
        '
        Me.txtTue3E.Location = New System.Drawing.Point(507, 96)
        Me.txtTue3E.MaxLength = 4
        Me.txtTue3E.Name = "txtTue3E"
        Me.txtTue3E.Size = New System.Drawing.Size(49, 20)
        Me.txtTue3E.TabIndex = 36
        Me.txtTue3E.Text = "0000"
        '
        'txtTue3S
        '
        Me.txtTue3S.Location = New System.Drawing.Point(446, 96)
        Me.txtTue3S.MaxLength = 4
        Me.txtTue3S.Name = "txtTue3S"
        Me.txtTue3S.Size = New System.Drawing.Size(49, 20)
        Me.txtTue3S.TabIndex = 35
        Me.txtTue3S.Text = "0000"
        '
        'txtTue2E
        '
        Me.txtTue2E.Location = New System.Drawing.Point(342, 97)
        Me.txtTue2E.MaxLength = 4
        Me.txtTue2E.Name = "txtTue2E"
        Me.txtTue2E.Size = New System.Drawing.Size(49, 20)
        Me.txtTue2E.TabIndex = 34
        Me.txtTue2E.Text = "0000"
        '
        'txtTue2S
        '
        Me.txtTue2S.Location = New System.Drawing.Point(281, 97)
        Me.txtTue2S.MaxLength = 4
        Me.txtTue2S.Name = "txtTue2S"
        Me.txtTue2S.Size = New System.Drawing.Size(49, 20)
        Me.txtTue2S.TabIndex = 33
        Me.txtTue2S.Text = "0000"
        '
        'txtTue1E
        '
        Me.txtTue1E.Location = New System.Drawing.Point(173, 97)
        Me.txtTue1E.MaxLength = 4
        Me.txtTue1E.Name = "txtTue1E"
        Me.txtTue1E.Size = New System.Drawing.Size(49, 20)
        Me.txtTue1E.TabIndex = 32
        Me.txtTue1E.Text = "2359"
        '
        'label27
        '
        Me.label27.AutoSize = True
        Me.label27.Location = New System.Drawing.Point(39, 99)
        Me.label27.Name = "label27"
        Me.label27.Size = New System.Drawing.Size(48, 13)
        Me.label27.TabIndex = 31
        Me.label27.Text = "Tuesday"
        '
        'txtTue1S
        '
        Me.txtTue1S.Location = New System.Drawing.Point(112, 97)
        Me.txtTue1S.MaxLength = 4
        Me.txtTue1S.Name = "txtTue1S"
        Me.txtTue1S.Size = New System.Drawing.Size(49, 20)
        Me.txtTue1S.TabIndex = 30
        Me.txtTue1S.Text = "0000"
        '
        'txtMon3E
        '
        Me.txtMon3E.Location = New System.Drawing.Point(507, 70)
        Me.txtMon3E.MaxLength = 4
        Me.txtMon3E.Name = "txtMon3E"
        Me.txtMon3E.Size = New System.Drawing.Size(49, 20)
        Me.txtMon3E.TabIndex = 29
        Me.txtMon3E.Text = "0000"
        '
        'txtMon3S
        '
        Me.txtMon3S.Location = New System.Drawing.Point(446, 70)
        Me.txtMon3S.MaxLength = 4
        Me.txtMon3S.Name = "txtMon3S"
        Me.txtMon3S.Size = New System.Drawing.Size(49, 20)
        Me.txtMon3S.TabIndex = 28
        Me.txtMon3S.Text = "0000"
        '
        'txtMon2E
        '
        Me.txtMon2E.Location = New System.Drawing.Point(342, 71)
        Me.txtMon2E.MaxLength = 4
        Me.txtMon2E.Name = "txtMon2E"
        Me.txtMon2E.Size = New System.Drawing.Size(49, 20)
        Me.txtMon2E.TabIndex = 27
        Me.txtMon2E.Text = "0000"
        '
        'txtMon2S
        '
        Me.txtMon2S.Location = New System.Drawing.Point(281, 71)
        Me.txtMon2S.MaxLength = 4
        Me.txtMon2S.Name = "txtMon2S"
        Me.txtMon2S.Size = New System.Drawing.Size(49, 20)
        Me.txtMon2S.TabIndex = 26
        Me.txtMon2S.Text = "0000"
        '
        'txtMon1E
        '
        Me.txtMon1E.Location = New System.Drawing.Point(173, 71)
        Me.txtMon1E.MaxLength = 4
        Me.txtMon1E.Name = "txtMon1E"
        Me.txtMon1E.Size = New System.Drawing.Size(49, 20)
        Me.txtMon1E.TabIndex = 25
        Me.txtMon1E.Text = "2359"
        '
        'label18
        '
        Me.label18.AutoSize = True
        Me.label18.Location = New System.Drawing.Point(39, 73)
        Me.label18.Name = "label18"
        Me.label18.Size = New System.Drawing.Size(45, 13)
        Me.label18.TabIndex = 24
        Me.label18.Text = "Monday"
        '
        'txtMon1S
        '
        Me.txtMon1S.Location = New System.Drawing.Point(112, 71)
        Me.txtMon1S.MaxLength = 4
        Me.txtMon1S.Name = "txtMon1S"
        Me.txtMon1S.Size = New System.Drawing.Size(49, 20)
        Me.txtMon1S.TabIndex = 23
        Me.txtMon1S.Text = "0000"
        '
        'txtSun3E
        '
        Me.txtSun3E.Location = New System.Drawing.Point(507, 43)
        Me.txtSun3E.MaxLength = 4
        Me.txtSun3E.Name = "txtSun3E"
        Me.txtSun3E.Size = New System.Drawing.Size(49, 20)
        Me.txtSun3E.TabIndex = 22
        Me.txtSun3E.Text = "0000"
        '
        'txtSun3S
        '
        Me.txtSun3S.Location = New System.Drawing.Point(446, 43)
        Me.txtSun3S.MaxLength = 4
        Me.txtSun3S.Name = "txtSun3S"
        Me.txtSun3S.Size = New System.Drawing.Size(49, 20)
        Me.txtSun3S.TabIndex = 21
        Me.txtSun3S.Text = "0000"
        '
        'txtSun2E
        '
        Me.txtSun2E.Location = New System.Drawing.Point(342, 44)
        Me.txtSun2E.MaxLength = 4
        Me.txtSun2E.Name = "txtSun2E"
        Me.txtSun2E.Size = New System.Drawing.Size(49, 20)
        Me.txtSun2E.TabIndex = 20
        Me.txtSun2E.Text = "0000"
        '
        'txtSun2S
        '
        Me.txtSun2S.Location = New System.Drawing.Point(281, 44)
        Me.txtSun2S.MaxLength = 4
        Me.txtSun2S.Name = "txtSun2S"
        Me.txtSun2S.Size = New System.Drawing.Size(49, 20)
        Me.txtSun2S.TabIndex = 19
        Me.txtSun2S.Text = "0000"
        '
        'txtSun1E
        '
        Me.txtSun1E.Location = New System.Drawing.Point(173, 44)
        Me.txtSun1E.MaxLength = 4
        Me.txtSun1E.Name = "txtSun1E"
        Me.txtSun1E.Size = New System.Drawing.Size(49, 20)
        Me.txtSun1E.TabIndex = 18
        Me.txtSun1E.Text = "2359"
        '
        'label25
        '
        Me.label25.AutoSize = True
        Me.label25.Location = New System.Drawing.Point(505, 26)
        Me.label25.Name = "label25"
        Me.label25.Size = New System.Drawing.Size(52, 13)
        Me.label25.TabIndex = 17
        Me.label25.Text = "End Time"
        '
        'label26
        '
        Me.label26.AutoSize = True
        Me.label26.Location = New System.Drawing.Point(444, 26)
        Me.label26.Name = "label26"
        Me.label26.Size = New System.Drawing.Size(55, 13)
        Me.label26.TabIndex = 16
        Me.label26.Text = "Start Time"
        '
        'label23
        '
        Me.label23.AutoSize = True
        Me.label23.Location = New System.Drawing.Point(338, 26)
        Me.label23.Name = "label23"
        Me.label23.Size = New System.Drawing.Size(52, 13)
        Me.label23.TabIndex = 15
        Me.label23.Text = "End Time"
        '
        'label24
        '
        Me.label24.AutoSize = True
        Me.label24.Location = New System.Drawing.Point(277, 26)
        Me.label24.Name = "label24"
        Me.label24.Size = New System.Drawing.Size(55, 13)
        Me.label24.TabIndex = 14
        Me.label24.Text = "Start Time"
        '
        'label22
        '
        Me.label22.AutoSize = True
        Me.label22.Location = New System.Drawing.Point(170, 26)
        Me.label22.Name = "label22"
        Me.label22.Size = New System.Drawing.Size(52, 13)
        Me.label22.TabIndex = 13
        Me.label22.Text = "End Time"
        '
        'label21
        '
        Me.label21.AutoSize = True
        Me.label21.Location = New System.Drawing.Point(109, 26)
        Me.label21.Name = "label21"
        Me.label21.Size = New System.Drawing.Size(55, 13)
        Me.label21.TabIndex = 12
        Me.label21.Text = "Start Time"
        '
        'label20
        '
        Me.label20.AutoSize = True
        Me.label20.Location = New System.Drawing.Point(478, 9)
        Me.label20.Name = "label20"
        Me.label20.Size = New System.Drawing.Size(51, 13)
        Me.label20.TabIndex = 11
        Me.label20.Text = "Interval 3"
        '
        'label19
        '
        Me.label19.AutoSize = True
        Me.label19.Location = New System.Drawing.Point(313, 9)
        Me.label19.Name = "label19"
        Me.label19.Size = New System.Drawing.Size(51, 13)
        Me.label19.TabIndex = 10
        Me.label19.Text = "Interval 2"
        '
        'label16
        '
        Me.label16.AutoSize = True
        Me.label16.Location = New System.Drawing.Point(146, 9)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(51, 13)
        Me.label16.TabIndex = 9
        Me.label16.Text = "Interval 1"
        '
        'label13
        '
        Me.label13.AutoSize = True
        Me.label13.Location = New System.Drawing.Point(39, 46)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(43, 13)
        Me.label13.TabIndex = 4
        Me.label13.Text = "Sunday"
        '
        'txtSun1S
        '
        Me.txtSun1S.Location = New System.Drawing.Point(112, 44)
        Me.txtSun1S.MaxLength = 4
        Me.txtSun1S.Name = "txtSun1S"
        Me.txtSun1S.Size = New System.Drawing.Size(49, 20)
        Me.txtSun1S.TabIndex = 2
        Me.txtSun1S.Text = "0000"
        '
        'btnSetTimezone
        '
        Me.btnSetTimezone.Location = New System.Drawing.Point(700, 89)
        Me.btnSetTimezone.Name = "btnSetTimezone"
        Me.btnSetTimezone.Size = New System.Drawing.Size(115, 23)
        Me.btnSetTimezone.TabIndex = 1
        Me.btnSetTimezone.Text = "Set Timezone"
        Me.btnSetTimezone.UseVisualStyleBackColor = True
        '
        'btnGetTimezone
        '
        Me.btnGetTimezone.Location = New System.Drawing.Point(579, 89)
        Me.btnGetTimezone.Name = "btnGetTimezone"
        Me.btnGetTimezone.Size = New System.Drawing.Size(115, 23)
        Me.btnGetTimezone.TabIndex = 0
        Me.btnGetTimezone.Text = "Get Timezone"
        Me.btnGetTimezone.UseVisualStyleBackColor = True
        '
        'tabPage5
        '
        Me.tabPage5.Controls.Add(Me.btnDeleteAllGeneral)
        Me.tabPage5.Controls.Add(Me.btnGetAllGeneral)
        Me.tabPage5.Controls.Add(Me.btnDeleteGeneral)
        Me.tabPage5.Controls.Add(Me.btnSetGeneral)
        Me.tabPage5.Controls.Add(Me.btnGetGeneral)
        Me.tabPage5.Controls.Add(Me.label48)
        Me.tabPage5.Controls.Add(Me.label47)
        Me.tabPage5.Controls.Add(Me.label46)
        Me.tabPage5.Controls.Add(Me.label45)
        Me.tabPage5.Controls.Add(Me.label44)
        Me.tabPage5.Controls.Add(Me.label43)
        Me.tabPage5.Controls.Add(Me.txtGSecond)
        Me.tabPage5.Controls.Add(Me.txtGMinute)
        Me.tabPage5.Controls.Add(Me.txtGHour)
        Me.tabPage5.Controls.Add(Me.txtGDay)
        Me.tabPage5.Controls.Add(Me.txtGMonth)
        Me.tabPage5.Controls.Add(Me.txtGYear)
        Me.tabPage5.Controls.Add(Me.txtGInOut)
        Me.tabPage5.Controls.Add(Me.txtGEvent)
        Me.tabPage5.Controls.Add(Me.txtGDoor)
        Me.tabPage5.Controls.Add(Me.txtGVerify)
        Me.tabPage5.Controls.Add(Me.txtGCard)
        Me.tabPage5.Controls.Add(Me.txtGUser)
        Me.tabPage5.Controls.Add(Me.label42)
        Me.tabPage5.Controls.Add(Me.label41)
        Me.tabPage5.Controls.Add(Me.label40)
        Me.tabPage5.Controls.Add(Me.label39)
        Me.tabPage5.Controls.Add(Me.label38)
        Me.tabPage5.Controls.Add(Me.label37)
        Me.tabPage5.Controls.Add(Me.label36)
        Me.tabPage5.Location = New System.Drawing.Point(4, 22)
        Me.tabPage5.Name = "tabPage5"
        Me.tabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage5.Size = New System.Drawing.Size(973, 315)
        Me.tabPage5.TabIndex = 4
        Me.tabPage5.Text = "General Log"
        Me.tabPage5.UseVisualStyleBackColor = True
        '
        'btnDeleteAllGeneral
        '
        Me.btnDeleteAllGeneral.Location = New System.Drawing.Point(369, 169)
        Me.btnDeleteAllGeneral.Name = "btnDeleteAllGeneral"
        Me.btnDeleteAllGeneral.Size = New System.Drawing.Size(130, 23)
        Me.btnDeleteAllGeneral.TabIndex = 30
        Me.btnDeleteAllGeneral.Text = "Delete All General Log"
        Me.btnDeleteAllGeneral.UseVisualStyleBackColor = True
        '
        'btnGetAllGeneral
        '
        Me.btnGetAllGeneral.Location = New System.Drawing.Point(369, 140)
        Me.btnGetAllGeneral.Name = "btnGetAllGeneral"
        Me.btnGetAllGeneral.Size = New System.Drawing.Size(130, 23)
        Me.btnGetAllGeneral.TabIndex = 29
        Me.btnGetAllGeneral.Text = "Get All General Log"
        Me.btnGetAllGeneral.UseVisualStyleBackColor = True
        '
        'btnDeleteGeneral
        '
        Me.btnDeleteGeneral.Location = New System.Drawing.Point(369, 111)
        Me.btnDeleteGeneral.Name = "btnDeleteGeneral"
        Me.btnDeleteGeneral.Size = New System.Drawing.Size(105, 23)
        Me.btnDeleteGeneral.TabIndex = 28
        Me.btnDeleteGeneral.Text = "Delete General Log"
        Me.btnDeleteGeneral.UseVisualStyleBackColor = True
        '
        'btnSetGeneral
        '
        Me.btnSetGeneral.Location = New System.Drawing.Point(369, 82)
        Me.btnSetGeneral.Name = "btnSetGeneral"
        Me.btnSetGeneral.Size = New System.Drawing.Size(105, 23)
        Me.btnSetGeneral.TabIndex = 27
        Me.btnSetGeneral.Text = "Set General Log"
        Me.btnSetGeneral.UseVisualStyleBackColor = True
        '
        'btnGetGeneral
        '
        Me.btnGetGeneral.Location = New System.Drawing.Point(369, 55)
        Me.btnGetGeneral.Name = "btnGetGeneral"
        Me.btnGetGeneral.Size = New System.Drawing.Size(105, 23)
        Me.btnGetGeneral.TabIndex = 26
        Me.btnGetGeneral.Text = "Get General Log"
        Me.btnGetGeneral.UseVisualStyleBackColor = True
        '
        'label48
        '
        Me.label48.AutoSize = True
        Me.label48.Location = New System.Drawing.Point(104, 181)
        Me.label48.Name = "label48"
        Me.label48.Size = New System.Drawing.Size(29, 13)
        Me.label48.TabIndex = 25
        Me.label48.Text = "Year"
        '
        'label47
        '
        Me.label47.AutoSize = True
        Me.label47.Location = New System.Drawing.Point(104, 207)
        Me.label47.Name = "label47"
        Me.label47.Size = New System.Drawing.Size(37, 13)
        Me.label47.TabIndex = 24
        Me.label47.Text = "Month"
        '
        'label46
        '
        Me.label46.AutoSize = True
        Me.label46.Location = New System.Drawing.Point(104, 233)
        Me.label46.Name = "label46"
        Me.label46.Size = New System.Drawing.Size(26, 13)
        Me.label46.TabIndex = 23
        Me.label46.Text = "Day"
        '
        'label45
        '
        Me.label45.AutoSize = True
        Me.label45.Location = New System.Drawing.Point(224, 181)
        Me.label45.Name = "label45"
        Me.label45.Size = New System.Drawing.Size(30, 13)
        Me.label45.TabIndex = 22
        Me.label45.Text = "Hour"
        '
        'label44
        '
        Me.label44.AutoSize = True
        Me.label44.Location = New System.Drawing.Point(224, 207)
        Me.label44.Name = "label44"
        Me.label44.Size = New System.Drawing.Size(39, 13)
        Me.label44.TabIndex = 21
        Me.label44.Text = "Minute"
        '
        'label43
        '
        Me.label43.AutoSize = True
        Me.label43.Location = New System.Drawing.Point(224, 233)
        Me.label43.Name = "label43"
        Me.label43.Size = New System.Drawing.Size(44, 13)
        Me.label43.TabIndex = 20
        Me.label43.Text = "Second"
        '
        'txtGSecond
        '
        Me.txtGSecond.Location = New System.Drawing.Point(274, 230)
        Me.txtGSecond.MaxLength = 2
        Me.txtGSecond.Name = "txtGSecond"
        Me.txtGSecond.Size = New System.Drawing.Size(42, 20)
        Me.txtGSecond.TabIndex = 19
        Me.txtGSecond.Text = "00"
        '
        'txtGMinute
        '
        Me.txtGMinute.Location = New System.Drawing.Point(274, 204)
        Me.txtGMinute.MaxLength = 2
        Me.txtGMinute.Name = "txtGMinute"
        Me.txtGMinute.Size = New System.Drawing.Size(42, 20)
        Me.txtGMinute.TabIndex = 18
        Me.txtGMinute.Text = "00"
        '
        'txtGHour
        '
        Me.txtGHour.Location = New System.Drawing.Point(274, 178)
        Me.txtGHour.MaxLength = 2
        Me.txtGHour.Name = "txtGHour"
        Me.txtGHour.Size = New System.Drawing.Size(42, 20)
        Me.txtGHour.TabIndex = 17
        Me.txtGHour.Text = "12"
        '
        'txtGDay
        '
        Me.txtGDay.Location = New System.Drawing.Point(149, 230)
        Me.txtGDay.MaxLength = 2
        Me.txtGDay.Name = "txtGDay"
        Me.txtGDay.Size = New System.Drawing.Size(42, 20)
        Me.txtGDay.TabIndex = 15
        Me.txtGDay.Text = "01"
        '
        'txtGMonth
        '
        Me.txtGMonth.Location = New System.Drawing.Point(149, 204)
        Me.txtGMonth.MaxLength = 2
        Me.txtGMonth.Name = "txtGMonth"
        Me.txtGMonth.Size = New System.Drawing.Size(42, 20)
        Me.txtGMonth.TabIndex = 14
        Me.txtGMonth.Text = "01"
        '
        'txtGYear
        '
        Me.txtGYear.Location = New System.Drawing.Point(149, 178)
        Me.txtGYear.MaxLength = 4
        Me.txtGYear.Name = "txtGYear"
        Me.txtGYear.Size = New System.Drawing.Size(42, 20)
        Me.txtGYear.TabIndex = 13
        Me.txtGYear.Text = "2013"
        '
        'txtGInOut
        '
        Me.txtGInOut.Location = New System.Drawing.Point(107, 148)
        Me.txtGInOut.Name = "txtGInOut"
        Me.txtGInOut.Size = New System.Drawing.Size(100, 20)
        Me.txtGInOut.TabIndex = 12
        Me.txtGInOut.Text = "0"
        '
        'txtGEvent
        '
        Me.txtGEvent.Location = New System.Drawing.Point(107, 122)
        Me.txtGEvent.Name = "txtGEvent"
        Me.txtGEvent.Size = New System.Drawing.Size(100, 20)
        Me.txtGEvent.TabIndex = 11
        Me.txtGEvent.Text = "0"
        '
        'txtGDoor
        '
        Me.txtGDoor.Location = New System.Drawing.Point(107, 93)
        Me.txtGDoor.Name = "txtGDoor"
        Me.txtGDoor.Size = New System.Drawing.Size(100, 20)
        Me.txtGDoor.TabIndex = 10
        Me.txtGDoor.Text = "1"
        '
        'txtGVerify
        '
        Me.txtGVerify.Location = New System.Drawing.Point(107, 64)
        Me.txtGVerify.Name = "txtGVerify"
        Me.txtGVerify.Size = New System.Drawing.Size(100, 20)
        Me.txtGVerify.TabIndex = 9
        Me.txtGVerify.Text = "200"
        '
        'txtGCard
        '
        Me.txtGCard.Location = New System.Drawing.Point(107, 38)
        Me.txtGCard.Name = "txtGCard"
        Me.txtGCard.Size = New System.Drawing.Size(100, 20)
        Me.txtGCard.TabIndex = 8
        '
        'txtGUser
        '
        Me.txtGUser.Location = New System.Drawing.Point(107, 11)
        Me.txtGUser.Name = "txtGUser"
        Me.txtGUser.Size = New System.Drawing.Size(100, 20)
        Me.txtGUser.TabIndex = 7
        Me.txtGUser.Text = "1001"
        '
        'label42
        '
        Me.label42.AutoSize = True
        Me.label42.Location = New System.Drawing.Point(31, 183)
        Me.label42.Name = "label42"
        Me.label42.Size = New System.Drawing.Size(64, 13)
        Me.label42.TabIndex = 6
        Me.label42.Text = "Check Time"
        '
        'label41
        '
        Me.label41.AutoSize = True
        Me.label41.Location = New System.Drawing.Point(31, 150)
        Me.label41.Name = "label41"
        Me.label41.Size = New System.Drawing.Size(64, 13)
        Me.label41.TabIndex = 5
        Me.label41.Text = "In Out State"
        '
        'label40
        '
        Me.label40.AutoSize = True
        Me.label40.Location = New System.Drawing.Point(31, 124)
        Me.label40.Name = "label40"
        Me.label40.Size = New System.Drawing.Size(62, 13)
        Me.label40.TabIndex = 4
        Me.label40.Text = "Event Type"
        '
        'label39
        '
        Me.label39.AutoSize = True
        Me.label39.Location = New System.Drawing.Point(31, 96)
        Me.label39.Name = "label39"
        Me.label39.Size = New System.Drawing.Size(47, 13)
        Me.label39.TabIndex = 3
        Me.label39.Text = "Door No"
        '
        'label38
        '
        Me.label38.AutoSize = True
        Me.label38.Location = New System.Drawing.Point(31, 67)
        Me.label38.Name = "label38"
        Me.label38.Size = New System.Drawing.Size(63, 13)
        Me.label38.TabIndex = 2
        Me.label38.Text = "Verify Mode"
        '
        'label37
        '
        Me.label37.AutoSize = True
        Me.label37.Location = New System.Drawing.Point(31, 41)
        Me.label37.Name = "label37"
        Me.label37.Size = New System.Drawing.Size(69, 13)
        Me.label37.TabIndex = 1
        Me.label37.Text = "Card Number"
        '
        'label36
        '
        Me.label36.AutoSize = True
        Me.label36.Location = New System.Drawing.Point(31, 17)
        Me.label36.Name = "label36"
        Me.label36.Size = New System.Drawing.Size(43, 13)
        Me.label36.TabIndex = 0
        Me.label36.Text = "User ID"
        '
        'tabPage6
        '
        Me.tabPage6.Controls.Add(Me.btnDelAllFirst)
        Me.tabPage6.Controls.Add(Me.btnGetAllFirst)
        Me.tabPage6.Controls.Add(Me.btnDelFirst)
        Me.tabPage6.Controls.Add(Me.btnSetFirst)
        Me.tabPage6.Controls.Add(Me.btnGetFirst)
        Me.tabPage6.Controls.Add(Me.txtFirstTimezone)
        Me.tabPage6.Controls.Add(Me.txtFirstDoor)
        Me.tabPage6.Controls.Add(Me.txtFirstUser)
        Me.tabPage6.Controls.Add(Me.label51)
        Me.tabPage6.Controls.Add(Me.label50)
        Me.tabPage6.Controls.Add(Me.label49)
        Me.tabPage6.Location = New System.Drawing.Point(4, 22)
        Me.tabPage6.Name = "tabPage6"
        Me.tabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage6.Size = New System.Drawing.Size(973, 315)
        Me.tabPage6.TabIndex = 5
        Me.tabPage6.Text = "First Card"
        Me.tabPage6.UseVisualStyleBackColor = True
        '
        'btnDelAllFirst
        '
        Me.btnDelAllFirst.Location = New System.Drawing.Point(231, 166)
        Me.btnDelAllFirst.Name = "btnDelAllFirst"
        Me.btnDelAllFirst.Size = New System.Drawing.Size(129, 23)
        Me.btnDelAllFirst.TabIndex = 10
        Me.btnDelAllFirst.Text = "Delete All First Card"
        Me.btnDelAllFirst.UseVisualStyleBackColor = True
        '
        'btnGetAllFirst
        '
        Me.btnGetAllFirst.Location = New System.Drawing.Point(86, 166)
        Me.btnGetAllFirst.Name = "btnGetAllFirst"
        Me.btnGetAllFirst.Size = New System.Drawing.Size(129, 23)
        Me.btnGetAllFirst.TabIndex = 9
        Me.btnGetAllFirst.Text = "Get All First Card"
        Me.btnGetAllFirst.UseVisualStyleBackColor = True
        '
        'btnDelFirst
        '
        Me.btnDelFirst.Location = New System.Drawing.Point(303, 124)
        Me.btnDelFirst.Name = "btnDelFirst"
        Me.btnDelFirst.Size = New System.Drawing.Size(129, 23)
        Me.btnDelFirst.TabIndex = 8
        Me.btnDelFirst.Text = "Delete First Card"
        Me.btnDelFirst.UseVisualStyleBackColor = True
        '
        'btnSetFirst
        '
        Me.btnSetFirst.Location = New System.Drawing.Point(168, 124)
        Me.btnSetFirst.Name = "btnSetFirst"
        Me.btnSetFirst.Size = New System.Drawing.Size(129, 23)
        Me.btnSetFirst.TabIndex = 7
        Me.btnSetFirst.Text = "Set First Card"
        Me.btnSetFirst.UseVisualStyleBackColor = True
        '
        'btnGetFirst
        '
        Me.btnGetFirst.Location = New System.Drawing.Point(24, 124)
        Me.btnGetFirst.Name = "btnGetFirst"
        Me.btnGetFirst.Size = New System.Drawing.Size(129, 23)
        Me.btnGetFirst.TabIndex = 6
        Me.btnGetFirst.Text = "Get First Card"
        Me.btnGetFirst.UseVisualStyleBackColor = True
        '
        'txtFirstTimezone
        '
        Me.txtFirstTimezone.Location = New System.Drawing.Point(115, 80)
        Me.txtFirstTimezone.Name = "txtFirstTimezone"
        Me.txtFirstTimezone.Size = New System.Drawing.Size(100, 20)
        Me.txtFirstTimezone.TabIndex = 5
        Me.txtFirstTimezone.Text = "1"
        '
        'txtFirstDoor
        '
        Me.txtFirstDoor.Location = New System.Drawing.Point(115, 51)
        Me.txtFirstDoor.Name = "txtFirstDoor"
        Me.txtFirstDoor.Size = New System.Drawing.Size(100, 20)
        Me.txtFirstDoor.TabIndex = 4
        Me.txtFirstDoor.Text = "1"
        '
        'txtFirstUser
        '
        Me.txtFirstUser.Location = New System.Drawing.Point(115, 23)
        Me.txtFirstUser.Name = "txtFirstUser"
        Me.txtFirstUser.Size = New System.Drawing.Size(100, 20)
        Me.txtFirstUser.TabIndex = 3
        Me.txtFirstUser.Text = "1001"
        '
        'label51
        '
        Me.label51.AutoSize = True
        Me.label51.Location = New System.Drawing.Point(34, 83)
        Me.label51.Name = "label51"
        Me.label51.Size = New System.Drawing.Size(67, 13)
        Me.label51.TabIndex = 2
        Me.label51.Text = "Timezone ID"
        '
        'label50
        '
        Me.label50.AutoSize = True
        Me.label50.Location = New System.Drawing.Point(34, 56)
        Me.label50.Name = "label50"
        Me.label50.Size = New System.Drawing.Size(47, 13)
        Me.label50.TabIndex = 1
        Me.label50.Text = "Door No"
        '
        'label49
        '
        Me.label49.AutoSize = True
        Me.label49.Location = New System.Drawing.Point(34, 26)
        Me.label49.Name = "label49"
        Me.label49.Size = New System.Drawing.Size(43, 13)
        Me.label49.TabIndex = 0
        Me.label49.Text = "User ID"
        '
        'tabPage7
        '
        Me.tabPage7.Controls.Add(Me.txtMP5)
        Me.tabPage7.Controls.Add(Me.label58)
        Me.tabPage7.Controls.Add(Me.txtMP4)
        Me.tabPage7.Controls.Add(Me.label57)
        Me.tabPage7.Controls.Add(Me.txtMP3)
        Me.tabPage7.Controls.Add(Me.label56)
        Me.tabPage7.Controls.Add(Me.txtMP2)
        Me.tabPage7.Controls.Add(Me.label55)
        Me.tabPage7.Controls.Add(Me.btnDelAllMulti)
        Me.tabPage7.Controls.Add(Me.btnGetAllMulti)
        Me.tabPage7.Controls.Add(Me.btnDeleteMulti)
        Me.tabPage7.Controls.Add(Me.btnSetMulti)
        Me.tabPage7.Controls.Add(Me.btnGetMulti)
        Me.tabPage7.Controls.Add(Me.txtMP1)
        Me.tabPage7.Controls.Add(Me.txtMDoor)
        Me.tabPage7.Controls.Add(Me.txtMIndex)
        Me.tabPage7.Controls.Add(Me.label52)
        Me.tabPage7.Controls.Add(Me.label53)
        Me.tabPage7.Controls.Add(Me.label54)
        Me.tabPage7.Location = New System.Drawing.Point(4, 22)
        Me.tabPage7.Name = "tabPage7"
        Me.tabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage7.Size = New System.Drawing.Size(973, 315)
        Me.tabPage7.TabIndex = 6
        Me.tabPage7.Text = "MultiCard"
        Me.tabPage7.UseVisualStyleBackColor = True
        '
        'txtMP5
        '
        Me.txtMP5.Location = New System.Drawing.Point(102, 178)
        Me.txtMP5.Name = "txtMP5"
        Me.txtMP5.Size = New System.Drawing.Size(100, 20)
        Me.txtMP5.TabIndex = 29
        Me.txtMP5.Text = "1"
        '
        'label58
        '
        Me.label58.AutoSize = True
        Me.label58.Location = New System.Drawing.Point(21, 181)
        Me.label58.Name = "label58"
        Me.label58.Size = New System.Drawing.Size(45, 13)
        Me.label58.TabIndex = 28
        Me.label58.Text = "Group 5"
        '
        'txtMP4
        '
        Me.txtMP4.Location = New System.Drawing.Point(102, 152)
        Me.txtMP4.Name = "txtMP4"
        Me.txtMP4.Size = New System.Drawing.Size(100, 20)
        Me.txtMP4.TabIndex = 27
        Me.txtMP4.Text = "1"
        '
        'label57
        '
        Me.label57.AutoSize = True
        Me.label57.Location = New System.Drawing.Point(21, 155)
        Me.label57.Name = "label57"
        Me.label57.Size = New System.Drawing.Size(45, 13)
        Me.label57.TabIndex = 26
        Me.label57.Text = "Group 4"
        '
        'txtMP3
        '
        Me.txtMP3.Location = New System.Drawing.Point(102, 126)
        Me.txtMP3.Name = "txtMP3"
        Me.txtMP3.Size = New System.Drawing.Size(100, 20)
        Me.txtMP3.TabIndex = 25
        Me.txtMP3.Text = "1"
        '
        'label56
        '
        Me.label56.AutoSize = True
        Me.label56.Location = New System.Drawing.Point(21, 129)
        Me.label56.Name = "label56"
        Me.label56.Size = New System.Drawing.Size(45, 13)
        Me.label56.TabIndex = 24
        Me.label56.Text = "Group 3"
        '
        'txtMP2
        '
        Me.txtMP2.Location = New System.Drawing.Point(102, 100)
        Me.txtMP2.Name = "txtMP2"
        Me.txtMP2.Size = New System.Drawing.Size(100, 20)
        Me.txtMP2.TabIndex = 23
        Me.txtMP2.Text = "1"
        '
        'label55
        '
        Me.label55.AutoSize = True
        Me.label55.Location = New System.Drawing.Point(21, 103)
        Me.label55.Name = "label55"
        Me.label55.Size = New System.Drawing.Size(45, 13)
        Me.label55.TabIndex = 22
        Me.label55.Text = "Group 2"
        '
        'btnDelAllMulti
        '
        Me.btnDelAllMulti.Location = New System.Drawing.Point(229, 262)
        Me.btnDelAllMulti.Name = "btnDelAllMulti"
        Me.btnDelAllMulti.Size = New System.Drawing.Size(129, 23)
        Me.btnDelAllMulti.TabIndex = 21
        Me.btnDelAllMulti.Text = "Delete All Multi Card"
        Me.btnDelAllMulti.UseVisualStyleBackColor = True
        '
        'btnGetAllMulti
        '
        Me.btnGetAllMulti.Location = New System.Drawing.Point(84, 262)
        Me.btnGetAllMulti.Name = "btnGetAllMulti"
        Me.btnGetAllMulti.Size = New System.Drawing.Size(129, 23)
        Me.btnGetAllMulti.TabIndex = 20
        Me.btnGetAllMulti.Text = "Get All Multi Card"
        Me.btnGetAllMulti.UseVisualStyleBackColor = True
        '
        'btnDeleteMulti
        '
        Me.btnDeleteMulti.Location = New System.Drawing.Point(301, 220)
        Me.btnDeleteMulti.Name = "btnDeleteMulti"
        Me.btnDeleteMulti.Size = New System.Drawing.Size(129, 23)
        Me.btnDeleteMulti.TabIndex = 19
        Me.btnDeleteMulti.Text = "Delete Multi Card"
        Me.btnDeleteMulti.UseVisualStyleBackColor = True
        '
        'btnSetMulti
        '
        Me.btnSetMulti.Location = New System.Drawing.Point(166, 220)
        Me.btnSetMulti.Name = "btnSetMulti"
        Me.btnSetMulti.Size = New System.Drawing.Size(129, 23)
        Me.btnSetMulti.TabIndex = 18
        Me.btnSetMulti.Text = "Set Multi Card"
        Me.btnSetMulti.UseVisualStyleBackColor = True
        '
        'btnGetMulti
        '
        Me.btnGetMulti.Location = New System.Drawing.Point(22, 220)
        Me.btnGetMulti.Name = "btnGetMulti"
        Me.btnGetMulti.Size = New System.Drawing.Size(129, 23)
        Me.btnGetMulti.TabIndex = 17
        Me.btnGetMulti.Text = "Get Multi Card"
        Me.btnGetMulti.UseVisualStyleBackColor = True
        '
        'txtMP1
        '
        Me.txtMP1.Location = New System.Drawing.Point(102, 74)
        Me.txtMP1.Name = "txtMP1"
        Me.txtMP1.Size = New System.Drawing.Size(100, 20)
        Me.txtMP1.TabIndex = 16
        Me.txtMP1.Text = "1"
        '
        'txtMDoor
        '
        Me.txtMDoor.Location = New System.Drawing.Point(102, 45)
        Me.txtMDoor.Name = "txtMDoor"
        Me.txtMDoor.Size = New System.Drawing.Size(100, 20)
        Me.txtMDoor.TabIndex = 15
        Me.txtMDoor.Text = "1"
        '
        'txtMIndex
        '
        Me.txtMIndex.Location = New System.Drawing.Point(102, 17)
        Me.txtMIndex.Name = "txtMIndex"
        Me.txtMIndex.Size = New System.Drawing.Size(100, 20)
        Me.txtMIndex.TabIndex = 14
        Me.txtMIndex.Text = "1"
        '
        'label52
        '
        Me.label52.AutoSize = True
        Me.label52.Location = New System.Drawing.Point(21, 76)
        Me.label52.Name = "label52"
        Me.label52.Size = New System.Drawing.Size(45, 13)
        Me.label52.TabIndex = 13
        Me.label52.Text = "Group 1"
        '
        'label53
        '
        Me.label53.AutoSize = True
        Me.label53.Location = New System.Drawing.Point(21, 48)
        Me.label53.Name = "label53"
        Me.label53.Size = New System.Drawing.Size(47, 13)
        Me.label53.TabIndex = 12
        Me.label53.Text = "Door No"
        '
        'label54
        '
        Me.label54.AutoSize = True
        Me.label54.Location = New System.Drawing.Point(21, 20)
        Me.label54.Name = "label54"
        Me.label54.Size = New System.Drawing.Size(33, 13)
        Me.label54.TabIndex = 11
        Me.label54.Text = "Index"
        '
        'tabPage8
        '
        Me.tabPage8.Controls.Add(Me.txtLinkageOutTime)
        Me.tabPage8.Controls.Add(Me.label60)
        Me.tabPage8.Controls.Add(Me.txtLinkageOutAdd)
        Me.tabPage8.Controls.Add(Me.label61)
        Me.tabPage8.Controls.Add(Me.txtLinkageOutType)
        Me.tabPage8.Controls.Add(Me.label62)
        Me.tabPage8.Controls.Add(Me.btnDelAllLinkage)
        Me.tabPage8.Controls.Add(Me.btnGetAllLinkage)
        Me.tabPage8.Controls.Add(Me.btnDelLinkage)
        Me.tabPage8.Controls.Add(Me.btnSetLinkage)
        Me.tabPage8.Controls.Add(Me.btnGetLinkage)
        Me.tabPage8.Controls.Add(Me.txtLinkageInAdd)
        Me.tabPage8.Controls.Add(Me.txtLinkageEvent)
        Me.tabPage8.Controls.Add(Me.txtLinkageIndex)
        Me.tabPage8.Controls.Add(Me.label63)
        Me.tabPage8.Controls.Add(Me.label64)
        Me.tabPage8.Controls.Add(Me.label65)
        Me.tabPage8.Location = New System.Drawing.Point(4, 22)
        Me.tabPage8.Name = "tabPage8"
        Me.tabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage8.Size = New System.Drawing.Size(973, 315)
        Me.tabPage8.TabIndex = 7
        Me.tabPage8.Text = "Fire Alarm"
        Me.tabPage8.UseVisualStyleBackColor = True
        '
        'txtLinkageOutTime
        '
        Me.txtLinkageOutTime.Location = New System.Drawing.Point(102, 159)
        Me.txtLinkageOutTime.Name = "txtLinkageOutTime"
        Me.txtLinkageOutTime.Size = New System.Drawing.Size(100, 20)
        Me.txtLinkageOutTime.TabIndex = 46
        Me.txtLinkageOutTime.Text = "20"
        '
        'label60
        '
        Me.label60.AutoSize = True
        Me.label60.Location = New System.Drawing.Point(21, 162)
        Me.label60.Name = "label60"
        Me.label60.Size = New System.Drawing.Size(50, 13)
        Me.label60.TabIndex = 45
        Me.label60.Text = "Out Time"
        '
        'txtLinkageOutAdd
        '
        Me.txtLinkageOutAdd.Location = New System.Drawing.Point(102, 133)
        Me.txtLinkageOutAdd.Name = "txtLinkageOutAdd"
        Me.txtLinkageOutAdd.Size = New System.Drawing.Size(100, 20)
        Me.txtLinkageOutAdd.TabIndex = 44
        Me.txtLinkageOutAdd.Text = "1"
        '
        'label61
        '
        Me.label61.AutoSize = True
        Me.label61.Location = New System.Drawing.Point(21, 136)
        Me.label61.Name = "label61"
        Me.label61.Size = New System.Drawing.Size(65, 13)
        Me.label61.TabIndex = 43
        Me.label61.Text = "Out Address"
        '
        'txtLinkageOutType
        '
        Me.txtLinkageOutType.Location = New System.Drawing.Point(102, 107)
        Me.txtLinkageOutType.Name = "txtLinkageOutType"
        Me.txtLinkageOutType.Size = New System.Drawing.Size(100, 20)
        Me.txtLinkageOutType.TabIndex = 42
        Me.txtLinkageOutType.Text = "0"
        '
        'label62
        '
        Me.label62.AutoSize = True
        Me.label62.Location = New System.Drawing.Point(21, 110)
        Me.label62.Name = "label62"
        Me.label62.Size = New System.Drawing.Size(51, 13)
        Me.label62.TabIndex = 41
        Me.label62.Text = "Out Type"
        '
        'btnDelAllLinkage
        '
        Me.btnDelAllLinkage.Location = New System.Drawing.Point(231, 248)
        Me.btnDelAllLinkage.Name = "btnDelAllLinkage"
        Me.btnDelAllLinkage.Size = New System.Drawing.Size(129, 23)
        Me.btnDelAllLinkage.TabIndex = 40
        Me.btnDelAllLinkage.Text = "Delete All Fire Alarm"
        Me.btnDelAllLinkage.UseVisualStyleBackColor = True
        '
        'btnGetAllLinkage
        '
        Me.btnGetAllLinkage.Location = New System.Drawing.Point(86, 248)
        Me.btnGetAllLinkage.Name = "btnGetAllLinkage"
        Me.btnGetAllLinkage.Size = New System.Drawing.Size(129, 23)
        Me.btnGetAllLinkage.TabIndex = 39
        Me.btnGetAllLinkage.Text = "Get All Fire Alarm"
        Me.btnGetAllLinkage.UseVisualStyleBackColor = True
        '
        'btnDelLinkage
        '
        Me.btnDelLinkage.Location = New System.Drawing.Point(303, 206)
        Me.btnDelLinkage.Name = "btnDelLinkage"
        Me.btnDelLinkage.Size = New System.Drawing.Size(129, 23)
        Me.btnDelLinkage.TabIndex = 38
        Me.btnDelLinkage.Text = "Delete Fire Alarm"
        Me.btnDelLinkage.UseVisualStyleBackColor = True
        '
        'btnSetLinkage
        '
        Me.btnSetLinkage.Location = New System.Drawing.Point(168, 206)
        Me.btnSetLinkage.Name = "btnSetLinkage"
        Me.btnSetLinkage.Size = New System.Drawing.Size(129, 23)
        Me.btnSetLinkage.TabIndex = 37
        Me.btnSetLinkage.Text = "Set Fire Alarm"
        Me.btnSetLinkage.UseVisualStyleBackColor = True
        '
        'btnGetLinkage
        '
        Me.btnGetLinkage.Location = New System.Drawing.Point(24, 206)
        Me.btnGetLinkage.Name = "btnGetLinkage"
        Me.btnGetLinkage.Size = New System.Drawing.Size(129, 23)
        Me.btnGetLinkage.TabIndex = 36
        Me.btnGetLinkage.Text = "Get Fire Alarm"
        Me.btnGetLinkage.UseVisualStyleBackColor = True
        '
        'txtLinkageInAdd
        '
        Me.txtLinkageInAdd.Location = New System.Drawing.Point(102, 81)
        Me.txtLinkageInAdd.Name = "txtLinkageInAdd"
        Me.txtLinkageInAdd.Size = New System.Drawing.Size(100, 20)
        Me.txtLinkageInAdd.TabIndex = 35
        Me.txtLinkageInAdd.Text = "0"
        '
        'txtLinkageEvent
        '
        Me.txtLinkageEvent.Location = New System.Drawing.Point(102, 52)
        Me.txtLinkageEvent.Name = "txtLinkageEvent"
        Me.txtLinkageEvent.Size = New System.Drawing.Size(100, 20)
        Me.txtLinkageEvent.TabIndex = 34
        Me.txtLinkageEvent.Text = "0"
        '
        'txtLinkageIndex
        '
        Me.txtLinkageIndex.Location = New System.Drawing.Point(102, 24)
        Me.txtLinkageIndex.Name = "txtLinkageIndex"
        Me.txtLinkageIndex.Size = New System.Drawing.Size(100, 20)
        Me.txtLinkageIndex.TabIndex = 33
        Me.txtLinkageIndex.Text = "1"
        '
        'label63
        '
        Me.label63.AutoSize = True
        Me.label63.Location = New System.Drawing.Point(21, 83)
        Me.label63.Name = "label63"
        Me.label63.Size = New System.Drawing.Size(57, 13)
        Me.label63.TabIndex = 32
        Me.label63.Text = "In Address"
        '
        'label64
        '
        Me.label64.AutoSize = True
        Me.label64.Location = New System.Drawing.Point(21, 55)
        Me.label64.Name = "label64"
        Me.label64.Size = New System.Drawing.Size(62, 13)
        Me.label64.TabIndex = 31
        Me.label64.Text = "Event Type"
        '
        'label65
        '
        Me.label65.AutoSize = True
        Me.label65.Location = New System.Drawing.Point(21, 27)
        Me.label65.Name = "label65"
        Me.label65.Size = New System.Drawing.Size(33, 13)
        Me.label65.TabIndex = 30
        Me.label65.Text = "Index"
        '
        'tabPage10
        '
        Me.tabPage10.Controls.Add(Me.btnStopMonitor)
        Me.tabPage10.Controls.Add(Me.btnStartMonitor)
        Me.tabPage10.Location = New System.Drawing.Point(4, 22)
        Me.tabPage10.Name = "tabPage10"
        Me.tabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage10.Size = New System.Drawing.Size(973, 315)
        Me.tabPage10.TabIndex = 9
        Me.tabPage10.Text = "Real Time Event"
        Me.tabPage10.UseVisualStyleBackColor = True
        '
        'tabPage11
        '
        Me.tabPage11.Controls.Add(Me.btnChangeDevice)
        Me.tabPage11.Controls.Add(Me.btnScanDevice)
        Me.tabPage11.Controls.Add(Me.txtNewSubnet)
        Me.tabPage11.Controls.Add(Me.txtNewGateway)
        Me.tabPage11.Controls.Add(Me.label59)
        Me.tabPage11.Controls.Add(Me.txtNewIP)
        Me.tabPage11.Controls.Add(Me.cboMAC)
        Me.tabPage11.Controls.Add(Me.label68)
        Me.tabPage11.Controls.Add(Me.label66)
        Me.tabPage11.Controls.Add(Me.label67)
        Me.tabPage11.Location = New System.Drawing.Point(4, 22)
        Me.tabPage11.Name = "tabPage11"
        Me.tabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage11.Size = New System.Drawing.Size(973, 315)
        Me.tabPage11.TabIndex = 10
        Me.tabPage11.Text = "Scan Device"
        Me.tabPage11.UseVisualStyleBackColor = True
        '
        'btnChangeDevice
        '
        Me.btnChangeDevice.Enabled = False
        Me.btnChangeDevice.Location = New System.Drawing.Point(105, 125)
        Me.btnChangeDevice.Name = "btnChangeDevice"
        Me.btnChangeDevice.Size = New System.Drawing.Size(142, 23)
        Me.btnChangeDevice.TabIndex = 24
        Me.btnChangeDevice.Text = "Change Device Info"
        Me.btnChangeDevice.UseVisualStyleBackColor = True
        '
        'btnScanDevice
        '
        Me.btnScanDevice.Location = New System.Drawing.Point(269, 125)
        Me.btnScanDevice.Name = "btnScanDevice"
        Me.btnScanDevice.Size = New System.Drawing.Size(99, 23)
        Me.btnScanDevice.TabIndex = 21
        Me.btnScanDevice.Text = "Scan Device"
        Me.btnScanDevice.UseVisualStyleBackColor = True
        '
        'txtNewSubnet
        '
        Me.txtNewSubnet.Enabled = False
        Me.txtNewSubnet.Location = New System.Drawing.Point(105, 99)
        Me.txtNewSubnet.Name = "txtNewSubnet"
        Me.txtNewSubnet.Size = New System.Drawing.Size(100, 20)
        Me.txtNewSubnet.TabIndex = 7
        Me.txtNewSubnet.Text = "255.255.255.0"
        '
        'txtNewGateway
        '
        Me.txtNewGateway.Enabled = False
        Me.txtNewGateway.Location = New System.Drawing.Point(105, 72)
        Me.txtNewGateway.Name = "txtNewGateway"
        Me.txtNewGateway.Size = New System.Drawing.Size(100, 20)
        Me.txtNewGateway.TabIndex = 6
        Me.txtNewGateway.Text = "192.168.1.1"
        '
        'label59
        '
        Me.label59.AutoSize = True
        Me.label59.Location = New System.Drawing.Point(18, 22)
        Me.label59.Name = "label59"
        Me.label59.Size = New System.Drawing.Size(71, 13)
        Me.label59.TabIndex = 1
        Me.label59.Text = "List Ingresuss"
        '
        'txtNewIP
        '
        Me.txtNewIP.Enabled = False
        Me.txtNewIP.Location = New System.Drawing.Point(105, 45)
        Me.txtNewIP.Name = "txtNewIP"
        Me.txtNewIP.Size = New System.Drawing.Size(100, 20)
        Me.txtNewIP.TabIndex = 5
        Me.txtNewIP.Text = "192.168.1.201"
        '
        'cboMAC
        '
        Me.cboMAC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMAC.Enabled = False
        Me.cboMAC.FormattingEnabled = True
        Me.cboMAC.Location = New System.Drawing.Point(105, 19)
        Me.cboMAC.Name = "cboMAC"
        Me.cboMAC.Size = New System.Drawing.Size(263, 21)
        Me.cboMAC.TabIndex = 0
        '
        'label68
        '
        Me.label68.AutoSize = True
        Me.label68.Location = New System.Drawing.Point(18, 101)
        Me.label68.Name = "label68"
        Me.label68.Size = New System.Drawing.Size(66, 13)
        Me.label68.TabIndex = 4
        Me.label68.Text = "New Subnet"
        '
        'label66
        '
        Me.label66.AutoSize = True
        Me.label66.Location = New System.Drawing.Point(18, 49)
        Me.label66.Name = "label66"
        Me.label66.Size = New System.Drawing.Size(83, 13)
        Me.label66.TabIndex = 2
        Me.label66.Text = "New IP Address"
        '
        'label67
        '
        Me.label67.AutoSize = True
        Me.label67.Location = New System.Drawing.Point(18, 76)
        Me.label67.Name = "label67"
        Me.label67.Size = New System.Drawing.Size(74, 13)
        Me.label67.TabIndex = 3
        Me.label67.Text = "New Gateway"
        '
        'txtCurrentStatus
        '
        Me.txtCurrentStatus.Location = New System.Drawing.Point(260, 0)
        Me.txtCurrentStatus.Multiline = True
        Me.txtCurrentStatus.Name = "txtCurrentStatus"
        Me.txtCurrentStatus.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCurrentStatus.Size = New System.Drawing.Size(718, 225)
        Me.txtCurrentStatus.TabIndex = 6
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(901, -2)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(55, 23)
        Me.btnClear.TabIndex = 13
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(65, 126)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(137, 23)
        Me.Button1.TabIndex = 38
        Me.Button1.Text = "Get Device Time"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(975, 565)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.txtCurrentStatus)
        Me.Controls.Add(Me.tabControl1)
        Me.Controls.Add(Me.groupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ingressus Demo VB.Net"
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.tabControl1.ResumeLayout(False)
        Me.tabPage12.ResumeLayout(False)
        Me.groupBox5.ResumeLayout(False)
        Me.groupBox5.PerformLayout()
        Me.groupBox4.ResumeLayout(False)
        Me.groupBox4.PerformLayout()
        Me.groupBox3.ResumeLayout(False)
        Me.groupBox3.PerformLayout()
        Me.groupBox2.ResumeLayout(False)
        Me.groupBox2.PerformLayout()
        Me.tabPage1.ResumeLayout(False)
        Me.tabPage1.PerformLayout()
        Me.tabPage9.ResumeLayout(False)
        Me.tabPage9.PerformLayout()
        Me.tabPage2.ResumeLayout(False)
        Me.tabPage2.PerformLayout()
        Me.tabPage3.ResumeLayout(False)
        Me.tabPage3.PerformLayout()
        Me.tabPage4.ResumeLayout(False)
        Me.tabPage4.PerformLayout()
        Me.tabPage5.ResumeLayout(False)
        Me.tabPage5.PerformLayout()
        Me.tabPage6.ResumeLayout(False)
        Me.tabPage6.PerformLayout()
        Me.tabPage7.ResumeLayout(False)
        Me.tabPage7.PerformLayout()
        Me.tabPage8.ResumeLayout(False)
        Me.tabPage8.PerformLayout()
        Me.tabPage10.ResumeLayout(False)
        Me.tabPage11.ResumeLayout(False)
        Me.tabPage11.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
