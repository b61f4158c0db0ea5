' Client-side calls to a SOAP web service for administrative groups, profiles, user permissions
' and user data, built on the SoapHttpClientProtocol base. Each operation is offered three ways.
' The blocking form sends an object array through Invoke and unpacks the reply array: slot 0 holds
' the return value, and the next slots refill the ByRef arguments in declaration order. The
' Begin/End pair splits the same round trip around an IAsyncResult. The event-based form caches
' one completion delegate per operation, hands it to InvokeAsync, and raises that operation's
' Completed event when the reply arrives. The operation-name string given to Invoke, BeginInvoke
' and InvokeAsync must match a method whose SOAP attribute supplies the action and namespaces.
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
    
    '''<remarks/>
    Public Overloads Sub ObtenerDatosUsuarioAsync(ByVal pTicket As IDTicket, ByVal tipoLogin As String)
        ' Passes Nothing as the user state, so a handler of ObtenerDatosUsuarioCompleted gets no
        ' token to tell this call apart from other calls started the same way.
        Me.ObtenerDatosUsuarioAsync(pTicket, tipoLogin, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ObtenerDatosUsuarioAsync(ByVal pTicket As IDTicket, ByVal tipoLogin As String, ByVal userState As Object)
        ' The completion delegate is built only the first time and then reused, so every
        ' event-based call of this operation ends in the same private handler instead of
        ' allocating a new delegate each time.
        If (Me.ObtenerDatosUsuarioOperationCompleted Is Nothing) Then
            Me.ObtenerDatosUsuarioOperationCompleted = AddressOf Me.OnObtenerDatosUsuarioOperationCompleted
        End If
        ' The ticket and login type are sent in the order the service expects. The reply is not
        ' returned here. InvokeAsync later calls OnObtenerDatosUsuarioOperationCompleted when the
        ' call succeeds, fails or is cancelled.
        Me.InvokeAsync("ObtenerDatosUsuario", New Object() {pTicket, tipoLogin}, Me.ObtenerDatosUsuarioOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the base class's untyped completion callback to the public
    ''' ObtenerDatosUsuarioCompleted event.
    ''' </summary>
    Private Sub OnObtenerDatosUsuarioOperationCompleted(ByVal arg As Object)
        ' Tests the event's backing delegate. When no handler is subscribed, the results, any
        ' error and the user state are dropped without being read.
        If (Not (Me.ObtenerDatosUsuarioCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands over its InvokeCompletedEventArgs boxed as Object, so this cast
            ' recovers Results, Error, Cancelled and UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is passed through as is, and the typed event args expose its
            ' slots. Error and Cancelled travel with it so a handler can check them before
            ' trusting the results.
            RaiseEvent ObtenerDatosUsuarioCompleted(Me, New ObtenerDatosUsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ListaGruposArbol", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ListaGruposArbol(ByVal parentid As Integer) As System.Data.DataTable
        ' ListaGruposArbol sends only the parent id and has no ticket or ByRef arguments, so the
        ' reply array carries just the return value in slot 0.
        Dim results() As Object = Me.Invoke("ListaGruposArbol", New Object() {parentid})
        ' If the reply holds no table, the cast yields Nothing rather than failing, so callers
        ' must handle a null DataTable.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Function BeginListaGruposArbol(ByVal parentid As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request as ListaGruposArbol without blocking. The callback and
        ' asyncState ride on the returned IAsyncResult, which must later be handed to
        ' EndListaGruposArbol to collect the table.
        Return Me.BeginInvoke("ListaGruposArbol", New Object() {parentid}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndListaGruposArbol(ByVal asyncResult As System.IAsyncResult) As System.Data.DataTable
        ' Waits for the call begun by BeginListaGruposArbol and surfaces any failure from it. The
        ' IAsyncResult must be the one that Begin returned on this same proxy.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ListaGruposArbolAsync(ByVal parentid As Integer)
        ' Convenience overload with no user state. Completions started this way carry Nothing as
        ' UserState.
        Me.ListaGruposArbolAsync(parentid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ListaGruposArbolAsync(ByVal parentid As Integer, ByVal userState As Object)
        ' Lazily binds the shared completion delegate for ListaGruposArbol, so repeated calls
        ' reuse one handler.
        If (Me.ListaGruposArbolOperationCompleted Is Nothing) Then
            Me.ListaGruposArbolOperationCompleted = AddressOf Me.OnListaGruposArbolOperationCompleted
        End If
        ' The parent id is the only argument. The table arrives later inside the
        ' ListaGruposArbolCompleted event, not as a return value.
        Me.InvokeAsync("ListaGruposArbol", New Object() {parentid}, Me.ListaGruposArbolOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the base class's completion callback into the ListaGruposArbolCompleted event.
    ''' </summary>
    Private Sub OnListaGruposArbolOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the finished call is silently discarded, including any error it
        ' carried.
        If (Not (Me.ListaGruposArbolCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results still holds the DataTable in slot 0. The event args wrap the array rather
            ' than copying the table out here.
            RaiseEvent ListaGruposArbolCompleted(Me, New ListaGruposArbolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ActualizaYMueve_GrupoAdmin", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActualizaYMueve_GrupoAdmin(ByRef ptTicket As IDTicket, ByRef pGrupoAdmin As GrupoAdmin, ByRef pRespuesta As Respuesta, ByVal sDescripcion As String) As Integer
        ' ptTicket, pGrupoAdmin and pRespuesta are ByRef because the service returns updated
        ' copies of them. sDescripcion is ByVal and only travels outward.
        Dim results() As Object = Me.Invoke("ActualizaYMueve_GrupoAdmin", New Object() {ptTicket, pGrupoAdmin, pRespuesta, sDescripcion})
        ' Reply layout: slot 0 is the Integer result and slots 1 to 3 are the ByRef arguments in
        ' declaration order. For example, a reply {1, t, g, r} sets ptTicket to t, pGrupoAdmin to
        ' g and pRespuesta to r, then returns 1.
        ptTicket = CType(results(1),IDTicket)
        pGrupoAdmin = CType(results(2),GrupoAdmin)
        pRespuesta = CType(results(3),Respuesta)
        ' Under Option Strict Off, CType of a Nothing slot to Integer gives 0, so a missing return
        ' value cannot be told apart from a real zero.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Function BeginActualizaYMueve_GrupoAdmin(ByVal ptTicket As IDTicket, ByVal pGrupoAdmin As GrupoAdmin, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' All arguments are ByVal here. The updated ticket, group and response reach the caller
        ' only through the ByRef parameters of EndActualizaYMueve_GrupoAdmin.
        Return Me.BeginInvoke("ActualizaYMueve_GrupoAdmin", New Object() {ptTicket, pGrupoAdmin, pRespuesta, sDescripcion}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndActualizaYMueve_GrupoAdmin(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pGrupoAdmin As GrupoAdmin, ByRef pRespuesta As Respuesta) As Integer
        ' Collects the reply of the call begun by BeginActualizaYMueve_GrupoAdmin. Any failure of
        ' that call is raised here rather than at Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Uses the same slot layout as the blocking form. The returned values are written into the
        ' variables passed to End, which need not be the ones originally given to Begin.
        ptTicket = CType(results(1),IDTicket)
        pGrupoAdmin = CType(results(2),GrupoAdmin)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ActualizaYMueve_GrupoAdminAsync(ByVal ptTicket As IDTicket, ByVal pGrupoAdmin As GrupoAdmin, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String)
        ' Starts the update-and-move without a user state, so the Completed handler gets Nothing
        ' as UserState.
        Me.ActualizaYMueve_GrupoAdminAsync(ptTicket, pGrupoAdmin, pRespuesta, sDescripcion, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ActualizaYMueve_GrupoAdminAsync(ByVal ptTicket As IDTicket, ByVal pGrupoAdmin As GrupoAdmin, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String, ByVal userState As Object)
        ' Binds the completion delegate once and reuses it for every later
        ' ActualizaYMueve_GrupoAdmin event-based call.
        If (Me.ActualizaYMueve_GrupoAdminOperationCompleted Is Nothing) Then
            Me.ActualizaYMueve_GrupoAdminOperationCompleted = AddressOf Me.OnActualizaYMueve_GrupoAdminOperationCompleted
        End If
        ' In this form the refreshed ticket, group and response are not written back to any caller
        ' variable. They exist only in the Results array delivered with
        ' ActualizaYMueve_GrupoAdminCompleted.
        Me.InvokeAsync("ActualizaYMueve_GrupoAdmin", New Object() {ptTicket, pGrupoAdmin, pRespuesta, sDescripcion}, Me.ActualizaYMueve_GrupoAdminOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Maps the base class's completion callback onto the ActualizaYMueve_GrupoAdminCompleted
    ''' event.
    ''' </summary>
    Private Sub OnActualizaYMueve_GrupoAdminOperationCompleted(ByVal arg As Object)
        ' When nothing is subscribed, the reply, including the updated ticket, group and response,
        ' is lost.
        If (Not (Me.ActualizaYMueve_GrupoAdminCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results keeps the Integer in slot 0 and the ticket, group and response in slots 1 to
            ' 3, matching the blocking form.
            RaiseEvent ActualizaYMueve_GrupoAdminCompleted(Me, New ActualizaYMueve_GrupoAdminCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ABC_GrupoAdmin", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ABC_GrupoAdmin(ByRef ptTicket As IDTicket, ByRef pGrupoAdmin As GrupoAdmin, ByVal poperABC As OperacionesABC, ByRef pRespuesta As Respuesta, ByVal sDescripcion As String) As Integer
        ' poperABC sits between the group and the response in the request but is ByVal, so the
        ' service does not echo it. The response therefore comes back in slot 3, not slot 4.
        Dim results() As Object = Me.Invoke("ABC_GrupoAdmin", New Object() {ptTicket, pGrupoAdmin, poperABC, pRespuesta, sDescripcion})
        ' With a five-argument request, the four-slot reply {0, t, g, r} maps t to ptTicket, g to
        ' pGrupoAdmin and r to pRespuesta, and returns 0.
        ptTicket = CType(results(1),IDTicket)
        pGrupoAdmin = CType(results(2),GrupoAdmin)
        pRespuesta = CType(results(3),Respuesta)
        ' A Nothing slot becomes 0 through CType under Option Strict Off.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Function BeginABC_GrupoAdmin(ByVal ptTicket As IDTicket, ByVal pGrupoAdmin As GrupoAdmin, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The OperacionesABC value and sDescripcion are sent once and never returned. Only the
        ' ticket, group and response come back, through EndABC_GrupoAdmin.
        Return Me.BeginInvoke("ABC_GrupoAdmin", New Object() {ptTicket, pGrupoAdmin, poperABC, pRespuesta, sDescripcion}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndABC_GrupoAdmin(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pGrupoAdmin As GrupoAdmin, ByRef pRespuesta As Respuesta) As Integer
        ' Must receive the IAsyncResult that BeginABC_GrupoAdmin returned. Any failure of the call
        ' surfaces here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Uses the same three returned slots as the blocking ABC_GrupoAdmin, so poperABC is never
        ' read back.
        ptTicket = CType(results(1),IDTicket)
        pGrupoAdmin = CType(results(2),GrupoAdmin)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ABC_GrupoAdminAsync(ByVal ptTicket As IDTicket, ByVal pGrupoAdmin As GrupoAdmin, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String)
        ' Overload without user state. The completion handler cannot tell this call apart from
        ' others started the same way.
        Me.ABC_GrupoAdminAsync(ptTicket, pGrupoAdmin, poperABC, pRespuesta, sDescripcion, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ABC_GrupoAdminAsync(ByVal ptTicket As IDTicket, ByVal pGrupoAdmin As GrupoAdmin, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String, ByVal userState As Object)
        ' Binds the ABC_GrupoAdmin completion delegate once and reuses it for every later call.
        If (Me.ABC_GrupoAdminOperationCompleted Is Nothing) Then
            Me.ABC_GrupoAdminOperationCompleted = AddressOf Me.OnABC_GrupoAdminOperationCompleted
        End If
        ' The argument order must match the blocking form: ticket, group, operation, response,
        ' description.
        Me.InvokeAsync("ABC_GrupoAdmin", New Object() {ptTicket, pGrupoAdmin, poperABC, pRespuesta, sDescripcion}, Me.ABC_GrupoAdminOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the generic completion callback into the typed ABC_GrupoAdminCompleted event.
    ''' </summary>
    Private Sub OnABC_GrupoAdminOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the result and any error of this call are dropped.
        If (Not (Me.ABC_GrupoAdminCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ABC_GrupoAdminCompleted(Me, New ABC_GrupoAdminCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/Mueve_GrupoAdmin", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Mueve_GrupoAdmin(ByRef ptTicket As IDTicket, ByRef pGrupoAdmin As GrupoAdmin, ByRef pRespuesta As Respuesta, ByVal sDescripcion As String) As Integer
        ' Mueve_GrupoAdmin has the same argument shape as ActualizaYMueve_GrupoAdmin, so its reply
        ' uses the same four-slot layout.
        Dim results() As Object = Me.Invoke("Mueve_GrupoAdmin", New Object() {ptTicket, pGrupoAdmin, pRespuesta, sDescripcion})
        ptTicket = CType(results(1),IDTicket)
        pGrupoAdmin = CType(results(2),GrupoAdmin)
        pRespuesta = CType(results(3),Respuesta)
        ' Slot 0 holds the Integer result. Nothing there converts to 0.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Function BeginMueve_GrupoAdmin(ByVal ptTicket As IDTicket, ByVal pGrupoAdmin As GrupoAdmin, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Arguments are ByVal. The refreshed values come back only through EndMueve_GrupoAdmin.
        Return Me.BeginInvoke("Mueve_GrupoAdmin", New Object() {ptTicket, pGrupoAdmin, pRespuesta, sDescripcion}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndMueve_GrupoAdmin(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pGrupoAdmin As GrupoAdmin, ByRef pRespuesta As Respuesta) As Integer
        ' Waits for and unpacks the call begun by BeginMueve_GrupoAdmin, rethrowing its failure if
        ' it had one.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Writes slots 1 to 3 into the caller's ByRef ticket, group and response variables.
        ptTicket = CType(results(1),IDTicket)
        pGrupoAdmin = CType(results(2),GrupoAdmin)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Mueve_GrupoAdminAsync(ByVal ptTicket As IDTicket, ByVal pGrupoAdmin As GrupoAdmin, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String)
        ' Starts the move without user state.
        Me.Mueve_GrupoAdminAsync(ptTicket, pGrupoAdmin, pRespuesta, sDescripcion, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Mueve_GrupoAdminAsync(ByVal ptTicket As IDTicket, ByVal pGrupoAdmin As GrupoAdmin, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String, ByVal userState As Object)
        ' Caches the completion delegate on first use, so all Mueve_GrupoAdmin event-based calls
        ' share one handler.
        If (Me.Mueve_GrupoAdminOperationCompleted Is Nothing) Then
            Me.Mueve_GrupoAdminOperationCompleted = AddressOf Me.OnMueve_GrupoAdminOperationCompleted
        End If
        ' The updated group and response are delivered only inside the Completed event's Results,
        ' not written back to these arguments.
        Me.InvokeAsync("Mueve_GrupoAdmin", New Object() {ptTicket, pGrupoAdmin, pRespuesta, sDescripcion}, Me.Mueve_GrupoAdminOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises Mueve_GrupoAdminCompleted from the base class's completion callback.
    ''' </summary>
    Private Sub OnMueve_GrupoAdminOperationCompleted(ByVal arg As Object)
        ' The backing delegate is checked so nothing is built when no handler is attached.
        If (Not (Me.Mueve_GrupoAdminCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Mueve_GrupoAdminCompleted(Me, New Mueve_GrupoAdminCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/HSMColPermisosUsr", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function HSMColPermisosUsr(ByRef ptTicket As IDTicket, ByVal pstrUsrID As String, ByRef pRespuesta As Respuesta) As Integer()
        ' Only the ticket and response are ByRef, so the reply has three slots: the Integer array
        ' in 0, the ticket in 1 and the response in 2. pstrUsrID is sent but not returned.
        Dim results() As Object = Me.Invoke("HSMColPermisosUsr", New Object() {ptTicket, pstrUsrID, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' The Integer array may be Nothing if the reply carries none, so callers should test it
        ' before iterating.
        Return CType(results(0),Integer())
    End Function
    
    '''<remarks/>
    Public Function BeginHSMColPermisosUsr(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' pstrUsrID and the two objects are sent by value. The updated ticket and response return
        ' through EndHSMColPermisosUsr.
        Return Me.BeginInvoke("HSMColPermisosUsr", New Object() {ptTicket, pstrUsrID, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndHSMColPermisosUsr(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As Integer()
        ' Must be given the IAsyncResult from BeginHSMColPermisosUsr. Failures of the call are
        ' raised here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Uses the same three-slot layout as the blocking HSMColPermisosUsr.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),Integer())
    End Function
    
    '''<remarks/>
    Public Overloads Sub HSMColPermisosUsrAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pRespuesta As Respuesta)
        ' Overload with Nothing as user state.
        Me.HSMColPermisosUsrAsync(ptTicket, pstrUsrID, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub HSMColPermisosUsrAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Binds the HSMColPermisosUsr completion delegate once and reuses it afterwards.
        If (Me.HSMColPermisosUsrOperationCompleted Is Nothing) Then
            Me.HSMColPermisosUsrOperationCompleted = AddressOf Me.OnHSMColPermisosUsrOperationCompleted
        End If
        ' The permission array, ticket and response come back only through
        ' HSMColPermisosUsrCompleted.
        Me.InvokeAsync("HSMColPermisosUsr", New Object() {ptTicket, pstrUsrID, pRespuesta}, Me.HSMColPermisosUsrOperationCompleted, userState)
    End Sub
    
    Private Sub OnHSMColPermisosUsrOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the returned permission ids are discarded.
        If (Not (Me.HSMColPermisosUsrCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent HSMColPermisosUsrCompleted(Me, New HSMColPermisosUsrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/HSMValidaPermisoUsr", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function HSMValidaPermisoUsr(ByRef ptTicket As IDTicket, ByVal pPermisosID As Permiso, ByRef pRespuesta As Respuesta) As Boolean
        ' The Permiso value is sent ByVal. The ticket and response return in slots 1 and 2, and
        ' the Boolean answer in slot 0.
        Dim results() As Object = Me.Invoke("HSMValidaPermisoUsr", New Object() {ptTicket, pPermisosID, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' CType of a Nothing slot to Boolean gives False, so a missing answer reads the same as
        ' False from the service.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginHSMValidaPermisoUsr(ByVal ptTicket As IDTicket, ByVal pPermisosID As Permiso, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the permission check without blocking. EndHSMValidaPermisoUsr later returns the
        ' Boolean and the updated ticket and response.
        Return Me.BeginInvoke("HSMValidaPermisoUsr", New Object() {ptTicket, pPermisosID, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndHSMValidaPermisoUsr(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As Boolean
        ' Accepts only the IAsyncResult from BeginHSMValidaPermisoUsr, and rethrows any failure of
        ' that call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub HSMValidaPermisoUsrAsync(ByVal ptTicket As IDTicket, ByVal pPermisosID As Permiso, ByVal pRespuesta As Respuesta)
        ' Overload with no user state.
        Me.HSMValidaPermisoUsrAsync(ptTicket, pPermisosID, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub HSMValidaPermisoUsrAsync(ByVal ptTicket As IDTicket, ByVal pPermisosID As Permiso, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Binds the completion delegate once for every HSMValidaPermisoUsr event-based call.
        If (Me.HSMValidaPermisoUsrOperationCompleted Is Nothing) Then
            Me.HSMValidaPermisoUsrOperationCompleted = AddressOf Me.OnHSMValidaPermisoUsrOperationCompleted
        End If
        ' The Boolean answer is not returned here. It arrives in slot 0 of the Completed event's
        ' Results.
        Me.InvokeAsync("HSMValidaPermisoUsr", New Object() {ptTicket, pPermisosID, pRespuesta}, Me.HSMValidaPermisoUsrOperationCompleted, userState)
    End Sub
    
    Private Sub OnHSMValidaPermisoUsrOperationCompleted(ByVal arg As Object)
        ' Skips building the event args when nothing listens, dropping the answer and any error.
        If (Not (Me.HSMValidaPermisoUsrCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent HSMValidaPermisoUsrCompleted(Me, New HSMValidaPermisoUsrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColPerfiles", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColPerfiles(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' ColPerfiles sends only the ticket and the response. Both come back in slots 1 and 2,
        ' with the DataSet in slot 0.
        Dim results() As Object = Me.Invoke("ColPerfiles", New Object() {ptTicket, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' A missing DataSet casts to Nothing, so callers must allow for a null result.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginColPerfiles(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the profile listing asynchronously. The DataSet, ticket and response are
        ' collected by EndColPerfiles.
        Return Me.BeginInvoke("ColPerfiles", New Object() {ptTicket, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndColPerfiles(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Must receive the IAsyncResult from BeginColPerfiles. Failures surface here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ColPerfilesAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        ' Overload with no user state.
        Me.ColPerfilesAsync(ptTicket, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ColPerfilesAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Creates the ColPerfiles completion delegate once and then reuses it.
        If (Me.ColPerfilesOperationCompleted Is Nothing) Then
            Me.ColPerfilesOperationCompleted = AddressOf Me.OnColPerfilesOperationCompleted
        End If
        ' The DataSet arrives later in ColPerfilesCompleted, not as a return value.
        Me.InvokeAsync("ColPerfiles", New Object() {ptTicket, pRespuesta}, Me.ColPerfilesOperationCompleted, userState)
    End Sub
    
    Private Sub OnColPerfilesOperationCompleted(ByVal arg As Object)
        ' With no handler, the listing and any error are dropped.
        If (Not (Me.ColPerfilesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColPerfilesCompleted(Me, New ColPerfilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColUsuariosPerfil", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColUsuariosPerfil(ByRef ptTicket As IDTicket, ByVal pnPerfilUsrID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' The profile id is sent ByVal and not returned. The reply holds the DataSet, ticket and
        ' response in slots 0, 1 and 2.
        Dim results() As Object = Me.Invoke("ColUsuariosPerfil", New Object() {ptTicket, pnPerfilUsrID, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginColUsuariosPerfil(ByVal ptTicket As IDTicket, ByVal pnPerfilUsrID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start of ColUsuariosPerfil. Its results come back through
        ' EndColUsuariosPerfil.
        Return Me.BeginInvoke("ColUsuariosPerfil", New Object() {ptTicket, pnPerfilUsrID, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndColUsuariosPerfil(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Collects the call begun by BeginColUsuariosPerfil and rethrows its failure if any.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ColUsuariosPerfilAsync(ByVal ptTicket As IDTicket, ByVal pnPerfilUsrID As Integer, ByVal pRespuesta As Respuesta)
        ' Overload with no user state.
        Me.ColUsuariosPerfilAsync(ptTicket, pnPerfilUsrID, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ColUsuariosPerfilAsync(ByVal ptTicket As IDTicket, ByVal pnPerfilUsrID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Binds the completion delegate once for ColUsuariosPerfil.
        If (Me.ColUsuariosPerfilOperationCompleted Is Nothing) Then
            Me.ColUsuariosPerfilOperationCompleted = AddressOf Me.OnColUsuariosPerfilOperationCompleted
        End If
        ' Results, including the DataSet in slot 0, are delivered through
        ' ColUsuariosPerfilCompleted.
        Me.InvokeAsync("ColUsuariosPerfil", New Object() {ptTicket, pnPerfilUsrID, pRespuesta}, Me.ColUsuariosPerfilOperationCompleted, userState)
    End Sub
    
    Private Sub OnColUsuariosPerfilOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the user listing is discarded.
        If (Not (Me.ColUsuariosPerfilCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColUsuariosPerfilCompleted(Me, New ColUsuariosPerfilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColProyectosPerfil", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColProyectosPerfil(ByRef ptTicket As IDTicket, ByVal pnPerfilUsuarioID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Has the same layout as ColUsuariosPerfil: the DataSet in slot 0, then the ticket and
        ' response. The profile id is only sent.
        Dim results() As Object = Me.Invoke("ColProyectosPerfil", New Object() {ptTicket, pnPerfilUsuarioID, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginColProyectosPerfil(ByVal ptTicket As IDTicket, ByVal pnPerfilUsuarioID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts ColProyectosPerfil without blocking. EndColProyectosPerfil collects the outcome.
        Return Me.BeginInvoke("ColProyectosPerfil", New Object() {ptTicket, pnPerfilUsuarioID, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndColProyectosPerfil(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Must receive the IAsyncResult from BeginColProyectosPerfil. Any failure is raised here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ColProyectosPerfilAsync(ByVal ptTicket As IDTicket, ByVal pnPerfilUsuarioID As Integer, ByVal pRespuesta As Respuesta)
        ' Overload with Nothing as user state.
        Me.ColProyectosPerfilAsync(ptTicket, pnPerfilUsuarioID, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ColProyectosPerfilAsync(ByVal ptTicket As IDTicket, ByVal pnPerfilUsuarioID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Caches the completion delegate so every later call reuses it.
        If (Me.ColProyectosPerfilOperationCompleted Is Nothing) Then
            Me.ColProyectosPerfilOperationCompleted = AddressOf Me.OnColProyectosPerfilOperationCompleted
        End If
        ' The project DataSet reaches the caller only through ColProyectosPerfilCompleted.
        Me.InvokeAsync("ColProyectosPerfil", New Object() {ptTicket, pnPerfilUsuarioID, pRespuesta}, Me.ColProyectosPerfilOperationCompleted, userState)
    End Sub
    
    Private Sub OnColProyectosPerfilOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the finished call and any error are dropped unread.
        If (Not (Me.ColProyectosPerfilCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColProyectosPerfilCompleted(Me, New ColProyectosPerfilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
