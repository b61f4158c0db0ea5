Imports System.IO
Imports System.Security.Cryptography
Imports Xunit

Public Class CSecurityTests

    ''' <summary>
    ''' Builds a CSecurity from the private-and-public XML of one fresh 2048-bit RSA pair and the
    ''' public-only XML of a second pair. Both providers are disposed once their XML strings exist,
    ''' so only the strings reach CSecurity.
    ''' </summary>
    Private Shared Function NewSecurity() As CSecurity
        Using pair As New RSACryptoServiceProvider(2048), other As New RSACryptoServiceProvider(2048)
            Return New CSecurity(pair.ToXmlString(True), other.ToXmlString(False))
        End Using
    End Function

    <Fact>
    Public Sub EncryptedFileDecryptsToTheOriginalBytes()
        Dim security As CSecurity = NewSecurity()
        ' A bound of 1000 gives 1001 bytes, and seed 7 makes every run encrypt the same content.
        Dim original(1000) As Byte
        Call New Random(7).NextBytes(original)
        Dim source As String = Path.GetTempFileName()
        Dim target As String = source & ".enc"
        Try
            File.WriteAllBytes(source, original)
            security.Encrypt(source, target)
            Dim encrypted() As Byte = File.ReadAllBytes(target)
            ' The file written by Encrypt must differ from the input, yet Decrypt of its bytes
            ' must give the input back exactly.
            Assert.NotEqual(original, encrypted)
            Assert.Equal(original, security.Decrypt(encrypted))
        Finally
            File.Delete(source)
            File.Delete(target)
        End Try
    End Sub

    <Fact>
    Public Sub DecryptOfBytesThatAreNoAesOutputThrowsTheStandInsMessage()
        ' Assert.Throws(Of Exception) demands exactly Exception, not a subclass, so Decrypt of
        ' five bytes that Encrypt never produced must throw that base type with a message
        ' beginning "AES: ".
        Dim ex As Exception = Assert.Throws(Of Exception)(Function() NewSecurity().Decrypt(New Byte() {1, 2, 3, 4, 5}))
        Assert.StartsWith("AES: ", ex.Message)
    End Sub

End Class
