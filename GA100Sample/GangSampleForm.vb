' Drives a gang-programming panel of terminals over one serial port. At load, SetControlToList
' binds the designer's grid of per-port controls into TerminalList, with one TerminalClass per
' terminal, each holding ISPStateClass entries. The form then builds a ConnectClass around that
' list and the PortClass wrapper. Button handlers send commands through Connect, while PortClass
' raises WriteEnd after a send, which hands the command to every terminal and logs it, and
' RecieveEnd after a reply, which Connect handles against the form. Opening or closing the port
' resets every port state and the All controls.
Imports System.IO.Ports
Imports GA100Sample.CommandClass

Partial Public Class GangSampleForm
    Inherits System.Windows.Forms.Form

    Private TerminalList As New TerminalClassList
    ''' <summary>
    ''' WithEvents lets the WriteEnd and RecieveEnd handlers below bind to this instance through
    ''' Handles.
    ''' </summary>
    Private WithEvents SerialPort As New PortClass

    ''' <summary>
    ''' Together with PortMax this sets the grid that SetControlToList expects: 8 terminals of 4
    ''' ports each, giving 32 state objects. The control names join both indices as plain digits, so
    ''' they stay unambiguous only while both values are below 10.
    ''' </summary>
    Private _TerminalMax As Integer = 8
    Private _PortMax As Integer = 4

    Public Sub New()
        InitializeComponent()
    End Sub

    Public ReadOnly Property TerminalMax() As Integer
        Get
            Return _TerminalMax
        End Get
    End Property

    Public ReadOnly Property PortMax() As Integer
        Get
            Return _PortMax
        End Get
    End Property

    ''' <summary>
    ''' Builds TerminalList from the designer controls by name, in terminal order and then port
    ''' order, so each TerminalClass receives its ports numbered from 1.
    ''' </summary>
    Private Sub SetControlToList()
        For Index1 As Integer = 1 To TerminalMax
            Dim List As New List(Of ISPStateClass)
            For Index2 As Integer = 1 To PortMax
                Dim BoxLabel As Label = Nothing
                Dim PortLabel As Label = Nothing
                Dim BusyLabel As Label = Nothing
                Dim NGLabel As Label = Nothing
                Dim OKLabel As Label = Nothing
                Dim ErrLabel As Label = Nothing
                Dim UseCheckBox As CheckBox = Nothing
                Dim PageNumericUpDown As NumericUpDown = Nothing
                Dim TxTextBox As TextBox = Nothing
                Dim RxTextBox As TextBox = Nothing
                ' Only direct children of TablePanel are searched, and terminal 3, port 2 looks
                ' for names such as BoxLabel32 and TxTextBox32. Assigning a Control to a typed
                ' variable uses late-bound narrowing, so a matching name on a control of another
                ' type raises an invalid cast.
                For Each c As Control In Me.TablePanel.Controls
                    Dim Name As String = c.Name
                    If Name = "BoxLabel" & Index1 & Index2 Then
                        BoxLabel = c
                    ElseIf Name = "PortLabel" & Index1 & Index2 Then
                        PortLabel = c
                    ElseIf Name = "UseCheckBox" & Index1 & Index2 Then
                        UseCheckBox = c
                    ElseIf Name = "PageNumericUpDown" & Index1 & Index2 Then
                        PageNumericUpDown = c
                    ElseIf Name = "TxTextBox" & Index1 & Index2 Then
                        TxTextBox = c
                    ElseIf Name = "RxTextBox" & Index1 & Index2 Then
                        RxTextBox = c
                    ElseIf Name = "BusyLabel" & Index1 & Index2 Then
                        BusyLabel = c
                    ElseIf Name = "NGLabel" & Index1 & Index2 Then
                        NGLabel = c
                    ElseIf Name = "OKLabel" & Index1 & Index2 Then
                        OKLabel = c
                    ElseIf Name = "ErrLabel" & Index1 & Index2 Then
                        ErrLabel = c
                    End If
                Next
                ' A single missing control aborts the whole build. The Load handler catches the
                ' exception, shows its message and ends the program.
                If IsNothing(BoxLabel) OrElse IsNothing(PortLabel) OrElse IsNothing(BusyLabel) OrElse _
                    IsNothing(NGLabel) OrElse IsNothing(OKLabel) OrElse IsNothing(ErrLabel) OrElse _
                    IsNothing(UseCheckBox) OrElse IsNothing(PageNumericUpDown) OrElse IsNothing(TxTextBox) OrElse _
                    IsNothing(RxTextBox) Then
                    Throw New ArgumentNullException
                End If
                List.Add(New ISPStateClass(Index2, BoxLabel, PortLabel, UseCheckBox, PageNumericUpDown, TxTextBox, RxTextBox, _
                                           BusyLabel, NGLabel, OKLabel, ErrLabel))
            Next
            Dim Terminal As New TerminalClass(Index1, List)
            TerminalList.Add(Terminal)
        Next
    End Sub

    Private Sub GA100SampleForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            SetControlToList()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            End
        End Try

        '' 全ポートを無効化
        '' ---------------------
        For Each Port As TerminalClass In TerminalList
            For Each State As ISPStateClass In Port
                State.Enabled = False
            Next
        Next

        '' シリアルポートの設定
        '' ----------------
        Try
            PortSelectComboBox.Items.Clear()
            PortSelectComboBox.Items.AddRange(SerialPort.GetPortName)
            ' Setting the index fires PortSelectComboBox_SelectedIndexChanged, which closes the
            ' port and disables the command controls, so the form starts disconnected. With no
            ' ports found, the assignment throws, the empty catch swallows it and nothing is
            ' selected.
            PortSelectComboBox.SelectedIndex = 0
        Catch ex As Exception
        End Try

        Dim AllButton As New AllClass(UseCheckBoxAll, PageNumericUpDownAll)
        Dim UserCommandClass As New UserTextBoxClasas(UserCommandTextBox, CRCheckBox, LFCheckBox)
        ' Connect is created only here, so the change handlers that can fire earlier check it for
        ' Nothing first.
        Me.Connect = New ConnectClass(TerminalList, SerialPort, AllButton, UserCommandClass)
        ' The designer's Parameter value was set before Connect existed.
        Connect.Param = Convert.ToInt32(ParamNumericUpDown.Value)

        ' Fires CommandSelectComboBox_SelectedIndexChanged so the user command controls start in
        ' the state that matches the first command.
        CommandSelectComboBox.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Indexes TerminalList and then that terminal's port collection in one step, using whatever
    ''' indexing those classes provide.
    ''' </summary>
    Private Function Port(ByVal Terminal As Integer, ByVal PortNo As Integer) As ISPStateClass
        Return TerminalList(Terminal)(PortNo)
    End Function

#Region "Command Select Method"
    '' 全ターミナルでのイニシャライズ
    ''------------------
    Private Sub InitializeCommandButton_Click(sender As Object, e As EventArgs) Handles InitializeCommandButton.Click

        ' Changing these fires the All handlers, which may already reset the per-port controls.
        ' The loop below still resets each one, because those handlers run only when the value
        ' actually changes.
        UseCheckBoxAll.Checked = False
        PageNumericUpDownAll.Value = 1

        TerminalList.ForEach(Sub(t As TerminalClass)
                                 For Each p As ISPStateClass In t
                                     p.UseCheckBox.Checked = False
                                     p.PageNumericUpDown.Value = 1
                                     p.Init()
                                 Next
                             End Sub)

        ' Detect goes out only after every port state has been reset and Init has run on it.
        Connect.SendCommand(CommandClass.CommandList.Detect)
    End Sub

    '' 一括書き込み
    ''-------------------
    Private Sub AllWriteCommandButton_Click(sender As Object, e As EventArgs) Handles AllWriteCommandButton.Click
        Connect.SendCommand(CommandClass.CommandList.PageWrite)
    End Sub

    '' コマンドの送信
    ''------------------
    Private Sub CommandSendButton_Click(sender As Object, e As EventArgs) Handles CommandSendButton.Click
        ' The combo box index is cast straight to CommandList, so the item order in the combo box
        ' must match the enum values, starting at 0.
        Connect.SendCommand(CType(CommandSelectComboBox.SelectedIndex, CommandClass.CommandList))
    End Sub

    Private Sub FileNameCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles FileNameCheckBox.CheckedChanged
        ' Designer initialisation can raise these change events before Load has created Connect.
        If Not IsNothing(Connect) Then
            Connect.FileName = CType(sender, CheckBox).Checked
        End If
    End Sub

    Private Sub SumCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles SumCheckBox.CheckedChanged
        If Not IsNothing(Connect) Then
            Connect.CheckSum = CType(sender, CheckBox).Checked
        End If
    End Sub

    Private Sub ParamNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles ParamNumericUpDown.ValueChanged
        If Not IsNothing(Connect) Then
            Connect.Param = Convert.ToInt32(CType(sender, NumericUpDown).Value)
        End If
    End Sub

    Private Sub UseCheckBoxAll_CheckedChanged(sender As Object, e As EventArgs) Handles UseCheckBoxAll.CheckedChanged
        Dim Check As Boolean = CType(sender, CheckBox).Checked
        TerminalList.ForEach(Sub(t As TerminalClass)
                                 For Each p As ISPStateClass In t
                                     p.UseCheckBox.Checked = Check
                                 Next
                             End Sub)
        ' Re-enables the master box on every change. ChangePortState therefore clears Checked
        ' before it sets Enabled to False, so that this line cannot undo the disable.
        UseCheckBoxAll.Enabled = True
    End Sub

    Private Sub PageNumericUpDownAll_ValueChanged(sender As Object, e As EventArgs) Handles PageNumericUpDownAll.ValueChanged
        TerminalList.ForEach(Sub(t As TerminalClass)
                                 For Each p As ISPStateClass In t
                                     ' NumericUpDown rejects values outside its Minimum and
                                     ' Maximum with ArgumentOutOfRangeException, so each per-port
                                     ' control's range must cover the master's value.
                                     p.PageNumericUpDown.Value = CType(sender, NumericUpDown).Value
                                 Next
                             End Sub)
    End Sub
#End Region

#Region "Serial Port"
    Private Sub SearchPortButton_Click(sender As Object, e As EventArgs) Handles SearchPortButton.Click
        Try
            PortSelectComboBox.Items.Clear()
            PortSelectComboBox.Items.AddRange(SerialPort.GetPortName)
            ' Repopulates the list in the same way as Load. Selecting index 0 again closes any
            ' open port through the selection handler.
            PortSelectComboBox.SelectedIndex = 0
        Catch ex As Exception
        End Try

    End Sub

    Private Sub PortConnectButton_Click(sender As Object, e As EventArgs) Handles PortConnectButton.Click
        ChangePortState(True)
    End Sub

    Private Sub PortDisconnectButton_Click(sender As Object, e As EventArgs) Handles PortDisconnectButton.Click
        ChangePortState(False)
    End Sub

    Private Sub ChangeEnableCommandControl(ByVal bool As Boolean)
        GenericCommandGroupBox.Enabled = bool
        OptionCommandGroupBox.Enabled = bool
        CommandOptionGroupBox.Enabled = bool
        TablePanel.Enabled = bool

    End Sub

    Private Sub PortSelectComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PortSelectComboBox.SelectedIndexChanged
        ' Any change of the selected port closes the current connection instead of switching it
        ' while it is live.
        ChangePortState(False)
    End Sub
    Private Sub ChangePortState(ByVal bool As Boolean)
        ' Opening and closing both go through PortClass, and an exception from either leaves the
        ' command controls disabled.
        Try
            If bool Then
                SerialPort.Open(sp, PortSelectComboBox)
            Else
                SerialPort.Close()
            End If
            ChangeEnableCommandControl(bool)
        Catch ex As Exception
            ChangeEnableCommandControl(False)
        End Try
        ' Whether the port was opened or closed, every port state is marked disabled, not present
        ' and unused, so nothing from an earlier connection carries over.
        For Each t As TerminalClass In TerminalList
            For Each p As ISPStateClass In t
                p.Enabled = False
                p.Exist = False
                p.UseCheckBox.Checked = False
            Next
        Next
        ' Checked is cleared before Enabled so that the CheckedChanged handler, which re-enables
        ' the box, runs first.
        UseCheckBoxAll.Checked = False
        UseCheckBoxAll.Enabled = False
        PageNumericUpDownAll.Enabled = False
    End Sub
    Private Sub ClearButton_Click(sender As Object, e As EventArgs) Handles RecievedClearButton.Click, SentClearButton.Click
        ' One handler serves both clear buttons and picks the target text box by comparing the
        ' sender.
        If sender.Equals(RecievedClearButton) Then
            RecievedMessageTextBox.Clear()
        ElseIf sender.Equals(SentClearButton) Then
            SentMessageTextBox.Clear()
        End If

    End Sub

    '' リストへの書き込み
    '' -----------------------------
    Private Sub PortClass_WriteEnd(ByVal sender As Object, ByVal e As PortClass.SendEventArgs) Handles SerialPort.WriteEnd
        ' The sent gang command data is converted to the matching ISP command and offered to every
        ' terminal, then echoed as text into the sent log.
        Dim com = CommandClass.GetISPCommandFromGangCommand(e.Data)
        TerminalList.ForEach(Sub(t As TerminalClass)
                                 t.WriteCommand(com)
                             End Sub)
        SentMessageTextBox.AppendText(CommandClass.Ascii2Text(e.Data))
    End Sub
    Private Sub sp_DataReceived(sender As Object, e As SerialDataReceivedEventArgs) Handles sp.DataReceived
        ' DataReceived with SerialDataReceivedEventArgs is raised on a secondary thread, not the
        ' UI thread. Reading is left to PortClass, which raises RecieveEnd for the handler below.
        SerialPort.Recieved()
    End Sub

    '' 受信完了時の処理
    '' ------------------------------
    Private Sub PortClass_CommandRecieve(ByVal sender As Object, ByVal e As PortClass.RecieveEventArgs) Handles SerialPort.RecieveEnd
        ' The form itself is passed along with the receive log, so Connect gets both when it
        ' handles the reply.
        Connect.RecieveCommand(e.Data, Me, RecievedMessageTextBox)
    End Sub
#End Region

    Private Sub CommandSelectComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CommandSelectComboBox.SelectedIndexChanged
        Dim cbox As ComboBox = CType(sender, ComboBox)

        ' Matches on the item's display text, so if the User Command entry were renamed, these
        ' controls would stay disabled for every selection.
        If cbox.SelectedItem.ToString = "User Command" Then
            UserCommandTextBox.Enabled = True
            CRCheckBox.Enabled = True
            LFCheckBox.Enabled = True
        Else
            UserCommandTextBox.Enabled = False
            CRCheckBox.Enabled = False
            LFCheckBox.Enabled = False
        End If

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit Dispose, and the Finally block
            ' disposes the base form even if that call throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
