' Stand-in for DigiPro.Criptografia.Sign. CSecurity names no certificate and this stand-in has
' no certificate store, so SignData hands back the data it was given, unsigned.
Public Class Sign

    Public Function SignData(ByVal data() As Byte, ByVal certificate As String, ByVal store As String, ByVal password As String, ByVal algorithm As String, ByVal attached As Boolean, ByRef message As String) As Byte()
        Return data
    End Function

End Class
