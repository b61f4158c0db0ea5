' Exposes the operations of a remote SOAP user service as local calls on the Core client proxy,
' which takes its HTTP transport, endpoint and XML serialization from SoapHttpClientProtocol. Each
' operation comes in three call styles that hand the same operation name and parameter array to
' the base class: a blocking Invoke call, a Begin/End pair over IAsyncResult, and an event-based
' pair whose completion delegate raises a typed Completed event. Every response is an object array
' with the return value in slot 0 and the ByRef parameters after it, in declaration order, and the
' wrappers copy those back to the caller. A Begin call must be finished by the matching End call
' on the same IAsyncResult, because only End hands the updated ticket and response back.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class Core
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The attribute binds the method to its SOAPAction and namespaces. With Literal use and
    ''' Wrapped style, the request body is one element named after the operation, with each
    ''' parameter as a child element named after it. Renaming a parameter or reordering the array
    ''' below therefore changes the XML the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColBusAppProy", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColBusAppProy(ByRef pnProy As Integer, ByRef pnApp As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' pnProy, pnApp and pRespuesta are all ByRef, so the server may send new values for each
        ' of them. Invoke puts them after the return value, giving four slots: 0 the DataSet, 1
        ' pnProy, 2 pnApp, 3 pRespuesta.
        Dim results() As Object = Me.Invoke("ColBusAppProy", New Object() {pnProy, pnApp, pRespuesta})
        ' The copy-back indexes must follow the order of the parameter array above. Both numbers
        ' are Integer, so swapping slots 1 and 2 would compile and run but silently exchange the
        ' project and application values.
        pnProy = CType(results(1),Integer)
        pnApp = CType(results(2),Integer)
        pRespuesta = CType(results(3),Respuesta)
        ' If slot 0 comes back as Nothing, CType yields Nothing rather than throwing, so callers
        ' need to check the DataSet before using its tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Parameters are ByVal because the call only starts here; updated values can reach the caller
    ''' only later, through EndColBusAppProy with the IAsyncResult returned now.
    ''' </summary>
    Public Function BeginColBusAppProy(ByVal pnProy As Integer, ByVal pnApp As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColBusAppProy", New Object() {pnProy, pnApp, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndColBusAppProy(ByVal asyncResult As System.IAsyncResult, ByRef pnProy As Integer, ByRef pnApp As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' EndInvoke waits for the call to finish and rethrows any transport error or SOAP fault.
        ' In that case the assignments below never run and the caller's ByRef variables keep their
        ' old values.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        pnProy = CType(results(1),Integer)
        pnApp = CType(results(2),Integer)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so a Completed handler cannot tell apart several concurrent
    ''' calls made through this overload.
    ''' </summary>
    Public Overloads Sub ColBusAppProyAsync(ByVal pnProy As Integer, ByVal pnApp As Integer, ByVal pRespuesta As Respuesta)
        Me.ColBusAppProyAsync(pnProy, pnApp, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub ColBusAppProyAsync(ByVal pnProy As Integer, ByVal pnApp As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' The completion delegate is created on first use and stored in the field, so every later
        ' async call of this operation reuses the same delegate instead of allocating one.
        If (Me.ColBusAppProyOperationCompleted Is Nothing) Then
            Me.ColBusAppProyOperationCompleted = AddressOf Me.OnColBusAppProyOperationCompleted
        End If
        ' Returns at once. When the response arrives, the base class calls the stored delegate
        ' with an InvokeCompletedEventArgs, normally on the synchronization context of the thread
        ' that started the call.
        Me.InvokeAsync("ColBusAppProy", New Object() {pnProy, pnApp, pRespuesta}, Me.ColBusAppProyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the completion object that the base class posts for success, failure or
    ''' cancellation alike. It casts that object to InvokeCompletedEventArgs before reading it.
    ''' </summary>
    Private Sub OnColBusAppProyOperationCompleted(ByVal arg As Object)
        ' ColBusAppProyCompletedEvent is the backing field that VB generates for the
        ' ColBusAppProyCompleted event. Testing it skips building event arguments when no handler
        ' is attached.
        If (Not (Me.ColBusAppProyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on unchanged, so a fault reaches
            ' the handler through Error instead of being thrown on this thread.
            RaiseEvent ColBusAppProyCompleted(Me, New ColBusAppProyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Only a ticket and a response object are exchanged. Both are ByRef, so the caller's variables
    ''' end up pointing at whatever the server sends back for them.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColResponsableAdministrar", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColResponsableAdministrar(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' The array {ptTicket, pRespuesta} fixes the order of the child elements in the request.
        ' The response has three slots: 0 the DataSet, 1 the ticket, 2 the response.
        Dim results() As Object = Me.Invoke("ColResponsableAdministrar", New Object() {ptTicket, pRespuesta})
        ' The ticket variable is reassigned to the object deserialized from the response, not
        ' updated in place. Other references to the original IDTicket instance do not see what the
        ' server changed.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' asyncState is kept on the returned IAsyncResult as AsyncState, so the callback can recover
    ''' its own context without extra fields.
    ''' </summary>
    Public Function BeginColResponsableAdministrar(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColResponsableAdministrar", New Object() {ptTicket, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndColResponsableAdministrar(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' The IAsyncResult must come from BeginColResponsableAdministrar. If it came from another
        ' operation, its results would not fit the two-slot copy-back below.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState and otherwise behaves exactly like the three-argument overload.
    ''' </summary>
    Public Overloads Sub ColResponsableAdministrarAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        Me.ColResponsableAdministrarAsync(ptTicket, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub ColResponsableAdministrarAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' This null check makes the first async call of the operation create the delegate; later
        ' calls skip the AddressOf and reuse the stored delegate.
        If (Me.ColResponsableAdministrarOperationCompleted Is Nothing) Then
            Me.ColResponsableAdministrarOperationCompleted = AddressOf Me.OnColResponsableAdministrarOperationCompleted
        End If
        Me.InvokeAsync("ColResponsableAdministrar", New Object() {ptTicket, pRespuesta}, Me.ColResponsableAdministrarOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for each finished ColResponsableAdministrarAsync call and turns the generic
    ''' completion object into the typed event.
    ''' </summary>
    Private Sub OnColResponsableAdministrarOperationCompleted(ByVal arg As Object)
        If (Not (Me.ColResponsableAdministrarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The sender is this proxy, so one handler can serve several proxy instances and use
            ' the sender to find which one completed.
            RaiseEvent ColResponsableAdministrarCompleted(Me, New ColResponsableAdministrarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This is the only ValidaUsrForaneo form that sends just one string and gets a string back.
    ''' With no ByRef parameters, the response holds only the return value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ValidaUsrForaneo", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ValidaUsrForaneo(ByVal userId As String) As String
        ' The whole request is the single userId element, so the results array here has exactly
        ' one slot.
        Dim results() As Object = Me.Invoke("ValidaUsrForaneo", New Object() {userId})
        ' If the server returns no string, the cast yields Nothing, so callers comparing the
        ' result should allow for that.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The matching EndValidaUsrForaneo takes no ByRef arguments, because nothing besides the
    ''' return value comes back.
    ''' </summary>
    Public Function BeginValidaUsrForaneo(ByVal userId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ValidaUsrForaneo", New Object() {userId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke blocks if the call is still running and rethrows its fault, so a returned value
    ''' always means the call succeeded.
    ''' </summary>
    Public Function EndValidaUsrForaneo(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Supplies Nothing for userState, so several calls started through this overload cannot be
    ''' told apart in the handler.
    ''' </summary>
    Public Overloads Sub ValidaUsrForaneoAsync(ByVal userId As String)
        Me.ValidaUsrForaneoAsync(userId, Nothing)
    End Sub
    
    Public Overloads Sub ValidaUsrForaneoAsync(ByVal userId As String, ByVal userState As Object)
        ' The delegate check matches the other operations: the delegate is built once and reused.
        If (Me.ValidaUsrForaneoOperationCompleted Is Nothing) Then
            Me.ValidaUsrForaneoOperationCompleted = AddressOf Me.OnValidaUsrForaneoOperationCompleted
        End If
        Me.InvokeAsync("ValidaUsrForaneo", New Object() {userId}, Me.ValidaUsrForaneoOperationCompleted, userState)
    End Sub
    
    Private Sub OnValidaUsrForaneoOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the finished call's result is dropped without any event
        ' arguments being built.
        If (Not (Me.ValidaUsrForaneoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ValidaUsrForaneoCompleted(Me, New ValidaUsrForaneoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same one-slot response as ValidaUsrForaneo, but the request adds the IP string as a second
    ''' child element after pstrUsrID.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ValidaUsrForaneoIP", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ValidaUsrForaneoIP(ByVal pstrUsrID As String, ByVal IP As String) As String
        ' The order {pstrUsrID, IP} must match the parameter order the service expects. Both are
        ' strings, so a swap would compile but send the values under the wrong element names.
        Dim results() As Object = Me.Invoke("ValidaUsrForaneoIP", New Object() {pstrUsrID, IP})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Both strings are ByVal in every form of this operation, so the End method returns only the
    ''' string result.
    ''' </summary>
    Public Function BeginValidaUsrForaneoIP(ByVal pstrUsrID As String, ByVal IP As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ValidaUsrForaneoIP", New Object() {pstrUsrID, IP}, callback, asyncState)
    End Function
    
    Public Function EndValidaUsrForaneoIP(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ValidaUsrForaneoIPAsync(ByVal pstrUsrID As String, ByVal IP As String)
        Me.ValidaUsrForaneoIPAsync(pstrUsrID, IP, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is stored with the pending call and returned in the event arguments, so a caller
    ''' can pass, for example, the IP being checked in order to match each result to its request.
    ''' </summary>
    Public Overloads Sub ValidaUsrForaneoIPAsync(ByVal pstrUsrID As String, ByVal IP As String, ByVal userState As Object)
        If (Me.ValidaUsrForaneoIPOperationCompleted Is Nothing) Then
            Me.ValidaUsrForaneoIPOperationCompleted = AddressOf Me.OnValidaUsrForaneoIPOperationCompleted
        End If
        Me.InvokeAsync("ValidaUsrForaneoIP", New Object() {pstrUsrID, IP}, Me.ValidaUsrForaneoIPOperationCompleted, userState)
    End Sub
    
    Private Sub OnValidaUsrForaneoIPOperationCompleted(ByVal arg As Object)
        ' The backing field is tested, and the event raised, on the thread the completion was
        ' posted to, normally the starting thread's context.
        If (Not (Me.ValidaUsrForaneoIPCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ValidaUsrForaneoIPCompleted(Me, New ValidaUsrForaneoIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The call shape matches ColResponsableAdministrar: ticket and response both go out and both
    ''' come back, around a DataSet return value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColDynamicUsr", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColDynamicUsr(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' The response has three slots; index 0 is the DataSet and indexes 1 and 2 replace the
        ' caller's ticket and response.
        Dim results() As Object = Me.Invoke("ColDynamicUsr", New Object() {ptTicket, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Only the request values are captured here; the new ticket and response exist only after
    ''' EndColDynamicUsr runs.
    ''' </summary>
    Public Function BeginColDynamicUsr(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColDynamicUsr", New Object() {ptTicket, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The caller must supply variables for the ticket and response so the returned values have
    ''' somewhere to land, even if the caller ignores them.
    ''' </summary>
    Public Function EndColDynamicUsr(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ColDynamicUsrAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        Me.ColDynamicUsrAsync(ptTicket, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' Unlike the blocking form, this overload has no ByRef parameters. The updated ticket and
    ''' response are reachable only through the Completed event's arguments.
    ''' </summary>
    Public Overloads Sub ColDynamicUsrAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.ColDynamicUsrOperationCompleted Is Nothing) Then
            Me.ColDynamicUsrOperationCompleted = AddressOf Me.OnColDynamicUsrOperationCompleted
        End If
        Me.InvokeAsync("ColDynamicUsr", New Object() {ptTicket, pRespuesta}, Me.ColDynamicUsrOperationCompleted, userState)
    End Sub
    
    Private Sub OnColDynamicUsrOperationCompleted(ByVal arg As Object)
        ' Skipping the event when nobody is subscribed means a fault from an unobserved call goes
        ' unnoticed rather than being thrown.
        If (Not (Me.ColDynamicUsrCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColDynamicUsrCompleted(Me, New ColDynamicUsrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Ticket and response are sent and read back the same way as in ColDynamicUsr; only the
    ''' operation name and SOAPAction differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColIdentificador_sistema", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColIdentificador_sistema(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' The string passed to Invoke must match the method name the base class reflects over; a
        ' mismatch fails at run time, not at compile time.
        Dim results() As Object = Me.Invoke("ColIdentificador_sistema", New Object() {ptTicket, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The operation name given to BeginInvoke must match the End method's partner so the base
    ''' class can deserialize the response correctly.
    ''' </summary>
    Public Function BeginColIdentificador_sistema(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColIdentificador_sistema", New Object() {ptTicket, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Assigning through ByRef here is the only way the asynchronous caller sees the server's
    ''' updated ticket and response.
    ''' </summary>
    Public Function EndColIdentificador_sistema(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ColIdentificador_sistemaAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        Me.ColIdentificador_sistemaAsync(ptTicket, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' The same delegate field serves all overlapping calls of this operation; each call is told
    ''' apart only by its userState.
    ''' </summary>
    Public Overloads Sub ColIdentificador_sistemaAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.ColIdentificador_sistemaOperationCompleted Is Nothing) Then
            Me.ColIdentificador_sistemaOperationCompleted = AddressOf Me.OnColIdentificador_sistemaOperationCompleted
        End If
        Me.InvokeAsync("ColIdentificador_sistema", New Object() {ptTicket, pRespuesta}, Me.ColIdentificador_sistemaOperationCompleted, userState)
    End Sub
    
    Private Sub OnColIdentificador_sistemaOperationCompleted(ByVal arg As Object)
        ' A handler added after the call starts but before it completes still receives the event,
        ' because the backing field is read only when completion runs.
        If (Not (Me.ColIdentificador_sistemaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColIdentificador_sistemaCompleted(Me, New ColIdentificador_sistemaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends the ticket and response and gets back a DataSet in slot 0, with the same two ByRef
    ''' copy-backs as the other ticket operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/Genera_Archivo", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Genera_Archivo(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' As in every ticket operation, the array order decides the order of the child elements in
        ' the request.
        Dim results() As Object = Me.Invoke("Genera_Archivo", New Object() {ptTicket, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Callback and asyncState are passed straight to BeginInvoke; the callback runs when the call
    ''' completes, on a thread chosen by the base class.
    ''' </summary>
    Public Function BeginGenera_Archivo(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Genera_Archivo", New Object() {ptTicket, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndGenera_Archivo(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub Genera_ArchivoAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        Me.Genera_ArchivoAsync(ptTicket, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' The Async form raises Genera_ArchivoCompleted instead of returning, so code that needs the
    ''' DataSet must subscribe before starting the call.
    ''' </summary>
    Public Overloads Sub Genera_ArchivoAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.Genera_ArchivoOperationCompleted Is Nothing) Then
            Me.Genera_ArchivoOperationCompleted = AddressOf Me.OnGenera_ArchivoOperationCompleted
        End If
        Me.InvokeAsync("Genera_Archivo", New Object() {ptTicket, pRespuesta}, Me.Genera_ArchivoOperationCompleted, userState)
    End Sub
    
    Private Sub OnGenera_ArchivoOperationCompleted(ByVal arg As Object)
        ' The handler fires once for each finished call, including cancelled ones, so it should
        ' check Cancelled and Error before reading results.
        If (Not (Me.Genera_ArchivoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Genera_ArchivoCompleted(Me, New Genera_ArchivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' pnUsrIdentidad is ByVal, so it is sent but never returned. The request has three values
    ''' while the response still has only three slots: the DataSet, the ticket and the response.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColDynamicUsrData", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColDynamicUsrData(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta, ByVal pnUsrIdentidad As Integer) As System.Data.DataSet
        ' The identity number goes last in the array, matching its position as the third
        ' parameter.
        Dim results() As Object = Me.Invoke("ColDynamicUsrData", New Object() {ptTicket, pRespuesta, pnUsrIdentidad})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The identity is included in the Begin call because it must be part of the request; End does
    ''' not need it.
    ''' </summary>
    Public Function BeginColDynamicUsrData(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal pnUsrIdentidad As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColDynamicUsrData", New Object() {ptTicket, pRespuesta, pnUsrIdentidad}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' This method has no pnUsrIdentidad parameter because ByVal inputs are not echoed back in the
    ''' response.
    ''' </summary>
    Public Function EndColDynamicUsrData(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ColDynamicUsrDataAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal pnUsrIdentidad As Integer)
        Me.ColDynamicUsrDataAsync(ptTicket, pRespuesta, pnUsrIdentidad, Nothing)
    End Sub
    
    ''' <summary>
    ''' The identity rides in the same parameter array as the ticket and response, and its value is
    ''' fixed when the call is queued.
    ''' </summary>
    Public Overloads Sub ColDynamicUsrDataAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal pnUsrIdentidad As Integer, ByVal userState As Object)
        If (Me.ColDynamicUsrDataOperationCompleted Is Nothing) Then
            Me.ColDynamicUsrDataOperationCompleted = AddressOf Me.OnColDynamicUsrDataOperationCompleted
        End If
        Me.InvokeAsync("ColDynamicUsrData", New Object() {ptTicket, pRespuesta, pnUsrIdentidad}, Me.ColDynamicUsrDataOperationCompleted, userState)
    End Sub
    
    Private Sub OnColDynamicUsrDataOperationCompleted(ByVal arg As Object)
        If (Not (Me.ColDynamicUsrDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColDynamicUsrDataCompleted(Me, New ColDynamicUsrDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes no parameters and returns only a string, so the wrapped request body is an empty
    ''' element named after the operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/GeneraNombreArchivo", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GeneraNombreArchivo() As String
        ' New Object(-1) {} has an upper bound of -1, which means zero elements: an empty
        ' parameter list for an operation without inputs.
        Dim results() As Object = Me.Invoke("GeneraNombreArchivo", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Even without parameters, the Begin/End pair is still required to collect the string result.
    ''' </summary>
    Public Function BeginGeneraNombreArchivo(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GeneraNombreArchivo", New Object(-1) {}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The result is in slot 0; a missing string casts to Nothing.
    ''' </summary>
    Public Function EndGeneraNombreArchivo(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GeneraNombreArchivoAsync()
        Me.GeneraNombreArchivoAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' With no arguments to send, only userState tells overlapping calls apart in the Completed
    ''' handler.
    ''' </summary>
    Public Overloads Sub GeneraNombreArchivoAsync(ByVal userState As Object)
        If (Me.GeneraNombreArchivoOperationCompleted Is Nothing) Then
            Me.GeneraNombreArchivoOperationCompleted = AddressOf Me.OnGeneraNombreArchivoOperationCompleted
        End If
        Me.InvokeAsync("GeneraNombreArchivo", New Object(-1) {}, Me.GeneraNombreArchivoOperationCompleted, userState)
    End Sub
    
    Private Sub OnGeneraNombreArchivoOperationCompleted(ByVal arg As Object)
        If (Not (Me.GeneraNombreArchivoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GeneraNombreArchivoCompleted(Me, New GeneraNombreArchivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Four values are sent, but only the first two are ByRef. The response therefore has three
    ''' slots: 0 the DataSet, 1 the ticket, 2 the response; psTipoTabla and psNombre are never read
    ''' back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/BuscaXNombreTabla", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function BuscaXNombreTabla(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta, ByVal psTipoTabla As String, ByVal psNombre As String) As System.Data.DataSet
        ' The two search strings follow the ticket and response in the array, in the same order as
        ' the method's parameters.
        Dim results() As Object = Me.Invoke("BuscaXNombreTabla", New Object() {ptTicket, pRespuesta, psTipoTabla, psNombre})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginBuscaXNombreTabla(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal psTipoTabla As String, ByVal psNombre As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("BuscaXNombreTabla", New Object() {ptTicket, pRespuesta, psTipoTabla, psNombre}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Only the ticket and response are copied back, because the two search strings were sent
    ''' ByVal.
    ''' </summary>
    Public Function EndBuscaXNombreTabla(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub BuscaXNombreTablaAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal psTipoTabla As String, ByVal psNombre As String)
        Me.BuscaXNombreTablaAsync(ptTicket, pRespuesta, psTipoTabla, psNombre, Nothing)
    End Sub
    
    ''' <summary>
    ''' All four inputs go into the parameter array; a Nothing string is serialized by the base
    ''' class like any other null parameter.
    ''' </summary>
    Public Overloads Sub BuscaXNombreTablaAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal psTipoTabla As String, ByVal psNombre As String, ByVal userState As Object)
        If (Me.BuscaXNombreTablaOperationCompleted Is Nothing) Then
            Me.BuscaXNombreTablaOperationCompleted = AddressOf Me.OnBuscaXNombreTablaOperationCompleted
        End If
        Me.InvokeAsync("BuscaXNombreTabla", New Object() {ptTicket, pRespuesta, psTipoTabla, psNombre}, Me.BuscaXNombreTablaOperationCompleted, userState)
    End Sub
    
    Private Sub OnBuscaXNombreTablaOperationCompleted(ByVal arg As Object)
        If (Not (Me.BuscaXNombreTablaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent BuscaXNombreTablaCompleted(Me, New BuscaXNombreTablaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Adds one ByVal integer, pnPerfilUsuarioID, after the ticket and response, so the response
    ''' layout stays DataSet, ticket, response.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/RptAdminPerfilPermisos", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RptAdminPerfilPermisos(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta, ByVal pnPerfilUsuarioID As Integer) As System.Data.DataSet
        ' The profile ID is sent third and is not part of the results array.
        Dim results() As Object = Me.Invoke("RptAdminPerfilPermisos", New Object() {ptTicket, pRespuesta, pnPerfilUsuarioID})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The profile ID must be given when the call starts, because End only receives the ticket and
    ''' response.
    ''' </summary>
    Public Function BeginRptAdminPerfilPermisos(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal pnPerfilUsuarioID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RptAdminPerfilPermisos", New Object() {ptTicket, pRespuesta, pnPerfilUsuarioID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke rethrows any fault before the ticket and response are reassigned, so on failure
    ''' the caller's variables keep their previous values.
    ''' </summary>
    Public Function EndRptAdminPerfilPermisos(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState to the overload that also takes a userState argument.
    ''' </summary>
    Public Overloads Sub RptAdminPerfilPermisosAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal pnPerfilUsuarioID As Integer)
        Me.RptAdminPerfilPermisosAsync(ptTicket, pRespuesta, pnPerfilUsuarioID, Nothing)
    End Sub
    
End Class
