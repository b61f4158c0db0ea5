Imports ControldeGeneracion.WsUsr
Imports DigiPro.Criptografia

Namespace Global.ControldeGeneracion
Public Class CSecurity
    Public keypair As String
    Public keypublic As String

    ''' <summary>
    ''' Keeps the first 16 characters of the first key's RSA modulus and the first 32 of the second;
    ''' Encrypt and Decrypt pass these two strings to every AES call. A missing Modulus node or a
    ''' shorter modulus makes construction throw.
    ''' </summary>
    Sub New(ByVal KeyPair As String, ByVal KeyPublic As String)
        Dim oxml As New Xml.XmlDocument
        oxml.LoadXml(KeyPair)

        Me.keypair = oxml.SelectSingleNode("RSAKeyValue/Modulus").InnerText.Substring(0, 16)
        oxml.LoadXml(KeyPublic)

        Me.keypublic = oxml.SelectSingleNode("RSAKeyValue/Modulus").InnerText.Substring(0, 32)
        oxml = Nothing
    End Sub

    Public Function Decrypt(ByVal Imagen() As Byte) As Byte()
        Dim Aux As String = String.Empty
        Dim oAES As New AES
        ' Aux is checked after the call, and any text left in it is raised as an Exception instead
        ' of returning the result.
        Dim Resultado() As Byte = oAES.Decrypt(Imagen, keypublic, keypair, Aux)
        If String.IsNullOrEmpty(Aux) = False Then
            Throw New Exception(Aux)
        End If
        Return Resultado
    End Function


    Public Sub Encrypt(ByVal rutaOrigen As String, ByVal rutaDestino As String)

        Dim Aux As String = String.Empty
        Dim oAES As New AES
        Dim imagen() As Byte

        ' The whole source file is read into memory, and CInt throws OverflowException for files
        ' above Integer.MaxValue bytes.
        Using fs As System.IO.FileStream = New System.IO.FileStream(rutaOrigen, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            Dim br As System.IO.BinaryReader = New System.IO.BinaryReader(fs, System.Text.Encoding.UTF8)
            imagen = br.ReadBytes(CInt(fs.Length))
        End Using

        ' CreateNew throws IOException if the destination already exists.
        Using fs1 As New System.IO.FileStream(rutaDestino, System.IO.FileMode.CreateNew, System.IO.FileAccess.Write)
            Dim bn As New System.IO.BinaryWriter(fs1, System.Text.Encoding.UTF8)

            Dim imagencripted() As Byte = oAES.Encrypt(imagen, keypublic, keypair, Aux)

            Dim sign As New DigiPro.Criptografia.Sign
            ' The encrypted bytes are signed and only the signer's output is written. Both calls
            ' share Aux, which is checked only after the file is closed, so the destination exists
            ' even when an error is raised.
            bn.Write(sign.SignData(imagencripted, "", "", "", "", True, Aux))
        End Using

        If String.IsNullOrEmpty(Aux) = False Then
            Throw New Exception(Aux)
        End If

    End Sub

End Class
End Namespace
