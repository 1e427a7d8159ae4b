Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.IE.Pubpop
        End Sub
    End Class
End Namespace
