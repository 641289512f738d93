' Stand-in for the gang controller on the far end of the serial line: 2 boxes of 4 ISP writer
' ports. It answers each command frame with one reply frame, as ../shared/PROTOCOL.md sets out,
' and calls none of the programs' classes.
Namespace Global.Stubs
    Public Class GangDevice
        Private Const STX As Char = ChrW(2)
        Private Const ETX As Char = ChrW(3)
        Private Const Boxes As Integer = 2
        Private Shared ReadOnly Known As String() = {"#P", "#R", "#W", "#A", "#V", "#SUM", "#COM", "#D"}
        Private Initialized As Boolean

        Public Function Answer(ByVal frame As String) As String
            Dim box, port, sum As Integer
            If frame.Length < 8 OrElse frame(0) <> STX OrElse frame(frame.Length - 1) <> ETX OrElse
                Not ReadHex(frame, 1, box) OrElse Not ReadHex(frame, 3, port) OrElse Not ReadHex(frame, frame.Length - 3, sum) Then
                Return Reply(0, 0, 1, "")
            End If
            If SumOf(frame.Substring(1, frame.Length - 4)) <> sum Then Return Reply(box, port, 2, "")

            Dim text As String = frame.Substring(5, frame.Length - 8)
            If text = "#D" Then
                Initialized = True
                Return Reply(0, 0, 0, CStr(Boxes))
            End If
            Dim flags As Integer = If(port > &HF OrElse box = 0 OrElse port = 0, 4, 0) Or If(Initialized, 0, 8)
            If flags <> 0 Then Return Reply(box, port, flags, "")
            Return Reply(box, port, 0, If(Known.Any(Function(k) text.StartsWith(k)), "OK", "ERR"))
        End Function

        Private Shared Function Reply(ByVal box As Integer, ByVal port As Integer, ByVal flags As Integer, ByVal text As String) As String
            Dim body As String = box.ToString("X2") & port.ToString("X2") & ChrW(&H30 Or flags) & text
            Return STX & body & SumOf(body).ToString("X2") & ETX
        End Function

        Private Shared Function SumOf(ByVal body As String) As Integer
            Return body.Sum(Function(c) AscW(c)) And &HFF
        End Function

        Private Shared Function ReadHex(ByVal frame As String, ByVal index As Integer, ByRef value As Integer) As Boolean
            Return Integer.TryParse(frame.Substring(index, 2), Globalization.NumberStyles.AllowHexSpecifier, Nothing, value)
        End Function
    End Class
End Namespace
