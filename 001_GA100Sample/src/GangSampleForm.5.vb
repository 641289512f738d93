Imports GA100Sample.Common
Imports System.IO.Ports
Imports System.Threading.Thread
Imports Microsoft.Win32

Partial Public Class GangSampleForm
    Inherits System.Windows.Forms.Form

    'PortClass
    Private Property SerialPort As PortClass


#Region " Designer "

#End Region

End Class
