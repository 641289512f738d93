''' <summary>
''' The gang line format: command frame STX BB PP text SS ETX, reply frame STX BB PP E text SS ETX.
''' BB and PP are the box and port bit masks, SS the sum of the chars from BB to the end of text,
''' all as upper case hex.
''' </summary>
Public Class CommandClass
    Private Const STX As Char = ChrW(2)
    Private Const ETX As Char = ChrW(3)

    ''' <summary>
    ''' Same order as the command combo box, whose index is cast to it; Detect is last.
    ''' </summary>
    Public Enum CommandList
        SelectPage
        Write
        PageWrite
        Abort
        VerifyEnable
        VerifyDisable
        Verify
        CheckSum
        SetBaudRate
        UserCommand
        Detect
    End Enum

    Private _FileName As Boolean
    Private _CheckSum As Boolean
    Private _UserText As UserTextBoxClasas

    Public Sub New(ByVal FileName As Boolean, ByVal CheckSum As Boolean, Optional ByVal userText As UserTextBoxClasas = Nothing)
        _FileName = FileName
        _CheckSum = CheckSum
        _UserText = userText
    End Sub

#Region " 送信 "
    Public Function GetGangCommand(ByVal command As CommandList, ByVal box As Integer, ByVal port As Integer,
                                   ByVal page As Integer, ByVal param As Integer) As Char()
        Dim text As String
        Select Case command
            Case CommandList.SelectPage
                text = "#P" & page.ToString("00") & Options()
            Case CommandList.Write
                text = "#R" & Options()
            Case CommandList.PageWrite
                text = "#W" & page.ToString("00") & Options()
            Case CommandList.Abort
                text = "#A"
            Case CommandList.VerifyEnable
                text = "#V1"
            Case CommandList.VerifyDisable
                text = "#V0"
            Case CommandList.Verify
                text = "#VP" & page.ToString("00")
            Case CommandList.CheckSum
                text = "#SUM" & page.ToString("00")
            Case CommandList.SetBaudRate
                text = "#COM" & param
            Case CommandList.UserCommand
                text = _UserText.Text
            Case Else ' Detect
                text = "#D"
        End Select

        Dim body As String = box.ToString("X2") & port.ToString("X2") & text
        Return (STX & body & Sum(body).ToString("X2") & ETX).ToCharArray
    End Function

    '(*1) のコマンドのオプション
    Private Function Options() As String
        Return If(_FileName, "F", "") & If(_CheckSum, "S", "")
    End Function

    Private Shared Function Sum(ByVal body As String) As Integer
        Dim total As Integer = 0
        For Each c As Char In body
            total += AscW(c)
        Next
        Return total And &HFF
    End Function

    Private Shared Function ReadHex(ByVal text As String, ByVal index As Integer, ByRef value As Integer) As Boolean
        Return Integer.TryParse(text.Substring(index, 2), Globalization.NumberStyles.AllowHexSpecifier, Nothing, value)
    End Function

    Public Class ISPCommand
        Public Property Box As Integer
        Public Property Port As Integer
        Public Property Text As String
    End Class

    ''' <summary>
    ''' The box mask, port mask and text of a command frame this class built.
    ''' </summary>
    Public Shared Function GetISPCommandFromGangCommand(ByVal gang As String) As ISPCommand
        Dim com As New ISPCommand
        ReadHex(gang, 1, com.Box)
        ReadHex(gang, 3, com.Port)
        com.Text = gang.Substring(5, gang.Length - 8)
        Return com
    End Function

    ''' <summary>
    ''' The text, with the box and port numbers of the masks' lowest set bits (0 for a mask of 0).
    ''' </summary>
    Public Shared Function GetISPCommandFromGangCommand(ByVal gang As String, ByRef BoxID As Integer, ByRef PortID As Integer) As String
        Dim com As ISPCommand = GetISPCommandFromGangCommand(gang)
        BoxID = LowestBit(com.Box)
        PortID = LowestBit(com.Port)
        Return com.Text
    End Function

    Private Shared Function LowestBit(ByVal mask As Integer) As Integer
        For i As Integer = 1 To 8
            If (mask And (1 << (i - 1))) <> 0 Then Return i
        Next
        Return 0
    End Function
#End Region

#Region " 受信 "
    Public Class FormatDifferentException : Inherits Exception
    End Class
    Public Class SumDifferentException : Inherits Exception
    End Class
    Public Class PortNumberOutOfRangeException : Inherits Exception
    End Class

    ''' <summary>
    ''' Takes one reply frame apart into its text, box mask, port mask and error flag char.
    ''' </summary>
    Public Shared Sub GangRecieveToCommand(ByVal recieve As String, ByRef text As String, ByRef box As Integer,
                                           ByRef port As Integer, ByRef err As Char)
        Dim sumValue As Integer
        If recieve.Length < 9 OrElse recieve(0) <> STX OrElse recieve(recieve.Length - 1) <> ETX OrElse
            Not ReadHex(recieve, 1, box) OrElse Not ReadHex(recieve, 3, port) OrElse Not ReadHex(recieve, recieve.Length - 3, sumValue) Then
            Throw New FormatDifferentException
        End If
        If Sum(recieve.Substring(1, recieve.Length - 4)) <> sumValue Then
            Throw New SumDifferentException
        End If
        If port > &HF Then
            Throw New PortNumberOutOfRangeException
        End If
        err = recieve(5)
        text = recieve.Substring(6, recieve.Length - 9)
    End Sub

    Public Shared Function ISPComCheck(ByVal text As String) As ISPStateClass.State
        If text.StartsWith("OK") Then Return ISPStateClass.State.OK
        If text.StartsWith("NG") Then Return ISPStateClass.State.NG
        If text.StartsWith("BUSY") Then Return ISPStateClass.State.Busy
        Return ISPStateClass.State.Err
    End Function
#End Region

    ''' <summary>
    ''' Shows each control char as &lt;STX&gt;, &lt;ETX&gt;, &lt;CR&gt;, &lt;LF&gt; or &lt;hh&gt;, with a
    ''' line break after each &lt;ETX&gt; so each frame takes a line of a log.
    ''' </summary>
    Public Shared Function Ascii2Text(ByVal text As String) As String
        Dim sb As New System.Text.StringBuilder
        For Each c As Char In text
            Select Case c
                Case STX
                    sb.Append("<STX>")
                Case ETX
                    sb.Append("<ETX>").Append(vbCrLf)
                Case vbCr
                    sb.Append("<CR>")
                Case vbLf
                    sb.Append("<LF>")
                Case Is < " "c
                    sb.Append("<" & AscW(c).ToString("X2") & ">")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString
    End Function
End Class
