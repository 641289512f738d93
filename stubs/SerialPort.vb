' Stand-in for System.IO.Ports.SerialPort, compiled in only where the OS isn't Windows: Mono's
' SerialPort can't open a pseudo-terminal and never raises DataReceived on Linux. It has one port,
' COM1, wired to the gang device stand-in (GangDevice.vb); only the members the programs use.
Imports System.ComponentModel

Namespace Global.System.IO.Ports
    Public Class SerialPort
        Private ReadOnly Device As New Global.Stubs.GangDevice
        Private ReadOnly Received As New Text.StringBuilder
        Private ReadOnly RaiseLock As New Object
        Private _PortName As String = "COM1"

        Public Event DataReceived As SerialDataReceivedEventHandler

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
        End Sub

        Public Property BaudRate As Integer
        Public Property Handshake As Handshake
        Public Property ReadTimeout As Integer
        Public Property WriteTimeout As Integer
        Public ReadOnly Property IsOpen As Boolean

        Public Property PortName As String
            Get
                Return _PortName
            End Get
            Set(ByVal value As String)
                If String.IsNullOrEmpty(value) Then Throw New ArgumentException("The port name must not be empty.", "PortName")
                _PortName = value
            End Set
        End Property

        Public Shared Function GetPortNames() As String()
            Return {"COM1"}
        End Function

        Public Sub Open()
            If _PortName <> "COM1" Then Throw New IOException("The port '" & _PortName & "' does not exist.")
            _IsOpen = True
        End Sub

        Public Sub Close()
            _IsOpen = False
        End Sub

        ''' <summary>
        ''' Hands the frame to the device and raises DataReceived with its reply on another thread,
        ''' as a real port does.
        ''' </summary>
        Public Sub Write(ByVal text As String)
            If Not _IsOpen Then Throw New InvalidOperationException("The port is closed.")
            Dim reply As String = Device.Answer(text)
            Threading.ThreadPool.QueueUserWorkItem(
                Sub()
                    SyncLock RaiseLock
                        SyncLock Received
                            Received.Append(reply)
                        End SyncLock
                        RaiseEvent DataReceived(Me, Nothing)
                    End SyncLock
                End Sub)
        End Sub

        Public Function ReadExisting() As String
            SyncLock Received
                Dim data As String = Received.ToString
                Received.Clear()
                Return data
            End SyncLock
        End Function
    End Class
End Namespace
