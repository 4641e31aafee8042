Namespace My

    ' Starts the program on Form_Main through the application framework (MyType WindowsForms).
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.TAS5421_GUI.Form_Main
        End Sub
    End Class
End Namespace
