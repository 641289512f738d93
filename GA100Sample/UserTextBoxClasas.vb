''' <summary>
''' The User Command input: the text box and its Cr and Lf check boxes.
''' </summary>
Public Class UserTextBoxClasas
    Private UserTextBox As TextBox
    Private CrCheckBox As CheckBox
    Private LfCheckBox As CheckBox

    Public Sub New(ByVal text As TextBox, ByVal cr As CheckBox, ByVal lf As CheckBox)
        UserTextBox = text
        CrCheckBox = cr
        LfCheckBox = lf
    End Sub

    ''' <summary>
    ''' The typed text, then vbCr if Cr is ticked, then vbLf if Lf is ticked.
    ''' </summary>
    Public ReadOnly Property Text As String
        Get
            Dim str As String = UserTextBox.Text
            If CrCheckBox.Checked Then str &= vbCr
            If LfCheckBox.Checked Then str &= vbLf
            Return str
        End Get
    End Property
End Class
