''' <summary>
''' Declares no members here; Pubpop's Button2 calls Show on it.
''' </summary>
Public Class Telecharge

End Class
