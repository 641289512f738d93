Partial Class GangSampleForm
    Inherits System.Windows.Forms.Form

End Class
