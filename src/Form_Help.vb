''' <summary>
''' The About box. Help > About disables the main form while it shows, so closing it, by OK or by
''' its close box, gives the main form back.
''' </summary>
Public Class Form_Help

    Private Sub Form_Help_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Message.Text = My.Application.Info.ProductName & vbCrLf & "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

    Private Sub Form_Help_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form_Main.Enabled = True
    End Sub
End Class
