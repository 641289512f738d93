Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.GA100Sample.GangSampleForm
        End Sub
    End Class
End Namespace
