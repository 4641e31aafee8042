''' <summary>
''' Drives the main form through its register panel: clicking a register's value box or label,
''' typing hex into control register 0x03, ticking bit boxes, and cancelling or leaving with bad
''' input. Each test first calls Start, and the checks expect register 0x02 to read 0x84 and
''' register 0x03 to read 0x01. The last test checks the hex, binary and range-clamping helpers of
''' Utility_Functions directly.
''' </summary>
Public Class RegisterTests
    Inherits FormTest

    Private Shared ReadOnly LeftClick As New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)

    <Fact>
    Public Sub ClickingARegisterShowsItsReadOnlyBits()
        Start("6C 02 84", "6C 03 01")
        ' Clicking reg1 first moves the detail frame away, so each pass proves that both the value
        ' box and its label bring register 0x02 back. 0x84 is 10000100, so D7 and D2 are set and
        ' D0 is clear.
        For Each Clicked As Control In {Main.reg2, Main.lbl_reg2}
            Raise(Main.reg1, "OnMouseClick", LeftClick)
            Raise(Clicked, "OnMouseClick", LeftClick)
            Assert.Equal("Status and Diag Register  (0x02, Read-Only)", Main.Reg_Detail_Frame.Text)
            Assert.Equal("Play Mode", Main.Check_D7.Text)
            Assert.Equal("Open Load", Main.Check_D2.Text)
            Assert.True(Main.Check_D7.Checked And Main.Check_D2.Checked And Not Main.Check_D0.Checked)
            Assert.False(Main.Check_D7.AutoCheck)
        Next
    End Sub

    <Fact>
    Public Sub TypingTheControlRegisterChecksItsBits()
        Start("6C 02 84", "6C 03 01")
        Main.reg3.Text = "A5"

        ' The query is deferred, so each ToArray reads the check boxes again. The arrays list D0
        ' first: A5 is 10100101, giving D0, D2, D5 and D7.
        Dim Bits = From Bit In {Main.Check_D0, Main.Check_D1, Main.Check_D2, Main.Check_D3, Main.Check_D4, Main.Check_D5, Main.Check_D6, Main.Check_D7} Select Bit.Checked
        Assert.Equal({True, False, True, False, False, True, False, True}, Bits.ToArray)
        Assert.True(Main.Apply_Ctl_Changes.Enabled And Main.Cancel_Ctl_Changes.Enabled)

        ' One digit reads as its low nibble
        Main.reg3.Text = "5"
        ' "5" becomes 0101, so only D0 and D2 stay set and the upper nibble clears.
        Assert.Equal({True, False, True, False, False, False, False, False}, Bits.ToArray)
    End Sub

    <Fact>
    Public Sub CheckingABitChangesTheControlRegister()
        Start("6C 02 84", "6C 03 01")
        Raise(Main.reg3, "OnMouseClick", LeftClick)
        ' Setting D7 on the value 0x01 gives 10000001, which is 0x81.
        Raise(Main.Check_D7, "OnClick")
        Assert.Equal("81", Main.reg3.Text)
    End Sub

    <Fact>
    Public Sub CancelPutsBackTheValueLastRead()
        Start("6C 02 84", "6C 03 01")
        Main.reg3.Text = "C2"
        Main.Cancel_Ctl_Changes.PerformClick()
        ' Cancel restores the 0x01 read at Start, not the typed C2, and disables both buttons.
        Assert.Equal("01", Main.reg3.Text)
        Assert.False(Main.Apply_Ctl_Changes.Enabled Or Main.Cancel_Ctl_Changes.Enabled)
    End Sub

    <Fact>
    Public Sub ControlRegisterRefusesAValueThatIsNotTwoHexDigits()
        Start("6C 02 84", "6C 03 01")
        ' "5G" has a non-hex digit and "A" is one digit short. Leaving the box must show the error
        ' and keep the focus on reg3.
        For Each Typed In {"5G", "A"}
            Main.reg3.Text = Typed
            Raise(Main.reg3, "OnLeave")
            Assert.Equal("Error - Control Registers must have valid hex value (0x00 - 0xFF)", Main.StatusStripTextBox.Text)
            Assert.Same(Main.reg3, Main.ActiveControl)
            Assert.False(Main.Apply_Ctl_Changes.Enabled)
        Next

        ' A third digit typed after two is not taken
        Main.reg3.Text = "C1"
        Main.reg3.Select(2, 0)
        ' &H102 is WM_CHAR. With the caret after both digits, the typed 5 would become a third
        ' character.
        Raise(Main.reg3, "WndProc", Message.Create(Main.reg3.Handle, &H102, New IntPtr(AscW("5"c)), IntPtr.Zero))
        Assert.Equal("C1", Main.reg3.Text)
    End Sub

    <Fact>
    Public Sub ShortOrInvalidControlRegisterDoesNotEndTheProgram()
        ' Ticking with a one-digit or empty control value must leave the channel status as the
        ' first tick set it.
        Start("6C 01 00", "6C 02 80", "6C 03 42")
        Tick()
        Main.reg3.Text = "5"
        Tick()
        Assert.Equal("Playing @ 20dB", Main.Status_Ch1.Text)
        Main.reg3.Text = ""
        Tick()
        Assert.Equal("Playing @ 20dB", Main.Status_Ch1.Text)

        ' A non-hex value left in reg3 must not stop a fault read or close the form.
        Main.reg3.Text = "G1"
        Main.Button_ReadFaults.PerformClick()
        Assert.Equal("500kHz", Main.Status_Fsw.Text)
        Assert.False(Main.IsDisposed)
    End Sub

    <Fact>
    Public Sub UtilityConversionsAndChecks()
        Assert.Equal("10100101", Utility_Functions.HexStringToBinString("A5"))
        ' Lowercase input yields only "0101" here, so the helper's result depends on the case of
        ' the hex letters.
        Assert.Equal("0101", Utility_Functions.HexStringToBinString("a5"))
        ' The result is padded to two hex digits.
        Assert.Equal("05", Utility_Functions.BinStringToHexString("00000101"))
        Assert.Equal("A5", Utility_Functions.BinStringToHexString("10100101"))

        Assert.True(Utility_Functions.StringIsHex("1F"))
        Assert.False(Utility_Functions.StringIsHex("G1"))
        Assert.False(Utility_Functions.StringIsHex("&H1F"))
        Assert.False(Utility_Functions.StringIsHex(""))

        Dim Entry As String = "1000"
        ' Entry is passed by reference. An out-of-range value returns False and is clamped to the
        ' nearer bound, unless the fourth argument is False.
        Assert.True(Utility_Functions.ValidIntegerTextEntry(Entry, 200, 5000))
        Entry = "100"
        Assert.False(Utility_Functions.ValidIntegerTextEntry(Entry, 200, 5000))
        Assert.Equal("200", Entry)
        Entry = "6000"
        Assert.False(Utility_Functions.ValidIntegerTextEntry(Entry, 200, 5000))
        Assert.Equal("5000", Entry)
        Entry = "6000"
        Assert.False(Utility_Functions.ValidIntegerTextEntry(Entry, 200, 5000, False))
        Assert.Equal("6000", Entry)
        ' The value is too large for a 32-bit integer, yet it is still clamped to the upper bound.
        Entry = "99999999999"
        Assert.False(Utility_Functions.ValidIntegerTextEntry(Entry, 200, 5000))
        Assert.Equal("5000", Entry)
        Entry = "abc"
        Assert.False(Utility_Functions.ValidIntegerTextEntry(Entry, 200, 5000))

        Entry = "1F"
        Assert.True(Utility_Functions.ValidHexTextEntry(Entry, 0, 255))
        Entry = "1FF"
        ' 0x1FF is 511, which is above 255, so the entry becomes FF.
        Assert.False(Utility_Functions.ValidHexTextEntry(Entry, 0, 255))
        Assert.Equal("FF", Entry)
        Entry = "FFFFFFFFFFFFFFFFF"
        Assert.False(Utility_Functions.ValidHexTextEntry(Entry, 0, 255))
    End Sub
End Class
