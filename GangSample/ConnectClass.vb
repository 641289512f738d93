''' <summary>
''' Builds gang commands for the enabled, checked ISP ports and writes them to the serial port, then
''' routes each received reply back to the matching terminal ports. Both methods work on the
''' TerminalList and sp given to the constructor. FileName, CheckSum and Param should be set before
''' SendCommand, because each call builds a new CommandClass from them. RecieveCommand moves itself
''' onto the UI thread before it touches the text box or the port states. Replies are matched by the
''' same box and port bitmasks that SendCommand writes.
''' </summary>
Public Class ConnectClass
    Dim TerminalList As TerminalClassList
    Private Property sp As PortClass
    Dim all As Boolean
    Public Property FileName As Boolean
    Public Property CheckSum As Boolean
    Public Property Param As Integer
    Sub New(ByRef term As TerminalClassList, ByRef Serial As PortClass)
        TerminalList = term
        sp = Serial
    End Sub
    ''' <summary>
    ''' コマンド送信
    ''' </summary>
    ''' <param name="command">コマンドEnum</param>
    Public Sub SendCommand(command As CommandClass.CommandList)
        ' Every command is collected first and written afterwards, so the first write that throws
        ' stops all the commands after it.
        Dim charlist As New List(Of Char())
        Dim com As New CommandClass(FileName, CheckSum)

        If command = CommandClass.CommandList.Detect Then
            ' Detect sends a single command with zero box and port masks instead of one command
            ' per port.
            charlist.Add(com.GetGangCommand(CommandClass.CommandList.Detect, 0, 0, 1, 0))
        Else
            For Each term In TerminalList
                For Each isp As ISPStateClass In term
                    If isp.Enabled Then
                        If isp.UseCheckBox.Checked Then
                            ' Port and box numbers of zero or less are skipped because they have
                            ' no bit position in the masks.
                            If isp.PortNum > 0 Then
                                If term.BoxNum > 0 Then
                                    Dim port As Integer = 0
                                    Dim box As Integer = 0
                                    ' Each number becomes a one-bit mask, e.g. port 3 gives 2^2 =
                                    ' 4 and box 2 gives 2, so each command targets exactly one
                                    ' port.
                                    port = CInt(2 ^ (isp.PortNum - 1))
                                    box = CInt(2 ^ (term.BoxNum - 1))
                                    charlist.Add(com.GetGangCommand(command, box, port, Convert.ToInt32(isp.PageNumericUpDown.Value), Param))
                                End If
                            End If
                        End If
                    End If
                Next
            Next
        End If
        Try
            charlist.ForEach(Sub(c As Char())
                                 sp.Write(c)
                             End Sub)
        Catch ex As System.NullReferenceException
            MessageBox.Show("ポートが開いていません。")
        Catch ex2 As InvalidOperationException
            MessageBox.Show("ポートが開いていません。")
        Catch e As Exception
            MessageBox.Show(e.Message)
        End Try
    End Sub
    ''' <summary>
    ''' 文字列に変換した受信データを渡す
    ''' </summary>
    ''' <param name="recieve">受信データコマンド</param>
    ''' <param name="ctrl">invoke必要なコントロール</param>
    ''' <param name="rxtext">受信テキストボックス(invoke不要)</param>
    Private Delegate Sub Delegate_Recieve_Command(recieve As String, ctrl As Control, rxtext As TextBox)
    Public Sub RecieveCommand(recieve As String, ctrl As Control, rxtext As TextBox)
        ' Invoke re-enters this method on the control's thread, so the Else branch always runs on
        ' the UI thread.
        If (ctrl.InvokeRequired) Then
            Try
                ctrl.Invoke(New Delegate_Recieve_Command(AddressOf RecieveCommand), recieve, ctrl, rxtext)
            Catch e As Exception
                MessageBox.Show("受信異常です。")
            End Try

        Else
            rxtext.AppendText(CommandClass.Ascii2Text(recieve))

            Dim data As String = ""
            Dim box As Integer
            Dim port As Integer
            Dim errorcode As Char
            Try
                ' Fills data, box, port and errorcode by reference. A malformed reply is logged
                ' and dropped.
                CommandClass.GangRecieveToCommand(recieve, data, box, port, errorcode)
            Catch f As CommandClass.FormatDifferentException
                rxtext.AppendText("受信フォーマット異常です。" & vbCrLf)
                Exit Sub
            Catch s As CommandClass.SumDifferentException
                rxtext.AppendText("受信サム値異常です。" & vbCrLf)
                Exit Sub
            Catch c As CommandClass.PortNumberOutOfRangeException
                rxtext.AppendText("受信ポート番号が範囲外です。" & vbCrLf)
                Exit Sub
            End Try
            Dim err As New System.Text.StringBuilder
            ' The device's error bits are 1 for format, 2 for sum, 4 for port and 8 for
            ' uninitialized. For example, a value of 9 logs both the format and the uninitialized
            ' lines.
            If (AscW(errorcode) And 1) <> 0 Then
                err.AppendLine("送信フォーマット異常です。")
            End If
            If (AscW(errorcode) And 2) <> 0 Then
                err.AppendLine("送信サム値異常です。")
            End If
            If (AscW(errorcode) And 4) <> 0 Then
                err.AppendLine("送信ポート番号異常です。")
            End If
            If (AscW(errorcode) And 8) <> 0 Then
                err.AppendLine("未初期化状態です。")
                rxtext.AppendText(err.ToString)
                Exit Sub
            End If
            ' Any error bit stops the reply from reaching the ports.
            If err.Length > 0 Then
                rxtext.AppendText(err.ToString)
                Exit Sub
            End If
            For Each term In TerminalList
                ' A reply with zero box and zero port is a detect answer. Its first character is
                ' read as a box count, e.g. data "3…" enables every port in boxes 1 to 3.
                If box = 0 AndAlso port = 0 AndAlso data.Length > 0 Then
                    If term.BoxNum <= CInt(data.Substring(0, 1)) Then
                        For Each isp As ISPStateClass In term
                            isp.Enabled = True
                        Next
                    End If

                Else
                    For Each isp As ISPStateClass In term
                        ' Otherwise each port whose box bit and port bit are both set receives the
                        ' data, so one reply can reach several ports.
                        If (CInt(2 ^ (term.BoxNum - 1)) And box) <> 0 Then
                            If (CInt(2 ^ (isp.PortNum - 1)) And port) <> 0 Then
                                isp.Recieve(data, CommandClass.ISPComCheck(data))
                            End If
                        End If
                    Next
                End If
            Next
        End If
    End Sub


End Class
