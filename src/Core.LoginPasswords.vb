' Client-side SOAP calls to a remote user service: a DynamicUsrData operation selected by an
' OperacionesABC value, login with or without a project ID, logoff, ticket refresh, and password
' change or reset, some of them with an extra Metadatos array. Each operation comes in three
' calling styles that share one request description: a blocking call through Invoke, a Begin/End
' pair built on IAsyncResult, and an event-based Async call that reports through a Completed
' event. In every style the arguments are packed into an object array in signature order. The
' reply array holds the return value first, if the method has one, and then each ByRef argument in
' the order it appears. The blocking and End forms copy those values back into the caller's
' variables. For the event style, each operation lazily caches one completion delegate in a field
' and raises its event only when a handler is attached.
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
    ''' The action string becomes the SOAPAction header. With Literal use and Wrapped style, the
    ''' request body is one element named after the method in the request namespace, with one child
    ''' per argument. Renaming or reordering the parameters therefore changes the wire format the
    ''' server expects.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ABC_DynamicUsrData", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ABC_DynamicUsrData(ByRef ptTicket As IDTicket, ByRef pDynamicUsrData As DynamicUsrData, ByVal poperABC As OperacionesABC, ByRef pRespuesta As Respuesta) As Integer
        ' Invoke sends the request to the client's Url and blocks until the reply arrives or the
        ' client's Timeout expires. It throws on a SOAP fault or transport failure, and because
        ' the copy-back lines come after it, a failed call leaves the caller's ticket, data and
        ' response variables untouched.
        Dim results() As Object = Me.Invoke("ABC_DynamicUsrData", New Object() {ptTicket, pDynamicUsrData, poperABC, pRespuesta})
        ' poperABC is ByVal, so it is not echoed back. Index 0 is the Integer result, and indexes
        ' 1, 2 and 3 hold the returned ticket, DynamicUsrData and Respuesta in the order their
        ' ByRef parameters appear.
        ptTicket = CType(results(1),IDTicket)
        pDynamicUsrData = CType(results(2),DynamicUsrData)
        pRespuesta = CType(results(3),Respuesta)
        ' CType of a Nothing element to Integer yields 0 rather than throwing, so an absent result
        ' reads as zero.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Starts the same request without blocking. Every argument is ByVal here because nothing can
    ''' be written back until EndABC_DynamicUsrData is called with the IAsyncResult returned here.
    ''' </summary>
    Public Function BeginABC_DynamicUsrData(ByVal ptTicket As IDTicket, ByVal pDynamicUsrData As DynamicUsrData, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ABC_DynamicUsrData", New Object() {ptTicket, pDynamicUsrData, poperABC, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Takes only the three values the reply carries back, not poperABC. The asyncResult must come
    ''' from the matching Begin call; EndInvoke waits if the call is still running and rethrows any
    ''' failure at this point.
    ''' </summary>
    Public Function EndABC_DynamicUsrData(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pDynamicUsrData As DynamicUsrData, ByRef pRespuesta As Respuesta) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Uses the same index layout as the blocking form, so both must change together if the
        ' reply shape changes.
        ptTicket = CType(results(1),IDTicket)
        pDynamicUsrData = CType(results(2),DynamicUsrData)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so several calls started through this overload cannot be told
    ''' apart by the UserState their completion events carry.
    ''' </summary>
    Public Overloads Sub ABC_DynamicUsrDataAsync(ByVal ptTicket As IDTicket, ByVal pDynamicUsrData As DynamicUsrData, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta)
        Me.ABC_DynamicUsrDataAsync(ptTicket, pDynamicUsrData, poperABC, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once and reports through the ABC_DynamicUsrDataCompleted event. userState is
    ''' handed back unchanged in the event arguments, which lets a handler match a result to its
    ''' call.
    ''' </summary>
    Public Overloads Sub ABC_DynamicUsrDataAsync(ByVal ptTicket As IDTicket, ByVal pDynamicUsrData As DynamicUsrData, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' The delegate field is filled on first use and reused afterwards, so one callback object
        ' serves every request of this operation on this client instance.
        If (Me.ABC_DynamicUsrDataOperationCompleted Is Nothing) Then
            Me.ABC_DynamicUsrDataOperationCompleted = AddressOf Me.OnABC_DynamicUsrDataOperationCompleted
        End If
        ' InvokeAsync runs the request in the background. When the request finishes, fails or is
        ' cancelled, it calls the cached delegate with an InvokeCompletedEventArgs, posting it
        ' through the synchronization context captured at this call, such as a UI thread.
        Me.InvokeAsync("ABC_DynamicUsrData", New Object() {ptTicket, pDynamicUsrData, poperABC, pRespuesta}, Me.ABC_DynamicUsrDataOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges InvokeAsync's untyped completion callback to the strongly typed public event.
    ''' </summary>
    Private Sub OnABC_DynamicUsrDataOperationCompleted(ByVal arg As Object)
        ' Checks the event's backing delegate field. With no subscriber, nothing is built or
        ' raised, so the outcome of an unobserved call, including any error, is dropped.
        If (Not (Me.ABC_DynamicUsrDataCompletedEvent) Is Nothing) Then
            ' Here the delegate is only handed to InvokeAsync, which passes an
            ' InvokeCompletedEventArgs. Any other argument type would make CType throw
            ' InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results uses the same layout as the blocking reply, with the return value at index 0
            ' and the ByRef values after it. Error and Cancelled tell the handler whether that
            ' array holds usable values.
            RaiseEvent ABC_DynamicUsrDataCompleted(Me, New ABC_DynamicUsrDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Login sends six elements, including the caller's current pRespuesta. Its reply returns the
    ''' IDTicket as the function value and the updated Respuesta as a ByRef value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/Login", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Login(ByVal pstrUsrID As String, ByVal pstrPwd As String, ByVal plngVersionAplicacionID As Integer, ByVal plngProyectoID As Integer, ByVal pstrIP As String, ByRef pRespuesta As Respuesta) As IDTicket
        ' If Invoke throws, pRespuesta keeps the value the caller passed in, because the copy-back
        ' below never runs.
        Dim results() As Object = Me.Invoke("Login", New Object() {pstrUsrID, pstrPwd, plngVersionAplicacionID, plngProyectoID, pstrIP, pRespuesta})
        ' Index 1 is pRespuesta because the returned IDTicket occupies index 0. The ByVal integer
        ' and string arguments are not echoed.
        pRespuesta = CType(results(1),Respuesta)
        Return CType(results(0),IDTicket)
    End Function
    
    ''' <summary>
    ''' pRespuesta is ByVal here; its updated value can only be read through EndLogin.
    ''' </summary>
    Public Function BeginLogin(ByVal pstrUsrID As String, ByVal pstrPwd As String, ByVal plngVersionAplicacionID As Integer, ByVal plngProyectoID As Integer, ByVal pstrIP As String, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Login", New Object() {pstrUsrID, pstrPwd, plngVersionAplicacionID, plngProyectoID, pstrIP, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the ticket and refreshes pRespuesta from the same reply array that BeginLogin
    ''' started, using the same indexes as Login.
    ''' </summary>
    Public Function EndLogin(ByVal asyncResult As System.IAsyncResult, ByRef pRespuesta As Respuesta) As IDTicket
        Dim results() As Object = Me.EndInvoke(asyncResult)
        pRespuesta = CType(results(1),Respuesta)
        Return CType(results(0),IDTicket)
    End Function
    
    Public Overloads Sub LoginAsync(ByVal pstrUsrID As String, ByVal pstrPwd As String, ByVal plngVersionAplicacionID As Integer, ByVal plngProyectoID As Integer, ByVal pstrIP As String, ByVal pRespuesta As Respuesta)
        Me.LoginAsync(pstrUsrID, pstrPwd, plngVersionAplicacionID, plngProyectoID, pstrIP, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' With the event style, the returned ticket and Respuesta travel only in the LoginCompleted
    ''' event arguments, since there is no ByRef variable to receive them.
    ''' </summary>
    Public Overloads Sub LoginAsync(ByVal pstrUsrID As String, ByVal pstrPwd As String, ByVal plngVersionAplicacionID As Integer, ByVal plngProyectoID As Integer, ByVal pstrIP As String, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.LoginOperationCompleted Is Nothing) Then
            Me.LoginOperationCompleted = AddressOf Me.OnLoginOperationCompleted
        End If
        ' The argument array must keep the exact order of Login's parameters. InvokeAsync maps
        ' positions to request elements through the attributed Login method's description, so a
        ' mismatch puts values in the wrong elements.
        Me.InvokeAsync("Login", New Object() {pstrUsrID, pstrPwd, plngVersionAplicacionID, plngProyectoID, pstrIP, pRespuesta}, Me.LoginOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Every operation has its own handler, delegate field and event, so adding an operation means
    ''' adding all three alongside its calls.
    ''' </summary>
    Private Sub OnLoginOperationCompleted(ByVal arg As Object)
        If (Not (Me.LoginCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent LoginCompleted(Me, New LoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Login variant without a project ID. It sends five request elements instead of six, and the
    ''' reply keeps the ticket at index 0 and the Respuesta at index 1.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/LoginSinProyecto", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function LoginSinProyecto(ByVal pstrUsrID As String, ByVal pstrPwd As String, ByVal plngVersionAplicacionID As Integer, ByVal pstrIP As String, ByRef pRespuesta As Respuesta) As IDTicket
        Dim results() As Object = Me.Invoke("LoginSinProyecto", New Object() {pstrUsrID, pstrPwd, plngVersionAplicacionID, pstrIP, pRespuesta})
        pRespuesta = CType(results(1),Respuesta)
        Return CType(results(0),IDTicket)
    End Function
    
    ''' <summary>
    ''' Keep the returned IAsyncResult; passing it to EndLoginSinProyecto is the only way to read
    ''' the ticket in this style.
    ''' </summary>
    Public Function BeginLoginSinProyecto(ByVal pstrUsrID As String, ByVal pstrPwd As String, ByVal plngVersionAplicacionID As Integer, ByVal pstrIP As String, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("LoginSinProyecto", New Object() {pstrUsrID, pstrPwd, plngVersionAplicacionID, pstrIP, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must receive the IAsyncResult from BeginLoginSinProyecto. A result from a different
    ''' operation would be read with this method's layout.
    ''' </summary>
    Public Function EndLoginSinProyecto(ByVal asyncResult As System.IAsyncResult, ByRef pRespuesta As Respuesta) As IDTicket
        Dim results() As Object = Me.EndInvoke(asyncResult)
        pRespuesta = CType(results(1),Respuesta)
        Return CType(results(0),IDTicket)
    End Function
    
    Public Overloads Sub LoginSinProyectoAsync(ByVal pstrUsrID As String, ByVal pstrPwd As String, ByVal plngVersionAplicacionID As Integer, ByVal pstrIP As String, ByVal pRespuesta As Respuesta)
        Me.LoginSinProyectoAsync(pstrUsrID, pstrPwd, plngVersionAplicacionID, pstrIP, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' Concurrent calls on one client share LoginSinProyectoOperationCompleted, and each call is
    ''' distinguished only by its own userState.
    ''' </summary>
    Public Overloads Sub LoginSinProyectoAsync(ByVal pstrUsrID As String, ByVal pstrPwd As String, ByVal plngVersionAplicacionID As Integer, ByVal pstrIP As String, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.LoginSinProyectoOperationCompleted Is Nothing) Then
            Me.LoginSinProyectoOperationCompleted = AddressOf Me.OnLoginSinProyectoOperationCompleted
        End If
        Me.InvokeAsync("LoginSinProyecto", New Object() {pstrUsrID, pstrPwd, plngVersionAplicacionID, pstrIP, pRespuesta}, Me.LoginSinProyectoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises LoginSinProyectoCompleted with the ticket at index 0 of the results and the Respuesta
    ''' at index 1.
    ''' </summary>
    Private Sub OnLoginSinProyectoOperationCompleted(ByVal arg As Object)
        If (Not (Me.LoginSinProyectoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent LoginSinProyectoCompleted(Me, New LoginSinProyectoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' LogOff is a Sub, so it has no return value and the reply array starts with the ticket at
    ''' index 0.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/LogOff", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub LogOff(ByRef ptTicket As IDTicket)
        Dim results() As Object = Me.Invoke("LogOff", New Object() {ptTicket})
        ' The ticket the server returns replaces the caller's variable. After logging off, the
        ' caller therefore holds the state the server sent back, not the ticket it sent.
        ptTicket = CType(results(0),IDTicket)
    End Sub
    
    ''' <summary>
    ''' No Respuesta is sent or returned for this operation. Success shows only as EndLogOff
    ''' returning without an exception.
    ''' </summary>
    Public Function BeginLogOff(ByVal ptTicket As IDTicket, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("LogOff", New Object() {ptTicket}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke rethrows any fault from the request, so the ticket is overwritten only on success.
    ''' </summary>
    Public Sub EndLogOff(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket)
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(0),IDTicket)
    End Sub
    
    Public Overloads Sub LogOffAsync(ByVal ptTicket As IDTicket)
        Me.LogOffAsync(ptTicket, Nothing)
    End Sub
    
    ''' <summary>
    ''' The LogOffCompleted event carries the returned ticket at index 0 of its results.
    ''' </summary>
    Public Overloads Sub LogOffAsync(ByVal ptTicket As IDTicket, ByVal userState As Object)
        If (Me.LogOffOperationCompleted Is Nothing) Then
            Me.LogOffOperationCompleted = AddressOf Me.OnLogOffOperationCompleted
        End If
        Me.InvokeAsync("LogOff", New Object() {ptTicket}, Me.LogOffOperationCompleted, userState)
    End Sub
    
    Private Sub OnLogOffOperationCompleted(ByVal arg As Object)
        If (Not (Me.LogOffCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent LogOffCompleted(Me, New LogOffCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This Sub sends both ByRef values and gets both back: the ticket at index 0 and the Respuesta
    ''' at index 1, since there is no return value to occupy index 0.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ActualizarTicket", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub ActualizarTicket(ByRef pTicket As IDTicket, ByRef pRespuesta As Respuesta)
        Dim results() As Object = Me.Invoke("ActualizarTicket", New Object() {pTicket, pRespuesta})
        pTicket = CType(results(0),IDTicket)
        ' Both variables are updated from the same reply, so the ticket and the response always
        ' describe the same server call.
        pRespuesta = CType(results(1),Respuesta)
    End Sub
    
    ''' <summary>
    ''' Both values are sent but neither can be updated here; read them back through
    ''' EndActualizarTicket.
    ''' </summary>
    Public Function BeginActualizarTicket(ByVal pTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ActualizarTicket", New Object() {pTicket, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The write-back order mirrors ActualizarTicket. Swapping the indexes would cast a Respuesta
    ''' to IDTicket and throw InvalidCastException.
    ''' </summary>
    Public Sub EndActualizarTicket(ByVal asyncResult As System.IAsyncResult, ByRef pTicket As IDTicket, ByRef pRespuesta As Respuesta)
        Dim results() As Object = Me.EndInvoke(asyncResult)
        pTicket = CType(results(0),IDTicket)
        pRespuesta = CType(results(1),Respuesta)
    End Sub
    
    Public Overloads Sub ActualizarTicketAsync(ByVal pTicket As IDTicket, ByVal pRespuesta As Respuesta)
        Me.ActualizarTicketAsync(pTicket, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' Passing a distinct userState lets a caller cancel just this request with
    ''' CancelAsync(userState); the completion event then reports Cancelled.
    ''' </summary>
    Public Overloads Sub ActualizarTicketAsync(ByVal pTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.ActualizarTicketOperationCompleted Is Nothing) Then
            Me.ActualizarTicketOperationCompleted = AddressOf Me.OnActualizarTicketOperationCompleted
        End If
        Me.InvokeAsync("ActualizarTicket", New Object() {pTicket, pRespuesta}, Me.ActualizarTicketOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ActualizarTicketCompleted with the ticket at index 0 and the Respuesta at index 1 of
    ''' its results.
    ''' </summary>
    Private Sub OnActualizarTicketOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActualizarTicketCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ActualizarTicketCompleted(Me, New ActualizarTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns the Respuesta as the function value, unlike Login, which returns it through a ByRef
    ''' parameter. The updated ticket comes back at index 1.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/CambiarPassword", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CambiarPassword(ByRef ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pstrPwd As String, ByVal pstrNuevoPwd As String, ByVal pDescripcion As String) As Respuesta
        Dim results() As Object = Me.Invoke("CambiarPassword", New Object() {ptTicket, pstrUsrID, pstrPwd, pstrNuevoPwd, pDescripcion})
        ' Only the ticket is written back; the password and description strings are ByVal and are
        ' not echoed.
        ptTicket = CType(results(1),IDTicket)
        Return CType(results(0),Respuesta)
    End Function
    
    ''' <summary>
    ''' Begin takes the same five values as the blocking call. Only the ticket and the returned
    ''' Respuesta can be recovered, through EndCambiarPassword.
    ''' </summary>
    Public Function BeginCambiarPassword(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pstrPwd As String, ByVal pstrNuevoPwd As String, ByVal pDescripcion As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CambiarPassword", New Object() {ptTicket, pstrUsrID, pstrPwd, pstrNuevoPwd, pDescripcion}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The Respuesta is at index 0 because it is the return value, and the ticket is at index 1.
    ''' </summary>
    Public Function EndCambiarPassword(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket) As Respuesta
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        Return CType(results(0),Respuesta)
    End Function
    
    Public Overloads Sub CambiarPasswordAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pstrPwd As String, ByVal pstrNuevoPwd As String, ByVal pDescripcion As String)
        Me.CambiarPasswordAsync(ptTicket, pstrUsrID, pstrPwd, pstrNuevoPwd, pDescripcion, Nothing)
    End Sub
    
    ''' <summary>
    ''' A new call can start before an earlier one completes, because the cached
    ''' CambiarPasswordOperationCompleted delegate is shared and per-call data travels in userState.
    ''' </summary>
    Public Overloads Sub CambiarPasswordAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pstrPwd As String, ByVal pstrNuevoPwd As String, ByVal pDescripcion As String, ByVal userState As Object)
        If (Me.CambiarPasswordOperationCompleted Is Nothing) Then
            Me.CambiarPasswordOperationCompleted = AddressOf Me.OnCambiarPasswordOperationCompleted
        End If
        Me.InvokeAsync("CambiarPassword", New Object() {ptTicket, pstrUsrID, pstrPwd, pstrNuevoPwd, pDescripcion}, Me.CambiarPasswordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises CambiarPasswordCompleted with the Respuesta at index 0 and the ticket at index 1 of
    ''' its results.
    ''' </summary>
    Private Sub OnCambiarPasswordOperationCompleted(ByVal arg As Object)
        If (Not (Me.CambiarPasswordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CambiarPasswordCompleted(Me, New CambiarPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same call as CambiarPassword with a Metadatos array appended as the sixth request element.
    ''' The reply layout is unchanged: Respuesta at index 0, ticket at index 1.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ASCambiarPassword", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ASCambiarPassword(ByRef ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pstrPwd As String, ByVal pstrNuevoPwd As String, ByVal pDescripcion As String, ByVal meta() As Metadatos) As Respuesta
        ' meta goes into the argument list as a single array object. The serializer writes it as
        ' one element holding its items, rather than spreading them over several parameters.
        Dim results() As Object = Me.Invoke("ASCambiarPassword", New Object() {ptTicket, pstrUsrID, pstrPwd, pstrNuevoPwd, pDescripcion, meta})
        ptTicket = CType(results(1),IDTicket)
        Return CType(results(0),Respuesta)
    End Function
    
    ''' <summary>
    ''' meta sits before callback and asyncState, matching its position in the blocking signature,
    ''' so the request elements line up the same way.
    ''' </summary>
    Public Function BeginASCambiarPassword(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pstrPwd As String, ByVal pstrNuevoPwd As String, ByVal pDescripcion As String, ByVal meta() As Metadatos, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ASCambiarPassword", New Object() {ptTicket, pstrUsrID, pstrPwd, pstrNuevoPwd, pDescripcion, meta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' meta is not part of the reply, so only the ticket is written back here.
    ''' </summary>
    Public Function EndASCambiarPassword(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket) As Respuesta
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        Return CType(results(0),Respuesta)
    End Function
    
    Public Overloads Sub ASCambiarPasswordAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pstrPwd As String, ByVal pstrNuevoPwd As String, ByVal pDescripcion As String, ByVal meta() As Metadatos)
        Me.ASCambiarPasswordAsync(ptTicket, pstrUsrID, pstrPwd, pstrNuevoPwd, pDescripcion, meta, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-style form of ASCambiarPassword; the completion is reported through
    ''' ASCambiarPasswordCompleted.
    ''' </summary>
    Public Overloads Sub ASCambiarPasswordAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pstrPwd As String, ByVal pstrNuevoPwd As String, ByVal pDescripcion As String, ByVal meta() As Metadatos, ByVal userState As Object)
        If (Me.ASCambiarPasswordOperationCompleted Is Nothing) Then
            Me.ASCambiarPasswordOperationCompleted = AddressOf Me.OnASCambiarPasswordOperationCompleted
        End If
        Me.InvokeAsync("ASCambiarPassword", New Object() {ptTicket, pstrUsrID, pstrPwd, pstrNuevoPwd, pDescripcion, meta}, Me.ASCambiarPasswordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The event is raised even when the request failed, carrying that failure in Error, as long as
    ''' a handler is attached.
    ''' </summary>
    Private Sub OnASCambiarPasswordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ASCambiarPasswordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ASCambiarPasswordCompleted(Me, New ASCambiarPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Differs from CambiarPassword by omitting the current password, so the request has four
    ''' elements. The Respuesta is returned and the ticket is updated from index 1.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/CambiarPasswordAjeno", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CambiarPasswordAjeno(ByRef ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pstrNuevoPwd As String, ByVal pDescripcion As String) As Respuesta
        Dim results() As Object = Me.Invoke("CambiarPasswordAjeno", New Object() {ptTicket, pstrUsrID, pstrNuevoPwd, pDescripcion})
        ptTicket = CType(results(1),IDTicket)
        Return CType(results(0),Respuesta)
    End Function
    
    ''' <summary>
    ''' Four ByVal request values, the same order as CambiarPasswordAjeno.
    ''' </summary>
    Public Function BeginCambiarPasswordAjeno(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pstrNuevoPwd As String, ByVal pDescripcion As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CambiarPasswordAjeno", New Object() {ptTicket, pstrUsrID, pstrNuevoPwd, pDescripcion}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads the same two-slot reply as the blocking form: Respuesta at index 0, ticket at index 1.
    ''' </summary>
    Public Function EndCambiarPasswordAjeno(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket) As Respuesta
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        Return CType(results(0),Respuesta)
    End Function
    
    Public Overloads Sub CambiarPasswordAjenoAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pstrNuevoPwd As String, ByVal pDescripcion As String)
        Me.CambiarPasswordAjenoAsync(ptTicket, pstrUsrID, pstrNuevoPwd, pDescripcion, Nothing)
    End Sub
    
    ''' <summary>
    ''' The request element order here is ticket, user ID, new password and description, so changes
    ''' must match the attributed method.
    ''' </summary>
    Public Overloads Sub CambiarPasswordAjenoAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pstrNuevoPwd As String, ByVal pDescripcion As String, ByVal userState As Object)
        If (Me.CambiarPasswordAjenoOperationCompleted Is Nothing) Then
            Me.CambiarPasswordAjenoOperationCompleted = AddressOf Me.OnCambiarPasswordAjenoOperationCompleted
        End If
        Me.InvokeAsync("CambiarPasswordAjeno", New Object() {ptTicket, pstrUsrID, pstrNuevoPwd, pDescripcion}, Me.CambiarPasswordAjenoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises CambiarPasswordAjenoCompleted with the Respuesta at index 0 and the ticket at index
    ''' 1.
    ''' </summary>
    Private Sub OnCambiarPasswordAjenoOperationCompleted(ByVal arg As Object)
        If (Not (Me.CambiarPasswordAjenoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CambiarPasswordAjenoCompleted(Me, New CambiarPasswordAjenoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends one password string, pstrPwd, with no second password, so the request holds the
    ''' ticket, user ID, that password and pDescripcion.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ResetearPassword", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ResetearPassword(ByRef ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pstrPwd As String, ByVal pDescripcion As String) As Respuesta
        ' Invoke throws before any write-back on failure, so ptTicket is replaced only when a
        ' reply arrives.
        Dim results() As Object = Me.Invoke("ResetearPassword", New Object() {ptTicket, pstrUsrID, pstrPwd, pDescripcion})
        ptTicket = CType(results(1),IDTicket)
        Return CType(results(0),Respuesta)
    End Function
    
    ''' <summary>
    ''' Four ByVal values in ResetearPassword's order, plus the callback and state passed to
    ''' BeginInvoke.
    ''' </summary>
    Public Function BeginResetearPassword(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pstrPwd As String, ByVal pDescripcion As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ResetearPassword", New Object() {ptTicket, pstrUsrID, pstrPwd, pDescripcion}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Uses the same indexes as ResetearPassword: Respuesta at index 0, ticket at index 1.
    ''' </summary>
    Public Function EndResetearPassword(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket) As Respuesta
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        Return CType(results(0),Respuesta)
    End Function
    
    Public Overloads Sub ResetearPasswordAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pstrPwd As String, ByVal pDescripcion As String)
        Me.ResetearPasswordAsync(ptTicket, pstrUsrID, pstrPwd, pDescripcion, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate field is shared by every ResetearPasswordAsync call on this client; it is
    ''' created on the first call only.
    ''' </summary>
    Public Overloads Sub ResetearPasswordAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pstrPwd As String, ByVal pDescripcion As String, ByVal userState As Object)
        If (Me.ResetearPasswordOperationCompleted Is Nothing) Then
            Me.ResetearPasswordOperationCompleted = AddressOf Me.OnResetearPasswordOperationCompleted
        End If
        Me.InvokeAsync("ResetearPassword", New Object() {ptTicket, pstrUsrID, pstrPwd, pDescripcion}, Me.ResetearPasswordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ResetearPasswordCompleted with the Respuesta at index 0 and the ticket at index 1.
    ''' </summary>
    Private Sub OnResetearPasswordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ResetearPasswordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ResetearPasswordCompleted(Me, New ResetearPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reset variant with the Metadatos array appended as the fifth element; reply handling matches
    ''' ResetearPassword.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ASResetearPassword", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ASResetearPassword(ByRef ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pstrPwd As String, ByVal pDescripcion As String, ByVal meta() As Metadatos) As Respuesta
        ' meta is one element of the argument array, placed after pDescripcion to match the
        ' signature order.
        Dim results() As Object = Me.Invoke("ASResetearPassword", New Object() {ptTicket, pstrUsrID, pstrPwd, pDescripcion, meta})
        ptTicket = CType(results(1),IDTicket)
        Return CType(results(0),Respuesta)
    End Function
    
    ''' <summary>
    ''' The Begin arguments keep the blocking order, with meta last before callback and asyncState.
    ''' </summary>
    Public Function BeginASResetearPassword(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pstrPwd As String, ByVal pDescripcion As String, ByVal meta() As Metadatos, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ASResetearPassword", New Object() {ptTicket, pstrUsrID, pstrPwd, pDescripcion, meta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' meta is not returned, so only the ticket and the Respuesta are read from the reply.
    ''' </summary>
    Public Function EndASResetearPassword(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket) As Respuesta
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        Return CType(results(0),Respuesta)
    End Function
    
    Public Overloads Sub ASResetearPasswordAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pstrPwd As String, ByVal pDescripcion As String, ByVal meta() As Metadatos)
        Me.ASResetearPasswordAsync(ptTicket, pstrUsrID, pstrPwd, pDescripcion, meta, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-style form of ASResetearPassword; the completion is reported through
    ''' ASResetearPasswordCompleted.
    ''' </summary>
    Public Overloads Sub ASResetearPasswordAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pstrPwd As String, ByVal pDescripcion As String, ByVal meta() As Metadatos, ByVal userState As Object)
        If (Me.ASResetearPasswordOperationCompleted Is Nothing) Then
            Me.ASResetearPasswordOperationCompleted = AddressOf Me.OnASResetearPasswordOperationCompleted
        End If
        Me.InvokeAsync("ASResetearPassword", New Object() {ptTicket, pstrUsrID, pstrPwd, pDescripcion, meta}, Me.ASResetearPasswordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Like the other completion handlers, this drops the outcome when no handler is attached to
    ''' ASResetearPasswordCompleted.
    ''' </summary>
    Private Sub OnASResetearPasswordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ASResetearPasswordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ASResetearPasswordCompleted(Me, New ASResetearPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
