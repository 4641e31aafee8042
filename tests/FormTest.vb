Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

' The board file is named by one process-wide variable, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts Form_Main as the program does, through its default instance, on a board file of the
''' test's own, and reaches the form's handlers through its controls.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly Board As String = IO.Path.GetTempFileName()
    Protected Main As Form_Main

    Protected Function Start(ParamArray Registers() As String) As Form_Main
        SetBoard(Registers)
        Environment.SetEnvironmentVariable("USBTOI2C_BOARD", Board)
        ' Run as a program, its own assembly is the entry assembly that My.Application.Info reads
        GetType(ApplicationBase).GetField("m_AssemblyInfo", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .SetValue(TAS5421_GUI.My.MyProject.Application, New AssemblyInfo(GetType(Form_Main).Assembly))
        Main = TAS5421_GUI.My.MyProject.Forms.Form_Main
        Main.Show()
        Return Main
    End Function

    Protected Sub SetBoard(ParamArray Registers() As String)
        IO.File.WriteAllLines(Board, Registers)
    End Sub

    ' Calls a control's protected On... method, as a user's action or the timer does
    Protected Shared Sub Raise(ByVal Target As Object, ByVal Method As String, Optional ByVal Args As Object = Nothing)
        Target.GetType().GetMethod(Method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {If(Args, EventArgs.Empty)})
    End Sub

    Protected Sub Tick()
        Raise(Main.Timer_Status, "OnTick")
    End Sub

    Protected Shared Function DotColor(ByVal Dot As PictureBox) As Integer
        Return CType(Dot.Image, Drawing.Bitmap).GetPixel(6, 6).ToArgb
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        TAS5421_GUI.My.MyProject.Forms.Form_Main = Nothing
        IO.File.Delete(Board)
    End Sub
End Class
