Imports GA100Sample.Common
Imports System.IO.Ports
Imports System.Threading.Thread
Imports Microsoft.Win32

Partial Public Class GangSampleForm
    Inherits System.Windows.Forms.Form


#Region " Designer "

#End Region

End Class
