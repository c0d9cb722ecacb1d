Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim BTsaveJPEG As System.Windows.Forms.Button
        Me.Label1COM = New System.Windows.Forms.Label()
        Me.Label2Bds = New System.Windows.Forms.Label()
        Me.cmbPort = New System.Windows.Forms.ComboBox()
        Me.cmbBaud = New System.Windows.Forms.ComboBox()
        Me.btnConnect = New System.Windows.Forms.Button()
        Me.btnDisconnect = New System.Windows.Forms.Button()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.ConnectCam1 = New System.Windows.Forms.Button()
        Me.DisconnectCam1 = New System.Windows.Forms.Button()
        Me.LastPicBox = New System.Windows.Forms.PictureBox()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label5SelectTrigger = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.txtAdresseCamera = New System.Windows.Forms.TextBox()
        Me.txtAdresseCp540 = New System.Windows.Forms.TextBox()
        Me.btOuvrirConnexionTcp = New System.Windows.Forms.Button()
        Me.btDeconnecterTcp = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TextBoxID = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ButtonIMGFolder = New System.Windows.Forms.Button()
        Me.ButtonVIDEOFolder = New System.Windows.Forms.Button()
        Me.Label4FolderImg = New System.Windows.Forms.Label()
        Me.Label4FolderVideos = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BouttonEN = New System.Windows.Forms.Button()
        Me.BouttonFR = New System.Windows.Forms.Button()
        Me.BouttonDE = New System.Windows.Forms.Button()
        Me.rbSyvivex = New System.Windows.Forms.RadioButton()
        Me.THbCbox = New System.Windows.Forms.GroupBox()
        Me.UDPdisconnect = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtportTHbC = New System.Windows.Forms.TextBox()
        Me.textAdresseSyvivex = New System.Windows.Forms.TextBox()
        Me.UDPconnect = New System.Windows.Forms.Button()
        Me.GroupBoxCam1 = New System.Windows.Forms.GroupBox()
        Me.MediaPreview = New AxAXISMEDIACONTROLLib.AxAxisMediaControl()
        Me.LabelRECseconds = New System.Windows.Forms.Label()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoxREC = New System.Windows.Forms.CheckBox()
        Me.BTAutofocus = New System.Windows.Forms.Button()
        Me.Label4info = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBoxCam2 = New System.Windows.Forms.GroupBox()
        Me.ButtonUNLOCK = New System.Windows.Forms.Button()
        Me.ComboBScreen = New System.Windows.Forms.ComboBox()
        Me.Label15SelectScreen = New System.Windows.Forms.Label()
        Me.DisconnectCam2 = New System.Windows.Forms.Button()
        Me.ConnectCam2 = New System.Windows.Forms.Button()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label13TriggerCam2 = New System.Windows.Forms.Label()
        Me.txtAdressecam2 = New System.Windows.Forms.TextBox()
        Me.Label12IPaddress = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.ButtonHelp = New System.Windows.Forms.Button()
        Me.ButtonInfo = New System.Windows.Forms.Button()
        Me.RadioBserial = New System.Windows.Forms.RadioButton()
        Me.RadioBEth = New System.Windows.Forms.RadioButton()
        Me.GroupBox4Utilities = New System.Windows.Forms.GroupBox()
        Me.installH264dec = New System.Windows.Forms.Button()
        Me.Label3Network = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.LabelNet = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SerialParam = New System.Windows.Forms.GroupBox()
        Me.CP540Ctrl2 = New System.Windows.Forms.Button()
        Me.EthParam = New System.Windows.Forms.GroupBox()
        Me.CP540Ctrl = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtportCP540 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label7devicettl = New System.Windows.Forms.Label()
        Me.ttlCamSettings = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PitIn = New AxAXISMEDIACONTROLLib.AxAxisMediaControl()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButtonZoomOut = New System.Windows.Forms.Button()
        Me.ButtonZoomIn = New System.Windows.Forms.Button()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rtbReceived = New System.Windows.Forms.RichTextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button4folder = New System.Windows.Forms.Button()
        Me.LabelREC = New System.Windows.Forms.Label()
        Me.ButtonStopREC = New System.Windows.Forms.Button()
        Me.ButtonStartREC = New System.Windows.Forms.Button()
        Me.Button3folder = New System.Windows.Forms.Button()
        Me.ButtonSuivant = New System.Windows.Forms.Button()
        Me.ButtonPrecedent = New System.Windows.Forms.Button()
        Me.Player = New System.Windows.Forms.TabPage()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.cameraPreV = New AxAXISMEDIACONTROLLib.AxAxisMediaControl()
        Me.SerialPort2 = New System.IO.Ports.SerialPort(Me.components)
        Me.TimerREC = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        BTsaveJPEG = New System.Windows.Forms.Button()
        CType(Me.LastPicBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.THbCbox.SuspendLayout()
        Me.GroupBoxCam1.SuspendLayout()
        CType(Me.MediaPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxCam2.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4Utilities.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SerialParam.SuspendLayout()
        Me.EthParam.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.PitIn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Player.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cameraPreV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BTsaveJPEG
        '
        BTsaveJPEG.BackColor = System.Drawing.Color.Transparent
        BTsaveJPEG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        BTsaveJPEG.FlatAppearance.BorderSize = 0
        BTsaveJPEG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        BTsaveJPEG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        BTsaveJPEG.Image = My.Resources.Resources.pudding_camera_icone_copie1
        BTsaveJPEG.ImageAlign = System.Drawing.ContentAlignment.TopRight
        BTsaveJPEG.Location = New System.Drawing.Point(8, 12)
        BTsaveJPEG.Name = "BTsaveJPEG"
        BTsaveJPEG.Size = New System.Drawing.Size(103, 36)
        BTsaveJPEG.TabIndex = 9
        BTsaveJPEG.Text = "Snapshot"
        BTsaveJPEG.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        BTsaveJPEG.UseVisualStyleBackColor = False
        AddHandler BTsaveJPEG.Click, AddressOf Me.saveJPEG_Click
        '
        'Label1COM
        '
        Me.Label1COM.AutoSize = True
        Me.Label1COM.BackColor = System.Drawing.Color.Transparent
        Me.Label1COM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label1COM.ForeColor = System.Drawing.Color.White
        Me.Label1COM.Location = New System.Drawing.Point(39, 26)
        Me.Label1COM.Name = "Label1COM"
        Me.Label1COM.Size = New System.Drawing.Size(56, 13)
        Me.Label1COM.TabIndex = 0
        Me.Label1COM.Text = "COM Port:"
        '
        'Label2Bds
        '
        Me.Label2Bds.AutoSize = True
        Me.Label2Bds.BackColor = System.Drawing.Color.Transparent
        Me.Label2Bds.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label2Bds.ForeColor = System.Drawing.Color.White
        Me.Label2Bds.Location = New System.Drawing.Point(39, 56)
        Me.Label2Bds.Name = "Label2Bds"
        Me.Label2Bds.Size = New System.Drawing.Size(61, 13)
        Me.Label2Bds.TabIndex = 1
        Me.Label2Bds.Text = "Baud Rate:"
        '
        'cmbPort
        '
        Me.cmbPort.FormattingEnabled = True
        Me.cmbPort.Location = New System.Drawing.Point(116, 23)
        Me.cmbPort.Name = "cmbPort"
        Me.cmbPort.Size = New System.Drawing.Size(70, 21)
        Me.cmbPort.TabIndex = 2
        '
        'cmbBaud
        '
        Me.cmbBaud.FormattingEnabled = True
        Me.cmbBaud.Location = New System.Drawing.Point(116, 52)
        Me.cmbBaud.Name = "cmbBaud"
        Me.cmbBaud.Size = New System.Drawing.Size(70, 21)
        Me.cmbBaud.TabIndex = 3
        '
        'btnConnect
        '
        Me.btnConnect.BackColor = System.Drawing.Color.Transparent
        Me.btnConnect.ForeColor = System.Drawing.Color.Black
        Me.btnConnect.Image = My.Resources.Resources.serial_port_35
        Me.btnConnect.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnConnect.Location = New System.Drawing.Point(280, 19)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(107, 48)
        Me.btnConnect.TabIndex = 4
        Me.btnConnect.Text = "Open Port"
        Me.btnConnect.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnConnect.UseVisualStyleBackColor = False
        '
        'btnDisconnect
        '
        Me.btnDisconnect.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnDisconnect.BackColor = System.Drawing.Color.Transparent
        Me.btnDisconnect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDisconnect.ForeColor = System.Drawing.Color.Black
        Me.btnDisconnect.Image = My.Resources.Resources.inward_black_shutdown20
        Me.btnDisconnect.Location = New System.Drawing.Point(280, 79)
        Me.btnDisconnect.Name = "btnDisconnect"
        Me.btnDisconnect.Size = New System.Drawing.Size(107, 27)
        Me.btnDisconnect.TabIndex = 5
        Me.btnDisconnect.Text = "Disconnect"
        Me.btnDisconnect.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDisconnect.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnDisconnect.UseVisualStyleBackColor = False
        '
        'ConnectCam1
        '
        Me.ConnectCam1.AutoSize = True
        Me.ConnectCam1.BackColor = System.Drawing.Color.Transparent
        Me.ConnectCam1.ForeColor = System.Drawing.Color.Black
        Me.ConnectCam1.Image = My.Resources.Resources.connect_iconsmall
        Me.ConnectCam1.Location = New System.Drawing.Point(539, 56)
        Me.ConnectCam1.Name = "ConnectCam1"
        Me.ConnectCam1.Size = New System.Drawing.Size(107, 41)
        Me.ConnectCam1.TabIndex = 10
        Me.ConnectCam1.Text = "Connect"
        Me.ConnectCam1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ConnectCam1.UseVisualStyleBackColor = False
        '
        'DisconnectCam1
        '
        Me.DisconnectCam1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DisconnectCam1.BackColor = System.Drawing.Color.Transparent
        Me.DisconnectCam1.ForeColor = System.Drawing.Color.Black
        Me.DisconnectCam1.Image = My.Resources.Resources.inward_black_shutdown20
        Me.DisconnectCam1.Location = New System.Drawing.Point(539, 108)
        Me.DisconnectCam1.Name = "DisconnectCam1"
        Me.DisconnectCam1.Size = New System.Drawing.Size(107, 28)
        Me.DisconnectCam1.TabIndex = 11
        Me.DisconnectCam1.Text = "Disconnect"
        Me.DisconnectCam1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.DisconnectCam1.UseVisualStyleBackColor = False
        '
        'LastPicBox
        '
        Me.LastPicBox.AccessibleRole = System.Windows.Forms.AccessibleRole.Caret
        Me.LastPicBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LastPicBox.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LastPicBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LastPicBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.LastPicBox.Location = New System.Drawing.Point(728, 38)
        Me.LastPicBox.Name = "LastPicBox"
        Me.LastPicBox.Size = New System.Drawing.Size(507, 325)
        Me.LastPicBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LastPicBox.TabIndex = 12
        Me.LastPicBox.TabStop = False
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(288, 64)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(31, 20)
        Me.NumericUpDown1.TabIndex = 17
        Me.NumericUpDown1.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label5SelectTrigger
        '
        Me.Label5SelectTrigger.AutoSize = True
        Me.Label5SelectTrigger.BackColor = System.Drawing.Color.Transparent
        Me.Label5SelectTrigger.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.Label5SelectTrigger.ForeColor = System.Drawing.Color.White
        Me.Label5SelectTrigger.Location = New System.Drawing.Point(11, 65)
        Me.Label5SelectTrigger.Name = "Label5SelectTrigger"
        Me.Label5SelectTrigger.Size = New System.Drawing.Size(269, 18)
        Me.Label5SelectTrigger.TabIndex = 18
        Me.Label5SelectTrigger.Text = "Select trigger channel to capture Image*"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'txtAdresseCamera
        '
        Me.txtAdresseCamera.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.txtAdresseCamera.Location = New System.Drawing.Point(117, 19)
        Me.txtAdresseCamera.Name = "txtAdresseCamera"
        Me.txtAdresseCamera.Size = New System.Drawing.Size(157, 24)
        Me.txtAdresseCamera.TabIndex = 20
        Me.txtAdresseCamera.Text = "192.168.1.51"
        Me.txtAdresseCamera.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAdresseCp540
        '
        Me.txtAdresseCp540.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.txtAdresseCp540.Location = New System.Drawing.Point(116, 19)
        Me.txtAdresseCp540.Name = "txtAdresseCp540"
        Me.txtAdresseCp540.Size = New System.Drawing.Size(157, 24)
        Me.txtAdresseCp540.TabIndex = 21
        Me.txtAdresseCp540.Text = "192.168.1.50"
        Me.txtAdresseCp540.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btOuvrirConnexionTcp
        '
        Me.btOuvrirConnexionTcp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btOuvrirConnexionTcp.ForeColor = System.Drawing.Color.Black
        Me.btOuvrirConnexionTcp.Image = My.Resources.Resources.connect_iconsmall
        Me.btOuvrirConnexionTcp.Location = New System.Drawing.Point(288, 19)
        Me.btOuvrirConnexionTcp.Name = "btOuvrirConnexionTcp"
        Me.btOuvrirConnexionTcp.Size = New System.Drawing.Size(107, 48)
        Me.btOuvrirConnexionTcp.TabIndex = 22
        Me.btOuvrirConnexionTcp.Text = "Open port"
        Me.btOuvrirConnexionTcp.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btOuvrirConnexionTcp.UseVisualStyleBackColor = True
        '
        'btDeconnecterTcp
        '
        Me.btDeconnecterTcp.ForeColor = System.Drawing.Color.Black
        Me.btDeconnecterTcp.Image = My.Resources.Resources.inward_black_shutdown20
        Me.btDeconnecterTcp.Location = New System.Drawing.Point(288, 79)
        Me.btDeconnecterTcp.Name = "btDeconnecterTcp"
        Me.btDeconnecterTcp.Size = New System.Drawing.Size(107, 27)
        Me.btDeconnecterTcp.TabIndex = 23
        Me.btDeconnecterTcp.Text = "Disconnect"
        Me.btDeconnecterTcp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btDeconnecterTcp.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btDeconnecterTcp.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.Player)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1264, 771)
        Me.TabControl1.TabIndex = 25
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.BackgroundImage = My.Resources.Resources.BACKGROUND_TAG_2
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage1.Controls.Add(Me.TextBoxID)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.PictureBox9)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.BouttonEN)
        Me.TabPage1.Controls.Add(Me.BouttonFR)
        Me.TabPage1.Controls.Add(Me.BouttonDE)
        Me.TabPage1.Controls.Add(Me.rbSyvivex)
        Me.TabPage1.Controls.Add(Me.THbCbox)
        Me.TabPage1.Controls.Add(Me.GroupBoxCam1)
        Me.TabPage1.Controls.Add(Me.GroupBoxCam2)
        Me.TabPage1.Controls.Add(Me.PictureBox4)
        Me.TabPage1.Controls.Add(Me.ButtonHelp)
        Me.TabPage1.Controls.Add(Me.ButtonInfo)
        Me.TabPage1.Controls.Add(Me.RadioBserial)
        Me.TabPage1.Controls.Add(Me.RadioBEth)
        Me.TabPage1.Controls.Add(Me.GroupBox4Utilities)
        Me.TabPage1.Controls.Add(Me.SerialParam)
        Me.TabPage1.Controls.Add(Me.EthParam)
        Me.TabPage1.Controls.Add(Me.PictureBox3)
        Me.TabPage1.Controls.Add(Me.Label7devicettl)
        Me.TabPage1.Controls.Add(Me.ttlCamSettings)
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.ForeColor = System.Drawing.Color.White
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1256, 742)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Settings"
        '
        'TextBoxID
        '
        Me.TextBoxID.Location = New System.Drawing.Point(262, 36)
        Me.TextBoxID.Name = "TextBoxID"
        Me.TextBoxID.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxID.TabIndex = 67
        Me.TextBoxID.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ButtonIMGFolder)
        Me.GroupBox4.Controls.Add(Me.ButtonVIDEOFolder)
        Me.GroupBox4.Controls.Add(Me.Label4FolderImg)
        Me.GroupBox4.Controls.Add(Me.Label4FolderVideos)
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(967, 394)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(269, 192)
        Me.GroupBox4.TabIndex = 66
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Directories"
        '
        'ButtonIMGFolder
        '
        Me.ButtonIMGFolder.FlatAppearance.BorderSize = 0
        Me.ButtonIMGFolder.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.ButtonIMGFolder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonIMGFolder.Image = My.Resources.Resources.Folder_icon30
        Me.ButtonIMGFolder.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonIMGFolder.Location = New System.Drawing.Point(5, 19)
        Me.ButtonIMGFolder.Name = "ButtonIMGFolder"
        Me.ButtonIMGFolder.Size = New System.Drawing.Size(147, 41)
        Me.ButtonIMGFolder.TabIndex = 59
        Me.ButtonIMGFolder.Text = "Change Image Folder"
        Me.ButtonIMGFolder.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonIMGFolder.UseVisualStyleBackColor = True
        '
        'ButtonVIDEOFolder
        '
        Me.ButtonVIDEOFolder.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonVIDEOFolder.FlatAppearance.BorderSize = 0
        Me.ButtonVIDEOFolder.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DimGray
        Me.ButtonVIDEOFolder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonVIDEOFolder.ForeColor = System.Drawing.Color.Transparent
        Me.ButtonVIDEOFolder.Image = My.Resources.Resources.Folder_icon30
        Me.ButtonVIDEOFolder.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonVIDEOFolder.Location = New System.Drawing.Point(7, 100)
        Me.ButtonVIDEOFolder.Name = "ButtonVIDEOFolder"
        Me.ButtonVIDEOFolder.Size = New System.Drawing.Size(147, 41)
        Me.ButtonVIDEOFolder.TabIndex = 61
        Me.ButtonVIDEOFolder.Text = "Change Video folder"
        Me.ButtonVIDEOFolder.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonVIDEOFolder.UseVisualStyleBackColor = True
        '
        'Label4FolderImg
        '
        Me.Label4FolderImg.AutoSize = True
        Me.Label4FolderImg.Location = New System.Drawing.Point(18, 66)
        Me.Label4FolderImg.Name = "Label4FolderImg"
        Me.Label4FolderImg.Size = New System.Drawing.Size(126, 13)
        Me.Label4FolderImg.TabIndex = 60
        Me.Label4FolderImg.Text = "C:\Users\Public\Pictures"
        '
        'Label4FolderVideos
        '
        Me.Label4FolderVideos.AutoSize = True
        Me.Label4FolderVideos.Location = New System.Drawing.Point(18, 144)
        Me.Label4FolderVideos.Name = "Label4FolderVideos"
        Me.Label4FolderVideos.Size = New System.Drawing.Size(120, 13)
        Me.Label4FolderVideos.TabIndex = 62
        Me.Label4FolderVideos.Text = "C:\Users\Public\Videos"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Italic)
        Me.Label4.Location = New System.Drawing.Point(1033, 346)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(163, 25)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "Storage settings"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = My.Resources.Resources.USBStickSmall
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox9.Location = New System.Drawing.Point(958, 321)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(79, 50)
        Me.PictureBox9.TabIndex = 63
        Me.PictureBox9.TabStop = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(1211, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(41, 32)
        Me.Button3.TabIndex = 58
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Image = My.Resources.Resources.ITA
        Me.Button2.Location = New System.Drawing.Point(1171, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(41, 32)
        Me.Button2.TabIndex = 57
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Image = My.Resources.Resources.ESP
        Me.Button1.Location = New System.Drawing.Point(1131, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(41, 32)
        Me.Button1.TabIndex = 56
        Me.Button1.UseVisualStyleBackColor = True
        '
        'BouttonEN
        '
        Me.BouttonEN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BouttonEN.ForeColor = System.Drawing.Color.Black
        Me.BouttonEN.Image = My.Resources.Resources.GBR
        Me.BouttonEN.Location = New System.Drawing.Point(1051, 3)
        Me.BouttonEN.Name = "BouttonEN"
        Me.BouttonEN.Size = New System.Drawing.Size(41, 32)
        Me.BouttonEN.TabIndex = 55
        Me.BouttonEN.UseVisualStyleBackColor = True
        '
        'BouttonFR
        '
        Me.BouttonFR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BouttonFR.ForeColor = System.Drawing.Color.Black
        Me.BouttonFR.Image = My.Resources.Resources.FRA
        Me.BouttonFR.Location = New System.Drawing.Point(1011, 3)
        Me.BouttonFR.Name = "BouttonFR"
        Me.BouttonFR.Size = New System.Drawing.Size(41, 32)
        Me.BouttonFR.TabIndex = 54
        Me.BouttonFR.UseVisualStyleBackColor = True
        '
        'BouttonDE
        '
        Me.BouttonDE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BouttonDE.ForeColor = System.Drawing.Color.Black
        Me.BouttonDE.Image = My.Resources.Resources.DEU
        Me.BouttonDE.Location = New System.Drawing.Point(1091, 3)
        Me.BouttonDE.Name = "BouttonDE"
        Me.BouttonDE.Size = New System.Drawing.Size(41, 32)
        Me.BouttonDE.TabIndex = 53
        Me.BouttonDE.UseVisualStyleBackColor = True
        '
        'rbSyvivex
        '
        Me.rbSyvivex.AutoSize = True
        Me.rbSyvivex.Location = New System.Drawing.Point(38, 543)
        Me.rbSyvivex.Name = "rbSyvivex"
        Me.rbSyvivex.Size = New System.Drawing.Size(14, 13)
        Me.rbSyvivex.TabIndex = 52
        Me.rbSyvivex.UseVisualStyleBackColor = True
        '
        'THbCbox
        '
        Me.THbCbox.Controls.Add(Me.UDPdisconnect)
        Me.THbCbox.Controls.Add(Me.Label16)
        Me.THbCbox.Controls.Add(Me.Label14)
        Me.THbCbox.Controls.Add(Me.txtportTHbC)
        Me.THbCbox.Controls.Add(Me.textAdresseSyvivex)
        Me.THbCbox.Controls.Add(Me.UDPconnect)
        Me.THbCbox.ForeColor = System.Drawing.Color.White
        Me.THbCbox.Location = New System.Drawing.Point(57, 543)
        Me.THbCbox.Name = "THbCbox"
        Me.THbCbox.Size = New System.Drawing.Size(420, 118)
        Me.THbCbox.TabIndex = 51
        Me.THbCbox.TabStop = False
        Me.THbCbox.Text = "TAG Teldelin by SYVIVEX"
        '
        'UDPdisconnect
        '
        Me.UDPdisconnect.ForeColor = System.Drawing.Color.Black
        Me.UDPdisconnect.Image = My.Resources.Resources.inward_black_shutdown20
        Me.UDPdisconnect.Location = New System.Drawing.Point(288, 77)
        Me.UDPdisconnect.Name = "UDPdisconnect"
        Me.UDPdisconnect.Size = New System.Drawing.Size(107, 27)
        Me.UDPdisconnect.TabIndex = 50
        Me.UDPdisconnect.Text = "Disconnect"
        Me.UDPdisconnect.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UDPdisconnect.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.UDPdisconnect.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label16.Location = New System.Drawing.Point(76, 61)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(32, 16)
        Me.Label16.TabIndex = 50
        Me.Label16.Text = "Port"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label14.Location = New System.Drawing.Point(35, 28)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(73, 16)
        Me.Label14.TabIndex = 50
        Me.Label14.Text = "UDP Client"
        '
        'txtportTHbC
        '
        Me.txtportTHbC.Location = New System.Drawing.Point(116, 59)
        Me.txtportTHbC.Name = "txtportTHbC"
        Me.txtportTHbC.Size = New System.Drawing.Size(50, 20)
        Me.txtportTHbC.TabIndex = 50
        Me.txtportTHbC.Text = "2008"
        Me.txtportTHbC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'textAdresseSyvivex
        '
        Me.textAdresseSyvivex.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.textAdresseSyvivex.Location = New System.Drawing.Point(116, 23)
        Me.textAdresseSyvivex.Name = "textAdresseSyvivex"
        Me.textAdresseSyvivex.Size = New System.Drawing.Size(157, 24)
        Me.textAdresseSyvivex.TabIndex = 50
        Me.textAdresseSyvivex.Text = "192.168.1.10"
        Me.textAdresseSyvivex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UDPconnect
        '
        Me.UDPconnect.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.UDPconnect.ForeColor = System.Drawing.Color.Black
        Me.UDPconnect.Image = My.Resources.Resources.connect_iconsmall
        Me.UDPconnect.Location = New System.Drawing.Point(288, 23)
        Me.UDPconnect.Name = "UDPconnect"
        Me.UDPconnect.Size = New System.Drawing.Size(107, 48)
        Me.UDPconnect.TabIndex = 49
        Me.UDPconnect.Text = "Listen"
        Me.UDPconnect.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.UDPconnect.UseVisualStyleBackColor = True
        '
        'GroupBoxCam1
        '
        Me.GroupBoxCam1.Controls.Add(Me.MediaPreview)
        Me.GroupBoxCam1.Controls.Add(Me.LabelRECseconds)
        Me.GroupBoxCam1.Controls.Add(Me.NumericUpDown3)
        Me.GroupBoxCam1.Controls.Add(Me.CheckBoxREC)
        Me.GroupBoxCam1.Controls.Add(Me.BTAutofocus)
        Me.GroupBoxCam1.Controls.Add(Me.Label4info)
        Me.GroupBoxCam1.Controls.Add(Me.Label9)
        Me.GroupBoxCam1.Controls.Add(Me.txtAdresseCamera)
        Me.GroupBoxCam1.Controls.Add(Me.ConnectCam1)
        Me.GroupBoxCam1.Controls.Add(Me.DisconnectCam1)
        Me.GroupBoxCam1.Controls.Add(Me.Label5SelectTrigger)
        Me.GroupBoxCam1.Controls.Add(Me.NumericUpDown1)
        Me.GroupBoxCam1.ForeColor = System.Drawing.Color.White
        Me.GroupBoxCam1.Location = New System.Drawing.Point(58, 136)
        Me.GroupBoxCam1.Name = "GroupBoxCam1"
        Me.GroupBoxCam1.Size = New System.Drawing.Size(656, 167)
        Me.GroupBoxCam1.TabIndex = 48
        Me.GroupBoxCam1.TabStop = False
        Me.GroupBoxCam1.Text = "Camera #1"
        '
        'MediaPreview
        '
        Me.MediaPreview.Enabled = True
        Me.MediaPreview.Location = New System.Drawing.Point(344, 19)
        Me.MediaPreview.Name = "MediaPreview"
        Me.MediaPreview.OcxState = CType(resources.GetObject("MediaPreview.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MediaPreview.Size = New System.Drawing.Size(192, 117)
        Me.MediaPreview.TabIndex = 69
        '
        'LabelRECseconds
        '
        Me.LabelRECseconds.AutoSize = True
        Me.LabelRECseconds.Location = New System.Drawing.Point(219, 116)
        Me.LabelRECseconds.Name = "LabelRECseconds"
        Me.LabelRECseconds.Size = New System.Drawing.Size(50, 13)
        Me.LabelRECseconds.TabIndex = 68
        Me.LabelRECseconds.Text = "seconds."
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New System.Drawing.Point(177, 112)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown3.TabIndex = 67
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown3.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'CheckBoxREC
        '
        Me.CheckBoxREC.AutoSize = True
        Me.CheckBoxREC.Location = New System.Drawing.Point(14, 115)
        Me.CheckBoxREC.Name = "CheckBoxREC"
        Me.CheckBoxREC.Size = New System.Drawing.Size(164, 17)
        Me.CheckBoxREC.TabIndex = 58
        Me.CheckBoxREC.Text = "Automatic video recording for"
        Me.CheckBoxREC.UseVisualStyleBackColor = True
        '
        'BTAutofocus
        '
        Me.BTAutofocus.ForeColor = System.Drawing.Color.Black
        Me.BTAutofocus.Location = New System.Drawing.Point(378, 139)
        Me.BTAutofocus.Name = "BTAutofocus"
        Me.BTAutofocus.Size = New System.Drawing.Size(105, 23)
        Me.BTAutofocus.TabIndex = 56
        Me.BTAutofocus.Text = "Perform Autofocus"
        Me.BTAutofocus.UseVisualStyleBackColor = True
        '
        'Label4info
        '
        Me.Label4info.AutoSize = True
        Me.Label4info.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4info.Location = New System.Drawing.Point(35, 88)
        Me.Label4info.Name = "Label4info"
        Me.Label4info.Size = New System.Drawing.Size(269, 12)
        Me.Label4info.TabIndex = 54
        Me.Label4info.Text = "*for THbC decoder STA = channel 1 / BOX : 2 / MAN: 3 / B01: 4..."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label9.Location = New System.Drawing.Point(6, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(105, 16)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "TCP/IP Address"
        '
        'GroupBoxCam2
        '
        Me.GroupBoxCam2.Controls.Add(Me.ButtonUNLOCK)
        Me.GroupBoxCam2.Controls.Add(Me.ComboBScreen)
        Me.GroupBoxCam2.Controls.Add(Me.Label15SelectScreen)
        Me.GroupBoxCam2.Controls.Add(Me.DisconnectCam2)
        Me.GroupBoxCam2.Controls.Add(Me.ConnectCam2)
        Me.GroupBoxCam2.Controls.Add(Me.NumericUpDown2)
        Me.GroupBoxCam2.Controls.Add(Me.Label13TriggerCam2)
        Me.GroupBoxCam2.Controls.Add(Me.txtAdressecam2)
        Me.GroupBoxCam2.Controls.Add(Me.Label12IPaddress)
        Me.GroupBoxCam2.ForeColor = System.Drawing.Color.White
        Me.GroupBoxCam2.Location = New System.Drawing.Point(792, 136)
        Me.GroupBoxCam2.Name = "GroupBoxCam2"
        Me.GroupBoxCam2.Size = New System.Drawing.Size(405, 147)
        Me.GroupBoxCam2.TabIndex = 47
        Me.GroupBoxCam2.TabStop = False
        Me.GroupBoxCam2.Text = "Camera #2"
        '
        'ButtonUNLOCK
        '
        Me.ButtonUNLOCK.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonUNLOCK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonUNLOCK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonUNLOCK.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonUNLOCK.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonUNLOCK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonUNLOCK.ForeColor = System.Drawing.Color.Black
        Me.ButtonUNLOCK.Image = My.Resources.Resources.login_small1
        Me.ButtonUNLOCK.Location = New System.Drawing.Point(230, 90)
        Me.ButtonUNLOCK.Name = "ButtonUNLOCK"
        Me.ButtonUNLOCK.Size = New System.Drawing.Size(169, 51)
        Me.ButtonUNLOCK.TabIndex = 52
        Me.ButtonUNLOCK.Text = "LOCKED - Click to unlock"
        Me.ButtonUNLOCK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonUNLOCK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ButtonUNLOCK.UseVisualStyleBackColor = False
        '
        'ComboBScreen
        '
        Me.ComboBScreen.DisplayMember = "Screen 1"
        Me.ComboBScreen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBScreen.Items.AddRange(New Object() {"Screen 1", "Screen 2", "Screen 3", "Screen 4"})
        Me.ComboBScreen.Location = New System.Drawing.Point(230, 63)
        Me.ComboBScreen.Name = "ComboBScreen"
        Me.ComboBScreen.Size = New System.Drawing.Size(76, 21)
        Me.ComboBScreen.TabIndex = 51
        '
        'Label15SelectScreen
        '
        Me.Label15SelectScreen.AutoSize = True
        Me.Label15SelectScreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15SelectScreen.Location = New System.Drawing.Point(6, 68)
        Me.Label15SelectScreen.Name = "Label15SelectScreen"
        Me.Label15SelectScreen.Size = New System.Drawing.Size(200, 16)
        Me.Label15SelectScreen.TabIndex = 49
        Me.Label15SelectScreen.Text = "Select Screen to display window"
        '
        'DisconnectCam2
        '
        Me.DisconnectCam2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DisconnectCam2.BackColor = System.Drawing.Color.Transparent
        Me.DisconnectCam2.ForeColor = System.Drawing.Color.Black
        Me.DisconnectCam2.Image = My.Resources.Resources.inward_black_shutdown20
        Me.DisconnectCam2.Location = New System.Drawing.Point(345, 95)
        Me.DisconnectCam2.Name = "DisconnectCam2"
        Me.DisconnectCam2.Size = New System.Drawing.Size(42, 41)
        Me.DisconnectCam2.TabIndex = 48
        Me.DisconnectCam2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.DisconnectCam2.UseVisualStyleBackColor = False
        '
        'ConnectCam2
        '
        Me.ConnectCam2.AutoSize = True
        Me.ConnectCam2.BackColor = System.Drawing.Color.Transparent
        Me.ConnectCam2.ForeColor = System.Drawing.Color.Black
        Me.ConnectCam2.Image = My.Resources.Resources.connect_iconsmall
        Me.ConnectCam2.Location = New System.Drawing.Point(230, 95)
        Me.ConnectCam2.Name = "ConnectCam2"
        Me.ConnectCam2.Size = New System.Drawing.Size(107, 41)
        Me.ConnectCam2.TabIndex = 48
        Me.ConnectCam2.Text = "Connect"
        Me.ConnectCam2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ConnectCam2.UseVisualStyleBackColor = False
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(175, 96)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(31, 20)
        Me.NumericUpDown2.TabIndex = 48
        Me.NumericUpDown2.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label13TriggerCam2
        '
        Me.Label13TriggerCam2.AutoSize = True
        Me.Label13TriggerCam2.BackColor = System.Drawing.Color.Transparent
        Me.Label13TriggerCam2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.Label13TriggerCam2.ForeColor = System.Drawing.Color.White
        Me.Label13TriggerCam2.Location = New System.Drawing.Point(7, 96)
        Me.Label13TriggerCam2.Name = "Label13TriggerCam2"
        Me.Label13TriggerCam2.Size = New System.Drawing.Size(149, 18)
        Me.Label13TriggerCam2.TabIndex = 48
        Me.Label13TriggerCam2.Text = "Select trigger channel"
        '
        'txtAdressecam2
        '
        Me.txtAdressecam2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.txtAdressecam2.Location = New System.Drawing.Point(117, 29)
        Me.txtAdressecam2.Name = "txtAdressecam2"
        Me.txtAdressecam2.Size = New System.Drawing.Size(189, 24)
        Me.txtAdressecam2.TabIndex = 49
        Me.txtAdressecam2.Text = "192.168.1.52"
        Me.txtAdressecam2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12IPaddress
        '
        Me.Label12IPaddress.AutoSize = True
        Me.Label12IPaddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label12IPaddress.Location = New System.Drawing.Point(6, 34)
        Me.Label12IPaddress.Name = "Label12IPaddress"
        Me.Label12IPaddress.Size = New System.Drawing.Size(105, 16)
        Me.Label12IPaddress.TabIndex = 48
        Me.Label12IPaddress.Text = "TCP/IP Address"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.TAG_Teldelin_Pro_Timing_250x50_
        Me.PictureBox4.Location = New System.Drawing.Point(3, 6)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(250, 50)
        Me.PictureBox4.TabIndex = 46
        Me.PictureBox4.TabStop = False
        '
        'ButtonHelp
        '
        Me.ButtonHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonHelp.FlatAppearance.BorderSize = 0
        Me.ButtonHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonHelp.Image = My.Resources.Resources.inward_black_hel40p
        Me.ButtonHelp.Location = New System.Drawing.Point(1209, 40)
        Me.ButtonHelp.Name = "ButtonHelp"
        Me.ButtonHelp.Size = New System.Drawing.Size(41, 41)
        Me.ButtonHelp.TabIndex = 45
        Me.ButtonHelp.UseVisualStyleBackColor = True
        '
        'ButtonInfo
        '
        Me.ButtonInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonInfo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonInfo.BackColor = System.Drawing.Color.Transparent
        Me.ButtonInfo.Enabled = False
        Me.ButtonInfo.FlatAppearance.BorderSize = 0
        Me.ButtonInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonInfo.Image = My.Resources.Resources.inward_black_inf40o
        Me.ButtonInfo.Location = New System.Drawing.Point(1167, 40)
        Me.ButtonInfo.Name = "ButtonInfo"
        Me.ButtonInfo.Size = New System.Drawing.Size(41, 41)
        Me.ButtonInfo.TabIndex = 43
        Me.ButtonInfo.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonInfo.UseVisualStyleBackColor = False
        '
        'RadioBserial
        '
        Me.RadioBserial.AutoSize = True
        Me.RadioBserial.Location = New System.Drawing.Point(498, 394)
        Me.RadioBserial.Name = "RadioBserial"
        Me.RadioBserial.Size = New System.Drawing.Size(14, 13)
        Me.RadioBserial.TabIndex = 40
        Me.RadioBserial.UseVisualStyleBackColor = True
        '
        'RadioBEth
        '
        Me.RadioBEth.AutoSize = True
        Me.RadioBEth.Checked = True
        Me.RadioBEth.Location = New System.Drawing.Point(37, 394)
        Me.RadioBEth.Name = "RadioBEth"
        Me.RadioBEth.Size = New System.Drawing.Size(14, 13)
        Me.RadioBEth.TabIndex = 39
        Me.RadioBEth.TabStop = True
        Me.RadioBEth.UseVisualStyleBackColor = True
        '
        'GroupBox4Utilities
        '
        Me.GroupBox4Utilities.Controls.Add(Me.installH264dec)
        Me.GroupBox4Utilities.Controls.Add(Me.Label3Network)
        Me.GroupBox4Utilities.Controls.Add(Me.PictureBox7)
        Me.GroupBox4Utilities.Controls.Add(Me.LabelNet)
        Me.GroupBox4Utilities.Controls.Add(Me.PictureBox6)
        Me.GroupBox4Utilities.Controls.Add(Me.TextBox1)
        Me.GroupBox4Utilities.ForeColor = System.Drawing.Color.White
        Me.GroupBox4Utilities.Location = New System.Drawing.Point(518, 543)
        Me.GroupBox4Utilities.Name = "GroupBox4Utilities"
        Me.GroupBox4Utilities.Size = New System.Drawing.Size(405, 118)
        Me.GroupBox4Utilities.TabIndex = 38
        Me.GroupBox4Utilities.TabStop = False
        Me.GroupBox4Utilities.Text = "Information / Utilities"
        '
        'installH264dec
        '
        Me.installH264dec.ForeColor = System.Drawing.Color.Black
        Me.installH264dec.Location = New System.Drawing.Point(10, 89)
        Me.installH264dec.Name = "installH264dec"
        Me.installH264dec.Size = New System.Drawing.Size(176, 23)
        Me.installH264dec.TabIndex = 56
        Me.installH264dec.Text = "H264 decoder installer"
        Me.installH264dec.UseVisualStyleBackColor = True
        '
        'Label3Network
        '
        Me.Label3Network.AutoSize = True
        Me.Label3Network.Location = New System.Drawing.Point(29, 63)
        Me.Label3Network.Name = "Label3Network"
        Me.Label3Network.Size = New System.Drawing.Size(47, 13)
        Me.Label3Network.TabIndex = 45
        Me.Label3Network.Text = "Network"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.internet_earth
        Me.PictureBox7.Location = New System.Drawing.Point(79, 23)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(36, 27)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 44
        Me.PictureBox7.TabStop = False
        '
        'LabelNet
        '
        Me.LabelNet.AutoSize = True
        Me.LabelNet.Location = New System.Drawing.Point(121, 30)
        Me.LabelNet.Name = "LabelNet"
        Me.LabelNet.Size = New System.Drawing.Size(177, 13)
        Me.LabelNet.TabIndex = 43
        Me.LabelNet.Text = "Check available internet connection"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.My_Computer_icon
        Me.PictureBox6.Location = New System.Drawing.Point(10, 25)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(46, 35)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 31
        Me.PictureBox6.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(82, 57)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(305, 20)
        Me.TextBox1.TabIndex = 32
        '
        'SerialParam
        '
        Me.SerialParam.Controls.Add(Me.CP540Ctrl2)
        Me.SerialParam.Controls.Add(Me.Label1COM)
        Me.SerialParam.Controls.Add(Me.cmbPort)
        Me.SerialParam.Controls.Add(Me.Label2Bds)
        Me.SerialParam.Controls.Add(Me.cmbBaud)
        Me.SerialParam.Controls.Add(Me.btnConnect)
        Me.SerialParam.Controls.Add(Me.btnDisconnect)
        Me.SerialParam.Enabled = False
        Me.SerialParam.ForeColor = System.Drawing.Color.White
        Me.SerialParam.Location = New System.Drawing.Point(518, 394)
        Me.SerialParam.Name = "SerialParam"
        Me.SerialParam.Size = New System.Drawing.Size(405, 143)
        Me.SerialParam.TabIndex = 35
        Me.SerialParam.TabStop = False
        Me.SerialParam.Text = "Serial I/O Connection"
        '
        'CP540Ctrl2
        '
        Me.CP540Ctrl2.Enabled = False
        Me.CP540Ctrl2.ForeColor = System.Drawing.Color.Black
        Me.CP540Ctrl2.Location = New System.Drawing.Point(10, 91)
        Me.CP540Ctrl2.Name = "CP540Ctrl2"
        Me.CP540Ctrl2.Size = New System.Drawing.Size(176, 23)
        Me.CP540Ctrl2.TabIndex = 51
        Me.CP540Ctrl2.Text = "Show controler"
        Me.CP540Ctrl2.UseVisualStyleBackColor = True
        '
        'EthParam
        '
        Me.EthParam.Controls.Add(Me.CP540Ctrl)
        Me.EthParam.Controls.Add(Me.Label11)
        Me.EthParam.Controls.Add(Me.txtportCP540)
        Me.EthParam.Controls.Add(Me.Label8)
        Me.EthParam.Controls.Add(Me.txtAdresseCp540)
        Me.EthParam.Controls.Add(Me.btOuvrirConnexionTcp)
        Me.EthParam.Controls.Add(Me.btDeconnecterTcp)
        Me.EthParam.ForeColor = System.Drawing.Color.White
        Me.EthParam.Location = New System.Drawing.Point(57, 394)
        Me.EthParam.Name = "EthParam"
        Me.EthParam.Size = New System.Drawing.Size(420, 120)
        Me.EthParam.TabIndex = 34
        Me.EthParam.TabStop = False
        Me.EthParam.Text = "Ethernet Connection"
        '
        'CP540Ctrl
        '
        Me.CP540Ctrl.ForeColor = System.Drawing.Color.Black
        Me.CP540Ctrl.Location = New System.Drawing.Point(10, 91)
        Me.CP540Ctrl.Name = "CP540Ctrl"
        Me.CP540Ctrl.Size = New System.Drawing.Size(156, 23)
        Me.CP540Ctrl.TabIndex = 50
        Me.CP540Ctrl.Text = "Show controler"
        Me.CP540Ctrl.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label11.Location = New System.Drawing.Point(76, 57)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 16)
        Me.Label11.TabIndex = 49
        Me.Label11.Text = "Port"
        '
        'txtportCP540
        '
        Me.txtportCP540.Location = New System.Drawing.Point(116, 55)
        Me.txtportCP540.Name = "txtportCP540"
        Me.txtportCP540.Size = New System.Drawing.Size(50, 20)
        Me.txtportCP540.TabIndex = 48
        Me.txtportCP540.Text = "7000"
        Me.txtportCP540.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label8.Location = New System.Drawing.Point(5, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(105, 16)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "TCP/IP Address"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(38, 321)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(103, 50)
        Me.PictureBox3.TabIndex = 27
        Me.PictureBox3.TabStop = False
        '
        'Label7devicettl
        '
        Me.Label7devicettl.AutoSize = True
        Me.Label7devicettl.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Italic)
        Me.Label7devicettl.Location = New System.Drawing.Point(147, 346)
        Me.Label7devicettl.Name = "Label7devicettl"
        Me.Label7devicettl.Size = New System.Drawing.Size(221, 25)
        Me.Label7devicettl.TabIndex = 26
        Me.Label7devicettl.Text = "Timing device settings"
        Me.Label7devicettl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ttlCamSettings
        '
        Me.ttlCamSettings.AutoSize = True
        Me.ttlCamSettings.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Italic)
        Me.ttlCamSettings.Location = New System.Drawing.Point(94, 99)
        Me.ttlCamSettings.Name = "ttlCamSettings"
        Me.ttlCamSettings.Size = New System.Drawing.Size(163, 25)
        Me.ttlCamSettings.TabIndex = 25
        Me.ttlCamSettings.Text = "Camera settings"
        Me.ttlCamSettings.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Security_Camera_icon50
        Me.PictureBox2.Location = New System.Drawing.Point(38, 77)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox2.TabIndex = 24
        Me.PictureBox2.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Black
        Me.TabPage2.BackgroundImage = My.Resources.Resources.BACKGROUND_TAG_2
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.PitIn)
        Me.TabPage2.Controls.Add(Me.Button4)
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Controls.Add(Me.ButtonZoomOut)
        Me.TabPage2.Controls.Add(Me.ButtonZoomIn)
        Me.TabPage2.Controls.Add(Me.PictureBox5)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.ButtonSuivant)
        Me.TabPage2.Controls.Add(Me.ButtonPrecedent)
        Me.TabPage2.Controls.Add(Me.LastPicBox)
        Me.TabPage2.ForeColor = System.Drawing.Color.White
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1256, 742)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Camera View"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(34, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "LIVE"
        '
        'PitIn
        '
        Me.PitIn.Enabled = True
        Me.PitIn.Location = New System.Drawing.Point(28, 65)
        Me.PitIn.Name = "PitIn"
        Me.PitIn.OcxState = CType(resources.GetObject("PitIn.OcxState"), System.Windows.Forms.AxHost.State)
        Me.PitIn.Size = New System.Drawing.Size(677, 514)
        Me.PitIn.TabIndex = 35
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(736, 490)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(45, 23)
        Me.Button4.TabIndex = 33
        Me.Button4.Text = "Reset"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(787, 441)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(392, 295)
        Me.Panel1.TabIndex = 32
        '
        'PictureBox1
        '
        Me.PictureBox1.AccessibleRole = System.Windows.Forms.AccessibleRole.Grip
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(-4, 0)
        Me.PictureBox1.MinimumSize = New System.Drawing.Size(400, 293)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(400, 293)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 19
        Me.PictureBox1.TabStop = False
        '
        'ButtonZoomOut
        '
        Me.ButtonZoomOut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonZoomOut.BackColor = System.Drawing.Color.Transparent
        Me.ButtonZoomOut.BackgroundImage = My.Resources.Resources.loupeOUT
        Me.ButtonZoomOut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonZoomOut.FlatAppearance.BorderSize = 0
        Me.ButtonZoomOut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonZoomOut.ForeColor = System.Drawing.Color.Transparent
        Me.ButtonZoomOut.Location = New System.Drawing.Point(736, 517)
        Me.ButtonZoomOut.Name = "ButtonZoomOut"
        Me.ButtonZoomOut.Size = New System.Drawing.Size(45, 45)
        Me.ButtonZoomOut.TabIndex = 31
        Me.ButtonZoomOut.UseVisualStyleBackColor = False
        '
        'ButtonZoomIn
        '
        Me.ButtonZoomIn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonZoomIn.BackColor = System.Drawing.Color.Transparent
        Me.ButtonZoomIn.BackgroundImage = My.Resources.Resources.loupeIN
        Me.ButtonZoomIn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonZoomIn.FlatAppearance.BorderSize = 0
        Me.ButtonZoomIn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonZoomIn.ForeColor = System.Drawing.Color.Transparent
        Me.ButtonZoomIn.Location = New System.Drawing.Point(735, 443)
        Me.ButtonZoomIn.Name = "ButtonZoomIn"
        Me.ButtonZoomIn.Size = New System.Drawing.Size(45, 45)
        Me.ButtonZoomIn.TabIndex = 30
        Me.ButtonZoomIn.UseVisualStyleBackColor = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.TAG_Teldelin_Pro_Timing_250x50_
        Me.PictureBox5.Location = New System.Drawing.Point(3, 6)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(250, 50)
        Me.PictureBox5.TabIndex = 29
        Me.PictureBox5.TabStop = False
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(793, 425)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 13)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "PICTURE BROWSER"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(728, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 13)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "LAST SNAPSHOT"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.rtbReceived)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(28, 614)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(333, 118)
        Me.GroupBox2.TabIndex = 24
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Incoming Datas"
        '
        'rtbReceived
        '
        Me.rtbReceived.AcceptsTab = True
        Me.rtbReceived.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtbReceived.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rtbReceived.HideSelection = False
        Me.rtbReceived.Location = New System.Drawing.Point(6, 16)
        Me.rtbReceived.Name = "rtbReceived"
        Me.rtbReceived.ReadOnly = True
        Me.rtbReceived.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtbReceived.Size = New System.Drawing.Size(321, 96)
        Me.rtbReceived.TabIndex = 23
        Me.rtbReceived.TabStop = False
        Me.rtbReceived.Text = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Button4folder)
        Me.GroupBox1.Controls.Add(Me.LabelREC)
        Me.GroupBox1.Controls.Add(Me.ButtonStopREC)
        Me.GroupBox1.Controls.Add(Me.ButtonStartREC)
        Me.GroupBox1.Controls.Add(Me.Button3folder)
        Me.GroupBox1.Controls.Add(BTsaveJPEG)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(411, 612)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(294, 121)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tools"
        '
        'Button4folder
        '
        Me.Button4folder.AutoSize = True
        Me.Button4folder.BackColor = System.Drawing.Color.Transparent
        Me.Button4folder.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button4folder.FlatAppearance.BorderSize = 0
        Me.Button4folder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4folder.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Button4folder.Image = My.Resources.Resources.Folder_icon30
        Me.Button4folder.Location = New System.Drawing.Point(6, 82)
        Me.Button4folder.Name = "Button4folder"
        Me.Button4folder.Size = New System.Drawing.Size(149, 38)
        Me.Button4folder.TabIndex = 30
        Me.Button4folder.Text = "Open Video folder"
        Me.Button4folder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4folder.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button4folder.UseVisualStyleBackColor = False
        '
        'LabelREC
        '
        Me.LabelREC.AutoSize = True
        Me.LabelREC.ForeColor = System.Drawing.Color.OrangeRed
        Me.LabelREC.Location = New System.Drawing.Point(185, 30)
        Me.LabelREC.Name = "LabelREC"
        Me.LabelREC.Size = New System.Drawing.Size(0, 13)
        Me.LabelREC.TabIndex = 29
        '
        'ButtonStopREC
        '
        Me.ButtonStopREC.ForeColor = System.Drawing.Color.Black
        Me.ButtonStopREC.Location = New System.Drawing.Point(213, 91)
        Me.ButtonStopREC.Name = "ButtonStopREC"
        Me.ButtonStopREC.Size = New System.Drawing.Size(75, 23)
        Me.ButtonStopREC.TabIndex = 18
        Me.ButtonStopREC.Text = "Stop"
        Me.ButtonStopREC.UseVisualStyleBackColor = True
        '
        'ButtonStartREC
        '
        Me.ButtonStartREC.ForeColor = System.Drawing.Color.Black
        Me.ButtonStartREC.Location = New System.Drawing.Point(182, 52)
        Me.ButtonStartREC.Name = "ButtonStartREC"
        Me.ButtonStartREC.Size = New System.Drawing.Size(106, 33)
        Me.ButtonStartREC.TabIndex = 17
        Me.ButtonStartREC.Text = "Start Recording"
        Me.ButtonStartREC.UseVisualStyleBackColor = True
        '
        'Button3folder
        '
        Me.Button3folder.AutoSize = True
        Me.Button3folder.BackColor = System.Drawing.Color.Transparent
        Me.Button3folder.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button3folder.FlatAppearance.BorderSize = 0
        Me.Button3folder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3folder.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Button3folder.Image = My.Resources.Resources.Folder_icon30
        Me.Button3folder.Location = New System.Drawing.Point(8, 46)
        Me.Button3folder.Name = "Button3folder"
        Me.Button3folder.Size = New System.Drawing.Size(149, 38)
        Me.Button3folder.TabIndex = 16
        Me.Button3folder.Text = "Open Image folder"
        Me.Button3folder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3folder.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button3folder.UseVisualStyleBackColor = False
        '
        'ButtonSuivant
        '
        Me.ButtonSuivant.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSuivant.AutoSize = True
        Me.ButtonSuivant.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSuivant.BackgroundImage = My.Resources.Resources.next_icon
        Me.ButtonSuivant.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonSuivant.FlatAppearance.BorderSize = 0
        Me.ButtonSuivant.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSuivant.ForeColor = System.Drawing.Color.Black
        Me.ButtonSuivant.Location = New System.Drawing.Point(1197, 568)
        Me.ButtonSuivant.Name = "ButtonSuivant"
        Me.ButtonSuivant.Size = New System.Drawing.Size(38, 38)
        Me.ButtonSuivant.TabIndex = 21
        Me.ButtonSuivant.UseVisualStyleBackColor = False
        '
        'ButtonPrecedent
        '
        Me.ButtonPrecedent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonPrecedent.BackColor = System.Drawing.Color.Transparent
        Me.ButtonPrecedent.BackgroundImage = My.Resources.Resources.Previous_icon
        Me.ButtonPrecedent.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonPrecedent.FlatAppearance.BorderSize = 0
        Me.ButtonPrecedent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPrecedent.ForeColor = System.Drawing.Color.Transparent
        Me.ButtonPrecedent.Location = New System.Drawing.Point(743, 568)
        Me.ButtonPrecedent.Name = "ButtonPrecedent"
        Me.ButtonPrecedent.Size = New System.Drawing.Size(38, 38)
        Me.ButtonPrecedent.TabIndex = 20
        Me.ButtonPrecedent.UseVisualStyleBackColor = False
        '
        'Player
        '
        Me.Player.BackgroundImage = My.Resources.Resources.BACKGROUND_TAG_2
        Me.Player.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Player.Controls.Add(Me.Button8)
        Me.Player.Controls.Add(Me.PictureBox8)
        Me.Player.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Player.Location = New System.Drawing.Point(4, 25)
        Me.Player.Name = "Player"
        Me.Player.Size = New System.Drawing.Size(1256, 742)
        Me.Player.TabIndex = 2
        Me.Player.Text = "Player"
        Me.Player.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button8.Location = New System.Drawing.Point(236, 668)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 25
        Me.Button8.Text = "Select File"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.TAG_Teldelin_Pro_Timing_250x50_
        Me.PictureBox8.Location = New System.Drawing.Point(3, 6)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(250, 50)
        Me.PictureBox8.TabIndex = 19
        Me.PictureBox8.TabStop = False
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(236, 62)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(800, 600)
        Me.AxWindowsMediaPlayer1.TabIndex = 24
        '
        'cameraPreV
        '
        Me.cameraPreV.Enabled = True
        Me.cameraPreV.Location = New System.Drawing.Point(0, 0)
        Me.cameraPreV.Name = "cameraPreV"
        Me.cameraPreV.OcxState = CType(resources.GetObject("cameraPreV.OcxState"), System.Windows.Forms.AxHost.State)
        Me.cameraPreV.Size = New System.Drawing.Size(192, 192)
        Me.cameraPreV.TabIndex = 0
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Timer2
        '
        Me.Timer2.Interval = 250
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.BACKGROUND_TAG_2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1264, 771)
        Me.Controls.Add(Me.TabControl1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = "ID-Vision  v.1.3.7 - TAG Teldelin Professional Timing "
        CType(Me.LastPicBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.THbCbox.ResumeLayout(False)
        Me.THbCbox.PerformLayout()
        Me.GroupBoxCam1.ResumeLayout(False)
        Me.GroupBoxCam1.PerformLayout()
        CType(Me.MediaPreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxCam2.ResumeLayout(False)
        Me.GroupBoxCam2.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4Utilities.ResumeLayout(False)
        Me.GroupBox4Utilities.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SerialParam.ResumeLayout(False)
        Me.SerialParam.PerformLayout()
        Me.EthParam.ResumeLayout(False)
        Me.EthParam.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PitIn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Player.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cameraPreV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
