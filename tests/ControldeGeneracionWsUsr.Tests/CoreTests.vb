Imports System.Data
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Threading
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports Xunit

''' <summary>Starts the WsUsuarios stand-in on a free localhost port.</summary>
Public Class StandIn
    Implements IDisposable

    ''' <summary>
    ''' Field initializers run in declaration order, so this Url, with its port fixed once per
    ''' fixture, is already set when the listener on the next line starts on it.
    ''' </summary>
    Public ReadOnly Url As String = "http://localhost:" & FreePort() & "/WsUsuarios/Core.asmx"
    Private ReadOnly listener As HttpListener = Global.WsUsuarios.WsUsuarios.Start(Url)

    ''' <summary>
    ''' Binding to port 0 makes the OS choose an unused port, which is read back and released; the
    ''' port is free only until something else binds it.
    ''' </summary>
    Public Shared Function FreePort() As Integer
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

    ''' <summary>
    ''' Each call gives a new Core aimed at this fixture's listener, so tests share no client state.
    ''' </summary>
    Public Function NewCore() As Core
        Return New Core With {.Url = Url}
    End Function

    ''' <summary>
    ''' xUnit disposes the class fixture after the last test in CoreTests, which stops the one
    ''' listener they all used.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Stop()
    End Sub
End Class

''' <summary>
''' IClassFixture makes xUnit build one StandIn for all tests here and pass it to the constructor,
''' so the listener starts once.
''' </summary>
Public Class CoreTests
    Implements IClassFixture(Of StandIn)

    Private ReadOnly standIn As StandIn

    Public Sub New(ByVal standIn As StandIn)
        Me.standIn = standIn
    End Sub

    ' A value of type, different for each number n where the type allows it.
    Private Shared Function Make(ByVal type As Type, ByVal n As Integer, Optional ByVal depth As Integer = 0) As Object
        If type Is GetType(String) Then Return "v" & n
        If type Is GetType(Boolean) Then Return n Mod 2 = 1
        If type Is GetType(Date) Then Return New Date(2020, 1, 1).AddDays(n)
        If type Is GetType(Byte()) Then Return New Byte() {CByte(n Mod 256)}
        ' Enums cycle through their values, so n = 5 with three members picks the value at index
        ' 2.
        If type.IsEnum Then
            Dim values As Array = [Enum].GetValues(type)
            Return values.GetValue(n Mod values.Length)
        End If
        ' Numeric primitives take n itself, converted to the parameter's type, such as 21 as a
        ' Double.
        If type.IsPrimitive Then Return Convert.ChangeType(n, type)
        ' An array gets one element, built with the same n and depth.
        If type.IsArray Then
            Dim items As Array = Array.CreateInstance(type.GetElementType(), 1)
            items.SetValue(Make(type.GetElementType(), n, depth), 0)
            Return items
        End If
        ' Other types need a public parameterless constructor; writable properties are filled only
        ' at depths 0 and 1, which bounds recursion through nested types. n rises before each
        ' property, so Make(type, 11) gives the first property 12 and the second 13.
        Dim made As Object = Activator.CreateInstance(type)
        If depth < 2 Then
            For Each member As PropertyInfo In type.GetProperties().Where(Function(p) p.CanWrite)
                n += 1
                member.SetValue(made, Make(member.PropertyType, n, depth + 1))
            Next
        End If
        Return made
    End Function

    ' The value as text, to compare what crossed the wire with what was meant.
    Private Shared Function Text(ByVal value As Object) As String
        ' Values that crossed the wire come back as new objects without value equality, so both
        ' sides are compared as serialized text; Nothing maps to a fixed marker so two Nothings
        ' match.
        If value Is Nothing Then Return "(Nothing)"
        Dim writer As New StringWriter()
        ' A DataSet returns its own XML directly, so the writer is used only by the other two
        ' branches.
        If TypeOf value Is DataSet Then Return DirectCast(value, DataSet).GetXml()
        If TypeOf value Is DataTable Then
            DirectCast(value, DataTable).WriteXml(writer)
        Else
            Dim serializer As New XmlSerializer(value.GetType())
            serializer.Serialize(writer, value)
        End If
        Return writer.ToString()
    End Function

    <Fact>
    Public Sub EveryOperationAnswersWithTheByRefValuesAndTheComputedResult()
        Dim core As Core = standIn.NewCore()
        ' Only the methods marked as SOAP document operations are exercised; the count of 173
        ' makes any added or removed operation fail this test.
        Dim operations = GetType(Core).GetMethods().Where(Function(m) m.GetCustomAttribute(Of SoapDocumentMethodAttribute)() IsNot Nothing).ToList()
        Assert.Equal(173, operations.Count)
        Dim failures As New List(Of String)
        For Each method As MethodInfo In operations
            Dim parameters() As ParameterInfo = method.GetParameters()
            Dim sent(parameters.Length - 1) As Object
            For i As Integer = 0 To parameters.Length - 1
                Dim type As Type = parameters(i).ParameterType
                ' A ByRef parameter's type is the reference type T&, so its element type is built;
                ' n = 10 * i + 1 gives 1, 11, 21 for successive parameters.
                sent(i) = Make(If(type.IsByRef, type.GetElementType(), type), 10 * i + 1)
            Next
            ' Invoke writes ByRef results back into the array it is given, so a copy is passed and
            ' sent keeps the values as they went out.
            Dim args() As Object = CType(sent.Clone(), Object())
            Try
                Dim returned As Object = method.Invoke(core, args)
                ' The expected answer comes from WsUsuarios.Answer given the same method and the
                ' values as sent; its element 0 is compared with the return value.
                Dim expected() As Object = Global.WsUsuarios.WsUsuarios.Answer(method, sent)
                If method.ReturnType IsNot GetType(Void) AndAlso Text(returned) <> Text(expected(0)) Then
                    failures.Add(method.Name & ": result " & Text(returned))
                End If
                For i As Integer = 0 To parameters.Length - 1
                    If parameters(i).ParameterType.IsByRef Then
                        If Text(args(i)) <> Text(sent(i)) Then failures.Add(method.Name & ": " & parameters(i).Name & " " & Text(args(i)))
                    End If
                Next
            Catch ex As TargetInvocationException
                failures.Add(method.Name & ": " & ex.InnerException.Message)
            End Try
        Next
        Assert.Empty(failures)
    End Sub

    <Fact>
    Public Sub BeginAndEndGiveBackTheTicketGroupAndRespuesta()
        Dim core As Core = standIn.NewCore()
        Dim ticket As New IDTicket With {.UsrID = "ana"}
        Dim group As New GrupoAdmin With {.Descripcion = "raiz"}
        Dim answer As New Respuesta With {.RespuestaID = "ok"}
        Dim pending As IAsyncResult = core.BeginActualizaYMueve_GrupoAdmin(ticket, group, answer, "mover", Nothing, Nothing)
        Dim ticketBack As IDTicket = Nothing, groupBack As GrupoAdmin = Nothing, answerBack As Respuesta = Nothing
        ' End takes the pending result and fills the three ByRef outputs that Begin sent.
        core.EndActualizaYMueve_GrupoAdmin(pending, ticketBack, groupBack, answerBack)
        Assert.Equal("ana", ticketBack.UsrID)
        Assert.Equal("raiz", groupBack.Descripcion)
        Assert.Equal("ok", answerBack.RespuestaID)
    End Sub

    ' Starts an Async call through start and waits for the Completed event that it raises.
    Private Shared Function Completed(Of T As EventArgs)(ByVal start As Action(Of Action(Of Object, T))) As T
        Dim raised As T = Nothing
        Using done As New ManualResetEvent(False)
            start(Sub(sender, e)
                      raised = e
                      done.Set()
                  End Sub)
            ' Waits up to 20 seconds; raised is assigned before done.Set, so it holds the event's
            ' arguments once WaitOne succeeds.
            Assert.True(done.WaitOne(20000), "the Completed event was not raised")
        End Using
        Return raised
    End Function

    <Fact>
    Public Sub AsyncCallsRaiseTheirCompletedEvents()
        Dim core As Core = standIn.NewCore()
        Dim login As LoginCompletedEventArgs = Completed(Of LoginCompletedEventArgs)(
            Sub(handler)
                ' A forwarding lambda adapts the generic handler to this event's own delegate
                ' type.
                AddHandler core.LoginCompleted, Sub(sender, e) handler(sender, e)
                core.LoginAsync("ana", "secreto", 3, 4, "127.0.0.1", New Respuesta With {.RespuestaID = "ok"})
            End Sub)
        Assert.Equal("ana", login.Result.UsrID)
        ' Of the two numbers sent, 3 and 4, the second is expected back as ProyectoID.
        Assert.Equal(4, login.Result.ProyectoID)
        Assert.Equal("ok", login.pRespuesta.RespuestaID)
        Dim ticket As New IDTicket With {.UsrID = "ana"}
        Dim hijos As ColGrupoAdminHijosCompletedEventArgs = Completed(Of ColGrupoAdminHijosCompletedEventArgs)(
            Sub(handler)
                AddHandler core.ColGrupoAdminHijosCompleted, Sub(sender, e) handler(sender, e)
                core.ColGrupoAdminHijosAsync(ticket, 7, New Respuesta())
            End Sub)
        ' The table is expected to carry the operation's name, and the ByRef ticket and group id
        ' come back unchanged.
        Assert.Equal("ColGrupoAdminHijos", hijos.Result.Tables(0).TableName)
        Assert.Equal("ana", hijos.ptTicket.UsrID)
        Assert.Equal(7, hijos.aGupoAdminID)
        Assert.NotNull(hijos.pRespuesta)
        Dim soloHijos As ColGrupoAdminSoloHijosCompletedEventArgs = Completed(Of ColGrupoAdminSoloHijosCompletedEventArgs)(
            Sub(handler)
                AddHandler core.ColGrupoAdminSoloHijosCompleted, Sub(sender, e) handler(sender, e)
                core.ColGrupoAdminSoloHijosAsync(ticket, 8, 2, New Respuesta())
            End Sub)
        ' The third argument, 2, is expected in the pParentID column of the first row.
        Assert.Equal(2, soloHijos.Result.Tables(0).Rows(0)("pParentID"))
        Assert.Equal(8, soloHijos.aGupoAdminID)
        Assert.Equal("ana", soloHijos.ptTicket.UsrID)
    End Sub

    <Fact>
    Public Sub CancelAsyncCompletesTheCallAsCancelled()
        ' A listener that takes the connection and never answers keeps the call pending.
        Dim silent As New Sockets.TcpListener(IPAddress.Loopback, 0)
        silent.Start()
        Try
            ' The Url points at the silent listener's port, so the request connects but gets no
            ' reply.
            Dim core As New Core With {.Url = "http://localhost:" & CType(silent.LocalEndpoint, IPEndPoint).Port & "/WsUsuarios/Core.asmx"}
            Dim token As New Object()
            Dim cancelled As LogOffCompletedEventArgs = Completed(Of LogOffCompletedEventArgs)(
                Sub(handler)
                    AddHandler core.LogOffCompleted, Sub(sender, e) handler(sender, e)
                    core.LogOffAsync(New IDTicket(), token)
                    ' Cancelling with the same token that started the call ends it as cancelled,
                    ' and the completed arguments carry that token as UserState.
                    core.CancelAsync(token)
                End Sub)
            Assert.True(cancelled.Cancelled)
            Assert.Same(token, cancelled.UserState)
            ' Reading a result property after cancellation throws InvalidOperationException, as
            ' AsyncCompletedEventArgs does for cancelled calls.
            Assert.Throws(Of InvalidOperationException)(Function() cancelled.ptTicket)
        Finally
            ' Stopping in Finally releases the port even when an assertion fails.
            silent.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub ACallToAPathTheServiceDoesNotServeFails()
        ' The same host and port with a path the listener does not serve must fail both the
        ' blocking call and the Async call.
        Dim core As New Core With {.Url = standIn.Url.Replace("Core.asmx", "Otro.asmx")}
        Assert.Throws(Of WebException)(Function() core.Login("ana", "secreto", 1, 1, "127.0.0.1", New Respuesta()))
        Dim failed As LoginCompletedEventArgs = Completed(Of LoginCompletedEventArgs)(
            Sub(handler)
                AddHandler core.LoginCompleted, Sub(sender, e) handler(sender, e)
                core.LoginAsync("ana", "secreto", 1, 1, "127.0.0.1", New Respuesta())
            End Sub)
        Assert.NotNull(failed.Error)
        ' The Async failure arrives in Error, and reading Result rethrows it wrapped in
        ' TargetInvocationException.
        Assert.Throws(Of TargetInvocationException)(Function() failed.Result)
    End Sub

    <Fact>
    Public Sub UrlComesFromTheSettingsAndMovingItElsewhereDropsDefaultCredentials()
        Dim core As New Core()
        ' A Core built without arguments takes this Url and uses default credentials.
        Assert.Equal("http://localhost:8080/WsUsuarios/Core.asmx", core.Url)
        Assert.True(core.UseDefaultCredentials)
        core.Url = "http://servidor:8080/WsUsuarios/Core.asmx"
        ' Moving Url to another address turns default credentials off unless UseDefaultCredentials
        ' was set explicitly, as the second client shows.
        Assert.False(core.UseDefaultCredentials)
        Dim chosen As New Core With {.UseDefaultCredentials = True}
        chosen.Url = "http://servidor:8080/WsUsuarios/Core.asmx"
        Assert.True(chosen.UseDefaultCredentials)
    End Sub

End Class
