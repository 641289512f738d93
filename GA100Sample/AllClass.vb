''' <summary>
''' Holds a check box paired with a numeric up-down control.
''' </summary>
Public Class AllClass
    Public check As CheckBox
    Public numeric As NumericUpDown
    Public Sub New(ByVal chk As CheckBox, ByVal num As NumericUpDown)
        check = chk
        numeric = num
    End Sub
End Class
