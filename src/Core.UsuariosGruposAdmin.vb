' Calls remote SOAP operations from the client side, each offered in three forms: a blocking
' method, a Begin/End pair built on IAsyncResult, and a pair of event-based Async overloads with a
' private completion handler. Every form packs the arguments into an Object array in the order the
' method declares them. It passes that array, with the operation name, to the Invoke, BeginInvoke
' or InvokeAsync inherited from SoapHttpClientProtocol. The reply comes back as an Object array:
' element 0 is the return value and the later elements are the ByRef parameters in declaration
' order, which the blocking and End methods copy back into the caller's variables. The Async
' overloads share per-operation delegate fields created on first use, and each completion handler
' raises its Completed event only when a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class Core
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Runs when an InvokeAsync call for ColIdentidadUsr finishes, whether it succeeded, failed or
    ''' was cancelled. The check reads the hidden backing field VB creates for the
    ''' ColIdentidadUsrCompleted event, so with no subscriber the reply is dropped without any
    ''' error.
    ''' </summary>
    Private Sub OnColIdentidadUsrOperationCompleted(ByVal arg As Object)
        If (Not (Me.ColIdentidadUsrCompletedEvent) Is Nothing) Then
            ' The framework hands the completion data over typed as Object, so it is cast back to
            ' InvokeCompletedEventArgs to reach Results, Error, Cancelled and UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is forwarded as the raw reply array, return value first. A fault from the
            ' call arrives in Error instead of being thrown on this path.
            RaiseEvent ColIdentidadUsrCompleted(Me, New ColIdentidadUsrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The string given to Invoke names this very method, so the framework can find it and read
    ''' this attribute's SOAP action, namespaces and literal wrapped style. Renaming the method
    ''' without changing that string makes the lookup fail.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColIdentidadUsrResp", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColIdentidadUsrResp(ByRef ptTicket As IDTicket, ByVal pstrUsrID As String, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' ptTicket and pRespuesta travel both ways, while pstrUsrID is only sent. The array must
        ' list them in the same order as the method's parameters.
        Dim results() As Object = Me.Invoke("ColIdentidadUsrResp", New Object() {ptTicket, pstrUsrID, pRespuesta})
        ' Reply layout: 0 is the DataSet, 1 is the ticket and 2 is the Respuesta. pstrUsrID is
        ' ByVal and takes no slot, so three parameters give a three-element reply.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' A null element converts to Nothing, so a missing DataSet reaches the caller as Nothing
        ' rather than as an exception.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the same request without blocking. Every argument is ByVal because the updated ticket
    ''' and Respuesta can be read only through EndColIdentidadUsrResp.
    ''' </summary>
    Public Function BeginColIdentidadUsrResp(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColIdentidadUsrResp", New Object() {ptTicket, pstrUsrID, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' asyncResult must come from BeginColIdentidadUsrResp. EndInvoke waits for the reply and
    ''' rethrows any fault, then the reply is unpacked with the same index layout as the blocking
    ''' call.
    ''' </summary>
    Public Function EndColIdentidadUsrResp(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so this call carries no token that sets it apart from other
    ''' calls still in flight.
    ''' </summary>
    Public Overloads Sub ColIdentidadUsrRespAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pRespuesta As Respuesta)
        Me.ColIdentidadUsrRespAsync(ptTicket, pstrUsrID, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub ColIdentidadUsrRespAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' The delegate is created on the first Async call on this instance and then reused, so
        ' every later call shares one completion handler.
        If (Me.ColIdentidadUsrRespOperationCompleted Is Nothing) Then
            Me.ColIdentidadUsrRespOperationCompleted = AddressOf Me.OnColIdentidadUsrRespOperationCompleted
        End If
        ' Returns at once. The reply is routed to OnColIdentidadUsrRespOperationCompleted through
        ' the synchronization context captured here, so a UI caller receives the event on its own
        ' thread.
        Me.InvokeAsync("ColIdentidadUsrResp", New Object() {ptTicket, pstrUsrID, pRespuesta}, Me.ColIdentidadUsrRespOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Same guard as the other handlers: with nothing subscribed to ColIdentidadUsrRespCompleted,
    ''' the finished reply is discarded.
    ''' </summary>
    Private Sub OnColIdentidadUsrRespOperationCompleted(ByVal arg As Object)
        If (Not (Me.ColIdentidadUsrRespCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' userState is passed back unchanged, so the subscriber can match this completion to
            ' the Async call that started it.
            RaiseEvent ColIdentidadUsrRespCompleted(Me, New ColIdentidadUsrRespCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends only the ticket and Respuesta, both ByRef. The request array therefore has two
    ''' elements and the reply has three.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColUsuarios", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColUsuarios(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' The server may return a changed ticket, so callers that reuse ptTicket across calls need
        ' the value written back below.
        Dim results() As Object = Me.Invoke("ColUsuarios", New Object() {ptTicket, pRespuesta})
        ' Slots 1 and 2 follow the ticket and Respuesta in signature order. Reordering the
        ' parameters would also move these indices.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The non-blocking form takes the two ByVal inputs plus the callback and state that
    ''' BeginInvoke stores in the returned IAsyncResult.
    ''' </summary>
    Public Function BeginColUsuarios(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColUsuarios", New Object() {ptTicket, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Unpacks the same three-slot reply as ColUsuarios. Calling it before completion blocks the
    ''' calling thread until the reply arrives.
    ''' </summary>
    Public Function EndColUsuarios(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ColUsuariosAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        ' Delegates to the four-argument overload, so both entry points share one completion path.
        Me.ColUsuariosAsync(ptTicket, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub ColUsuariosAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Binds the completion handler only once; without this check, every Async call would
        ' allocate a new delegate.
        If (Me.ColUsuariosOperationCompleted Is Nothing) Then
            Me.ColUsuariosOperationCompleted = AddressOf Me.OnColUsuariosOperationCompleted
        End If
        ' Any failure is reported through the Completed event's Error, not thrown from this
        ' method.
        Me.InvokeAsync("ColUsuarios", New Object() {ptTicket, pRespuesta}, Me.ColUsuariosOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ColUsuariosCompleted with the raw reply array only when a handler is attached.
    ''' </summary>
    Private Sub OnColUsuariosOperationCompleted(ByVal arg As Object)
        If (Not (Me.ColUsuariosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColUsuariosCompleted(Me, New ColUsuariosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same request shape as ColIdentidadUsrResp: ticket and Respuesta ByRef, user id sent only.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColPerfilesUsr", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColPerfilesUsr(ByRef ptTicket As IDTicket, ByVal pstrUsrID As String, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' pstrUsrID sits between the two ByRef values in the request but has no slot in the reply.
        Dim results() As Object = Me.Invoke("ColPerfilesUsr", New Object() {ptTicket, pstrUsrID, pRespuesta})
        ' Slot 1 is the ticket and slot 2 is the Respuesta, exactly as in the other calls that
        ' take a user id.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The caller's variables stay untouched until EndColPerfilesUsr copies the reply into them.
    ''' </summary>
    Public Function BeginColPerfilesUsr(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColPerfilesUsr", New Object() {ptTicket, pstrUsrID, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The indices must match those in ColPerfilesUsr, because both read the same reply layout.
    ''' </summary>
    Public Function EndColPerfilesUsr(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ColPerfilesUsrAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pRespuesta As Respuesta)
        Me.ColPerfilesUsrAsync(ptTicket, pstrUsrID, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub ColPerfilesUsrAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' First use binds OnColPerfilesUsrOperationCompleted, and later calls reuse the stored
        ' delegate.
        If (Me.ColPerfilesUsrOperationCompleted Is Nothing) Then
            Me.ColPerfilesUsrOperationCompleted = AddressOf Me.OnColPerfilesUsrOperationCompleted
        End If
        ' The argument order mirrors the blocking call, so the server sees the same request either
        ' way.
        Me.InvokeAsync("ColPerfilesUsr", New Object() {ptTicket, pstrUsrID, pRespuesta}, Me.ColPerfilesUsrOperationCompleted, userState)
    End Sub
    
    Private Sub OnColPerfilesUsrOperationCompleted(ByVal arg As Object)
        ' No listener on ColPerfilesUsrCompleted means the reply is dropped here.
        If (Not (Me.ColPerfilesUsrCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColPerfilesUsrCompleted(Me, New ColPerfilesUsrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A separate operation with the same signature as ColPerfilesUsr. Only the operation name and
    ''' SOAP action differ, so the two calls stay in step only while both keep this layout.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColPerfilesUsrPropio", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColPerfilesUsrPropio(ByRef ptTicket As IDTicket, ByVal pstrUsrID As String, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Three values go out, and the reply again holds the DataSet, ticket and Respuesta at 0, 1
        ' and 2.
        Dim results() As Object = Me.Invoke("ColPerfilesUsrPropio", New Object() {ptTicket, pstrUsrID, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form of ColPerfilesUsrPropio; results can be read only through
    ''' EndColPerfilesUsrPropio.
    ''' </summary>
    Public Function BeginColPerfilesUsrPropio(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColPerfilesUsrPropio", New Object() {ptTicket, pstrUsrID, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until done, rethrows any fault, then writes slots 1 and 2 back to the caller.
    ''' </summary>
    Public Function EndColPerfilesUsrPropio(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ColPerfilesUsrPropioAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pRespuesta As Respuesta)
        Me.ColPerfilesUsrPropioAsync(ptTicket, pstrUsrID, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub ColPerfilesUsrPropioAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' The delegate field is set lazily, as for every other operation in this class.
        If (Me.ColPerfilesUsrPropioOperationCompleted Is Nothing) Then
            Me.ColPerfilesUsrPropioOperationCompleted = AddressOf Me.OnColPerfilesUsrPropioOperationCompleted
        End If
        Me.InvokeAsync("ColPerfilesUsrPropio", New Object() {ptTicket, pstrUsrID, pRespuesta}, Me.ColPerfilesUsrPropioOperationCompleted, userState)
    End Sub
    
    Private Sub OnColPerfilesUsrPropioOperationCompleted(ByVal arg As Object)
        ' Raises ColPerfilesUsrPropioCompleted only when a handler is attached.
        If (Not (Me.ColPerfilesUsrPropioCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColPerfilesUsrPropioCompleted(Me, New ColPerfilesUsrPropioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same two-argument shape as ColUsuarios, with ticket and Respuesta both ByRef.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColUsuariosAdministrar", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColUsuariosAdministrar(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Two inputs go out, and the reply holds three elements, the first being the DataSet.
        Dim results() As Object = Me.Invoke("ColUsuariosAdministrar", New Object() {ptTicket, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Non-blocking start; the returned IAsyncResult must be handed to EndColUsuariosAdministrar.
    ''' </summary>
    Public Function BeginColUsuariosAdministrar(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColUsuariosAdministrar", New Object() {ptTicket, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads the DataSet from slot 0 and restores the ticket and Respuesta from slots 1 and 2.
    ''' </summary>
    Public Function EndColUsuariosAdministrar(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ColUsuariosAdministrarAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        Me.ColUsuariosAdministrarAsync(ptTicket, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub ColUsuariosAdministrarAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Binds the handler on first use, so all calls on this instance share it.
        If (Me.ColUsuariosAdministrarOperationCompleted Is Nothing) Then
            Me.ColUsuariosAdministrarOperationCompleted = AddressOf Me.OnColUsuariosAdministrarOperationCompleted
        End If
        Me.InvokeAsync("ColUsuariosAdministrar", New Object() {ptTicket, pRespuesta}, Me.ColUsuariosAdministrarOperationCompleted, userState)
    End Sub
    
    Private Sub OnColUsuariosAdministrarOperationCompleted(ByVal arg As Object)
        ' With no subscriber to ColUsuariosAdministrarCompleted, the result is lost.
        If (Not (Me.ColUsuariosAdministrarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColUsuariosAdministrarCompleted(Me, New ColUsuariosAdministrarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same shape as ColUsuariosAdministrar but a distinct operation name, which must match this
    ''' method's name for Invoke to locate it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColUsuariosAdministrartodo", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColUsuariosAdministrartodo(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' The request again has two elements, and the reply adds the DataSet in front.
        Dim results() As Object = Me.Invoke("ColUsuariosAdministrartodo", New Object() {ptTicket, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The ticket and Respuesta passed here are sent as-is; updated values arrive only through the
    ''' End method.
    ''' </summary>
    Public Function BeginColUsuariosAdministrartodo(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColUsuariosAdministrartodo", New Object() {ptTicket, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the reply arrives and unpacks it with the usual three-slot layout.
    ''' </summary>
    Public Function EndColUsuariosAdministrartodo(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ColUsuariosAdministrartodoAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        Me.ColUsuariosAdministrartodoAsync(ptTicket, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub ColUsuariosAdministrartodoAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Lazy creation of the delegate field shared by later Async calls.
        If (Me.ColUsuariosAdministrartodoOperationCompleted Is Nothing) Then
            Me.ColUsuariosAdministrartodoOperationCompleted = AddressOf Me.OnColUsuariosAdministrartodoOperationCompleted
        End If
        Me.InvokeAsync("ColUsuariosAdministrartodo", New Object() {ptTicket, pRespuesta}, Me.ColUsuariosAdministrartodoOperationCompleted, userState)
    End Sub
    
    Private Sub OnColUsuariosAdministrartodoOperationCompleted(ByVal arg As Object)
        ' Raises ColUsuariosAdministrartodoCompleted only when a handler is attached.
        If (Not (Me.ColUsuariosAdministrartodoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColUsuariosAdministrartodoCompleted(Me, New ColUsuariosAdministrartodoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Five arguments go out, but only three are ByRef: poperABC and sDescripcion are only sent.
    ''' The reply therefore holds the Integer at 0 and the ticket, IdentidadUsr and Respuesta at 1,
    ''' 2 and 3.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ABC_IdentidadUsr", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ABC_IdentidadUsr(ByRef ptTicket As IDTicket, ByRef pIdentidadUsr As IdentidadUsr, ByVal poperABC As OperacionesABC, ByRef pRespuesta As Respuesta, ByVal sDescripcion As String) As Integer
        ' The request keeps the declaration order, so poperABC lands between pIdentidadUsr and
        ' pRespuesta.
        Dim results() As Object = Me.Invoke("ABC_IdentidadUsr", New Object() {ptTicket, pIdentidadUsr, poperABC, pRespuesta, sDescripcion})
        ptTicket = CType(results(1),IDTicket)
        ' pIdentidadUsr is replaced by the instance deserialized from the reply. Other references
        ' the caller kept to the old instance do not see the server's values.
        pIdentidadUsr = CType(results(2),IdentidadUsr)
        pRespuesta = CType(results(3),Respuesta)
        ' CType of Nothing to Integer yields 0, so a missing return value would look the same as a
        ' real 0.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' All five inputs plus callback and state are passed. The updated IdentidadUsr can be read
    ''' only through EndABC_IdentidadUsr.
    ''' </summary>
    Public Function BeginABC_IdentidadUsr(ByVal ptTicket As IDTicket, ByVal pIdentidadUsr As IdentidadUsr, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ABC_IdentidadUsr", New Object() {ptTicket, pIdentidadUsr, poperABC, pRespuesta, sDescripcion}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Unpacks four slots, one more than the DataSet calls, because pIdentidadUsr also comes back.
    ''' </summary>
    Public Function EndABC_IdentidadUsr(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pIdentidadUsr As IdentidadUsr, ByRef pRespuesta As Respuesta) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pIdentidadUsr = CType(results(2),IdentidadUsr)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub ABC_IdentidadUsrAsync(ByVal ptTicket As IDTicket, ByVal pIdentidadUsr As IdentidadUsr, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String)
        ' Forwards with Nothing as userState, keeping one code path for both overloads.
        Me.ABC_IdentidadUsrAsync(ptTicket, pIdentidadUsr, poperABC, pRespuesta, sDescripcion, Nothing)
    End Sub
    
    Public Overloads Sub ABC_IdentidadUsrAsync(ByVal ptTicket As IDTicket, ByVal pIdentidadUsr As IdentidadUsr, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String, ByVal userState As Object)
        ' The completion delegate is created once per instance and reused.
        If (Me.ABC_IdentidadUsrOperationCompleted Is Nothing) Then
            Me.ABC_IdentidadUsrOperationCompleted = AddressOf Me.OnABC_IdentidadUsrOperationCompleted
        End If
        ' Returns immediately; the Integer result and the updated values reach the subscriber only
        ' as the raw Results array.
        Me.InvokeAsync("ABC_IdentidadUsr", New Object() {ptTicket, pIdentidadUsr, poperABC, pRespuesta, sDescripcion}, Me.ABC_IdentidadUsrOperationCompleted, userState)
    End Sub
    
    Private Sub OnABC_IdentidadUsrOperationCompleted(ByVal arg As Object)
        ' Raises ABC_IdentidadUsrCompleted only if something is subscribed.
        If (Not (Me.ABC_IdentidadUsrCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ABC_IdentidadUsrCompleted(Me, New ABC_IdentidadUsrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' aGupoAdminID is ByRef, so the service can send back a group id that overwrites the caller's
    ''' variable. It takes slot 2 and pushes Respuesta to slot 3.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColGrupoAdmin", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColGrupoAdmin(ByRef ptTicket As IDTicket, ByRef aGupoAdminID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' The group id travels in the middle of the request, between the ticket and the Respuesta.
        Dim results() As Object = Me.Invoke("ColGrupoAdmin", New Object() {ptTicket, aGupoAdminID, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        ' The returned id replaces the one the caller passed in, so callers should not assume it
        ' is unchanged.
        aGupoAdminID = CType(results(2),Integer)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The id is sent ByVal here; an updated id is available only from EndColGrupoAdmin.
    ''' </summary>
    Public Function BeginColGrupoAdmin(ByVal ptTicket As IDTicket, ByVal aGupoAdminID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColGrupoAdmin", New Object() {ptTicket, aGupoAdminID, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Uses the four-slot layout: DataSet, ticket, group id, Respuesta.
    ''' </summary>
    Public Function EndColGrupoAdmin(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef aGupoAdminID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        aGupoAdminID = CType(results(2),Integer)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ColGrupoAdminAsync(ByVal ptTicket As IDTicket, ByVal aGupoAdminID As Integer, ByVal pRespuesta As Respuesta)
        Me.ColGrupoAdminAsync(ptTicket, aGupoAdminID, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub ColGrupoAdminAsync(ByVal ptTicket As IDTicket, ByVal aGupoAdminID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' First Async call binds the handler; later calls reuse it.
        If (Me.ColGrupoAdminOperationCompleted Is Nothing) Then
            Me.ColGrupoAdminOperationCompleted = AddressOf Me.OnColGrupoAdminOperationCompleted
        End If
        Me.InvokeAsync("ColGrupoAdmin", New Object() {ptTicket, aGupoAdminID, pRespuesta}, Me.ColGrupoAdminOperationCompleted, userState)
    End Sub
    
    Private Sub OnColGrupoAdminOperationCompleted(ByVal arg As Object)
        ' Raises ColGrupoAdminCompleted only when a handler is attached.
        If (Not (Me.ColGrupoAdminCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColGrupoAdminCompleted(Me, New ColGrupoAdminCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same layout as ColGrupoAdmin, with the group id ByRef in slot 2 and a DataSet returned.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColGrupoAdminHijos", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColGrupoAdminHijos(ByRef ptTicket As IDTicket, ByRef aGupoAdminID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Three values go out, and four come back, counting the DataSet.
        Dim results() As Object = Me.Invoke("ColGrupoAdminHijos", New Object() {ptTicket, aGupoAdminID, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        aGupoAdminID = CType(results(2),Integer)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The id, ticket and Respuesta are sent by value; writing them back requires
    ''' EndColGrupoAdminHijos.
    ''' </summary>
    Public Function BeginColGrupoAdminHijos(ByVal ptTicket As IDTicket, ByVal aGupoAdminID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColGrupoAdminHijos", New Object() {ptTicket, aGupoAdminID, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must use the same indices as ColGrupoAdminHijos, because the reply layout is shared.
    ''' </summary>
    Public Function EndColGrupoAdminHijos(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef aGupoAdminID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        aGupoAdminID = CType(results(2),Integer)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ColGrupoAdminHijosAsync(ByVal ptTicket As IDTicket, ByVal aGupoAdminID As Integer, ByVal pRespuesta As Respuesta)
        Me.ColGrupoAdminHijosAsync(ptTicket, aGupoAdminID, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub ColGrupoAdminHijosAsync(ByVal ptTicket As IDTicket, ByVal aGupoAdminID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Binds OnColGrupoAdminHijosOperationCompleted on the first Async call only.
        If (Me.ColGrupoAdminHijosOperationCompleted Is Nothing) Then
            Me.ColGrupoAdminHijosOperationCompleted = AddressOf Me.OnColGrupoAdminHijosOperationCompleted
        End If
        Me.InvokeAsync("ColGrupoAdminHijos", New Object() {ptTicket, aGupoAdminID, pRespuesta}, Me.ColGrupoAdminHijosOperationCompleted, userState)
    End Sub
    
    Private Sub OnColGrupoAdminHijosOperationCompleted(ByVal arg As Object)
        ' Raises ColGrupoAdminHijosCompleted only when a handler is attached.
        If (Not (Me.ColGrupoAdminHijosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColGrupoAdminHijosCompleted(Me, New ColGrupoAdminHijosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' pParentID is only sent and gets no slot. The reply layout therefore stays DataSet, ticket,
    ''' group id, Respuesta, even though four values go out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColGrupoAdminSoloHijos", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColGrupoAdminSoloHijos(ByRef ptTicket As IDTicket, ByRef aGupoAdminID As Integer, ByVal pParentID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' The request order is ticket, group id, parent id, Respuesta, which matches the method
        ' signature.
        Dim results() As Object = Me.Invoke("ColGrupoAdminSoloHijos", New Object() {ptTicket, aGupoAdminID, pParentID, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        ' Slot 2 is the group id, not the parent id, because only ByRef parameters are returned.
        aGupoAdminID = CType(results(2),Integer)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Sends all four inputs in the same order as the blocking call. The updated ticket, group id
    ''' and Respuesta come back only through EndInvoke on the returned IAsyncResult.
    ''' </summary>
    Public Function BeginColGrupoAdminSoloHijos(ByVal ptTicket As IDTicket, ByVal aGupoAdminID As Integer, ByVal pParentID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColGrupoAdminSoloHijos", New Object() {ptTicket, aGupoAdminID, pParentID, pRespuesta}, callback, asyncState)
    End Function
End Class
