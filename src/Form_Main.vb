' Declares the main form's designer controls and the private state the form's other partial-class
' parts work from. The state includes a USBtoI2C.USBtoI2C object, the current device address,
' paired connection and status flags, arrays for register text boxes and check boxes, and four
' fixed address constants. Dispose releases the designer's component container before the base
' Form disposes itself. None of the fields are initialised here, so each holds its type's default
' until other code assigns it.
Imports USBtoI2C
Imports System.Drawing.Color

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the form has no container-owned components, so the AndAlso
        ' short-circuit avoids a NullReferenceException. Container-owned objects are disposed only
        ' on an explicit Dispose (disposing True), not when called from a finalizer.
        If disposing AndAlso components IsNot Nothing Then
            ' Disposing the container also disposes every component that was added to it, such as
            ' a timer or tooltip created with it.
            components.Dispose()
        End If
        ' This runs whatever the value of disposing, so the base Form always gets to release its
        ' window handle and child controls, even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in other partial-class parts attach to this control's events with a
    ''' Handles clause. Reassigning the field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents Timer_Status As System.Windows.Forms.Timer
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents Status As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Panel_RegOverview As System.Windows.Forms.Panel
    Friend WithEvents Group_StatusRegs As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_reg1 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeveloperToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LearnModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartRecordingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopRecordingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserGuideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StatusStripLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Group_FaultRegs As System.Windows.Forms.GroupBox
    Friend WithEvents reg1 As System.Windows.Forms.TextBox
    Friend WithEvents Status_Ch1 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Ch1 As System.Windows.Forms.Label
    Friend WithEvents Status_Global As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like every field in this block, this is Nothing until the designer code creates the control
    ''' and assigns it, so it must not be touched earlier in construction.
    ''' </summary>
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Panel_RegDetail As System.Windows.Forms.Panel
    Friend WithEvents Cancel_Ctl_Changes As System.Windows.Forms.Button
    Friend WithEvents Apply_Ctl_Changes As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Toolbar_File As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolbar_Exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeviceSelectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolbar_Dev_Master As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolbar_Dev_Slave1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolbar_Dev_Slave2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolbar_Dev_Slave3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MacrosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoftStartStopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoftStartToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoftStopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomMacrosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewCustomMacroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel_Status As System.Windows.Forms.Panel
    Friend WithEvents LabelDevStatus As System.Windows.Forms.Label
    Friend WithEvents StatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Status_Temp As System.Windows.Forms.TextBox
    Friend WithEvents Reg_Detail_Frame As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' The eight D0 to D7 check boxes are declared here in the order D0, D2, D3, D1, D6, D7, D4,
    ''' D5. Field declaration order has no runtime meaning, so any mapping from a bit position to
    ''' one of these boxes has to name each control explicitly.
    ''' </summary>
    Friend WithEvents Check_D0 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_D2 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_D3 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_D1 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_D6 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_D7 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_D4 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_D5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Pic_I2C As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_USB As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Several groups of menu items below have near-duplicate names (for example Toolbar_File,
    ''' ToolbarFile and Tool_File). Each is a separate field holding its own control, so changing
    ''' one does not affect the others.
    ''' </summary>
    Friend WithEvents Toolbar As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolbarFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarDevice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarMaster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarSlave1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarSlave2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarSlave3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarMacros As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarEnhancedTurnOn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarLowLow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Status_Fsw As System.Windows.Forms.TextBox
    Friend WithEvents I2CLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarI2CEnabled As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarShowI2CReads As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarShowI2CWrites As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarShowI2CComments As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarClearI2CLog As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Text_I2C As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ToolbarUserGuide As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarPrerecordedMacros As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarWebpage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Toolbar_Read As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolbar_ReadControlRegisters As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolbar_ReadFaultRegisters As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolbar_ReadStatusRegisters As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolbar_ReadDiagnosticRegisters As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Group_Diag As System.Windows.Forms.GroupBox
    Friend WithEvents reg3 As System.Windows.Forms.TextBox
    Friend WithEvents reg2 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_reg3 As System.Windows.Forms.Label
    Friend WithEvents lbl_reg2 As System.Windows.Forms.Label
    Friend WithEvents OutputControlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolbar_PlayAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolbar_MuteAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolbar_HiZAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusBar1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Toolbar_CheckForGUIUpdate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PollingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolbar_PollRate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolbar_PollEnabled As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolbar_USBInterface As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_File As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_Exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_DeviceSelect As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_Master As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_Slave1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_Slave2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_Slave3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MacrosToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreRecordedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_I2CLog As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_LogEnabled As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_ShowI2CReads As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_ShowI2CWrites As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_ShowComments As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_ClearI2CLog As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_I2CPolling As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_PollEnable As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_PollRate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_About As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_EVMUsersGuide As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_DeviceWebpage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_GUIUpdate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_XtalkEnhance As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_ReadFaultRegisters As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_ReadDiagnosticRegisters As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_ReadStatusRegisters As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_ReadControlRegisters As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStripTextBox As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Tool_ReadAllRegisters As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_ReadRevisionRegister As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_ClipEnable As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_TFBK As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button_ReadFaults As System.Windows.Forms.Button
    ''' <summary>
    ''' reg0 to reg3 with lbl_reg0 to lbl_reg3 form four text box and label pairs, the same count as
    ''' NumRegisters.
    ''' </summary>
    Friend WithEvents reg0 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_reg0 As System.Windows.Forms.Label

    ' ====================================================================================
    '   PUBLIC AND PRIVATE DECLARATIONS
    ' ====================================================================================
    Private myUSBtoI2C As USBtoI2C.USBtoI2C
    ''' <summary>
    ''' Byte covers 0 to 255, so each of the Integer address constants below (108 to 111) fits. A
    ''' narrowing conversion of an in-range constant is allowed even under Option Strict.
    ''' </summary>
    Private DevAddr As Byte

    ' Storage variable for current I2C Register Information


    Private UpdateCounter As Single
    ''' <summary>
    ''' These four Boolean fields start as False. Each current flag has a matching Last_ field, so a
    ''' current value and an earlier one can be held side by side.
    ''' </summary>
    Private USB_Connected As Boolean
    Private Last_USB_Connected As Boolean
    Private I2C_Functional As Boolean
    Private Last_I2C_Functional As Boolean

    ''' <summary>
    ''' Declared without bounds, this array is Nothing until an array is assigned. Indexing it
    ''' before then throws a NullReferenceException rather than an IndexOutOfRangeException.
    ''' </summary>
    Private Regs_Current() As TextBox
    ''' <summary>
    ''' This is also Nothing until assigned. The elements of any array given to it start as Nothing
    ''' and must be filled with controls before use.
    ''' </summary>
    Private Reg_Detail() As CheckBox '  an individual Register

    ''' <summary>
    ''' Because these are fields rather than locals, their values are shared by every method of the
    ''' form and kept between calls. Two methods using the same one at once, such as a nested call
    ''' inside a loop, would overwrite each other's value.
    ''' </summary>
    Private lcv As Integer
    Private lcv1 As Integer

    ''' <summary>
    ''' This starts as False and keeps whatever value was last assigned until it is set again.
    ''' </summary>
    Private AllRegsValid As Boolean

    ''' <summary>
    ''' A String field defaults to Nothing, not an empty string, so code reading it before
    ''' assignment must allow for Nothing.
    ''' </summary>
    Private TempReg As String


    ' Look-up table stuff:

    ' I2C Addresses
    Private Const I2C_DevAddr_Master As Integer = &H6C
    ''' <summary>
    ''' The four addresses are consecutive and differ only in their two lowest bits. &amp;H6C is 108
    ''' (low bits 00), &amp;H6D is 109 (01), &amp;H6E is 110 (10) and &amp;H6F is 111 (11). All four
    ''' fit within the 7-bit I2C address range of 0 to 127.
    ''' </summary>
    Private Const I2C_DevAddr_Slave1 As Integer = &H6D
    Private Const I2C_DevAddr_Slave2 As Integer = &H6E
    Private Const I2C_DevAddr_Slave3 As Integer = &H6F


    ''' <summary>
    ''' Four matches the reg0 to reg3 text boxes, so loops sized by this constant over those boxes
    ''' run from index 0 to 3.
    ''' </summary>
    Private Const NumRegisters As Integer = 4
    ''' <summary>
    ''' A named count of one, kept as a constant so byte-count arguments read as a size rather than
    ''' a bare 1.
    ''' </summary>
    Private Const OneByte As Integer = 1

    ''' <summary>
    ''' This holds the form's current DevType value and starts at that type's default until
    ''' assigned.
    ''' </summary>
    Private Device As DevType


End Class
