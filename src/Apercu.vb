''' <summary>
''' Form that Pubpop's Button1 shows with an image; declares no members.
''' </summary>
Public Class Apercu

End Class
