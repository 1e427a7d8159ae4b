''' <summary>
''' Form whose two buttons each open another form without blocking: Button1 opens Apercu, Button2
''' opens Telecharge.
''' </summary>
Public Class Pubpop

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Apercu.Show()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Telecharge.Show()

    End Sub

End Class
