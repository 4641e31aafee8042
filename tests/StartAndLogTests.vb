''' <summary>
''' Checks what the main form shows right after Start, then works the log menu. The log menu tests
''' cover resizing the window, clearing the log when the log is turned back on, hiding read traffic,
''' and clearing the log by hand.
''' </summary>
Public Class StartAndLogTests
    Inherits FormTest

    <Fact>
    Public Sub StartShowsProductAndFaultRegisterDetail()
        Start("6C 02 84", "6C 03 01")

        Assert.Equal("TAS5421 EVM GUI", Main.Text)
        Assert.Equal("Fault Register  (0x01, Read-Only)", Main.Reg_Detail_Frame.Text)
        Assert.Equal("Over Temperature Shutdown", Main.Check_D7.Text)
        Assert.Equal("Load Diagnostics Fault", Main.Check_D2.Text)
        Assert.Equal("Reserved", Main.Check_D0.Text)
        ' Reserved bits are labelled but cannot be toggled.
        Assert.False(Main.Check_D0.Enabled)
    End Sub

    <Fact>
    Public Sub LogMenuSizesClearsAndFiltersTheLog()
        Start("6C 02 84", "6C 03 01")
        Main.Tool_ReadAllRegisters.PerformClick()
        Assert.Contains("R 0x02 - 0x84", Main.Text_I2C.Text)

        ' The first toggle narrows the form to hide the log. The second widens it again, and the
        ' log comes back empty.
        Main.Tool_LogEnabled.PerformClick()
        Assert.Equal(675, Main.Width)
        Main.Tool_LogEnabled.PerformClick()
        Assert.Equal(950, Main.Width)
        Assert.Equal("", Main.Text_I2C.Text)

        ' With reads hidden, reading all registers logs only its header.
        Main.Tool_ShowI2CReads.PerformClick()
        Main.Tool_ReadAllRegisters.PerformClick()
        Assert.Equal("** READ ALL REGISTERS **" & vbCrLf & vbCrLf, Main.Text_I2C.Text)

        Main.Tool_ClearI2CLog.PerformClick()
        Assert.Equal("", Main.Text_I2C.Text)
    End Sub
End Class
