' Stand-in for DigiPro.Criptografia.AES, written for this project from the way CSecurity calls
' it: real AES (CBC, PKCS7) from System.Security.Cryptography. The key and the IV are the
' characters of the strings CSecurity gives (32 and 16). A failure is not thrown: its text is
' left in message and Nothing is returned.
Imports System.Security.Cryptography

Public Class AES

    Public Function Encrypt(ByVal data() As Byte, ByVal key As String, ByVal iv As String, ByRef message As String) As Byte()
        Return Transform(data, key, iv, True, message)
    End Function

    Public Function Decrypt(ByVal data() As Byte, ByVal key As String, ByVal iv As String, ByRef message As String) As Byte()
        Return Transform(data, key, iv, False, message)
    End Function

    Private Shared Function Transform(ByVal data() As Byte, ByVal key As String, ByVal iv As String, ByVal encrypting As Boolean, ByRef message As String) As Byte()
        Try
            Using algorithm As SymmetricAlgorithm = System.Security.Cryptography.Aes.Create()
                algorithm.Key = System.Text.Encoding.UTF8.GetBytes(key)
                algorithm.IV = System.Text.Encoding.UTF8.GetBytes(iv)
                Using transformer As ICryptoTransform = If(encrypting, algorithm.CreateEncryptor(), algorithm.CreateDecryptor())
                    Return transformer.TransformFinalBlock(data, 0, data.Length)
                End Using
            End Using
        Catch ex As Exception
            message = "AES: " & ex.Message
            Return Nothing
        End Try
    End Function

End Class
