' Client calls to a SOAP web service that reads and writes login metadata, project incidents,
' certificate and key records, group hierarchies and agents, built on the base
' SoapHttpClientProtocol. Most operations come in three shapes that share one wire format.
' Synchronous methods block on Invoke and unpack a three-slot result array: the DataSet return
' value, then the ticket and the response object sent back by the server. Begin/End pairs split
' the same call around an IAsyncResult, and only the End half hands back the updated ticket and
' response. Event-based Async methods bind a private completion handler once, and that handler
' turns the base class's untyped completion callback into an operation-specific Completed event.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class Core
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub GetLoginMetadataAsync(ByVal userName As String, ByVal password As String, ByVal versionApp As Integer, ByVal proyectoId As Integer, ByVal ip As String, ByVal meta() As Metadatos, ByVal respuesta As Respuesta)
        ' Convenience overload that forwards every argument and passes Nothing as userState, so
        ' the Completed event reports Nothing as UserState and subscribers cannot tell overlapping
        ' calls apart by that value.
        Me.GetLoginMetadataAsync(userName, password, versionApp, proyectoId, ip, meta, respuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetLoginMetadataAsync(ByVal userName As String, ByVal password As String, ByVal versionApp As Integer, ByVal proyectoId As Integer, ByVal ip As String, ByVal meta() As Metadatos, ByVal respuesta As Respuesta, ByVal userState As Object)
        ' The completion delegate is created on first use and kept in a field, so later calls on
        ' the same proxy reuse it instead of allocating a new one each time.
        If (Me.GetLoginMetadataOperationCompleted Is Nothing) Then
            ' Binding to the private handler is what links the base class's generic callback to
            ' the typed GetLoginMetadataCompleted event; without it InvokeAsync would finish with
            ' nothing raised.
            Me.GetLoginMetadataOperationCompleted = AddressOf Me.OnGetLoginMetadataOperationCompleted
        End If
        ' Values are mapped to the operation's parameters by position, so reordering this array
        ' would send them under the wrong elements. Results arrive later through the completion
        ' handler, not here, so the meta array and respuesta passed in are not updated by this
        ' call.
        Me.InvokeAsync("GetLoginMetadata", New Object() {userName, password, versionApp, proyectoId, ip, meta, respuesta}, Me.GetLoginMetadataOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the base class finishes an asynchronous GetLoginMetadata call; arg is the
    ''' completion object that InvokeAsync hands to its callback.
    ''' </summary>
    Private Sub OnGetLoginMetadataOperationCompleted(ByVal arg As Object)
        ' GetLoginMetadataCompletedEvent is the backing delegate VB creates for the event; testing
        ' it first avoids building event args when no handler is subscribed.
        If (Not (Me.GetLoginMetadataCompletedEvent) Is Nothing) Then
            ' The cast holds because InvokeAsync reports completion to its callback with
            ' InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled pass through unchanged, so a subscriber must check them before
            ' relying on the results carried by the event args.
            RaiseEvent GetLoginMetadataCompleted(Me, New GetLoginMetadataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ProyectoIncidenciasGet", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ProyectoIncidenciasGet(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Blocks the calling thread until the response arrives. A SOAP fault or transport error is
        ' thrown here, before either ByRef argument is assigned, so on failure the caller's ticket
        ' and respuesta keep their old values.
        Dim results() As Object = Me.Invoke("ProyectoIncidenciasGet", New Object() {ptTicket, pRespuesta})
        ' results(0) holds the return value and the ByRef parameters follow in declaration order,
        ' so index 1 is the ticket and index 2 the response; with two ByRef parameters the array
        ' has three slots, 0 to 2.
        ptTicket = CType(results(1),IDTicket)
        ' The caller's variable is replaced by the object read from the response rather than
        ' having the passed instance modified.
        pRespuesta = CType(results(2),Respuesta)
        ' CType on Nothing yields Nothing, so an empty result element gives a Nothing DataSet
        ' rather than an exception; a value of another type throws InvalidCastException.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginProyectoIncidenciasGet(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The ticket and response are taken ByVal here because their updated values only come back
        ' through EndProyectoIncidenciasGet; callback runs when the call completes and asyncState
        ' travels on the returned IAsyncResult.
        Return Me.BeginInvoke("ProyectoIncidenciasGet", New Object() {ptTicket, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndProyectoIncidenciasGet(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Waits if the call is still running and rethrows any error it hit; asyncResult must be
        ' the one returned by BeginProyectoIncidenciasGet on this instance.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same layout as the synchronous call: slot 0 is the DataSet, slot 1 the ticket, slot 2
        ' the response.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' The DataSet is returned only after both ByRef arguments have been assigned.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ProyectoIncidenciasGetAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        ' Passes Nothing as userState; use the longer overload to tag concurrent requests.
        Me.ProyectoIncidenciasGetAsync(ptTicket, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ProyectoIncidenciasGetAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Lazy creation of the shared completion delegate, as in the other Async methods.
        If (Me.ProyectoIncidenciasGetOperationCompleted Is Nothing) Then
            Me.ProyectoIncidenciasGetOperationCompleted = AddressOf Me.OnProyectoIncidenciasGetOperationCompleted
        End If
        ' Only the ticket and response are sent; the completion handler raises
        ' ProyectoIncidenciasGetCompleted with the server's reply.
        Me.InvokeAsync("ProyectoIncidenciasGet", New Object() {ptTicket, pRespuesta}, Me.ProyectoIncidenciasGetOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for ProyectoIncidenciasGetAsync; it reaches subscribers only through the
    ''' typed event.
    ''' </summary>
    Private Sub OnProyectoIncidenciasGetOperationCompleted(ByVal arg As Object)
        ' No subscribers means no event args are created and the result is dropped.
        If (Not (Me.ProyectoIncidenciasGetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The base class's Results array, with the same three-slot layout as the synchronous
            ' call, is handed to the typed event args unchanged.
            RaiseEvent ProyectoIncidenciasGetCompleted(Me, New ProyectoIncidenciasGetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/GetCerKey", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCerKey(ByRef ptTicket As IDTicket, ByVal CertKeyID As Integer, ByVal IuserName As String, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Four values are sent, but CertKeyID and IuserName are input only, so the response still
        ' fills just three slots: DataSet, ticket and response.
        Dim results() As Object = Me.Invoke("GetCerKey", New Object() {ptTicket, CertKeyID, IuserName, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' A Nothing result element gives a Nothing DataSet here rather than an exception.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetCerKey(ByVal ptTicket As IDTicket, ByVal CertKeyID As Integer, ByVal IuserName As String, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument order matches GetCerKey exactly; the ticket and response are returned only
        ' by EndGetCerKey.
        Return Me.BeginInvoke("GetCerKey", New Object() {ptTicket, CertKeyID, IuserName, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetCerKey(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Rethrows any fault from the pending call before anything is assigned to the ByRef
        ' arguments.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' Returns the DataSet after both ByRef arguments are set, as in the synchronous version.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCerKeyAsync(ByVal ptTicket As IDTicket, ByVal CertKeyID As Integer, ByVal IuserName As String, ByVal pRespuesta As Respuesta)
        ' Forwards with Nothing as userState.
        Me.GetCerKeyAsync(ptTicket, CertKeyID, IuserName, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCerKeyAsync(ByVal ptTicket As IDTicket, ByVal CertKeyID As Integer, ByVal IuserName As String, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' The delegate field is checked for Nothing so it is built once per proxy instance.
        If (Me.GetCerKeyOperationCompleted Is Nothing) Then
            Me.GetCerKeyOperationCompleted = AddressOf Me.OnGetCerKeyOperationCompleted
        End If
        ' Same positional array as the synchronous GetCerKey; changes to the parameter list must
        ' be made here, in BeginGetCerKey and in GetCerKey together.
        Me.InvokeAsync("GetCerKey", New Object() {ptTicket, CertKeyID, IuserName, pRespuesta}, Me.GetCerKeyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the base class's completion object for GetCerKey and republishes it as
    ''' GetCerKeyCompleted.
    ''' </summary>
    Private Sub OnGetCerKeyOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCerKeyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is whatever was passed to GetCerKeyAsync, or Nothing from the shorter
            ' overload.
            RaiseEvent GetCerKeyCompleted(Me, New GetCerKeyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/GetJerarquiaGrupoAgente", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetJerarquiaGrupoAgente(ByRef ptTicket As IDTicket, ByVal GrupoAdminID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' GrupoAdminID is sent between the ticket and the response; it is input only and does not
        ' appear in the result array.
        Dim results() As Object = Me.Invoke("GetJerarquiaGrupoAgente", New Object() {ptTicket, GrupoAdminID, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' CType on Nothing gives a Nothing DataSet here, as in the other synchronous calls.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetJerarquiaGrupoAgente(ByVal ptTicket As IDTicket, ByVal GrupoAdminID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Ticket and response go out ByVal; EndGetJerarquiaGrupoAgente is where their new values
        ' are read.
        Return Me.BeginInvoke("GetJerarquiaGrupoAgente", New Object() {ptTicket, GrupoAdminID, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetJerarquiaGrupoAgente(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Blocks until the call finishes if it is still pending, and rethrows its error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' Same three-slot unpacking as the synchronous call.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetJerarquiaGrupoAgenteAsync(ByVal ptTicket As IDTicket, ByVal GrupoAdminID As Integer, ByVal pRespuesta As Respuesta)
        ' Forwards with Nothing as userState.
        Me.GetJerarquiaGrupoAgenteAsync(ptTicket, GrupoAdminID, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetJerarquiaGrupoAgenteAsync(ByVal ptTicket As IDTicket, ByVal GrupoAdminID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' One-time creation of the completion delegate for this operation.
        If (Me.GetJerarquiaGrupoAgenteOperationCompleted Is Nothing) Then
            Me.GetJerarquiaGrupoAgenteOperationCompleted = AddressOf Me.OnGetJerarquiaGrupoAgenteOperationCompleted
        End If
        ' The completion handler below raises GetJerarquiaGrupoAgenteCompleted when the reply
        ' arrives.
        Me.InvokeAsync("GetJerarquiaGrupoAgente", New Object() {ptTicket, GrupoAdminID, pRespuesta}, Me.GetJerarquiaGrupoAgenteOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the base class's completion object for GetJerarquiaGrupoAgente into the typed
    ''' event.
    ''' </summary>
    Private Sub OnGetJerarquiaGrupoAgenteOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetJerarquiaGrupoAgenteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are forwarded as received, so subscribers must test them first.
            RaiseEvent GetJerarquiaGrupoAgenteCompleted(Me, New GetJerarquiaGrupoAgenteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/GetCerKeyXGrupo", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCerKeyXGrupo(ByRef ptTicket As IDTicket, ByVal GrupoAdminID As Integer, ByVal CertKeyID As Integer, ByVal IuserName As String, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Five values go out: the ticket, two integer identifiers, the user name and the response.
        ' GrupoAdminID and CertKeyID are both Integer, so swapping them still compiles but sends
        ' each value under the other's element.
        Dim results() As Object = Me.Invoke("GetCerKeyXGrupo", New Object() {ptTicket, GrupoAdminID, CertKeyID, IuserName, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' The return value always sits in slot 0, ahead of the ByRef values.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetCerKeyXGrupo(ByVal ptTicket As IDTicket, ByVal GrupoAdminID As Integer, ByVal CertKeyID As Integer, ByVal IuserName As String, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same five-value order as GetCerKeyXGrupo; the ticket and response come back
        ' through EndGetCerKeyXGrupo.
        Return Me.BeginInvoke("GetCerKeyXGrupo", New Object() {ptTicket, GrupoAdminID, CertKeyID, IuserName, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetCerKeyXGrupo(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' asyncResult must come from BeginGetCerKeyXGrupo on this instance.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' Same three-slot unpacking as the synchronous call.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCerKeyXGrupoAsync(ByVal ptTicket As IDTicket, ByVal GrupoAdminID As Integer, ByVal CertKeyID As Integer, ByVal IuserName As String, ByVal pRespuesta As Respuesta)
        ' Forwards with Nothing as userState.
        Me.GetCerKeyXGrupoAsync(ptTicket, GrupoAdminID, CertKeyID, IuserName, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCerKeyXGrupoAsync(ByVal ptTicket As IDTicket, ByVal GrupoAdminID As Integer, ByVal CertKeyID As Integer, ByVal IuserName As String, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' One-time creation of the completion delegate for this operation.
        If (Me.GetCerKeyXGrupoOperationCompleted Is Nothing) Then
            Me.GetCerKeyXGrupoOperationCompleted = AddressOf Me.OnGetCerKeyXGrupoOperationCompleted
        End If
        ' Same positional array as the synchronous call, sent through InvokeAsync.
        Me.InvokeAsync("GetCerKeyXGrupo", New Object() {ptTicket, GrupoAdminID, CertKeyID, IuserName, pRespuesta}, Me.GetCerKeyXGrupoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Republishes GetCerKeyXGrupo completion as the typed GetCerKeyXGrupoCompleted event.
    ''' </summary>
    Private Sub OnGetCerKeyXGrupoOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCerKeyXGrupoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results are forwarded untouched; reading them is left to the typed event args.
            RaiseEvent GetCerKeyXGrupoCompleted(Me, New GetCerKeyXGrupoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/SetCertKeyXGrupo", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetCertKeyXGrupo(ByRef ptTicket As IDTicket, ByVal tipo As Integer, ByVal GrupoAdminID As Integer, ByVal CertKeyID As Integer, ByVal CerBytes As String, ByVal KeyBytes As String, ByVal IuserName As String, ByVal InternetPwd As String, ByVal KeyPwd As String, ByVal EMail As String, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Eleven values go out, with the ticket first and the response last. The certificate, key,
        ' password and e-mail strings are sent exactly as given, with no conversion or checks in
        ' this proxy, and tipo is passed through without being compared to anything.
        Dim results() As Object = Me.Invoke("SetCertKeyXGrupo", New Object() {ptTicket, tipo, GrupoAdminID, CertKeyID, CerBytes, KeyBytes, IuserName, InternetPwd, KeyPwd, EMail, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' Even with eleven values sent, only the DataSet, ticket and response return, in slots 0,
        ' 1 and 2.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginSetCertKeyXGrupo(ByVal ptTicket As IDTicket, ByVal tipo As Integer, ByVal GrupoAdminID As Integer, ByVal CertKeyID As Integer, ByVal CerBytes As String, ByVal KeyBytes As String, ByVal IuserName As String, ByVal InternetPwd As String, ByVal KeyPwd As String, ByVal EMail As String, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same eleven-value order as SetCertKeyXGrupo; the updated ticket and response are read
        ' through EndSetCertKeyXGrupo.
        Return Me.BeginInvoke("SetCertKeyXGrupo", New Object() {ptTicket, tipo, GrupoAdminID, CertKeyID, CerBytes, KeyBytes, IuserName, InternetPwd, KeyPwd, EMail, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSetCertKeyXGrupo(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Rethrows any fault from the pending call before the ByRef arguments are assigned.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' Same three-slot unpacking as the synchronous call.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetCertKeyXGrupoAsync(ByVal ptTicket As IDTicket, ByVal tipo As Integer, ByVal GrupoAdminID As Integer, ByVal CertKeyID As Integer, ByVal CerBytes As String, ByVal KeyBytes As String, ByVal IuserName As String, ByVal InternetPwd As String, ByVal KeyPwd As String, ByVal EMail As String, ByVal pRespuesta As Respuesta)
        ' Forwards with Nothing as userState.
        Me.SetCertKeyXGrupoAsync(ptTicket, tipo, GrupoAdminID, CertKeyID, CerBytes, KeyBytes, IuserName, InternetPwd, KeyPwd, EMail, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetCertKeyXGrupoAsync(ByVal ptTicket As IDTicket, ByVal tipo As Integer, ByVal GrupoAdminID As Integer, ByVal CertKeyID As Integer, ByVal CerBytes As String, ByVal KeyBytes As String, ByVal IuserName As String, ByVal InternetPwd As String, ByVal KeyPwd As String, ByVal EMail As String, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' One-time creation of the completion delegate for this operation.
        If (Me.SetCertKeyXGrupoOperationCompleted Is Nothing) Then
            Me.SetCertKeyXGrupoOperationCompleted = AddressOf Me.OnSetCertKeyXGrupoOperationCompleted
        End If
        ' The reply reaches callers only through SetCertKeyXGrupoCompleted, raised by the handler
        ' below.
        Me.InvokeAsync("SetCertKeyXGrupo", New Object() {ptTicket, tipo, GrupoAdminID, CertKeyID, CerBytes, KeyBytes, IuserName, InternetPwd, KeyPwd, EMail, pRespuesta}, Me.SetCertKeyXGrupoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for SetCertKeyXGrupoAsync.
    ''' </summary>
    Private Sub OnSetCertKeyXGrupoOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetCertKeyXGrupoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base class's outcome in SetCertKeyXGrupoCompletedEventArgs with no further
            ' processing.
            RaiseEvent SetCertKeyXGrupoCompleted(Me, New SetCertKeyXGrupoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/CertKeyABC", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CertKeyABC(ByRef ptTicket As IDTicket, ByVal Tipo As Integer, ByVal CertKeyID As Integer, ByVal CerBytes As String, ByVal KeyBytes As String, ByVal IuserName As String, ByVal InternetPwd As String, ByVal KeyPwd As String, ByVal EMail As String, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Same shape as SetCertKeyXGrupo without the group identifier: ten values, with Tipo
        ' second and the string fields in the same order.
        Dim results() As Object = Me.Invoke("CertKeyABC", New Object() {ptTicket, Tipo, CertKeyID, CerBytes, KeyBytes, IuserName, InternetPwd, KeyPwd, EMail, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' A Nothing result element yields a Nothing DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginCertKeyABC(ByVal ptTicket As IDTicket, ByVal Tipo As Integer, ByVal CertKeyID As Integer, ByVal CerBytes As String, ByVal KeyBytes As String, ByVal IuserName As String, ByVal InternetPwd As String, ByVal KeyPwd As String, ByVal EMail As String, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Ticket and response are sent ByVal; EndCertKeyABC returns their updated values.
        Return Me.BeginInvoke("CertKeyABC", New Object() {ptTicket, Tipo, CertKeyID, CerBytes, KeyBytes, IuserName, InternetPwd, KeyPwd, EMail, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCertKeyABC(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Blocks until the call finishes and rethrows its error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' Same three-slot unpacking as the synchronous call.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CertKeyABCAsync(ByVal ptTicket As IDTicket, ByVal Tipo As Integer, ByVal CertKeyID As Integer, ByVal CerBytes As String, ByVal KeyBytes As String, ByVal IuserName As String, ByVal InternetPwd As String, ByVal KeyPwd As String, ByVal EMail As String, ByVal pRespuesta As Respuesta)
        ' Forwards with Nothing as userState.
        Me.CertKeyABCAsync(ptTicket, Tipo, CertKeyID, CerBytes, KeyBytes, IuserName, InternetPwd, KeyPwd, EMail, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CertKeyABCAsync(ByVal ptTicket As IDTicket, ByVal Tipo As Integer, ByVal CertKeyID As Integer, ByVal CerBytes As String, ByVal KeyBytes As String, ByVal IuserName As String, ByVal InternetPwd As String, ByVal KeyPwd As String, ByVal EMail As String, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' One-time creation of the completion delegate for this operation.
        If (Me.CertKeyABCOperationCompleted Is Nothing) Then
            Me.CertKeyABCOperationCompleted = AddressOf Me.OnCertKeyABCOperationCompleted
        End If
        ' Same ten-value array as the synchronous CertKeyABC.
        Me.InvokeAsync("CertKeyABC", New Object() {ptTicket, Tipo, CertKeyID, CerBytes, KeyBytes, IuserName, InternetPwd, KeyPwd, EMail, pRespuesta}, Me.CertKeyABCOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Republishes CertKeyABC completion as CertKeyABCCompleted.
    ''' </summary>
    Private Sub OnCertKeyABCOperationCompleted(ByVal arg As Object)
        If (Not (Me.CertKeyABCCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are forwarded as received.
            RaiseEvent CertKeyABCCompleted(Me, New CertKeyABCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/DeleteAgenteXCert", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteAgenteXCert(ByRef ptTicket As IDTicket, ByVal AgenteID As Integer, ByVal CertKeyID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' AgenteID and CertKeyID are both Integer and sit next to each other, so their order here
        ' must match the operation or the server receives them swapped.
        Dim results() As Object = Me.Invoke("DeleteAgenteXCert", New Object() {ptTicket, AgenteID, CertKeyID, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' Returns the DataSet after the ticket and response have been replaced.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginDeleteAgenteXCert(ByVal ptTicket As IDTicket, ByVal AgenteID As Integer, ByVal CertKeyID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same four-value order as DeleteAgenteXCert.
        Return Me.BeginInvoke("DeleteAgenteXCert", New Object() {ptTicket, AgenteID, CertKeyID, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDeleteAgenteXCert(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' asyncResult must come from BeginDeleteAgenteXCert on this instance.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' Same three-slot unpacking as the synchronous call.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteAgenteXCertAsync(ByVal ptTicket As IDTicket, ByVal AgenteID As Integer, ByVal CertKeyID As Integer, ByVal pRespuesta As Respuesta)
        ' Forwards with Nothing as userState.
        Me.DeleteAgenteXCertAsync(ptTicket, AgenteID, CertKeyID, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteAgenteXCertAsync(ByVal ptTicket As IDTicket, ByVal AgenteID As Integer, ByVal CertKeyID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' One-time creation of the completion delegate for this operation.
        If (Me.DeleteAgenteXCertOperationCompleted Is Nothing) Then
            Me.DeleteAgenteXCertOperationCompleted = AddressOf Me.OnDeleteAgenteXCertOperationCompleted
        End If
        ' The completion handler below raises DeleteAgenteXCertCompleted with the reply.
        Me.InvokeAsync("DeleteAgenteXCert", New Object() {ptTicket, AgenteID, CertKeyID, pRespuesta}, Me.DeleteAgenteXCertOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for DeleteAgenteXCertAsync.
    ''' </summary>
    Private Sub OnDeleteAgenteXCertOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteAgenteXCertCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results are forwarded unchanged to the typed event args.
            RaiseEvent DeleteAgenteXCertCompleted(Me, New DeleteAgenteXCertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/AgenteABC", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AgenteABC(ByRef ptTicket As IDTicket, ByVal Tipo As Integer, ByVal AgenteID As Integer, ByVal AgenteDescripcion As String, ByVal CertKeyID As Integer, ByVal AgenteGrupoAdminID As Integer, ByVal CertKeyGrupoAdminID As Integer, ByVal CerBytes As String, ByVal KeyBytes As String, ByVal IuserName As String, ByVal InternetPwd As String, ByVal KeyPwd As String, ByVal EMail As String, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Fourteen values go out, the most of any call here. AgenteGrupoAdminID and
        ' CertKeyGrupoAdminID are adjacent Integers, so mixing them up compiles silently; the
        ' string fields follow in the same order as CertKeyABC.
        Dim results() As Object = Me.Invoke("AgenteABC", New Object() {ptTicket, Tipo, AgenteID, AgenteDescripcion, CertKeyID, AgenteGrupoAdminID, CertKeyGrupoAdminID, CerBytes, KeyBytes, IuserName, InternetPwd, KeyPwd, EMail, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' Only the DataSet, ticket and response come back, in slots 0 to 2.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginAgenteABC(ByVal ptTicket As IDTicket, ByVal Tipo As Integer, ByVal AgenteID As Integer, ByVal AgenteDescripcion As String, ByVal CertKeyID As Integer, ByVal AgenteGrupoAdminID As Integer, ByVal CertKeyGrupoAdminID As Integer, ByVal CerBytes As String, ByVal KeyBytes As String, ByVal IuserName As String, ByVal InternetPwd As String, ByVal KeyPwd As String, ByVal EMail As String, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same fourteen-value order as AgenteABC; EndAgenteABC returns the updated ticket and
        ' response.
        Return Me.BeginInvoke("AgenteABC", New Object() {ptTicket, Tipo, AgenteID, AgenteDescripcion, CertKeyID, AgenteGrupoAdminID, CertKeyGrupoAdminID, CerBytes, KeyBytes, IuserName, InternetPwd, KeyPwd, EMail, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAgenteABC(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Rethrows any fault from the pending call before the ByRef arguments are assigned.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' Same three-slot unpacking as the synchronous call.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AgenteABCAsync(ByVal ptTicket As IDTicket, ByVal Tipo As Integer, ByVal AgenteID As Integer, ByVal AgenteDescripcion As String, ByVal CertKeyID As Integer, ByVal AgenteGrupoAdminID As Integer, ByVal CertKeyGrupoAdminID As Integer, ByVal CerBytes As String, ByVal KeyBytes As String, ByVal IuserName As String, ByVal InternetPwd As String, ByVal KeyPwd As String, ByVal EMail As String, ByVal pRespuesta As Respuesta)
        ' Forwards with Nothing as userState.
        Me.AgenteABCAsync(ptTicket, Tipo, AgenteID, AgenteDescripcion, CertKeyID, AgenteGrupoAdminID, CertKeyGrupoAdminID, CerBytes, KeyBytes, IuserName, InternetPwd, KeyPwd, EMail, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AgenteABCAsync(ByVal ptTicket As IDTicket, ByVal Tipo As Integer, ByVal AgenteID As Integer, ByVal AgenteDescripcion As String, ByVal CertKeyID As Integer, ByVal AgenteGrupoAdminID As Integer, ByVal CertKeyGrupoAdminID As Integer, ByVal CerBytes As String, ByVal KeyBytes As String, ByVal IuserName As String, ByVal InternetPwd As String, ByVal KeyPwd As String, ByVal EMail As String, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' One-time creation of the completion delegate for this operation.
        If (Me.AgenteABCOperationCompleted Is Nothing) Then
            Me.AgenteABCOperationCompleted = AddressOf Me.OnAgenteABCOperationCompleted
        End If
        ' Same fourteen-value array as the synchronous AgenteABC.
        Me.InvokeAsync("AgenteABC", New Object() {ptTicket, Tipo, AgenteID, AgenteDescripcion, CertKeyID, AgenteGrupoAdminID, CertKeyGrupoAdminID, CerBytes, KeyBytes, IuserName, InternetPwd, KeyPwd, EMail, pRespuesta}, Me.AgenteABCOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Republishes AgenteABC completion as AgenteABCCompleted.
    ''' </summary>
    Private Sub OnAgenteABCOperationCompleted(ByVal arg As Object)
        If (Not (Me.AgenteABCCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are forwarded as received, so subscribers check them before
            ' reading results.
            RaiseEvent AgenteABCCompleted(Me, New AgenteABCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/GetAgente", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAgente(ByRef ptTicket As IDTicket, ByVal AgenteGrupoAdminID As Integer, ByVal AgenteID As Integer, ByVal CertKeyID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Three Integer identifiers follow the ticket (group, agent, certificate), and their order
        ' decides which element each value lands in on the server.
        Dim results() As Object = Me.Invoke("GetAgente", New Object() {ptTicket, AgenteGrupoAdminID, AgenteID, CertKeyID, pRespuesta})
        ' Slot 1 is the ticket the server returned, replacing the caller's variable.
        ptTicket = CType(results(1),IDTicket)
        ' Slot 2 is the server's response object, replacing pRespuesta.
        pRespuesta = CType(results(2),Respuesta)
        ' The DataSet comes from slot 0 and is Nothing if the response carried no value.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
End Class
