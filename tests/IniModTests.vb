''' <summary>
''' Checks that IniMod.LireINI matches section and key names ignoring case and surrounding spaces,
''' trims values, reads a key only from its own section, and returns an empty string when that
''' section lacks the key.
''' </summary>
Public Class IniModTests

    <Fact>
    Public Sub LireINILitLesClesDeDeuxSections()
        Dim Fichier As String = Path.GetTempFileName()
        File.WriteAllLines(Fichier, {
            "[Fenetre]",
            "Accueil=autre section",
            "Largeur = 640 ",
            "  [ options ]",
            "ACCUEIL =  http://www.exemple.fr/"})
        Try
            Assert.Equal("http://www.exemple.fr/", IE.IniMod.LireINI("Options", "Accueil", Fichier))
            Assert.Equal("640", IE.IniMod.LireINI("Fenetre", "Largeur", Fichier))
            Assert.Equal("", IE.IniMod.LireINI("Options", "Largeur", Fichier))
        Finally
            File.Delete(Fichier)
        End Try
    End Sub

End Class
