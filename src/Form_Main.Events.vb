Imports System.Drawing.Color
Imports USBtoI2C

Partial Public Class Form_Main
    Inherits System.Windows.Forms.Form

    ' ----- USB Form Events -----

    Protected Overrides Sub WndProc(ByRef m As Message)
        ' Form message handler, defines serves as handler for system messages, set by overriding Wnd Proc
        Const WM_DEVICECHANGE As Integer = &H219 'Message Constant setup WndProc call during class DeviceArrival
        Try
            If m.Msg = WM_DEVICECHANGE Then
                ' WM_DEVICECHANGE arrives for any device change on the machine, not only this
                ' adapter. Each one creates a new adapter object before the base handler runs.
                Call OpenUSBtoI2C()
            End If
            ' The base handler is inside the Try, so its exceptions also end in the message box
            ' and are not rethrown.
            MyBase.WndProc(m)
        Catch ex As Exception
            MsgBox("Exception was thrown during the WndProc Sub. " & ex.ToString, MsgBoxStyle.Critical)
        End Try
    End Sub

#Region "Main Form Setup"


    ''' <summary>
    ''' One-byte buffer shared by reads and writes. After a successful read it holds the byte read.
    ''' After a write it holds the value written. LogI2CEvent prints whatever it holds at the time
    ''' of the call.
    ''' </summary>
    Private I2C_Data(0) As Byte
    Private Regs_Old(4) As String


    Private TmrEvntArgs As New System.EventArgs
    Private Initialized As Boolean = False
    Private SelectedReg As Integer = 0
    ' Register 3 text: should check for B1 or B2 ever looking at this
    Private RegisterDetailTextTAS5421(,) As String = {
        {"Reg 0", "", "", "", "", "", "", ""},
        {"Reserved", "Reserved", "Load Diagnostics Fault", "Over Current Shutdown", "PVDD Under Voltage", "PVDD Over Voltage", "DC Offset Shutdown", "Over Temperature Shutdown"},
        {"Short to PVDD", "Short to Ground", "Open Load", "Shorted Load", "In Fault Condition", "Load Diagnostics Mode", "Mute Mode", "Play Mode"},
        {"(00) Fsw=400kHz", "(01) Fsw=500kHz, (10) Fsw=600kHz", "Reserved", "SG:(101) 11.8Vp, (110) 14Vp, (111) 28Vp", "SG:(010) 7.0Vp, (011) 8.4Vp, (100) 9.8Vp", "SG:(000) 5.0Vp, (001) 5.9Vp", "(00) 20dB, (01) 26DB", "(11) 36dB Gain, (10) 32dB Gain"}
    }

    Public Sub New()
        ' Install a Sub New routine so that these events can be trapped on initial USB Load and Form initialization method
        ' NOTE: autocompiled Sub New() slightly modified with working Code as well as receive arguments for passing to other overridden functions
        ' This entire New sub is seriously hacked up
        ' --- Initialization --- Call the original Visual Studio defined subroutine provided as a starting point for event driven programming
        InitializeComponent()

        ' Applies when the form is first called, and is used to establish that the form has been properly initialized before event handlers are fully exercised
        Initialized = True

        ' Must run these functions previously
        DeviceCompileOption()

        ' Form arrays setup
        Regs_Current = ControlArray(Panel_RegOverview, "reg", NumRegisters, 0)
        Reg_Detail = ControlArray(Panel_RegDetail, "Check_D", 8, 0)

        ' Call USB Initialization to the USBtoI2C Interface
        Call OpenUSBtoI2C()

        ' Set the current device to the Master TAS5411 Device Address first and only once here
        DevAddr = I2C_DevAddr_Master

        ' --- Timers ---

        ' Initialize the status on the first pass, otherwise wait for the initial timer timeout
        StatusTimer_Tick(0, TmrEvntArgs)

        ' USB_Connected is only set by the tick just above, and only when Tool_PollEnable is
        ' checked. With polling off at startup this read is skipped and the start values stay
        ' empty. DevAddr must already be set, because the tick reads register 2 from it.
        If USB_Connected Then
            ' Default to a polling mode to detect when the board is connected or status change occurs
            Call ReadI2CRegisters(1, 3)
        End If

        ' Capture starting configuration for later pushing to registers
        For lcv = 1 To 3
            ' Indices 1 to 3 match the sub-addresses read just above. Index 0 is not captured.
            Regs_Old(lcv) = Regs_Current(lcv).Text
        Next lcv

        ' Set the appropriate background to match the toolbar background
        ' Only these three exact ARGB values pick a background. Any other colour keeps the
        ' designer's image.
        ' Select Case ('Menu Strip') toolbar Backcolor equal to one of three different standard versions
        Select Case Toolbar.BackColor.ToArgb
            Case -6440469   ' Light blue
                Me.BackgroundImage = My.Resources.BlueGradient
            Case -2828614   ' Light green
                Me.BackgroundImage = My.Resources.GreenGradient
            Case -1118217   ' Gray
                Me.BackgroundImage = My.Resources.GrayGradient
            Case Else       ' -4139838 Light PINKish

        End Select

        ' Other elements
        Apply_Ctl_Changes.Enabled = False
        Cancel_Ctl_Changes.Enabled = False

        ' Before leaving the initialization re/write all of the configurations
        UpdateDeviceStatus(True, True)  ' Change Color Events

        ' Setup 1st selected register at center as the default
        Dim ExampleEventArg As New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 1)
        ' A made-up left click sends startup through the same handler as a user click on reg1.
        RegisterOverview_MouseClick(reg1, ExampleEventArg)


    End Sub

    ' ***** USB Communications Link Form Event Code *****
    Public Sub OpenUSBtoI2C()
        ' Replaces any earlier instance. Every later call uses the object created last.
        myUSBtoI2C = New USBtoI2C.USBtoI2C      ' Add USBtoI2C instance declaration to setup both USB connection as well as public variable definitions used for communication

        myUSBtoI2C.register()   ' Register the USBtoI2C communication link

    End Sub

#End Region

#Region "Event Handlers"

    ' Event Code

    Private Sub StatusTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_Status.Tick

        ' FUNCTION: 1. Accept events corresponding to timer timeout and update data;  2. Watchdog to check for disconnection of USB port
        '           3.

        ' REVISIONS:    
        ' 04/03/2009    Cleaned up function, only called on auto-timer interval event now
        ' 08/01/2010    Added timer checking so that polling is not enabled unless View->Quick Status is checked
        ' Dec 2011      Added support for expected clock errors
        '               NOTE- Added Support for Poll Rate Check = Checked to OnEvent on __Tick so only looks for 
        '                   status change when requested
        ' 04/20/2011    Added Test for Open Load Detect to read additional
        '               registers.

        ' USB Events - Update connection status at regular intervals defined by the status timer interval IFF polling is enabled
        If Tool_PollEnable.Checked Then

            ' USB Device Status Condition Events - used to quickly respond to:  1. USB disconnect (reset as initialized) - device determined as not initialized

            If myUSBtoI2C.targetAttached() Then
                USB_Connected = True    ' Positive detection using its DLL interface class function
                ' Switch to a green dot when connected and functional
                Pic_USB.Image = My.Resources.greendot

                ' USB or DEVICE Input Error Response
                Select Case reg2.Text
                    ' reg2 still holds the text from the previous poll, since the read comes after
                    ' this check. The message repeats on every tick while the value stays. Only
                    ' these exact three strings match; 04 alone or 0C is not logged.
                    Case "24", "44", "84"   ' Open Load
                        LogI2CTitle("Open Load Detected")
                End Select


                ' Always functional during polling mode
                Call ReadI2CRegisters(2, 2)

                ' Update Device Status based on registers read
                Call UpdateDeviceStatus(False, False)
            Else
                ' The I2C dot goes gray, but I2C_Functional keeps its last value.
                USB_Connected = False
                ' Switch to red for no USB connection
                Pic_USB.Image = My.Resources.reddot
                Pic_I2C.Image = My.Resources.graydot
                UpdateStatusBar("No USB connection, please check USB cable")
            End If

            ' If USB reconnected, reload initial default values in GUI
            If (Last_I2C_Functional <> I2C_Functional) Or (Last_USB_Connected <> USB_Connected) Then
                ' Runs only when USB or I2C state changed since the last tick, not on every poll.
                UpdateDeviceStatus(True, True)   ' Turns ON and OFF GUI
            End If

            ' These must stay after the comparison above. They hold the values from the previous
            ' tick. Both start False, so a first tick that finds USB connected and I2C working
            ' triggers the full refresh.
            Last_USB_Connected = USB_Connected
            Last_I2C_Functional = I2C_Functional

            UpdateStatusBar("IncrementTimer")


        End If
    End Sub

    Private Sub ReadI2CRegisters(ByVal StartSubAddress As Integer, ByVal EndSubAddress As Integer, Optional ByVal Report As Boolean = False)
        ' FUNCTION: Wrapper to read a group of registers
        Dim TempSelectedReg As Integer

        ' For some reason reading the TempSelectedReg, likely an artifact of controls not handing events well
        ' When a control isn't active, the event arguments get destroyed and we don't know which control was calling for the event provided
        TempSelectedReg = SelectedReg
        ' Inclusive range, so (2, 2) reads one register. A failed read skips that register's
        ' update and the loop goes on.
        For lcv = StartSubAddress To EndSubAddress
            If I2cReadByte(lcv, Report) Then    ' Read each register in a while loop
                UpdateRegister(lcv)
            End If
        Next
        ' SelectedReg is put back after the loop. Whatever the register updates do to it, the
        ' selection afterwards is the one from before the read.
        SelectedReg = TempSelectedReg

    End Sub

#Region "I2C Read Execution Code"
    ' Internal sub called by all of the read routines above to execute the I2C Read, Log Entry, LED, and return values.
    ' This combination of functions seemed the most resistant to undesired corruption over time
    Private Function I2cReadByte(ByVal SubAddr As Integer, Optional ByVal UpdateI2CLog As Boolean = True, Optional ByVal I2C_Comment As String = "") As Boolean
        ' USAGE:    I2cReadByte(SubAddr as Integer, Optional UpdateI2CLog as Boolean, Optional I2C_Comment as string)
        ' ARGUMENTS:
        '           Address - register address for data
        '           UpdateI2CLog - if false does not update the log event
        '           I2C_Comment - row comment to be entered at the front of I2C_Portion
        ' RETURN:   Returns True when the read succeeded, the byte read is left in I2C_Data(0)
        ' FUNCTION:
        '           Function called to read the data from the/an I2C device
        ' REVISIONS:
        '           06/25/2010: Initial Creation
        '           06/29/2010: Adapted for TAS5411L

        Dim Result As String
        ' With no USB the call fails at once without touching Pic_I2C or I2C_Functional, so both
        ' keep their last state.
        If USB_Connected = False Then       ' Check to see if a board is connected, quickly fail I2C calls
            Return False
        End If
        Result = myUSBtoI2C.ReadIICData(DevAddr, SubAddr, OneByte, I2C_Data) ' Hardware specific call embedded here for hard addressing of data to slave

        ' GUI I2C Configuration Context Sensitive Updates
        If Result = "success" Then
            I2cReadByte = True          ' I2C Read is the only one that impacts the register setting
            Pic_I2C.Image = My.Resources.greendot

            ' Logging Quick Status with Hardware Call
            If (Tool_LogEnabled.Checked = True) And (Tool_ShowI2CReads.Checked = True) And (UpdateI2CLog = True) Then
                LogI2CEvent("R", SubAddr, I2C_Comment)
            End If
            I2C_Functional = True
        Else
            I2cReadByte = False
            UpdateStatusBar("Error - I2C Read Failed.  Check USB-to-I2C cable, EVM power, and /Standby state.")
            ' Quick Status indicators
            Pic_I2C.Image = My.Resources.reddot
            I2C_Functional = False
        End If

    End Function

    Private Function I2cWriteByte(ByVal SubAddr As Integer, ByVal Value As Byte, Optional ByVal I2C_Comment As String = "", Optional ByVal UpdateI2CLog As Boolean = True) As Boolean
        If USB_Connected = False Then           ' Check to see if a board is connected, quickly fail I2C calls
            Return False
        End If

        I2C_Data(0) = Value

        Dim Result As String
        Result = myUSBtoI2C.WriteIICData(DevAddr, SubAddr, OneByte, I2C_Data)      ' Hardware specific call embedded here for hard addressing of data to slave

        ' A write whose comment is exactly "' Device Reset" counts as succeeded whatever the
        ' adapter returns. It then turns the I2C dot green, logs the write and sets I2C_Functional
        ' True.
        If Result = "success" Or I2C_Comment = "' Device Reset" Then
            I2cWriteByte = True
            Pic_I2C.Image = My.Resources.greendot
            If (Tool_LogEnabled.Checked = True) And (Tool_ShowI2CWrites.Checked = True) And (UpdateI2CLog = True) Then
                LogI2CEvent("W", SubAddr, I2C_Comment)
            End If
            I2C_Functional = True
        Else
            I2cWriteByte = False
            UpdateStatusBar("Error - I2C Write Failed.  Check USB-to-I2C cable, TAS5421 EVM power, and /Standby state.")
            Pic_I2C.Image = My.Resources.reddot
            I2C_Functional = False

        End If

    End Function
#End Region

#Region "I2C Output Text Log"

    Private Sub LogI2CEvent(ByVal I2CR_W As String, ByVal SubAddr As Integer, Optional ByVal I2C_Comment As String = "")
        ' Log event for IIC Reads and Writes should be constant regardless of I2C Type or GUI device (TAS5411L, TAS5414, MB, etc.)
        If I2C_Data(0) < &H10 Then
            Text_I2C.Text = Text_I2C.Text & I2CR_W & " 0x0" & Hex(SubAddr) & " - " & "0x0" & Hex(I2C_Data(0))
        Else
            Text_I2C.Text = Text_I2C.Text & I2CR_W & " 0x0" & Hex(SubAddr) & " - " & "0x" & Hex(I2C_Data(0))
        End If

        If (Tool_ShowComments.Checked = True) And (I2C_Comment <> "") Then
            Text_I2C.Text = Text_I2C.Text & "    " & I2C_Comment & vbCrLf
        Else
            Text_I2C.Text = Text_I2C.Text & vbCrLf
        End If
        ' An empty selection at TextLength puts the caret at the end, so ScrollToCaret shows the
        ' newest line.
        Text_I2C.Select(Text_I2C.TextLength, 0) ' Move cursor to the end of the text control window
        Text_I2C.ScrollToCaret()                ' Scroll to end of text control, can't do this until after take focus
    End Sub

    ' Used to report a TitleLine as a postfix to the previous status when more than 1 pass thru subroutine status required
    Private Sub LogI2CText(ByVal I2C_Text As String, Optional ByVal EOL As Boolean = False)
        ' No newline unless EOL is True, so a later call can continue the same line.
        If (Tool_ShowComments.Checked = True) And (I2C_Text <> "") Then
            Text_I2C.Text = Text_I2C.Text & I2C_Text                ' First line of title block
        End If
        If EOL = True Then
            Text_I2C.Text = Text_I2C.Text & vbCrLf
        End If

        Text_I2C.Select(Text_I2C.TextLength, 0) ' Move cursor to the end of the text control window
        Text_I2C.ScrollToCaret()                ' Scroll to end of text control, can't do this until after take focus
        ' Repaints now, so the text shows while the caller keeps running writes.
        Text_I2C.Refresh()                      ' Force a refresh event to ensure string is displayed at the time of the call, not after.
    End Sub

    Private Sub LogI2CTitle(ByVal I2C_Comment As String)
        ' With comments hidden nothing is appended, not even the blank line that an empty comment
        ' otherwise adds to close a block.
        If Tool_ShowComments.Checked = True Then
            If (I2C_Comment <> "") Then
                Text_I2C.Text = Text_I2C.Text & "** " & I2C_Comment & " **" & vbCrLf   ' Called by other function to report a summary line with return come from a READ FAULTS
            Else
                ' No Comment - Just a Return
                Text_I2C.Text = Text_I2C.Text & vbCrLf
            End If
        End If
        Text_I2C.Select(Text_I2C.TextLength, 0) ' Move cursor to the end of the text control window
        Text_I2C.ScrollToCaret()                ' Scroll to end of text control, can't do this until after take focus

    End Sub

#End Region


    Private Sub Button_ReadFaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ReadFaults.Click
        LogI2CTitle("READ FAULTS")
        ' Report True logs these reads when read logging is on. The timer's polling reads pass
        ' False and are never logged.
        ReadI2CRegisters(1, 1, True)
        UpdateDeviceStatus(False, True)
        ' Terminates the Log easily
        LogI2CTitle("")
    End Sub


#End Region

#Region "Toolbar and Menu Event Handlers"
    ' --- Toolbar Event Handlers ---

    Private Sub Toolbar_Device_Select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_Master.Click, Tool_Slave1.Click, Tool_Slave2.Click, Tool_Slave3.Click

        ' Update the device address to select the I2C target device
        Select Case DevAddr
            ' Clears the tick of the item for the address in use before DevAddr changes. An
            ' address outside the four constants leaves every item as it is.
            Case I2C_DevAddr_Master
                Tool_Master.Checked = False
            Case I2C_DevAddr_Slave1
                Tool_Slave1.Checked = False
            Case I2C_DevAddr_Slave2
                Tool_Slave2.Checked = False
            Case I2C_DevAddr_Slave3
                Tool_Slave3.Checked = False
        End Select

        ' Late-bound on the control's Name. The designer names must stay exactly these four
        ' strings, or DevAddr stays unchanged.
        Select Case sender.name         ' sender.name properties is only a DEBUG property, do not attempt to interface to variables and the like, must be translated
            Case "Tool_Master"
                DevAddr = I2C_DevAddr_Master
            Case "Tool_Slave1"
                DevAddr = I2C_DevAddr_Slave1
            Case "Tool_Slave2"
                DevAddr = I2C_DevAddr_Slave2
            Case "Tool_Slave3"
                DevAddr = I2C_DevAddr_Slave3
        End Select
        ' Change the label on the screen to match the toolbar
        LabelDevStatus.Text = "Device Status - " + sender.name.Substring(5)

        ' Re/read the values from the registers in the new device now
        ReadI2CRegisters(0, 4)

    End Sub

    Private Sub Toolbar_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_About.Click
        Form_Help.Visible = True
        ' The main form stays disabled until Form_Help closes and enables it again.
        Me.Enabled = False
    End Sub

    Private Sub ToolbarUserGuide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_EVMUsersGuide.Click
        ' A Nothing string also equals "" in VB, so an unset URL is skipped like an empty one.
        If Not (Device.UserGuide_URL = "") Then
            System.Diagnostics.Process.Start(Device.UserGuide_URL)
        End If

    End Sub

    Private Sub ToolbarWebpage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_DeviceWebpage.Click
        If Not (Device.Device_URL = "") Then
            System.Diagnostics.Process.Start(Device.Device_URL)
        End If
    End Sub

    Private Sub Toolbar_CheckForGUIUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_GUIUpdate.Click
        If Not (Device.GUI_URL = "") Then
            System.Diagnostics.Process.Start(Device.GUI_URL)
        End If
    End Sub

    ''' <summary>
    ''' End stops the process at once. FormClosing/FormClosed handlers and Finally blocks do not
    ''' run.
    ''' </summary>
    Private Sub ToolbarExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_Exit.Click
        End 'Good programming practice says you should drop out the form properly rather than this approach, this approach should be fixed
    End Sub

    Private Sub ToolbarClearI2CLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_ClearI2CLog.Click
        Text_I2C.Text = ""
    End Sub

    Private Sub ToolbarI2CEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_LogEnabled.Click
        ' Quickview Enabled
        If Tool_LogEnabled.Checked Then
            ' Turning logging on discards the existing log text.
            Text_I2C.Text = ""                          ' Clear out the text buffer

            ' Grows in steps of 20 from the current width. From 675 the steps go 675, 695 … 935,
            ' then the check below sets 950. If the width is already above 950 the loop does not
            ' run and the check snaps it down to 950.
            For lcv = Me.Width To 950 Step 20   ' Smooth Expanding Panel
                Me.Width = lcv
                Me.Update()
            Next lcv
            If Me.Width <> 950 Then
                Me.Width = 950  ' Ensure the final width is expected value, smooth increments sometimes overwrite/skip last step
                Me.Update()
            End If
        Else
            ' From 950 the steps go 950, 930 … 690, then 675 is set below. A width already under
            ' 675 is raised to 675.
            For lcv = Me.Width To 675 Step -20 ' Smooth Collapse of Panel
                Me.Width = lcv
                Me.Update()
            Next lcv
            If Me.Width <> 675 Then
                Me.Width = 675  ' Ensure the final width is expected value, smooth increments sometimes overwrite/skip last step
                Me.Update()
            End If
        End If

    End Sub


    Private Sub Tool_XtalkEnhance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_XtalkEnhance.Click
        If Tool_XtalkEnhance.Checked Then
            I2cWriteByte(&H10, &H5, "X-Talk Enhance Enabled")
        Else
            I2cWriteByte(&H10, &H1, "X-Talk Enhance Disabled")
        End If
        ' 16 is the same sub-address as &H10, so this re-reads the register just written.
        ReadI2CRegisters(16, 16)
    End Sub

    Private Sub Tool_TFBK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_TFBK.Click
        ' NOTE:  Probably could have this reference a code table to identify which register is being talked to, why add all this
        '        repetitious code to handle this issue
        Timer_Status.Enabled = False
        ' The four writes to &H17 go in this order before the &H63 write. None is logged, and
        ' their results are not checked; a failure only sets the red dot and status text.
        I2cWriteByte(&H17, &H2, "", False)
        I2cWriteByte(&H17, &H1, "", False)
        I2cWriteByte(&H17, &H4, "", False)
        I2cWriteByte(&H17, &HF, "", False)

        If Tool_TFBK.Checked Then
            I2cWriteByte(&H63, &H10, "", False)
            LogI2CText("Thermal Foldback Enabled", True)
        Else
            I2cWriteByte(&H63, &H18, "", False)
            LogI2CText("Thermal Foldback Disabled", True)
        End If
        ' The timer is enabled here even if it was off before this handler. Ticks still do nothing
        ' unless Tool_PollEnable is checked.
        Timer_Status.Enabled = True

    End Sub

#Region "Toolbar - Read All Functions"

    Private Sub Toolbar_ReadControlRegisters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_ReadControlRegisters.Click
        LogI2CTitle("READ CONTROL REGISTERS")
        ReadI2CRegisters(3, 3, True)

        ' Setup 1st selected register at center as the default
        Dim ExampleEventArg As New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 1)
        RegisterOverview_MouseClick(reg3, ExampleEventArg)

        LogI2CTitle("")
    End Sub

    Private Sub Toolbar_ReadFaultRegisters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_ReadFaultRegisters.Click
        LogI2CTitle("READ FAULT REGISTERS")
        ReadI2CRegisters(1, 1, True)

        ' Setup 1st selected register at center as the default
        Dim ExampleEventArg As New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 1)
        RegisterOverview_MouseClick(reg1, ExampleEventArg)

        LogI2CTitle("")
    End Sub

    Private Sub Toolbar_ReadDiagnosticRegisters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_ReadDiagnosticRegisters.Click
        LogI2CTitle("READ DIAGNOSTIC REGISTERS")
        ReadI2CRegisters(2, 2, True)

        ' Setup 1st selected register at center as the default
        Dim ExampleEventArg As New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 1)
        RegisterOverview_MouseClick(reg2, ExampleEventArg)

        LogI2CTitle("")
    End Sub

    Private Sub Toolbar_ReadStatusRegisters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_ReadStatusRegisters.Click
        LogI2CTitle("READ STATUS REGISTERS")
        ReadI2CRegisters(2, 2, True)

        ' Setup 1st selected register at center as the default
        Dim ExampleEventArg As New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 1)
        RegisterOverview_MouseClick(reg2, ExampleEventArg)

        LogI2CTitle("")
    End Sub

    Private Sub Tool_ReadAllRegisters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_ReadAllRegisters.Click
        LogI2CTitle("READ ALL REGISTERS")
        ReadI2CRegisters(1, 3, True)

        ' Setup 1st selected register at center as the default
        Dim ExampleEventArg As New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 1)
        RegisterOverview_MouseClick(reg3, ExampleEventArg)

        LogI2CTitle("")
    End Sub

    Private Sub Tool_ReadRevisionRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_ReadRevisionRegister.Click
        ' Read the Revision Value from Reg 0
        ' A failed read leaves the last access's byte in I2C_Data(0), so it is cleared first.
        If Not I2cReadByte(0, False) Then I2C_Data(0) = 0

        ' The read passes False, so only the title line appears, and only with comments shown.
        Select Case I2C_Data(0)
            Case &H41
                LogI2CTitle("Revision B1- May 2010")
            Case &H42
                LogI2CTitle("Revision B2- October 2010")
            Case &H50
                LogI2CTitle("Revision C0 - September 2012")
            Case &H51
                LogI2CTitle("Revision C1 - October 2012")
            Case Else
                LogI2CTitle("Revision couldn't be determined")
        End Select
    End Sub

    Private Sub Toolbar_ReadSingleRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Response As Integer
        Response = Val(InputBox("Which register?"))

        ReadI2CRegisters(Response, Response, True)
    End Sub

    Private Sub Toolbar_PollRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_PollRate.Click
        Form_Dialog.Dialog_Label.Text = "Enter Poll Rate (mS)"
        Form_Dialog.Dialog_TextBox.Text = CStr(Timer_Status.Interval)
        Form_Dialog.Dialog_TextBox.Select()
        If Form_Dialog.ShowDialog = Windows.Forms.DialogResult.OK Then  ' If OK is selected, this allocates both Text and Result in the same code block
            ' On rejection the interval and the menu text both stay as they were.
            If ValidIntegerTextEntry(Form_Dialog.Dialog_TextBox.Text, 200, 5000, True) Then
                Timer_Status.Interval = CInt(Form_Dialog.Dialog_TextBox.Text)
                Tool_PollRate.Text = "Rate (" & CStr(Timer_Status.Interval) & " mS)"
            Else
                UpdateStatusBar("Invalid Polling Rate, must be a number in mS between 200-5000")
            End If
        End If
    End Sub
#End Region

#End Region

#Region "Control Register Events"

    ' Control Registers Events
    ' OnEnter - Clear field if invalid or display defaults on focus

    Private Sub ControlRegisterOverview_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reg3.Enter  'Work on named controls or indexed arrays

        sender.select(0, sender.text.length)    ' Select the text for entry rather than letting them edit each character (NOTE: Setting focus causes Leave event to fire if you don't do this first)
        ' Text on entry, compared on Leave to decide whether anything changed.
        TempReg = sender.text
    End Sub

    Private Sub ControlRegisterOverview_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reg3.Leave      'Work on named controls or indexed arrays
        ' Force the next selected object to be a valid value

        If ValidateControlRegister(sender, e) And (sender.text <> TempReg) Then
            ' Enabled only for a valid value that differs from the text on entry. Nothing here
            ' disables them again when a later edit restores the old value.
            Apply_Ctl_Changes.Enabled = True
            Cancel_Ctl_Changes.Enabled = True
        End If
    End Sub

    Private Function ValidateControlRegister(ByVal sender As Object, ByVal e As System.EventArgs) As Boolean

        ' Force the next selected object to be a valid value
        If (Initialized = True) And (sender.text.length = 2) Then
            If StringIsHex(CStr(sender.text)) Then
                Return True                             ' Indicate its ok to write to the device, takes care of the 8 bit value
            End If
        End If
        ' On rejection focus is forced back to the box, so the user cannot leave it with an
        ' invalid value.
        Me.ActiveControl = sender
        UpdateStatusBar("Error - Control Registers must have valid hex value (0x00 - 0xFF)")
        Return False
    End Function

    Private Sub ControlRegisterOverview_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reg3.TextChanged 'Was working on named controls or indexed arrays
        Dim ExampleEventArg As MouseEventArgs
        ' If user changes the text, set the button (Apply Control Register Change) enabled
        If (Initialized = True) And StringIsHex(CStr(sender.text)) Then
            ExampleEventArg = New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 1)
            RegisterOverview_MouseClick(sender, ExampleEventArg)
            If sender.text.length = 2 Then
                ControlRegisterOverview_Leave(sender, e)
            Else
                Apply_Ctl_Changes.Enabled = False
                Cancel_Ctl_Changes.Enabled = False
            End If
        End If
    End Sub


#End Region

End Class
