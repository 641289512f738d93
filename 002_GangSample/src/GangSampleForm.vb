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
    ''' <summary>
    ''' ReadOnly auto-property, so it can be set only in a constructor, in an initializer, or
    ''' through its hidden _BoxMax backing field; no handler can resize the grid afterwards by
    ''' assigning BoxMax.
    ''' </summary>
    ReadOnly Property BoxMax As Integer
    ''' <summary>
    ''' Same rule as BoxMax. The slot controls below are declared only for a first digit of 1 to 8
    ''' and a second digit of 1 to 4, so any size above that has no controls to show it.
    ''' </summary>
    ReadOnly Property PortMax As Integer

    'メインポートの選択コンボボックス
    ''' <summary>
    ''' This is the designer's container for non-visual components, kept apart from the Controls
    ''' collection.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

End Class
