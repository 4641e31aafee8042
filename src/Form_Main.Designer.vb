Option Strict Off
Option Explicit On

Imports Microsoft.Win32
Imports Microsoft.VisualBasic.FileIO

Partial Public Class Form_Main
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.Timer_Status = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.StatusStripTextBox = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusBar1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStripLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Status = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Panel_RegOverview = New System.Windows.Forms.Panel()
        Me.reg0 = New System.Windows.Forms.TextBox()
        Me.Cancel_Ctl_Changes = New System.Windows.Forms.Button()
        Me.lbl_reg0 = New System.Windows.Forms.Label()
        Me.Button_ReadFaults = New System.Windows.Forms.Button()
        Me.Apply_Ctl_Changes = New System.Windows.Forms.Button()
        Me.Group_Diag = New System.Windows.Forms.GroupBox()
        Me.reg2 = New System.Windows.Forms.TextBox()
        Me.lbl_reg2 = New System.Windows.Forms.Label()
        Me.Group_StatusRegs = New System.Windows.Forms.GroupBox()
        Me.reg3 = New System.Windows.Forms.TextBox()
        Me.lbl_reg3 = New System.Windows.Forms.Label()
        Me.Group_FaultRegs = New System.Windows.Forms.GroupBox()
        Me.reg1 = New System.Windows.Forms.TextBox()
        Me.lbl_reg1 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label_Ch1 = New System.Windows.Forms.Label()
        Me.Status_Global = New System.Windows.Forms.TextBox()
        Me.Status_Ch1 = New System.Windows.Forms.TextBox()
        Me.Toolbar_File = New System.Windows.Forms.ToolStripMenuItem()
        Me.Toolbar_Exit = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeviceSelectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Toolbar_Dev_Master = New System.Windows.Forms.ToolStripMenuItem()
        Me.Toolbar_Dev_Slave1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Toolbar_Dev_Slave2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Toolbar_Dev_Slave3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MacrosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoftStartStopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoftStartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoftStopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomMacrosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddNewCustomMacroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeveloperToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LearnModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartRecordingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopRecordingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserGuideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Pic_I2C = New System.Windows.Forms.PictureBox()
        Me.Pic_USB = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Panel_RegDetail = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Reg_Detail_Frame = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Check_D6 = New System.Windows.Forms.CheckBox()
        Me.Check_D7 = New System.Windows.Forms.CheckBox()
        Me.Check_D4 = New System.Windows.Forms.CheckBox()
        Me.Check_D5 = New System.Windows.Forms.CheckBox()
        Me.Check_D2 = New System.Windows.Forms.CheckBox()
        Me.Check_D3 = New System.Windows.Forms.CheckBox()
        Me.Check_D0 = New System.Windows.Forms.CheckBox()
        Me.Check_D1 = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel_Status = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Status_Fsw = New System.Windows.Forms.TextBox()
        Me.Status_Temp = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LabelDevStatus = New System.Windows.Forms.Label()
        Me.Toolbar = New System.Windows.Forms.MenuStrip()
        Me.Tool_File = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_Exit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_DeviceSelect = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_Master = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_Slave1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_Slave2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_Slave3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MacrosToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreRecordedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_ReadFaultRegisters = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_ReadDiagnosticRegisters = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_ReadStatusRegisters = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_ReadControlRegisters = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_ReadAllRegisters = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_ReadRevisionRegister = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_XtalkEnhance = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_ClipEnable = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_TFBK = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_I2CLog = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_LogEnabled = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_ShowI2CReads = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_ShowI2CWrites = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_ShowComments = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_ClearI2CLog = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_I2CPolling = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_PollEnable = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_PollRate = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_Help = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_About = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_EVMUsersGuide = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_DeviceWebpage = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_GUIUpdate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarDevice = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarMaster = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarSlave1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarSlave2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarSlave3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarMacros = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarPrerecordedMacros = New System.Windows.Forms.ToolStripMenuItem()
        Me.Toolbar_Read = New System.Windows.Forms.ToolStripMenuItem()
        Me.Toolbar_ReadControlRegisters = New System.Windows.Forms.ToolStripMenuItem()
        Me.Toolbar_ReadFaultRegisters = New System.Windows.Forms.ToolStripMenuItem()
        Me.Toolbar_ReadStatusRegisters = New System.Windows.Forms.ToolStripMenuItem()
        Me.Toolbar_ReadDiagnosticRegisters = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutputControlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Toolbar_PlayAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.Toolbar_MuteAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.Toolbar_HiZAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarEnhancedTurnOn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarLowLow = New System.Windows.Forms.ToolStripMenuItem()
        Me.I2CLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarI2CEnabled = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarShowI2CReads = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarShowI2CWrites = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarShowI2CComments = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarClearI2CLog = New System.Windows.Forms.ToolStripMenuItem()
        Me.PollingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Toolbar_PollEnabled = New System.Windows.Forms.ToolStripMenuItem()
        Me.Toolbar_PollRate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarUserGuide = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarWebpage = New System.Windows.Forms.ToolStripMenuItem()
        Me.Toolbar_CheckForGUIUpdate = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Text_I2C = New System.Windows.Forms.TextBox()
        Me.Toolbar_USBInterface = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip.SuspendLayout()
        Me.Panel_RegOverview.SuspendLayout()
        Me.Group_Diag.SuspendLayout()
        Me.Group_StatusRegs.SuspendLayout()
        Me.Group_FaultRegs.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.Pic_I2C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_USB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_RegDetail.SuspendLayout()
        Me.Reg_Detail_Frame.SuspendLayout()
        Me.Panel_Status.SuspendLayout()
        Me.Toolbar.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer_Status
        '
        Me.Timer_Status.Enabled = True
        Me.Timer_Status.Interval = 250
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusStripTextBox})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 347)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(755, 22)
        Me.StatusStrip.TabIndex = 11
        '
        'StatusStripTextBox
        '
        Me.StatusStripTextBox.Name = "StatusStripTextBox"
        Me.StatusStripTextBox.Size = New System.Drawing.Size(0, 17)
        '
        'StatusBar1
        '
        Me.StatusBar1.BackColor = System.Drawing.SystemColors.Control
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(0, 17)
        Me.StatusBar1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusStripLabel
        '
        Me.StatusStripLabel.Name = "StatusStripLabel"
        Me.StatusStripLabel.Size = New System.Drawing.Size(0, 17)
        '
        'StatusLabel
        '
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(0, 17)
        '
        'Status
        '
        Me.Status.Name = "Status"
        Me.Status.Size = New System.Drawing.Size(0, 17)
        '
        'Panel_RegOverview
        '
        Me.Panel_RegOverview.BackColor = System.Drawing.Color.White
        Me.Panel_RegOverview.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_RegOverview.Controls.Add(Me.reg0)
        Me.Panel_RegOverview.Controls.Add(Me.Cancel_Ctl_Changes)
        Me.Panel_RegOverview.Controls.Add(Me.lbl_reg0)
        Me.Panel_RegOverview.Controls.Add(Me.Button_ReadFaults)
        Me.Panel_RegOverview.Controls.Add(Me.Apply_Ctl_Changes)
        Me.Panel_RegOverview.Controls.Add(Me.Group_Diag)
        Me.Panel_RegOverview.Controls.Add(Me.Group_StatusRegs)
        Me.Panel_RegOverview.Controls.Add(Me.Group_FaultRegs)
        Me.Panel_RegOverview.Controls.Add(Me.Label29)
        Me.Panel_RegOverview.Location = New System.Drawing.Point(7, 128)
        Me.Panel_RegOverview.Name = "Panel_RegOverview"
        Me.Panel_RegOverview.Size = New System.Drawing.Size(164, 212)
        Me.Panel_RegOverview.TabIndex = 14
        '
        'reg0
        '
        Me.reg0.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.reg0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.reg0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg0.Location = New System.Drawing.Point(132, 4)
        Me.reg0.Name = "reg0"
        Me.reg0.ReadOnly = True
        Me.reg0.Size = New System.Drawing.Size(17, 13)
        Me.reg0.TabIndex = 37
        Me.reg0.Text = "00"
        Me.reg0.Visible = False
        '
        'Cancel_Ctl_Changes
        '
        Me.Cancel_Ctl_Changes.Enabled = False
        Me.Cancel_Ctl_Changes.Location = New System.Drawing.Point(83, 140)
        Me.Cancel_Ctl_Changes.Name = "Cancel_Ctl_Changes"
        Me.Cancel_Ctl_Changes.Size = New System.Drawing.Size(69, 23)
        Me.Cancel_Ctl_Changes.TabIndex = 24
        Me.Cancel_Ctl_Changes.Text = "Cancel"
        Me.ToolTip1.SetToolTip(Me.Cancel_Ctl_Changes, "Cancel Control Changes")
        Me.Cancel_Ctl_Changes.UseVisualStyleBackColor = True
        '
        'lbl_reg0
        '
        Me.lbl_reg0.AutoSize = True
        Me.lbl_reg0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_reg0.Location = New System.Drawing.Point(80, 4)
        Me.lbl_reg0.Name = "lbl_reg0"
        Me.lbl_reg0.Size = New System.Drawing.Size(31, 14)
        Me.lbl_reg0.TabIndex = 36
        Me.lbl_reg0.Text = "0x00"
        Me.ToolTip1.SetToolTip(Me.lbl_reg0, "DC Offset & Over-Current Faults")
        Me.lbl_reg0.Visible = False
        '
        'Button_ReadFaults
        '
        Me.Button_ReadFaults.Location = New System.Drawing.Point(6, 169)
        Me.Button_ReadFaults.Name = "Button_ReadFaults"
        Me.Button_ReadFaults.Size = New System.Drawing.Size(146, 23)
        Me.Button_ReadFaults.TabIndex = 2
        Me.Button_ReadFaults.Text = "Read Faults"
        Me.Button_ReadFaults.UseVisualStyleBackColor = True
        '
        'Apply_Ctl_Changes
        '
        Me.Apply_Ctl_Changes.Enabled = False
        Me.Apply_Ctl_Changes.ForeColor = System.Drawing.Color.Black
        Me.Apply_Ctl_Changes.Location = New System.Drawing.Point(6, 140)
        Me.Apply_Ctl_Changes.Name = "Apply_Ctl_Changes"
        Me.Apply_Ctl_Changes.Size = New System.Drawing.Size(71, 23)
        Me.Apply_Ctl_Changes.TabIndex = 23
        Me.Apply_Ctl_Changes.Text = "Apply "
        Me.ToolTip1.SetToolTip(Me.Apply_Ctl_Changes, "Apple Control Changes")
        Me.Apply_Ctl_Changes.UseVisualStyleBackColor = True
        '
        'Group_Diag
        '
        Me.Group_Diag.BackColor = System.Drawing.Color.Snow
        Me.Group_Diag.Controls.Add(Me.reg2)
        Me.Group_Diag.Controls.Add(Me.lbl_reg2)
        Me.Group_Diag.Location = New System.Drawing.Point(6, 56)
        Me.Group_Diag.Name = "Group_Diag"
        Me.Group_Diag.Size = New System.Drawing.Size(146, 34)
        Me.Group_Diag.TabIndex = 21
        Me.Group_Diag.TabStop = False
        Me.Group_Diag.Text = "Status-Diag (Read-Only)"
        '
        'reg2
        '
        Me.reg2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.reg2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.reg2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg2.Location = New System.Drawing.Point(86, 14)
        Me.reg2.Name = "reg2"
        Me.reg2.ReadOnly = True
        Me.reg2.Size = New System.Drawing.Size(17, 13)
        Me.reg2.TabIndex = 9
        Me.reg2.Text = "00"
        '
        'lbl_reg2
        '
        Me.lbl_reg2.AutoSize = True
        Me.lbl_reg2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_reg2.Location = New System.Drawing.Point(33, 14)
        Me.lbl_reg2.Name = "lbl_reg2"
        Me.lbl_reg2.Size = New System.Drawing.Size(31, 14)
        Me.lbl_reg2.TabIndex = 26
        Me.lbl_reg2.Text = "0x02"
        Me.ToolTip1.SetToolTip(Me.lbl_reg2, "Load Diagnostic Faults")
        '
        'Group_StatusRegs
        '
        Me.Group_StatusRegs.BackColor = System.Drawing.Color.Snow
        Me.Group_StatusRegs.Controls.Add(Me.reg3)
        Me.Group_StatusRegs.Controls.Add(Me.lbl_reg3)
        Me.Group_StatusRegs.Location = New System.Drawing.Point(6, 93)
        Me.Group_StatusRegs.Name = "Group_StatusRegs"
        Me.Group_StatusRegs.Size = New System.Drawing.Size(146, 34)
        Me.Group_StatusRegs.TabIndex = 19
        Me.Group_StatusRegs.TabStop = False
        Me.Group_StatusRegs.Text = "Control (Read/Write)"
        '
        'reg3
        '
        Me.reg3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.reg3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.reg3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg3.Location = New System.Drawing.Point(86, 14)
        Me.reg3.MaxLength = 2
        Me.reg3.Name = "reg3"
        Me.reg3.Size = New System.Drawing.Size(17, 13)
        Me.reg3.TabIndex = 10
        Me.reg3.Text = "00"
        '
        'lbl_reg3
        '
        Me.lbl_reg3.AutoSize = True
        Me.lbl_reg3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_reg3.Location = New System.Drawing.Point(33, 14)
        Me.lbl_reg3.Name = "lbl_reg3"
        Me.lbl_reg3.Size = New System.Drawing.Size(31, 14)
        Me.lbl_reg3.TabIndex = 27
        Me.lbl_reg3.Text = "0x03"
        Me.ToolTip1.SetToolTip(Me.lbl_reg3, "Load Diagnostic Faults")
        '
        'Group_FaultRegs
        '
        Me.Group_FaultRegs.BackColor = System.Drawing.Color.Snow
        Me.Group_FaultRegs.Controls.Add(Me.reg1)
        Me.Group_FaultRegs.Controls.Add(Me.lbl_reg1)
        Me.Group_FaultRegs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_FaultRegs.Location = New System.Drawing.Point(5, 19)
        Me.Group_FaultRegs.Name = "Group_FaultRegs"
        Me.Group_FaultRegs.Size = New System.Drawing.Size(146, 34)
        Me.Group_FaultRegs.TabIndex = 18
        Me.Group_FaultRegs.TabStop = False
        Me.Group_FaultRegs.Text = "Fault (Read-Only)"
        '
        'reg1
        '
        Me.reg1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.reg1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.reg1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reg1.Location = New System.Drawing.Point(86, 15)
        Me.reg1.Name = "reg1"
        Me.reg1.ReadOnly = True
        Me.reg1.Size = New System.Drawing.Size(17, 13)
        Me.reg1.TabIndex = 8
        Me.reg1.Text = "00"
        '
        'lbl_reg1
        '
        Me.lbl_reg1.AutoSize = True
        Me.lbl_reg1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_reg1.Location = New System.Drawing.Point(34, 15)
        Me.lbl_reg1.Name = "lbl_reg1"
        Me.lbl_reg1.Size = New System.Drawing.Size(31, 14)
        Me.lbl_reg1.TabIndex = 2
        Me.lbl_reg1.Text = "0x01"
        Me.ToolTip1.SetToolTip(Me.lbl_reg1, "DC Offset & Over-Current Faults")
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(3, -2)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(159, 22)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Register Overview"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(0, 20)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 13)
        Me.Label7.TabIndex = 37
        Me.Label7.Text = "Global"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Ch1
        '
        Me.Label_Ch1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Ch1.ForeColor = System.Drawing.Color.White
        Me.Label_Ch1.Location = New System.Drawing.Point(21, 67)
        Me.Label_Ch1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Ch1.Name = "Label_Ch1"
        Me.Label_Ch1.Size = New System.Drawing.Size(64, 13)
        Me.Label_Ch1.TabIndex = 33
        Me.Label_Ch1.Text = "Output"
        Me.Label_Ch1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Status_Global
        '
        Me.Status_Global.BackColor = System.Drawing.Color.Black
        Me.Status_Global.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Status_Global.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status_Global.ForeColor = System.Drawing.Color.Lime
        Me.Status_Global.Location = New System.Drawing.Point(95, 20)
        Me.Status_Global.Name = "Status_Global"
        Me.Status_Global.ReadOnly = True
        Me.Status_Global.Size = New System.Drawing.Size(150, 13)
        Me.Status_Global.TabIndex = 32
        Me.Status_Global.TabStop = False
        Me.Status_Global.Text = "No faults"
        '
        'Status_Ch1
        '
        Me.Status_Ch1.BackColor = System.Drawing.Color.Black
        Me.Status_Ch1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Status_Ch1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status_Ch1.ForeColor = System.Drawing.Color.Lime
        Me.Status_Ch1.Location = New System.Drawing.Point(95, 67)
        Me.Status_Ch1.Name = "Status_Ch1"
        Me.Status_Ch1.ReadOnly = True
        Me.Status_Ch1.Size = New System.Drawing.Size(182, 13)
        Me.Status_Ch1.TabIndex = 28
        Me.Status_Ch1.TabStop = False
        Me.Status_Ch1.Text = "Hi-Z"
        '
        'Toolbar_File
        '
        Me.Toolbar_File.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Toolbar_Exit})
        Me.Toolbar_File.Name = "Toolbar_File"
        Me.Toolbar_File.Size = New System.Drawing.Size(40, 20)
        Me.Toolbar_File.Text = "File"
        '
        'Toolbar_Exit
        '
        Me.Toolbar_Exit.Name = "Toolbar_Exit"
        Me.Toolbar_Exit.Size = New System.Drawing.Size(92, 22)
        Me.Toolbar_Exit.Text = "Exit"
        '
        'DeviceSelectToolStripMenuItem
        '
        Me.DeviceSelectToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Toolbar_Dev_Master, Me.Toolbar_Dev_Slave1, Me.Toolbar_Dev_Slave2, Me.Toolbar_Dev_Slave3})
        Me.DeviceSelectToolStripMenuItem.Name = "DeviceSelectToolStripMenuItem"
        Me.DeviceSelectToolStripMenuItem.Size = New System.Drawing.Size(96, 20)
        Me.DeviceSelectToolStripMenuItem.Text = "Device Select"
        '
        'Toolbar_Dev_Master
        '
        Me.Toolbar_Dev_Master.Checked = True
        Me.Toolbar_Dev_Master.CheckOnClick = True
        Me.Toolbar_Dev_Master.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Toolbar_Dev_Master.Name = "Toolbar_Dev_Master"
        Me.Toolbar_Dev_Master.Size = New System.Drawing.Size(181, 22)
        Me.Toolbar_Dev_Master.Text = "Master (0xD8, 0xD9)"
        '
        'Toolbar_Dev_Slave1
        '
        Me.Toolbar_Dev_Slave1.CheckOnClick = True
        Me.Toolbar_Dev_Slave1.Name = "Toolbar_Dev_Slave1"
        Me.Toolbar_Dev_Slave1.Size = New System.Drawing.Size(181, 22)
        Me.Toolbar_Dev_Slave1.Text = "Slave 1 (0xDA, 0xDB)"
        '
        'Toolbar_Dev_Slave2
        '
        Me.Toolbar_Dev_Slave2.CheckOnClick = True
        Me.Toolbar_Dev_Slave2.Name = "Toolbar_Dev_Slave2"
        Me.Toolbar_Dev_Slave2.Size = New System.Drawing.Size(181, 22)
        Me.Toolbar_Dev_Slave2.Text = "Slave 2 (0xDC, 0xDD)"
        '
        'Toolbar_Dev_Slave3
        '
        Me.Toolbar_Dev_Slave3.CheckOnClick = True
        Me.Toolbar_Dev_Slave3.Name = "Toolbar_Dev_Slave3"
        Me.Toolbar_Dev_Slave3.Size = New System.Drawing.Size(181, 22)
        Me.Toolbar_Dev_Slave3.Text = "Slave 3 (0xDE, 0xDF)"
        '
        'MacrosToolStripMenuItem
        '
        Me.MacrosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SoftStartStopToolStripMenuItem, Me.CustomMacrosToolStripMenuItem})
        Me.MacrosToolStripMenuItem.Name = "MacrosToolStripMenuItem"
        Me.MacrosToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.MacrosToolStripMenuItem.Text = "Macros"
        '
        'SoftStartStopToolStripMenuItem
        '
        Me.SoftStartStopToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SoftStartToolStripMenuItem, Me.SoftStopToolStripMenuItem})
        Me.SoftStartStopToolStripMenuItem.Name = "SoftStartStopToolStripMenuItem"
        Me.SoftStartStopToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.SoftStartStopToolStripMenuItem.Text = "Soft Start/Stop"
        '
        'SoftStartToolStripMenuItem
        '
        Me.SoftStartToolStripMenuItem.Name = "SoftStartToolStripMenuItem"
        Me.SoftStartToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.SoftStartToolStripMenuItem.Text = "Soft Start"
        '
        'SoftStopToolStripMenuItem
        '
        Me.SoftStopToolStripMenuItem.Name = "SoftStopToolStripMenuItem"
        Me.SoftStopToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.SoftStopToolStripMenuItem.Text = "Soft Stop"
        '
        'CustomMacrosToolStripMenuItem
        '
        Me.CustomMacrosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNewCustomMacroToolStripMenuItem})
        Me.CustomMacrosToolStripMenuItem.Name = "CustomMacrosToolStripMenuItem"
        Me.CustomMacrosToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.CustomMacrosToolStripMenuItem.Text = "Custom Macros"
        '
        'AddNewCustomMacroToolStripMenuItem
        '
        Me.AddNewCustomMacroToolStripMenuItem.Name = "AddNewCustomMacroToolStripMenuItem"
        Me.AddNewCustomMacroToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.AddNewCustomMacroToolStripMenuItem.Text = "Record Custom Macro"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem1})
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(45, 20)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem, Me.ExitToolStripMenuItem1})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(46, 20)
        Me.ToolStripMenuItem1.Text = "&Files"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ExitToolStripMenuItem.Text = "Open Audio File"
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(159, 22)
        Me.ExitToolStripMenuItem1.Text = "Exit"
        '
        'DeveloperToolStripMenuItem
        '
        Me.DeveloperToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LearnModeToolStripMenuItem, Me.OpenFileToolStripMenuItem, Me.SaveFileToolStripMenuItem})
        Me.DeveloperToolStripMenuItem.Name = "DeveloperToolStripMenuItem"
        Me.DeveloperToolStripMenuItem.Size = New System.Drawing.Size(77, 20)
        Me.DeveloperToolStripMenuItem.Text = "Developer"
        '
        'LearnModeToolStripMenuItem
        '
        Me.LearnModeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartRecordingToolStripMenuItem, Me.StopRecordingToolStripMenuItem})
        Me.LearnModeToolStripMenuItem.Name = "LearnModeToolStripMenuItem"
        Me.LearnModeToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.LearnModeToolStripMenuItem.Text = "Learn Mode"
        '
        'StartRecordingToolStripMenuItem
        '
        Me.StartRecordingToolStripMenuItem.Name = "StartRecordingToolStripMenuItem"
        Me.StartRecordingToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.StartRecordingToolStripMenuItem.Text = "Start Recording"
        '
        'StopRecordingToolStripMenuItem
        '
        Me.StopRecordingToolStripMenuItem.Name = "StopRecordingToolStripMenuItem"
        Me.StopRecordingToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.StopRecordingToolStripMenuItem.Text = "Stop Recording"
        '
        'OpenFileToolStripMenuItem
        '
        Me.OpenFileToolStripMenuItem.Name = "OpenFileToolStripMenuItem"
        Me.OpenFileToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.OpenFileToolStripMenuItem.Text = "Open File"
        '
        'SaveFileToolStripMenuItem
        '
        Me.SaveFileToolStripMenuItem.Name = "SaveFileToolStripMenuItem"
        Me.SaveFileToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.SaveFileToolStripMenuItem.Text = "Save File"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UserGuideToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'UserGuideToolStripMenuItem
        '
        Me.UserGuideToolStripMenuItem.Name = "UserGuideToolStripMenuItem"
        Me.UserGuideToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.UserGuideToolStripMenuItem.Text = "User Guide"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.Panel2)
        Me.Panel7.Controls.Add(Me.Label20)
        Me.Panel7.Controls.Add(Me.Label33)
        Me.Panel7.Location = New System.Drawing.Point(308, 30)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(172, 93)
        Me.Panel7.TabIndex = 19
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Pic_I2C)
        Me.Panel2.Controls.Add(Me.Pic_USB)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(4, 41)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(161, 45)
        Me.Panel2.TabIndex = 34
        '
        'Pic_I2C
        '
        Me.Pic_I2C.ErrorImage = Nothing
        Me.Pic_I2C.Image = CType(resources.GetObject("Pic_I2C.Image"), System.Drawing.Image)
        Me.Pic_I2C.Location = New System.Drawing.Point(128, 15)
        Me.Pic_I2C.Margin = New System.Windows.Forms.Padding(0)
        Me.Pic_I2C.MaximumSize = New System.Drawing.Size(13, 13)
        Me.Pic_I2C.MinimumSize = New System.Drawing.Size(13, 13)
        Me.Pic_I2C.Name = "Pic_I2C"
        Me.Pic_I2C.Size = New System.Drawing.Size(13, 13)
        Me.Pic_I2C.TabIndex = 32
        Me.Pic_I2C.TabStop = False
        '
        'Pic_USB
        '
        Me.Pic_USB.ErrorImage = Nothing
        Me.Pic_USB.Image = CType(resources.GetObject("Pic_USB.Image"), System.Drawing.Image)
        Me.Pic_USB.Location = New System.Drawing.Point(44, 15)
        Me.Pic_USB.Margin = New System.Windows.Forms.Padding(0)
        Me.Pic_USB.MaximumSize = New System.Drawing.Size(13, 13)
        Me.Pic_USB.MinimumSize = New System.Drawing.Size(13, 13)
        Me.Pic_USB.Name = "Pic_USB"
        Me.Pic_USB.Size = New System.Drawing.Size(13, 13)
        Me.Pic_USB.TabIndex = 30
        Me.Pic_USB.TabStop = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(91, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 20)
        Me.Label4.TabIndex = 31
        Me.Label4.Text = "I2C"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 20)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "USB"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(40, 1)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(85, 16)
        Me.Label20.TabIndex = 33
        Me.Label20.Text = "Connection"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(59, 21)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(51, 16)
        Me.Label33.TabIndex = 28
        Me.Label33.Text = "Status"
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckedListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CheckedListBox1.CheckOnClick = True
        Me.CheckedListBox1.FormattingEnabled = True
        Me.CheckedListBox1.Items.AddRange(New Object() {"Over Temperature Warning has occured", "DC Offset on any Channel has occured", "Over Current Shutdown on any channel has occured", "Over Temperature Shutdown has occured", "Charge Pump Under Voltage has occured", "AVDD Under Voltage has occured", "PVDD Under Voltage has occured", "PVDD Over Voltage has occured"})
        Me.CheckedListBox1.Location = New System.Drawing.Point(33, 20)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(275, 120)
        Me.CheckedListBox1.TabIndex = 25
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Location = New System.Drawing.Point(12, 20)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(25, 127)
        Me.TextBox4.TabIndex = 24
        Me.TextBox4.Text = "D0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D5" &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D8"
        '
        'Panel_RegDetail
        '
        Me.Panel_RegDetail.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Panel_RegDetail.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_RegDetail.Controls.Add(Me.Label11)
        Me.Panel_RegDetail.Controls.Add(Me.Label10)
        Me.Panel_RegDetail.Controls.Add(Me.Reg_Detail_Frame)
        Me.Panel_RegDetail.Location = New System.Drawing.Point(177, 129)
        Me.Panel_RegDetail.Name = "Panel_RegDetail"
        Me.Panel_RegDetail.Size = New System.Drawing.Size(303, 212)
        Me.Panel_RegDetail.TabIndex = 13
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(35, 186)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(221, 15)
        Me.Label11.TabIndex = 39
        Me.Label11.Text = " (left click a register overview for details)"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(-2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(303, 19)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "Register Detail"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Reg_Detail_Frame
        '
        Me.Reg_Detail_Frame.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Reg_Detail_Frame.Controls.Add(Me.Label16)
        Me.Reg_Detail_Frame.Controls.Add(Me.Label17)
        Me.Reg_Detail_Frame.Controls.Add(Me.Label18)
        Me.Reg_Detail_Frame.Controls.Add(Me.Label19)
        Me.Reg_Detail_Frame.Controls.Add(Me.Label14)
        Me.Reg_Detail_Frame.Controls.Add(Me.Label15)
        Me.Reg_Detail_Frame.Controls.Add(Me.Label13)
        Me.Reg_Detail_Frame.Controls.Add(Me.Label12)
        Me.Reg_Detail_Frame.Controls.Add(Me.Check_D6)
        Me.Reg_Detail_Frame.Controls.Add(Me.Check_D7)
        Me.Reg_Detail_Frame.Controls.Add(Me.Check_D4)
        Me.Reg_Detail_Frame.Controls.Add(Me.Check_D5)
        Me.Reg_Detail_Frame.Controls.Add(Me.Check_D2)
        Me.Reg_Detail_Frame.Controls.Add(Me.Check_D3)
        Me.Reg_Detail_Frame.Controls.Add(Me.Check_D0)
        Me.Reg_Detail_Frame.Controls.Add(Me.Check_D1)
        Me.Reg_Detail_Frame.Location = New System.Drawing.Point(3, 19)
        Me.Reg_Detail_Frame.Name = "Reg_Detail_Frame"
        Me.Reg_Detail_Frame.Size = New System.Drawing.Size(293, 164)
        Me.Reg_Detail_Frame.TabIndex = 25
        Me.Reg_Detail_Frame.TabStop = False
        Me.Reg_Detail_Frame.Text = "Fault Register 1 (0x00, Read Only)"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.CausesValidation = False
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(15, 15)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 14)
        Me.Label16.TabIndex = 55
        Me.Label16.Text = "D7"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.CausesValidation = False
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(15, 32)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 14)
        Me.Label17.TabIndex = 54
        Me.Label17.Text = "D6"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.CausesValidation = False
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(15, 49)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(20, 14)
        Me.Label18.TabIndex = 53
        Me.Label18.Text = "D5"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.CausesValidation = False
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(15, 67)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(20, 14)
        Me.Label19.TabIndex = 52
        Me.Label19.Text = "D4"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.CausesValidation = False
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(15, 84)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(20, 14)
        Me.Label14.TabIndex = 51
        Me.Label14.Text = "D3"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.CausesValidation = False
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(15, 101)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(20, 14)
        Me.Label15.TabIndex = 50
        Me.Label15.Text = "D2"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.CausesValidation = False
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(15, 118)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 14)
        Me.Label13.TabIndex = 49
        Me.Label13.Text = "D1"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.CausesValidation = False
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(15, 135)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 14)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = "D0"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check_D6
        '
        Me.Check_D6.AutoCheck = False
        Me.Check_D6.AutoSize = True
        Me.Check_D6.Location = New System.Drawing.Point(41, 32)
        Me.Check_D6.Name = "Check_D6"
        Me.Check_D6.Size = New System.Drawing.Size(127, 17)
        Me.Check_D6.TabIndex = 41
        Me.Check_D6.TabStop = False
        Me.Check_D6.Text = "PVDD Under Voltage"
        Me.Check_D6.UseVisualStyleBackColor = True
        '
        'Check_D7
        '
        Me.Check_D7.AutoCheck = False
        Me.Check_D7.AutoSize = True
        Me.Check_D7.Location = New System.Drawing.Point(41, 15)
        Me.Check_D7.Name = "Check_D7"
        Me.Check_D7.Size = New System.Drawing.Size(121, 17)
        Me.Check_D7.TabIndex = 40
        Me.Check_D7.TabStop = False
        Me.Check_D7.Text = "PVDD Over Voltage"
        Me.Check_D7.UseVisualStyleBackColor = True
        '
        'Check_D4
        '
        Me.Check_D4.AutoCheck = False
        Me.Check_D4.AutoSize = True
        Me.Check_D4.Location = New System.Drawing.Point(41, 67)
        Me.Check_D4.Name = "Check_D4"
        Me.Check_D4.Size = New System.Drawing.Size(161, 17)
        Me.Check_D4.TabIndex = 43
        Me.Check_D4.TabStop = False
        Me.Check_D4.Text = "Charge Pump Under Voltage"
        Me.Check_D4.UseVisualStyleBackColor = True
        '
        'Check_D5
        '
        Me.Check_D5.AutoCheck = False
        Me.Check_D5.AutoSize = True
        Me.Check_D5.Location = New System.Drawing.Point(41, 49)
        Me.Check_D5.Name = "Check_D5"
        Me.Check_D5.Size = New System.Drawing.Size(127, 17)
        Me.Check_D5.TabIndex = 42
        Me.Check_D5.TabStop = False
        Me.Check_D5.Text = "AVDD Under Voltage"
        Me.Check_D5.UseVisualStyleBackColor = True
        '
        'Check_D2
        '
        Me.Check_D2.AutoCheck = False
        Me.Check_D2.AutoSize = True
        Me.Check_D2.Location = New System.Drawing.Point(41, 101)
        Me.Check_D2.Name = "Check_D2"
        Me.Check_D2.Size = New System.Drawing.Size(137, 17)
        Me.Check_D2.TabIndex = 45
        Me.Check_D2.TabStop = False
        Me.Check_D2.Text = "Over Current Shutdown"
        Me.Check_D2.UseVisualStyleBackColor = True
        '
        'Check_D3
        '
        Me.Check_D3.AutoCheck = False
        Me.Check_D3.AutoSize = True
        Me.Check_D3.Location = New System.Drawing.Point(41, 84)
        Me.Check_D3.Name = "Check_D3"
        Me.Check_D3.Size = New System.Drawing.Size(163, 17)
        Me.Check_D3.TabIndex = 44
        Me.Check_D3.TabStop = False
        Me.Check_D3.Text = "Over Temperature Shutdown"
        Me.Check_D3.UseVisualStyleBackColor = True
        '
        'Check_D0
        '
        Me.Check_D0.AutoCheck = False
        Me.Check_D0.AutoSize = True
        Me.Check_D0.Location = New System.Drawing.Point(41, 135)
        Me.Check_D0.Name = "Check_D0"
        Me.Check_D0.Size = New System.Drawing.Size(155, 17)
        Me.Check_D0.TabIndex = 47
        Me.Check_D0.TabStop = False
        Me.Check_D0.Text = "Over Temperature Warning"
        Me.Check_D0.UseVisualStyleBackColor = True
        '
        'Check_D1
        '
        Me.Check_D1.AutoCheck = False
        Me.Check_D1.AutoSize = True
        Me.Check_D1.Location = New System.Drawing.Point(41, 118)
        Me.Check_D1.Name = "Check_D1"
        Me.Check_D1.Size = New System.Drawing.Size(152, 17)
        Me.Check_D1.TabIndex = 46
        Me.Check_D1.TabStop = False
        Me.Check_D1.Text = "DC Offset On Any Channel"
        Me.Check_D1.UseVisualStyleBackColor = True
        '
        'Panel_Status
        '
        Me.Panel_Status.BackColor = System.Drawing.Color.Black
        Me.Panel_Status.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Status.Controls.Add(Me.Label21)
        Me.Panel_Status.Controls.Add(Me.Status_Fsw)
        Me.Panel_Status.Controls.Add(Me.Status_Temp)
        Me.Panel_Status.Controls.Add(Me.Label9)
        Me.Panel_Status.Controls.Add(Me.LabelDevStatus)
        Me.Panel_Status.Controls.Add(Me.Label7)
        Me.Panel_Status.Controls.Add(Me.Label_Ch1)
        Me.Panel_Status.Controls.Add(Me.Status_Global)
        Me.Panel_Status.Controls.Add(Me.Status_Ch1)
        Me.Panel_Status.Location = New System.Drawing.Point(8, 30)
        Me.Panel_Status.Name = "Panel_Status"
        Me.Panel_Status.Size = New System.Drawing.Size(294, 93)
        Me.Panel_Status.TabIndex = 38
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(56, 51)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(29, 11)
        Me.Label21.TabIndex = 41
        Me.Label21.Text = "Fsw"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Status_Fsw
        '
        Me.Status_Fsw.BackColor = System.Drawing.Color.Black
        Me.Status_Fsw.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Status_Fsw.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status_Fsw.ForeColor = System.Drawing.Color.Lime
        Me.Status_Fsw.Location = New System.Drawing.Point(94, 51)
        Me.Status_Fsw.Name = "Status_Fsw"
        Me.Status_Fsw.ReadOnly = True
        Me.Status_Fsw.Size = New System.Drawing.Size(56, 13)
        Me.Status_Fsw.TabIndex = 40
        Me.Status_Fsw.TabStop = False
        Me.Status_Fsw.Text = "417kHz"
        '
        'Status_Temp
        '
        Me.Status_Temp.BackColor = System.Drawing.Color.Black
        Me.Status_Temp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Status_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status_Temp.ForeColor = System.Drawing.Color.Lime
        Me.Status_Temp.Location = New System.Drawing.Point(95, 36)
        Me.Status_Temp.Name = "Status_Temp"
        Me.Status_Temp.ReadOnly = True
        Me.Status_Temp.Size = New System.Drawing.Size(150, 13)
        Me.Status_Temp.TabIndex = 39
        Me.Status_Temp.TabStop = False
        Me.Status_Temp.Text = "OK"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(2, 33)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(83, 19)
        Me.Label9.TabIndex = 38
        Me.Label9.Text = "Temperature"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelDevStatus
        '
        Me.LabelDevStatus.AutoSize = True
        Me.LabelDevStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDevStatus.ForeColor = System.Drawing.Color.White
        Me.LabelDevStatus.Location = New System.Drawing.Point(62, 1)
        Me.LabelDevStatus.Name = "LabelDevStatus"
        Me.LabelDevStatus.Size = New System.Drawing.Size(I2C_DevAddr_Master, 16)
        Me.LabelDevStatus.TabIndex = 9
        Me.LabelDevStatus.Text = "Device Status "
        '
        'Toolbar
        '
        Me.Toolbar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tool_File, Me.Tool_DeviceSelect, Me.MacrosToolStripMenuItem1, Me.ReadToolStripMenuItem, Me.OptionsToolStripMenuItem1, Me.Tool_I2CLog, Me.Tool_I2CPolling, Me.Tool_Help})
        Me.Toolbar.Location = New System.Drawing.Point(0, 0)
        Me.Toolbar.Name = "Toolbar"
        Me.Toolbar.Size = New System.Drawing.Size(755, 24)
        Me.Toolbar.TabIndex = 39
        Me.Toolbar.Text = "Toolbar"
        '
        'Tool_File
        '
        Me.Tool_File.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tool_Exit})
        Me.Tool_File.Name = "Tool_File"
        Me.Tool_File.Size = New System.Drawing.Size(37, 20)
        Me.Tool_File.Text = "File"
        '
        'Tool_Exit
        '
        Me.Tool_Exit.Name = "Tool_Exit"
        Me.Tool_Exit.Size = New System.Drawing.Size(92, 22)
        Me.Tool_Exit.Text = "Exit"
        '
        'Tool_DeviceSelect
        '
        Me.Tool_DeviceSelect.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tool_Master, Me.Tool_Slave1, Me.Tool_Slave2, Me.Tool_Slave3})
        Me.Tool_DeviceSelect.Name = "Tool_DeviceSelect"
        Me.Tool_DeviceSelect.Size = New System.Drawing.Size(88, 20)
        Me.Tool_DeviceSelect.Text = "Device Select"
        Me.Tool_DeviceSelect.Visible = False
        '
        'Tool_Master
        '
        Me.Tool_Master.Checked = True
        Me.Tool_Master.CheckOnClick = True
        Me.Tool_Master.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Tool_Master.Name = "Tool_Master"
        Me.Tool_Master.Size = New System.Drawing.Size(178, 22)
        Me.Tool_Master.Text = "Master (0xD8, 0xD9)"
        '
        'Tool_Slave1
        '
        Me.Tool_Slave1.CheckOnClick = True
        Me.Tool_Slave1.Name = "Tool_Slave1"
        Me.Tool_Slave1.Size = New System.Drawing.Size(178, 22)
        Me.Tool_Slave1.Text = "Slave1 (0xDA, 0xDB)"
        '
        'Tool_Slave2
        '
        Me.Tool_Slave2.CheckOnClick = True
        Me.Tool_Slave2.Name = "Tool_Slave2"
        Me.Tool_Slave2.Size = New System.Drawing.Size(178, 22)
        Me.Tool_Slave2.Text = "Slave2 (0xDC, 0xDD)"
        '
        'Tool_Slave3
        '
        Me.Tool_Slave3.CheckOnClick = True
        Me.Tool_Slave3.Name = "Tool_Slave3"
        Me.Tool_Slave3.Size = New System.Drawing.Size(178, 22)
        Me.Tool_Slave3.Text = "Slave3 (0xDE, 0xDF)"
        '
        'MacrosToolStripMenuItem1
        '
        Me.MacrosToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PreRecordedToolStripMenuItem, Me.CustomToolStripMenuItem})
        Me.MacrosToolStripMenuItem1.Name = "MacrosToolStripMenuItem1"
        Me.MacrosToolStripMenuItem1.Size = New System.Drawing.Size(58, 20)
        Me.MacrosToolStripMenuItem1.Text = "Macros"
        Me.MacrosToolStripMenuItem1.Visible = False
        '
        'PreRecordedToolStripMenuItem
        '
        Me.PreRecordedToolStripMenuItem.Enabled = False
        Me.PreRecordedToolStripMenuItem.Name = "PreRecordedToolStripMenuItem"
        Me.PreRecordedToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.PreRecordedToolStripMenuItem.Text = "Pre-Recorded"
        '
        'CustomToolStripMenuItem
        '
        Me.CustomToolStripMenuItem.Enabled = False
        Me.CustomToolStripMenuItem.Name = "CustomToolStripMenuItem"
        Me.CustomToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.CustomToolStripMenuItem.Text = "Custom"
        '
        'ReadToolStripMenuItem
        '
        Me.ReadToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tool_ReadFaultRegisters, Me.Tool_ReadDiagnosticRegisters, Me.Tool_ReadStatusRegisters, Me.Tool_ReadControlRegisters, Me.Tool_ReadAllRegisters, Me.Tool_ReadRevisionRegister})
        Me.ReadToolStripMenuItem.Name = "ReadToolStripMenuItem"
        Me.ReadToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.ReadToolStripMenuItem.Text = "Read"
        '
        'Tool_ReadFaultRegisters
        '
        Me.Tool_ReadFaultRegisters.Name = "Tool_ReadFaultRegisters"
        Me.Tool_ReadFaultRegisters.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.Tool_ReadFaultRegisters.Size = New System.Drawing.Size(251, 22)
        Me.Tool_ReadFaultRegisters.Text = "Fault Registers"
        '
        'Tool_ReadDiagnosticRegisters
        '
        Me.Tool_ReadDiagnosticRegisters.Name = "Tool_ReadDiagnosticRegisters"
        Me.Tool_ReadDiagnosticRegisters.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.Tool_ReadDiagnosticRegisters.Size = New System.Drawing.Size(251, 22)
        Me.Tool_ReadDiagnosticRegisters.Text = "Load Diagnostic Registers"
        Me.Tool_ReadDiagnosticRegisters.Visible = False
        '
        'Tool_ReadStatusRegisters
        '
        Me.Tool_ReadStatusRegisters.Name = "Tool_ReadStatusRegisters"
        Me.Tool_ReadStatusRegisters.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.Tool_ReadStatusRegisters.Size = New System.Drawing.Size(251, 22)
        Me.Tool_ReadStatusRegisters.Text = "Status Registers"
        '
        'Tool_ReadControlRegisters
        '
        Me.Tool_ReadControlRegisters.Name = "Tool_ReadControlRegisters"
        Me.Tool_ReadControlRegisters.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.Tool_ReadControlRegisters.Size = New System.Drawing.Size(251, 22)
        Me.Tool_ReadControlRegisters.Text = "Control Registers"
        '
        'Tool_ReadAllRegisters
        '
        Me.Tool_ReadAllRegisters.Name = "Tool_ReadAllRegisters"
        Me.Tool_ReadAllRegisters.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.Tool_ReadAllRegisters.Size = New System.Drawing.Size(251, 22)
        Me.Tool_ReadAllRegisters.Text = "All Registers"
        '
        'Tool_ReadRevisionRegister
        '
        Me.Tool_ReadRevisionRegister.Name = "Tool_ReadRevisionRegister"
        Me.Tool_ReadRevisionRegister.Size = New System.Drawing.Size(251, 22)
        Me.Tool_ReadRevisionRegister.Text = "Revision Register"
        Me.Tool_ReadRevisionRegister.Visible = False
        '
        'OptionsToolStripMenuItem1
        '
        Me.OptionsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tool_XtalkEnhance, Me.Tool_ClipEnable, Me.Tool_TFBK})
        Me.OptionsToolStripMenuItem1.Name = "OptionsToolStripMenuItem1"
        Me.OptionsToolStripMenuItem1.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem1.Text = "Options"
        Me.OptionsToolStripMenuItem1.Visible = False
        '
        'Tool_XtalkEnhance
        '
        Me.Tool_XtalkEnhance.CheckOnClick = True
        Me.Tool_XtalkEnhance.Name = "Tool_XtalkEnhance"
        Me.Tool_XtalkEnhance.Size = New System.Drawing.Size(222, 22)
        Me.Tool_XtalkEnhance.Text = "Enhanced Crosstalk Enabled"
        '
        'Tool_ClipEnable
        '
        Me.Tool_ClipEnable.Checked = True
        Me.Tool_ClipEnable.CheckOnClick = True
        Me.Tool_ClipEnable.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Tool_ClipEnable.Name = "Tool_ClipEnable"
        Me.Tool_ClipEnable.Size = New System.Drawing.Size(222, 22)
        Me.Tool_ClipEnable.Text = "Clip Enabled"
        '
        'Tool_TFBK
        '
        Me.Tool_TFBK.Checked = True
        Me.Tool_TFBK.CheckOnClick = True
        Me.Tool_TFBK.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Tool_TFBK.Name = "Tool_TFBK"
        Me.Tool_TFBK.Size = New System.Drawing.Size(222, 22)
        Me.Tool_TFBK.Text = "Thermal Foldback Enabled"
        '
        'Tool_I2CLog
        '
        Me.Tool_I2CLog.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tool_LogEnabled, Me.Tool_ShowI2CReads, Me.Tool_ShowI2CWrites, Me.Tool_ShowComments, Me.Tool_ClearI2CLog})
        Me.Tool_I2CLog.Name = "Tool_I2CLog"
        Me.Tool_I2CLog.Size = New System.Drawing.Size(59, 20)
        Me.Tool_I2CLog.Text = "I2C Log"
        '
        'Tool_LogEnabled
        '
        Me.Tool_LogEnabled.Checked = True
        Me.Tool_LogEnabled.CheckOnClick = True
        Me.Tool_LogEnabled.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Tool_LogEnabled.Name = "Tool_LogEnabled"
        Me.Tool_LogEnabled.Size = New System.Drawing.Size(165, 22)
        Me.Tool_LogEnabled.Text = "Enabled"
        '
        'Tool_ShowI2CReads
        '
        Me.Tool_ShowI2CReads.Checked = True
        Me.Tool_ShowI2CReads.CheckOnClick = True
        Me.Tool_ShowI2CReads.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Tool_ShowI2CReads.Name = "Tool_ShowI2CReads"
        Me.Tool_ShowI2CReads.Size = New System.Drawing.Size(165, 22)
        Me.Tool_ShowI2CReads.Text = "Show I2C Reads"
        '
        'Tool_ShowI2CWrites
        '
        Me.Tool_ShowI2CWrites.Checked = True
        Me.Tool_ShowI2CWrites.CheckOnClick = True
        Me.Tool_ShowI2CWrites.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Tool_ShowI2CWrites.Name = "Tool_ShowI2CWrites"
        Me.Tool_ShowI2CWrites.Size = New System.Drawing.Size(165, 22)
        Me.Tool_ShowI2CWrites.Text = "Show I2C Writes"
        '
        'Tool_ShowComments
        '
        Me.Tool_ShowComments.Checked = True
        Me.Tool_ShowComments.CheckOnClick = True
        Me.Tool_ShowComments.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Tool_ShowComments.Name = "Tool_ShowComments"
        Me.Tool_ShowComments.Size = New System.Drawing.Size(165, 22)
        Me.Tool_ShowComments.Text = "Show Comments"
        '
        'Tool_ClearI2CLog
        '
        Me.Tool_ClearI2CLog.Name = "Tool_ClearI2CLog"
        Me.Tool_ClearI2CLog.Size = New System.Drawing.Size(165, 22)
        Me.Tool_ClearI2CLog.Text = "Clear Log"
        '
        'Tool_I2CPolling
        '
        Me.Tool_I2CPolling.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tool_PollEnable, Me.Tool_PollRate})
        Me.Tool_I2CPolling.Name = "Tool_I2CPolling"
        Me.Tool_I2CPolling.Size = New System.Drawing.Size(76, 20)
        Me.Tool_I2CPolling.Text = "I2C Polling"
        '
        'Tool_PollEnable
        '
        Me.Tool_PollEnable.Checked = True
        Me.Tool_PollEnable.CheckOnClick = True
        Me.Tool_PollEnable.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Tool_PollEnable.Name = "Tool_PollEnable"
        Me.Tool_PollEnable.Size = New System.Drawing.Size(187, 22)
        Me.Tool_PollEnable.Text = "Enabled (Status Regs)"
        '
        'Tool_PollRate
        '
        Me.Tool_PollRate.Name = "Tool_PollRate"
        Me.Tool_PollRate.Size = New System.Drawing.Size(187, 22)
        Me.Tool_PollRate.Text = "Rate (250 mS)"
        '
        'Tool_Help
        '
        Me.Tool_Help.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tool_About, Me.Tool_EVMUsersGuide, Me.Tool_DeviceWebpage, Me.Tool_GUIUpdate})
        Me.Tool_Help.Name = "Tool_Help"
        Me.Tool_Help.Size = New System.Drawing.Size(44, 20)
        Me.Tool_Help.Text = "Help"
        '
        'Tool_About
        '
        Me.Tool_About.Name = "Tool_About"
        Me.Tool_About.Size = New System.Drawing.Size(188, 22)
        Me.Tool_About.Text = "About"
        '
        'Tool_EVMUsersGuide
        '
        Me.Tool_EVMUsersGuide.Name = "Tool_EVMUsersGuide"
        Me.Tool_EVMUsersGuide.Size = New System.Drawing.Size(188, 22)
        Me.Tool_EVMUsersGuide.Text = "EVM User's Guide"
        '
        'Tool_DeviceWebpage
        '
        Me.Tool_DeviceWebpage.Name = "Tool_DeviceWebpage"
        Me.Tool_DeviceWebpage.Size = New System.Drawing.Size(188, 22)
        Me.Tool_DeviceWebpage.Text = "Device Webpage"
        '
        'Tool_GUIUpdate
        '
        Me.Tool_GUIUpdate.Name = "Tool_GUIUpdate"
        Me.Tool_GUIUpdate.Size = New System.Drawing.Size(188, 22)
        Me.Tool_GUIUpdate.Text = "Check for GUI Update"
        '
        'ToolbarFile
        '
        Me.ToolbarFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolbarExit})
        Me.ToolbarFile.Name = "ToolbarFile"
        Me.ToolbarFile.Size = New System.Drawing.Size(35, 20)
        Me.ToolbarFile.Text = "File"
        '
        'ToolbarExit
        '
        Me.ToolbarExit.Name = "ToolbarExit"
        Me.ToolbarExit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ToolbarExit.Size = New System.Drawing.Size(133, 22)
        Me.ToolbarExit.Text = "Exit"
        '
        'ToolbarDevice
        '
        Me.ToolbarDevice.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolbarMaster, Me.ToolbarSlave1, Me.ToolbarSlave2, Me.ToolbarSlave3})
        Me.ToolbarDevice.Name = "ToolbarDevice"
        Me.ToolbarDevice.Size = New System.Drawing.Size(83, 20)
        Me.ToolbarDevice.Text = "Device Select"
        '
        'ToolbarMaster
        '
        Me.ToolbarMaster.Checked = True
        Me.ToolbarMaster.CheckOnClick = True
        Me.ToolbarMaster.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolbarMaster.Name = "ToolbarMaster"
        Me.ToolbarMaster.Size = New System.Drawing.Size(181, 22)
        Me.ToolbarMaster.Text = "Master (0xD8, 0xD9)"
        '
        'ToolbarSlave1
        '
        Me.ToolbarSlave1.CheckOnClick = True
        Me.ToolbarSlave1.Name = "ToolbarSlave1"
        Me.ToolbarSlave1.Size = New System.Drawing.Size(181, 22)
        Me.ToolbarSlave1.Text = "Slave 1 (0xDA, 0xDB)"
        '
        'ToolbarSlave2
        '
        Me.ToolbarSlave2.CheckOnClick = True
        Me.ToolbarSlave2.Name = "ToolbarSlave2"
        Me.ToolbarSlave2.Size = New System.Drawing.Size(181, 22)
        Me.ToolbarSlave2.Text = "Slave 2 (0xDC, 0xDD)"
        '
        'ToolbarSlave3
        '
        Me.ToolbarSlave3.CheckOnClick = True
        Me.ToolbarSlave3.Name = "ToolbarSlave3"
        Me.ToolbarSlave3.Size = New System.Drawing.Size(181, 22)
        Me.ToolbarSlave3.Text = "Slave 3 (0xDE, 0xDF)"
        '
        'ToolbarMacros
        '
        Me.ToolbarMacros.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolbarPrerecordedMacros, Me.ToolStripMenuItem13})
        Me.ToolbarMacros.Name = "ToolbarMacros"
        Me.ToolbarMacros.Size = New System.Drawing.Size(53, 20)
        Me.ToolbarMacros.Text = "Macros"
        '
        'ToolbarPrerecordedMacros
        '
        Me.ToolbarPrerecordedMacros.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Toolbar_Read, Me.OutputControlToolStripMenuItem})
        Me.ToolbarPrerecordedMacros.Name = "ToolbarPrerecordedMacros"
        Me.ToolbarPrerecordedMacros.Size = New System.Drawing.Size(185, 22)
        Me.ToolbarPrerecordedMacros.Text = "Pre-recorded Macros"
        '
        'Toolbar_Read
        '
        Me.Toolbar_Read.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Toolbar_ReadControlRegisters, Me.Toolbar_ReadFaultRegisters, Me.Toolbar_ReadStatusRegisters, Me.Toolbar_ReadDiagnosticRegisters})
        Me.Toolbar_Read.Name = "Toolbar_Read"
        Me.Toolbar_Read.Size = New System.Drawing.Size(155, 22)
        Me.Toolbar_Read.Text = "Read"
        '
        'Toolbar_ReadControlRegisters
        '
        Me.Toolbar_ReadControlRegisters.Name = "Toolbar_ReadControlRegisters"
        Me.Toolbar_ReadControlRegisters.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.Toolbar_ReadControlRegisters.Size = New System.Drawing.Size(222, 22)
        Me.Toolbar_ReadControlRegisters.Text = "Control Registers"
        '
        'Toolbar_ReadFaultRegisters
        '
        Me.Toolbar_ReadFaultRegisters.Name = "Toolbar_ReadFaultRegisters"
        Me.Toolbar_ReadFaultRegisters.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.Toolbar_ReadFaultRegisters.Size = New System.Drawing.Size(222, 22)
        Me.Toolbar_ReadFaultRegisters.Text = "Fault Registers"
        '
        'Toolbar_ReadStatusRegisters
        '
        Me.Toolbar_ReadStatusRegisters.Name = "Toolbar_ReadStatusRegisters"
        Me.Toolbar_ReadStatusRegisters.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.Toolbar_ReadStatusRegisters.Size = New System.Drawing.Size(222, 22)
        Me.Toolbar_ReadStatusRegisters.Text = "Status Registers"
        '
        'Toolbar_ReadDiagnosticRegisters
        '
        Me.Toolbar_ReadDiagnosticRegisters.Name = "Toolbar_ReadDiagnosticRegisters"
        Me.Toolbar_ReadDiagnosticRegisters.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.Toolbar_ReadDiagnosticRegisters.Size = New System.Drawing.Size(222, 22)
        Me.Toolbar_ReadDiagnosticRegisters.Text = "Diagnostic Registers"
        '
        'OutputControlToolStripMenuItem
        '
        Me.OutputControlToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Toolbar_PlayAll, Me.Toolbar_MuteAll, Me.Toolbar_HiZAll})
        Me.OutputControlToolStripMenuItem.Name = "OutputControlToolStripMenuItem"
        Me.OutputControlToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.OutputControlToolStripMenuItem.Text = "Output Control"
        '
        'Toolbar_PlayAll
        '
        Me.Toolbar_PlayAll.Name = "Toolbar_PlayAll"
        Me.Toolbar_PlayAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.Toolbar_PlayAll.Size = New System.Drawing.Size(164, 22)
        Me.Toolbar_PlayAll.Text = "Play All"
        '
        'Toolbar_MuteAll
        '
        Me.Toolbar_MuteAll.Name = "Toolbar_MuteAll"
        Me.Toolbar_MuteAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.Toolbar_MuteAll.Size = New System.Drawing.Size(164, 22)
        Me.Toolbar_MuteAll.Text = "Mute All"
        '
        'Toolbar_HiZAll
        '
        Me.Toolbar_HiZAll.Name = "Toolbar_HiZAll"
        Me.Toolbar_HiZAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.Toolbar_HiZAll.Size = New System.Drawing.Size(164, 22)
        Me.Toolbar_HiZAll.Text = "Hi-Z All"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem14})
        Me.ToolStripMenuItem13.Enabled = False
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(185, 22)
        Me.ToolStripMenuItem13.Text = "Custom Macros"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem14.Text = "Record Custom Macro"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolbarEnhancedTurnOn, Me.ToolbarLowLow})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'ToolbarEnhancedTurnOn
        '
        Me.ToolbarEnhancedTurnOn.CheckOnClick = True
        Me.ToolbarEnhancedTurnOn.Name = "ToolbarEnhancedTurnOn"
        Me.ToolbarEnhancedTurnOn.Size = New System.Drawing.Size(287, 22)
        Me.ToolbarEnhancedTurnOn.Text = "Enhanced Turn-On"
        Me.ToolbarEnhancedTurnOn.ToolTipText = "Reduces turn-on pop/click even more"
        '
        'ToolbarLowLow
        '
        Me.ToolbarLowLow.Enabled = False
        Me.ToolbarLowLow.Name = "ToolbarLowLow"
        Me.ToolbarLowLow.Size = New System.Drawing.Size(287, 22)
        Me.ToolbarLowLow.Text = "Change Turn-Off Low-Low Time (30mS)"
        '
        'I2CLogToolStripMenuItem
        '
        Me.I2CLogToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolbarI2CEnabled, Me.ToolbarShowI2CReads, Me.ToolbarShowI2CWrites, Me.ToolbarShowI2CComments, Me.ToolbarClearI2CLog})
        Me.I2CLogToolStripMenuItem.Name = "I2CLogToolStripMenuItem"
        Me.I2CLogToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.I2CLogToolStripMenuItem.Text = "I2C Log"
        '
        'ToolbarI2CEnabled
        '
        Me.ToolbarI2CEnabled.Checked = True
        Me.ToolbarI2CEnabled.CheckOnClick = True
        Me.ToolbarI2CEnabled.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolbarI2CEnabled.Name = "ToolbarI2CEnabled"
        Me.ToolbarI2CEnabled.Size = New System.Drawing.Size(165, 22)
        Me.ToolbarI2CEnabled.Text = "Log Enabled"
        '
        'ToolbarShowI2CReads
        '
        Me.ToolbarShowI2CReads.Checked = True
        Me.ToolbarShowI2CReads.CheckOnClick = True
        Me.ToolbarShowI2CReads.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolbarShowI2CReads.Name = "ToolbarShowI2CReads"
        Me.ToolbarShowI2CReads.Size = New System.Drawing.Size(165, 22)
        Me.ToolbarShowI2CReads.Text = "Show I2C Reads"
        '
        'ToolbarShowI2CWrites
        '
        Me.ToolbarShowI2CWrites.Checked = True
        Me.ToolbarShowI2CWrites.CheckOnClick = True
        Me.ToolbarShowI2CWrites.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolbarShowI2CWrites.Name = "ToolbarShowI2CWrites"
        Me.ToolbarShowI2CWrites.Size = New System.Drawing.Size(165, 22)
        Me.ToolbarShowI2CWrites.Text = "Show I2C Writes"
        '
        'ToolbarShowI2CComments
        '
        Me.ToolbarShowI2CComments.Checked = True
        Me.ToolbarShowI2CComments.CheckOnClick = True
        Me.ToolbarShowI2CComments.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolbarShowI2CComments.Name = "ToolbarShowI2CComments"
        Me.ToolbarShowI2CComments.Size = New System.Drawing.Size(165, 22)
        Me.ToolbarShowI2CComments.Text = "Show Comments"
        '
        'ToolbarClearI2CLog
        '
        Me.ToolbarClearI2CLog.Name = "ToolbarClearI2CLog"
        Me.ToolbarClearI2CLog.Size = New System.Drawing.Size(165, 22)
        Me.ToolbarClearI2CLog.Text = "Clear Log"
        '
        'PollingToolStripMenuItem
        '
        Me.PollingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Toolbar_PollEnabled, Me.Toolbar_PollRate})
        Me.PollingToolStripMenuItem.Name = "PollingToolStripMenuItem"
        Me.PollingToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.PollingToolStripMenuItem.Text = "I2C Polling"
        '
        'Toolbar_PollEnabled
        '
        Me.Toolbar_PollEnabled.Checked = True
        Me.Toolbar_PollEnabled.CheckOnClick = True
        Me.Toolbar_PollEnabled.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Toolbar_PollEnabled.Name = "Toolbar_PollEnabled"
        Me.Toolbar_PollEnabled.Size = New System.Drawing.Size(187, 22)
        Me.Toolbar_PollEnabled.Text = "Enabled (Status Regs)"
        '
        'Toolbar_PollRate
        '
        Me.Toolbar_PollRate.Name = "Toolbar_PollRate"
        Me.Toolbar_PollRate.Size = New System.Drawing.Size(187, 22)
        Me.Toolbar_PollRate.Text = "Rate (500 ms)"
        '
        'ToolbarHelp
        '
        Me.ToolbarHelp.Name = "ToolbarHelp"
        Me.ToolbarHelp.Size = New System.Drawing.Size(40, 20)
        Me.ToolbarHelp.Text = "Help"
        '
        'ToolbarAbout
        '
        Me.ToolbarAbout.Name = "ToolbarAbout"
        Me.ToolbarAbout.Size = New System.Drawing.Size(179, 22)
        Me.ToolbarAbout.Text = "About"
        '
        'ToolbarUserGuide
        '
        Me.ToolbarUserGuide.Name = "ToolbarUserGuide"
        Me.ToolbarUserGuide.Size = New System.Drawing.Size(179, 22)
        Me.ToolbarUserGuide.Text = "EVM User's Guide"
        '
        'ToolbarWebpage
        '
        Me.ToolbarWebpage.Name = "ToolbarWebpage"
        Me.ToolbarWebpage.Size = New System.Drawing.Size(179, 22)
        Me.ToolbarWebpage.Text = "Device Webpage"
        '
        'Toolbar_CheckForGUIUpdate
        '
        Me.Toolbar_CheckForGUIUpdate.Name = "Toolbar_CheckForGUIUpdate"
        Me.Toolbar_CheckForGUIUpdate.Size = New System.Drawing.Size(179, 22)
        Me.Toolbar_CheckForGUIUpdate.Text = "Check for GUI Update"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Text_I2C)
        Me.Panel1.Location = New System.Drawing.Point(486, 30)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(264, 311)
        Me.Panel1.TabIndex = 40
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 1)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 16)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "I2C Log"
        '
        'Text_I2C
        '
        Me.Text_I2C.AcceptsReturn = True
        Me.Text_I2C.BackColor = System.Drawing.Color.White
        Me.Text_I2C.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_I2C.Location = New System.Drawing.Point(-2, 20)
        Me.Text_I2C.Multiline = True
        Me.Text_I2C.Name = "Text_I2C"
        Me.Text_I2C.ReadOnly = True
        Me.Text_I2C.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_I2C.Size = New System.Drawing.Size(264, 289)
        Me.Text_I2C.TabIndex = 19
        Me.Text_I2C.TabStop = False
        Me.Text_I2C.WordWrap = False
        '
        'Toolbar_USBInterface
        '
        Me.Toolbar_USBInterface.Name = "Toolbar_USBInterface"
        Me.Toolbar_USBInterface.Size = New System.Drawing.Size(179, 22)
        Me.Toolbar_USBInterface.Text = "USB Interface"
        '
        'Form_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(755, 369)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Toolbar)
        Me.Controls.Add(Me.Panel_Status)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel_RegOverview)
        Me.Controls.Add(Me.Panel_RegDetail)
        Me.Controls.Add(Me.StatusStrip)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form_Main"
        Me.Text = "EVM GUI"
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.Panel_RegOverview.ResumeLayout(False)
        Me.Panel_RegOverview.PerformLayout()
        Me.Group_Diag.ResumeLayout(False)
        Me.Group_Diag.PerformLayout()
        Me.Group_StatusRegs.ResumeLayout(False)
        Me.Group_StatusRegs.PerformLayout()
        Me.Group_FaultRegs.ResumeLayout(False)
        Me.Group_FaultRegs.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.Pic_I2C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_USB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_RegDetail.ResumeLayout(False)
        Me.Panel_RegDetail.PerformLayout()
        Me.Reg_Detail_Frame.ResumeLayout(False)
        Me.Reg_Detail_Frame.PerformLayout()
        Me.Panel_Status.ResumeLayout(False)
        Me.Panel_Status.PerformLayout()
        Me.Toolbar.ResumeLayout(False)
        Me.Toolbar.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
