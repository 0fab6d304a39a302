Namespace My

    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.GaldeNex.Projiciranje
        End Sub
    End Class

End Namespace
