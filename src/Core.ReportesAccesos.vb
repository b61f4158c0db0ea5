' Client-side SOAP proxy calls for reports on profile permissions and on users by group or by
' profile, for last-login updates, access logging, and loading connection and configuration
' values, and for maintaining a user's profile identity, each forwarded to a remote web service
' through the SoapHttpClientProtocol base class. Operations come in three calling styles over the
' same wire call: a blocking method on Invoke, a Begin/End pair on BeginInvoke and EndInvoke, and
' an event-based Async method on InvokeAsync that reports through a Completed event. Arguments go
' out as an object array in signature order, and the reply array is copied back into the caller's
' ByRef variables. The event-based path keeps one lazily created callback delegate per operation
' in a field.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class Core
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub RptAdminPerfilPermisosAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal pnPerfilUsuarioID As Integer, ByVal userState As Object)
        ' The completion delegate is built only on the first asynchronous call of this operation
        ' and then kept in the field, so every later call reuses the same instance.
        If (Me.RptAdminPerfilPermisosOperationCompleted Is Nothing) Then
            Me.RptAdminPerfilPermisosOperationCompleted = AddressOf Me.OnRptAdminPerfilPermisosOperationCompleted
        End If
        ' The name string must match the proxy method that carries the SOAP attribute, because the
        ' base class finds the operation's metadata by that name. userState comes back in the
        ' completion arguments and is also the key that CancelAsync uses to find the pending call.
        Me.InvokeAsync("RptAdminPerfilPermisos", New Object() {ptTicket, pRespuesta, pnPerfilUsuarioID}, Me.RptAdminPerfilPermisosOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when InvokeAsync finishes, on the synchronization context captured when the call
    ''' started, and wraps the base class's generic completion data in the event arguments for this
    ''' operation.
    ''' </summary>
    Private Sub OnRptAdminPerfilPermisosOperationCompleted(ByVal arg As Object)
        ' Reads the hidden backing field of the Completed event, so with no subscriber nothing is
        ' cast, built or raised, and the reply is dropped.
        If (Not (Me.RptAdminPerfilPermisosCompletedEvent) Is Nothing) Then
            ' The base class hands over its completion data as a plain Object, so it is cast back
            ' to reach the reply array, the exception, the cancellation flag and the userState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A server error or a cancellation is not thrown here. It travels inside the event
            ' arguments for the handler to check before it touches the results.
            RaiseEvent RptAdminPerfilPermisosCompleted(Me, New RptAdminPerfilPermisosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/RptAdminUsrXGrupo", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RptAdminUsrXGrupo(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta, ByVal pnGrupoID As Integer) As System.Data.DataSet
        ' Blocks until the reply arrives, and a SOAP fault surfaces as an exception from Invoke,
        ' in which case neither ByRef argument is updated. The array must follow the parameter
        ' order because the wrapped request is serialized by position.
        Dim results() As Object = Me.Invoke("RptAdminUsrXGrupo", New Object() {ptTicket, pRespuesta, pnGrupoID})
        ' Reply layout: slot 0 holds the DataSet return value, then come the ByRef parameters in
        ' declaration order, so the ticket is slot 1 and the response is slot 2. The ByVal group
        ' ID is not echoed back.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' If the service returns no DataSet, the caller receives Nothing rather than an exception.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginRptAdminUsrXGrupo(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal pnGrupoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the call without blocking. These parameters are ByVal, so the updated ticket and
        ' response can only be read by passing the returned IAsyncResult to EndRptAdminUsrXGrupo.
        Return Me.BeginInvoke("RptAdminUsrXGrupo", New Object() {ptTicket, pRespuesta, pnGrupoID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRptAdminUsrXGrupo(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' EndInvoke waits if the call is still running and rethrows any error raised during it, so
        ' the ByRef assignments below run only for a successful reply.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same slot layout as the blocking call: return value at 0, ticket at 1, response at 2.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RptAdminUsrXGrupoAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal pnGrupoID As Integer)
        ' Forwards with Nothing as userState, so a handler sees Nothing in UserState and cannot
        ' tell this call from others through it.
        Me.RptAdminUsrXGrupoAsync(ptTicket, pRespuesta, pnGrupoID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RptAdminUsrXGrupoAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal pnGrupoID As Integer, ByVal userState As Object)
        ' Built once per proxy instance and reused by every later event-based call of this
        ' operation.
        If (Me.RptAdminUsrXGrupoOperationCompleted Is Nothing) Then
            Me.RptAdminUsrXGrupoOperationCompleted = AddressOf Me.OnRptAdminUsrXGrupoOperationCompleted
        End If
        ' The ticket and response are sent as values. Their updated copies come back only inside
        ' the Results of the completion arguments, not through these parameters.
        Me.InvokeAsync("RptAdminUsrXGrupo", New Object() {ptTicket, pRespuesta, pnGrupoID}, Me.RptAdminUsrXGrupoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Translates the base class's completion callback into the RptAdminUsrXGrupoCompleted event.
    ''' </summary>
    Private Sub OnRptAdminUsrXGrupoOperationCompleted(ByVal arg As Object)
        ' The check on the event's backing field skips all work when nobody has subscribed.
        If (Not (Me.RptAdminUsrXGrupoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Errors and cancellation ride along in the arguments instead of being thrown, so
            ' handlers must check them before reading the DataSet.
            RaiseEvent RptAdminUsrXGrupoCompleted(Me, New RptAdminUsrXGrupoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/RptAdminUsrXPerfil", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RptAdminUsrXPerfil(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta, ByVal pnPerfilID As Integer) As System.Data.DataSet
        ' The group variant's steps apply here with a profile ID as the only ByVal input,
        ' serialized third after the ticket and response.
        Dim results() As Object = Me.Invoke("RptAdminUsrXPerfil", New Object() {ptTicket, pRespuesta, pnPerfilID})
        ' Slot 1 is the ticket and slot 2 the response because slot 0 is taken by the returned
        ' DataSet.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' A null result reaches the caller as Nothing.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginRptAdminUsrXPerfil(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal pnPerfilID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start. The IAsyncResult must later go to EndRptAdminUsrXPerfil to obtain
        ' the DataSet and the updated ByRef values.
        Return Me.BeginInvoke("RptAdminUsrXPerfil", New Object() {ptTicket, pRespuesta, pnPerfilID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRptAdminUsrXPerfil(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Blocks until completion if needed and rethrows any failure before any ByRef value is
        ' written.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RptAdminUsrXPerfilAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal pnPerfilID As Integer)
        ' Shorter overload that supplies Nothing as userState.
        Me.RptAdminUsrXPerfilAsync(ptTicket, pRespuesta, pnPerfilID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RptAdminUsrXPerfilAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal pnPerfilID As Integer, ByVal userState As Object)
        ' Same one-time delegate creation as the other Async methods in this class.
        If (Me.RptAdminUsrXPerfilOperationCompleted Is Nothing) Then
            Me.RptAdminUsrXPerfilOperationCompleted = AddressOf Me.OnRptAdminUsrXPerfilOperationCompleted
        End If
        ' Passes the registered delegate, so completion is routed to
        ' OnRptAdminUsrXPerfilOperationCompleted.
        Me.InvokeAsync("RptAdminUsrXPerfil", New Object() {ptTicket, pRespuesta, pnPerfilID}, Me.RptAdminUsrXPerfilOperationCompleted, userState)
    End Sub
    
    Private Sub OnRptAdminUsrXPerfilOperationCompleted(ByVal arg As Object)
        ' Skips building event arguments when no handler is attached to
        ' RptAdminUsrXPerfilCompleted.
        If (Not (Me.RptAdminUsrXPerfilCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw reply array is passed on, so the event arguments decide how to expose the
            ' DataSet, ticket and response.
            RaiseEvent RptAdminUsrXPerfilCompleted(Me, New RptAdminUsrXPerfilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/CambiarUltLogin", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CambiarUltLogin(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Takes only the ticket and the response but still returns a DataSet, so the reply has
        ' three slots: DataSet at 0, ticket at 1, response at 2.
        Dim results() As Object = Me.Invoke("CambiarUltLogin", New Object() {ptTicket, pRespuesta})
        ' Overwrites the caller's ticket with the one the server sent back, so later calls that
        ' pass this variable send the updated ticket.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginCambiarUltLogin(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' No extra input besides the ticket and response. The updated pair is available only from
        ' EndCambiarUltLogin.
        Return Me.BeginInvoke("CambiarUltLogin", New Object() {ptTicket, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCambiarUltLogin(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Rethrows any error from the call, so a failed call never reaches the slot copies.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CambiarUltLoginAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        ' Delegates to the userState overload with Nothing.
        Me.CambiarUltLoginAsync(ptTicket, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CambiarUltLoginAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Creates the completion delegate lazily on the first use of this operation.
        If (Me.CambiarUltLoginOperationCompleted Is Nothing) Then
            Me.CambiarUltLoginOperationCompleted = AddressOf Me.OnCambiarUltLoginOperationCompleted
        End If
        ' Only the two objects are serialized for this operation.
        Me.InvokeAsync("CambiarUltLogin", New Object() {ptTicket, pRespuesta}, Me.CambiarUltLoginOperationCompleted, userState)
    End Sub
    
    Private Sub OnCambiarUltLoginOperationCompleted(ByVal arg As Object)
        ' Without a subscriber to CambiarUltLoginCompleted the completion is silently dropped.
        If (Not (Me.CambiarUltLoginCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the results, error, cancellation flag and userState unchanged.
            RaiseEvent CambiarUltLoginCompleted(Me, New CambiarUltLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/RegistraAccesoConsultas", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RegistraAccesoConsultas(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta, ByVal sDescripcion As String) As Boolean
        ' Sends a description string with the ticket and response and receives a Boolean. The
        ' ByVal string is not echoed, so the reply is Boolean, ticket, response.
        Dim results() As Object = Me.Invoke("RegistraAccesoConsultas", New Object() {ptTicket, pRespuesta, sDescripcion})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' The conversion of the boxed reply is checked at run time, so a value of another type
        ' fails here with InvalidCastException.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginRegistraAccesoConsultas(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start. EndRegistraAccesoConsultas must receive this IAsyncResult to return
        ' the Boolean and the updated ticket and response.
        Return Me.BeginInvoke("RegistraAccesoConsultas", New Object() {ptTicket, pRespuesta, sDescripcion}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRegistraAccesoConsultas(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As Boolean
        ' Waits for completion if necessary and rethrows a failed call before any assignment.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RegistraAccesoConsultasAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String)
        ' Convenience overload that passes Nothing as userState.
        Me.RegistraAccesoConsultasAsync(ptTicket, pRespuesta, sDescripcion, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RegistraAccesoConsultasAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String, ByVal userState As Object)
        ' Lazily creates and caches the completion delegate for this operation.
        If (Me.RegistraAccesoConsultasOperationCompleted Is Nothing) Then
            Me.RegistraAccesoConsultasOperationCompleted = AddressOf Me.OnRegistraAccesoConsultasOperationCompleted
        End If
        ' The description is serialized third, after the ticket and response, matching the
        ' signature.
        Me.InvokeAsync("RegistraAccesoConsultas", New Object() {ptTicket, pRespuesta, sDescripcion}, Me.RegistraAccesoConsultasOperationCompleted, userState)
    End Sub
    
    Private Sub OnRegistraAccesoConsultasOperationCompleted(ByVal arg As Object)
        ' Without subscribers the completion data is discarded.
        If (Not (Me.RegistraAccesoConsultasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Boolean result stays inside the reply array passed to the event arguments.
            RaiseEvent RegistraAccesoConsultasCompleted(Me, New RegistraAccesoConsultasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/RegistraAccesoDigitalizacion", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RegistraAccesoDigitalizacion(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta, ByVal sDescripcion As String) As Boolean
        ' Same shape as RegistraAccesoConsultas: a description goes out, and a Boolean comes back
        ' with the ticket and response.
        Dim results() As Object = Me.Invoke("RegistraAccesoDigitalizacion", New Object() {ptTicket, pRespuesta, sDescripcion})
        ' Ticket at slot 1 and response at slot 2, after the Boolean at slot 0.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginRegistraAccesoDigitalizacion(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the request. Results are collected only through EndRegistraAccesoDigitalizacion
        ' with this IAsyncResult.
        Return Me.BeginInvoke("RegistraAccesoDigitalizacion", New Object() {ptTicket, pRespuesta, sDescripcion}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRegistraAccesoDigitalizacion(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As Boolean
        ' Rethrows any call error before the ByRef variables are touched.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RegistraAccesoDigitalizacionAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String)
        ' Passes Nothing as userState.
        Me.RegistraAccesoDigitalizacionAsync(ptTicket, pRespuesta, sDescripcion, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RegistraAccesoDigitalizacionAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String, ByVal userState As Object)
        ' Delegate cached after the first call.
        If (Me.RegistraAccesoDigitalizacionOperationCompleted Is Nothing) Then
            Me.RegistraAccesoDigitalizacionOperationCompleted = AddressOf Me.OnRegistraAccesoDigitalizacionOperationCompleted
        End If
        ' Request array in signature order: ticket, response, description.
        Me.InvokeAsync("RegistraAccesoDigitalizacion", New Object() {ptTicket, pRespuesta, sDescripcion}, Me.RegistraAccesoDigitalizacionOperationCompleted, userState)
    End Sub
    
    Private Sub OnRegistraAccesoDigitalizacionOperationCompleted(ByVal arg As Object)
        ' Nothing is raised unless RegistraAccesoDigitalizacionCompleted has a handler.
        If (Not (Me.RegistraAccesoDigitalizacionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and cancellation are reported through the arguments, not thrown.
            RaiseEvent RegistraAccesoDigitalizacionCompleted(Me, New RegistraAccesoDigitalizacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/CargaConexiones", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CargaConexiones(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta, ByVal sDescripcion As String)
        ' This operation is a Sub and has no return slot, so the reply starts directly with the
        ' ByRef values. The ticket is slot 0 and the response slot 1, one lower than in the
        ' functions of this class, and copying a function's indices here would misassign them.
        Dim results() As Object = Me.Invoke("CargaConexiones", New Object() {ptTicket, pRespuesta, sDescripcion})
        ' Slot 0 here is the ticket, not a return value.
        ptTicket = CType(results(0),IDTicket)
        pRespuesta = CType(results(1),Respuesta)
    End Sub
    
    '''<remarks/>
    Public Function BeginCargaConexiones(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The updated ticket and response are returned only through EndCargaConexiones.
        Return Me.BeginInvoke("CargaConexiones", New Object() {ptTicket, pRespuesta, sDescripcion}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCargaConexiones(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta)
        ' EndInvoke rethrows any failure. On success the array holds just the two ByRef values.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same shifted layout as the blocking call: ticket at 0, response at 1.
        ptTicket = CType(results(0),IDTicket)
        pRespuesta = CType(results(1),Respuesta)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CargaConexionesAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String)
        ' Forwards with Nothing as userState.
        Me.CargaConexionesAsync(ptTicket, pRespuesta, sDescripcion, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CargaConexionesAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String, ByVal userState As Object)
        ' Cached completion delegate, created on first use.
        If (Me.CargaConexionesOperationCompleted Is Nothing) Then
            Me.CargaConexionesOperationCompleted = AddressOf Me.OnCargaConexionesOperationCompleted
        End If
        ' Serializes ticket, response and description in signature order.
        Me.InvokeAsync("CargaConexiones", New Object() {ptTicket, pRespuesta, sDescripcion}, Me.CargaConexionesOperationCompleted, userState)
    End Sub
    
    Private Sub OnCargaConexionesOperationCompleted(ByVal arg As Object)
        ' Skips the event entirely when nobody listens.
        If (Not (Me.CargaConexionesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' For this Sub the Results array holds only the ticket and response, with no return
            ' value in front of them.
            RaiseEvent CargaConexionesCompleted(Me, New CargaConexionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/CargaConexionDiccionario", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CargaConexionDiccionario(ByVal strProyecto As String) As String
        ' Takes a single ByVal string and sends no ticket or response. The reply holds only the
        ' string return value at slot 0.
        Dim results() As Object = Me.Invoke("CargaConexionDiccionario", New Object() {strProyecto})
        ' A null string from the service reaches the caller as Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCargaConexionDiccionario(ByVal strProyecto As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The only input is the project string. The result is read with
        ' EndCargaConexionDiccionario.
        Return Me.BeginInvoke("CargaConexionDiccionario", New Object() {strProyecto}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCargaConexionDiccionario(ByVal asyncResult As System.IAsyncResult) As String
        ' Rethrows any call error. Otherwise slot 0 is the returned string.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CargaConexionDiccionarioAsync(ByVal strProyecto As String)
        ' Uses Nothing as userState.
        Me.CargaConexionDiccionarioAsync(strProyecto, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CargaConexionDiccionarioAsync(ByVal strProyecto As String, ByVal userState As Object)
        ' Delegate built once and reused.
        If (Me.CargaConexionDiccionarioOperationCompleted Is Nothing) Then
            Me.CargaConexionDiccionarioOperationCompleted = AddressOf Me.OnCargaConexionDiccionarioOperationCompleted
        End If
        ' The request array has a single element.
        Me.InvokeAsync("CargaConexionDiccionario", New Object() {strProyecto}, Me.CargaConexionDiccionarioOperationCompleted, userState)
    End Sub
    
    Private Sub OnCargaConexionDiccionarioOperationCompleted(ByVal arg As Object)
        ' No handler means no event and no argument object.
        If (Not (Me.CargaConexionDiccionarioCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get the string through the event arguments' results.
            RaiseEvent CargaConexionDiccionarioCompleted(Me, New CargaConexionDiccionarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/CargaPWD_XMLCFG", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CargaPWD_XMLCFG(ByRef pRespuesta As Respuesta) As String
        ' Only the response object goes out, and it comes back updated. The returned string is at
        ' slot 0 and the response at slot 1.
        Dim results() As Object = Me.Invoke("CargaPWD_XMLCFG", New Object() {pRespuesta})
        ' Replaces the caller's response with the server's deserialized copy.
        pRespuesta = CType(results(1),Respuesta)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCargaPWD_XMLCFG(ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The response is passed by value here. Its updated copy is read through
        ' EndCargaPWD_XMLCFG.
        Return Me.BeginInvoke("CargaPWD_XMLCFG", New Object() {pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCargaPWD_XMLCFG(ByVal asyncResult As System.IAsyncResult, ByRef pRespuesta As Respuesta) As String
        ' Rethrows any failure before the response is overwritten.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        pRespuesta = CType(results(1),Respuesta)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CargaPWD_XMLCFGAsync(ByVal pRespuesta As Respuesta)
        ' Passes Nothing as userState.
        Me.CargaPWD_XMLCFGAsync(pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CargaPWD_XMLCFGAsync(ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Lazy one-time creation of the completion delegate.
        If (Me.CargaPWD_XMLCFGOperationCompleted Is Nothing) Then
            Me.CargaPWD_XMLCFGOperationCompleted = AddressOf Me.OnCargaPWD_XMLCFGOperationCompleted
        End If
        ' A single-element request holding only the response object.
        Me.InvokeAsync("CargaPWD_XMLCFG", New Object() {pRespuesta}, Me.CargaPWD_XMLCFGOperationCompleted, userState)
    End Sub
    
    Private Sub OnCargaPWD_XMLCFGOperationCompleted(ByVal arg As Object)
        ' Completion is dropped when no handler is attached.
        If (Not (Me.CargaPWD_XMLCFGCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The string result and the updated response stay together in Results.
            RaiseEvent CargaPWD_XMLCFGCompleted(Me, New CargaPWD_XMLCFGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/AsignaPWD_XMLCFG", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AsignaPWD_XMLCFG(ByVal strValor As String, ByRef pRespuesta As Respuesta) As String
        ' The ByVal string is serialized first, as in the signature, but is not echoed back, so
        ' the response comes back at slot 1 after the string result at slot 0.
        Dim results() As Object = Me.Invoke("AsignaPWD_XMLCFG", New Object() {strValor, pRespuesta})
        ' Slot 1 is the response even though it is the second parameter, because the return value
        ' occupies slot 0 and the ByVal string is skipped.
        pRespuesta = CType(results(1),Respuesta)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginAsignaPWD_XMLCFG(ByVal strValor As String, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same two-element request in signature order. Results come from EndAsignaPWD_XMLCFG.
        Return Me.BeginInvoke("AsignaPWD_XMLCFG", New Object() {strValor, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAsignaPWD_XMLCFG(ByVal asyncResult As System.IAsyncResult, ByRef pRespuesta As Respuesta) As String
        ' EndInvoke rethrows call errors before any slot is read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        pRespuesta = CType(results(1),Respuesta)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AsignaPWD_XMLCFGAsync(ByVal strValor As String, ByVal pRespuesta As Respuesta)
        ' Supplies Nothing as userState.
        Me.AsignaPWD_XMLCFGAsync(strValor, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AsignaPWD_XMLCFGAsync(ByVal strValor As String, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Creates the delegate only on first use.
        If (Me.AsignaPWD_XMLCFGOperationCompleted Is Nothing) Then
            Me.AsignaPWD_XMLCFGOperationCompleted = AddressOf Me.OnAsignaPWD_XMLCFGOperationCompleted
        End If
        ' Request order: value string first, then the response object.
        Me.InvokeAsync("AsignaPWD_XMLCFG", New Object() {strValor, pRespuesta}, Me.AsignaPWD_XMLCFGOperationCompleted, userState)
    End Sub
    
    Private Sub OnAsignaPWD_XMLCFGOperationCompleted(ByVal arg As Object)
        ' Nothing happens without a subscriber to AsignaPWD_XMLCFGCompleted.
        If (Not (Me.AsignaPWD_XMLCFGCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and cancellation go into the arguments rather than being thrown.
            RaiseEvent AsignaPWD_XMLCFGCompleted(Me, New AsignaPWD_XMLCFGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ABC_PerfilIdentidadUsr", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ABC_PerfilIdentidadUsr(ByRef ptTicket As IDTicket, ByRef pIdentidadUsr As PerfilUsuario, ByVal poperABC As OperacionesABC, ByRef pRespuesta As Respuesta) As Integer
        ' Four arguments go out. The reply returns the Integer at slot 0, then the three ByRef
        ' parameters in declaration order: ticket 1, profile object 2, response 3. The ByVal
        ' operation value is not echoed back.
        Dim results() As Object = Me.Invoke("ABC_PerfilIdentidadUsr", New Object() {ptTicket, pIdentidadUsr, poperABC, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        ' The caller's variable now refers to the profile object deserialized from the reply, not
        ' the instance passed in, so references kept to the old object do not see the server's
        ' changes.
        pIdentidadUsr = CType(results(2),PerfilUsuario)
        pRespuesta = CType(results(3),Respuesta)
        ' The Integer return value is taken from slot 0.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Function BeginABC_PerfilIdentidadUsr(ByVal ptTicket As IDTicket, ByVal pIdentidadUsr As PerfilUsuario, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' All four values, including the operation selector, are sent by value. The updated
        ' ticket, profile and response come back only through EndABC_PerfilIdentidadUsr.
        Return Me.BeginInvoke("ABC_PerfilIdentidadUsr", New Object() {ptTicket, pIdentidadUsr, poperABC, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndABC_PerfilIdentidadUsr(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pIdentidadUsr As PerfilUsuario, ByRef pRespuesta As Respuesta) As Integer
        ' EndInvoke rethrows a failed call, so none of the three ByRef variables is changed in
        ' that case.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        ' Same layout as the blocking call. The profile object is slot 2, between the ticket and
        ' the response.
        pIdentidadUsr = CType(results(2),PerfilUsuario)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ABC_PerfilIdentidadUsrAsync(ByVal ptTicket As IDTicket, ByVal pIdentidadUsr As PerfilUsuario, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta)
        ' Forwards all four arguments with Nothing as userState.
        Me.ABC_PerfilIdentidadUsrAsync(ptTicket, pIdentidadUsr, poperABC, pRespuesta, Nothing)
    End Sub
    
End Class
