''' <summary>
''' Groups port rows into boxes: TerminalClassList finds a box by BoxNum, and each TerminalClass
''' looks up its ISPStateClass rows by PortNum and enumerates them. WriteCommand sends a command's
''' text to the rows whose box and port bits it sets.
''' </summary>
Public Class TerminalClassList : Inherits List(Of TerminalClass)
    Default Public Shadows ReadOnly Property Terminal(ByVal index As Integer) As TerminalClass
        Get
            ' Lookup is by BoxNum, not list position, and a missing number throws
            ' NullReferenceException.
            If Exists(Function(i) i.BoxNum = index) = False Then
                Throw New NullReferenceException
            End If
            Return Find(Function(i) i.BoxNum = index)
        End Get
    End Property
End Class

Public Class TerminalClass
    Implements IEnumerable(Of ISPStateClass)

    Private _ISPList As List(Of ISPStateClass)

    Default Public ReadOnly Property Port(ByVal index As Integer) As ISPStateClass
        Get
            If _ISPList.Exists(Function(i) i.PortNum = index) = False Then
                Throw New NullReferenceException
            End If
            Return _ISPList.Find(Function(i) i.PortNum = index)
        End Get
    End Property

    Public Property Ports As List(Of ISPStateClass)
        Get
            Return _ISPList
        End Get
        Set(value As List(Of ISPStateClass))
            _ISPList = value
        End Set
    End Property

    Public Property BoxNum As Integer

    Public Sub New(ByVal num As Integer, ByRef isp As List(Of ISPStateClass))
        ' The caller's list is kept by reference, so rows added to it later are seen here.
        _ISPList = isp
        BoxNum = num
    End Sub

    ''' <summary>
    ''' Writes the command's text to each port whose box bit and port bit are both set in it.
    ''' </summary>
    Public Sub WriteCommand(ByVal com As CommandClass.ISPCommand)
        For Each isp As ISPStateClass In _ISPList
            ' Numbers map to bits 2^(n-1): BoxNum 2 gives mask 2 and port 3 gives mask 4, so a
            ' command with Box 3 and Port 5 reaches port 3 of box 2.
            If (com.Box And CInt(2 ^ (BoxNum - 1))) <> 0 AndAlso (com.Port And CInt(2 ^ (isp.PortNum - 1))) <> 0 Then
                isp.Write(com.Text)
            End If
        Next
    End Sub

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        ' Non-generic enumeration reuses the generic enumerator over the same list.
        Return IEnumerable_GetEnumerator()
    End Function

    Private Function IEnumerable_GetEnumerator() As IEnumerator(Of ISPStateClass) Implements IEnumerable(Of ISPStateClass).GetEnumerator
        Return _ISPList.GetEnumerator
    End Function
End Class
