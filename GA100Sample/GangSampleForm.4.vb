Option Strict Off
Option Explicit On

Imports System
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.ControlChars
Imports libGA100

Partial Public Class GangSampleForm : Inherits System.Windows.Forms.Form
End Class
