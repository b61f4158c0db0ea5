' Wraps a set of remote SOAP operations that read and write capture configuration, project and
' batch-type settings, document types, named settings and a name-to-identifier lookup, all sent
' through the base protocol's Invoke family. Every operation comes in three shapes: a blocking
' call, a Begin/End pair, and an event-based Async call whose private completion handler raises a
' typed event. The blocking and End forms unpack the reply the same way. Slot 0 is the operation
' result, and slots 1 and 2 are the ticket and response sent back by the server, which are copied
' into the caller's ByRef arguments. Each Async form stores its completion delegate in a
' per-operation field on first use and reuses it afterwards.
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
    ''' Event-based start of the permission batch-type query. The userState passed here comes back
    ''' unchanged as the event's UserState, which lets a caller running several queries at once tell
    ''' their results apart. The ticket and response go out by value, so the caller's variables are
    ''' not updated; the server's copies reach the caller only through the event arguments.
    ''' </summary>
    Public Overloads Sub Get_Tipo_Lotes_PermisoAsync(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal PermisoID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' The completion delegate is created on the first call and kept in the field, so later
        ' calls reuse the same instance instead of allocating a new one each time.
        If (Me.Get_Tipo_Lotes_PermisoOperationCompleted Is Nothing) Then
            Me.Get_Tipo_Lotes_PermisoOperationCompleted = AddressOf Me.OnGet_Tipo_Lotes_PermisoOperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context, so the completion delegate,
        ' and therefore the event, runs on the starting thread when that thread has a context,
        ' such as a UI thread.
        Me.InvokeAsync("Get_Tipo_Lotes_Permiso", New Object() {ptTicket, ProyectoID, AplicacionID, PermisoID, pRespuesta}, Me.Get_Tipo_Lotes_PermisoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the base class's untyped completion callback to the typed event; arg holds the
    ''' InvokeCompletedEventArgs that InvokeAsync hands to the delegate.
    ''' </summary>
    Private Sub OnGet_Tipo_Lotes_PermisoOperationCompleted(ByVal arg As Object)
        ' Get_Tipo_Lotes_PermisoCompletedEvent is the hidden backing field that Visual Basic
        ' generates for the event. Testing it for Nothing skips building event arguments when no
        ' handler is attached, and in that case the reply is simply dropped.
        If (Not (Me.Get_Tipo_Lotes_PermisoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded as they are, so a handler
            ' should check Error and Cancelled before reading the result values.
            RaiseEvent Get_Tipo_Lotes_PermisoCompleted(Me, New Get_Tipo_Lotes_PermisoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The string passed to Invoke must equal this method's own name, because the base class finds
    ''' the SOAP metadata for the call by that name. The attribute sends the parameters as literal
    ''' XML wrapped in an element named after the operation, with the request and response in the
    ''' same namespace.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/Get_Cfg_Edig", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Get_Cfg_Edig(ByRef ptTicket As IDTicket, ByVal EdigID As Integer, ByVal ProyectoID As Integer, ByVal TipoLoteID As Integer, ByVal AplicacionID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Invoke blocks until the reply arrives and throws on a SOAP fault or transport error. In
        ' that case the assignments below never run, and ptTicket and pRespuesta keep the values
        ' the caller passed in.
        Dim results() As Object = Me.Invoke("Get_Cfg_Edig", New Object() {ptTicket, EdigID, ProyectoID, TipoLoteID, AplicacionID, pRespuesta})
        ' The reply array holds the return value at slot 0 followed only by the ByRef parameters
        ' in declaration order. That puts ptTicket at 1 and pRespuesta at 2, even though they sit
        ' first and last among the six request arguments.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' Converting a reply without a DataSet gives Nothing, so callers can receive Nothing as
        ' well as an empty DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the same request without blocking. The returned IAsyncResult must later be handed to
    ''' EndGet_Cfg_Edig, where the reply, the updated ticket and any error surface. The ticket and
    ''' response are passed by value here because their returned values only arrive at End.
    ''' </summary>
    Public Function BeginGet_Cfg_Edig(ByVal ptTicket As IDTicket, ByVal EdigID As Integer, ByVal ProyectoID As Integer, ByVal TipoLoteID As Integer, ByVal AplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Get_Cfg_Edig", New Object() {ptTicket, EdigID, ProyectoID, TipoLoteID, AplicacionID, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndGet_Cfg_Edig(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' EndInvoke waits if the call is still running and rethrows any failure from the request,
        ' so the ByRef assignments below happen only on success.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as userState, so its completion event carries no
    ''' state that could distinguish it from other concurrent Get_Cfg_Edig calls.
    ''' </summary>
    Public Overloads Sub Get_Cfg_EdigAsync(ByVal ptTicket As IDTicket, ByVal EdigID As Integer, ByVal ProyectoID As Integer, ByVal TipoLoteID As Integer, ByVal AplicacionID As Integer, ByVal pRespuesta As Respuesta)
        Me.Get_Cfg_EdigAsync(ptTicket, EdigID, ProyectoID, TipoLoteID, AplicacionID, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub Get_Cfg_EdigAsync(ByVal ptTicket As IDTicket, ByVal EdigID As Integer, ByVal ProyectoID As Integer, ByVal TipoLoteID As Integer, ByVal AplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.Get_Cfg_EdigOperationCompleted Is Nothing) Then
            Me.Get_Cfg_EdigOperationCompleted = AddressOf Me.OnGet_Cfg_EdigOperationCompleted
        End If
        ' The six arguments go in the same order as in the blocking form. The base class maps
        ' array items to SOAP parameters by position, so reordering them would send values under
        ' the wrong element names.
        Me.InvokeAsync("Get_Cfg_Edig", New Object() {ptTicket, EdigID, ProyectoID, TipoLoteID, AplicacionID, pRespuesta}, Me.Get_Cfg_EdigOperationCompleted, userState)
    End Sub
    
    Private Sub OnGet_Cfg_EdigOperationCompleted(ByVal arg As Object)
        ' When no handler is subscribed to Get_Cfg_EdigCompleted, the raw results are discarded
        ' without building Get_Cfg_EdigCompletedEventArgs.
        If (Not (Me.Get_Cfg_EdigCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Get_Cfg_EdigCompleted(Me, New Get_Cfg_EdigCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a full configuration record and returns a DataSet. The record holds identifiers, model
    ''' and scanner strings, four Boolean switches, a BlankPage string, and two groups of file type,
    ''' depth and compression strings, the second group suffixed S2. Here the ticket and response
    ''' are the last two parameters rather than the first.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/Set_Cfg_EdigAC", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Set_Cfg_EdigAC(ByVal IDreg As Integer, ByVal EdigID As Integer, ByVal ProyectoID As Integer, ByVal TipoLoteID As Integer, ByVal Modelo As String, ByVal CfgEscaner As String, ByVal DobleCara As Boolean, ByVal DCMultiPagina As Boolean, ByVal LeerCB As Boolean, ByVal Multistream As Boolean, ByVal BlankPage As String, ByVal AplicacionID As Integer, ByVal TipoArchivo As String, ByVal Profundidad As String, ByVal Compresion As String, ByVal Extension As String, ByVal TipoArchivoS2 As String, ByVal ProfundidadS2 As String, ByVal CompresionS2 As String, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' The request array has 21 items, with ptTicket at index 19 and pRespuesta at index 20.
        ' The array order must match the parameter list exactly, because items are mapped to SOAP
        ' elements by position.
        Dim results() As Object = Me.Invoke("Set_Cfg_EdigAC", New Object() {IDreg, EdigID, ProyectoID, TipoLoteID, Modelo, CfgEscaner, DobleCara, DCMultiPagina, LeerCB, Multistream, BlankPage, AplicacionID, TipoArchivo, Profundidad, Compresion, Extension, TipoArchivoS2, ProfundidadS2, CompresionS2, ptTicket, pRespuesta})
        ' Despite their late position in the request, the ticket and response come back at slots 1
        ' and 2, since the reply lists only the return value and then the two ByRef parameters.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Non-blocking form of Set_Cfg_EdigAC. All 21 values go by value, and the call must be paired
    ''' with EndSet_Cfg_EdigAC using the returned IAsyncResult to collect the DataSet, the updated
    ''' ticket and the response.
    ''' </summary>
    Public Function BeginSet_Cfg_EdigAC(ByVal IDreg As Integer, ByVal EdigID As Integer, ByVal ProyectoID As Integer, ByVal TipoLoteID As Integer, ByVal Modelo As String, ByVal CfgEscaner As String, ByVal DobleCara As Boolean, ByVal DCMultiPagina As Boolean, ByVal LeerCB As Boolean, ByVal Multistream As Boolean, ByVal BlankPage As String, ByVal AplicacionID As Integer, ByVal TipoArchivo As String, ByVal Profundidad As String, ByVal Compresion As String, ByVal Extension As String, ByVal TipoArchivoS2 As String, ByVal ProfundidadS2 As String, ByVal CompresionS2 As String, ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Set_Cfg_EdigAC", New Object() {IDreg, EdigID, ProyectoID, TipoLoteID, Modelo, CfgEscaner, DobleCara, DCMultiPagina, LeerCB, Multistream, BlankPage, AplicacionID, TipoArchivo, Profundidad, Compresion, Extension, TipoArchivoS2, ProfundidadS2, CompresionS2, ptTicket, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndSet_Cfg_EdigAC(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' The IAsyncResult must be the one returned by BeginSet_Cfg_EdigAC. Any fault raised by
        ' the service is rethrown here rather than in Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub Set_Cfg_EdigACAsync(ByVal IDreg As Integer, ByVal EdigID As Integer, ByVal ProyectoID As Integer, ByVal TipoLoteID As Integer, ByVal Modelo As String, ByVal CfgEscaner As String, ByVal DobleCara As Boolean, ByVal DCMultiPagina As Boolean, ByVal LeerCB As Boolean, ByVal Multistream As Boolean, ByVal BlankPage As String, ByVal AplicacionID As Integer, ByVal TipoArchivo As String, ByVal Profundidad As String, ByVal Compresion As String, ByVal Extension As String, ByVal TipoArchivoS2 As String, ByVal ProfundidadS2 As String, ByVal CompresionS2 As String, ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        ' Forwards all 21 values with Nothing as userState.
        Me.Set_Cfg_EdigACAsync(IDreg, EdigID, ProyectoID, TipoLoteID, Modelo, CfgEscaner, DobleCara, DCMultiPagina, LeerCB, Multistream, BlankPage, AplicacionID, TipoArchivo, Profundidad, Compresion, Extension, TipoArchivoS2, ProfundidadS2, CompresionS2, ptTicket, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub Set_Cfg_EdigACAsync(ByVal IDreg As Integer, ByVal EdigID As Integer, ByVal ProyectoID As Integer, ByVal TipoLoteID As Integer, ByVal Modelo As String, ByVal CfgEscaner As String, ByVal DobleCara As Boolean, ByVal DCMultiPagina As Boolean, ByVal LeerCB As Boolean, ByVal Multistream As Boolean, ByVal BlankPage As String, ByVal AplicacionID As Integer, ByVal TipoArchivo As String, ByVal Profundidad As String, ByVal Compresion As String, ByVal Extension As String, ByVal TipoArchivoS2 As String, ByVal ProfundidadS2 As String, ByVal CompresionS2 As String, ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.Set_Cfg_EdigACOperationCompleted Is Nothing) Then
            Me.Set_Cfg_EdigACOperationCompleted = AddressOf Me.OnSet_Cfg_EdigACOperationCompleted
        End If
        ' Uses the same 21-item order as the blocking call. The stored delegate runs once the
        ' reply or an error arrives, and its handler raises Set_Cfg_EdigACCompleted.
        Me.InvokeAsync("Set_Cfg_EdigAC", New Object() {IDreg, EdigID, ProyectoID, TipoLoteID, Modelo, CfgEscaner, DobleCara, DCMultiPagina, LeerCB, Multistream, BlankPage, AplicacionID, TipoArchivo, Profundidad, Compresion, Extension, TipoArchivoS2, ProfundidadS2, CompresionS2, ptTicket, pRespuesta}, Me.Set_Cfg_EdigACOperationCompleted, userState)
    End Sub
    
    Private Sub OnSet_Cfg_EdigACOperationCompleted(ByVal arg As Object)
        If (Not (Me.Set_Cfg_EdigACCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event arguments receive the raw results array, whose slot 0 is the DataSet and
            ' whose slots 1 and 2 are the returned ticket and response.
            RaiseEvent Set_Cfg_EdigACCompleted(Me, New Set_Cfg_EdigACCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reads one named setting by section (Seccion) and key (Llave), together with application and
    ''' version numbers, and returns it as a String. AplicacionID and the three version values are
    ''' Long, while AppID and PermisoID are Integer, and the serializer writes each value using its
    ''' declared type.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/GetSetting", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSetting(ByVal AplicacionID As Long, ByVal Version As Long, ByVal VersionMayor As Long, ByVal VersionMenor As Long, ByVal Seccion As String, ByVal Llave As String, ByVal AppID As Integer, ByVal PermisoID As Integer, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As String
        ' Ten items go out, with the ticket at index 8 and the response at index 9; the reply
        ' still returns them at slots 1 and 2.
        Dim results() As Object = Me.Invoke("GetSetting", New Object() {AplicacionID, Version, VersionMayor, VersionMenor, Seccion, Llave, AppID, PermisoID, ptTicket, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' A reply with no value converts to Nothing, not to an empty string.
        Return CType(results(0),String)
    End Function
    
    Public Function BeginGetSetting(ByVal AplicacionID As Long, ByVal Version As Long, ByVal VersionMayor As Long, ByVal VersionMenor As Long, ByVal Seccion As String, ByVal Llave As String, ByVal AppID As Integer, ByVal PermisoID As Integer, ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns as soon as the request is queued. EndGetSetting must be called with the returned
        ' IAsyncResult to obtain the string.
        Return Me.BeginInvoke("GetSetting", New Object() {AplicacionID, Version, VersionMayor, VersionMenor, Seccion, Llave, AppID, PermisoID, ptTicket, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndGetSetting(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetSettingAsync(ByVal AplicacionID As Long, ByVal Version As Long, ByVal VersionMayor As Long, ByVal VersionMenor As Long, ByVal Seccion As String, ByVal Llave As String, ByVal AppID As Integer, ByVal PermisoID As Integer, ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        ' Forwards the call with Nothing as userState.
        Me.GetSettingAsync(AplicacionID, Version, VersionMayor, VersionMenor, Seccion, Llave, AppID, PermisoID, ptTicket, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub GetSettingAsync(ByVal AplicacionID As Long, ByVal Version As Long, ByVal VersionMayor As Long, ByVal VersionMenor As Long, ByVal Seccion As String, ByVal Llave As String, ByVal AppID As Integer, ByVal PermisoID As Integer, ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.GetSettingOperationCompleted Is Nothing) Then
            Me.GetSettingOperationCompleted = AddressOf Me.OnGetSettingOperationCompleted
        End If
        ' The stored delegate is shared by every GetSettingAsync call on this instance, and
        ' userState is what tells their completions apart.
        Me.InvokeAsync("GetSetting", New Object() {AplicacionID, Version, VersionMayor, VersionMenor, Seccion, Llave, AppID, PermisoID, ptTicket, pRespuesta}, Me.GetSettingOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSettingOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSettingCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSettingCompleted(Me, New GetSettingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Looks up an integer identifier from the name in sNombre, scoped by AplicacionID and
    ''' PermisoID.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/Get_EdigId", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Get_EdigId(ByVal sNombre As String, ByVal AplicacionID As Integer, ByVal PermisoID As Integer, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As Integer
        Dim results() As Object = Me.Invoke("Get_EdigId", New Object() {sNombre, AplicacionID, PermisoID, ptTicket, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' Visual Basic converts Nothing to 0 for Integer, so a reply without a value is
        ' indistinguishable from the server returning 0.
        Return CType(results(0),Integer)
    End Function
    
    Public Function BeginGet_EdigId(ByVal sNombre As String, ByVal AplicacionID As Integer, ByVal PermisoID As Integer, ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the name lookup; EndGet_EdigId turns the reply into the Integer and the
        ' two ByRef values.
        Return Me.BeginInvoke("Get_EdigId", New Object() {sNombre, AplicacionID, PermisoID, ptTicket, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndGet_EdigId(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As Integer
        ' EndInvoke rethrows any request failure before the Integer conversion is reached.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub Get_EdigIdAsync(ByVal sNombre As String, ByVal AplicacionID As Integer, ByVal PermisoID As Integer, ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        Me.Get_EdigIdAsync(sNombre, AplicacionID, PermisoID, ptTicket, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub Get_EdigIdAsync(ByVal sNombre As String, ByVal AplicacionID As Integer, ByVal PermisoID As Integer, ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.Get_EdigIdOperationCompleted Is Nothing) Then
            Me.Get_EdigIdOperationCompleted = AddressOf Me.OnGet_EdigIdOperationCompleted
        End If
        ' The name, application and permission values are sent first, followed by the ticket and
        ' response, matching the blocking form's order.
        Me.InvokeAsync("Get_EdigId", New Object() {sNombre, AplicacionID, PermisoID, ptTicket, pRespuesta}, Me.Get_EdigIdOperationCompleted, userState)
    End Sub
    
    Private Sub OnGet_EdigIdOperationCompleted(ByVal arg As Object)
        If (Not (Me.Get_EdigIdCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Get_EdigIdCompletedEventArgs receives the raw results, with the identifier at slot
            ' 0.
            RaiseEvent Get_EdigIdCompleted(Me, New Get_EdigIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Get_Proy_Cfg, Get_TipoLote_Cfg, Get_Cfg_CBEdig and Get_Tipos_Doc share the same signature
    ''' (ticket, ProyectoID, AplicacionID, response) and differ only in the operation name. To add
    ''' another operation of this kind, change the name in the attribute and in every Invoke,
    ''' BeginInvoke and InvokeAsync call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/Get_Proy_Cfg", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Get_Proy_Cfg(ByRef ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' The ticket at index 0 and the response at index 3 are sent with the request, and the
        ' server's versions replace them from slots 1 and 2.
        Dim results() As Object = Me.Invoke("Get_Proy_Cfg", New Object() {ptTicket, ProyectoID, AplicacionID, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginGet_Proy_Cfg(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Passing the ticket and response by value means the caller's variables keep their old
        ' values until EndGet_Proy_Cfg is called.
        Return Me.BeginInvoke("Get_Proy_Cfg", New Object() {ptTicket, ProyectoID, AplicacionID, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndGet_Proy_Cfg(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub Get_Proy_CfgAsync(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal pRespuesta As Respuesta)
        Me.Get_Proy_CfgAsync(ptTicket, ProyectoID, AplicacionID, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub Get_Proy_CfgAsync(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' The completion delegate is stored once and reused by later Get_Proy_CfgAsync calls on
        ' this instance.
        If (Me.Get_Proy_CfgOperationCompleted Is Nothing) Then
            Me.Get_Proy_CfgOperationCompleted = AddressOf Me.OnGet_Proy_CfgOperationCompleted
        End If
        Me.InvokeAsync("Get_Proy_Cfg", New Object() {ptTicket, ProyectoID, AplicacionID, pRespuesta}, Me.Get_Proy_CfgOperationCompleted, userState)
    End Sub
    
    Private Sub OnGet_Proy_CfgOperationCompleted(ByVal arg As Object)
        ' Skips raising Get_Proy_CfgCompleted when no handler is attached.
        If (Not (Me.Get_Proy_CfgCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Get_Proy_CfgCompleted(Me, New Get_Proy_CfgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same request and reply layout as Get_Proy_Cfg, sent under the Get_TipoLote_Cfg operation
    ''' name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/Get_TipoLote_Cfg", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Get_TipoLote_Cfg(ByRef ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("Get_TipoLote_Cfg", New Object() {ptTicket, ProyectoID, AplicacionID, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginGet_TipoLote_Cfg(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Must be paired with EndGet_TipoLote_Cfg, which reads the DataSet and the two ByRef
        ' values from the reply.
        Return Me.BeginInvoke("Get_TipoLote_Cfg", New Object() {ptTicket, ProyectoID, AplicacionID, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndGet_TipoLote_Cfg(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' EndInvoke blocks until the reply arrives and rethrows any failure, so the ticket and
        ' response are assigned only on success.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub Get_TipoLote_CfgAsync(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal pRespuesta As Respuesta)
        Me.Get_TipoLote_CfgAsync(ptTicket, ProyectoID, AplicacionID, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub Get_TipoLote_CfgAsync(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Stores the completion delegate once, after which every Get_TipoLote_CfgAsync call on
        ' this instance reuses it.
        If (Me.Get_TipoLote_CfgOperationCompleted Is Nothing) Then
            Me.Get_TipoLote_CfgOperationCompleted = AddressOf Me.OnGet_TipoLote_CfgOperationCompleted
        End If
        Me.InvokeAsync("Get_TipoLote_Cfg", New Object() {ptTicket, ProyectoID, AplicacionID, pRespuesta}, Me.Get_TipoLote_CfgOperationCompleted, userState)
    End Sub
    
    Private Sub OnGet_TipoLote_CfgOperationCompleted(ByVal arg As Object)
        If (Not (Me.Get_TipoLote_CfgCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Errors and cancellation reach handlers through the event arguments rather than as
            ' exceptions on the calling thread.
            RaiseEvent Get_TipoLote_CfgCompleted(Me, New Get_TipoLote_CfgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same layout again under the Get_Cfg_CBEdig operation name; the returned DataSet can be
    ''' Nothing if the reply carries none.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/Get_Cfg_CBEdig", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Get_Cfg_CBEdig(ByRef ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("Get_Cfg_CBEdig", New Object() {ptTicket, ProyectoID, AplicacionID, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginGet_Cfg_CBEdig(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The IAsyncResult returned here is the only way to collect the reply, by passing it to
        ' EndGet_Cfg_CBEdig.
        Return Me.BeginInvoke("Get_Cfg_CBEdig", New Object() {ptTicket, ProyectoID, AplicacionID, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndGet_Cfg_CBEdig(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Uses the same reply unpacking as the blocking form: the DataSet at slot 0, and the
        ' ticket and response at slots 1 and 2.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub Get_Cfg_CBEdigAsync(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal pRespuesta As Respuesta)
        Me.Get_Cfg_CBEdigAsync(ptTicket, ProyectoID, AplicacionID, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub Get_Cfg_CBEdigAsync(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.Get_Cfg_CBEdigOperationCompleted Is Nothing) Then
            Me.Get_Cfg_CBEdigOperationCompleted = AddressOf Me.OnGet_Cfg_CBEdigOperationCompleted
        End If
        ' The array order must stay the same as in the blocking form, because parameters are
        ' matched by position.
        Me.InvokeAsync("Get_Cfg_CBEdig", New Object() {ptTicket, ProyectoID, AplicacionID, pRespuesta}, Me.Get_Cfg_CBEdigOperationCompleted, userState)
    End Sub
    
    Private Sub OnGet_Cfg_CBEdigOperationCompleted(ByVal arg As Object)
        If (Not (Me.Get_Cfg_CBEdigCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' With no subscriber to Get_Cfg_CBEdigCompleted, the reply is discarded.
            RaiseEvent Get_Cfg_CBEdigCompleted(Me, New Get_Cfg_CBEdigCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Retrieves document types for a project and application, using the same four-parameter layout
    ''' shared by the other project-scoped queries.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/Get_Tipos_Doc", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Get_Tipos_Doc(ByRef ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("Get_Tipos_Doc", New Object() {ptTicket, ProyectoID, AplicacionID, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginGet_Tipos_Doc(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the document-type query without blocking; pair it with EndGet_Tipos_Doc.
        Return Me.BeginInvoke("Get_Tipos_Doc", New Object() {ptTicket, ProyectoID, AplicacionID, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndGet_Tipos_Doc(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Any fault from the service is rethrown by EndInvoke here, so the ByRef arguments keep
        ' their previous values on failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub Get_Tipos_DocAsync(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal pRespuesta As Respuesta)
        Me.Get_Tipos_DocAsync(ptTicket, ProyectoID, AplicacionID, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub Get_Tipos_DocAsync(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        If (Me.Get_Tipos_DocOperationCompleted Is Nothing) Then
            Me.Get_Tipos_DocOperationCompleted = AddressOf Me.OnGet_Tipos_DocOperationCompleted
        End If
        ' The event-based call reuses the stored delegate, and its result arrives through
        ' Get_Tipos_DocCompleted.
        Me.InvokeAsync("Get_Tipos_Doc", New Object() {ptTicket, ProyectoID, AplicacionID, pRespuesta}, Me.Get_Tipos_DocOperationCompleted, userState)
    End Sub
    
    Private Sub OnGet_Tipos_DocOperationCompleted(ByVal arg As Object)
        If (Not (Me.Get_Tipos_DocCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, error, cancellation flag and userState are passed through unchanged to the
            ' typed event arguments.
            RaiseEvent Get_Tipos_DocCompleted(Me, New Get_Tipos_DocCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
