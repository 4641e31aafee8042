' STAND-IN for the USB-to-I2C adapter library and the evaluation board behind it, which can't be
' had here. It acts as the adapter with a board attached and keeps the board's registers in a plain
' text file, named by the environment variable USBTOI2C_BOARD: one line a register, I2C address,
' sub-address and value in hex, e.g. "6C 01 80". While the file is missing the cable is out.
Public Class USBtoI2C

    Private BoardFile As String

    Public Sub register()
        BoardFile = Environment.GetEnvironmentVariable("USBTOI2C_BOARD")
    End Sub

    Public Function targetAttached() As Boolean
        Return Not String.IsNullOrEmpty(BoardFile) AndAlso IO.File.Exists(BoardFile)
    End Function

    Public Function ReadIICData(ByVal DevAddr As Byte, ByVal SubAddr As Integer, ByVal Count As Integer, ByVal Data() As Byte) As String
        If Not targetAttached() Then Return "no target attached"
        Dim Board As Dictionary(Of String, Byte) = ReadBoard()

        ' A register that the file doesn't hold reads 00
        For i = 0 To Count - 1
            Board.TryGetValue(RegisterKey(DevAddr, SubAddr + i), Data(i))
        Next
        Return "success"
    End Function

    Public Function WriteIICData(ByVal DevAddr As Byte, ByVal SubAddr As Integer, ByVal Count As Integer, ByVal Data() As Byte) As String
        If Not targetAttached() Then Return "no target attached"
        Dim Board As Dictionary(Of String, Byte) = ReadBoard()

        For i = 0 To Count - 1
            Board(RegisterKey(DevAddr, SubAddr + i)) = Data(i)
        Next
        IO.File.WriteAllLines(BoardFile, Board.Select(Function(Reg) Reg.Key & " " & Reg.Value.ToString("X2")))
        Return "success"
    End Function

    Private Function ReadBoard() As Dictionary(Of String, Byte)
        Dim Board As New Dictionary(Of String, Byte)
        For Each Line In IO.File.ReadAllLines(BoardFile)
            Dim Fields() As String = Line.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            If Fields.Length = 3 Then
                Board(RegisterKey(Convert.ToByte(Fields(0), 16), Convert.ToInt32(Fields(1), 16))) = Convert.ToByte(Fields(2), 16)
            End If
        Next
        Return Board
    End Function

    Private Function RegisterKey(ByVal DevAddr As Byte, ByVal SubAddr As Integer) As String
        Return DevAddr.ToString("X2") & " " & SubAddr.ToString("X2")
    End Function
End Class
