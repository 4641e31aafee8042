Imports USBtoI2C                                ' open and close USBtoI2C, read/write bytes to I2C
Partial Public Class Form_Main
    Inherits System.Windows.Forms.Form

    Structure DevType
        Dim Name As String                      ' device part number
        Dim RegisterDetailText(,) As String     ' 2D string array that stores text used for each reg (bit-level)
        Dim Device_URL As String                ' stores web link to device product page
        Dim GUI_URL As String                   ' stores web link to GUI product page
        Dim UserGuide_URL As String             ' stores web link to User Guide
        Dim NumCh As Integer                    ' stores the number of output channels device supports (for use in status section of GUI)
    End Structure

    '----------------------------------------------------------
    ' Name: RegisterOverview_MouseClick
    ' Purpose: Selects the Control register associated with the Detail displayed
    '----------------------------------------------------------
    Private Sub RegisterOverview_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles reg1.MouseClick, reg2.MouseClick, reg3.MouseClick, lbl_reg1.MouseClick, lbl_reg2.MouseClick, lbl_reg3.MouseClick
        Dim HexString As String     ' Used to return the hex string associated with the selected register 
        Dim Text_Reg As String      ' used to store additional text content for Detail Frame header based on associated register type 
        Dim Text_RW As String       ' used to store additional text content for Detail Frame header based on R/W capability

        ' Adjust for label vs reg box name
        If sender.name.length < 6 Then
            ' Box names such as reg3 are under six characters and carry the number from index 3.
            ' Label names such as lbl_reg3 carry it from index 7.
            SelectedReg = Val(sender.name.Substring(3))
        Else
            SelectedReg = Val(sender.name.Substring(7))
        End If

        ' Grab Register Type Text (from Datasheet)
        Text_Reg = ""
        Text_RW = ""

        Select Case SelectedReg
            Case 1
                Text_Reg = "Fault Register "
                Text_RW = "Read-Only"
            Case 2
                Text_Reg = "Status and Diag Register "
                Text_RW = "Read-Only"
            Case 3
                Text_Reg = "Control Register "
                Text_RW = "Read/Write"
        End Select

        ' Prepend 0 for address less than 0x10
        If (SelectedReg < 16) Then
            ' E.g. register 3 gives "(0x03", so the address always shows two hex digits.
            Text_Reg = Text_Reg + " (0x0"
        Else
            Text_Reg = Text_Reg + " (0x"
        End If

        ' Update Text
        Me.Reg_Detail_Frame.Text = Text_Reg + Hex(SelectedReg) + ", " + Text_RW + ")"

        ' Grab the RegValue
        HexString = Utility_Functions.HexStringToBinString(Regs_Current(SelectedReg).Text)

        ' A one-digit entry gives only four bits, so it is padded to eight characters with leading
        ' zeros ("5" reads as 0x05). This keeps Substring(7 - lcv) below in range for every bit.
        If HexString.Length = 4 Then
            HexString = "0000" & HexString
        End If

        ' Load Details
        For lcv = 0 To HexString.Length - 1
            ' Load detail text
            Reg_Detail(lcv).Text = Device.RegisterDetailText(SelectedReg, lcv)
            ' Disable auto detection of checking box for read-only bits
            If SelectedReg < 3 Then
                ' Registers 1 and 2 are read-only, so clicks must not toggle their boxes. Only
                ' register 3 accepts edits.
                Reg_Detail(lcv).AutoCheck = False
            Else
                Reg_Detail(lcv).AutoCheck = True
            End If

            ' Check boxes that are set to a 1
            If HexString.Substring(7 - lcv, 1) = "0" Then
                ' The bit string is MSB first, so bit lcv sits at index 7 - lcv. E.g. "05" gives
                ' "00000101" and checks D0 and D2.
                Reg_Detail(lcv).Checked = False
            Else
                Reg_Detail(lcv).Checked = True
            End If

            ' Enable/Disable Detail bits/fields accordingly
            Select Case Reg_Detail(lcv).Text
                ' Reserved bits stay visible but cannot be clicked. Empty text hides a bit that
                ' has no description.
                Case "Reserved"
                    Reg_Detail(lcv).Visible = True
                    Reg_Detail(lcv).Enabled = False
                Case ""
                    Reg_Detail(lcv).Visible = False
                Case Else
                    Reg_Detail(lcv).Visible = True
                    Reg_Detail(lcv).Enabled = True
            End Select
        Next

    End Sub

    '----------------------------------------------------------
    ' Name: Cancel_Ctl_Changes_Click
    ' Purpose: Event repaces changes made to Control Register
    '----------------------------------------------------------
    Private Sub Cancel_Ctl_Changes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Ctl_Changes.Click
        ' Restores registers 2 and 3 to the text last read from the device, so no pending change
        ' remains.
        For lcv = 2 To 3                                        ' check each register
            Regs_Current(lcv).Text = Regs_Old(lcv)              ' and revert changes

        Next

        Apply_Ctl_Changes.Enabled = False                       ' disable 'Apply' button
        Cancel_Ctl_Changes.Enabled = False                      ' disable 'Reset' button
    End Sub

    '----------------------------------------------------------
    ' Name: Apply_Ctl_Changes_Click
    ' Purpose: Apply changes made to Control Register
    '----------------------------------------------------------
    Private Sub Apply_Ctl_Changes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Apply_Ctl_Changes.Click
        AllRegsValid = True             ' assume all registers are valid

        ' verify data in all control registers are proper hex values
        For lcv = 2 To 3
            ' Once one register fails, later ones are not checked and the flag stays False.
            If AllRegsValid Then
                AllRegsValid = ValidateControlRegister(Regs_Current(lcv), e)
            End If
        Next

        ' if all values entered in control registers are valid, start updating them to the device
        If AllRegsValid And USB_Connected Then

            ' Update Control Registers
            For lcv = 2 To 3
                ' Only registers whose text differs from the last read value are written to the
                ' device.
                If Regs_Old(lcv) <> Regs_Current(lcv).Text Then
                    ' Val with an &h prefix parses the text as hex, e.g. "3A" gives 58, and CByte
                    ' fits it into one byte.
                    Call I2cWriteByte(lcv, _
                                      CByte(Val("&h" + _
                                                Regs_Current(lcv).Text)), _
                                      "' " + ToolTip1.GetToolTip(Regs_Current(lcv)), True)
                End If
            Next

            ' Log blank line (just for formatting)
            Call LogI2CTitle("")

            ' Disable Apply/Cancel buttons
            Apply_Ctl_Changes.Enabled = False ' disable 'Apply' button if settings have been validated
            Cancel_Ctl_Changes.Enabled = False ' disable 'Reset' button if settings have been validated
        Else
            UpdateStatusBar("Verify all control registers are valid hex values (0x00-0xFF) before applying")
        End If

        ' Update status LEDs near top of GUI
        UpdateDeviceStatus()
    End Sub

    '----------------------------------------------------------
    ' Name: UpdateRegister
    ' Purpose: Convert reading and update control and old text arrays
    '----------------------------------------------------------
    Private Sub UpdateRegister(ByVal lcv As Integer)
        Dim HexValue As String              ' used as a temporary hex representation of a decimal value

        ' Covert from decimal to hex
        If I2C_Data(0) < 16 Then
            ' Pads to two digits, e.g. 10 gives "0A" and 200 gives "C8", because the bit parsing
            ' expects eight bits.
            HexValue = "0" + Hex(I2C_Data(0))
        Else
            HexValue = Hex(I2C_Data(0))
        End If

        ' update text displayed in respective TextBox
        If I2C_Functional = True Then
            Regs_Current(lcv).Text = HexValue   ' display current values
        Else
            Regs_Current(lcv).Text = ""         ' leave blank if board is not initialized        
        End If

        ' Old and current are set equal so a fresh read shows no pending change. When the board is
        ' not initialized, both hold an empty string.
        Regs_Old(lcv) = Regs_Current(lcv).Text

    End Sub

    '----------------------------------------------------------
    ' Name: RegisterDetail_Click
    ' Purpose: Load bit values into control registers (when applicable)
    '----------------------------------------------------------
    Private Sub RegisterDetail_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Check_D0.Click, Check_D1.Click, Check_D2.Click, Check_D3.Click, Check_D4.Click, Check_D5.Click, Check_D6.Click, Check_D7.Click

        ' Built from D7 down to D0, so D0 and D2 checked gives "00000101" and the register text
        ' "05".
        Dim BitStr As String = ""       ' Store 8bit value to send

        ' Ignore if a read-only register (non-Control Register)
        If SelectedReg > 2 Then
            ' Cycle through bits and acquire 8bit string
            For lcv = 7 To 0 Step -1
                ' Click is raised after AutoCheck has toggled the box, so CheckState already holds
                ' the new value.
                If Reg_Detail(lcv).CheckState = CheckState.Checked Then
                    BitStr += "1"
                Else
                    BitStr += "0"
                End If
            Next

            ' Set register value
            Regs_Current(SelectedReg).Text = Utility_Functions.BinStringToHexString(BitStr)
        End If
    End Sub

    '----------------------------------------------------------
    ' Name: UpdateStatusBar
    ' Purpose: Update message shown in lower left corner of GUI
    '----------------------------------------------------------
    Private Sub UpdateStatusBar(ByVal UpdateString As String)
        ' The text "IncrementTimer" is a tick signal, not a message. Any other text is shown and
        ' restarts the count.
        If UpdateString <> "IncrementTimer" Then
            StatusStripTextBox.Text = UpdateString
            UpdateCounter = 0
        Else
            ' Adds the tick length in seconds, so with a 500 ms interval the message clears after
            ' six ticks.
            UpdateCounter = UpdateCounter + Timer_Status.Interval / 1000
            If UpdateCounter >= 3 Then
                StatusStripTextBox.Text = ""
                UpdateCounter = 0
            End If
        End If
    End Sub

    '----------------------------------------------------------
    ' Name: UpdateDeviceStatus
    ' Purpose: Update device status on front panel of GUI
    ' Priority: LOW
    '----------------------------------------------------------
    Private Sub UpdateDeviceStatus(Optional ByVal ReadDeviceStatus As Boolean = True, Optional ByVal UpdateControl As Boolean = True)
        Dim Text_Reg As String
        Dim Text_Status As String       ' stores the status register's bits
        Dim Status_D7D6 As String       ' Temp status string storage (updated at different times)
        Dim Status_D3D0 As String       ' Temp status string storage (updated at different times)

        ' Read device status before updating front panel displays
        If ReadDeviceStatus Then ReadI2CRegisters(1, 3, False)

        ' Update Control section of the UI

        If UpdateControl Then
            ' Takes bits D2 to D0 of the control register. E.g. "01" gives "00000001" and "001",
            ' which shows as 500kHz. A shorter bit string (one digit, empty or invalid text) is padded
            ' with leading zeros first.
            Text_Reg = Utility_Functions.HexStringToBinString(Regs_Current(3).Text).PadLeft(8, "0"c).Substring(5, 3)

            ' Write power management setting
            Status_Fsw.ForeColor = Color.Lime

            Select Case Text_Reg
                Case "000"
                    Status_Fsw.Text = "400kHz"
                Case "001"
                    Status_Fsw.Text = "500kHz"
                Case "010"
                    Status_Fsw.Text = "600kHz"
                Case Else
                    ' Any code other than 000, 001 or 010 shows as Invalid in red.
                    Status_Fsw.Text = "Invalid"
                    Status_Fsw.ForeColor = Color.Red
            End Select
        End If

        ' Interpret device status bits and show current state of device

        ' Channel 1 Status -------------------------------
        Text_Status = Utility_Functions.HexStringToBinString(Regs_Current(2).Text)

        ' Bit D6 of register 2 shows Mute and bit D7 shows Playing. When both are set, Playing
        ' wins because it is written last. When neither is set, the previous text stays.
        If Text_Status.Substring(1, 1) = "1" Then
            Status_Ch1.Text = "Mute"
        End If

        If Text_Status.Substring(0, 1) = "1" Then
            ' Bits D7 and D6 of the control register select the gain that is shown.
            Status_D7D6 = Utility_Functions.HexStringToBinString(Regs_Current(3).Text).PadLeft(8, "0"c).Substring(0, 2)
            Select Case Status_D7D6
                Case "00"
                    Status_Ch1.Text = "Playing @ 20dB"
                Case "01"
                    Status_Ch1.Text = "Playing @ 26dB"
                Case "10"
                    Status_Ch1.Text = "Playing @ 30dB"
                Case "11"
                    Status_Ch1.Text = "Playing @ 36dB"
            End Select
        End If

        ' Fault Global Status ---------------------------------
        ' Note: This section would not be capable of displaying specific 
        ' fault conditions nor associate them with a specific channel(s).

        ' Pull fault bit
        Text_Reg = Utility_Functions.HexStringToBinString(Regs_Current(2).Text).Substring(3, 1)

        ' Bit D4 of register 2 is the only fault flag read here.
        If Text_Reg = "0" Then
            Status_Global.Text = "No Faults"
            Status_Global.ForeColor = Color.Lime

        Else
            Status_Global.Text = "Faults"
            Status_Global.ForeColor = Color.Red
        End If

        ' Temperature Status ----------------------------------
        Text_Reg = Utility_Functions.HexStringToBinString(Regs_Current(1).Text).Substring(0, 1)

        ' Bit D7 of register 1 signals over-temperature shutdown.
        If Text_Reg = "0" Then
            Status_Temp.Text = "OK"
            Status_Temp.ForeColor = Color.Lime
        ElseIf Text_Reg = "1" Then
            Status_Temp.Text = "Over-Temp Shutdown"
            Status_Temp.ForeColor = Color.Red
        End If

        ' Interpret device status bits and show current state of device channels
        Status_Ch1.ForeColor = Color.Red
        ' The low hex digit, bits D3 to D0. Only values with a single bit set are matched. Any
        ' other value keeps the earlier text, shown in red.
        Status_D3D0 = Regs_Current(2).Text.Substring(1, 1)

        Select Case Status_D3D0
            Case "4"                    ' Speaker Open
                Status_Ch1.Text = "(Open)"
                Status_Ch1.ForeColor = Color.LightBlue
            Case "8"                    ' Speaker Load Short
                Status_Ch1.Text = "(Load Short)"
            Case "1"                    ' Supply Short
                Status_Ch1.Text = "(PVDD Short)"
            Case "2"                    ' Speaker to GND Short
                Status_Ch1.Text = "(GND Short)"
            Case "0"                    ' No Status faults
                ' Keeps the Mute or Playing text and only turns it green.
                Status_Ch1.ForeColor = Color.Lime

        End Select

        ' Clear Status display if USB is disconnected or GUI isn't initialized
        If Not USB_Connected Or Not I2C_Functional Then
            Status_Fsw.Text = ""
            Status_Global.Text = ""
            Status_Temp.Text = ""
            Status_Ch1.Text = ""

            ' And reset Current registers
            For lcv1 = 3 To 1 Step -1
                ' Set to "00" rather than blank, because an empty text yields an empty bit string
                ' that the Substring calls above cannot slice.
                Regs_Current(lcv1).Text = "00"
            Next
        End If

        ' Forces the panel to repaint now instead of waiting for the message loop.
        Panel_Status.Refresh()
    End Sub

    '----------------------------------------------------------
    ' Name: DeviceCompileOption
    ' Purpose: Determines the device GUI being compiled for and 
    '   sets constants needed for this specific build.
    '----------------------------------------------------------

    Private Sub DeviceCompileOption()
        ' set device part number and link to its web page
        Me.Text = My.Application.Info.ProductName

        ' The product name must match one of these strings exactly. Otherwise Device keeps its
        ' defaults, with no register text and NumCh of 0.
        Select Case Me.Text
            Case "TAS5414/24A EVM GUI"
                Device.Name = "TAS5414A"
                Device.UserGuide_URL = "http://www.vendor.example/litv/pdf/slou210"
                Device.Device_URL = "http://docs.vendor.example/docs/prod/folders/print/tas5414a.html"
                Device.GUI_URL = "http://docs.vendor.example/docs/toolsw/folders/print/sprc347.html"
                Device.NumCh = 4
            Case "TAS5421 EVM GUI"
                Device.Name = "TAS5421"
                ' Only this branch fills RegisterDetailText, which the register detail view
                ' indexes by register and bit.
                Device.RegisterDetailText = RegisterDetailTextTAS5421
                Device.UserGuide_URL = ""   ' no .pdf available yet
                Device.Device_URL = ""
                Device.GUI_URL = ""
                Device.NumCh = 1

                ' Channel specific modifications
                Label_Ch1.Visible = True
                Status_Ch1.Visible = True
                Label_Ch1.Text = "Output"

            Case "TAS54x4B EVM GUI"
                Device.Name = "TAS54x4B"
                Device.UserGuide_URL = "http://www.vendor.example/lit/ug/slou335/slou335.pdf"
                Device.Device_URL = "http://www.vendor.example/product/tas5414b-q1"
                Device.GUI_URL = ""
                Device.NumCh = 4
            Case "TAS54x4C EVM GUI"
                Device.Name = "TAS54x4C"
                Device.UserGuide_URL = ""   ' no .pdf available yet
                Device.Device_URL = ""
                Device.GUI_URL = ""
                Device.NumCh = 4
        End Select

    End Sub
End Class
