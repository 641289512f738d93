' Groups each port's controls on a multi-port form into one object that shows a command's progress
' and outcome. ISPStateClass wraps one port's labels, use checkbox, page selector, sent and
' received text boxes and four status labels. It colours exactly one status label to show Busy,
' OK, NG or Err. TerminalClass holds a list of these port objects for one box number and finds
' them by PortNum, while TerminalClassList finds terminals by BoxNum. For each exchange, Write
' runs before Recieve, because Write clears the received box.
Imports System.IO.Ports


Partial Public Class GangSampleForm
    Inherits Form

    Friend WithEvents PageNumericUpDown21 As NumericUpDown
    Friend WithEvents BoxLabelALL As Label
    Friend WithEvents UseCheckBoxAll As CheckBox
    Friend WithEvents PageNumericUpDownAll As NumericUpDown
    Friend WithEvents BusyLabel14 As Label
    Friend WithEvents NGLabel14 As Label
    Friend WithEvents OKLabel14 As Label
    Friend WithEvents ErrLabel14 As Label
    Friend WithEvents RxTextBox14 As TextBox
    Friend WithEvents TxTextBox14 As TextBox
    Friend WithEvents BoxLabel14 As Label
    Friend WithEvents PortLabel14 As Label
    Friend WithEvents UseCheckBox14 As CheckBox
    Friend WithEvents PageNumericUpDown14 As NumericUpDown
    Friend WithEvents BusyLabel13 As Label
    Friend WithEvents NGLabel13 As Label
    Friend WithEvents OKLabel13 As Label
    Friend WithEvents ErrLabel13 As Label
    Friend WithEvents RxTextBox13 As TextBox
    Friend WithEvents TxTextBox13 As TextBox
    Friend WithEvents BoxLabel13 As Label
    Friend WithEvents PortLabel13 As Label
    Friend WithEvents UseCheckBox13 As CheckBox
    Friend WithEvents PageNumericUpDown13 As NumericUpDown
    Friend WithEvents BusyLabel12 As Label
    Friend WithEvents NGLabel12 As Label
    Friend WithEvents OKLabel12 As Label
    Friend WithEvents ErrLabel12 As Label
    Friend WithEvents RxTextBox12 As TextBox
    Friend WithEvents TxTextBox12 As TextBox
    Friend WithEvents BoxLabel12 As Label
    Friend WithEvents PortLabel12 As Label
    Friend WithEvents UseCheckBox12 As CheckBox
    Friend WithEvents PageNumericUpDown12 As NumericUpDown
    Friend WithEvents RecievedMessagePanel As Panel
    Friend WithEvents RecievedClearButton As Button
    Friend WithEvents RecievedMessageTextBox As TextBox
    Friend WithEvents RecievedMessageLabel As Label
    Friend WithEvents SentMessagePanel As Panel
    Friend WithEvents SentClearButton As Button
    Friend WithEvents SentMessageTextBox As TextBox
    Friend WithEvents SentMessageLabel As Label
    Friend WithEvents Splitter1 As Splitter
    Friend WithEvents PageNumericUpDown34 As NumericUpDown
    ''' <summary>
    ''' Declared WithEvents so the form's methods can handle this port's events through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents ActivePort As SerialPort
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents SumCheckBox As CheckBox
    Friend WithEvents FileNameCheckBox As CheckBox
    Friend WithEvents ParamLabel As Label
    Friend WithEvents ParamNumericUpDown As NumericUpDown

End Class

