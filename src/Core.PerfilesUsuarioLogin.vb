' Client-side SOAP calls for a users, profiles and login service, built on SoapHttpClientProtocol.
' Operations are offered as a blocking call, as a Begin/End pair and as event-based Async
' overloads, and ABC_PerfilIdentidadUsr appears here only through its Async overload. The blocking
' and End methods unpack the object array the base class returns: slot 0 holds the operation's
' return value, and later slots hold the ByRef parameters in declaration order, which are written
' back into the caller's variables. Each Async method sets up one completion delegate per
' operation the first time it is called, keeps it in a field and reuses it afterwards. That
' callback turns the base class's InvokeCompletedEventArgs into a typed Completed event. Every
' variant names its operation by the string name of the attributed blocking method, so that method
' name, its attribute and the strings passed to Invoke, BeginInvoke and InvokeAsync must stay in
' step.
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
    ''' Starts ABC_PerfilIdentidadUsr without waiting for it, sending the ticket, profile, operation
    ''' code and response object in that order. The outcome arrives through the
    ''' ABC_PerfilIdentidadUsrCompleted event, and userState is handed back unchanged so handlers
    ''' can match each result to the call that started it.
    ''' </summary>
    Public Overloads Sub ABC_PerfilIdentidadUsrAsync(ByVal ptTicket As IDTicket, ByVal pIdentidadUsr As PerfilUsuario, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' The callback delegate is created only on the first call and kept in the field, so later
        ' calls reuse the same delegate instead of building a new one.
        If (Me.ABC_PerfilIdentidadUsrOperationCompleted Is Nothing) Then
            Me.ABC_PerfilIdentidadUsrOperationCompleted = AddressOf Me.OnABC_PerfilIdentidadUsrOperationCompleted
        End If
        ' This returns at once. A failure is not thrown here; it is reported through the Error
        ' property of the completion arguments instead.
        Me.InvokeAsync("ABC_PerfilIdentidadUsr", New Object() {ptTicket, pIdentidadUsr, poperABC, pRespuesta}, Me.ABC_PerfilIdentidadUsrOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the base class finishes the InvokeAsync started above. The argument it receives is
    ''' the InvokeCompletedEventArgs for that call.
    ''' </summary>
    Private Sub OnABC_PerfilIdentidadUsrOperationCompleted(ByVal arg As Object)
        ' VB's hidden backing field for the event is Nothing when no handler is attached. In that
        ' case the result, including any error, is dropped without notice.
        If (Not (Me.ABC_PerfilIdentidadUsrCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged. Results keeps
            ' the same layout the blocking calls read: the return value first, then the ByRef
            ' parameters.
            RaiseEvent ABC_PerfilIdentidadUsrCompleted(Me, New ABC_PerfilIdentidadUsrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call to ABC_PerfilUsuario. Because the style is wrapped literal, all five arguments
    ''' become child elements of one request element named after the operation. The ticket, profile
    ''' and response are ByRef because the server sends new copies of them back, while poperABC and
    ''' sDescripcion are only sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ABC_PerfilUsuario", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ABC_PerfilUsuario(ByRef ptTicket As IDTicket, ByRef pPerfilUsuario As PerfilUsuario, ByVal poperABC As OperacionesABC, ByRef pRespuesta As Respuesta, ByVal sDescripcion As String) As Integer
        ' Invoke blocks until the response has been parsed. A SOAP fault is raised as an exception
        ' here, before any ByRef argument is reassigned, so after a failure the caller's variables
        ' keep their old values.
        Dim results() As Object = Me.Invoke("ABC_PerfilUsuario", New Object() {ptTicket, pPerfilUsuario, poperABC, pRespuesta, sDescripcion})
        ' Worked example: results comes back with four slots. Slot 0 is the Integer result, 1 the
        ' ticket, 2 the profile and 3 the response; the two ByVal inputs take no slot.
        ptTicket = CType(results(1),IDTicket)
        pPerfilUsuario = CType(results(2),PerfilUsuario)
        pRespuesta = CType(results(3),Respuesta)
        ' If the server sends no value, CType(Nothing, Integer) gives 0, so a zero return looks
        ' the same as a missing one.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Starts the same exchange without blocking. Every parameter is ByVal here because the updated
    ''' values only become available from EndABC_PerfilUsuario, which must be called with the
    ''' IAsyncResult this returns.
    ''' </summary>
    Public Function BeginABC_PerfilUsuario(ByVal ptTicket As IDTicket, ByVal pPerfilUsuario As PerfilUsuario, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ABC_PerfilUsuario", New Object() {ptTicket, pPerfilUsuario, poperABC, pRespuesta, sDescripcion}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Finishes a call started by BeginABC_PerfilUsuario, blocking if the response has not arrived
    ''' yet and raising any fault from the call. It fills the ByRef parameters using the same slot
    ''' layout as the blocking method.
    ''' </summary>
    Public Function EndABC_PerfilUsuario(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pPerfilUsuario As PerfilUsuario, ByRef pRespuesta As Respuesta) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pPerfilUsuario = CType(results(2),PerfilUsuario)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as userState, so handlers receive no state to tell
    ''' calls apart.
    ''' </summary>
    Public Overloads Sub ABC_PerfilUsuarioAsync(ByVal ptTicket As IDTicket, ByVal pPerfilUsuario As PerfilUsuario, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String)
        Me.ABC_PerfilUsuarioAsync(ptTicket, pPerfilUsuario, poperABC, pRespuesta, sDescripcion, Nothing)
    End Sub
    
    ''' <summary>
    ''' The request array must list the arguments in the parameter order of the blocking
    ''' ABC_PerfilUsuario, because they are matched to that method's parameters by position.
    ''' </summary>
    Public Overloads Sub ABC_PerfilUsuarioAsync(ByVal ptTicket As IDTicket, ByVal pPerfilUsuario As PerfilUsuario, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String, ByVal userState As Object)
        If (Me.ABC_PerfilUsuarioOperationCompleted Is Nothing) Then
            Me.ABC_PerfilUsuarioOperationCompleted = AddressOf Me.OnABC_PerfilUsuarioOperationCompleted
        End If
        Me.InvokeAsync("ABC_PerfilUsuario", New Object() {ptTicket, pPerfilUsuario, poperABC, pRespuesta, sDescripcion}, Me.ABC_PerfilUsuarioOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for ABC_PerfilUsuario. It only raises ABC_PerfilUsuarioCompleted when at
    ''' least one handler is attached.
    ''' </summary>
    Private Sub OnABC_PerfilUsuarioOperationCompleted(ByVal arg As Object)
        If (Not (Me.ABC_PerfilUsuarioCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ABC_PerfilUsuarioCompleted(Me, New ABC_PerfilUsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a permission object together with an operation code. Unlike the profile call,
    ''' pobjPermiso is ByVal, so the caller's permission object is never replaced.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ABC_PermisoPerfilUsuario", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ABC_PermisoPerfilUsuario(ByRef ptTicket As IDTicket, ByVal pobjPermiso As Permiso, ByVal poperABC As OperacionesABC, ByRef pRespuesta As Respuesta) As Integer
        ' Because the permission is not sent back, the layout shifts: slot 1 is the ticket and
        ' slot 2 the response, in three slots altogether.
        Dim results() As Object = Me.Invoke("ABC_PermisoPerfilUsuario", New Object() {ptTicket, pobjPermiso, poperABC, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Begins ABC_PermisoPerfilUsuario without blocking; the ticket and response only come back
    ''' through EndABC_PermisoPerfilUsuario.
    ''' </summary>
    Public Function BeginABC_PermisoPerfilUsuario(ByVal ptTicket As IDTicket, ByVal pobjPermiso As Permiso, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ABC_PermisoPerfilUsuario", New Object() {ptTicket, pobjPermiso, poperABC, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Takes no permission parameter because the response carries none, and it reads the same three
    ''' slots as the blocking call.
    ''' </summary>
    Public Function EndABC_PermisoPerfilUsuario(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub ABC_PermisoPerfilUsuarioAsync(ByVal ptTicket As IDTicket, ByVal pobjPermiso As Permiso, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta)
        ' Forwards with Nothing as userState.
        Me.ABC_PermisoPerfilUsuarioAsync(ptTicket, pobjPermiso, poperABC, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reuses the field-cached delegate and keeps the argument order of the blocking method.
    ''' </summary>
    Public Overloads Sub ABC_PermisoPerfilUsuarioAsync(ByVal ptTicket As IDTicket, ByVal pobjPermiso As Permiso, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.ABC_PermisoPerfilUsuarioOperationCompleted Is Nothing) Then
            Me.ABC_PermisoPerfilUsuarioOperationCompleted = AddressOf Me.OnABC_PermisoPerfilUsuarioOperationCompleted
        End If
        Me.InvokeAsync("ABC_PermisoPerfilUsuario", New Object() {ptTicket, pobjPermiso, poperABC, pRespuesta}, Me.ABC_PermisoPerfilUsuarioOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ABC_PermisoPerfilUsuarioCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnABC_PermisoPerfilUsuarioOperationCompleted(ByVal arg As Object)
        If (Not (Me.ABC_PermisoPerfilUsuarioCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ABC_PermisoPerfilUsuarioCompleted(Me, New ABC_PermisoPerfilUsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Variant of the permission call that takes the profile ID as an Integer and the permission
    ''' IDs packed into a single string. The client neither splits nor checks that string; it is
    ''' sent as it is.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ABC_PermisoPerfilUsuarioPorCadena", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ABC_PermisoPerfilUsuarioPorCadena(ByRef ptTicket As IDTicket, ByVal perfilUsuarioID As Integer, ByVal strPermisosIDs As String, ByRef pRespuesta As Respuesta) As Integer
        ' The Integer is boxed into the Object array; it and strPermisosIDs are inputs only and do
        ' not appear in results.
        Dim results() As Object = Me.Invoke("ABC_PermisoPerfilUsuarioPorCadena", New Object() {ptTicket, perfilUsuarioID, strPermisosIDs, pRespuesta})
        ' Slot 1 is the ticket and slot 2 the response, the same layout as
        ' ABC_PermisoPerfilUsuario.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Non-blocking start of the string-based permission call; EndABC_PermisoPerfilUsuarioPorCadena
    ''' collects the ticket and response.
    ''' </summary>
    Public Function BeginABC_PermisoPerfilUsuarioPorCadena(ByVal ptTicket As IDTicket, ByVal perfilUsuarioID As Integer, ByVal strPermisosIDs As String, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ABC_PermisoPerfilUsuarioPorCadena", New Object() {ptTicket, perfilUsuarioID, strPermisosIDs, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads the same three slots as the blocking call, with the return value in slot 0.
    ''' </summary>
    Public Function EndABC_PermisoPerfilUsuarioPorCadena(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub ABC_PermisoPerfilUsuarioPorCadenaAsync(ByVal ptTicket As IDTicket, ByVal perfilUsuarioID As Integer, ByVal strPermisosIDs As String, ByVal pRespuesta As Respuesta)
        ' Forwards with Nothing as userState.
        Me.ABC_PermisoPerfilUsuarioPorCadenaAsync(ptTicket, perfilUsuarioID, strPermisosIDs, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily creates the completion delegate once, then queues the call with the same four
    ''' arguments as the blocking version.
    ''' </summary>
    Public Overloads Sub ABC_PermisoPerfilUsuarioPorCadenaAsync(ByVal ptTicket As IDTicket, ByVal perfilUsuarioID As Integer, ByVal strPermisosIDs As String, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.ABC_PermisoPerfilUsuarioPorCadenaOperationCompleted Is Nothing) Then
            Me.ABC_PermisoPerfilUsuarioPorCadenaOperationCompleted = AddressOf Me.OnABC_PermisoPerfilUsuarioPorCadenaOperationCompleted
        End If
        Me.InvokeAsync("ABC_PermisoPerfilUsuarioPorCadena", New Object() {ptTicket, perfilUsuarioID, strPermisosIDs, pRespuesta}, Me.ABC_PermisoPerfilUsuarioPorCadenaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ABC_PermisoPerfilUsuarioPorCadenaCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnABC_PermisoPerfilUsuarioPorCadenaOperationCompleted(ByVal arg As Object)
        If (Not (Me.ABC_PermisoPerfilUsuarioPorCadenaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ABC_PermisoPerfilUsuarioPorCadenaCompleted(Me, New ABC_PermisoPerfilUsuarioPorCadenaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Exchanges a Proyecto object together with an operation code. The project is ByRef, so the
    ''' server's version replaces the caller's after the call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ABC_PerfilUsuarioProyecto", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ABC_PerfilUsuarioProyecto(ByRef ptTicket As IDTicket, ByRef pobjProyecto As Proyecto, ByVal poperABC As OperacionesABC, ByRef pRespuesta As Respuesta) As Integer
        Dim results() As Object = Me.Invoke("ABC_PerfilUsuarioProyecto", New Object() {ptTicket, pobjProyecto, poperABC, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        ' The caller's variable now points to a newly deserialized object. Any other reference
        ' still held to the old Proyecto keeps its old state.
        pobjProyecto = CType(results(2),Proyecto)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Non-blocking start; the updated project, ticket and response are only available from
    ''' EndABC_PerfilUsuarioProyecto.
    ''' </summary>
    Public Function BeginABC_PerfilUsuarioProyecto(ByVal ptTicket As IDTicket, ByVal pobjProyecto As Proyecto, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ABC_PerfilUsuarioProyecto", New Object() {ptTicket, pobjProyecto, poperABC, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Uses the same four-slot layout as the blocking call: result, ticket, project, response.
    ''' </summary>
    Public Function EndABC_PerfilUsuarioProyecto(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pobjProyecto As Proyecto, ByRef pRespuesta As Respuesta) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pobjProyecto = CType(results(2),Proyecto)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub ABC_PerfilUsuarioProyectoAsync(ByVal ptTicket As IDTicket, ByVal pobjProyecto As Proyecto, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta)
        ' Forwards with Nothing as userState.
        Me.ABC_PerfilUsuarioProyectoAsync(ptTicket, pobjProyecto, poperABC, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reuses the field-cached delegate for every call to this operation.
    ''' </summary>
    Public Overloads Sub ABC_PerfilUsuarioProyectoAsync(ByVal ptTicket As IDTicket, ByVal pobjProyecto As Proyecto, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.ABC_PerfilUsuarioProyectoOperationCompleted Is Nothing) Then
            Me.ABC_PerfilUsuarioProyectoOperationCompleted = AddressOf Me.OnABC_PerfilUsuarioProyectoOperationCompleted
        End If
        Me.InvokeAsync("ABC_PerfilUsuarioProyecto", New Object() {ptTicket, pobjProyecto, poperABC, pRespuesta}, Me.ABC_PerfilUsuarioProyectoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ABC_PerfilUsuarioProyectoCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnABC_PerfilUsuarioProyectoOperationCompleted(ByVal arg As Object)
        If (Not (Me.ABC_PerfilUsuarioProyectoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ABC_PerfilUsuarioProyectoCompleted(Me, New ABC_PerfilUsuarioProyectoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns an IDTicket rather than taking one. It sends the user ID, application version ID,
    ''' project ID and IP, and the IDTicket it returns is the type that the ABC_* calls and
    ''' Cambiar_DynamicUsrData take as ptTicket.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ObtenLogin", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenLogin(ByVal pstrUsrID As String, ByVal plngVersionAplicacionID As Integer, ByVal plngProyectoID As Integer, ByVal pstrIP As String, ByRef pRespuesta As Respuesta) As IDTicket
        ' Only pRespuesta is ByRef, so results has two slots: 0 is the ticket and 1 the response.
        Dim results() As Object = Me.Invoke("ObtenLogin", New Object() {pstrUsrID, plngVersionAplicacionID, plngProyectoID, pstrIP, pRespuesta})
        pRespuesta = CType(results(1),Respuesta)
        ' CType(Nothing, IDTicket) is Nothing, so a missing ticket element comes back as Nothing
        ' instead of raising an error.
        Return CType(results(0),IDTicket)
    End Function
    
    ''' <summary>
    ''' Non-blocking start of the login call; the ticket is returned only by EndObtenLogin.
    ''' </summary>
    Public Function BeginObtenLogin(ByVal pstrUsrID As String, ByVal plngVersionAplicacionID As Integer, ByVal plngProyectoID As Integer, ByVal pstrIP As String, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ObtenLogin", New Object() {pstrUsrID, plngVersionAplicacionID, plngProyectoID, pstrIP, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads the ticket from slot 0 and the response from slot 1, as the blocking call does.
    ''' </summary>
    Public Function EndObtenLogin(ByVal asyncResult As System.IAsyncResult, ByRef pRespuesta As Respuesta) As IDTicket
        Dim results() As Object = Me.EndInvoke(asyncResult)
        pRespuesta = CType(results(1),Respuesta)
        Return CType(results(0),IDTicket)
    End Function
    
    Public Overloads Sub ObtenLoginAsync(ByVal pstrUsrID As String, ByVal plngVersionAplicacionID As Integer, ByVal plngProyectoID As Integer, ByVal pstrIP As String, ByVal pRespuesta As Respuesta)
        ' Forwards with Nothing as userState.
        Me.ObtenLoginAsync(pstrUsrID, plngVersionAplicacionID, plngProyectoID, pstrIP, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the completion delegate on the first call and reuses it afterwards.
    ''' </summary>
    Public Overloads Sub ObtenLoginAsync(ByVal pstrUsrID As String, ByVal plngVersionAplicacionID As Integer, ByVal plngProyectoID As Integer, ByVal pstrIP As String, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.ObtenLoginOperationCompleted Is Nothing) Then
            Me.ObtenLoginOperationCompleted = AddressOf Me.OnObtenLoginOperationCompleted
        End If
        Me.InvokeAsync("ObtenLogin", New Object() {pstrUsrID, plngVersionAplicacionID, plngProyectoID, pstrIP, pRespuesta}, Me.ObtenLoginOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ObtenLoginCompleted only when a handler is attached. The ticket is inside Results,
    ''' not returned directly.
    ''' </summary>
    Private Sub OnObtenLoginOperationCompleted(ByVal arg As Object)
        If (Not (Me.ObtenLoginCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObtenLoginCompleted(Me, New ObtenLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a ciphered string and returns the text the server produces from it. No cryptography
    ''' runs in this class; both strings travel in the SOAP body.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/DesencriptarPwdSC", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DesencriptarPwdSC(ByVal strCifrado As String, ByRef pRespuesta As Respuesta) As String
        ' Two slots come back: 0 is the returned string and 1 the response.
        Dim results() As Object = Me.Invoke("DesencriptarPwdSC", New Object() {strCifrado, pRespuesta})
        pRespuesta = CType(results(1),Respuesta)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Non-blocking start; the string is collected with EndDesencriptarPwdSC.
    ''' </summary>
    Public Function BeginDesencriptarPwdSC(ByVal strCifrado As String, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DesencriptarPwdSC", New Object() {strCifrado, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Uses the same two-slot layout as the blocking call.
    ''' </summary>
    Public Function EndDesencriptarPwdSC(ByVal asyncResult As System.IAsyncResult, ByRef pRespuesta As Respuesta) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        pRespuesta = CType(results(1),Respuesta)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub DesencriptarPwdSCAsync(ByVal strCifrado As String, ByVal pRespuesta As Respuesta)
        ' Forwards with Nothing as userState.
        Me.DesencriptarPwdSCAsync(strCifrado, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses the same lazy, cached delegate pattern as the other operations.
    ''' </summary>
    Public Overloads Sub DesencriptarPwdSCAsync(ByVal strCifrado As String, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.DesencriptarPwdSCOperationCompleted Is Nothing) Then
            Me.DesencriptarPwdSCOperationCompleted = AddressOf Me.OnDesencriptarPwdSCOperationCompleted
        End If
        Me.InvokeAsync("DesencriptarPwdSC", New Object() {strCifrado, pRespuesta}, Me.DesencriptarPwdSCOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises DesencriptarPwdSCCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnDesencriptarPwdSCOperationCompleted(ByVal arg As Object)
        If (Not (Me.DesencriptarPwdSCCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DesencriptarPwdSCCompleted(Me, New DesencriptarPwdSCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Has the same shape as DesencriptarPwdSC: one string in, one string back in slot 0, and the
    ''' response in slot 1. The transformation itself happens on the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/EncriptarPwdSC", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function EncriptarPwdSC(ByVal Strpwd As String, ByRef pRespuesta As Respuesta) As String
        Dim results() As Object = Me.Invoke("EncriptarPwdSC", New Object() {Strpwd, pRespuesta})
        pRespuesta = CType(results(1),Respuesta)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Non-blocking start; EndEncriptarPwdSC returns the resulting string.
    ''' </summary>
    Public Function BeginEncriptarPwdSC(ByVal Strpwd As String, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("EncriptarPwdSC", New Object() {Strpwd, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Uses the same two-slot layout as the blocking call.
    ''' </summary>
    Public Function EndEncriptarPwdSC(ByVal asyncResult As System.IAsyncResult, ByRef pRespuesta As Respuesta) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        pRespuesta = CType(results(1),Respuesta)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub EncriptarPwdSCAsync(ByVal Strpwd As String, ByVal pRespuesta As Respuesta)
        ' Forwards with Nothing as userState.
        Me.EncriptarPwdSCAsync(Strpwd, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses the same lazy, cached delegate pattern as the other operations.
    ''' </summary>
    Public Overloads Sub EncriptarPwdSCAsync(ByVal Strpwd As String, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.EncriptarPwdSCOperationCompleted Is Nothing) Then
            Me.EncriptarPwdSCOperationCompleted = AddressOf Me.OnEncriptarPwdSCOperationCompleted
        End If
        Me.InvokeAsync("EncriptarPwdSC", New Object() {Strpwd, pRespuesta}, Me.EncriptarPwdSCOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises EncriptarPwdSCCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnEncriptarPwdSCOperationCompleted(ByVal arg As Object)
        If (Not (Me.EncriptarPwdSCCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent EncriptarPwdSCCompleted(Me, New EncriptarPwdSCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The only call in this file that takes neither a ticket nor a response object. It sends two
    ''' Integers and returns a single string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/CargaConexionCliente", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CargaConexionCliente(ByVal proyectoId As Integer, ByVal aplicacionID As Integer) As String
        Dim results() As Object = Me.Invoke("CargaConexionCliente", New Object() {proyectoId, aplicacionID})
        ' With no ByRef parameters, results holds only the return value. Any failure shows up
        ' solely as an exception from Invoke.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Non-blocking start; there are no ByRef values to collect, only the string from
    ''' EndCargaConexionCliente.
    ''' </summary>
    Public Function BeginCargaConexionCliente(ByVal proyectoId As Integer, ByVal aplicacionID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CargaConexionCliente", New Object() {proyectoId, aplicacionID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads slot 0 only, matching the blocking call.
    ''' </summary>
    Public Function EndCargaConexionCliente(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub CargaConexionClienteAsync(ByVal proyectoId As Integer, ByVal aplicacionID As Integer)
        ' Forwards with Nothing as userState.
        Me.CargaConexionClienteAsync(proyectoId, aplicacionID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses the same lazy, cached delegate pattern as the other operations.
    ''' </summary>
    Public Overloads Sub CargaConexionClienteAsync(ByVal proyectoId As Integer, ByVal aplicacionID As Integer, ByVal userState As Object)
        If (Me.CargaConexionClienteOperationCompleted Is Nothing) Then
            Me.CargaConexionClienteOperationCompleted = AddressOf Me.OnCargaConexionClienteOperationCompleted
        End If
        Me.InvokeAsync("CargaConexionCliente", New Object() {proyectoId, aplicacionID}, Me.CargaConexionClienteOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises CargaConexionClienteCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnCargaConexionClienteOperationCompleted(ByVal arg As Object)
        If (Not (Me.CargaConexionClienteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CargaConexionClienteCompleted(Me, New CargaConexionClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends the ticket, a DynamicUsrData object and the response with no operation code. All three
    ''' are ByRef, so results has four slots, like ABC_PerfilUsuario.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/Cambiar_DynamicUsrData", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Cambiar_DynamicUsrData(ByRef ptTicket As IDTicket, ByRef pDynamicUsrData As DynamicUsrData, ByRef pRespuesta As Respuesta) As Integer
        Dim results() As Object = Me.Invoke("Cambiar_DynamicUsrData", New Object() {ptTicket, pDynamicUsrData, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        ' Replaces the caller's DynamicUsrData with the server's deserialized copy; earlier
        ' references keep the old object.
        pDynamicUsrData = CType(results(2),DynamicUsrData)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Non-blocking start; the updated data, ticket and response come back only from
    ''' EndCambiar_DynamicUsrData.
    ''' </summary>
    Public Function BeginCambiar_DynamicUsrData(ByVal ptTicket As IDTicket, ByVal pDynamicUsrData As DynamicUsrData, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Cambiar_DynamicUsrData", New Object() {ptTicket, pDynamicUsrData, pRespuesta}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Uses the same four-slot layout as the blocking call: result, ticket, data, response.
    ''' </summary>
    Public Function EndCambiar_DynamicUsrData(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pDynamicUsrData As DynamicUsrData, ByRef pRespuesta As Respuesta) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pDynamicUsrData = CType(results(2),DynamicUsrData)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub Cambiar_DynamicUsrDataAsync(ByVal ptTicket As IDTicket, ByVal pDynamicUsrData As DynamicUsrData, ByVal pRespuesta As Respuesta)
        ' Forwards with Nothing as userState.
        Me.Cambiar_DynamicUsrDataAsync(ptTicket, pDynamicUsrData, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' Points the cached field at OnCambiar_DynamicUsrDataOperationCompleted on the first call and
    ''' reuses it afterwards.
    ''' </summary>
    Public Overloads Sub Cambiar_DynamicUsrDataAsync(ByVal ptTicket As IDTicket, ByVal pDynamicUsrData As DynamicUsrData, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.Cambiar_DynamicUsrDataOperationCompleted Is Nothing) Then
            Me.Cambiar_DynamicUsrDataOperationCompleted = AddressOf Me.OnCambiar_DynamicUsrDataOperationCompleted
        End If
        ' Queues the call with the three objects in the blocking method's parameter order.
        ' Failures arrive through the completion arguments, not as exceptions here.
        Me.InvokeAsync("Cambiar_DynamicUsrData", New Object() {ptTicket, pDynamicUsrData, pRespuesta}, Me.Cambiar_DynamicUsrDataOperationCompleted, userState)
    End Sub
    
End Class
