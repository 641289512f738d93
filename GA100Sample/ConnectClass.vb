' Builds gang-programmer commands from the boxes and ports selected on screen and writes them to
' the serial port, then decodes replies and routes them back to the port states. SendCommand sends
' Detect on its own; otherwise it sends either one command with combined box and port bit masks,
' when the all check box is on, or one command for each selected port. RecieveCommand moves itself
' onto the UI thread and echoes the raw reply. It then reports any error flags, and either enables
' detected boxes or hands the reply to each port whose box and port bits match. The terminal list,
' port, all controls and user text are shared references given to the constructor.
Imports System
Imports System.Collections.Generic

Public Class ConnectClass

    Private TerminalList As TerminalClassList
    Private all As AllClass

    Private Property sp As PortClass
    Private userText As UserTextBoxClasas

    ''' <summary>
    ''' FileName and CheckSum are read when SendCommand builds its CommandClass, so a change takes
    ''' effect on the next send; Param is the last argument of every non-Detect command.
    ''' </summary>
    Public Property FileName As Boolean
    Public Property CheckSum As Boolean
    Public Property Param As Integer

    Public Sub New(ByRef term As TerminalClassList, ByRef Serial As PortClass, ByRef all As AllClass, _
                   ByRef userText As UserTextBoxClasas)

        TerminalList = term
        sp = Serial
        Me.all = all
        Me.userText = userText
    End Sub

    Public Sub SendCommand(ByVal command As CommandClass.CommandList)

        Dim data As New List(Of Char())
        Dim cmd As New CommandClass(FileName, CheckSum, userText)

        If command = CommandClass.CommandList.Detect Then

            ' Detect ignores the selection and sends box 0, port 0, value 1; its reply is
            ' recognised in RecieveCommand by box and port both being 0.
            data.Add(cmd.GetGangCommand(CommandClass.CommandList.Detect, 0, 0, 1, 0))

        Else

            If all.check.Checked Then

                Dim port As Integer = 0
                Dim box As Integer = 0

                For Each Terminal As TerminalClass In TerminalList
                    For Each isp As ISPStateClass In Terminal
                        If isp.Exist AndAlso isp.UseCheckBox.Checked AndAlso isp.PortNum > 0 AndAlso Terminal.BoxNum > 0 Then

                            ' Masks are OR-ed separately: port 1 in box 1 plus port 3 in box 2
                            ' gives port 1 Or 4 = 5 and box 1 Or 2 = 3. If nothing qualifies, both
                            ' stay 0 and the command is still sent.
                            port = port Or CInt(2 ^ (isp.PortNum - 1))
                            box = box Or CInt(2 ^ (Terminal.BoxNum - 1))

                        End If
                    Next
                Next

                data.Add(cmd.GetGangCommand(command, box, port, Convert.ToInt32(all.numeric.Value), Param))

            Else

                For Each Terminal As TerminalClass In TerminalList
                    For Each isp As ISPStateClass In Terminal
                        If isp.Enabled AndAlso isp.UseCheckBox.Checked AndAlso isp.PortNum > 0 AndAlso Terminal.BoxNum > 0 Then
                            Dim port As Integer = 0
                            Dim box As Integer = 0

                            ' Single bits per port, e.g. port 3 in box 2 gives port 4 and box 2,
                            ' each with that port's own page value.
                            port = CInt(2 ^ (isp.PortNum - 1))
                            box = CInt(2 ^ (Terminal.BoxNum - 1))

                            data.Add(cmd.GetGangCommand(command, box, port, _
                                                     Convert.ToInt32(isp.PageNumericUpDown.Value), Param))
                        End If
                    Next
                Next

            End If

        End If


        Try
            ' Buffers are written in order; an exception leaves the rest unsent. Null-reference
            ' and invalid-operation errors both report that the port is not open.
            data.ForEach(Sub(c) sp.Write(c))

        Catch ex As System.NullReferenceException
            MessageBox.Show("ポートが開いていません。")
        Catch ex As System.InvalidOperationException
            MessageBox.Show("ポートが開いていません。")
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Public Sub RecieveCommand(ByVal recieve As String, ByVal ctrl As Control, ByVal rxtext As TextBox)

        ' スレッドセーフ
        If ctrl.InvokeRequired Then

            Try
                ' Re-calls this method on ctrl's thread with the same arguments, so the code below
                ' touches controls only on the UI thread.
                ctrl.Invoke(New Delegate_Recieve_Command(AddressOf RecieveCommand), New Object() {recieve, ctrl, rxtext})
            Catch ex As Exception
                MessageBox.Show("受信異常です。")
            End Try

        Else
            ' The raw reply is echoed before decoding, so malformed replies still show.
            rxtext.AppendText(CommandClass.Ascii2Text(recieve))

            Dim textrec As String = ""
            Dim box As Integer
            Dim port As Integer
            Dim error_state As Char

            Try
                ' Fills textrec, box, port and error_state by reference; a format, sum or
                ' port-range exception ends handling after a note in rxtext.
                CommandClass.GangRecieveToCommand(recieve, textrec, box, port, error_state)
            Catch ex As CommandClass.FormatDifferentException
                rxtext.AppendText("受信フォーマット異常です。" & vbCrLf)
                Exit Sub
            Catch ex As CommandClass.SumDifferentException
                rxtext.AppendText("受信サム値異常です。" & vbCrLf)
                Exit Sub
            Catch ex As CommandClass.PortNumberOutOfRangeException
                rxtext.AppendText("受信ポート番号が範囲外です。" & vbCrLf)
                Exit Sub
            End Try

            Dim SB As New System.Text.StringBuilder

            ' error_state is a bit set: 1 format, 2 sum, 4 port number, 8 uninitialised. A value
            ' of 9 prints the format and uninitialised lines. Flag 8 returns at once, and any
            ' other flag also stops routing.
            If (AscW(error_state) And 1) <> 0 Then
                SB.AppendLine("送信フォーマット異常です。")
            End If
            If (AscW(error_state) And 2) <> 0 Then
                SB.AppendLine("送信サム値異常です。")
            End If
            If (AscW(error_state) And 4) <> 0 Then
                SB.AppendLine("送信ポート番号異常です。")
            End If
            If (AscW(error_state) And 8) <> 0 Then
                SB.AppendLine("未初期化状態です。")
                rxtext.AppendText(SB.ToString())
                Exit Sub
            End If

            If SB.Length > 0 Then
                rxtext.AppendText(SB.ToString)
                Exit Sub
            End If

            For Each Terminal As TerminalClass In TerminalList

                ' A detect reply: its first character is the box count, so "3…" marks every port
                ' of boxes 1 to 3 as existing, enabled and visible.
                If (box = 0 AndAlso port = 0 AndAlso textrec.Length > 0) Then
                    If Terminal.BoxNum <= CInt(textrec.Substring(0, 1)) Then
                        For Each isp As ISPStateClass In Terminal
                            isp.Exist = True
                            isp.Enabled = True
                            isp.Visible = True
                        Next
                    End If
                    all.check.Enabled = True
                    all.numeric.Enabled = True
                Else
                    For Each isp As ISPStateClass In Terminal
                        ' The reply's box and port are bit masks, so box 2 port 3 matches when bit 2
                        ' and bit 4 are set.
                        If (CInt(2 ^ (Terminal.BoxNum - 1)) And box) <> 0 AndAlso (CInt(2 ^ (isp.PortNum - 1)) And port) <> 0 Then
                            isp.Recieve(textrec, CommandClass.ISPComCheck(textrec))
                        End If
                    Next
                End If

            Next

        End If

    End Sub

    ''' <summary>
    ''' Matches RecieveCommand's signature so Invoke can call it back.
    ''' </summary>
    Private Delegate Sub Delegate_Recieve_Command(ByVal recieve As String, ByVal ctrl As Control, ByVal rxtext As TextBox)

End Class
