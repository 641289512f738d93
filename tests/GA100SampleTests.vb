''' <summary>
''' The jobs only GA100Sample offers: command groups that follow the port, detection that shows
''' the boxes, Bulk sending and the User Command.
''' </summary>
Public Class GA100SampleTests
    ''' <summary>
    ''' Assembly name of the program under test; Driver builds the form type
    ''' GA100Sample.GangSampleForm from it.
    ''' </summary>
    Private Const Program As String = "GA100Sample"
    ''' <summary>
    ''' These group boxes must switch on and off together as the port connects and disconnects.
    ''' </summary>
    Private ReadOnly Groups As String() = {"GenericCommandGroupBox", "OptionCommandGroupBox", "CommandOptionGroupBox"}

    <Fact>
    Public Sub ConnectDisconnectAndPortChoice_SwitchTheGroupsAndDropDetection()
        Using g As New Driver(Program)
            ' Before any connection every group is off.
            Assert.All(Groups, Sub(n) Assert.False(g(n).Enabled))
            g.Detect()
            Assert.All(Groups, Sub(n) Assert.True(g(n).Enabled))
            g.Click("PortDisconnectButton")
            Assert.All(Groups, Sub(n) Assert.False(g(n).Enabled))
            ' Assert.False on an OrElse requires both flags to be false, so disconnecting leaves
            ' no slot present or enabled.
            Assert.All(g.Slots, Sub(s) Assert.False(s.Exist OrElse s.Enabled))
            Assert.False(g("UseCheckBoxAll").Enabled)
            g.Click("PortConnectButton")
            Assert.All(Groups, Sub(n) Assert.True(g(n).Enabled))
            ' Reconnecting turns the groups back on but not the slots, because only Initialize
            ' detects boxes again.
            Assert.All(g.Slots, Sub(s) Assert.False(s.Exist OrElse s.Enabled))
            g.Detect()
            g("UseCheckBoxAll").Checked = True
            ' Connecting again while the all-ports box is ticked still drops detection, so that
            ' box goes disabled.
            g.Click("PortConnectButton")
            Assert.False(g("UseCheckBoxAll").Enabled)
            g("PortSelectComboBox").Items.Add("COM9")
            ' Choosing another port entry, without clicking connect, switches the groups off.
            g("PortSelectComboBox").SelectedIndex = 1
            Assert.All(Groups, Sub(n) Assert.False(g(n).Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub Initialize_ResetsTheSlotsAndShowsTheDetectedBoxes()
        Using g As New Driver(Program)
            g.Detect()
            ' Detect leaves exactly one frame in the log, followed by a CrLf.
            Assert.Equal("<STX>0000#D27<ETX>" & vbCrLf, g("SentMessageTextBox").Text)
            Dim slots = g.Slots
            Assert.All(slots.Take(8), Sub(s) Assert.True(s.Exist AndAlso s.Enabled AndAlso s.Visible))
            Assert.All(slots.Skip(8), Sub(s) Assert.False(s.Exist OrElse s.Enabled OrElse s.Visible))
            Assert.True(g("UseCheckBoxAll").Enabled AndAlso g("PageNumericUpDownAll").Enabled)

            g("UseCheckBox12").Checked = True
            g("PageNumericUpDown12").Value = 3
            g.Click("AllWriteCommandButton")
            g.WaitReplies()
            ' Initialize is clicked after the write's replies have come, and the next asserts run
            ' before its own detect reply arrives.
            g.Click("InitializeCommandButton")
            Assert.False(g("UseCheckBox12").Checked)
            Assert.Equal(1D, g("PageNumericUpDown12").Value)
            ' Joining the three strings checks in one assertion that all of them are empty; Lit
            ' gives "" when every lamp is white.
            Assert.Equal("", g("TxTextBox12").Text & g("RxTextBox12").Text & g.Lit(12))
            ' Waits for the detect reply before the form is disposed.
            g.WaitReplies()
        End Using
    End Sub

    <Fact>
    Public Sub Bulk_SendsOneCommandForEveryTickedPortWithTheBulkPage()
        Using g As New Driver(Program)
            g.Detect()
            g("UseCheckBoxAll").Checked = True
            g("PageNumericUpDownAll").Value = 5
            g("PageNumericUpDown12").Value = 3
            g.Click("SentClearButton")
            g.Click("RecievedClearButton")
            ' Slot 12's own page 3 is overridden: with the all-ports box ticked it carries the
            ' bulk page 5, shown as #W05.
            Assert.Equal("#W05", g.Send(2))
            ' A single frame goes out for the whole batch; Lines ends with an empty entry because
            ' the log ends in CrLf.
            Assert.Equal({"<STX>030F#W05B8<ETX>", ""}, g("SentMessageTextBox").Lines)
            For Each slot In {11, 12, 13, 14, 21, 22, 23, 24}
                Assert.Equal("OK", g.Lit(slot))
            Next
            ' Box 3 was not detected, so slot 31 gets nothing.
            Assert.Equal("", g("TxTextBox31").Text)

            ' With every port unticked the masks are empty, and the gang flags the port number.
            g.Slots.ForEach(Sub(s) s.UseCheckBox.Checked = False)
            g.Send(3)
            ' Lines(1) is the second frame in the log, after the bulk write's frame.
            Assert.StartsWith("<STX>0000#A", g("SentMessageTextBox").Lines(1))
            Assert.Contains("送信ポート番号異常です。", g("RecievedMessageTextBox").Text)
        End Using
    End Sub

    <Fact>
    Public Sub UserCommand_SendsTheTypedTextWithCrLfAsTicked()
        Using g As New Driver(Program)
            g.Detect()
            ' The user-command box stays disabled until entry 9 of the command list is chosen.
            Assert.False(g("UserCommandTextBox").Enabled)
            g("CommandSelectComboBox").SelectedIndex = 9
            Assert.True(g("UserCommandTextBox").Enabled AndAlso g("CRCheckBox").Enabled AndAlso g("LFCheckBox").Enabled)
            g("UseCheckBox12").Checked = True
            g("UserCommandTextBox").Text = "#A"
            g("LFCheckBox").Checked = True
            ' Send returns slot 12's Tx text, where line endings show as <CR> and <LF> markers.
            Assert.Equal("#A<LF>", g.Send(9))
            Assert.Equal("OK", g.Lit(12))
            g("UserCommandTextBox").Text = "HELLO"
            g("CRCheckBox").Checked = True
            ' With both boxes ticked, CR comes before LF.
            Assert.Equal("HELLO<CR><LF>", g.Send(9))
            Assert.Equal("Err", g.Lit(12))
            Assert.Equal("ERR", g("RxTextBox12").Text)
            ' This is the third sent frame: index 0 is the detect and index 1 the #A command.
            Assert.StartsWith("<STX>0102HELLO<CR><LF>", g("SentMessageTextBox").Lines(2))
        End Using
    End Sub
End Class