Public Class TerminalClassList
    Inherits List(Of TerminalClass)

    ''' <summary>
    ''' Indexes by box number rather than list position, replacing the position-based List indexer.
    ''' For example, with terminals whose BoxNums are 2 and 5, index 5 returns the second item and
    ''' index 1 returns Nothing. On duplicate box numbers the first match wins.
    ''' </summary>
    Default Public Overloads ReadOnly Property Terminal(index As Integer) As TerminalClass
        Get
            For Each t As TerminalClass In Me
                If t.BoxNum = index Then Return t
            Next
            Return Nothing
        End Get
    End Property
End Class

Public Class TerminalClass
    Implements IEnumerable(Of ISPStateClass)
    Private _ISPList As List(Of ISPStateClass)
    Public Property BoxNum As Integer

    Public Sub New(num As Integer, ByRef isp As List(Of ISPStateClass))
        ' Keeps a reference to the caller's list rather than a copy, so ports added to or removed
        ' from that list later show up through this terminal.
        _ISPList = isp
        BoxNum = num
    End Sub

    ''' <summary>
    ''' Finds a port by its PortNum with a linear scan, not by position. It returns the first match,
    ''' or Nothing when no port has that number.
    ''' </summary>
    Default Public ReadOnly Property Port(index As Integer) As ISPStateClass

        Get
            For Each i As ISPStateClass In _ISPList
                If i.PortNum = index Then Return i
            Next
            Return Nothing
        End Get
    End Property


    ''' <summary>
    ''' The non-generic enumerator forwards to the generic one, so For Each over a terminal yields
    ''' its ports in list order.
    ''' </summary>
    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return IEnumerable_GetEnumerator()
    End Function
    Private Function IEnumerable_GetEnumerator() As IEnumerator(Of ISPStateClass) Implements IEnumerable(Of ISPStateClass).GetEnumerator
        Return _ISPList.GetEnumerator()
    End Function
End Class

Public Class ISPStateClass
    Public Enum State As Integer
        OK
        NG
        Err
        Busy
        Init
    End Enum
    ''' <summary>
    ''' Set only once, through the backing field in the constructor.
    ''' </summary>
    Public ReadOnly Property PortNum As Integer
    Dim BoxLabel, PortLabel As Label
    Public UseCheckBox As CheckBox
    Public PageNumericUpDown As NumericUpDown
    Public TxTextBox, RxTextBox As TextBox
    Public BusyLabel, NGLabel, OKLabel, ErrLabel As Label
    Public Sub New(PNum As Integer, ByRef box As Label, ByRef port As Label, ByRef use As CheckBox,
                   ByRef page As NumericUpDown,
                   ByRef tx As TextBox, ByRef rx As TextBox, ByRef busy As Label, ByRef ng As Label, ByRef ok As Label,
                   ByRef err As Label)
        ' Port number 0 is rejected, but negative numbers are accepted.
        If PNum = 0 Then Throw New IndexOutOfRangeException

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
    End Sub

    Private _Enabled As Boolean

    ''' <summary>
    ''' The getter returns only the stored flag. It does not read the controls back, so enabling a
    ''' control directly leaves this value unchanged.
    ''' </summary>
    Public Property Enabled As Boolean
        Get
            Return _Enabled
        End Get
        Set(value As Boolean)
            ' The flag is stored first, then copied to all ten controls this object wraps.
            _Enabled = value
            BoxLabel.Enabled = value
            PortLabel.Enabled = value
            UseCheckBox.Enabled = value
            PageNumericUpDown.Enabled = value
            TxTextBox.Enabled = value
            RxTextBox.Enabled = value
            BusyLabel.Enabled = value
            NGLabel.Enabled = value
            OKLabel.Enabled = value
            ErrLabel.Enabled = value
        End Set
    End Property

    Public Sub Write(text As String)
        ' Shows the outgoing text after CommandClass.Ascii2Text converts it. It then clears the
        ' previous reply and lights Busy until Recieve reports the outcome.
        TxTextBox.Text = CommandClass.Ascii2Text(text)
        RxTextBox.Clear()
        Busy()
    End Sub
    Public Sub Recieve(text As String, st As State)

        RxTextBox.Text = CommandClass.Ascii2Text(text)

        ' Init and any value outside the enum fall to Case Else, so they light the Err label
        ' rather than resetting.
        Select Case st
            Case State.OK
                OK()
            Case State.NG
                NG()
            Case State.Err
                Err()
            Case State.Busy
                Busy()
            Case Else
                Err()
        End Select

    End Sub
    ''' <summary>
    ''' Returns all four status labels to white and empties both text boxes. It leaves Enabled, the
    ''' checkbox and the page value untouched.
    ''' </summary>
    Public Sub Init()
        BusyLabel.ForeColor = Color.White
        NGLabel.ForeColor = Color.White
        OKLabel.ForeColor = Color.White
        ErrLabel.ForeColor = Color.White

        TxTextBox.Clear()
        RxTextBox.Clear()

    End Sub
    ''' <summary>
    ''' Each status method lights one label and sets the other three to white, so only one status
    ''' shows at a time.
    ''' </summary>
    Private Sub Busy()
        BusyLabel.ForeColor = Color.Yellow
        NGLabel.ForeColor = Color.White
        OKLabel.ForeColor = Color.White
        ErrLabel.ForeColor = Color.White

    End Sub
    Private Sub NG()
        BusyLabel.ForeColor = Color.White
        NGLabel.ForeColor = Color.Red
        OKLabel.ForeColor = Color.White
        ErrLabel.ForeColor = Color.White

    End Sub
    Private Sub OK()
        BusyLabel.ForeColor = Color.White
        NGLabel.ForeColor = Color.White
        OKLabel.ForeColor = Color.Green
        ErrLabel.ForeColor = Color.White

    End Sub
    Private Sub Err()
        BusyLabel.ForeColor = Color.White
        NGLabel.ForeColor = Color.White
        OKLabel.ForeColor = Color.White
        ErrLabel.ForeColor = Color.Red

    End Sub
End Class
