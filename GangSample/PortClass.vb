Imports System.IO.Ports
Public Class PortClass
    Private sp As SerialPort

    ''' <summary>
    ''' Frame terminator (character code 3): Recieved cuts the buffered text after each occurrence,
    ''' and the terminator stays at the end of each frame.
    ''' </summary>
    Private Const Deli As Char = Chr(&H3)

    'ポート名を取得
    Public Sub GetPortName(ByRef cmb As ComboBox)
        Try
            cmb.Items.Clear()
            cmb.Items.AddRange(SerialPort.GetPortNames)
            ' With no ports listed, setting index 0 throws, so the error box is shown.
            cmb.SelectedIndex = 0
        Catch ex As Exception
            MsgBox("ポート名取得失敗", , "エラー")
        End Try
    End Sub

    'ポートを開く
    Public Sub Open(ByRef sp As SerialPort, ByRef cmb As ComboBox)
        Try
            ' Stores the caller's port, so Open must run before Close, Write and Recieved use it.
            Me.sp = sp

            ' An open port is closed first because PortName can only be changed while the port is
            ' closed.
            If sp.IsOpen Then sp.Close()
            If Not sp.IsOpen Then
                sp.PortName = cmb.Text
                sp.Open()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    'ポートを閉じる
    Public Sub Close()
        Try
            If sp.IsOpen Then sp.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    'シリアルポート書き込み
    Public Sub Write(text As String)
        Dim len As Integer = text.Length

        If IsNothing(sp) Then Throw New NullReferenceException
        If Not sp.IsOpen Then Throw New InvalidOperationException
        If len <= 0 Then Throw New Exception

        sp.Write(text)
        ' WriteEnd is raised only after sp.Write returns without throwing.
        WriteEvent(text)
    End Sub

    Public Sub Write(chr As Char())
        Dim len As Integer = chr.Length

        If IsNothing(sp) Then Throw New NullReferenceException
        If Not sp.IsOpen Then Throw New InvalidOperationException
        If len <= 0 Then Throw New Exception

        Try
            sp.Write(chr)
        Catch ex As Exception
            Throw
        End Try

        WriteEvent(chr)
    End Sub

    '送信完了イベント
    Public Event WriteEnd(sender As Object, e As SendEventArgs)
    Private Sub WriteEvent(data As String)
        Dim ea As New SendEventArgs()
        ea.Data = data
        RaiseEvent WriteEnd(Me, ea)
    End Sub
    Public Class SendEventArgs
        Inherits EventArgs
        Public Property Data As String
    End Class

    '受信処理
    Dim buffer As String
    Public Sub Recieved()
        Dim str As String

        buffer += sp.ReadExisting()
        While (buffer.Contains(Deli))
            Dim idx As Integer
            ' InStr is 1-based, so idx counts the terminator. For "AB" + Deli + "C", idx is 3, str
            ' is "AB" + Deli, and buffer becomes "C".
            idx = InStr(buffer, Deli)

            str = buffer.Substring(0, idx)
            RecieveEvent(str)

            If idx = buffer.Length Then
                buffer = ""
            Else
                buffer = buffer.Substring(InStr(buffer, Deli))
            End If

            ' Reads again inside the loop, so frames that arrived while events ran are also split.
            buffer += sp.ReadExisting()
        End While

    End Sub

    Public Event RecieveEnd(sender As Object, e As RecieveEventArgs)
    Private Sub RecieveEvent(data As String)
        Dim ea As New RecieveEventArgs()
        ea.Data = data
        RaiseEvent RecieveEnd(Me, ea)
    End Sub
    Public Class RecieveEventArgs
        Inherits EventArgs
        Public Property Data As String
    End Class


End Class
