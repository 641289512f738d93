' Builds a grid of per-slot state objects from designer controls and routes serial traffic between
' the slots and a gang controller. Load calls SetControlToList to fill TerminalList, disables
' every slot, lists the serial ports and creates Connect over that same TerminalList and
' SerialPort. The command buttons send through Connect. SerialPort's WriteEnd event maps each sent
' command back to a slot and echoes it, while DataReceived goes to SerialPort.Recieved, whose
' RecieveEnd event hands the data to Connect.RecieveCommand. Connect is assigned only in Load, so
' the settings handlers return early until then.
Partial Public Class GangSampleForm
    Inherits System.Windows.Forms.Form

    '通信コントロールクラス

    'ターミナル一覧
    Private TerminalList As New TerminalClassList

    'シリアルクラス
    Private WithEvents SerialPort As New PortClass

    'Box数
    '必要に応じてフォームを追加してください
    ''' <summary>
    ''' ReadOnly auto-property, so it can be set only in a constructor, in an initializer, or
    ''' through its hidden _BoxMax backing field; no handler can resize the grid afterwards by
    ''' assigning BoxMax.
    ''' </summary>
    Public ReadOnly Property BoxMax As Integer = 8

    'Port数
    ''' <summary>
    ''' Same rule as BoxMax. The slot controls below are declared only for a first digit of 1 to 8
    ''' and a second digit of 1 to 4, so any size above that has no controls to show it.
    ''' </summary>
    Public ReadOnly Property PortMax As Integer = 4

    'Windows フォーム デザイナーで必要です。

    Public Sub New()

        InitializeComponent()

    End Sub

    ''' <summary>
    ''' For each box i and port j, finds ten controls whose names are a prefix followed by i and
    ''' then j, with no separator, so box 3 port 2 looks for "UseCheckBox32". With up to 8 boxes and
    ''' 4 ports each name is unique, but box 1 port 12 and box 11 port 2 would both give "...112".
    ''' </summary>
    Private Sub SetControlToList()

        Dim i As Integer

        For i = 1 To BoxMax

            Dim ISPList As New List(Of ISPStateClass)

            For j = 1 To PortMax

                Dim BLabel As Label = Nothing

                Dim PLabel As Label = Nothing

                Dim chBox As CheckBox = Nothing

                Dim nud As NumericUpDown = Nothing

                Dim tbT As TextBox = Nothing

                Dim tbR As TextBox = Nothing

                Dim bsy As Label = Nothing

                Dim ng As Label = Nothing

                Dim ok As Label = Nothing

                Dim er As Label = Nothing

                ' Every slot rescans all of TablePanel's controls. If two controls share a name,
                ' the last one scanned wins.
                For Each ctrl As Control In TablePanel.Controls

                    ' Assigning a Control to a Label, CheckBox or other typed variable is an
                    ' implicit cast, so a matching name on the wrong control type throws
                    ' InvalidCastException, which Load catches.
                    Select Case ctrl.Name
                        Case "BoxLabel" & i & j
                            BLabel = ctrl

                        Case "PortLabel" & i & j
                            PLabel = ctrl

                        Case "UseCheckBox" & i & j
                            chBox = ctrl

                        Case "PageNumericUpDown" & i & j
                            nud = ctrl

                        Case "TxTextBox" & i & j
                            tbT = ctrl

                        Case "RxTextBox" & i & j
                            tbR = ctrl

                        Case "BusyLabel" & i & j
                            bsy = ctrl

                        Case "NGLabel" & i & j
                            ng = ctrl

                        Case "OKLabel" & i & j
                            ok = ctrl

                        Case "ErrLabel" & i & j
                            er = ctrl
                    End Select

                Next

                ' Each IsNothing call is cheap, so the non-short-circuit And only costs all ten
                ' checks. If any one control is missing, the throw has no message or parameter
                ' name, and Load shows that default text.
                If Not (Not IsNothing(BLabel) _
                        And Not IsNothing(PLabel) _
                        And Not IsNothing(bsy) _
                        And Not IsNothing(ng) _
                        And Not IsNothing(ok) _
                        And Not IsNothing(er) _
                        And Not IsNothing(chBox) _
                        And Not IsNothing(nud) _
                        And Not IsNothing(tbT) _
                        And Not IsNothing(tbR)) Then

                    Throw New ArgumentNullException

                End If

                ' The slot gets the port number j, from 1 to PortMax, along with its ten controls
                ' in this order.
                ISPList.Add(New ISPStateClass(j, BLabel, PLabel, chBox, nud, tbT, tbR, bsy, ng, ok, er))

            Next

            ' Boxes are appended in order 1 to BoxMax, each carrying its box number i.
            Dim box As New TerminalClass(i, ISPList)

            TerminalList.Add(box)

        Next

    End Sub

    Private Sub GangSampleForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            SetControlToList()

        Catch ex As Exception

            ' End stops the whole process right away, so the form never runs with a partly built
            ' TerminalList.
            MessageBox.Show(ex.Message)

            End

        End Try

        'ターミナル一覧をEnable=Falseにする
        For Each Box In TerminalList
            ' Slots stay disabled until PortConnectButton opens a port.
            For Each ISP As ISPStateClass In Box
                ISP.Enabled = False             '未接続
            Next
        Next

        SerialPort.GetPortName(PortSelectComboBox)

        ' Connect shares the same TerminalList and SerialPort instances as this form, so slot
        ' changes made here are visible to it.
        Connect = New ConnectClass(TerminalList, SerialPort)
        ' The designer's Parameter value was set before Connect existed.
        Connect.Param = Convert.ToInt32(ParamNumericUpDown.Value)

        ' The command combo starts on its first entry, so CommandSendButton has an index to send
        ' without any user selection.
        CommandSelectComboBox.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Passes b and p unchanged to the two indexers, so the numbering base is whatever
    ''' TerminalClassList and TerminalClass use.
    ''' </summary>
    Private Function Port(ByVal b As Integer, ByVal p As Integer) As ISPStateClass

        Return TerminalList(b)(p)

    End Function

