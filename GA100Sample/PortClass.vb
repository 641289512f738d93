''' <summary>
''' Wraps a serial port for sending text and splitting received text into frames. Open must run
''' first: it stores the caller's SerialPort, which Write, Recieved and Close all use, and reopens
''' it under the name chosen in a combo box. Write sends text and then raises WriteEnd with it.
''' Recieved collects incoming characters in a buffer and raises RecieveEnd once for each frame
''' ending in the terminator character.
''' </summary>
Public Class PortClass
    Private sp As IO.Ports.SerialPort
    Private Const Deli As Char = ChrW(3)

#Region " 共通 "
    Public Function GetPortName() As String()
        Dim connected As New List(Of String)(System.IO.Ports.SerialPort.GetPortNames)
        ' Sorting by length first puts "COM2" before "COM10", which plain text order would
        ' reverse.
        Dim list = From conname As String In connected Order By conname.Length, conname
        Return list.ToArray
    End Function

    Public Sub Open(ByRef sp As IO.Ports.SerialPort, ByRef cmb As ComboBox)
        Try
            ' The stored port is the one Write, Recieved and Close act on afterwards.
            Me.sp = sp
            ' The port name can only be changed on a closed port, so an open one is closed first.
            If (sp.IsOpen) Then
                sp.Close()
            End If

            If sp.IsOpen = False Then
                sp.PortName = cmb.Text
                sp.Open()
            End If

        Catch ex As Exception
            ' The error is shown to the user and then rethrown so the caller also learns the open
            ' failed.
            MsgBox(ex.Message)
            Throw
        End Try
    End Sub

    Public Sub Close()
        Try
            ' Does nothing when Open was never called, since the null-conditional yields Nothing,
            ' which If treats as False.
            If sp?.IsOpen Then
                sp.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region " 送信 "
    Public Sub Write(ByVal text As String)
        Dim len As Integer = text.Length
        If IsNothing(sp) Then
            Throw New NullReferenceException
        End If
        If sp.IsOpen = False Then
            Throw New InvalidOperationException
        End If
        ' Empty text is rejected with a plain Exception, after the port checks.
        If len <= 0 Then
            Throw New Exception
        End If
        sp.Write(text)

        ' Raised only after the port accepted the write, so handlers see exactly what was sent.
        WriteEvent(text)
    End Sub

    Public Sub Write(ByVal chr() As Char)
        Dim len As Integer = chr.Length
        If IsNothing(sp) Then
            Throw New NullReferenceException
        End If
        If sp.IsOpen = False Then
            Throw New InvalidOperationException
        End If
        If len <= 0 Then
            Throw New Exception
        End If
        Try
            sp.Write(New String(chr))
        Catch ex As Exception
            Throw
        End Try

        WriteEvent(New String(chr))
    End Sub


    Public Event WriteEnd(ByVal sender As Object, ByVal e As SendEventArgs)
    Private Sub WriteEvent(ByVal data As String)
        Dim arg As New SendEventArgs
        arg.Data = data
        '今まで渡された文字列を返す
        RaiseEvent WriteEnd(Me, arg)
    End Sub

    Public Class SendEventArgs : Inherits EventArgs
        Public Property Data As String
    End Class
#End Region

#Region " 受信 "
    Private buffer As String

    Public Sub Recieved()
        ' Text arriving without a terminator stays in the buffer and is completed by later calls.
        buffer &= sp.ReadExisting

        '終端文字まであればそこまでをデータとする
        Do While buffer.Contains(Deli)
            Dim data As String

            '終端文字までを切り落とし
            Dim index As Integer = InStr(buffer, Deli)
            data = buffer.Substring(0, index)
            RecieveEvent(data)

            '切り落とした文字は削除
            If index = buffer.Length Then
                buffer = ""
            Else
                buffer = buffer.Substring(InStr(buffer, Deli))
            End If

            ' Reading again inside the loop picks up characters that arrived while the event
            ' handlers ran.
            buffer &= sp.ReadExisting
        Loop
    End Sub

    Public Event RecieveEnd(ByVal sender As Object, ByVal e As RecieveEventArgs)
    Private Sub RecieveEvent(ByVal data As String)
        Dim arg As New RecieveEventArgs
        arg.Data = data
        '今まで渡された文字列を返す
        RaiseEvent RecieveEnd(Me, arg)
    End Sub

    Public Class RecieveEventArgs : Inherits EventArgs
        Public Property Data As String
    End Class
#End Region
End Class
