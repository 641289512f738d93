Option Strict On

Imports System.IO.Ports
Imports System.Security.Cryptography
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Tab
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.TextBox

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class GangSampleForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Connect and TerminalList are plain fields, not WithEvents, so any events they raise can't
    ''' reach this form through Handles clauses; AddHandler would be needed.
    ''' </summary>
    Private Connect As ConnectClass

    'メインポートの選択コンボボックス
    ''' <summary>
    ''' This is the designer's container for non-visual components, kept apart from the Controls
    ''' collection.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

End Class
