' Client-side proxy for a SOAP web service covering agents, agent groups, certificate listings and
' records handled through an OperacionesABC value, built on SoapHttpClientProtocol. Each operation
' is exposed up to three ways: a blocking call through Invoke, a Begin/End pair over BeginInvoke
' and EndInvoke, and an event-based Async method whose private completion handler raises a typed
' Completed event. Every call sends the IDTicket and a Respuesta, and the service hands both back,
' so blocking and End callers get the refreshed values through ByRef parameters. Async callers
' receive the same data only inside the event arguments.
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
    Public Function BeginGetAgente(ByVal ptTicket As IDTicket, ByVal AgenteGrupoAdminID As Integer, ByVal AgenteID As Integer, ByVal CertKeyID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the request without blocking and returns the IAsyncResult that must later be
        ' passed to EndGetAgente. The operation is looked up by the string name, so it must match
        ' a method of this class that carries the SOAP attributes. The array must list the
        ' arguments in that method's parameter order.
        Return Me.BeginInvoke("GetAgente", New Object() {ptTicket, AgenteGrupoAdminID, AgenteID, CertKeyID, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetAgente(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' EndInvoke waits for the call started by BeginGetAgente to finish and rethrows any SOAP
        ' fault or transport error here. The returned array holds the return value at index 0,
        ' then each ByRef parameter in declaration order.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Index 1 is the ticket and index 2 the Respuesta because those are the only two ByRef
        ' parameters of the operation, in that order.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAgenteAsync(ByVal ptTicket As IDTicket, ByVal AgenteGrupoAdminID As Integer, ByVal AgenteID As Integer, ByVal CertKeyID As Integer, ByVal pRespuesta As Respuesta)
        ' Passes Nothing as userState, so a completion from this overload carries no caller token
        ' to tell it apart from other pending GetAgente calls.
        Me.GetAgenteAsync(ptTicket, AgenteGrupoAdminID, AgenteID, CertKeyID, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAgenteAsync(ByVal ptTicket As IDTicket, ByVal AgenteGrupoAdminID As Integer, ByVal AgenteID As Integer, ByVal CertKeyID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' The completion delegate is created on the first asynchronous call and reused afterwards
        ' instead of being allocated for every request.
        If (Me.GetAgenteOperationCompleted Is Nothing) Then
            Me.GetAgenteOperationCompleted = AddressOf Me.OnGetAgenteOperationCompleted
        End If
        ' Returns at once. The reply is delivered to the delegate above, and userState travels
        ' through unchanged to the Completed event.
        Me.InvokeAsync("GetAgente", New Object() {ptTicket, AgenteGrupoAdminID, AgenteID, CertKeyID, pRespuesta}, Me.GetAgenteOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when an asynchronous GetAgente finishes. It turns the untyped argument into the typed
    ''' event arguments that expose the DataSet, the error, the cancel flag and the userState.
    ''' </summary>
    Private Sub OnGetAgenteOperationCompleted(ByVal arg As Object)
        ' When no handler is attached to GetAgenteCompleted, the reply, including any error, is
        ' dropped without notice.
        If (Not (Me.GetAgenteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' invokeArgs.Results is the same array layout EndInvoke returns, so the typed args
            ' read the DataSet at index 0 and the updated ticket and Respuesta after it.
            RaiseEvent GetAgenteCompleted(Me, New GetAgenteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/AGENTEGRUPOABC", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AGENTEGRUPOABC(ByRef ptTicket As IDTicket, ByVal Tipo As Integer, ByVal AgenteID As Integer, ByVal AgenteGrupoAdminID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Blocks the calling thread until the service replies. Tipo travels only to the service,
        ' since it is ByVal; its meaning is not defined in this class.
        Dim results() As Object = Me.Invoke("AGENTEGRUPOABC", New Object() {ptTicket, Tipo, AgenteID, AgenteGrupoAdminID, pRespuesta})
        ' Only ptTicket and pRespuesta are ByRef, so the reply array has three entries: DataSet,
        ' ticket, Respuesta.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginAGENTEGRUPOABC(ByVal ptTicket As IDTicket, ByVal Tipo As Integer, ByVal AgenteID As Integer, ByVal AgenteGrupoAdminID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array order must follow AGENTEGRUPOABC's parameters exactly, Tipo, AgenteID then
        ' AgenteGrupoAdminID, or the wrong values are serialized into the wrong elements.
        Return Me.BeginInvoke("AGENTEGRUPOABC", New Object() {ptTicket, Tipo, AgenteID, AgenteGrupoAdminID, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAGENTEGRUPOABC(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Calling this before the request finishes blocks until it does. A failed call throws here
        ' rather than in BeginAGENTEGRUPOABC.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AGENTEGRUPOABCAsync(ByVal ptTicket As IDTicket, ByVal Tipo As Integer, ByVal AgenteID As Integer, ByVal AgenteGrupoAdminID As Integer, ByVal pRespuesta As Respuesta)
        ' Forwards with a Nothing userState to the overload that does the work.
        Me.AGENTEGRUPOABCAsync(ptTicket, Tipo, AgenteID, AgenteGrupoAdminID, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AGENTEGRUPOABCAsync(ByVal ptTicket As IDTicket, ByVal Tipo As Integer, ByVal AgenteID As Integer, ByVal AgenteGrupoAdminID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Same lazy creation of the completion delegate as the other operations, so every
        ' AGENTEGRUPOABC call shares one delegate instance.
        If (Me.AGENTEGRUPOABCOperationCompleted Is Nothing) Then
            Me.AGENTEGRUPOABCOperationCompleted = AddressOf Me.OnAGENTEGRUPOABCOperationCompleted
        End If
        ' The ticket and Respuesta are passed ByVal here, so the caller's variables are not
        ' updated. Updated copies come back only through AGENTEGRUPOABCCompletedEventArgs.
        Me.InvokeAsync("AGENTEGRUPOABC", New Object() {ptTicket, Tipo, AgenteID, AgenteGrupoAdminID, pRespuesta}, Me.AGENTEGRUPOABCOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for AGENTEGRUPOABCAsync.
    ''' </summary>
    Private Sub OnAGENTEGRUPOABCOperationCompleted(ByVal arg As Object)
        ' Without subscribers the result is discarded.
        If (Not (Me.AGENTEGRUPOABCCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The original userState is copied into the event args so a handler can match the
            ' reply to the call that started it.
            RaiseEvent AGENTEGRUPOABCCompleted(Me, New AGENTEGRUPOABCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/SetAgenteXGrupo", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetAgenteXGrupo(ByRef ptTicket As IDTicket, ByVal Tipo As Integer, ByVal AgenteID As Integer, ByVal AgenteDescripcion As String, ByVal CertKeyID As Integer, ByVal AgenteGrupoAdminID As Integer, ByVal CertKeyGrupoAdminID As Integer, ByVal CerBytes As String, ByVal KeyBytes As String, ByVal IuserName As String, ByVal InternetPwd As String, ByVal KeyPwd As String, ByVal EMail As String, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Fourteen values are sent in a fixed order. The certificate and key contents (CerBytes,
        ' KeyBytes) and the user, internet and key passwords are carried as plain string elements
        ' of the message, with no transformation by this proxy.
        Dim results() As Object = Me.Invoke("SetAgenteXGrupo", New Object() {ptTicket, Tipo, AgenteID, AgenteDescripcion, CertKeyID, AgenteGrupoAdminID, CertKeyGrupoAdminID, CerBytes, KeyBytes, IuserName, InternetPwd, KeyPwd, EMail, pRespuesta})
        ' Even with fourteen parameters, only ptTicket and pRespuesta are ByRef, so the reply
        ' holds just the DataSet at 0, the ticket at 1 and the Respuesta at 2.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginSetAgenteXGrupo(ByVal ptTicket As IDTicket, ByVal Tipo As Integer, ByVal AgenteID As Integer, ByVal AgenteDescripcion As String, ByVal CertKeyID As Integer, ByVal AgenteGrupoAdminID As Integer, ByVal CertKeyGrupoAdminID As Integer, ByVal CerBytes As String, ByVal KeyBytes As String, ByVal IuserName As String, ByVal InternetPwd As String, ByVal KeyPwd As String, ByVal EMail As String, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument array here must stay identical in length and order to the one in
        ' SetAgenteXGrupo. Adding a parameter to one requires the same change in the Begin and
        ' Async versions.
        Return Me.BeginInvoke("SetAgenteXGrupo", New Object() {ptTicket, Tipo, AgenteID, AgenteDescripcion, CertKeyID, AgenteGrupoAdminID, CertKeyGrupoAdminID, CerBytes, KeyBytes, IuserName, InternetPwd, KeyPwd, EMail, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSetAgenteXGrupo(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Unpacks the reply exactly as the blocking SetAgenteXGrupo does, so both paths give
        ' callers the same ticket, Respuesta and DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetAgenteXGrupoAsync(ByVal ptTicket As IDTicket, ByVal Tipo As Integer, ByVal AgenteID As Integer, ByVal AgenteDescripcion As String, ByVal CertKeyID As Integer, ByVal AgenteGrupoAdminID As Integer, ByVal CertKeyGrupoAdminID As Integer, ByVal CerBytes As String, ByVal KeyBytes As String, ByVal IuserName As String, ByVal InternetPwd As String, ByVal KeyPwd As String, ByVal EMail As String, ByVal pRespuesta As Respuesta)
        ' Convenience overload with no userState.
        Me.SetAgenteXGrupoAsync(ptTicket, Tipo, AgenteID, AgenteDescripcion, CertKeyID, AgenteGrupoAdminID, CertKeyGrupoAdminID, CerBytes, KeyBytes, IuserName, InternetPwd, KeyPwd, EMail, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetAgenteXGrupoAsync(ByVal ptTicket As IDTicket, ByVal Tipo As Integer, ByVal AgenteID As Integer, ByVal AgenteDescripcion As String, ByVal CertKeyID As Integer, ByVal AgenteGrupoAdminID As Integer, ByVal CertKeyGrupoAdminID As Integer, ByVal CerBytes As String, ByVal KeyBytes As String, ByVal IuserName As String, ByVal InternetPwd As String, ByVal KeyPwd As String, ByVal EMail As String, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Creates the SetAgenteXGrupo completion delegate once and keeps it for later calls.
        If (Me.SetAgenteXGrupoOperationCompleted Is Nothing) Then
            Me.SetAgenteXGrupoOperationCompleted = AddressOf Me.OnSetAgenteXGrupoOperationCompleted
        End If
        ' Issues the request in the background. The reply, or the error, reaches the caller only
        ' through SetAgenteXGrupoCompleted.
        Me.InvokeAsync("SetAgenteXGrupo", New Object() {ptTicket, Tipo, AgenteID, AgenteDescripcion, CertKeyID, AgenteGrupoAdminID, CertKeyGrupoAdminID, CerBytes, KeyBytes, IuserName, InternetPwd, KeyPwd, EMail, pRespuesta}, Me.SetAgenteXGrupoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the framework's completion data into SetAgenteXGrupoCompletedEventArgs.
    ''' </summary>
    Private Sub OnSetAgenteXGrupoOperationCompleted(ByVal arg As Object)
        ' Skips building the event args when nothing listens, which also means errors go unseen.
        If (Not (Me.SetAgenteXGrupoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetAgenteXGrupoCompleted(Me, New SetAgenteXGrupoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/GetAgenteXGrupo", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAgenteXGrupo(ByRef ptTicket As IDTicket, ByVal AgenteGrupoAdminID As Integer, ByVal AgenteID As Integer, ByVal CertKeyID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' The parameter order here, AgenteGrupoAdminID, AgenteID, CertKeyID, is the order the
        ' wrapped request element is built in. Reordering the signature changes the message sent.
        Dim results() As Object = Me.Invoke("GetAgenteXGrupo", New Object() {ptTicket, AgenteGrupoAdminID, AgenteID, CertKeyID, pRespuesta})
        ' Returns the refreshed ticket and Respuesta to the caller before handing back the
        ' DataSet.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetAgenteXGrupo(ByVal ptTicket As IDTicket, ByVal AgenteGrupoAdminID As Integer, ByVal AgenteID As Integer, ByVal CertKeyID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts GetAgenteXGrupo in the background. The returned IAsyncResult must be handed to
        ' EndGetAgenteXGrupo.
        Return Me.BeginInvoke("GetAgenteXGrupo", New Object() {ptTicket, AgenteGrupoAdminID, AgenteID, CertKeyID, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetAgenteXGrupo(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Blocks until the pending call completes, then unpacks the same three-slot reply array as
        ' the synchronous path.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAgenteXGrupoAsync(ByVal ptTicket As IDTicket, ByVal AgenteGrupoAdminID As Integer, ByVal AgenteID As Integer, ByVal CertKeyID As Integer, ByVal pRespuesta As Respuesta)
        ' No-userState overload.
        Me.GetAgenteXGrupoAsync(ptTicket, AgenteGrupoAdminID, AgenteID, CertKeyID, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAgenteXGrupoAsync(ByVal ptTicket As IDTicket, ByVal AgenteGrupoAdminID As Integer, ByVal AgenteID As Integer, ByVal CertKeyID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' The delegate is built on first use only.
        If (Me.GetAgenteXGrupoOperationCompleted Is Nothing) Then
            Me.GetAgenteXGrupoOperationCompleted = AddressOf Me.OnGetAgenteXGrupoOperationCompleted
        End If
        ' The ByVal ticket here is sent but never overwritten; the event args carry the updated
        ' one.
        Me.InvokeAsync("GetAgenteXGrupo", New Object() {ptTicket, AgenteGrupoAdminID, AgenteID, CertKeyID, pRespuesta}, Me.GetAgenteXGrupoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raised from the completion of GetAgenteXGrupoAsync.
    ''' </summary>
    Private Sub OnGetAgenteXGrupoOperationCompleted(ByVal arg As Object)
        ' A missing handler means the returned DataSet is discarded.
        If (Not (Me.GetAgenteXGrupoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAgenteXGrupoCompleted(Me, New GetAgenteXGrupoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/GetAllCertsXSelection", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAllCertsXSelection(ByRef ptTicket As IDTicket, ByVal CreatedBy As Long, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' CreatedBy is a Long, so it is serialized as a 64-bit integer, unlike the Integer IDs of
        ' the other operations.
        Dim results() As Object = Me.Invoke("GetAllCertsXSelection", New Object() {ptTicket, CreatedBy, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetAllCertsXSelection(ByVal ptTicket As IDTicket, ByVal CreatedBy As Long, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Three arguments only: ticket, CreatedBy and Respuesta, in that order.
        Return Me.BeginInvoke("GetAllCertsXSelection", New Object() {ptTicket, CreatedBy, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetAllCertsXSelection(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Reply layout: DataSet at 0, ticket at 1, Respuesta at 2.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAllCertsXSelectionAsync(ByVal ptTicket As IDTicket, ByVal CreatedBy As Long, ByVal pRespuesta As Respuesta)
        ' Forwards with userState set to Nothing.
        Me.GetAllCertsXSelectionAsync(ptTicket, CreatedBy, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAllCertsXSelectionAsync(ByVal ptTicket As IDTicket, ByVal CreatedBy As Long, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' First call wires the completion delegate; later calls reuse it.
        If (Me.GetAllCertsXSelectionOperationCompleted Is Nothing) Then
            Me.GetAllCertsXSelectionOperationCompleted = AddressOf Me.OnGetAllCertsXSelectionOperationCompleted
        End If
        ' Non-blocking. Completion is reported through GetAllCertsXSelectionCompleted.
        Me.InvokeAsync("GetAllCertsXSelection", New Object() {ptTicket, CreatedBy, pRespuesta}, Me.GetAllCertsXSelectionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the completion data in GetAllCertsXSelectionCompletedEventArgs for subscribers.
    ''' </summary>
    Private Sub OnGetAllCertsXSelectionOperationCompleted(ByVal arg As Object)
        ' Nothing is raised, and the result is lost, if no handler is attached.
        If (Not (Me.GetAllCertsXSelectionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAllCertsXSelectionCompleted(Me, New GetAllCertsXSelectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColDom", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColDom(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' ColDom takes no data beyond the ticket and Respuesta. The request carries only those
        ' two, and the same two come back at indexes 1 and 2 after the DataSet.
        Dim results() As Object = Me.Invoke("ColDom", New Object() {ptTicket, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginColDom(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts ColDom in the background with just the ticket and Respuesta.
        Return Me.BeginInvoke("ColDom", New Object() {ptTicket, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndColDom(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Waits for and unpacks the ColDom reply, rethrowing any fault raised by the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ColDomAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        ' No-userState overload of ColDomAsync.
        Me.ColDomAsync(ptTicket, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ColDomAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Lazy one-time creation of the ColDom completion delegate.
        If (Me.ColDomOperationCompleted Is Nothing) Then
            Me.ColDomOperationCompleted = AddressOf Me.OnColDomOperationCompleted
        End If
        ' The reply reaches the caller only via ColDomCompleted.
        Me.InvokeAsync("ColDom", New Object() {ptTicket, pRespuesta}, Me.ColDomOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds ColDomCompletedEventArgs from the framework's completion data.
    ''' </summary>
    Private Sub OnColDomOperationCompleted(ByVal arg As Object)
        ' Without subscribers the reply is ignored.
        If (Not (Me.ColDomCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ColDomCompleted(Me, New ColDomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ABC_Domicilio", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ABC_Domicilio(ByRef ptTicket As IDTicket, ByRef pDomicilio As Domicilio, ByVal poperABC As OperacionesABC, ByRef pRespuesta As Respuesta) As Integer
        ' Returns an Integer rather than a DataSet. pDomicilio is ByRef, so the service can send
        ' back a modified Domicilio, for example one completed by the server after the operation
        ' chosen by poperABC.
        Dim results() As Object = Me.Invoke("ABC_Domicilio", New Object() {ptTicket, pDomicilio, poperABC, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        ' Because pDomicilio sits between the ticket and poperABC, the reply grows to four slots:
        ' Integer at 0, ticket at 1, Domicilio at 2, Respuesta at 3. poperABC is ByVal and takes
        ' no slot.
        pDomicilio = CType(results(2),Domicilio)
        pRespuesta = CType(results(3),Respuesta)
        ' CType unboxes the Integer return value found at index 0.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Function BeginABC_Domicilio(ByVal ptTicket As IDTicket, ByVal pDomicilio As Domicilio, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same four-argument order as ABC_Domicilio: ticket, Domicilio, operation, Respuesta.
        Return Me.BeginInvoke("ABC_Domicilio", New Object() {ptTicket, pDomicilio, poperABC, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndABC_Domicilio(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pDomicilio As Domicilio, ByRef pRespuesta As Respuesta) As Integer
        ' Mirrors the synchronous unpacking, so the Domicilio at index 2 replaces the caller's
        ' variable.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pDomicilio = CType(results(2),Domicilio)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ABC_DomicilioAsync(ByVal ptTicket As IDTicket, ByVal pDomicilio As Domicilio, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta)
        ' No-userState overload.
        Me.ABC_DomicilioAsync(ptTicket, pDomicilio, poperABC, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ABC_DomicilioAsync(ByVal ptTicket As IDTicket, ByVal pDomicilio As Domicilio, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Creates the ABC_Domicilio completion delegate once.
        If (Me.ABC_DomicilioOperationCompleted Is Nothing) Then
            Me.ABC_DomicilioOperationCompleted = AddressOf Me.OnABC_DomicilioOperationCompleted
        End If
        ' Here pDomicilio is ByVal, so the caller's object variable is not reassigned; the
        ' server's Domicilio arrives only in the Completed event args.
        Me.InvokeAsync("ABC_Domicilio", New Object() {ptTicket, pDomicilio, poperABC, pRespuesta}, Me.ABC_DomicilioOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns completion data into ABC_DomicilioCompletedEventArgs.
    ''' </summary>
    Private Sub OnABC_DomicilioOperationCompleted(ByVal arg As Object)
        ' No handler means the outcome is lost.
        If (Not (Me.ABC_DomicilioCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ABC_DomicilioCompleted(Me, New ABC_DomicilioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ABC_DynamicUsr", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ABC_DynamicUsr(ByRef ptTicket As IDTicket, ByRef pDynamicUsr As DynamicUsr, ByVal poperABC As OperacionesABC, ByRef pRespuesta As Respuesta, ByVal sDescripcion As String) As Integer
        ' sDescripcion comes after pRespuesta in the signature and is ByVal. It is sent last in
        ' the request but has no slot in the reply, which still has four entries.
        Dim results() As Object = Me.Invoke("ABC_DynamicUsr", New Object() {ptTicket, pDynamicUsr, poperABC, pRespuesta, sDescripcion})
        ptTicket = CType(results(1),IDTicket)
        ' Index 2 holds the DynamicUsr the service returned; it replaces the caller's object.
        pDynamicUsr = CType(results(2),DynamicUsr)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Function BeginABC_DynamicUsr(ByVal ptTicket As IDTicket, ByVal pDynamicUsr As DynamicUsr, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' sDescripcion must stay the fifth element, matching ABC_DynamicUsr's parameter order.
        Return Me.BeginInvoke("ABC_DynamicUsr", New Object() {ptTicket, pDynamicUsr, poperABC, pRespuesta, sDescripcion}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndABC_DynamicUsr(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pDynamicUsr As DynamicUsr, ByRef pRespuesta As Respuesta) As Integer
        ' Unpacks Integer, ticket, DynamicUsr and Respuesta in reply order.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pDynamicUsr = CType(results(2),DynamicUsr)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ABC_DynamicUsrAsync(ByVal ptTicket As IDTicket, ByVal pDynamicUsr As DynamicUsr, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String)
        ' Forwards to the full overload with no userState.
        Me.ABC_DynamicUsrAsync(ptTicket, pDynamicUsr, poperABC, pRespuesta, sDescripcion, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ABC_DynamicUsrAsync(ByVal ptTicket As IDTicket, ByVal pDynamicUsr As DynamicUsr, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String, ByVal userState As Object)
        ' Lazy one-time delegate creation for ABC_DynamicUsr.
        If (Me.ABC_DynamicUsrOperationCompleted Is Nothing) Then
            Me.ABC_DynamicUsrOperationCompleted = AddressOf Me.OnABC_DynamicUsrOperationCompleted
        End If
        ' Non-blocking. The updated DynamicUsr is available only from ABC_DynamicUsrCompleted.
        Me.InvokeAsync("ABC_DynamicUsr", New Object() {ptTicket, pDynamicUsr, poperABC, pRespuesta, sDescripcion}, Me.ABC_DynamicUsrOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the completion data in ABC_DynamicUsrCompletedEventArgs.
    ''' </summary>
    Private Sub OnABC_DynamicUsrOperationCompleted(ByVal arg As Object)
        ' Without subscribers, results and errors are discarded.
        If (Not (Me.ABC_DynamicUsrCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ABC_DynamicUsrCompleted(Me, New ABC_DynamicUsrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ABC_Identificador_sistema", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ABC_Identificador_sistema(ByRef ptTicket As IDTicket, ByRef pIdentificador_sistema As Identificador_sistema, ByVal poperABC As OperacionesABC, ByRef pRespuesta As Respuesta) As Integer
        ' Same shape as ABC_Domicilio: an Integer result, with the Identificador_sistema object
        ' passed ByRef so the server's version replaces the caller's.
        Dim results() As Object = Me.Invoke("ABC_Identificador_sistema", New Object() {ptTicket, pIdentificador_sistema, poperABC, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        ' Slot 2 is the returned Identificador_sistema, placed between the ticket and the
        ' Respuesta because of the parameter order.
        pIdentificador_sistema = CType(results(2),Identificador_sistema)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Function BeginABC_Identificador_sistema(ByVal ptTicket As IDTicket, ByVal pIdentificador_sistema As Identificador_sistema, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Arguments go in the order ticket, Identificador_sistema, operation, Respuesta.
        Return Me.BeginInvoke("ABC_Identificador_sistema", New Object() {ptTicket, pIdentificador_sistema, poperABC, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndABC_Identificador_sistema(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pIdentificador_sistema As Identificador_sistema, ByRef pRespuesta As Respuesta) As Integer
        ' Waits for the reply and unpacks its four slots.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pIdentificador_sistema = CType(results(2),Identificador_sistema)
        pRespuesta = CType(results(3),Respuesta)
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ABC_Identificador_sistemaAsync(ByVal ptTicket As IDTicket, ByVal pIdentificador_sistema As Identificador_sistema, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta)
        ' No-userState overload.
        Me.ABC_Identificador_sistemaAsync(ptTicket, pIdentificador_sistema, poperABC, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ABC_Identificador_sistemaAsync(ByVal ptTicket As IDTicket, ByVal pIdentificador_sistema As Identificador_sistema, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' The delegate is created on the first asynchronous call.
        If (Me.ABC_Identificador_sistemaOperationCompleted Is Nothing) Then
            Me.ABC_Identificador_sistemaOperationCompleted = AddressOf Me.OnABC_Identificador_sistemaOperationCompleted
        End If
        ' Returns immediately; the result arrives via ABC_Identificador_sistemaCompleted.
        Me.InvokeAsync("ABC_Identificador_sistema", New Object() {ptTicket, pIdentificador_sistema, poperABC, pRespuesta}, Me.ABC_Identificador_sistemaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for ABC_Identificador_sistemaAsync.
    ''' </summary>
    Private Sub OnABC_Identificador_sistemaOperationCompleted(ByVal arg As Object)
        If (Not (Me.ABC_Identificador_sistemaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Results, Error, Cancelled and UserState through unchanged into the typed
            ' event args.
            RaiseEvent ABC_Identificador_sistemaCompleted(Me, New ABC_Identificador_sistemaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
