' Calls a set of remote SOAP operations for the Core client proxy. Most operations have four kinds
' of entry point: a blocking call, a Begin/End pair, and a pair of Async overloads with a private
' completion handler. Each entry point packs its arguments into an object array in parameter order
' and hands that array, with the operation name, to the SoapHttpClientProtocol base class. The
' base class returns an array where slot 0 holds the operation's return value and the later slots
' hold the ByRef parameters in declaration order. The blocking and End methods copy those slots
' back into the caller's variables. The Async overloads instead report through a Completed event
' raised by the handler.
Imports System.Web.Services, System.Web.Services.Protocols, System.ComponentModel

Partial Public Class Core
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Finishes a call started by BeginABC_Permiso. EndInvoke waits for the reply and rethrows any
    ''' failure of the call, so the ByRef arguments are assigned only on success. The result slots
    ''' are 0 for the Integer return, 1 for the ticket, 2 for the permiso and 3 for the respuesta.
    ''' poperABC gets no slot because it was sent by value.
    ''' </summary>
    Public Function EndABC_Permiso(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pPermiso As Permiso, ByRef pRespuesta As Respuesta) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1), IDTicket)
        pPermiso = CType(results(2), Permiso)
        pRespuesta = CType(results(3), Respuesta)
        ' CType turns a missing (Nothing) return value into 0 for Integer, so a reply that carries
        ' no value reads the same as a returned 0.
        Return CType(results(0), Integer)
    End Function

    ''' <summary>
    ''' Passes Nothing as userState, so completion events from concurrent calls started through this
    ''' overload cannot be told apart by UserState.
    ''' </summary>
    Public Overloads Sub ABC_PermisoAsync(ByVal ptTicket As IDTicket, ByVal pPermiso As Permiso, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta)
        Me.ABC_PermisoAsync(ptTicket, pPermiso, poperABC, pRespuesta, Nothing)
    End Sub

    Public Overloads Sub ABC_PermisoAsync(ByVal ptTicket As IDTicket, ByVal pPermiso As Permiso, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' The completion delegate is created on first use and kept in a field, so later calls on
        ' this instance reuse it instead of allocating a new one.
        If (Me.ABC_PermisoOperationCompleted Is Nothing) Then
            Me.ABC_PermisoOperationCompleted = AddressOf Me.OnABC_PermisoOperationCompleted
        End If
        ' InvokeAsync returns at once. Because every argument here is by value, the server's
        ' updated ticket, permiso and respuesta never reach the caller's variables; they arrive
        ' only in the Results array of the completed event.
        Me.InvokeAsync("ABC_Permiso", New Object() {ptTicket, pPermiso, poperABC, pRespuesta}, Me.ABC_PermisoOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs when InvokeAsync finishes. ABC_PermisoCompletedEvent is the language's backing delegate
    ''' for the ABC_PermisoCompleted event and is Nothing while no handler is attached. In that case
    ''' the outcome, including any error, is silently dropped.
    ''' </summary>
    Private Sub OnABC_PermisoOperationCompleted(ByVal arg As Object)
        If (Not (Me.ABC_PermisoCompletedEvent) Is Nothing) Then
            ' The base class passes an InvokeCompletedEventArgs here. Its raw Results array,
            ' Error, Cancelled flag and UserState are forwarded unchanged into the event
            ' arguments.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ABC_PermisoCompleted(Me, New ABC_PermisoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Uses a document/literal wrapped binding: the request and response bodies are each one
    ''' element named after the operation, inside the namespace given here. The first string is the
    ''' SOAPAction value, and the service matches on these strings.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ABC_Modulo", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ABC_Modulo(ByRef ptTicket As IDTicket, ByRef pModulo As Modulo, ByVal poperABC As OperacionesABC, ByRef pRespuesta As Respuesta) As Integer
        ' Invoke blocks for the whole round trip and throws on a SOAP fault or transport error
        ' before any ByRef argument is overwritten. On success, results(0) is the Integer return
        ' and results(1) to results(3) are ptTicket, pModulo and pRespuesta.
        Dim results() As Object = Me.Invoke("ABC_Modulo", New Object() {ptTicket, pModulo, poperABC, pRespuesta})
        ' The caller's ticket variable is replaced by the ticket deserialized from the reply, so
        ' any other reference to the old ticket object keeps its old values.
        ptTicket = CType(results(1), IDTicket)
        pModulo = CType(results(2), Modulo)
        pRespuesta = CType(results(3), Respuesta)
        Return CType(results(0), Integer)
    End Function

    ''' <summary>
    ''' Starts the call without blocking. The callback runs when the reply is ready, and asyncState
    ''' comes back as IAsyncResult.AsyncState. The updated values can be read only by passing the
    ''' returned IAsyncResult to EndABC_Modulo.
    ''' </summary>
    Public Function BeginABC_Modulo(ByVal ptTicket As IDTicket, ByVal pModulo As Modulo, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ABC_Modulo", New Object() {ptTicket, pModulo, poperABC, pRespuesta}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Must receive the IAsyncResult returned by BeginABC_Modulo; its slot layout matches the
    ''' blocking ABC_Modulo.
    ''' </summary>
    Public Function EndABC_Modulo(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pModulo As Modulo, ByRef pRespuesta As Respuesta) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1), IDTicket)
        pModulo = CType(results(2), Modulo)
        pRespuesta = CType(results(3), Respuesta)
        Return CType(results(0), Integer)
    End Function

    Public Overloads Sub ABC_ModuloAsync(ByVal ptTicket As IDTicket, ByVal pModulo As Modulo, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta)
        Me.ABC_ModuloAsync(ptTicket, pModulo, poperABC, pRespuesta, Nothing)
    End Sub

    ''' <summary>
    ''' Uses its own callback field and the ABC_Modulo operation name, so completions of this
    ''' operation raise only ABC_ModuloCompleted and never another operation's event.
    ''' </summary>
    Public Overloads Sub ABC_ModuloAsync(ByVal ptTicket As IDTicket, ByVal pModulo As Modulo, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.ABC_ModuloOperationCompleted Is Nothing) Then
            Me.ABC_ModuloOperationCompleted = AddressOf Me.OnABC_ModuloOperationCompleted
        End If
        Me.InvokeAsync("ABC_Modulo", New Object() {ptTicket, pModulo, poperABC, pRespuesta}, Me.ABC_ModuloOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Does nothing when no handler is attached to ABC_ModuloCompleted, so a failed call started
    ''' through ABC_ModuloAsync goes unnoticed in that case.
    ''' </summary>
    Private Sub OnABC_ModuloOperationCompleted(ByVal arg As Object)
        If (Not (Me.ABC_ModuloCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ABC_ModuloCompleted(Me, New ABC_ModuloCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same wrapped binding as the other operations, with its own SOAPAction, so the operation name
    ''' string passed to Invoke must match this attribute's method.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ABC_Requerimiento", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ABC_Requerimiento(ByRef ptTicket As IDTicket, ByRef pRequerimiento As Requerimiento, ByVal poperABC As OperacionesABC, ByRef pRespuesta As Respuesta) As Integer
        ' Example: a reply of {0, ticket, requerimiento, respuesta} sets the three ByRef arguments
        ' from slots 1 to 3 and returns 0. poperABC is never echoed back.
        Dim results() As Object = Me.Invoke("ABC_Requerimiento", New Object() {ptTicket, pRequerimiento, poperABC, pRespuesta})
        ptTicket = CType(results(1), IDTicket)
        pRequerimiento = CType(results(2), Requerimiento)
        pRespuesta = CType(results(3), Respuesta)
        Return CType(results(0), Integer)
    End Function

    ''' <summary>
    ''' The arguments are captured into the request array at call time, so changing pRequerimiento
    ''' afterwards does not alter what is sent.
    ''' </summary>
    Public Function BeginABC_Requerimiento(ByVal ptTicket As IDTicket, ByVal pRequerimiento As Requerimiento, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ABC_Requerimiento", New Object() {ptTicket, pRequerimiento, poperABC, pRespuesta}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until the call started by BeginABC_Requerimiento completes. It rethrows that call's
    ''' failure instead of returning a value.
    ''' </summary>
    Public Function EndABC_Requerimiento(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRequerimiento As Requerimiento, ByRef pRespuesta As Respuesta) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1), IDTicket)
        pRequerimiento = CType(results(2), Requerimiento)
        pRespuesta = CType(results(3), Respuesta)
        Return CType(results(0), Integer)
    End Function

    Public Overloads Sub ABC_RequerimientoAsync(ByVal ptTicket As IDTicket, ByVal pRequerimiento As Requerimiento, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta)
        Me.ABC_RequerimientoAsync(ptTicket, pRequerimiento, poperABC, pRespuesta, Nothing)
    End Sub

    ''' <summary>
    ''' A userState supplied here is returned untouched in the completed event's UserState, which
    ''' lets the caller match the event to this request.
    ''' </summary>
    Public Overloads Sub ABC_RequerimientoAsync(ByVal ptTicket As IDTicket, ByVal pRequerimiento As Requerimiento, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.ABC_RequerimientoOperationCompleted Is Nothing) Then
            Me.ABC_RequerimientoOperationCompleted = AddressOf Me.OnABC_RequerimientoOperationCompleted
        End If
        Me.InvokeAsync("ABC_Requerimiento", New Object() {ptTicket, pRequerimiento, poperABC, pRespuesta}, Me.ABC_RequerimientoOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises ABC_RequerimientoCompleted on the context chosen by the base class's asynchronous
    ''' machinery, only when a handler is attached.
    ''' </summary>
    Private Sub OnABC_RequerimientoOperationCompleted(ByVal arg As Object)
        If (Not (Me.ABC_RequerimientoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ABC_RequerimientoCompleted(Me, New ABC_RequerimientoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Follows the same binding pattern as ABC_Modulo; changing the action or namespaces breaks
    ''' matching with the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ABC_ReqModulo", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ABC_ReqModulo(ByRef ptTicket As IDTicket, ByRef pReqModulo As ReqModulo, ByVal poperABC As OperacionesABC, ByRef pRespuesta As Respuesta) As Integer
        ' The slot layout is 0 = Integer return, 1 = ticket, 2 = reqmodulo, 3 = respuesta. A
        ' reordering of the parameter array would misalign every cast below.
        Dim results() As Object = Me.Invoke("ABC_ReqModulo", New Object() {ptTicket, pReqModulo, poperABC, pRespuesta})
        ptTicket = CType(results(1), IDTicket)
        pReqModulo = CType(results(2), ReqModulo)
        pRespuesta = CType(results(3), Respuesta)
        Return CType(results(0), Integer)
    End Function

    ''' <summary>
    ''' Begin methods take every object by value; only EndABC_ReqModulo can hand back the server's
    ''' copies.
    ''' </summary>
    Public Function BeginABC_ReqModulo(ByVal ptTicket As IDTicket, ByVal pReqModulo As ReqModulo, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ABC_ReqModulo", New Object() {ptTicket, pReqModulo, poperABC, pRespuesta}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Casts the same slots as ABC_ReqModulo. A slot holding an unexpected type makes CType throw
    ''' InvalidCastException here.
    ''' </summary>
    Public Function EndABC_ReqModulo(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pReqModulo As ReqModulo, ByRef pRespuesta As Respuesta) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1), IDTicket)
        pReqModulo = CType(results(2), ReqModulo)
        pRespuesta = CType(results(3), Respuesta)
        Return CType(results(0), Integer)
    End Function

    Public Overloads Sub ABC_ReqModuloAsync(ByVal ptTicket As IDTicket, ByVal pReqModulo As ReqModulo, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta)
        Me.ABC_ReqModuloAsync(ptTicket, pReqModulo, poperABC, pRespuesta, Nothing)
    End Sub

    ''' <summary>
    ''' Starts the ABC_ReqModulo call without blocking; the result is delivered only through
    ''' ABC_ReqModuloCompleted.
    ''' </summary>
    Public Overloads Sub ABC_ReqModuloAsync(ByVal ptTicket As IDTicket, ByVal pReqModulo As ReqModulo, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.ABC_ReqModuloOperationCompleted Is Nothing) Then
            Me.ABC_ReqModuloOperationCompleted = AddressOf Me.OnABC_ReqModuloOperationCompleted
        End If
        Me.InvokeAsync("ABC_ReqModulo", New Object() {ptTicket, pReqModulo, poperABC, pRespuesta}, Me.ABC_ReqModuloOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Forwards the base class's completion data to ABC_ReqModuloCompleted when at least one
    ''' handler is attached.
    ''' </summary>
    Private Sub OnABC_ReqModuloOperationCompleted(ByVal arg As Object)
        If (Not (Me.ABC_ReqModuloCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ABC_ReqModuloCompleted(Me, New ABC_ReqModuloCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Returns a Cliente rather than an Integer, and pnClienteID is sent by value. The reply
    ''' therefore has three slots: 0 = Cliente, 1 = ticket, 2 = respuesta.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/CargaCliente", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function CargaCliente(ByRef ptTicket As IDTicket, ByVal pnClienteID As Integer, ByRef pRespuesta As Respuesta) As Cliente
        Dim results() As Object = Me.Invoke("CargaCliente", New Object() {ptTicket, pnClienteID, pRespuesta})
        ptTicket = CType(results(1), IDTicket)
        pRespuesta = CType(results(2), Respuesta)
        ' If the reply carries no Cliente, CType yields Nothing, so callers must check for Nothing
        ' before using the result.
        Return CType(results(0), Cliente)
    End Function

    ''' <summary>
    ''' pnClienteID is boxed into the argument array as an Integer and serialized with the request.
    ''' </summary>
    Public Function BeginCargaCliente(ByVal ptTicket As IDTicket, ByVal pnClienteID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CargaCliente", New Object() {ptTicket, pnClienteID, pRespuesta}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Reads slot 2 as the respuesta, unlike the four-slot ABC methods, because this operation has
    ''' one fewer ByRef parameter.
    ''' </summary>
    Public Function EndCargaCliente(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As Cliente
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1), IDTicket)
        pRespuesta = CType(results(2), Respuesta)
        Return CType(results(0), Cliente)
    End Function

    Public Overloads Sub CargaClienteAsync(ByVal ptTicket As IDTicket, ByVal pnClienteID As Integer, ByVal pRespuesta As Respuesta)
        Me.CargaClienteAsync(ptTicket, pnClienteID, pRespuesta, Nothing)
    End Sub

    ''' <summary>
    ''' Creates the completion delegate lazily, then starts the call. pRespuesta is sent as given,
    ''' and its server copy appears only in the event Results.
    ''' </summary>
    Public Overloads Sub CargaClienteAsync(ByVal ptTicket As IDTicket, ByVal pnClienteID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.CargaClienteOperationCompleted Is Nothing) Then
            Me.CargaClienteOperationCompleted = AddressOf Me.OnCargaClienteOperationCompleted
        End If
        Me.InvokeAsync("CargaCliente", New Object() {ptTicket, pnClienteID, pRespuesta}, Me.CargaClienteOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Wraps the base class's completion data in CargaClienteCompletedEventArgs and raises
    ''' CargaClienteCompleted, but only when it has a handler.
    ''' </summary>
    Private Sub OnCargaClienteOperationCompleted(ByVal arg As Object)
        If (Not (Me.CargaClienteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CargaClienteCompleted(Me, New CargaClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same request shape as the other ABC operations, with a Cliente as the object sent and
    ''' returned.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ABC_Cliente", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ABC_Cliente(ByRef ptTicket As IDTicket, ByRef pCliente As Cliente, ByVal poperABC As OperacionesABC, ByRef pRespuesta As Respuesta) As Integer
        ' The returned pCliente is a new object built from the reply, so the caller's variable is
        ' replaced whether or not the server changed it.
        Dim results() As Object = Me.Invoke("ABC_Cliente", New Object() {ptTicket, pCliente, poperABC, pRespuesta})
        ptTicket = CType(results(1), IDTicket)
        pCliente = CType(results(2), Cliente)
        pRespuesta = CType(results(3), Respuesta)
        Return CType(results(0), Integer)
    End Function

    ''' <summary>
    ''' Starts ABC_Cliente in the background; pass the returned IAsyncResult to EndABC_Cliente to
    ''' get the Integer and the updated objects.
    ''' </summary>
    Public Function BeginABC_Cliente(ByVal ptTicket As IDTicket, ByVal pCliente As Cliente, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ABC_Cliente", New Object() {ptTicket, pCliente, poperABC, pRespuesta}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Slot layout matches ABC_Cliente: 0 = Integer, 1 = ticket, 2 = cliente, 3 = respuesta.
    ''' </summary>
    Public Function EndABC_Cliente(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pCliente As Cliente, ByRef pRespuesta As Respuesta) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1), IDTicket)
        pCliente = CType(results(2), Cliente)
        pRespuesta = CType(results(3), Respuesta)
        Return CType(results(0), Integer)
    End Function

    Public Overloads Sub ABC_ClienteAsync(ByVal ptTicket As IDTicket, ByVal pCliente As Cliente, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta)
        Me.ABC_ClienteAsync(ptTicket, pCliente, poperABC, pRespuesta, Nothing)
    End Sub

    ''' <summary>
    ''' A second call on this instance reuses the same completion delegate, and each completion is
    ''' matched to its call only through userState.
    ''' </summary>
    Public Overloads Sub ABC_ClienteAsync(ByVal ptTicket As IDTicket, ByVal pCliente As Cliente, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.ABC_ClienteOperationCompleted Is Nothing) Then
            Me.ABC_ClienteOperationCompleted = AddressOf Me.OnABC_ClienteOperationCompleted
        End If
        Me.InvokeAsync("ABC_Cliente", New Object() {ptTicket, pCliente, poperABC, pRespuesta}, Me.ABC_ClienteOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises ABC_ClienteCompleted only when a handler is subscribed.
    ''' </summary>
    Private Sub OnABC_ClienteOperationCompleted(ByVal arg As Object)
        If (Not (Me.ABC_ClienteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ABC_ClienteCompleted(Me, New ABC_ClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends no ticket, only the client id and the response object. Here results(1) is therefore
    ''' the Respuesta, not a ticket, and copying the ticket-based layout of the other methods would
    ''' cast the wrong element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColProyectos", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ColProyectos(ByVal pnClienteID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("ColProyectos", New Object() {pnClienteID, pRespuesta})
        pRespuesta = CType(results(1), Respuesta)
        ' The DataSet is deserialized from the reply; its tables and columns are decided by the
        ' service, not by this method.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The argument array holds only two elements, matching ColProyectos.
    ''' </summary>
    Public Function BeginColProyectos(ByVal pnClienteID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColProyectos", New Object() {pnClienteID, pRespuesta}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Only pRespuesta is written back; slot 0 is the DataSet.
    ''' </summary>
    Public Function EndColProyectos(ByVal asyncResult As System.IAsyncResult, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        pRespuesta = CType(results(1), Respuesta)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub ColProyectosAsync(ByVal pnClienteID As Integer, ByVal pRespuesta As Respuesta)
        Me.ColProyectosAsync(pnClienteID, pRespuesta, Nothing)
    End Sub

    ''' <summary>
    ''' Puts only the client id and response object in the request array, with no ticket, in the
    ''' same order as ColProyectos.
    ''' </summary>
    Public Overloads Sub ColProyectosAsync(ByVal pnClienteID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.ColProyectosOperationCompleted Is Nothing) Then
            Me.ColProyectosOperationCompleted = AddressOf Me.OnColProyectosOperationCompleted
        End If
        Me.InvokeAsync("ColProyectos", New Object() {pnClienteID, pRespuesta}, Me.ColProyectosOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises ColProyectosCompleted when a handler is attached; otherwise the DataSet and any error
    ''' are discarded.
    ''' </summary>
    Private Sub OnColProyectosOperationCompleted(ByVal arg As Object)
        If (Not (Me.ColProyectosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColProyectosCompleted(Me, New ColProyectosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends only the ticket and the response object. The reply slots are 0 = DataSet, 1 = ticket,
    ''' 2 = respuesta.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColClientes", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ColClientes(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Invoke throws on failure, so the ByRef ticket and response keep their prior values when
        ' the call does not succeed.
        Dim results() As Object = Me.Invoke("ColClientes", New Object() {ptTicket, pRespuesta})
        ptTicket = CType(results(1), IDTicket)
        pRespuesta = CType(results(2), Respuesta)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begins ColClientes; call EndColClientes with the returned IAsyncResult to read the DataSet.
    ''' </summary>
    Public Function BeginColClientes(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColClientes", New Object() {ptTicket, pRespuesta}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Mirrors ColClientes, reading the ticket from slot 1 and the respuesta from slot 2.
    ''' </summary>
    Public Function EndColClientes(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1), IDTicket)
        pRespuesta = CType(results(2), Respuesta)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub ColClientesAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        Me.ColClientesAsync(ptTicket, pRespuesta, Nothing)
    End Sub

    ''' <summary>
    ''' Starts ColClientes without blocking; results appear only in ColClientesCompleted.
    ''' </summary>
    Public Overloads Sub ColClientesAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.ColClientesOperationCompleted Is Nothing) Then
            Me.ColClientesOperationCompleted = AddressOf Me.OnColClientesOperationCompleted
        End If
        Me.InvokeAsync("ColClientes", New Object() {ptTicket, pRespuesta}, Me.ColClientesOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises ColClientesCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnColClientesOperationCompleted(ByVal arg As Object)
        If (Not (Me.ColClientesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColClientesCompleted(Me, New ColClientesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same argument and reply layout as ColClientes, addressed to a separate operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColClientesProyectos", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ColClientesProyectos(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Returns the DataSet from slot 0 after updating the ticket and respuesta from slots 1 and
        ' 2.
        Dim results() As Object = Me.Invoke("ColClientesProyectos", New Object() {ptTicket, pRespuesta})
        ptTicket = CType(results(1), IDTicket)
        pRespuesta = CType(results(2), Respuesta)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Starts ColClientesProyectos; the callback fires when the reply is ready.
    ''' </summary>
    Public Function BeginColClientesProyectos(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColClientesProyectos", New Object() {ptTicket, pRespuesta}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Rethrows the failure of the started call; on success it fills both ByRef arguments before
    ''' returning the DataSet.
    ''' </summary>
    Public Function EndColClientesProyectos(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1), IDTicket)
        pRespuesta = CType(results(2), Respuesta)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub ColClientesProyectosAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        Me.ColClientesProyectosAsync(ptTicket, pRespuesta, Nothing)
    End Sub

    ''' <summary>
    ''' The lazily created delegate is specific to ColClientesProyectos and is not shared with
    ''' ColClientes.
    ''' </summary>
    Public Overloads Sub ColClientesProyectosAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.ColClientesProyectosOperationCompleted Is Nothing) Then
            Me.ColClientesProyectosOperationCompleted = AddressOf Me.OnColClientesProyectosOperationCompleted
        End If
        Me.InvokeAsync("ColClientesProyectos", New Object() {ptTicket, pRespuesta}, Me.ColClientesProyectosOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises ColClientesProyectosCompleted only when it has a handler.
    ''' </summary>
    Private Sub OnColClientesProyectosOperationCompleted(ByVal arg As Object)
        If (Not (Me.ColClientesProyectosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColClientesProyectosCompleted(Me, New ColClientesProyectosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Adds pstrUsrID as a by-value string between the ticket and the response. Because it is not
    ''' echoed back, the reply still has three slots.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColProyectosUsuario", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ColProyectosUsuario(ByRef ptTicket As IDTicket, ByVal pstrUsrID As String, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Slot 1 is the ticket and slot 2 is the respuesta; pstrUsrID has no slot in the reply.
        Dim results() As Object = Me.Invoke("ColProyectosUsuario", New Object() {ptTicket, pstrUsrID, pRespuesta})
        ptTicket = CType(results(1), IDTicket)
        pRespuesta = CType(results(2), Respuesta)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' pstrUsrID is captured into the request array in the same position as in ColProyectosUsuario.
    ''' </summary>
    Public Function BeginColProyectosUsuario(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColProyectosUsuario", New Object() {ptTicket, pstrUsrID, pRespuesta}, callback, asyncState)
    End Function

    ''' <summary>
    ''' The End signature omits pstrUsrID because it was sent by value and comes back nowhere.
    ''' </summary>
    Public Function EndColProyectosUsuario(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1), IDTicket)
        pRespuesta = CType(results(2), Respuesta)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub ColProyectosUsuarioAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pRespuesta As Respuesta)
        Me.ColProyectosUsuarioAsync(ptTicket, pstrUsrID, pRespuesta, Nothing)
    End Sub

    ''' <summary>
    ''' Builds the same three-element request as ColProyectosUsuario and reports the result through
    ''' ColProyectosUsuarioCompleted.
    ''' </summary>
    Public Overloads Sub ColProyectosUsuarioAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.ColProyectosUsuarioOperationCompleted Is Nothing) Then
            Me.ColProyectosUsuarioOperationCompleted = AddressOf Me.OnColProyectosUsuarioOperationCompleted
        End If
        Me.InvokeAsync("ColProyectosUsuario", New Object() {ptTicket, pstrUsrID, pRespuesta}, Me.ColProyectosUsuarioOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises ColProyectosUsuarioCompleted only while a handler is attached.
    ''' </summary>
    Private Sub OnColProyectosUsuarioOperationCompleted(ByVal arg As Object)
        If (Not (Me.ColProyectosUsuarioCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColProyectosUsuarioCompleted(Me, New ColProyectosUsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same request and reply layout as ColProyectosUsuario, but the service treats it as a
    ''' distinct operation with its own action.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColProyectosUsuarioSVP", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ColProyectosUsuarioSVP(ByRef ptTicket As IDTicket, ByVal pstrUsrID As String, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Slot 0 is the DataSet, slot 1 the ticket and slot 2 the respuesta; pstrUsrID is not
        ' returned.
        Dim results() As Object = Me.Invoke("ColProyectosUsuarioSVP", New Object() {ptTicket, pstrUsrID, pRespuesta})
        ptTicket = CType(results(1), IDTicket)
        pRespuesta = CType(results(2), Respuesta)
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begins ColProyectosUsuarioSVP; pass the returned IAsyncResult to EndColProyectosUsuarioSVP.
    ''' </summary>
    Public Function BeginColProyectosUsuarioSVP(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColProyectosUsuarioSVP", New Object() {ptTicket, pstrUsrID, pRespuesta}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits for the call started by BeginColProyectosUsuarioSVP and writes the returned ticket and
    ''' respuesta into the caller's variables.
    ''' </summary>
    Public Function EndColProyectosUsuarioSVP(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1), IDTicket)
        pRespuesta = CType(results(2), Respuesta)
        Return CType(results(0), System.Data.DataSet)
    End Function

End Class
