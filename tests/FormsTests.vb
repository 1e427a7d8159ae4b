''' <summary>
''' The forms as the program joins them: its start, then the two buttons of Pubpop. They need a display.
''' </summary>
Public Class FormsTests

    Private Class Demarrage
        Inherits IE.My.MyApplication

        Public Function FormePrincipale() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub LeDemarrageOuvrePubpopAvecSonTexte()
        Dim Pubpop As IE.Pubpop = Assert.IsType(Of IE.Pubpop)(New Demarrage().FormePrincipale())
        Assert.Contains("Free PopupKill", Pubpop.Label1.Text)
    End Sub

    <Fact>
    Public Sub Button1AfficheApercuEtSonImage()
        IE.My.MyProject.Forms.Pubpop.Show()
        IE.My.MyProject.Forms.Pubpop.Button1.PerformClick()
        Assert.True(IE.My.MyProject.Forms.Apercu.Visible)
        Assert.NotNull(IE.My.MyProject.Forms.Apercu.PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub Button2AfficheTelecharge()
        IE.My.MyProject.Forms.Pubpop.Show()
        IE.My.MyProject.Forms.Pubpop.Button2.PerformClick()
        Assert.True(IE.My.MyProject.Forms.Telecharge.Visible)
    End Sub

End Class