#Region "CommandButton"
    ''' <summary>
    ''' 初期化コマンド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub InitializeCommandButton_Click(sender As Object, e As EventArgs) Handles InitializeCommandButton.Click

        '全ターミナルの初期化
        TerminalList.ForEach(Sub(t)
                                 ' Every slot is reset first, and only then is the Detect command
                                 ' sent.
                                 For Each ISP As ISPStateClass In t
                                     ISP.Init()
                                 Next
                             End Sub)

        '接続確認
        Connect.SendCommand(CommandClass.CommandList.Detect)

    End Sub

    ''' <summary>
    ''' 全書き込みコマンド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub AllWriteCommandButton_Click(sender As Object, e As EventArgs) Handles AllWriteCommandButton.Click

        '全ライティング
        Connect.SendCommand(CommandClass.CommandList.PageWrite)

    End Sub

    ''' <summary>
    ''' The selected index is passed as the command unchanged, so the order of the combo's items
    ''' decides which command goes out.
    ''' </summary>
    Private Sub CommandSendButton_Click(sender As Object, e As EventArgs) Handles CommandSendButton.Click

        '送信
        Connect.SendCommand(CommandSelectComboBox.SelectedIndex)

    End Sub
#End Region

    Private Sub FileNameCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles FileNameCheckBox.CheckedChanged

        ' CheckedChanged can fire before Load assigns Connect. Load copies only Param afterwards,
        ' so a designer-set FileName or CheckSum state reaches Connect only when the box is
        ' toggled.
        If IsNothing(Connect) Then Return
        Connect.FileName = CType(sender, CheckBox).Checked

    End Sub

    Private Sub SumCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles SumCheckBox.CheckedChanged

        If IsNothing(Connect) Then Return
        Connect.CheckSum = CType(sender, CheckBox).Checked

    End Sub

    Private Sub ParamNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles ParamNumericUpDown.ValueChanged

        If IsNothing(Connect) Then Return
        Connect.Param = Convert.ToInt32(CType(sender, NumericUpDown).Value)

    End Sub

    ''' <summary>
    ''' Copies the master check state into every slot's checkbox, including disabled slots.
    ''' </summary>
    Private Sub UseCheckBoxAll_CheckedChanged(sender As Object, e As EventArgs) Handles UseCheckBoxAll.CheckedChanged

        TerminalList.ForEach(Sub(t)
                                 For Each isp As ISPStateClass In t
                                     isp.UseCheckBox.Checked = CType(sender, CheckBox).Checked
                                 Next
                             End Sub)

    End Sub

    ''' <summary>
    ''' Setting Value outside a slot's Minimum or Maximum throws ArgumentOutOfRangeException, so the
    ''' slot controls' ranges must cover the master's range.
    ''' </summary>
    Private Sub PageNumericUpDownAll_ValueChanged(sender As Object, e As EventArgs) Handles PageNumericUpDownAll.ValueChanged

        TerminalList.ForEach(Sub(t)
                                 For Each isp As ISPStateClass In t
                                     isp.PageNumericUpDown.Value = CType(sender, NumericUpDown).Value
                                 Next
                             End Sub)

    End Sub

#Region "Port"
    Private Sub SearchPortButton_Click(sender As Object, e As EventArgs) Handles SearchPortButton.Click

        SerialPort.GetPortName(PortSelectComboBox)

    End Sub

    Private Sub PortConnectButton_Click(sender As Object, e As EventArgs) Handles PortConnectButton.Click

        ' The enable loop runs only if Open returns without throwing.
        SerialPort.Open(ActivePort, PortSelectComboBox)

        '全てのターミナルをEnable=Trueにする
        For Each Box In TerminalList
            For Each ISP As ISPStateClass In Box
                ISP.Enabled = True              '接続成功
            Next
        Next

    End Sub

    Private Sub PortDisconnectButton_Click(sender As Object, e As EventArgs) Handles PortDisconnectButton.Click

        SerialPort.Close()

        '全てのターミナルをDisable=Falseにする
        For Each Box In TerminalList
            For Each ISP As ISPStateClass In Box
                ISP.Enabled = False             '未接続
            Next
        Next

    End Sub
#End Region

    ''' <summary>
    ''' One handler serves both clear buttons and picks the textbox by comparing the sender.
    ''' </summary>
    Private Sub ClearButton_Click(sender As Object, e As EventArgs) Handles RecievedClearButton.Click, SentClearButton.Click

        '送受信のオブジェクトでボタンを分岐
        If sender.Equals(RecievedClearButton) Then '受信

            RecievedMessageTextBox.Clear()      '受信テキストボックス消去

        ElseIf sender.Equals(SentClearButton) Then '送信

            SentMessageTextBox.Clear()          '送信テキストボックス消去

        End If

    End Sub

    Private Sub PortClass_WriteEnd(sender As Object, e As PortClass.SendEventArgs) Handles SerialPort.WriteEnd

        'SendPort
        '部分だけ送信できない可能性がある。
        'GangCommandから実行するコマンドを検索　なかったらスルー。
        'in:GangCommand

        Dim ISPCommand As String
        ' Both IDs start at 0 before the lookup call.
        Dim BoxID, PortID As Integer

        ISPCommand = CommandClass.GetISPCommandFromGangCommand(e.Data, BoxID, PortID)

        ' The slot write happens only if the lookup leaves at least one ID nonzero. If both stay
        ' 0, only the text echo below runs.
        If BoxID <> 0 OrElse PortID <> 0 Then
            TerminalList(BoxID)(PortID).Write(ISPCommand)
        End If

        'テキスト更新
        SentMessageTextBox.Text &= CommandClass.Ascii2Text(e.Data)

    End Sub

    ''' <summary>
    ''' SerialPort raises DataReceived on a secondary thread, not the UI thread.
    ''' </summary>
    Private Sub sp_DataReceived(sender As Object, e As IO.Ports.SerialDataReceivedEventArgs) Handles ActivePort.DataReceived

        SerialPort.Recieved()

    End Sub

    ''' <summary>
    ''' The form and the received-text box are handed to Connect so that it can update them.
    ''' </summary>
    Private Sub PortClass_CommandRecieve(sender As Object, e As PortClass.RecieveEventArgs) Handles SerialPort.RecieveEnd

        'GangCommandの生成と送信
        Connect.RecieveCommand(e.Data, Me, RecievedMessageTextBox)

    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The base Dispose runs in Finally, so it still runs if disposing components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
