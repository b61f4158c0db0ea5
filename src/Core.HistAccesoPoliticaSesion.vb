' Client-side SOAP calls to a user-service endpoint covering projects, user permissions, access
' history and session policies. Each operation is offered in up to three styles: a blocking call,
' a Begin/End pair, and an event-based Async overload pair. Every style passes an ordered argument
' array to the base protocol under the operation's method name, and the base class reads the wire
' shape from the attributed synchronous method with that name. Blocking and End methods unpack the
' returned object array, with index 0 holding the return value and later indexes holding the ByRef
' parameters in declaration order. Async overloads create one completion delegate per operation on
' first use, and a private handler turns the base class's completion data into a typed event.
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
    ''' Forwards with a Nothing userState, so completion events started from this overload carry no
    ''' caller token and overlapping calls cannot be told apart by UserState.
    ''' </summary>
    Public Overloads Sub ColProyectosUsuarioSVPAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pRespuesta As Respuesta)
        Me.ColProyectosUsuarioSVPAsync(ptTicket, pstrUsrID, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub ColProyectosUsuarioSVPAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' The delegate is built only on the first call and then reused from the field, so every
        ' later call on this instance returns through the same private handler.
        If (Me.ColProyectosUsuarioSVPOperationCompleted Is Nothing) Then
            Me.ColProyectosUsuarioSVPOperationCompleted = AddressOf Me.OnColProyectosUsuarioSVPOperationCompleted
        End If
        ' Array positions must follow the web method's parameter order, because the base class
        ' maps them by position onto the message parts rather than by name.
        Me.InvokeAsync("ColProyectosUsuarioSVP", New Object() {ptTicket, pstrUsrID, pRespuesta}, Me.ColProyectosUsuarioSVPOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the background exchange ends, whether it succeeded, failed or was cancelled.
    ''' Failure and cancellation are carried inside the event args and are not thrown here.
    ''' </summary>
    Private Sub OnColProyectosUsuarioSVPOperationCompleted(ByVal arg As Object)
        ' Checking the event's backing field avoids the cast and allocation when nobody has
        ' subscribed. In that case the result is discarded, and so is any error.
        If (Not (Me.ColProyectosUsuarioSVPCompletedEvent) Is Nothing) Then
            ' The base class hands over an InvokeCompletedEventArgs typed as Object. Its Results
            ' array has the same layout as a synchronous call's, with the return value first.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColProyectosUsuarioSVPCompleted(Me, New ColProyectosUsuarioSVPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The SOAP action and both namespaces must match the service contract. Wrapped style puts all
    ''' parameters inside one element named for the operation. The Begin and Async forms have no
    ''' attribute of their own and rely on this one, found by the method name string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/CargaProyecto", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CargaProyecto(ByRef ptTicket As IDTicket, ByVal pnProyectoID As Integer, ByRef pRespuesta As Respuesta) As Proyecto
        ' Invoke blocks until the response arrives. A fault or transport failure throws here,
        ' before either ByRef parameter is reassigned, so the caller's ticket and response stay as
        ' they were.
        Dim results() As Object = Me.Invoke("CargaProyecto", New Object() {ptTicket, pnProyectoID, pRespuesta})
        ' After the return value come the ByRef values in declaration order: index 1 is the ticket
        ' and index 2 is the response. The project id is ByVal and gets no slot. The caller's
        ' ticket variable is replaced with whatever the service sent back.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),Proyecto)
    End Function
    
    Public Function BeginCargaProyecto(ByVal ptTicket As IDTicket, ByVal pnProyectoID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Only copies of the arguments are sent. The returned ticket and response are recovered
        ' only by passing this IAsyncResult to EndCargaProyecto.
        Return Me.BeginInvoke("CargaProyecto", New Object() {ptTicket, pnProyectoID, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndCargaProyecto(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As Proyecto
        ' EndInvoke returns the same array layout as Invoke, so the indexes below must stay in
        ' step with CargaProyecto. A failed exchange surfaces as an exception from this call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),Proyecto)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState, so the completed event carries no correlation token.
    ''' </summary>
    Public Overloads Sub CargaProyectoAsync(ByVal ptTicket As IDTicket, ByVal pnProyectoID As Integer, ByVal pRespuesta As Respuesta)
        Me.CargaProyectoAsync(ptTicket, pnProyectoID, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub CargaProyectoAsync(ByVal ptTicket As IDTicket, ByVal pnProyectoID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' The completion delegate is cached on first use and shared by all later CargaProyecto
        ' async calls on this instance.
        If (Me.CargaProyectoOperationCompleted Is Nothing) Then
            Me.CargaProyectoOperationCompleted = AddressOf Me.OnCargaProyectoOperationCompleted
        End If
        Me.InvokeAsync("CargaProyecto", New Object() {ptTicket, pnProyectoID, pRespuesta}, Me.CargaProyectoOperationCompleted, userState)
    End Sub
    
    Private Sub OnCargaProyectoOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the loaded project and any error are dropped silently.
        If (Not (Me.CargaProyectoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CargaProyectoCompleted(Me, New CargaProyectoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Create/update/delete style call. The project travels both ways, and the OperacionesABC value
    ''' selects the action on the service side.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ABC_Proyecto", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ABC_Proyecto(ByRef ptTicket As IDTicket, ByRef pProyecto As Proyecto, ByVal poperABC As OperacionesABC, ByRef pRespuesta As Respuesta) As Integer
        ' Four arguments go out in declaration order. Only the three ByRef ones come back, so the
        ' operation value has no slot in the results.
        Dim results() As Object = Me.Invoke("ABC_Proyecto", New Object() {ptTicket, pProyecto, poperABC, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        ' Index 2 holds the project as the service returned it. It replaces the caller's
        ' reference, so any fields the service fills in become visible to the caller. The response
        ' therefore moves to index 3, one later than in the read calls.
        pProyecto = CType(results(2),Proyecto)
        pRespuesta = CType(results(3),Respuesta)
        ' The integer at index 0 is unboxed with CType. If the service sends no value, this yields
        ' 0 under Option Strict Off conversion rules rather than failing.
        Return CType(results(0),Integer)
    End Function
    
    Public Function BeginABC_Proyecto(ByVal ptTicket As IDTicket, ByVal pProyecto As Proyecto, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same four-element argument array as ABC_Proyecto. Any reordering must be made in all
        ' three forms together.
        Return Me.BeginInvoke("ABC_Proyecto", New Object() {ptTicket, pProyecto, poperABC, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndABC_Proyecto(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pProyecto As Proyecto, ByRef pRespuesta As Respuesta) As Integer
        ' Uses the same three slots as the synchronous form: ticket, project, then response. The
        ' integer result is at index 0.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pProyecto = CType(results(2),Proyecto)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub ABC_ProyectoAsync(ByVal ptTicket As IDTicket, ByVal pProyecto As Proyecto, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta)
        ' Forwards with a Nothing userState, so handlers cannot correlate overlapping ABC_Proyecto
        ' calls.
        Me.ABC_ProyectoAsync(ptTicket, pProyecto, poperABC, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub ABC_ProyectoAsync(ByVal ptTicket As IDTicket, ByVal pProyecto As Proyecto, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' One cached delegate per operation, created on the first ABC_Proyecto async call.
        If (Me.ABC_ProyectoOperationCompleted Is Nothing) Then
            Me.ABC_ProyectoOperationCompleted = AddressOf Me.OnABC_ProyectoOperationCompleted
        End If
        Me.InvokeAsync("ABC_Proyecto", New Object() {ptTicket, pProyecto, poperABC, pRespuesta}, Me.ABC_ProyectoOperationCompleted, userState)
    End Sub
    
    Private Sub OnABC_ProyectoOperationCompleted(ByVal arg As Object)
        ' The event args receive the raw Results array and read their typed values from it by the
        ' same index layout as EndABC_Proyecto.
        If (Not (Me.ABC_ProyectoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ABC_ProyectoCompleted(Me, New ABC_ProyectoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a DataSet of permissions filtered by user, application version and project. The
    ''' three filters are ByVal, so only the ticket and response are returned alongside the DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColPermisosUsuarioProyecto", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColPermisosUsuarioProyecto(ByRef ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pnVersionAplicacionID As Integer, ByVal pnProyectoID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Five arguments in declaration order. The user id string and the two integers must keep
        ' their positions, because the two integers share a type and a swap would still compile.
        Dim results() As Object = Me.Invoke("ColPermisosUsuarioProyecto", New Object() {ptTicket, pstrUsrID, pnVersionAplicacionID, pnProyectoID, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        ' Index 2 holds the response because the three ByVal filters in between take no result
        ' slots.
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginColPermisosUsuarioProyecto(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pnVersionAplicacionID As Integer, ByVal pnProyectoID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Argument order here must match ColPermisosUsuarioProyecto exactly, since this form has
        ' no attribute of its own.
        Return Me.BeginInvoke("ColPermisosUsuarioProyecto", New Object() {ptTicket, pstrUsrID, pnVersionAplicacionID, pnProyectoID, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndColPermisosUsuarioProyecto(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Same index layout as the blocking form: the DataSet is at 0, the ticket at 1 and the
        ' response at 2.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ColPermisosUsuarioProyectoAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pnVersionAplicacionID As Integer, ByVal pnProyectoID As Integer, ByVal pRespuesta As Respuesta)
        ' Forwards with a Nothing userState.
        Me.ColPermisosUsuarioProyectoAsync(ptTicket, pstrUsrID, pnVersionAplicacionID, pnProyectoID, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub ColPermisosUsuarioProyectoAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pnVersionAplicacionID As Integer, ByVal pnProyectoID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Delegate cached on the first call and reused for all later ones on this instance.
        If (Me.ColPermisosUsuarioProyectoOperationCompleted Is Nothing) Then
            Me.ColPermisosUsuarioProyectoOperationCompleted = AddressOf Me.OnColPermisosUsuarioProyectoOperationCompleted
        End If
        Me.InvokeAsync("ColPermisosUsuarioProyecto", New Object() {ptTicket, pstrUsrID, pnVersionAplicacionID, pnProyectoID, pRespuesta}, Me.ColPermisosUsuarioProyectoOperationCompleted, userState)
    End Sub
    
    Private Sub OnColPermisosUsuarioProyectoOperationCompleted(ByVal arg As Object)
        ' Drops the DataSet and any error when no handler is attached to the completed event.
        If (Not (Me.ColPermisosUsuarioProyectoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColPermisosUsuarioProyectoCompleted(Me, New ColPermisosUsuarioProyectoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The same permission query but with no ticket parameter at all. The response is therefore the
    ''' only ByRef value, and the results hold just two elements.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColPermisosUsuarioProyectoSinTicket", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColPermisosUsuarioProyectoSinTicket(ByVal pstrUsrID As String, ByVal pnVersionAplicacionID As Integer, ByVal pnProyectoID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("ColPermisosUsuarioProyectoSinTicket", New Object() {pstrUsrID, pnVersionAplicacionID, pnProyectoID, pRespuesta})
        ' The response sits at index 1 here, not 2. Copying the index from a ticketed method would
        ' read past the end of the two-element array and throw.
        pRespuesta = CType(results(1),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginColPermisosUsuarioProyectoSinTicket(ByVal pstrUsrID As String, ByVal pnVersionAplicacionID As Integer, ByVal pnProyectoID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Four arguments, with no ticket slot. The order must match the synchronous declaration.
        Return Me.BeginInvoke("ColPermisosUsuarioProyectoSinTicket", New Object() {pstrUsrID, pnVersionAplicacionID, pnProyectoID, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndColPermisosUsuarioProyectoSinTicket(ByVal asyncResult As System.IAsyncResult, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Same two-element layout as the blocking form, so only index 1 is read after the DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        pRespuesta = CType(results(1),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ColPermisosUsuarioProyectoSinTicketAsync(ByVal pstrUsrID As String, ByVal pnVersionAplicacionID As Integer, ByVal pnProyectoID As Integer, ByVal pRespuesta As Respuesta)
        ' Forwards with a Nothing userState.
        Me.ColPermisosUsuarioProyectoSinTicketAsync(pstrUsrID, pnVersionAplicacionID, pnProyectoID, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub ColPermisosUsuarioProyectoSinTicketAsync(ByVal pstrUsrID As String, ByVal pnVersionAplicacionID As Integer, ByVal pnProyectoID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Cached on first use, like the other async operations.
        If (Me.ColPermisosUsuarioProyectoSinTicketOperationCompleted Is Nothing) Then
            Me.ColPermisosUsuarioProyectoSinTicketOperationCompleted = AddressOf Me.OnColPermisosUsuarioProyectoSinTicketOperationCompleted
        End If
        Me.InvokeAsync("ColPermisosUsuarioProyectoSinTicket", New Object() {pstrUsrID, pnVersionAplicacionID, pnProyectoID, pRespuesta}, Me.ColPermisosUsuarioProyectoSinTicketOperationCompleted, userState)
    End Sub
    
    Private Sub OnColPermisosUsuarioProyectoSinTicketOperationCompleted(ByVal arg As Object)
        ' Raised only when a handler is subscribed. The event args read the DataSet and response
        ' from this two-element Results array.
        If (Not (Me.ColPermisosUsuarioProyectoSinTicketCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColPermisosUsuarioProyectoSinTicketCompleted(Me, New ColPermisosUsuarioProyectoSinTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Permissions for a user and application version with no project filter. The ticket and
    ''' response are returned, and the DataSet is the result.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColPermisosUsuario", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColPermisosUsuario(ByRef ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pnVersionAplicacionID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Four arguments in declaration order. The user id and version id are ByVal and get no
        ' result slots.
        Dim results() As Object = Me.Invoke("ColPermisosUsuario", New Object() {ptTicket, pstrUsrID, pnVersionAplicacionID, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        ' The response is at index 2, immediately after the ticket.
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginColPermisosUsuario(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pnVersionAplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument array must match ColPermisosUsuario position for position.
        Return Me.BeginInvoke("ColPermisosUsuario", New Object() {ptTicket, pstrUsrID, pnVersionAplicacionID, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndColPermisosUsuario(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Same layout as the blocking form: the DataSet is at 0, the ticket at 1 and the response
        ' at 2.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ColPermisosUsuarioAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pnVersionAplicacionID As Integer, ByVal pRespuesta As Respuesta)
        ' Forwards with a Nothing userState.
        Me.ColPermisosUsuarioAsync(ptTicket, pstrUsrID, pnVersionAplicacionID, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub ColPermisosUsuarioAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pnVersionAplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Delegate created on first use and reused afterwards.
        If (Me.ColPermisosUsuarioOperationCompleted Is Nothing) Then
            Me.ColPermisosUsuarioOperationCompleted = AddressOf Me.OnColPermisosUsuarioOperationCompleted
        End If
        Me.InvokeAsync("ColPermisosUsuario", New Object() {ptTicket, pstrUsrID, pnVersionAplicacionID, pRespuesta}, Me.ColPermisosUsuarioOperationCompleted, userState)
    End Sub
    
    Private Sub OnColPermisosUsuarioOperationCompleted(ByVal arg As Object)
        ' Without subscribers, the result and any error are discarded.
        If (Not (Me.ColPermisosUsuarioCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColPermisosUsuarioCompleted(Me, New ColPermisosUsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Access history query with many filters. Unlike the other calls, the response parameter comes
    ''' second, before the filters, yet it is still ByRef. The ticket and response therefore remain
    ''' at indexes 1 and 2. The panPermisoAplicacionID filter is typed as a String array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColHistAcceso", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColHistAcceso(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta, ByVal panVersionAplicacionID() As Integer, ByVal pstrUsrIDMask As String, ByVal pastrUsrID() As String, ByVal panPermisoAplicacionID() As String, ByVal pblnEsLogin As Boolean, ByVal pdtFechaHoraInicio As Date, ByVal pdtFechaHoraFin As Date, ByVal pstrIPMask As String, ByVal pastrIP() As String, ByVal panProyectoID() As Integer, ByVal pastrRespuestaID() As String) As System.Data.DataSet
        ' Thirteen arguments in declaration order. pastrUsrID, panPermisoAplicacionID, pastrIP and
        ' pastrRespuestaID are all String arrays, so swapping any two compiles but sends the
        ' values under the wrong elements. The two Date values are value types and are always
        ' sent.
        Dim results() As Object = Me.Invoke("ColHistAcceso", New Object() {ptTicket, pRespuesta, panVersionAplicacionID, pstrUsrIDMask, pastrUsrID, panPermisoAplicacionID, pblnEsLogin, pdtFechaHoraInicio, pdtFechaHoraFin, pstrIPMask, pastrIP, panProyectoID, pastrRespuestaID})
        ptTicket = CType(results(1),IDTicket)
        ' Only the ticket and response are returned. The filter arrays are ByVal, so any changes
        ' the service makes to them are not seen by the caller.
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginColHistAcceso(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal panVersionAplicacionID() As Integer, ByVal pstrUsrIDMask As String, ByVal pastrUsrID() As String, ByVal panPermisoAplicacionID() As String, ByVal pblnEsLogin As Boolean, ByVal pdtFechaHoraInicio As Date, ByVal pdtFechaHoraFin As Date, ByVal pstrIPMask As String, ByVal pastrIP() As String, ByVal panProyectoID() As Integer, ByVal pastrRespuestaID() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same thirteen-element array as ColHistAcceso. Any edit to the parameter list must be
        ' repeated here, in ColHistAccesoAsync and in the synchronous declaration.
        Return Me.BeginInvoke("ColHistAcceso", New Object() {ptTicket, pRespuesta, panVersionAplicacionID, pstrUsrIDMask, pastrUsrID, panPermisoAplicacionID, pblnEsLogin, pdtFechaHoraInicio, pdtFechaHoraFin, pstrIPMask, pastrIP, panProyectoID, pastrRespuestaID}, callback, asyncState)
    End Function
    
    Public Function EndColHistAcceso(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' The response is at index 2 even though it is the second parameter, because index 0 is
        ' reserved for the returned DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ColHistAccesoAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal panVersionAplicacionID() As Integer, ByVal pstrUsrIDMask As String, ByVal pastrUsrID() As String, ByVal panPermisoAplicacionID() As String, ByVal pblnEsLogin As Boolean, ByVal pdtFechaHoraInicio As Date, ByVal pdtFechaHoraFin As Date, ByVal pstrIPMask As String, ByVal pastrIP() As String, ByVal panProyectoID() As Integer, ByVal pastrRespuestaID() As String)
        ' Forwards with a Nothing userState.
        Me.ColHistAccesoAsync(ptTicket, pRespuesta, panVersionAplicacionID, pstrUsrIDMask, pastrUsrID, panPermisoAplicacionID, pblnEsLogin, pdtFechaHoraInicio, pdtFechaHoraFin, pstrIPMask, pastrIP, panProyectoID, pastrRespuestaID, Nothing)
    End Sub
    
    Public Overloads Sub ColHistAccesoAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal panVersionAplicacionID() As Integer, ByVal pstrUsrIDMask As String, ByVal pastrUsrID() As String, ByVal panPermisoAplicacionID() As String, ByVal pblnEsLogin As Boolean, ByVal pdtFechaHoraInicio As Date, ByVal pdtFechaHoraFin As Date, ByVal pstrIPMask As String, ByVal pastrIP() As String, ByVal panProyectoID() As Integer, ByVal pastrRespuestaID() As String, ByVal userState As Object)
        ' Cached on the first call, like the other operations.
        If (Me.ColHistAccesoOperationCompleted Is Nothing) Then
            Me.ColHistAccesoOperationCompleted = AddressOf Me.OnColHistAccesoOperationCompleted
        End If
        ' The response is passed by value here. Its returned state reaches the caller only through
        ' the completed event's Results.
        Me.InvokeAsync("ColHistAcceso", New Object() {ptTicket, pRespuesta, panVersionAplicacionID, pstrUsrIDMask, pastrUsrID, panPermisoAplicacionID, pblnEsLogin, pdtFechaHoraInicio, pdtFechaHoraFin, pstrIPMask, pastrIP, panProyectoID, pastrRespuestaID}, Me.ColHistAccesoOperationCompleted, userState)
    End Sub
    
    Private Sub OnColHistAccesoOperationCompleted(ByVal arg As Object)
        ' Skips building the event args when no handler is attached.
        If (Not (Me.ColHistAccesoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColHistAccesoCompleted(Me, New ColHistAccesoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Loads a single access history record by its integer id and returns it as a HistAcceso
    ''' object.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ObtenerHistAcceso", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerHistAcceso(ByRef ptTicket As IDTicket, ByVal plngHistAccesoID As Integer, ByRef pRespuesta As Respuesta) As HistAcceso
        ' Three arguments. The id is ByVal and has no result slot.
        Dim results() As Object = Me.Invoke("ObtenerHistAcceso", New Object() {ptTicket, plngHistAccesoID, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        ' The response is at index 2. The HistAcceso object at index 0 is cast directly and may be
        ' Nothing if the service returns none.
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),HistAcceso)
    End Function
    
    Public Function BeginObtenerHistAcceso(ByVal ptTicket As IDTicket, ByVal plngHistAccesoID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument array must match ObtenerHistAcceso position for position.
        Return Me.BeginInvoke("ObtenerHistAcceso", New Object() {ptTicket, plngHistAccesoID, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndObtenerHistAcceso(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As HistAcceso
        ' Same three-slot layout as the blocking form.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),HistAcceso)
    End Function
    
    Public Overloads Sub ObtenerHistAccesoAsync(ByVal ptTicket As IDTicket, ByVal plngHistAccesoID As Integer, ByVal pRespuesta As Respuesta)
        ' Forwards with a Nothing userState.
        Me.ObtenerHistAccesoAsync(ptTicket, plngHistAccesoID, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub ObtenerHistAccesoAsync(ByVal ptTicket As IDTicket, ByVal plngHistAccesoID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' One cached delegate per operation, created on first use.
        If (Me.ObtenerHistAccesoOperationCompleted Is Nothing) Then
            Me.ObtenerHistAccesoOperationCompleted = AddressOf Me.OnObtenerHistAccesoOperationCompleted
        End If
        Me.InvokeAsync("ObtenerHistAcceso", New Object() {ptTicket, plngHistAccesoID, pRespuesta}, Me.ObtenerHistAccesoOperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenerHistAccesoOperationCompleted(ByVal arg As Object)
        ' Raised only when a handler is subscribed. Otherwise the loaded record is discarded.
        If (Not (Me.ObtenerHistAccesoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObtenerHistAccesoCompleted(Me, New ObtenerHistAccesoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Loads a session policy by id. The ticket and response come back ByRef, and the policy is the
    ''' return value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/CargaPoliticaSesion", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CargaPoliticaSesion(ByRef ptTicket As IDTicket, ByVal pnPoliticaSesionID As Integer, ByRef pRespuesta As Respuesta) As PoliticaSesion
        ' Three arguments, with the policy id ByVal.
        Dim results() As Object = Me.Invoke("CargaPoliticaSesion", New Object() {ptTicket, pnPoliticaSesionID, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        ' The response is at index 2, following the same pattern as the other single-record loads.
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),PoliticaSesion)
    End Function
    
    Public Function BeginCargaPoliticaSesion(ByVal ptTicket As IDTicket, ByVal pnPoliticaSesionID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument array must match CargaPoliticaSesion.
        Return Me.BeginInvoke("CargaPoliticaSesion", New Object() {ptTicket, pnPoliticaSesionID, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndCargaPoliticaSesion(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As PoliticaSesion
        ' Same layout as the blocking form: the policy is at 0, the ticket at 1 and the response
        ' at 2.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),PoliticaSesion)
    End Function
    
    Public Overloads Sub CargaPoliticaSesionAsync(ByVal ptTicket As IDTicket, ByVal pnPoliticaSesionID As Integer, ByVal pRespuesta As Respuesta)
        ' Forwards with a Nothing userState.
        Me.CargaPoliticaSesionAsync(ptTicket, pnPoliticaSesionID, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub CargaPoliticaSesionAsync(ByVal ptTicket As IDTicket, ByVal pnPoliticaSesionID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Cached on the first async call and reused afterwards.
        If (Me.CargaPoliticaSesionOperationCompleted Is Nothing) Then
            Me.CargaPoliticaSesionOperationCompleted = AddressOf Me.OnCargaPoliticaSesionOperationCompleted
        End If
        Me.InvokeAsync("CargaPoliticaSesion", New Object() {ptTicket, pnPoliticaSesionID, pRespuesta}, Me.CargaPoliticaSesionOperationCompleted, userState)
    End Sub
    
    Private Sub OnCargaPoliticaSesionOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the policy and any error are dropped.
        If (Not (Me.CargaPoliticaSesionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CargaPoliticaSesionCompleted(Me, New CargaPoliticaSesionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Create/update/delete style call for a session policy. A trailing ByVal description string is
    ''' sent after the response and is not returned.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ABC_PoliticaSesion", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ABC_PoliticaSesion(ByRef ptTicket As IDTicket, ByRef pPoliticaSesion As PoliticaSesion, ByVal poperABC As OperacionesABC, ByRef pRespuesta As Respuesta, ByVal sDescripcion As String) As Integer
        ' Five arguments in declaration order, with the description last. Because it is ByVal, it
        ' adds nothing to the results array.
        Dim results() As Object = Me.Invoke("ABC_PoliticaSesion", New Object() {ptTicket, pPoliticaSesion, poperABC, pRespuesta, sDescripcion})
        ptTicket = CType(results(1),IDTicket)
        ' Index 2 holds the policy as returned by the service and replaces the caller's reference.
        ' The response follows at index 3, matching the ABC_Proyecto layout.
        pPoliticaSesion = CType(results(2),PoliticaSesion)
        pRespuesta = CType(results(3),Respuesta)
        ' The integer at index 0 is the service's result code for the operation, unboxed with
        ' CType.
        Return CType(results(0),Integer)
    End Function
    
End Class
