Imports System.Drawing
Imports System.Reflection

''' <summary>
''' Each test runs the form on its own board file, where a line such as "6C 02 84" holds address
''' 0x6C, register 2 and value 0x84, and checks what the panel, log and status bar show.
''' </summary>
Public Class BoardTests
    Inherits FormTest

    <Fact>
    Public Sub PollingFollowsTheBoardAndTheCable()
        ' Register 1 is absent from the file, so it reads as 00.
        Start("6C 02 84", "6C 03 01")
        SetBoard("6C 02 88", "6C 03 01")
        ' The tick is expected to pick up the new value. Register 2 = 0x88 has low digit 8, shown
        ' as Load Short, and register 3 = 0x01 has D2 to D0 = 001, shown as 500kHz.
        Tick()
        Assert.Equal("88", Main.reg2.Text)
        Assert.Equal(Color.Green.ToArgb, DotColor(Main.Pic_USB))
        Assert.Equal(Color.Green.ToArgb, DotColor(Main.Pic_I2C))
        Assert.Equal("(Load Short)", Main.Status_Ch1.Text)
        Assert.Equal("500kHz", Main.Status_Fsw.Text)

        ' With the file gone the adapter reports no target attached, so the next tick is expected
        ' to turn the USB dot red and post the cable message.
        IO.File.Delete(Board)
        Tick()
        Assert.Equal(Color.Red.ToArgb, DotColor(Main.Pic_USB))
        Assert.Equal("No USB connection, please check USB cable", Main.StatusStripTextBox.Text)

        ' Writing the file again reconnects the board. Register 1 = 0x80 sets bit D7, which is
        ' read as the over-temperature flag.
        SetBoard("6C 01 80", "6C 02 84", "6C 03 02")
        Tick()
        Assert.Equal({"80", "84", "02"}, {Main.reg1.Text, Main.reg2.Text, Main.reg3.Text})
        Assert.Equal("Over-Temp Shutdown", Main.Status_Temp.Text)
        Assert.Equal(Color.Green.ToArgb, DotColor(Main.Pic_USB))
    End Sub

    <Fact>
    Public Sub OpenLoadIsLoggedOnTheNextPoll()
        Start("6C 02 84", "6C 03 01")
        ' Register 2 = 0x84 has low digit 4, shown as Open, and bit D4 clear, so the global fault
        ' text stays No Faults while the log gains the open-load line.
        Tick()
        Assert.Equal("(Open)", Main.Status_Ch1.Text)
        Assert.Equal("No Faults", Main.Status_Global.Text)
        Assert.Equal("** Open Load Detected **" & vbCrLf, Main.Text_I2C.Text)
    End Sub

    <Fact>
    Public Sub ReadMenuAndReadFaultsLogEachRegisterRead()
        Start("6C 01 08", "6C 02 84", "6C 03 01")
        ' Each entry pairs a menu item or button with its expected log, where | marks a line
        ' break, and with the detail frame header. The header has two spaces because the register
        ' name ends in one and the address part starts with one.
        Dim Reads = {
            New With {.Item = CObj(Main.Tool_ReadFaultRegisters), .Log = "** READ FAULT REGISTERS **|R 0x01 - 0x08", .Frame = "Fault Register  (0x01, Read-Only)"},
            New With {.Item = CObj(Main.Tool_ReadStatusRegisters), .Log = "** READ STATUS REGISTERS **|R 0x02 - 0x84", .Frame = "Status and Diag Register  (0x02, Read-Only)"},
            New With {.Item = CObj(Main.Tool_ReadControlRegisters), .Log = "** READ CONTROL REGISTERS **|R 0x03 - 0x01", .Frame = "Control Register  (0x03, Read/Write)"},
            New With {.Item = CObj(Main.Tool_ReadAllRegisters), .Log = "** READ ALL REGISTERS **|R 0x01 - 0x08|R 0x02 - 0x84|R 0x03 - 0x01", .Frame = "Control Register  (0x03, Read/Write)"},
            New With {.Item = CObj(Main.Button_ReadFaults), .Log = "** READ FAULTS **|R 0x01 - 0x08", .Frame = "Control Register  (0x03, Read/Write)"}}
        For Each Read In Reads
            Main.Text_I2C.Text = ""
            Read.Item.PerformClick()
            ' The expected log ends each read group with an empty line, so two line breaks follow
            ' its last entry.
            Assert.Equal(Read.Log.Replace("|", vbCrLf) & vbCrLf & vbCrLf, Main.Text_I2C.Text)
            Assert.Equal(Read.Frame, Main.Reg_Detail_Frame.Text)
        Next
    End Sub

    <Fact>
    Public Sub ApplyWritesTheControlRegisterToTheBoard()
        Start("6C 02 84", "6C 03 01")
        ' Editing the text is expected to enable Apply, since C1 differs from the 01 last read.
        Main.reg3.Text = "C1"
        Assert.True(Main.Apply_Ctl_Changes.Enabled)

        ' Only register 3 differs from its last read, so a single write of 0xC1 reaches the file
        ' as "6C 03 C1".
        Main.Apply_Ctl_Changes.PerformClick()
        Assert.Contains("6C 03 C1", IO.File.ReadAllLines(Board))
        Assert.StartsWith("W 0x03 - 0xC1", Main.Text_I2C.Text)
        Assert.False(Main.Apply_Ctl_Changes.Enabled)
        Assert.False(Main.Cancel_Ctl_Changes.Enabled)
    End Sub

    <Fact>
    Public Sub DeviceStatusExplainsTheRegisters()
        ' With an empty board every register reads 00.
        Start()
        ' Board lists registers 1, 2 and 3. E.g. "00 80 41" sets D7 of register 2 (Playing), and
        ' register 3 = 01000001 gives gain bits 01, so 26dB. "00 00 03" gives frequency bits 011,
        ' shown as Invalid.
        Dim Cases = {
            New With {.Board = "00 00 00", .Status = Main.Status_Fsw, .Text = "400kHz"},
            New With {.Board = "00 00 01", .Status = Main.Status_Fsw, .Text = "500kHz"},
            New With {.Board = "00 00 02", .Status = Main.Status_Fsw, .Text = "600kHz"},
            New With {.Board = "00 00 03", .Status = Main.Status_Fsw, .Text = "Invalid"},
            New With {.Board = "00 80 00", .Status = Main.Status_Ch1, .Text = "Playing @ 20dB"},
            New With {.Board = "00 80 41", .Status = Main.Status_Ch1, .Text = "Playing @ 26dB"},
            New With {.Board = "00 80 81", .Status = Main.Status_Ch1, .Text = "Playing @ 30dB"},
            New With {.Board = "00 80 C1", .Status = Main.Status_Ch1, .Text = "Playing @ 36dB"},
            New With {.Board = "00 40 00", .Status = Main.Status_Ch1, .Text = "Mute"},
            New With {.Board = "00 10 00", .Status = Main.Status_Global, .Text = "Faults"},
            New With {.Board = "00 00 00", .Status = Main.Status_Global, .Text = "No Faults"},
            New With {.Board = "80 00 00", .Status = Main.Status_Temp, .Text = "Over-Temp Shutdown"},
            New With {.Board = "00 00 00", .Status = Main.Status_Temp, .Text = "OK"},
            New With {.Board = "00 84 00", .Status = Main.Status_Ch1, .Text = "(Open)"},
            New With {.Board = "00 88 00", .Status = Main.Status_Ch1, .Text = "(Load Short)"},
            New With {.Board = "00 81 00", .Status = Main.Status_Ch1, .Text = "(PVDD Short)"},
            New With {.Board = "00 82 00", .Status = Main.Status_Ch1, .Text = "(GND Short)"}}
        For Each Check In Cases
            Dim Values() As String = Check.Board.Split(" "c)
            SetBoard("6C 01 " & Values(0), "6C 02 " & Values(1), "6C 03 " & Values(2))
            ' UpdateDeviceStatus is private, so it is reached through reflection. True, True makes
            ' it read registers 1 to 3 from the board and refresh the frequency text.
            Main.GetType().GetMethod("UpdateDeviceStatus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Main, {True, True})
            Assert.Equal(Check.Text, Check.Status.Text)
        Next
    End Sub

    <Fact>
    Public Sub FailedReadTurnsTheI2CDotRed()
        Start("6C 02 00", "6C 03 01")
        ' Deleting the file makes the next read report no target attached, which the test expects
        ' to surface as a failed I2C read.
        IO.File.Delete(Board)
        Main.Tool_ReadFaultRegisters.PerformClick()
        Assert.Equal(Color.Red.ToArgb, DotColor(Main.Pic_I2C))
        Assert.Equal("Error - I2C Read Failed.  Check USB-to-I2C cable, EVM power, and /Standby state.", Main.StatusStripTextBox.Text)
    End Sub
End Class
