''' <summary>
''' The designer part supplies the prompt label, the entry box and the OK and Cancel buttons.
''' </summary>
Public Class Form_Dialog

End Class
