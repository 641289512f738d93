''' <summary>
''' Drives one port's row of form controls, holding the labels, check box, page selector and Tx/Rx
''' text boxes passed in and switching them as a group. Write shows outgoing text and marks the row
''' busy, Recieve shows the reply and lights the label for the given State, and Init whitens all
''' four status labels and empties both text boxes. Each private state helper lights one label and
''' whites out the other three, so only one status shows at a time. Turning the row on depends on
''' Exist having been set by a caller.
''' </summary>
Public Class ISPStateClass
    Public ReadOnly Property PortNum As Integer
    Private BoxLabel As Label
    Private PortLabel As Label
    Public UseCheckBox As CheckBox
    Public PageNumericUpDown As NumericUpDown
    Public TxTextBox As TextBox
    Public RxTextBox As TextBox
    Public BusyLabel As Label
    Public NGLabel As Label
    Public OKLabel As Label
    Public ErrLabel As Label

    Public Property Exist As Boolean

    Private _Enabled As Boolean
    Public Property Enabled As Boolean
        Get
            Return _Enabled
        End Get
        Set(value As Boolean)
            ' Turning the row on is refused while Exist is False, which it is from construction
            ' until a caller sets it; turning it off always goes through.
            If value AndAlso _Exist = False Then Exit Property

            _Enabled = value
            With Me
                .BoxLabel.Enabled = value
                .PortLabel.Enabled = value
                .UseCheckBox.Enabled = value
                .PageNumericUpDown.Enabled = value
                .TxTextBox.Enabled = value
                .RxTextBox.Enabled = value
                .BusyLabel.Enabled = value
                .NGLabel.Enabled = value
                .OKLabel.Enabled = value
                .ErrLabel.Enabled = value
            End With
        End Set
    End Property

    Private _Visible As Boolean
    Public Property Visible As Boolean
        Get
            Return _Visible
        End Get
        Set(value As Boolean)
            If value = False Then Exit Property

            _Visible = value
            With Me
                .BoxLabel.Visible = value
                .PortLabel.Visible = value
                .UseCheckBox.Visible = value
                .PageNumericUpDown.Visible = value
                .TxTextBox.Visible = value
                .RxTextBox.Visible = value
                .BusyLabel.Visible = value
                .NGLabel.Visible = value
                .OKLabel.Visible = value
                .ErrLabel.Visible = value
            End With
        End Set
    End Property

    Public Enum State
        OK
        NG
        Err
        Busy
        Init
    End Enum

    Public Sub New(ByVal PNum As Integer,
                   ByRef box As Label, ByRef port As Label, ByRef use As CheckBox, ByRef page As NumericUpDown,
                   ByRef tx As TextBox, ByRef rx As TextBox, ByRef busy As Label, ByRef ng As Label, ByRef ok As Label, ByRef err As Label)
        ' Comparing an Integer to Nothing tests for zero, so port number 0 is rejected;
        ' TerminalClass builds the bit 2^(PortNum-1) from it, so numbering starts at 1.
        If PNum = Nothing Then
            Throw New IndexOutOfRangeException
        End If

        _PortNum = PNum
        BoxLabel = box
        PortLabel = port
        UseCheckBox = use
        PageNumericUpDown = page
        TxTextBox = tx
        RxTextBox = rx
        BusyLabel = busy
        NGLabel = ng
        OKLabel = ok
        ErrLabel = err

        ' Every row starts as absent, so Enabled = True has no effect until Exist is set.
        _Exist = False
    End Sub

    Public Sub Write(ByVal text As String)
        TxTextBox.Text = CommandClass.Ascii2Text(text)
        ' The reply box is emptied so an old response is not shown beside the new command.
        RxTextBox.Clear()
        Busy()
    End Sub

    Public Sub Recieve(ByVal text As String, ByVal st As State)
        RxTextBox.Text = CommandClass.Ascii2Text(text)

        Select Case st
            Case State.OK
                OK()
            Case State.NG
                NG()
            Case State.Err
                Err()
            Case State.Busy
                Busy()
            ' State.Init also lands here, so it shows as an error rather than resetting the row.
            Case Else
                '何かおかしい
                Err()
        End Select
    End Sub

    ''' <summary>
    ''' Resets the row without lighting any label, unlike the state helpers below.
    ''' </summary>
    Public Sub Init()
        Me.BusyLabel.ForeColor = Color.White
        Me.NGLabel.ForeColor = Color.White
        Me.OKLabel.ForeColor = Color.White
        Me.ErrLabel.ForeColor = Color.White
        Me.TxTextBox.Clear()
        Me.RxTextBox.Clear()
    End Sub

    ''' <summary>
    ''' Yellow marks a command awaiting its reply; the helpers below use red for NG and Err and
    ''' green for OK.
    ''' </summary>
    Private Sub Busy()
        Me.BusyLabel.ForeColor = Color.Yellow
        Me.NGLabel.ForeColor = Color.White
        Me.OKLabel.ForeColor = Color.White
        Me.ErrLabel.ForeColor = Color.White
    End Sub
    Private Sub NG()
        Me.BusyLabel.ForeColor = Color.White
        Me.NGLabel.ForeColor = Color.Red
        Me.OKLabel.ForeColor = Color.White
        Me.ErrLabel.ForeColor = Color.White
    End Sub
    Private Sub OK()
        Me.BusyLabel.ForeColor = Color.White
        Me.NGLabel.ForeColor = Color.White
        Me.OKLabel.ForeColor = Color.Green
        Me.ErrLabel.ForeColor = Color.White
    End Sub
    Private Sub Err()
        Me.BusyLabel.ForeColor = Color.White
        Me.NGLabel.ForeColor = Color.White
        Me.OKLabel.ForeColor = Color.White
        Me.ErrLabel.ForeColor = Color.Red
    End Sub
End Class
