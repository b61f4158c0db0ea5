' Example of a caller: signs in through Core, lists the user's projects, signs off, then
' encrypts a file with CSecurity and checks that it decrypts to the same bytes.
' Usage: mono Ejemplo.exe user password file
Imports System.Data
Imports System.IO
Imports System.Security.Cryptography
Imports ControldeGeneracion
Imports ControldeGeneracion.WsUsr

Module Ejemplo

    Sub Main(ByVal args() As String)
        Dim user As String = args(0), password As String = args(1), source As String = args(2)

        Dim core As New Core()
        Dim answer As New Respuesta()
        Dim ticket As IDTicket = core.Login(user, password, 1, 1, "127.0.0.1", answer)
        Console.WriteLine("Ticket of " & ticket.UsrID)
        Console.WriteLine("Respuesta: " & answer.RespuestaID & " " & answer.DescripcionRespuesta)
        Dim projects As DataSet = core.ColProyectosUsuario(ticket, user, answer)
        For Each table As DataTable In projects.Tables
            For Each row As DataRow In table.Rows
                Console.WriteLine(table.TableName & ": " & String.Join(", ", table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName & "=" & row(c).ToString())))
            Next
        Next
        core.LogOff(ticket)

        Using rsa As New RSACryptoServiceProvider(2048)
            Dim security As New CSecurity(rsa.ToXmlString(True), rsa.ToXmlString(False))
            Dim target As String = source & ".enc"
            File.Delete(target)
            security.Encrypt(source, target)
            Dim decrypted() As Byte = security.Decrypt(File.ReadAllBytes(target))
            Console.WriteLine("Decrypted equals original: " & decrypted.SequenceEqual(File.ReadAllBytes(source)))
        End Using
    End Sub

End Module
