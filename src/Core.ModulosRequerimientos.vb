' Sends typed SOAP requests for a user and permissions service and turns each reply's object array
' back into typed values. Each remote operation comes in up to three shapes: a blocking call, a
' Begin/End pair built on IAsyncResult, and an event-based Async call that reports through a
' Completed event. All of them pass a ticket and a response object to the server and read back the
' server's copies of both, so the caller's variables are replaced once the reply arrives. The
' event-based path caches one completion delegate per operation on this instance and reuses it for
' later calls.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class Core
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Starts a non-blocking call and returns at once. The ticket and response are passed ByVal
    ''' here, so their updated server copies reach the caller only through the ByRef arguments of
    ''' the matching End method.
    ''' </summary>
    Public Function BeginColPermisosVerAp_Hijos(ByVal ptTicket As IDTicket, ByVal plngVersionAplicacionID As Integer, ByVal pintPermisoPID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The operation name must match a method on this class that carries the SOAP attribute,
        ' because the protocol reads the request and reply layout from that method's metadata.
        Return Me.BeginInvoke("ColPermisosVerAp_Hijos", New Object() {ptTicket, plngVersionAplicacionID, pintPermisoPID, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must receive the IAsyncResult returned by the matching Begin call. If the remote call
    ''' failed, EndInvoke rethrows the failure here instead of returning values.
    ''' </summary>
    Public Function EndColPermisosVerAp_Hijos(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' The reply array puts the return value first, then the ByRef values in declaration order.
        ' The ByVal IDs sent in Begin are not echoed back.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Replaces the caller's ticket with the server's copy. If the reply omits it, the caller's
        ' variable becomes Nothing.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' The DataSet cast comes last so both ByRef outputs are set before the function returns.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes no user state. Completion args raised for this call carry
    ''' Nothing as their UserState.
    ''' </summary>
    Public Overloads Sub ColPermisosVerAp_HijosAsync(ByVal ptTicket As IDTicket, ByVal plngVersionAplicacionID As Integer, ByVal pintPermisoPID As Integer, ByVal pRespuesta As Respuesta)
        ' Delegates to the five-argument overload so the callback setup is written only once.
        Me.ColPermisosVerAp_HijosAsync(ptTicket, plngVersionAplicacionID, pintPermisoPID, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' Queues the call and returns immediately. The result comes back later through the
    ''' ColPermisosVerAp_HijosCompleted event, usually on the context that started the call. The
    ''' userState value is how handlers tell concurrent calls apart.
    ''' </summary>
    Public Overloads Sub ColPermisosVerAp_HijosAsync(ByVal ptTicket As IDTicket, ByVal plngVersionAplicacionID As Integer, ByVal pintPermisoPID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Builds the completion delegate only on first use and keeps it in the field, so repeated
        ' calls on this instance reuse one delegate.
        If (Me.ColPermisosVerAp_HijosOperationCompleted Is Nothing) Then
            Me.ColPermisosVerAp_HijosOperationCompleted = AddressOf Me.OnColPermisosVerAp_HijosOperationCompleted
        End If
        ' The ticket and response are sent by value. Their updated copies appear only in the
        ' Completed event args, not in the caller's variables.
        Me.InvokeAsync("ColPermisosVerAp_Hijos", New Object() {ptTicket, plngVersionAplicacionID, pintPermisoPID, pRespuesta}, Me.ColPermisosVerAp_HijosOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the queued call finishes. The arg is the protocol's InvokeCompletedEventArgs,
    ''' which carries the raw result array, any error, the cancel flag and the caller's userState.
    ''' </summary>
    Private Sub OnColPermisosVerAp_HijosOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the finished call's results and any error are silently
        ' dropped.
        If (Not (Me.ColPermisosVerAp_HijosCompletedEvent) Is Nothing) Then
            ' The cast relies on InvokeAsync handing this method an InvokeCompletedEventArgs. Any
            ' other argument type would throw here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the raw results in the operation-specific args type so handlers can read typed
            ' values. Reading a result from it is expected to throw if Error is set.
            RaiseEvent ColPermisosVerAp_HijosCompleted(Me, New ColPermisosVerAp_HijosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call that sends only the ticket and response. It returns a DataSet and overwrites
    ''' both ByRef arguments with the server's copies.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColAplicacionVersionPermiso", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColAplicacionVersionPermiso(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' For inputs {ticket, response}, the reply array is {DataSet, ticket, response}. The
        ' indexes used below follow that order.
        Dim results() As Object = Me.Invoke("ColAplicacionVersionPermiso", New Object() {ptTicket, pRespuesta})
        ' Index 1 is the ticket because ptTicket is the first ByRef parameter.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' If the server returns no DataSet, CType yields Nothing rather than throwing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin half of the pair. It takes no IDs, only the ticket and response, plus the callback and
    ''' state that are handed back through the IAsyncResult.
    ''' </summary>
    Public Function BeginColAplicacionVersionPermiso(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColAplicacionVersionPermiso", New Object() {ptTicket, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads the same three-slot reply as the blocking version. Calling it before the operation
    ''' completes blocks until the reply arrives.
    ''' </summary>
    Public Function EndColAplicacionVersionPermiso(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Overload without user state. It forwards Nothing so the event args' UserState is empty.
    ''' </summary>
    Public Overloads Sub ColAplicacionVersionPermisoAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        Me.ColAplicacionVersionPermisoAsync(ptTicket, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily caches the completion delegate, then queues the request. The result arrives via
    ''' ColAplicacionVersionPermisoCompleted.
    ''' </summary>
    Public Overloads Sub ColAplicacionVersionPermisoAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' The check avoids allocating a new delegate for each call on the same instance.
        If (Me.ColAplicacionVersionPermisoOperationCompleted Is Nothing) Then
            Me.ColAplicacionVersionPermisoOperationCompleted = AddressOf Me.OnColAplicacionVersionPermisoOperationCompleted
        End If
        ' The same operation name as the blocking method is required so the request matches that
        ' method's SOAP layout.
        Me.InvokeAsync("ColAplicacionVersionPermiso", New Object() {ptTicket, pRespuesta}, Me.ColAplicacionVersionPermisoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the finished call as a typed Completed event, but only if a handler is attached.
    ''' </summary>
    Private Sub OnColAplicacionVersionPermisoOperationCompleted(ByVal arg As Object)
        If (Not (Me.ColAplicacionVersionPermisoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColAplicacionVersionPermisoCompleted(Me, New ColAplicacionVersionPermisoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call keyed by an application version ID. The integer goes out by value, while the
    ''' ticket and response come back updated.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColModulosVersionAplicacion", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColModulosVersionAplicacion(ByRef ptTicket As IDTicket, ByVal plngVersionAplicacionID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Request array {ticket, versionID, response}. For example, an ID of 12 is sent, but the
        ' reply holds only {DataSet, ticket, response}.
        Dim results() As Object = Me.Invoke("ColModulosVersionAplicacion", New Object() {ptTicket, plngVersionAplicacionID, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form of the version-ID query. The IAsyncResult it returns is the only handle needed by
    ''' EndColModulosVersionAplicacion.
    ''' </summary>
    Public Function BeginColModulosVersionAplicacion(ByVal ptTicket As IDTicket, ByVal plngVersionAplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColModulosVersionAplicacion", New Object() {ptTicket, plngVersionAplicacionID, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End form. It reads the reply at the same indexes as the blocking call, since the ByVal ID is
    ''' not part of the reply.
    ''' </summary>
    Public Function EndColModulosVersionAplicacion(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Overload with no user state, which simply forwards Nothing.
    ''' </summary>
    Public Overloads Sub ColModulosVersionAplicacionAsync(ByVal ptTicket As IDTicket, ByVal plngVersionAplicacionID As Integer, ByVal pRespuesta As Respuesta)
        Me.ColModulosVersionAplicacionAsync(ptTicket, plngVersionAplicacionID, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form. Several calls may be in flight at once, and handlers of
    ''' ColModulosVersionAplicacionCompleted can only tell them apart by the userState passed here.
    ''' </summary>
    Public Overloads Sub ColModulosVersionAplicacionAsync(ByVal ptTicket As IDTicket, ByVal plngVersionAplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.ColModulosVersionAplicacionOperationCompleted Is Nothing) Then
            Me.ColModulosVersionAplicacionOperationCompleted = AddressOf Me.OnColModulosVersionAplicacionOperationCompleted
        End If
        Me.InvokeAsync("ColModulosVersionAplicacion", New Object() {ptTicket, plngVersionAplicacionID, pRespuesta}, Me.ColModulosVersionAplicacionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the protocol's completion args into the typed args for this operation before
    ''' raising the event.
    ''' </summary>
    Private Sub OnColModulosVersionAplicacionOperationCompleted(ByVal arg As Object)
        If (Not (Me.ColModulosVersionAplicacionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColModulosVersionAplicacionCompleted(Me, New ColModulosVersionAplicacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same shape as the version-ID module query but a different remote operation. The ticket and
    ''' response are round-tripped and a DataSet is returned.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColModulosReqVersionAplicacion", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColModulosReqVersionAplicacion(ByRef ptTicket As IDTicket, ByVal plngVersionAplicacionID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' The reply layout is {DataSet, ticket, response}. The version ID is request-only.
        Dim results() As Object = Me.Invoke("ColModulosReqVersionAplicacion", New Object() {ptTicket, plngVersionAplicacionID, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the call without blocking. The values passed here are copied into the request array
    ''' at this point, so later changes to them do not affect the request.
    ''' </summary>
    Public Function BeginColModulosReqVersionAplicacion(ByVal ptTicket As IDTicket, ByVal plngVersionAplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColModulosReqVersionAplicacion", New Object() {ptTicket, plngVersionAplicacionID, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Exceptions from the remote call surface here, not in Begin, so callers should wrap this call
    ''' rather than the Begin call.
    ''' </summary>
    Public Function EndColModulosReqVersionAplicacion(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Overload with no user state, which forwards Nothing.
    ''' </summary>
    Public Overloads Sub ColModulosReqVersionAplicacionAsync(ByVal ptTicket As IDTicket, ByVal plngVersionAplicacionID As Integer, ByVal pRespuesta As Respuesta)
        Me.ColModulosReqVersionAplicacionAsync(ptTicket, plngVersionAplicacionID, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' Queues the request and reports through ColModulosReqVersionAplicacionCompleted. The
    ''' completion delegate is created once and reused for the instance.
    ''' </summary>
    Public Overloads Sub ColModulosReqVersionAplicacionAsync(ByVal ptTicket As IDTicket, ByVal plngVersionAplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.ColModulosReqVersionAplicacionOperationCompleted Is Nothing) Then
            Me.ColModulosReqVersionAplicacionOperationCompleted = AddressOf Me.OnColModulosReqVersionAplicacionOperationCompleted
        End If
        Me.InvokeAsync("ColModulosReqVersionAplicacion", New Object() {ptTicket, plngVersionAplicacionID, pRespuesta}, Me.ColModulosReqVersionAplicacionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the typed Completed event only when at least one handler is attached.
    ''' </summary>
    Private Sub OnColModulosReqVersionAplicacionOperationCompleted(ByVal arg As Object)
        If (Not (Me.ColModulosReqVersionAplicacionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColModulosReqVersionAplicacionCompleted(Me, New ColModulosReqVersionAplicacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking query taking a version ID and a string name. Both are sent by value, and only the
    ''' ticket and response come back alongside the DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColRequerimientosModulo", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColRequerimientosModulo(ByRef ptTicket As IDTicket, ByVal pnVersionAplicacionID As Integer, ByVal pstrNbModulo As String, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Request array {ticket, versionID, name, response}. A Nothing name is still placed in
        ' slot 2, and how it is serialized is left to the SOAP layer.
        Dim results() As Object = Me.Invoke("ColRequerimientosModulo", New Object() {ptTicket, pnVersionAplicacionID, pstrNbModulo, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form with the same four request values as the blocking call, plus the callback and
    ''' state for the IAsyncResult.
    ''' </summary>
    Public Function BeginColRequerimientosModulo(ByVal ptTicket As IDTicket, ByVal pnVersionAplicacionID As Integer, ByVal pstrNbModulo As String, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColRequerimientosModulo", New Object() {ptTicket, pnVersionAplicacionID, pstrNbModulo, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reply indexes match the blocking call: 0 is the DataSet, 1 the ticket and 2 the response.
    ''' The name string is not returned.
    ''' </summary>
    Public Function EndColRequerimientosModulo(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Overload with no user state, which forwards Nothing.
    ''' </summary>
    Public Overloads Sub ColRequerimientosModuloAsync(ByVal ptTicket As IDTicket, ByVal pnVersionAplicacionID As Integer, ByVal pstrNbModulo As String, ByVal pRespuesta As Respuesta)
        Me.ColRequerimientosModuloAsync(ptTicket, pnVersionAplicacionID, pstrNbModulo, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' Queues the request and reports through ColRequerimientosModuloCompleted. The field check
    ''' keeps a single delegate per instance.
    ''' </summary>
    Public Overloads Sub ColRequerimientosModuloAsync(ByVal ptTicket As IDTicket, ByVal pnVersionAplicacionID As Integer, ByVal pstrNbModulo As String, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.ColRequerimientosModuloOperationCompleted Is Nothing) Then
            Me.ColRequerimientosModuloOperationCompleted = AddressOf Me.OnColRequerimientosModuloOperationCompleted
        End If
        Me.InvokeAsync("ColRequerimientosModulo", New Object() {ptTicket, pnVersionAplicacionID, pstrNbModulo, pRespuesta}, Me.ColRequerimientosModuloOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the results for handlers. Without any subscriber, the reply is discarded.
    ''' </summary>
    Private Sub OnColRequerimientosModuloOperationCompleted(ByVal arg As Object)
        If (Not (Me.ColRequerimientosModuloCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColRequerimientosModuloCompleted(Me, New ColRequerimientosModuloCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking query keyed by a single module ID rather than a version and name. The reply shape
    ''' is the same as the other DataSet queries.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColRequerimientosXModuloID", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColRequerimientosXModuloID(ByRef ptTicket As IDTicket, ByVal pnModuloID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Request {ticket, moduleID, response}. The reply holds {DataSet, ticket, response}.
        Dim results() As Object = Me.Invoke("ColRequerimientosXModuloID", New Object() {ptTicket, pnModuloID, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin form of the module-ID query.
    ''' </summary>
    Public Function BeginColRequerimientosXModuloID(ByVal ptTicket As IDTicket, ByVal pnModuloID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColRequerimientosXModuloID", New Object() {ptTicket, pnModuloID, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End form. It overwrites the caller's ticket and response and returns the DataSet from slot
    ''' 0.
    ''' </summary>
    Public Function EndColRequerimientosXModuloID(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Overload with no user state, which forwards Nothing.
    ''' </summary>
    Public Overloads Sub ColRequerimientosXModuloIDAsync(ByVal ptTicket As IDTicket, ByVal pnModuloID As Integer, ByVal pRespuesta As Respuesta)
        Me.ColRequerimientosXModuloIDAsync(ptTicket, pnModuloID, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form reporting through ColRequerimientosXModuloIDCompleted.
    ''' </summary>
    Public Overloads Sub ColRequerimientosXModuloIDAsync(ByVal ptTicket As IDTicket, ByVal pnModuloID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.ColRequerimientosXModuloIDOperationCompleted Is Nothing) Then
            Me.ColRequerimientosXModuloIDOperationCompleted = AddressOf Me.OnColRequerimientosXModuloIDOperationCompleted
        End If
        Me.InvokeAsync("ColRequerimientosXModuloID", New Object() {ptTicket, pnModuloID, pRespuesta}, Me.ColRequerimientosXModuloIDOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts and raises the completion event only when a handler exists.
    ''' </summary>
    Private Sub OnColRequerimientosXModuloIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.ColRequerimientosXModuloIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColRequerimientosXModuloIDCompleted(Me, New ColRequerimientosXModuloIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Create/update/delete style call. The entity, ticket and response go out and come back, and
    ''' the OperacionesABC value, sent by value, selects which action the server performs. The
    ''' function returns an Integer.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ABC_EstacionTrabajo", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ABC_EstacionTrabajo(ByRef ptTicket As IDTicket, ByRef pEstacionTrabajo As EstacionTrabajo, ByVal poperABC As OperacionesABC, ByRef pRespuesta As Respuesta) As Integer
        ' The reply carries four slots here, {Integer, ticket, entity, response}, because the
        ' entity is also ByRef. The response index shifts to 3.
        Dim results() As Object = Me.Invoke("ABC_EstacionTrabajo", New Object() {ptTicket, pEstacionTrabajo, poperABC, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        ' Replaces the caller's entity with the server's copy, so any server-set fields become
        ' visible to the caller.
        pEstacionTrabajo = CType(results(2),EstacionTrabajo)
        pRespuesta = CType(results(3),Respuesta)
        ' If slot 0 is Nothing, CType to Integer yields 0 rather than throwing.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Begin form. The entity is passed ByVal here, and its updated copy is read back only through
    ''' EndABC_EstacionTrabajo.
    ''' </summary>
    Public Function BeginABC_EstacionTrabajo(ByVal ptTicket As IDTicket, ByVal pEstacionTrabajo As EstacionTrabajo, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ABC_EstacionTrabajo", New Object() {ptTicket, pEstacionTrabajo, poperABC, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Takes three ByRef outputs, the ticket, entity and response, read from indexes 1, 2 and 3 of
    ''' the reply.
    ''' </summary>
    Public Function EndABC_EstacionTrabajo(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pEstacionTrabajo As EstacionTrabajo, ByRef pRespuesta As Respuesta) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pEstacionTrabajo = CType(results(2),EstacionTrabajo)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Overload with no user state, which forwards Nothing.
    ''' </summary>
    Public Overloads Sub ABC_EstacionTrabajoAsync(ByVal ptTicket As IDTicket, ByVal pEstacionTrabajo As EstacionTrabajo, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta)
        Me.ABC_EstacionTrabajoAsync(ptTicket, pEstacionTrabajo, poperABC, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form. The updated entity reaches the caller only through the
    ''' ABC_EstacionTrabajoCompleted args.
    ''' </summary>
    Public Overloads Sub ABC_EstacionTrabajoAsync(ByVal ptTicket As IDTicket, ByVal pEstacionTrabajo As EstacionTrabajo, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.ABC_EstacionTrabajoOperationCompleted Is Nothing) Then
            Me.ABC_EstacionTrabajoOperationCompleted = AddressOf Me.OnABC_EstacionTrabajoOperationCompleted
        End If
        Me.InvokeAsync("ABC_EstacionTrabajo", New Object() {ptTicket, pEstacionTrabajo, poperABC, pRespuesta}, Me.ABC_EstacionTrabajoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the typed event with the four-slot result array when a handler is attached.
    ''' </summary>
    Private Sub OnABC_EstacionTrabajoOperationCompleted(ByVal arg As Object)
        If (Not (Me.ABC_EstacionTrabajoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ABC_EstacionTrabajoCompleted(Me, New ABC_EstacionTrabajoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same action-selecting pattern for an application entity. It round-trips the ticket, entity
    ''' and response and returns an Integer.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ABC_Aplicacion", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ABC_Aplicacion(ByRef ptTicket As IDTicket, ByRef pAplicacion As Aplicacion, ByVal poperABC As OperacionesABC, ByRef pRespuesta As Respuesta) As Integer
        ' Reply layout {Integer, ticket, Aplicacion, response}.
        Dim results() As Object = Me.Invoke("ABC_Aplicacion", New Object() {ptTicket, pAplicacion, poperABC, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        ' The entity comes from slot 2, between the ticket and the response, matching the ByRef
        ' parameter order.
        pAplicacion = CType(results(2),Aplicacion)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Begin form for the application entity call.
    ''' </summary>
    Public Function BeginABC_Aplicacion(ByVal ptTicket As IDTicket, ByVal pAplicacion As Aplicacion, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ABC_Aplicacion", New Object() {ptTicket, pAplicacion, poperABC, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads the four-slot reply at indexes 1 to 3 into the ByRef arguments and returns slot 0 as
    ''' an Integer.
    ''' </summary>
    Public Function EndABC_Aplicacion(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pAplicacion As Aplicacion, ByRef pRespuesta As Respuesta) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pAplicacion = CType(results(2),Aplicacion)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Overload with no user state, which forwards Nothing.
    ''' </summary>
    Public Overloads Sub ABC_AplicacionAsync(ByVal ptTicket As IDTicket, ByVal pAplicacion As Aplicacion, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta)
        Me.ABC_AplicacionAsync(ptTicket, pAplicacion, poperABC, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' Queues the call and reports through ABC_AplicacionCompleted, reusing the cached delegate
    ''' after the first call.
    ''' </summary>
    Public Overloads Sub ABC_AplicacionAsync(ByVal ptTicket As IDTicket, ByVal pAplicacion As Aplicacion, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.ABC_AplicacionOperationCompleted Is Nothing) Then
            Me.ABC_AplicacionOperationCompleted = AddressOf Me.OnABC_AplicacionOperationCompleted
        End If
        Me.InvokeAsync("ABC_Aplicacion", New Object() {ptTicket, pAplicacion, poperABC, pRespuesta}, Me.ABC_AplicacionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the completion as a typed event when anyone is listening.
    ''' </summary>
    Private Sub OnABC_AplicacionOperationCompleted(ByVal arg As Object)
        If (Not (Me.ABC_AplicacionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ABC_AplicacionCompleted(Me, New ABC_AplicacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action-selecting call for an application version entity. The ticket, entity and response are
    ''' all replaced from the reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ABC_VersionAplicacion", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ABC_VersionAplicacion(ByRef ptTicket As IDTicket, ByRef pVersionAplicacion As VersionAplicacion, ByVal poperABC As OperacionesABC, ByRef pRespuesta As Respuesta) As Integer
        ' Reply layout {Integer, ticket, VersionAplicacion, response}.
        Dim results() As Object = Me.Invoke("ABC_VersionAplicacion", New Object() {ptTicket, pVersionAplicacion, poperABC, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pVersionAplicacion = CType(results(2),VersionAplicacion)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Begin form for the version entity call.
    ''' </summary>
    Public Function BeginABC_VersionAplicacion(ByVal ptTicket As IDTicket, ByVal pVersionAplicacion As VersionAplicacion, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ABC_VersionAplicacion", New Object() {ptTicket, pVersionAplicacion, poperABC, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End form. Its result indexes must stay aligned with the ByRef parameter order, or the wrong
    ''' cast would throw.
    ''' </summary>
    Public Function EndABC_VersionAplicacion(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pVersionAplicacion As VersionAplicacion, ByRef pRespuesta As Respuesta) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pVersionAplicacion = CType(results(2),VersionAplicacion)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Overload with no user state, which forwards Nothing.
    ''' </summary>
    Public Overloads Sub ABC_VersionAplicacionAsync(ByVal ptTicket As IDTicket, ByVal pVersionAplicacion As VersionAplicacion, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta)
        Me.ABC_VersionAplicacionAsync(ptTicket, pVersionAplicacion, poperABC, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form reporting through ABC_VersionAplicacionCompleted.
    ''' </summary>
    Public Overloads Sub ABC_VersionAplicacionAsync(ByVal ptTicket As IDTicket, ByVal pVersionAplicacion As VersionAplicacion, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.ABC_VersionAplicacionOperationCompleted Is Nothing) Then
            Me.ABC_VersionAplicacionOperationCompleted = AddressOf Me.OnABC_VersionAplicacionOperationCompleted
        End If
        Me.InvokeAsync("ABC_VersionAplicacion", New Object() {ptTicket, pVersionAplicacion, poperABC, pRespuesta}, Me.ABC_VersionAplicacionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the typed completion event only if a handler is attached.
    ''' </summary>
    Private Sub OnABC_VersionAplicacionOperationCompleted(ByVal arg As Object)
        If (Not (Me.ABC_VersionAplicacionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ABC_VersionAplicacionCompleted(Me, New ABC_VersionAplicacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action-selecting call for a permission entity. The ticket, permission and response are
    ''' round-tripped and an Integer is returned.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ABC_Permiso", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ABC_Permiso(ByRef ptTicket As IDTicket, ByRef pPermiso As Permiso, ByVal poperABC As OperacionesABC, ByRef pRespuesta As Respuesta) As Integer
        ' Reply layout {Integer, ticket, Permiso, response}.
        Dim results() As Object = Me.Invoke("ABC_Permiso", New Object() {ptTicket, pPermiso, poperABC, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        ' Overwrites the caller's permission with the server's copy from slot 2.
        pPermiso = CType(results(2),Permiso)
        pRespuesta = CType(results(3),Respuesta)
        ' Slot 0 is cast to Integer. A missing value yields 0.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Begin form for the permission call. The updated permission is not written back to the caller
    ''' by this method.
    ''' </summary>
    Public Function BeginABC_Permiso(ByVal ptTicket As IDTicket, ByVal pPermiso As Permiso, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The operation name matches the blocking method so the request uses its SOAP layout.
        Return Me.BeginInvoke("ABC_Permiso", New Object() {ptTicket, pPermiso, poperABC, pRespuesta}, callback, asyncState)
    End Function
    
End Class
