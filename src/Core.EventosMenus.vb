' Wraps remote SOAP operations as client methods on the web-service proxy class: permission and
' profile queries, access-attempt and event logging, access history, menus, templates and combo
' elements. Each operation has up to four forms: a blocking call through Invoke, a Begin/End pair
' built on the IAsyncResult pattern, and an event-based Async overload whose completion raises a
' matching Completed event. Every form of one operation passes the same operation name string and
' the same ordered argument array, so the base class serializes each form against the attributed
' blocking method's signature. Replies come back as an object array: the return value first, then
' each ByRef argument in declaration order, which the code casts and copies back to the caller.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class Core
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The attribute binds the method to a document/literal, wrapped SOAP action, so arguments
    ''' travel inside one element named after the operation in the given request namespace. The
    ''' Begin and Async forms name this method by string, so renaming it or reordering its
    ''' parameters changes what all of those forms send.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColPermisosPerfil", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColPermisosPerfil(ByRef ptTicket As IDTicket, ByVal pnPerfilUsuarioID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Invoke serializes the array in the order of this method's parameters and blocks until
        ' the reply arrives. A SOAP fault is raised as an exception before the assignments below
        ' run, so in that case the caller's ticket and Respuesta keep their old values.
        Dim results() As Object = Me.Invoke("ColPermisosPerfil", New Object() {ptTicket, pnPerfilUsuarioID, pRespuesta})
        ' Slot 0 holds the return value and slots 1 and 2 hold the ByRef parameters in declaration
        ' order. For example, sending ticket T and Respuesta R for profile 5 yields {DataSet, T',
        ' R'}. T' then replaces the caller's ticket, so the next call sends whatever the service
        ' returned.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' CType on a Nothing slot yields Nothing, so if the reply carries no DataSet the caller
        ' receives Nothing rather than an empty DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Parameters are ByVal here because nothing comes back when the call starts. The updated
    ''' ticket and Respuesta are only available by passing the returned IAsyncResult to
    ''' EndColPermisosPerfil.
    ''' </summary>
    Public Function BeginColPermisosPerfil(ByVal ptTicket As IDTicket, ByVal pnPerfilUsuarioID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColPermisosPerfil", New Object() {ptTicket, pnPerfilUsuarioID, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndColPermisosPerfil(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' EndInvoke waits for the request started by BeginColPermisosPerfil and rethrows any
        ' failure. It then returns the same three-slot layout as the blocking form.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ColPermisosPerfilAsync(ByVal ptTicket As IDTicket, ByVal pnPerfilUsuarioID As Integer, ByVal pRespuesta As Respuesta)
        ' This overload passes Nothing as userState, so the Completed handler receives UserState =
        ' Nothing and cannot use it to tell this call apart from others.
        Me.ColPermisosPerfilAsync(ptTicket, pnPerfilUsuarioID, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub ColPermisosPerfilAsync(ByVal ptTicket As IDTicket, ByVal pnPerfilUsuarioID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' The completion delegate is created once, on first use, and reused by every later call of
        ' this operation.
        If (Me.ColPermisosPerfilOperationCompleted Is Nothing) Then
            Me.ColPermisosPerfilOperationCompleted = AddressOf Me.OnColPermisosPerfilOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply arrives, the base class calls
        ' OnColPermisosPerfilOperationCompleted through the synchronization context captured for
        ' the operation, passing the results, error, cancellation flag and userState.
        Me.InvokeAsync("ColPermisosPerfil", New Object() {ptTicket, pnPerfilUsuarioID, pRespuesta}, Me.ColPermisosPerfilOperationCompleted, userState)
    End Sub
    
    Private Sub OnColPermisosPerfilOperationCompleted(ByVal arg As Object)
        ' ColPermisosPerfilCompletedEvent is the hidden delegate field that Visual Basic generates
        ' for the event. When no handler is attached, no event args are built and the reply is
        ' dropped.
        If (Not (Me.ColPermisosPerfilCompletedEvent) Is Nothing) Then
            ' The base class hands the completion data over as a plain Object, so the code casts
            ' it back to InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is the same array that Invoke produces, so a handler finds the DataSet at
            ' index 0 and the updated ticket and Respuesta at indexes 1 and 2. Error and Cancelled
            ' are forwarded unchanged, and a handler has to check them before reading results.
            RaiseEvent ColPermisosPerfilCompleted(Me, New ColPermisosPerfilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ColTodoslosPerfiles sends no filter value, only the ticket and the Respuesta. Both come back
    ''' updated behind the DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColTodoslosPerfiles", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColTodoslosPerfiles(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' The reply has the layout {DataSet, ticket, Respuesta}. For example, sending {T, R} gives
        ' back {DataSet, T', R'}.
        Dim results() As Object = Me.Invoke("ColTodoslosPerfiles", New Object() {ptTicket, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin receives ByVal copies. The returned IAsyncResult has to reach EndColTodoslosPerfiles
    ''' to obtain the DataSet and the updated values.
    ''' </summary>
    Public Function BeginColTodoslosPerfiles(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColTodoslosPerfiles", New Object() {ptTicket, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndColTodoslosPerfiles(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' EndInvoke waits for completion and rethrows a failure, so the two assignments below only
        ' run after a successful reply.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ColTodoslosPerfilesAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        Me.ColTodoslosPerfilesAsync(ptTicket, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate is created on first use, and completion is routed through
    ''' OnColTodoslosPerfilesOperationCompleted with userState passed through unchanged.
    ''' </summary>
    Public Overloads Sub ColTodoslosPerfilesAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.ColTodoslosPerfilesOperationCompleted Is Nothing) Then
            Me.ColTodoslosPerfilesOperationCompleted = AddressOf Me.OnColTodoslosPerfilesOperationCompleted
        End If
        Me.InvokeAsync("ColTodoslosPerfiles", New Object() {ptTicket, pRespuesta}, Me.ColTodoslosPerfilesOperationCompleted, userState)
    End Sub
    
    Private Sub OnColTodoslosPerfilesOperationCompleted(ByVal arg As Object)
        ' No args object is built when no handler is subscribed to ColTodoslosPerfilesCompleted.
        If (Not (Me.ColTodoslosPerfilesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColTodoslosPerfilesCompleted(Me, New ColTodoslosPerfilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike the queries, this operation returns its Respuesta as the function result, and only
    ''' the ticket is ByRef. The reply array therefore has just two slots.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/RegistraIntentoAcceso", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RegistraIntentoAcceso(ByRef ptTicket As IDTicket, ByVal pnPermisoAplicacionID As Integer, ByVal pblnEsLogin As Boolean, ByVal pstrRespuestaID As String, ByVal pstrDescRespuesta As String) As Respuesta
        ' The five arguments go out in parameter order. The permission id, login flag and the two
        ' strings are sent exactly as given, with no checks on this side.
        Dim results() As Object = Me.Invoke("RegistraIntentoAcceso", New Object() {ptTicket, pnPermisoAplicacionID, pblnEsLogin, pstrRespuestaID, pstrDescRespuesta})
        ' Slot 0 is the Respuesta and slot 1 is the updated ticket. There is no slot 2 here, so
        ' code copied from the query methods that reads results(2) would fail with an index error.
        ptTicket = CType(results(1),IDTicket)
        Return CType(results(0),Respuesta)
    End Function
    
    ''' <summary>
    ''' Every value is passed ByVal at Begin time. EndRegistraIntentoAcceso returns the Respuesta
    ''' and copies back the ticket.
    ''' </summary>
    Public Function BeginRegistraIntentoAcceso(ByVal ptTicket As IDTicket, ByVal pnPermisoAplicacionID As Integer, ByVal pblnEsLogin As Boolean, ByVal pstrRespuestaID As String, ByVal pstrDescRespuesta As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RegistraIntentoAcceso", New Object() {ptTicket, pnPermisoAplicacionID, pblnEsLogin, pstrRespuestaID, pstrDescRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndRegistraIntentoAcceso(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket) As Respuesta
        ' EndInvoke waits for the request and rethrows any failure. It returns the two-slot array
        ' {Respuesta, ticket}.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        Return CType(results(0),Respuesta)
    End Function
    
    Public Overloads Sub RegistraIntentoAccesoAsync(ByVal ptTicket As IDTicket, ByVal pnPermisoAplicacionID As Integer, ByVal pblnEsLogin As Boolean, ByVal pstrRespuestaID As String, ByVal pstrDescRespuesta As String)
        Me.RegistraIntentoAccesoAsync(ptTicket, pnPermisoAplicacionID, pblnEsLogin, pstrRespuestaID, pstrDescRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' For the event-based form, a handler reads the Respuesta at Results(0) and the updated ticket
    ''' at Results(1).
    ''' </summary>
    Public Overloads Sub RegistraIntentoAccesoAsync(ByVal ptTicket As IDTicket, ByVal pnPermisoAplicacionID As Integer, ByVal pblnEsLogin As Boolean, ByVal pstrRespuestaID As String, ByVal pstrDescRespuesta As String, ByVal userState As Object)
        If (Me.RegistraIntentoAccesoOperationCompleted Is Nothing) Then
            Me.RegistraIntentoAccesoOperationCompleted = AddressOf Me.OnRegistraIntentoAccesoOperationCompleted
        End If
        Me.InvokeAsync("RegistraIntentoAcceso", New Object() {ptTicket, pnPermisoAplicacionID, pblnEsLogin, pstrRespuestaID, pstrDescRespuesta}, Me.RegistraIntentoAccesoOperationCompleted, userState)
    End Sub
    
    Private Sub OnRegistraIntentoAccesoOperationCompleted(ByVal arg As Object)
        ' The completion args are built only when RegistraIntentoAccesoCompleted has a subscriber.
        If (Not (Me.RegistraIntentoAccesoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent RegistraIntentoAccesoCompleted(Me, New RegistraIntentoAccesoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The two dates travel as strings and are not parsed or checked here, so the service alone
    ''' defines their format. The paging start and size integers are forwarded unchanged.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ObtenerHistAccesoUsrxEvento", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerHistAccesoUsrxEvento(ByRef ptTicket As IDTicket, ByVal pnProyectoID As Integer, ByVal pnVersionAplicacionID As Integer, ByVal pnNoIdentidad As Integer, ByVal pnEventoId As Integer, ByVal FechaI As String, ByVal FechaF As String, ByVal inicioPaginacion As Integer, ByVal tamPaginacion As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' The ten-element array has to stay in the exact order of the parameter list. Swapping,
        ' for example, FechaI and FechaF in the array would send each value under the other's
        ' element.
        Dim results() As Object = Me.Invoke("ObtenerHistAccesoUsrxEvento", New Object() {ptTicket, pnProyectoID, pnVersionAplicacionID, pnNoIdentidad, pnEventoId, FechaI, FechaF, inicioPaginacion, tamPaginacion, pRespuesta})
        ' As with the other queries, the reply is {DataSet, ticket, Respuesta}, so slots 1 and 2
        ' overwrite the caller's ByRef ticket and Respuesta.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The Begin form repeats all ten arguments ByVal, then callback and asyncState. The argument
    ''' array matches the one used by the blocking form.
    ''' </summary>
    Public Function BeginObtenerHistAccesoUsrxEvento(ByVal ptTicket As IDTicket, ByVal pnProyectoID As Integer, ByVal pnVersionAplicacionID As Integer, ByVal pnNoIdentidad As Integer, ByVal pnEventoId As Integer, ByVal FechaI As String, ByVal FechaF As String, ByVal inicioPaginacion As Integer, ByVal tamPaginacion As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ObtenerHistAccesoUsrxEvento", New Object() {ptTicket, pnProyectoID, pnVersionAplicacionID, pnNoIdentidad, pnEventoId, FechaI, FechaF, inicioPaginacion, tamPaginacion, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The End form needs only the IAsyncResult. It recovers the updated ticket and Respuesta from
    ''' slots 1 and 2 of the finished call.
    ''' </summary>
    Public Function EndObtenerHistAccesoUsrxEvento(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ObtenerHistAccesoUsrxEventoAsync(ByVal ptTicket As IDTicket, ByVal pnProyectoID As Integer, ByVal pnVersionAplicacionID As Integer, ByVal pnNoIdentidad As Integer, ByVal pnEventoId As Integer, ByVal FechaI As String, ByVal FechaF As String, ByVal inicioPaginacion As Integer, ByVal tamPaginacion As Integer, ByVal pRespuesta As Respuesta)
        Me.ObtenerHistAccesoUsrxEventoAsync(ptTicket, pnProyectoID, pnVersionAplicacionID, pnNoIdentidad, pnEventoId, FechaI, FechaF, inicioPaginacion, tamPaginacion, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate is created once. The same ten-element array is passed, so handlers get the
    ''' three-slot Results layout.
    ''' </summary>
    Public Overloads Sub ObtenerHistAccesoUsrxEventoAsync(ByVal ptTicket As IDTicket, ByVal pnProyectoID As Integer, ByVal pnVersionAplicacionID As Integer, ByVal pnNoIdentidad As Integer, ByVal pnEventoId As Integer, ByVal FechaI As String, ByVal FechaF As String, ByVal inicioPaginacion As Integer, ByVal tamPaginacion As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.ObtenerHistAccesoUsrxEventoOperationCompleted Is Nothing) Then
            Me.ObtenerHistAccesoUsrxEventoOperationCompleted = AddressOf Me.OnObtenerHistAccesoUsrxEventoOperationCompleted
        End If
        Me.InvokeAsync("ObtenerHistAccesoUsrxEvento", New Object() {ptTicket, pnProyectoID, pnVersionAplicacionID, pnNoIdentidad, pnEventoId, FechaI, FechaF, inicioPaginacion, tamPaginacion, pRespuesta}, Me.ObtenerHistAccesoUsrxEventoOperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenerHistAccesoUsrxEventoOperationCompleted(ByVal arg As Object)
        ' The args object is built only when ObtenerHistAccesoUsrxEventoCompleted has a handler
        ' attached.
        If (Not (Me.ObtenerHistAccesoUsrxEventoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObtenerHistAccesoUsrxEventoCompleted(Me, New ObtenerHistAccesoUsrxEventoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ColEventos takes only the ticket and the Respuesta, and returns a DataSet with both values
    ''' updated at slots 1 and 2.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColEventos", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColEventos(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' With two arguments sent, the reply still has three slots, because the return value takes
        ' slot 0 ahead of the two ByRef values.
        Dim results() As Object = Me.Invoke("ColEventos", New Object() {ptTicket, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginColEventos(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColEventos", New Object() {ptTicket, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke waits and rethrows any failure. The ticket and Respuesta are assigned only on
    ''' success.
    ''' </summary>
    Public Function EndColEventos(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ColEventosAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        Me.ColEventosAsync(ptTicket, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' The completion delegate is created on first call and shared by every later call of
    ''' ColEventos.
    ''' </summary>
    Public Overloads Sub ColEventosAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.ColEventosOperationCompleted Is Nothing) Then
            Me.ColEventosOperationCompleted = AddressOf Me.OnColEventosOperationCompleted
        End If
        Me.InvokeAsync("ColEventos", New Object() {ptTicket, pRespuesta}, Me.ColEventosOperationCompleted, userState)
    End Sub
    
    Private Sub OnColEventosOperationCompleted(ByVal arg As Object)
        If (Not (Me.ColEventosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColEventosCompleted(Me, New ColEventosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ColEventosRes follows the same two-argument, three-slot pattern as ColEventos but calls a
    ''' separate remote operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColEventosRes", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColEventosRes(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("ColEventosRes", New Object() {ptTicket, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginColEventosRes(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColEventosRes", New Object() {ptTicket, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' This method unpacks the reply exactly as EndColEventos does.
    ''' </summary>
    Public Function EndColEventosRes(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ColEventosResAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        Me.ColEventosResAsync(ptTicket, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is passed through so a handler can match a completion to the call that started it.
    ''' </summary>
    Public Overloads Sub ColEventosResAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.ColEventosResOperationCompleted Is Nothing) Then
            Me.ColEventosResOperationCompleted = AddressOf Me.OnColEventosResOperationCompleted
        End If
        Me.InvokeAsync("ColEventosRes", New Object() {ptTicket, pRespuesta}, Me.ColEventosResOperationCompleted, userState)
    End Sub
    
    Private Sub OnColEventosResOperationCompleted(ByVal arg As Object)
        If (Not (Me.ColEventosResCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColEventosResCompleted(Me, New ColEventosResCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' RegistraEventos returns its Respuesta directly, and only the ticket comes back through
    ''' ByRef. strDesc and enEventoLog are sent as given.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/RegistraEventos", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RegistraEventos(ByRef ptTicket As IDTicket, ByVal strDesc As String, ByVal enEventoLog As Integer) As Respuesta
        Dim results() As Object = Me.Invoke("RegistraEventos", New Object() {ptTicket, strDesc, enEventoLog})
        ' There are two slots: results(0) is the Respuesta and results(1) is the updated ticket.
        ptTicket = CType(results(1),IDTicket)
        Return CType(results(0),Respuesta)
    End Function
    
    Public Function BeginRegistraEventos(ByVal ptTicket As IDTicket, ByVal strDesc As String, ByVal enEventoLog As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RegistraEventos", New Object() {ptTicket, strDesc, enEventoLog}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The End form copies back the ticket from slot 1 and returns the Respuesta from slot 0.
    ''' </summary>
    Public Function EndRegistraEventos(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket) As Respuesta
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        Return CType(results(0),Respuesta)
    End Function
    
    Public Overloads Sub RegistraEventosAsync(ByVal ptTicket As IDTicket, ByVal strDesc As String, ByVal enEventoLog As Integer)
        Me.RegistraEventosAsync(ptTicket, strDesc, enEventoLog, Nothing)
    End Sub
    
    ''' <summary>
    ''' A handler for RegistraEventosCompleted finds the Respuesta at Results(0).
    ''' </summary>
    Public Overloads Sub RegistraEventosAsync(ByVal ptTicket As IDTicket, ByVal strDesc As String, ByVal enEventoLog As Integer, ByVal userState As Object)
        If (Me.RegistraEventosOperationCompleted Is Nothing) Then
            Me.RegistraEventosOperationCompleted = AddressOf Me.OnRegistraEventosOperationCompleted
        End If
        Me.InvokeAsync("RegistraEventos", New Object() {ptTicket, strDesc, enEventoLog}, Me.RegistraEventosOperationCompleted, userState)
    End Sub
    
    Private Sub OnRegistraEventosOperationCompleted(ByVal arg As Object)
        If (Not (Me.RegistraEventosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent RegistraEventosCompleted(Me, New RegistraEventosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ObtenerMenu sends no ticket and no Respuesta, only the user id string and two integers.
    ''' Nothing is returned by reference.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ObtenerMenu", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerMenu(ByVal UsrID As String, ByVal VersionAplicacionID As Integer, ByVal ProyectoID As Integer) As System.Data.DataSet
        ' With no ByRef parameters, the reply holds only the DataSet at slot 0.
        Dim results() As Object = Me.Invoke("ObtenerMenu", New Object() {UsrID, VersionAplicacionID, ProyectoID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginObtenerMenu(ByVal UsrID As String, ByVal VersionAplicacionID As Integer, ByVal ProyectoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ObtenerMenu", New Object() {UsrID, VersionAplicacionID, ProyectoID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke rethrows a failure. Otherwise the DataSet is the only value to unpack.
    ''' </summary>
    Public Function EndObtenerMenu(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ObtenerMenuAsync(ByVal UsrID As String, ByVal VersionAplicacionID As Integer, ByVal ProyectoID As Integer)
        Me.ObtenerMenuAsync(UsrID, VersionAplicacionID, ProyectoID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Handlers for ObtenerMenuCompleted read only Results(0), because no other values come back.
    ''' </summary>
    Public Overloads Sub ObtenerMenuAsync(ByVal UsrID As String, ByVal VersionAplicacionID As Integer, ByVal ProyectoID As Integer, ByVal userState As Object)
        If (Me.ObtenerMenuOperationCompleted Is Nothing) Then
            Me.ObtenerMenuOperationCompleted = AddressOf Me.OnObtenerMenuOperationCompleted
        End If
        Me.InvokeAsync("ObtenerMenu", New Object() {UsrID, VersionAplicacionID, ProyectoID}, Me.ObtenerMenuOperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenerMenuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ObtenerMenuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObtenerMenuCompleted(Me, New ObtenerMenuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' H1 is sent first, ahead of the same user, version and project arguments that ObtenerMenu
    ''' takes, so the array order here differs from ObtenerMenu's.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ObtenerSubMenu", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerSubMenu(ByVal H1 As String, ByVal UsrID As String, ByVal VersionAplicacionID As Integer, ByVal ProyectoID As Integer) As System.Data.DataSet
        ' The array matches the declared parameter order, with H1 at position 0.
        Dim results() As Object = Me.Invoke("ObtenerSubMenu", New Object() {H1, UsrID, VersionAplicacionID, ProyectoID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginObtenerSubMenu(ByVal H1 As String, ByVal UsrID As String, ByVal VersionAplicacionID As Integer, ByVal ProyectoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ObtenerSubMenu", New Object() {H1, UsrID, VersionAplicacionID, ProyectoID}, callback, asyncState)
    End Function
    
    Public Function EndObtenerSubMenu(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ObtenerSubMenuAsync(ByVal H1 As String, ByVal UsrID As String, ByVal VersionAplicacionID As Integer, ByVal ProyectoID As Integer)
        Me.ObtenerSubMenuAsync(H1, UsrID, VersionAplicacionID, ProyectoID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate is created on first use, and completion is routed to
    ''' OnObtenerSubMenuOperationCompleted.
    ''' </summary>
    Public Overloads Sub ObtenerSubMenuAsync(ByVal H1 As String, ByVal UsrID As String, ByVal VersionAplicacionID As Integer, ByVal ProyectoID As Integer, ByVal userState As Object)
        If (Me.ObtenerSubMenuOperationCompleted Is Nothing) Then
            Me.ObtenerSubMenuOperationCompleted = AddressOf Me.OnObtenerSubMenuOperationCompleted
        End If
        Me.InvokeAsync("ObtenerSubMenu", New Object() {H1, UsrID, VersionAplicacionID, ProyectoID}, Me.ObtenerSubMenuOperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenerSubMenuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ObtenerSubMenuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObtenerSubMenuCompleted(Me, New ObtenerSubMenuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ObtenerTemplate sends a single integer and gets back one DataSet, with no ticket exchanged.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ObtenerTemplate", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerTemplate(ByVal TemplateID As Integer) As System.Data.DataSet
        ' The reply contains only slot 0.
        Dim results() As Object = Me.Invoke("ObtenerTemplate", New Object() {TemplateID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginObtenerTemplate(ByVal TemplateID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ObtenerTemplate", New Object() {TemplateID}, callback, asyncState)
    End Function
    
    Public Function EndObtenerTemplate(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ObtenerTemplateAsync(ByVal TemplateID As Integer)
        Me.ObtenerTemplateAsync(TemplateID, Nothing)
    End Sub
    
    ''' <summary>
    ''' A handler for ObtenerTemplateCompleted receives a Results array whose only entry is the
    ''' DataSet.
    ''' </summary>
    Public Overloads Sub ObtenerTemplateAsync(ByVal TemplateID As Integer, ByVal userState As Object)
        If (Me.ObtenerTemplateOperationCompleted Is Nothing) Then
            Me.ObtenerTemplateOperationCompleted = AddressOf Me.OnObtenerTemplateOperationCompleted
        End If
        Me.InvokeAsync("ObtenerTemplate", New Object() {TemplateID}, Me.ObtenerTemplateOperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenerTemplateOperationCompleted(ByVal arg As Object)
        If (Not (Me.ObtenerTemplateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObtenerTemplateCompleted(Me, New ObtenerTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ObtenerElementosComboEst sends the template id and field id in that order and gets back one
    ''' DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ObtenerElementosComboEst", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerElementosComboEst(ByVal TemplateID As Integer, ByVal FieldID As Integer) As System.Data.DataSet
        ' Reversing TemplateID and FieldID in this array would send each value under the other's
        ' element name.
        Dim results() As Object = Me.Invoke("ObtenerElementosComboEst", New Object() {TemplateID, FieldID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The returned IAsyncResult identifies this pending request to the base class's EndInvoke,
    ''' which then yields the DataSet at slot 0.
    ''' </summary>
    Public Function BeginObtenerElementosComboEst(ByVal TemplateID As Integer, ByVal FieldID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ObtenerElementosComboEst", New Object() {TemplateID, FieldID}, callback, asyncState)
    End Function
    
End Class
