''' <summary>
''' Drives the windows the main form opens from its menu: the poll-rate entry, the About window and
''' the help links. The rate dialog is modal and blocks PerformClick, so AnswerRate answers it from
''' inside the dialog's own message loop.
''' </summary>
Public Class DialogTests
    Inherits FormTest

    ' Answers the Rate dialog from its own modal loop: types Entry and presses the button
    Private Sub AnswerRate(ByVal Entry As String, ByVal Pressed As Func(Of Form_Dialog, Button))
        Dim Dialog As Form_Dialog = TAS5421_GUI.My.MyProject.Forms.Form_Dialog
        ' A Windows Forms timer ticks on the message loop that the modal dialog runs, so its
        ' handler can fill the box and press a button while PerformClick below is still blocked.
        Using Answer As New Timer With {.Interval = 10}
            AddHandler Answer.Tick, Sub()
                                        ' Stopped first so the dialog is answered only once.
                                        Answer.Stop()
                                        Dialog.Dialog_TextBox.Text = Entry
                                        Pressed(Dialog).PerformClick()
                                    End Sub
            Answer.Start()
            Main.Tool_PollRate.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub RateSetsThePollingInterval()
        Start("6C 02 84", "6C 03 01")
        AnswerRate("1000", Function(Dialog) Dialog.OK_Button)
        Assert.Equal("Enter Poll Rate (mS)", TAS5421_GUI.My.MyProject.Forms.Form_Dialog.Dialog_Label.Text)
        Assert.Equal(1000, Main.Timer_Status.Interval)
        Assert.Equal("Rate (1000 mS)", Main.Tool_PollRate.Text)
    End Sub

    <Fact>
    Public Sub RateRefusesAnOutOfRangeEntryAndCancelKeepsIt()
        Start("6C 02 84", "6C 03 01")
        ' 100 ms is below the allowed 200 to 5000 range, so it is refused. The later Cancel answer
        ' then keeps the 250 ms interval that the test expects from the start.
        AnswerRate("100", Function(Dialog) Dialog.OK_Button)
        Assert.Equal("Invalid Polling Rate, must be a number in mS between 200-5000", Main.StatusStripTextBox.Text)
        AnswerRate("1000", Function(Dialog) Dialog.Cancel_Button)
        Assert.Equal(250, Main.Timer_Status.Interval)
        Assert.Equal("Rate (250 mS)", Main.Tool_PollRate.Text)
    End Sub

    <Fact>
    Public Sub AboutDisablesTheMainFormUntilItCloses()
        Start("6C 02 84", "6C 03 01")
        Main.Tool_About.PerformClick()
        Dim About As Form_Help = TAS5421_GUI.My.MyProject.Forms.Form_Help
        Assert.True(About.Visible)
        Assert.Contains("TAS5421 EVM GUI", About.Message.Text)
        ' The main form is expected to stay disabled while About is open, and to be enabled again
        ' whether About closes by its button or by Close.
        Assert.False(Main.Enabled)

        About.OK_Button.PerformClick()
        Assert.True(Main.Enabled)

        Main.Tool_About.PerformClick()
        Assert.False(Main.Enabled)
        TAS5421_GUI.My.MyProject.Forms.Form_Help.Close()
        Assert.True(Main.Enabled)
    End Sub

    <Fact>
    Public Sub HelpLinksOpenNothingForThisDevice()
        Start("6C 02 84", "6C 03 01")
        ' For this device every help link is an empty string, so each item is expected to open
        ' nothing and leave the form enabled.
        Main.Tool_EVMUsersGuide.PerformClick()
        Main.Tool_DeviceWebpage.PerformClick()
        Main.Tool_GUIUpdate.PerformClick()
        Assert.True(Main.Enabled)
    End Sub
End Class
