''' <summary>
''' The jobs only GangSample offers: slots that follow the port, and a gang that answers nothing
''' but its not-initialised flag until Initialize.
''' </summary>
Public Class GangSampleTests
    ''' <summary>
    ''' Assembly name Driver uses to load GangSample's form.
    ''' </summary>
    Private Const Program As String = "GangSample"

    <Fact>
    Public Sub ConnectEnablesEverySlotAndDisconnectDisablesThem()
        Using g As New Driver(Program)
            ' Unlike GA100Sample, connecting alone enables every slot before any detection.
            g.Click("PortConnectButton")
            Assert.All(g.Slots, Sub(s) Assert.True(s.Enabled AndAlso s.UseCheckBox.Enabled))
            g.Click("PortDisconnectButton")
            Assert.All(g.Slots, Sub(s) Assert.False(s.Enabled OrElse s.UseCheckBox.Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub Initialize_ClearsEverySlotAndSendsDetectAfterTheNotInitialisedFlag()
        Using g As New Driver(Program)
            g.Click("PortConnectButton")
            g("UseCheckBox12").Checked = True
            g.Click("AllWriteCommandButton")
            g.WaitReplies()
            ' Without Initialize, the gang answers only with its not-initialised message.
            Assert.Contains("未初期化状態です。", g("RecievedMessageTextBox").Text)
            ' The untouched page box sends page 1, hence #W01.
            Assert.Equal("#W01", g("TxTextBox12").Text)
            ' No real reply came, so slot 12 is left Busy.
            Assert.Equal("Busy", g.Lit(12))

            g.Click("InitializeCommandButton")
            ' This is checked before the replies arrive, so Initialize must clear the slot at
            ' once.
            Assert.Equal("", g("TxTextBox12").Text & g("RxTextBox12").Text & g.Lit(12))
            g.WaitReplies()
            ' Lines(1) follows the earlier write frame, so the detect frame is the second one
            ' sent.
            Assert.Equal("<STX>0000#D27<ETX>", g("SentMessageTextBox").Lines(1))
            Assert.All(g.Slots.Take(8), Sub(s) Assert.True(s.Enabled))
            g.Click("AllWriteCommandButton")
            g.WaitReplies()
            ' After detection the same write succeeds.
            Assert.Equal("OK", g.Lit(12))
        End Using
    End Sub
End Class
