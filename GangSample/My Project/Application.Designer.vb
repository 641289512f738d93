Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.GangSample.GangSampleForm
        End Sub
    End Class
End Namespace
