' Reads one value from an INI-format file through the ANSI GetPrivateProfileString call in
' kernel32. LireINI takes a section, a key and a file path, and has the API write the value into a
' StringBuilder. It returns that text, or an empty string if the call throws.
Option Strict Off
Option Explicit On
Module IniMod
#Region "Déclarations de constantes & Api"

    ''' <summary>
    ''' Buffer capacity in characters, passed both to the StringBuilder and as nSize; longer values
    ''' come back cut to fit.
    ''' </summary>
    Private Const MAX_ENTRY As Integer = 32768

        Private Declare Function GetPrivateProfileString Lib "kernel32" _
        Alias "GetPrivateProfileStringA" _
        (ByVal lpApplicationName As String, _
         ByVal lpKeyName As String, _
         ByVal lpDefault As String, _
         ByVal lpReturnedString As System.Text.StringBuilder, _
         ByVal nSize As Integer, _
         ByVal lpFileName As String) _
         As Integer

#End Region


    Public Function LireINI(ByVal Entete As String, ByVal Variable As String, ByVal PathFichier As String) As String
        Dim Valeur As String = ""
        Try
            Dim VarString As New System.Text.StringBuilder(MAX_ENTRY)
            ' Valeur is also the default text, so a missing key returns the same value as the
            ' Catch path.
            GetPrivateProfileString(Entete, Variable, Valeur, VarString, MAX_ENTRY, PathFichier)
            LireINI = VarString.ToString
        Catch
            LireINI = Valeur
        End Try
    End Function

End Module
