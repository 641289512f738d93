Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shows either program's form (GA100Sample or GangSample) and reaches its controls by their
''' designer names, late bound, so one test body serves both. The serial stand-in answers on a
''' second thread and the form marshals back with Invoke, so the waits pump the form.
''' </summary>
Friend Class Driver
    Implements IDisposable

    Public ReadOnly Form As Form

    Public Sub New(ByVal program As String)
        Form = CType(Activator.CreateInstance(Type.GetType(program & ".GangSampleForm, " & program)), Form)
        Form.Show()
    End Sub

    Default Public ReadOnly Property Item(ByVal name As String) As Object
        Get
            Return Form.Controls.Find(name, True)(0)
        End Get
    End Property

    Public Function Field(ByVal name As String) As Object
        Return Form.GetType.GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Form)
    End Function

    ''' <summary>
    ''' Each slot's ISPStateClass, box by box, as Load bound them.
    ''' </summary>
    Public Function Slots() As List(Of Object)
        Return CType(Field("TerminalList"), IEnumerable).Cast(Of IEnumerable).SelectMany(Function(t) t.Cast(Of Object)).ToList
    End Function

    Public Sub Click(ByVal name As String)
        Item(name).PerformClick()
    End Sub

    Public Sub WaitFor(ByVal cond As Func(Of Boolean))
        Dim sw = Diagnostics.Stopwatch.StartNew
        Do Until cond()
            If sw.ElapsedMilliseconds > 5000 Then Throw New TimeoutException
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>
    ''' Pumps until each frame in the sent log has a reply in the received log.
    ''' </summary>
    Public Sub WaitReplies()
        WaitFor(Function() Frames("RecievedMessageTextBox") >= Frames("SentMessageTextBox"))
    End Sub

    Private Function Frames(ByVal log As String) As Integer
        Return Split(Item(log).Text, "<ETX>").Length - 1
    End Function

    ''' <summary>
    ''' Connects and initialises: the stand-in's boxes 1 and 2 are detected.
    ''' </summary>
    Public Sub Detect()
        Click("PortConnectButton")
        Click("InitializeCommandButton")
        WaitReplies()
    End Sub

    ''' <summary>
    ''' Sends the listed command and gives what slot 12 (box 1, port 2) showed as sent, once the
    ''' replies have come.
    ''' </summary>
    Public Function Send(ByVal index As Integer) As String
        Item("CommandSelectComboBox").SelectedIndex = index
        Click("CommandSendButton")
        Dim tx As String = Item("TxTextBox12").Text
        WaitReplies()
        Return tx
    End Function

    ''' <summary>
    ''' The lamps of a slot (12 is box 1, port 2) that are not white, e.g. "OK".
    ''' </summary>
    Public Function Lit(ByVal slot As Integer) As String
        Return String.Join(",", {"Busy", "NG", "OK", "Err"}.Where(Function(n) Item(n & "Label" & slot).ForeColor <> Color.White))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub
End Class

Friend Module Frames
    ''' <summary>
    ''' A reply frame as the gang sends it: STX BB PP E text SS ETX.
    ''' </summary>
    Friend Function Reply(ByVal box As Integer, ByVal port As Integer, ByVal flags As Integer, ByVal text As String) As String
        Dim body As String = box.ToString("X2") & port.ToString("X2") & ChrW(&H30 Or flags) & text
        Return ChrW(2) & body & (body.Sum(Function(c) AscW(c)) And &HFF).ToString("X2") & ChrW(3)
    End Function
End Module
