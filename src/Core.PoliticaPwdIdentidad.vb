' Client-side SOAP calls to a user service that lists, loads and changes session and password
' policies, reads and saves configuration parameters per application version and project, lists
' clients of an admin group, and reads user identity data. Each operation comes in up to three
' forms that all pass through the base class: a blocking call through Invoke, a Begin/End pair
' through BeginInvoke and EndInvoke, and event-style Async overloads through InvokeAsync that
' finish in a private handler raising a Completed event. Every reply is an object array whose slot
' 0 holds the return value and whose later slots hold the ByRef arguments in declaration order,
' and the code copies these back over the caller's variables. The ticket goes out with each
' request and is replaced by the one in the reply, so callers that reuse a ticket variable should
' keep the updated value.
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
    Public Function BeginABC_PoliticaSesion(ByVal ptTicket As IDTicket, ByVal pPoliticaSesion As PoliticaSesion, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Only sends the request and returns at once. The array is serialized by position, so its
        ' order must match the operation's parameter order. Nothing is unpacked until
        ' EndABC_PoliticaSesion is called with the IAsyncResult returned here.
        Return Me.BeginInvoke("ABC_PoliticaSesion", New Object() {ptTicket, pPoliticaSesion, poperABC, pRespuesta, sDescripcion}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndABC_PoliticaSesion(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pPoliticaSesion As PoliticaSesion, ByRef pRespuesta As Respuesta) As Integer
        ' EndInvoke waits for the reply if it has not arrived yet, and rethrows any SOAP fault or
        ' transport error from the call. In that case none of the ByRef arguments below are
        ' assigned.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Ticket, policy and status fill slots 1 to 3 in the order of the ByRef parameters. The
        ' operation code and description are input only and are not in the reply.
        ptTicket = CType(results(1), IDTicket)
        pPoliticaSesion = CType(results(2), PoliticaSesion)
        pRespuesta = CType(results(3), Respuesta)
        ' Slot 0 is the Integer result. Converting a Nothing in that slot through CType gives 0
        ' rather than an error.
        Return CType(results(0), Integer)
    End Function

    '''<remarks/>
    Public Overloads Sub ABC_PoliticaSesionAsync(ByVal ptTicket As IDTicket, ByVal pPoliticaSesion As PoliticaSesion, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String)
        ' Passes Nothing as user state, so a Completed handler gets no value to tell this call
        ' apart from others started the same way.
        Me.ABC_PoliticaSesionAsync(ptTicket, pPoliticaSesion, poperABC, pRespuesta, sDescripcion, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub ABC_PoliticaSesionAsync(ByVal ptTicket As IDTicket, ByVal pPoliticaSesion As PoliticaSesion, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal sDescripcion As String, ByVal userState As Object)
        ' The completion delegate is built on first use and kept in the field, so later calls
        ' reuse the same instance instead of creating one each time.
        If (Me.ABC_PoliticaSesionOperationCompleted Is Nothing) Then
            Me.ABC_PoliticaSesionOperationCompleted = AddressOf Me.OnABC_PoliticaSesionOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply or an error arrives, the base class calls
        ' the cached delegate with an InvokeCompletedEventArgs, which
        ' OnABC_PoliticaSesionOperationCompleted turns into the public event.
        Me.InvokeAsync("ABC_PoliticaSesion", New Object() {ptTicket, pPoliticaSesion, poperABC, pRespuesta, sDescripcion}, Me.ABC_PoliticaSesionOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Bridges the base class completion callback to the public event. The cast below holds because
    ''' the only delegate pointing here is the one handed to InvokeAsync.
    ''' </summary>
    Private Sub OnABC_PoliticaSesionOperationCompleted(ByVal arg As Object)
        ' ABC_PoliticaSesionCompletedEvent is the hidden delegate field Visual Basic keeps behind
        ' the event. When no handler is attached, the reply is dropped without building event
        ' arguments.
        If (Not (Me.ABC_PoliticaSesionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is the same raw array that EndABC_PoliticaSesion unpacks. Error, Cancelled
            ' and the caller's user state pass through unchanged, so the handler can tell
            ' failures, cancellations and separate calls apart.
            RaiseEvent ABC_PoliticaSesionCompleted(Me, New ABC_PoliticaSesionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColPoliticasSesion", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ColPoliticasSesion(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Blocking call. Invoke serializes the ticket and status object, waits for the response,
        ' and throws on a SOAP fault before either ByRef argument is reassigned.
        Dim results() As Object = Me.Invoke("ColPoliticasSesion", New Object() {ptTicket, pRespuesta})
        ' With two ByRef arguments the reply is laid out as {DataSet, ticket, status}. For
        ' example, results(1) is the new ticket and results(2) is the status.
        ptTicket = CType(results(1), IDTicket)
        pRespuesta = CType(results(2), Respuesta)
        ' The policy list comes back as a DataSet and is handed to the caller with no reshaping.
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function BeginColPoliticasSesion(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the listing without waiting. The caller must later pass the returned IAsyncResult
        ' to EndColPoliticasSesion to get the DataSet and the updated ticket and status.
        Return Me.BeginInvoke("ColPoliticasSesion", New Object() {ptTicket, pRespuesta}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndColPoliticasSesion(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Rethrows any error from the call, and blocks if the reply is still pending.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot layout is the same as the blocking ColPoliticasSesion: 1 is the ticket, 2 is the
        ' status.
        ptTicket = CType(results(1), IDTicket)
        pRespuesta = CType(results(2), Respuesta)
        ' Slot 0 is the DataSet. A Nothing there passes through as Nothing.
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub ColPoliticasSesionAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        ' Convenience overload with no user state.
        Me.ColPoliticasSesionAsync(ptTicket, pRespuesta, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub ColPoliticasSesionAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Cached once per proxy instance, as in the other Async methods.
        If (Me.ColPoliticasSesionOperationCompleted Is Nothing) Then
            Me.ColPoliticasSesionOperationCompleted = AddressOf Me.OnColPoliticasSesionOperationCompleted
        End If
        ' The reply array reaches OnColPoliticasSesionOperationCompleted inside
        ' InvokeCompletedEventArgs.Results with the same layout as EndColPoliticasSesion reads.
        Me.InvokeAsync("ColPoliticasSesion", New Object() {ptTicket, pRespuesta}, Me.ColPoliticasSesionOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs when the listing started by ColPoliticasSesionAsync finishes, whether it succeeded,
    ''' failed or was cancelled.
    ''' </summary>
    Private Sub OnColPoliticasSesionOperationCompleted(ByVal arg As Object)
        ' Skips the event when no handler is attached to ColPoliticasSesionCompleted.
        If (Not (Me.ColPoliticasSesionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the raw results and status to the event arguments. This method does not unpack
            ' the array itself.
            RaiseEvent ColPoliticasSesionCompleted(Me, New ColPoliticasSesionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/CargaPoliticaPwd", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function CargaPoliticaPwd(ByRef ptTicket As IDTicket, ByVal pnPoliticaPwdID As Integer, ByRef pRespuesta As Respuesta) As PoliticaPwd
        ' The policy id is passed ByVal, so it is not returned. The reply is {PoliticaPwd, ticket,
        ' status}, which puts the status at slot 2, not slot 3.
        Dim results() As Object = Me.Invoke("CargaPoliticaPwd", New Object() {ptTicket, pnPoliticaPwdID, pRespuesta})
        ' Overwrites the caller's ticket with the one the service returned.
        ptTicket = CType(results(1), IDTicket)
        pRespuesta = CType(results(2), Respuesta)
        ' Slot 0 is the loaded policy. A Nothing from the service reaches the caller as Nothing,
        ' with no error raised here.
        Return CType(results(0), PoliticaPwd)
    End Function

    '''<remarks/>
    Public Function BeginCargaPoliticaPwd(ByVal ptTicket As IDTicket, ByVal pnPoliticaPwdID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The id travels by value in the request array between the ticket and the status, matching
        ' the parameter order of CargaPoliticaPwd.
        Return Me.BeginInvoke("CargaPoliticaPwd", New Object() {ptTicket, pnPoliticaPwdID, pRespuesta}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndCargaPoliticaPwd(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As PoliticaPwd
        ' Same unpacking as the blocking CargaPoliticaPwd. Faults surface here as exceptions.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1), IDTicket)
        pRespuesta = CType(results(2), Respuesta)
        ' Returns the deserialized policy from slot 0.
        Return CType(results(0), PoliticaPwd)
    End Function

    '''<remarks/>
    Public Overloads Sub CargaPoliticaPwdAsync(ByVal ptTicket As IDTicket, ByVal pnPoliticaPwdID As Integer, ByVal pRespuesta As Respuesta)
        ' Delegates with a Nothing user state.
        Me.CargaPoliticaPwdAsync(ptTicket, pnPoliticaPwdID, pRespuesta, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub CargaPoliticaPwdAsync(ByVal ptTicket As IDTicket, ByVal pnPoliticaPwdID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' The callback is created only once and then shared by every later CargaPoliticaPwdAsync
        ' call on this instance.
        If (Me.CargaPoliticaPwdOperationCompleted Is Nothing) Then
            Me.CargaPoliticaPwdOperationCompleted = AddressOf Me.OnCargaPoliticaPwdOperationCompleted
        End If
        ' Returns before the reply arrives. The loaded policy reaches handlers through
        ' CargaPoliticaPwdCompleted.
        Me.InvokeAsync("CargaPoliticaPwd", New Object() {ptTicket, pnPoliticaPwdID, pRespuesta}, Me.CargaPoliticaPwdOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Converts the base class callback into the CargaPoliticaPwdCompleted event.
    ''' </summary>
    Private Sub OnCargaPoliticaPwdOperationCompleted(ByVal arg As Object)
        ' No handler attached means nothing is raised and the result is discarded.
        If (Not (Me.CargaPoliticaPwdCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the reply array, any error, the cancel flag and the user state on unchanged.
            RaiseEvent CargaPoliticaPwdCompleted(Me, New CargaPoliticaPwdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ABC_PoliticaPwd", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ABC_PoliticaPwd(ByRef ptTicket As IDTicket, ByRef pPoliticaPwd As PoliticaPwd, ByVal poperABC As OperacionesABC, ByRef pRespuesta As Respuesta, ByVal pDescripcion As String) As Integer
        ' For example, the reply has four slots: 0 is the Integer result, 1 the new ticket, 2 the
        ' policy as sent back, and 3 the status. The operation code and pDescripcion are ByVal and
        ' do not come back.
        Dim results() As Object = Me.Invoke("ABC_PoliticaPwd", New Object() {ptTicket, pPoliticaPwd, poperABC, pRespuesta, pDescripcion})
        ptTicket = CType(results(1), IDTicket)
        ' Replaces the caller's policy reference with the deserialized copy from the reply. Other
        ' references to the object that was sent still see its old values.
        pPoliticaPwd = CType(results(2), PoliticaPwd)
        pRespuesta = CType(results(3), Respuesta)
        ' A Nothing in slot 0 becomes 0 through the conversion.
        Return CType(results(0), Integer)
    End Function

    '''<remarks/>
    Public Function BeginABC_PoliticaPwd(ByVal ptTicket As IDTicket, ByVal pPoliticaPwd As PoliticaPwd, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal pDescripcion As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the policy, operation code and description without waiting. The updated policy is
        ' only available through EndABC_PoliticaPwd.
        Return Me.BeginInvoke("ABC_PoliticaPwd", New Object() {ptTicket, pPoliticaPwd, poperABC, pRespuesta, pDescripcion}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndABC_PoliticaPwd(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pPoliticaPwd As PoliticaPwd, ByRef pRespuesta As Respuesta) As Integer
        ' Rethrows a fault from the call before any ByRef argument is changed.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1), IDTicket)
        ' Slot 2 carries the policy as returned, so the caller's variable is replaced here as in
        ' the blocking form.
        pPoliticaPwd = CType(results(2), PoliticaPwd)
        pRespuesta = CType(results(3), Respuesta)
        ' Integer result from slot 0.
        Return CType(results(0), Integer)
    End Function

    '''<remarks/>
    Public Overloads Sub ABC_PoliticaPwdAsync(ByVal ptTicket As IDTicket, ByVal pPoliticaPwd As PoliticaPwd, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal pDescripcion As String)
        ' Forwards with no user state.
        Me.ABC_PoliticaPwdAsync(ptTicket, pPoliticaPwd, poperABC, pRespuesta, pDescripcion, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub ABC_PoliticaPwdAsync(ByVal ptTicket As IDTicket, ByVal pPoliticaPwd As PoliticaPwd, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal pDescripcion As String, ByVal userState As Object)
        ' Lazily stores the completion delegate so it is built once per proxy instance.
        If (Me.ABC_PoliticaPwdOperationCompleted Is Nothing) Then
            Me.ABC_PoliticaPwdOperationCompleted = AddressOf Me.OnABC_PoliticaPwdOperationCompleted
        End If
        ' Arguments go in the same order as the blocking call. Because the Async form passes
        ' everything ByVal, the returned policy and ticket are only reachable through the event's
        ' results.
        Me.InvokeAsync("ABC_PoliticaPwd", New Object() {ptTicket, pPoliticaPwd, poperABC, pRespuesta, pDescripcion}, Me.ABC_PoliticaPwdOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Turns the base class completion into the ABC_PoliticaPwdCompleted event.
    ''' </summary>
    Private Sub OnABC_PoliticaPwdOperationCompleted(ByVal arg As Object)
        ' Checks the event's backing field so the arguments are built only when someone listens.
        If (Not (Me.ABC_PoliticaPwdCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The four-slot reply array passes through unchanged inside the event arguments.
            RaiseEvent ABC_PoliticaPwdCompleted(Me, New ABC_PoliticaPwdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColPoliticasPwd", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ColPoliticasPwd(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Blocking list of password policies. Both ByRef arguments are refreshed from the reply,
        ' as in ColPoliticasSesion.
        Dim results() As Object = Me.Invoke("ColPoliticasPwd", New Object() {ptTicket, pRespuesta})
        ' Slot 1 is the returned ticket.
        ptTicket = CType(results(1), IDTicket)
        pRespuesta = CType(results(2), Respuesta)
        ' Slot 0 is the DataSet, returned as it arrived.
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function BeginColPoliticasPwd(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the password policy listing. Pair it with EndColPoliticasPwd on the same proxy.
        Return Me.BeginInvoke("ColPoliticasPwd", New Object() {ptTicket, pRespuesta}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndColPoliticasPwd(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Waits if needed, and rethrows any error from the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1), IDTicket)
        pRespuesta = CType(results(2), Respuesta)
        ' Returns the DataSet from slot 0 after the ticket and status are copied back.
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub ColPoliticasPwdAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        ' Overload with a Nothing user state.
        Me.ColPoliticasPwdAsync(ptTicket, pRespuesta, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub ColPoliticasPwdAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Creates the completion delegate only on the first call.
        If (Me.ColPoliticasPwdOperationCompleted Is Nothing) Then
            Me.ColPoliticasPwdOperationCompleted = AddressOf Me.OnColPoliticasPwdOperationCompleted
        End If
        ' The result reaches subscribers of ColPoliticasPwdCompleted through
        ' OnColPoliticasPwdOperationCompleted.
        Me.InvokeAsync("ColPoliticasPwd", New Object() {ptTicket, pRespuesta}, Me.ColPoliticasPwdOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for ColPoliticasPwdAsync.
    ''' </summary>
    Private Sub OnColPoliticasPwdOperationCompleted(ByVal arg As Object)
        ' Returns silently when no handler is attached.
        If (Not (Me.ColPoliticasPwdCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps results, error, cancel flag and user state for the event.
            RaiseEvent ColPoliticasPwdCompleted(Me, New ColPoliticasPwdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/GetCFGParameto", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetCFGParameto(ByRef ptTicket As IDTicket, ByVal PnVarsionAplicacionId As Integer, ByVal pnProyectoID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Both ids are ByVal, so only ticket and status come back. The reply is {DataSet, ticket,
        ' status}.
        Dim results() As Object = Me.Invoke("GetCFGParameto", New Object() {ptTicket, PnVarsionAplicacionId, pnProyectoID, pRespuesta})
        ' Replaces the caller's ticket with the returned one.
        ptTicket = CType(results(1), IDTicket)
        pRespuesta = CType(results(2), Respuesta)
        ' Parameters are returned as a DataSet, and this method does no filtering of it.
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function BeginGetCFGParameto(ByVal ptTicket As IDTicket, ByVal PnVarsionAplicacionId As Integer, ByVal pnProyectoID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Array order is ticket, version id, project id, status, the same as the blocking
        ' GetCFGParameto.
        Return Me.BeginInvoke("GetCFGParameto", New Object() {ptTicket, PnVarsionAplicacionId, pnProyectoID, pRespuesta}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndGetCFGParameto(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Unpacks the same three-slot reply as GetCFGParameto, rethrowing any fault first.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1), IDTicket)
        pRespuesta = CType(results(2), Respuesta)
        ' Slot 0 DataSet.
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub GetCFGParametoAsync(ByVal ptTicket As IDTicket, ByVal PnVarsionAplicacionId As Integer, ByVal pnProyectoID As Integer, ByVal pRespuesta As Respuesta)
        ' Overload with no user state.
        Me.GetCFGParametoAsync(ptTicket, PnVarsionAplicacionId, pnProyectoID, pRespuesta, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetCFGParametoAsync(ByVal ptTicket As IDTicket, ByVal PnVarsionAplicacionId As Integer, ByVal pnProyectoID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' The completion delegate is cached on first use.
        If (Me.GetCFGParametoOperationCompleted Is Nothing) Then
            Me.GetCFGParametoOperationCompleted = AddressOf Me.OnGetCFGParametoOperationCompleted
        End If
        ' Returns at once. The parameters arrive later through GetCFGParametoCompleted.
        Me.InvokeAsync("GetCFGParameto", New Object() {ptTicket, PnVarsionAplicacionId, pnProyectoID, pRespuesta}, Me.GetCFGParametoOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for GetCFGParametoAsync.
    ''' </summary>
    Private Sub OnGetCFGParametoOperationCompleted(ByVal arg As Object)
        ' Only raises the event when a handler is attached.
        If (Not (Me.GetCFGParametoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the raw reply array and status fields into the event arguments.
            RaiseEvent GetCFGParametoCompleted(Me, New GetCFGParametoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/SaveCFGParameto", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function SaveCFGParameto(ByRef ptTicket As IDTicket, ByVal PnVersionAplicacionId As Integer, ByVal pnProyectoID As Integer, ByVal PNombreParametro As String, ByVal pValor As String, ByVal PDescripcion As String, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Seven values go out, but only the ticket and status are ByRef. The reply therefore has
        ' three slots, {DataSet, ticket, status}, and the name, value and description are never
        ' sent back.
        Dim results() As Object = Me.Invoke("SaveCFGParameto", New Object() {ptTicket, PnVersionAplicacionId, pnProyectoID, PNombreParametro, pValor, PDescripcion, pRespuesta})
        ' The ticket in slot 1 replaces the caller's one.
        ptTicket = CType(results(1), IDTicket)
        pRespuesta = CType(results(2), Respuesta)
        ' The save also returns a DataSet in slot 0, handed back unchanged.
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function BeginSaveCFGParameto(ByVal ptTicket As IDTicket, ByVal PnVersionAplicacionId As Integer, ByVal pnProyectoID As Integer, ByVal PNombreParametro As String, ByVal pValor As String, ByVal PDescripcion As String, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Values are placed in the same order as the parameters of SaveCFGParameto. Swapping the
        ' name and value here would send them under each other's element.
        Return Me.BeginInvoke("SaveCFGParameto", New Object() {ptTicket, PnVersionAplicacionId, pnProyectoID, PNombreParametro, pValor, PDescripcion, pRespuesta}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndSaveCFGParameto(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Rethrows any error, then copies the ticket and status back.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1), IDTicket)
        pRespuesta = CType(results(2), Respuesta)
        ' DataSet from slot 0.
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub SaveCFGParametoAsync(ByVal ptTicket As IDTicket, ByVal PnVersionAplicacionId As Integer, ByVal pnProyectoID As Integer, ByVal PNombreParametro As String, ByVal pValor As String, ByVal PDescripcion As String, ByVal pRespuesta As Respuesta)
        ' Convenience overload with Nothing as user state.
        Me.SaveCFGParametoAsync(ptTicket, PnVersionAplicacionId, pnProyectoID, PNombreParametro, pValor, PDescripcion, pRespuesta, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub SaveCFGParametoAsync(ByVal ptTicket As IDTicket, ByVal PnVersionAplicacionId As Integer, ByVal pnProyectoID As Integer, ByVal PNombreParametro As String, ByVal pValor As String, ByVal PDescripcion As String, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Builds the completion delegate on the first save and reuses it afterwards.
        If (Me.SaveCFGParametoOperationCompleted Is Nothing) Then
            Me.SaveCFGParametoOperationCompleted = AddressOf Me.OnSaveCFGParametoOperationCompleted
        End If
        ' Starts the save without waiting. The outcome and returned DataSet arrive through
        ' SaveCFGParametoCompleted.
        Me.InvokeAsync("SaveCFGParameto", New Object() {ptTicket, PnVersionAplicacionId, pnProyectoID, PNombreParametro, pValor, PDescripcion, pRespuesta}, Me.SaveCFGParametoOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for SaveCFGParametoAsync.
    ''' </summary>
    Private Sub OnSaveCFGParametoOperationCompleted(ByVal arg As Object)
        ' No attached handler means the reply is discarded.
        If (Not (Me.SaveCFGParametoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards results, error, cancel flag and user state to the event.
            RaiseEvent SaveCFGParametoCompleted(Me, New SaveCFGParametoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColClientexGrupoAdmin", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ColClientexGrupoAdmin(ByRef ptTicket As IDTicket, ByVal GrupoID As Integer, ByRef pRespuesta As Respuesta) As String
        ' The group id is ByVal. The reply is {String, ticket, status}.
        Dim results() As Object = Me.Invoke("ColClientexGrupoAdmin", New Object() {ptTicket, GrupoID, pRespuesta})
        ' Slot 1 is the ticket returned by the service.
        ptTicket = CType(results(1), IDTicket)
        pRespuesta = CType(results(2), Respuesta)
        ' The result is a single String rather than a DataSet. A Nothing in slot 0 is returned as
        ' Nothing.
        Return CType(results(0), String)
    End Function

    '''<remarks/>
    Public Function BeginColClientexGrupoAdmin(ByVal ptTicket As IDTicket, ByVal GrupoID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the request. EndColClientexGrupoAdmin returns the string.
        Return Me.BeginInvoke("ColClientexGrupoAdmin", New Object() {ptTicket, GrupoID, pRespuesta}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndColClientexGrupoAdmin(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As String
        ' Waits if needed, and rethrows any error from the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1), IDTicket)
        pRespuesta = CType(results(2), Respuesta)
        ' String from slot 0.
        Return CType(results(0), String)
    End Function

    '''<remarks/>
    Public Overloads Sub ColClientexGrupoAdminAsync(ByVal ptTicket As IDTicket, ByVal GrupoID As Integer, ByVal pRespuesta As Respuesta)
        ' Overload with no user state.
        Me.ColClientexGrupoAdminAsync(ptTicket, GrupoID, pRespuesta, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub ColClientexGrupoAdminAsync(ByVal ptTicket As IDTicket, ByVal GrupoID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Creates the completion delegate once per proxy.
        If (Me.ColClientexGrupoAdminOperationCompleted Is Nothing) Then
            Me.ColClientexGrupoAdminOperationCompleted = AddressOf Me.OnColClientexGrupoAdminOperationCompleted
        End If
        ' Returns before the reply arrives. Handlers of ColClientexGrupoAdminCompleted receive the
        ' string in the results array.
        Me.InvokeAsync("ColClientexGrupoAdmin", New Object() {ptTicket, GrupoID, pRespuesta}, Me.ColClientexGrupoAdminOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for ColClientexGrupoAdminAsync.
    ''' </summary>
    Private Sub OnColClientexGrupoAdminOperationCompleted(ByVal arg As Object)
        ' Skips the event when nothing is subscribed.
        If (Not (Me.ColClientexGrupoAdminCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the reply and status through unchanged.
            RaiseEvent ColClientexGrupoAdminCompleted(Me, New ColClientexGrupoAdminCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/DatosIdentidadUsr", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function DatosIdentidadUsr(ByRef ptTicket As IDTicket, ByVal pstrUsrID As String, ByRef pRespuesta As Respuesta) As IdentidadUsr
        ' The user id is sent as a String by value. The reply is {IdentidadUsr, ticket, status}.
        Dim results() As Object = Me.Invoke("DatosIdentidadUsr", New Object() {ptTicket, pstrUsrID, pRespuesta})
        ' Replaces the caller's ticket.
        ptTicket = CType(results(1), IDTicket)
        pRespuesta = CType(results(2), Respuesta)
        ' Returns the identity object from slot 0, or Nothing if the reply carried none.
        Return CType(results(0), IdentidadUsr)
    End Function

    '''<remarks/>
    Public Function BeginDatosIdentidadUsr(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the identity lookup. Finish it with EndDatosIdentidadUsr.
        Return Me.BeginInvoke("DatosIdentidadUsr", New Object() {ptTicket, pstrUsrID, pRespuesta}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndDatosIdentidadUsr(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As IdentidadUsr
        ' Unpacks the same three-slot reply, rethrowing faults first.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1), IDTicket)
        pRespuesta = CType(results(2), Respuesta)
        ' Identity from slot 0.
        Return CType(results(0), IdentidadUsr)
    End Function

    '''<remarks/>
    Public Overloads Sub DatosIdentidadUsrAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pRespuesta As Respuesta)
        ' Overload with Nothing as user state.
        Me.DatosIdentidadUsrAsync(ptTicket, pstrUsrID, pRespuesta, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub DatosIdentidadUsrAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Caches the completion delegate on first use.
        If (Me.DatosIdentidadUsrOperationCompleted Is Nothing) Then
            Me.DatosIdentidadUsrOperationCompleted = AddressOf Me.OnDatosIdentidadUsrOperationCompleted
        End If
        ' Returns at once. The identity reaches handlers through DatosIdentidadUsrCompleted.
        Me.InvokeAsync("DatosIdentidadUsr", New Object() {ptTicket, pstrUsrID, pRespuesta}, Me.DatosIdentidadUsrOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for DatosIdentidadUsrAsync.
    ''' </summary>
    Private Sub OnDatosIdentidadUsrOperationCompleted(ByVal arg As Object)
        ' Returns without raising when no handler is attached.
        If (Not (Me.DatosIdentidadUsrCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards results, error, cancel flag and user state.
            RaiseEvent DatosIdentidadUsrCompleted(Me, New DatosIdentidadUsrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColIdentidadUsr", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ColIdentidadUsr(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Blocking list of user identities. The reply is {DataSet, ticket, status}.
        Dim results() As Object = Me.Invoke("ColIdentidadUsr", New Object() {ptTicket, pRespuesta})
        ' Slot 1 ticket replaces the caller's.
        ptTicket = CType(results(1), IDTicket)
        pRespuesta = CType(results(2), Respuesta)
        ' DataSet from slot 0, unchanged.
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Function BeginColIdentidadUsr(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the identity listing. Pair it with EndColIdentidadUsr.
        Return Me.BeginInvoke("ColIdentidadUsr", New Object() {ptTicket, pRespuesta}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndColIdentidadUsr(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Waits if needed, and rethrows errors before touching the ByRef arguments.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1), IDTicket)
        pRespuesta = CType(results(2), Respuesta)
        ' Returns the DataSet from slot 0.
        Return CType(results(0), System.Data.DataSet)
    End Function

    '''<remarks/>
    Public Overloads Sub ColIdentidadUsrAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        ' Forwards with no user state.
        Me.ColIdentidadUsrAsync(ptTicket, pRespuesta, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub ColIdentidadUsrAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' The completion delegate is built once and reused by later calls.
        If (Me.ColIdentidadUsrOperationCompleted Is Nothing) Then
            Me.ColIdentidadUsrOperationCompleted = AddressOf Me.OnColIdentidadUsrOperationCompleted
        End If
        ' Starts the call through InvokeAsync with the cached delegate and returns immediately.
        Me.InvokeAsync("ColIdentidadUsr", New Object() {ptTicket, pRespuesta}, Me.ColIdentidadUsrOperationCompleted, userState)
    End Sub

End Class
