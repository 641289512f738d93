''' <summary>
''' The jobs both programs offer alike, each run on GA100Sample's form and on GangSample's.
''' </summary>
Public Class FormTests
    ''' <summary>
    ''' Each theory below runs once for each program name passed to Driver.
    ''' </summary>
    Public Shared ReadOnly Programs As New TheoryData(Of String) From {"GA100Sample", "GangSample"}

    <Theory, MemberData(NameOf(Programs))>
    Public Sub Start_BindsThe32SlotsDisabledAndListsCOM1(ByVal program As String)
        Using g As New Driver(program)
            Dim slots = g.Slots
            ' 8 boxes of 4 ports give 32 slots, expected in box-major order at index (box - 1) * 4
            ' + (port - 1): index 31 is box 8 port 4, and index 6 is box 2 port 3.
            Assert.Equal(32, slots.Count)
            Assert.Same(g("UseCheckBox84"), slots(31).UseCheckBox)
            Assert.Same(g("ErrLabel23"), slots(6).ErrLabel)
            ' Slots start disabled, and the test expects each slot's TxTextBox to be disabled too.
            Assert.All(slots, Sub(s) Assert.False(s.Enabled))
            Assert.All(slots, Sub(s) Assert.False(s.TxTextBox.Enabled))
            ' The list is expected to hold COM1 alone, with it selected.
            Assert.Equal({"COM1"}, CType(g("PortSelectComboBox").Items, IEnumerable).Cast(Of String))
            Assert.Equal("COM1", g("PortSelectComboBox").Text)
        End Using
    End Sub

    <Theory, MemberData(NameOf(Programs))>
    Public Sub Search_FillsThePortListAgain(ByVal program As String)
        Using g As New Driver(program)
            ' Emptying the list first means only the search button can put COM1 back.
            g("PortSelectComboBox").Items.Clear()
            g.Click("SearchPortButton")
            Assert.Equal("COM1", g("PortSelectComboBox").Text)
        End Using
    End Sub

    <Theory, MemberData(NameOf(Programs))>
    Public Sub AllWrite_SendsPageWriteWithEachTickedPortsOwnPage(ByVal program As String)
        Using g As New Driver(program)
            g.Detect()
            g("UseCheckBox12").Checked = True
            g("PageNumericUpDown12").Value = 3
            g("UseCheckBox21").Checked = True
            g.Click("AllWriteCommandButton")
            ' The page is written as two digits, so 3 gives 03, and port 21's page, left at its
            ' starting value, gives 01.
            Assert.Equal("#W03", g("TxTextBox12").Text)
            Assert.Equal("#W01", g("TxTextBox21").Text)
            ' Busy is expected before the replies arrive and OK after them.
            Assert.Equal("Busy", g.Lit(12))
            g.WaitReplies()
            Assert.Equal("OK", g.Lit(12))
            Assert.Equal("OK", g("RxTextBox12").Text)
            Assert.Equal("OK", g.Lit(21))
            ' Port 11 isn't ticked, so it gets no text and no lamp.
            Assert.Equal("", g("TxTextBox11").Text)
            Assert.Equal("", g.Lit(11))
        End Using
    End Sub

    <Theory, MemberData(NameOf(Programs))>
    Public Sub Send_SendsEachListedCommandToTheTickedPort(ByVal program As String)
        Using g As New Driver(program)
            g.Detect()
            g("UseCheckBox12").Checked = True
            g("PageNumericUpDown12").Value = 3
            ' The texts follow the order of the command combo box, because GangSample's send
            ' handler passes the selected index as the command; #COM2 takes the parameter
            ' control's starting value.
            Dim texts = {"#P03", "#R", "#W03", "#A", "#V1", "#V0", "#VP03", "#SUM03", "#COM2"}
            For index As Integer = 0 To texts.Length - 1
                Assert.Equal(texts(index), g.Send(index))
                Assert.Equal("OK", g.Lit(12))
            Next
            Assert.Equal("", g("TxTextBox11").Text)
        End Using
    End Sub

    <Theory, MemberData(NameOf(Programs))>
    Public Sub CommandOptions_AddFAndSToTheStarredCommandsAndSetTheBaudDigit(ByVal program As String)
        Using g As New Driver(program)
            g.Detect()
            g("UseCheckBox12").Checked = True
            g("PageNumericUpDown12").Value = 3
            g("FileNameCheckBox").Checked = True
            ' Only the file-name box is ticked, so PageWrite gains F alone.
            Assert.Equal("#W03F", g.Send(2))
            g("SumCheckBox").Checked = True
            Assert.Equal("#P03FS", g.Send(0))
            Assert.Equal("#RFS", g.Send(1))
            ' Verify takes neither letter, even with both boxes ticked.
            Assert.Equal("#VP03", g.Send(6))
            g("FileNameCheckBox").Checked = False
            Assert.Equal("#W03S", g.Send(2))
            Assert.Equal("#COM2", g.Send(8))
            ' The baud digit follows the parameter control at once, through its ValueChanged
            ' handler.
            g("ParamNumericUpDown").Value = 1
            Assert.Equal("#COM1", g.Send(8))
        End Using
    End Sub

    <Theory, MemberData(NameOf(Programs))>
    Public Sub AllBoxes_TickAndPageEveryPort(ByVal program As String)
        Using g As New Driver(program)
            g.Detect()
            ' The shared check box and the shared page control are copied to every slot by their
            ' handlers.
            g("UseCheckBoxAll").Checked = True
            Assert.All(g.Slots, Sub(s) Assert.True(s.UseCheckBox.Checked))
            g("PageNumericUpDownAll").Value = 5
            Assert.All(g.Slots, Sub(s) Assert.Equal(5D, s.PageNumericUpDown.Value))
        End Using
    End Sub

    <Theory, MemberData(NameOf(Programs))>
    Public Sub Logs_ShowEachFrameOnItsOwnLineAndClearApart(ByVal program As String)
        Using g As New Driver(program)
            g.Detect()
            g("UseCheckBox12").Checked = True
            g.Send(3)
            ' Each frame's line ends after ETX, so the last line is empty; Abort to box 1 port 2
            ' gives 0102#A, which adds to 295, hex 127, so 27.
            Assert.Equal({"<STX>0000#D27<ETX>", "<STX>0102#A27<ETX>", ""}, g("SentMessageTextBox").Lines)
            ' The Detect reply carries 0000, flag 0 and the text 2, with sum 22 from 290; the
            ' Abort reply body 01020OK adds to 397, hex 18D.
            Assert.Equal({"<STX>00000222<ETX>", "<STX>01020OK8D<ETX>", ""}, g("RecievedMessageTextBox").Lines)
            g.Click("SentClearButton")
            Assert.Equal("", g("SentMessageTextBox").Text)
            ' One handler serves both buttons and clears only the log of the button that was
            ' clicked.
            Assert.NotEqual("", g("RecievedMessageTextBox").Text)
            g.Click("RecievedClearButton")
            Assert.Equal("", g("RecievedMessageTextBox").Text)
        End Using
    End Sub

    <Theory, MemberData(NameOf(Programs))>
    Public Sub Replies_LightOnlyTheirOwnLampAndFaultsStayInTheLog(ByVal program As String)
        Using g As New Driver(program)
            g.Detect()
            Dim connect = g.Field("Connect")
            Dim rx As TextBox = g("RecievedMessageTextBox")
            Dim texts = {"OK", "NG", "BUSY", "ERR"}
            Dim lamps = {"OK", "NG", "Busy", "Err"}
            For i As Integer = 0 To texts.Length - 1
                ' Each reply to box 1 port 2 lights the lamp named by its text on slot 12, while
                ' slot 11 stays unlit.
                connect.RecieveCommand(Reply(1, 2, 0, texts(i)), g.Form, rx)
                Assert.Equal(lamps(i), g.Lit(12))
                Assert.Equal(texts(i), g("RxTextBox12").Text)
            Next
            Assert.Equal("", g.Lit(11))

            ' Error flags are written to the log and the reply reaches no port.
            Dim flags = {1, 2, 4, 8}
            Dim messages = {"送信フォーマット異常です。", "送信サム値異常です。", "送信ポート番号異常です。", "未初期化状態です。"}
            For i As Integer = 0 To flags.Length - 1
                rx.Clear()
                ' Each flag bit, 1, 2, 4 or 8, adds its own message to the log.
                connect.RecieveCommand(Reply(1, 2, flags(i), "OK"), g.Form, rx)
                Assert.Contains(messages(i), rx.Text)
            Next
            ' 2 Or 4 is 6, and both messages appear, the lower bit's first, joined by a line feed.
            connect.RecieveCommand(Reply(1, 2, 2 Or 4, "OK"), g.Form, rx)
            Assert.Contains(messages(1) & vbLf & messages(2), rx.Text)

            ' Replies that can't be taken apart are reported, and reach no port either.
            Dim good = Reply(1, 2, 0, "OK")
            ' A reply with no STX, one with sum 00 and one with port 16 can't be taken apart, and
            ' each failure writes its own message.
            connect.RecieveCommand(good.Substring(1), g.Form, rx)
            Assert.Contains("受信フォーマット異常です。", rx.Text)
            connect.RecieveCommand(good.Substring(0, good.Length - 3) & "00" & ChrW(3), g.Form, rx)
            Assert.Contains("受信サム値異常です。", rx.Text)
            connect.RecieveCommand(Reply(1, &H10, 0, "OK"), g.Form, rx)
            Assert.Contains("受信ポート番号が範囲外です。", rx.Text)
            ' Lamp and text still show ERR from the last reply of the first loop, so neither the
            ' flagged replies nor the broken ones reached port 12.
            Assert.Equal("Err", g.Lit(12))
            Assert.Equal("ERR", g("RxTextBox12").Text)
        End Using
    End Sub
End Class
