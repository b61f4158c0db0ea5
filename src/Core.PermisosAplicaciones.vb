' Calls a remote SOAP service to fetch password-validation scripts, check permissions, and load
' applications, application versions, permissions and workstation lists. Each remote operation is
' offered as a blocking call, and most also as a Begin/End pair and an event-based Async pair that
' finishes through a private handler raising a Completed event. Every path goes through the
' SoapHttpClientProtocol base class. It takes the arguments as an object array in signature order
' and returns an object array: element 0 is the return value and the later elements are the ByRef
' parameters in declaration order. Every operation reports status as a Respuesta, either as its
' return value or through a ByRef parameter. Each event-based operation keeps one lazily created
' completion delegate on the instance.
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
    ''' Marks ScriptValidaPwd as a document/literal, wrapped SOAP operation. The request body is one
    ''' element named after the operation in the request namespace, with one child element per
    ''' parameter, so these parameter names are part of the wire format and renaming one changes the
    ''' XML the service receives. The base class finds this attribute by looking up the method whose
    ''' name equals the string given to Invoke, BeginInvoke or InvokeAsync. Renaming the method
    ''' without changing those strings breaks every path.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ScriptValidaPwd", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ScriptValidaPwd(ByRef ptTicket As IDTicket, ByVal pstrUsrID As String, ByRef pstrScript As String, ByRef pstrScriptID As String) As Respuesta
        ' Invoke blocks until the reply arrives and throws on a SOAP fault or transport failure,
        ' so on failure none of the ByRef parameters below are touched. The array must keep this
        ' signature's parameter order. pstrScript and pstrScriptID are sent with whatever the
        ' caller holds now, then overwritten by the reply.
        Dim results() As Object = Me.Invoke("ScriptValidaPwd", New Object() {ptTicket, pstrUsrID, pstrScript, pstrScriptID})
        ' Only ByRef parameters come back, so the ByVal pstrUsrID has no slot. With three ByRef
        ' parameters the array holds four items: 0 the Respuesta, 1 the ticket, 2 the script, 3
        ' the script ID.
        ptTicket = CType(results(1),IDTicket)
        pstrScript = CType(results(2),String)
        pstrScriptID = CType(results(3),String)
        ' The return value is read after every ByRef output is assigned. CType throws
        ' InvalidCastException if a slot holds an unexpected type.
        Return CType(results(0),Respuesta)
    End Function
    
    ''' <summary>
    ''' Starts the same operation without blocking and returns at once. The parameters are ByVal
    ''' here, so the updated ticket, script and script ID reach the caller only through
    ''' EndScriptValidaPwd. callback runs when the reply arrives, and asyncState comes back as the
    ''' IAsyncResult's AsyncState.
    ''' </summary>
    Public Function BeginScriptValidaPwd(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pstrScript As String, ByVal pstrScriptID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ScriptValidaPwd", New Object() {ptTicket, pstrUsrID, pstrScript, pstrScriptID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Expects the IAsyncResult returned by BeginScriptValidaPwd on this same instance.
    ''' </summary>
    Public Function EndScriptValidaPwd(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pstrScript As String, ByRef pstrScriptID As String) As Respuesta
        ' EndInvoke waits for completion if needed and rethrows any failure of the call, so the
        ' outputs below are assigned only on success. The slot layout matches the blocking call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pstrScript = CType(results(2),String)
        pstrScriptID = CType(results(3),String)
        Return CType(results(0),Respuesta)
    End Function
    
    ''' <summary>
    ''' Overload without userState; the completion event then reports Nothing as its UserState.
    ''' </summary>
    Public Overloads Sub ScriptValidaPwdAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pstrScript As String, ByVal pstrScriptID As String)
        Me.ScriptValidaPwdAsync(ptTicket, pstrUsrID, pstrScript, pstrScriptID, Nothing)
    End Sub
    
    Public Overloads Sub ScriptValidaPwdAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pstrScript As String, ByVal pstrScriptID As String, ByVal userState As Object)
        ' The completion delegate is created on first use and stored on the instance, so later
        ' ScriptValidaPwdAsync calls reuse it instead of allocating one per call.
        If (Me.ScriptValidaPwdOperationCompleted Is Nothing) Then
            Me.ScriptValidaPwdOperationCompleted = AddressOf Me.OnScriptValidaPwdOperationCompleted
        End If
        ' InvokeAsync returns immediately. When the call ends, the base class calls the stored
        ' delegate with an InvokeCompletedEventArgs, and userState travels unchanged into it so a
        ' handler can tell overlapping calls apart.
        Me.InvokeAsync("ScriptValidaPwd", New Object() {ptTicket, pstrUsrID, pstrScript, pstrScriptID}, Me.ScriptValidaPwdOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the base class callback into the public ScriptValidaPwdCompleted event.
    ''' </summary>
    Private Sub OnScriptValidaPwdOperationCompleted(ByVal arg As Object)
        ' ScriptValidaPwdCompletedEvent is the backing field Visual Basic creates for the event.
        ' With no handler attached, the outcome is dropped without building event arguments, and
        ' results, errors and cancellation of that call go unseen.
        If (Not (Me.ScriptValidaPwdCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is passed on, in the same slot layout as the blocking call.
            ' The error and cancellation flag travel with it, so a failed or cancelled call still
            ' raises the event.
            RaiseEvent ScriptValidaPwdCompleted(Me, New ScriptValidaPwdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uses the same wrapped literal binding. The request carries the ticket and a Permiso object,
    ''' and the reply carries only a Respuesta.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ValidaPermiso", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ValidaPermiso(ByVal ptTicket As IDTicket, ByVal pPermiso As Permiso) As Respuesta
        ' Both parameters are ByVal, so the results array has one element, the Respuesta. Unlike
        ' ScriptValidaPwd, this operation hands back no ticket.
        Dim results() As Object = Me.Invoke("ValidaPermiso", New Object() {ptTicket, pPermiso})
        Return CType(results(0),Respuesta)
    End Function
    
    ''' <summary>
    ''' Non-blocking start of ValidaPermiso. Because nothing is ByRef, the matching End method needs
    ''' only the IAsyncResult.
    ''' </summary>
    Public Function BeginValidaPermiso(ByVal ptTicket As IDTicket, ByVal pPermiso As Permiso, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ValidaPermiso", New Object() {ptTicket, pPermiso}, callback, asyncState)
    End Function
    
    Public Function EndValidaPermiso(ByVal asyncResult As System.IAsyncResult) As Respuesta
        ' Rethrows any failure of the call started by BeginValidaPermiso; element 0 is the only
        ' slot.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Respuesta)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState to the full overload.
    ''' </summary>
    Public Overloads Sub ValidaPermisoAsync(ByVal ptTicket As IDTicket, ByVal pPermiso As Permiso)
        Me.ValidaPermisoAsync(ptTicket, pPermiso, Nothing)
    End Sub
    
    Public Overloads Sub ValidaPermisoAsync(ByVal ptTicket As IDTicket, ByVal pPermiso As Permiso, ByVal userState As Object)
        ' Uses a separate field from the other operations, so each operation's completion goes to
        ' its own handler and event.
        If (Me.ValidaPermisoOperationCompleted Is Nothing) Then
            Me.ValidaPermisoOperationCompleted = AddressOf Me.OnValidaPermisoOperationCompleted
        End If
        ' The argument array must match ValidaPermiso's parameter order, because the base class
        ' maps array positions to the parameters of the method named here.
        Me.InvokeAsync("ValidaPermiso", New Object() {ptTicket, pPermiso}, Me.ValidaPermisoOperationCompleted, userState)
    End Sub
    
    Private Sub OnValidaPermisoOperationCompleted(ByVal arg As Object)
        ' Without a ValidaPermisoCompleted handler, the Respuesta of an async call is discarded.
        If (Not (Me.ValidaPermisoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results here holds the single Respuesta slot, alongside the error, cancellation flag
            ' and userState.
            RaiseEvent ValidaPermisoCompleted(Me, New ValidaPermisoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A separate remote operation that also sends the Integer pPIID. It keeps its own method name
    ''' because the base class finds the SOAP attribute by the name string, not by overload.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ValidaPermiso_PIID", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ValidaPermiso_PIID(ByVal ptTicket As IDTicket, ByVal pPermiso As Permiso, ByVal pPIID As Integer) As Respuesta
        ' pPIID is boxed into the third position. As with ValidaPermiso, only the Respuesta comes
        ' back, in slot 0.
        Dim results() As Object = Me.Invoke("ValidaPermiso_PIID", New Object() {ptTicket, pPermiso, pPIID})
        Return CType(results(0),Respuesta)
    End Function
    
    ''' <summary>
    ''' Non-blocking form; the order ticket, permission, pPIID must match the blocking signature.
    ''' </summary>
    Public Function BeginValidaPermiso_PIID(ByVal ptTicket As IDTicket, ByVal pPermiso As Permiso, ByVal pPIID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ValidaPermiso_PIID", New Object() {ptTicket, pPermiso, pPIID}, callback, asyncState)
    End Function
    
    Public Function EndValidaPermiso_PIID(ByVal asyncResult As System.IAsyncResult) As Respuesta
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot 0 is the only result, since every parameter of the operation is ByVal.
        Return CType(results(0),Respuesta)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub ValidaPermiso_PIIDAsync(ByVal ptTicket As IDTicket, ByVal pPermiso As Permiso, ByVal pPIID As Integer)
        Me.ValidaPermiso_PIIDAsync(ptTicket, pPermiso, pPIID, Nothing)
    End Sub
    
    Public Overloads Sub ValidaPermiso_PIIDAsync(ByVal ptTicket As IDTicket, ByVal pPermiso As Permiso, ByVal pPIID As Integer, ByVal userState As Object)
        ' The delegate is built once per instance and shared by all ValidaPermiso_PIIDAsync calls.
        If (Me.ValidaPermiso_PIIDOperationCompleted Is Nothing) Then
            Me.ValidaPermiso_PIIDOperationCompleted = AddressOf Me.OnValidaPermiso_PIIDOperationCompleted
        End If
        ' Swapping pPIID with another argument in this array would still compile but send values
        ' under the wrong XML elements, so the order must follow the method signature.
        Me.InvokeAsync("ValidaPermiso_PIID", New Object() {ptTicket, pPermiso, pPIID}, Me.ValidaPermiso_PIIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnValidaPermiso_PIIDOperationCompleted(ByVal arg As Object)
        ' The event's backing field is Nothing when no handler is attached, and then the result is
        ' dropped.
        If (Not (Me.ValidaPermiso_PIIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion data so handlers receive this instance as sender.
            RaiseEvent ValidaPermiso_PIIDCompleted(Me, New ValidaPermiso_PIIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Loads one Aplicacion by pnAplicacionID and reports status through the ByRef pRespuesta.
    ''' Because pRespuesta is ByRef, its current value is also sent in the request before the reply
    ''' replaces it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/CargaAplicacion", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CargaAplicacion(ByRef ptTicket As IDTicket, ByVal pnAplicacionID As Integer, ByRef pRespuesta As Respuesta) As Aplicacion
        ' Result layout: 0 the Aplicacion, 1 the ticket, 2 the Respuesta. pnAplicacionID is ByVal
        ' and gets no slot.
        Dim results() As Object = Me.Invoke("CargaAplicacion", New Object() {ptTicket, pnAplicacionID, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        ' pRespuesta is assigned before the return, so it holds the service's reply even when the
        ' returned object is Nothing.
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),Aplicacion)
    End Function
    
    ''' <summary>
    ''' Sends the ticket and pRespuesta by value; their updated versions come back only through
    ''' EndCargaAplicacion.
    ''' </summary>
    Public Function BeginCargaAplicacion(ByVal ptTicket As IDTicket, ByVal pnAplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CargaAplicacion", New Object() {ptTicket, pnAplicacionID, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndCargaAplicacion(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As Aplicacion
        ' Rethrows the call's failure before any output is assigned, leaving the caller's ticket
        ' and pRespuesta unchanged on error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),Aplicacion)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub CargaAplicacionAsync(ByVal ptTicket As IDTicket, ByVal pnAplicacionID As Integer, ByVal pRespuesta As Respuesta)
        Me.CargaAplicacionAsync(ptTicket, pnAplicacionID, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub CargaAplicacionAsync(ByVal ptTicket As IDTicket, ByVal pnAplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Lazily creates the per-instance delegate shared by all CargaAplicacionAsync calls.
        If (Me.CargaAplicacionOperationCompleted Is Nothing) Then
            Me.CargaAplicacionOperationCompleted = AddressOf Me.OnCargaAplicacionOperationCompleted
        End If
        ' Argument order is ticket, application ID, Respuesta, matching the blocking signature
        ' that supplies the SOAP metadata.
        Me.InvokeAsync("CargaAplicacion", New Object() {ptTicket, pnAplicacionID, pRespuesta}, Me.CargaAplicacionOperationCompleted, userState)
    End Sub
    
    Private Sub OnCargaAplicacionOperationCompleted(ByVal arg As Object)
        ' Skips building event arguments when no CargaAplicacionCompleted handler is attached.
        If (Not (Me.CargaAplicacionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results keeps the three-slot layout: Aplicacion, ticket, Respuesta.
            RaiseEvent CargaAplicacionCompleted(Me, New CargaAplicacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Loads one VersionAplicacion by its Integer ID, with the ticket and the Respuesta both sent
    ''' and returned.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/CargaVersionAplicacion", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CargaVersionAplicacion(ByRef ptTicket As IDTicket, ByVal pnVersionAplicacionID As Integer, ByRef pRespuesta As Respuesta) As VersionAplicacion
        ' pnVersionAplicacionID goes in position 2. The ByRef pRespuesta's current value is sent
        ' too.
        Dim results() As Object = Me.Invoke("CargaVersionAplicacion", New Object() {ptTicket, pnVersionAplicacionID, pRespuesta})
        ' Slots: 0 the VersionAplicacion, 1 the ticket, 2 the Respuesta.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),VersionAplicacion)
    End Function
    
    ''' <summary>
    ''' The ByVal parameters mean results come back only through EndCargaVersionAplicacion.
    ''' </summary>
    Public Function BeginCargaVersionAplicacion(ByVal ptTicket As IDTicket, ByVal pnVersionAplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CargaVersionAplicacion", New Object() {ptTicket, pnVersionAplicacionID, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndCargaVersionAplicacion(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As VersionAplicacion
        ' Waits for completion if needed and rethrows a failed call before touching the ByRef
        ' outputs.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),VersionAplicacion)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub CargaVersionAplicacionAsync(ByVal ptTicket As IDTicket, ByVal pnVersionAplicacionID As Integer, ByVal pRespuesta As Respuesta)
        Me.CargaVersionAplicacionAsync(ptTicket, pnVersionAplicacionID, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub CargaVersionAplicacionAsync(ByVal ptTicket As IDTicket, ByVal pnVersionAplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Creates the shared completion delegate on first use only.
        If (Me.CargaVersionAplicacionOperationCompleted Is Nothing) Then
            Me.CargaVersionAplicacionOperationCompleted = AddressOf Me.OnCargaVersionAplicacionOperationCompleted
        End If
        ' Completion goes to OnCargaVersionAplicacionOperationCompleted through the stored
        ' delegate.
        Me.InvokeAsync("CargaVersionAplicacion", New Object() {ptTicket, pnVersionAplicacionID, pRespuesta}, Me.CargaVersionAplicacionOperationCompleted, userState)
    End Sub
    
    Private Sub OnCargaVersionAplicacionOperationCompleted(ByVal arg As Object)
        ' With no handler, the loaded version and any error are discarded.
        If (Not (Me.CargaVersionAplicacionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results keeps the three-slot layout: VersionAplicacion, ticket, Respuesta.
            RaiseEvent CargaVersionAplicacionCompleted(Me, New CargaVersionAplicacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Loads one Permiso by pnPermisoID. Its returned Permiso is the same type ValidaPermiso and
    ''' ValidaPermiso_PIID take as input.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/CargaPermiso", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CargaPermiso(ByRef ptTicket As IDTicket, ByVal pnPermisoID As Integer, ByRef pRespuesta As Respuesta) As Permiso
        ' Same three-argument shape as the other Carga operations: ticket, Integer ID, Respuesta.
        Dim results() As Object = Me.Invoke("CargaPermiso", New Object() {ptTicket, pnPermisoID, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        ' Slot 2 is the Respuesta; slot 0, read on the next line, is the Permiso.
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),Permiso)
    End Function
    
    ''' <summary>
    ''' Non-blocking start; the Permiso and updated ticket come back through EndCargaPermiso.
    ''' </summary>
    Public Function BeginCargaPermiso(ByVal ptTicket As IDTicket, ByVal pnPermisoID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CargaPermiso", New Object() {ptTicket, pnPermisoID, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndCargaPermiso(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As Permiso
        ' Rethrows any failure of the call; the ByRef outputs are assigned only on success.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),Permiso)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub CargaPermisoAsync(ByVal ptTicket As IDTicket, ByVal pnPermisoID As Integer, ByVal pRespuesta As Respuesta)
        Me.CargaPermisoAsync(ptTicket, pnPermisoID, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub CargaPermisoAsync(ByVal ptTicket As IDTicket, ByVal pnPermisoID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Creates the CargaPermiso completion delegate once per instance.
        If (Me.CargaPermisoOperationCompleted Is Nothing) Then
            Me.CargaPermisoOperationCompleted = AddressOf Me.OnCargaPermisoOperationCompleted
        End If
        ' The name string must stay equal to the CargaPermiso method name, or the base class
        ' cannot find its SOAP attribute.
        Me.InvokeAsync("CargaPermiso", New Object() {ptTicket, pnPermisoID, pRespuesta}, Me.CargaPermisoOperationCompleted, userState)
    End Sub
    
    Private Sub OnCargaPermisoOperationCompleted(ByVal arg As Object)
        ' No handler attached means the result is silently dropped.
        If (Not (Me.CargaPermisoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results carries the Permiso, ticket and Respuesta in slots 0 to 2.
            RaiseEvent CargaPermisoCompleted(Me, New CargaPermisoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Lists applications as a DataSet. It takes no filter, only the ticket and the Respuesta. The
    ''' serializer carries the DataSet's schema with its data, so each call yields a new DataSet
    ''' instance.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColAplicacion", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColAplicacion(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Two arguments, both ByRef, so the results array has three slots: 0 the DataSet, 1 the
        ' ticket, 2 the Respuesta.
        Dim results() As Object = Me.Invoke("ColAplicacion", New Object() {ptTicket, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Non-blocking start; the DataSet and the updated ticket and Respuesta arrive through
    ''' EndColApplication's counterpart, EndColAplicacion.
    ''' </summary>
    Public Function BeginColAplicacion(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColAplicacion", New Object() {ptTicket, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndColAplicacion(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Rethrows any failure of the call before the ByRef outputs are assigned.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub ColAplicacionAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        Me.ColAplicacionAsync(ptTicket, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub ColAplicacionAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' One delegate per instance, created on the first ColAplicacionAsync call.
        If (Me.ColAplicacionOperationCompleted Is Nothing) Then
            Me.ColAplicacionOperationCompleted = AddressOf Me.OnColAplicacionOperationCompleted
        End If
        ' Only the ticket and Respuesta are sent, in that order.
        Me.InvokeAsync("ColAplicacion", New Object() {ptTicket, pRespuesta}, Me.ColAplicacionOperationCompleted, userState)
    End Sub
    
    Private Sub OnColAplicacionOperationCompleted(ByVal arg As Object)
        ' Drops the DataSet when no ColAplicacionCompleted handler is attached.
        If (Not (Me.ColAplicacionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results keeps the DataSet in slot 0 for the event arguments.
            RaiseEvent ColAplicacionCompleted(Me, New ColAplicacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Lists workstations as a DataSet, with the same unfiltered shape as ColAplicacion.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColEstacionTrabajo", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColEstacionTrabajo(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Slots: 0 the DataSet, 1 the ticket, 2 the Respuesta.
        Dim results() As Object = Me.Invoke("ColEstacionTrabajo", New Object() {ptTicket, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Non-blocking start; the outputs come back only through EndColEstacionTrabajo.
    ''' </summary>
    Public Function BeginColEstacionTrabajo(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColEstacionTrabajo", New Object() {ptTicket, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndColEstacionTrabajo(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Rethrows the call's failure, so the ticket and Respuesta are updated only on success.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub ColEstacionTrabajoAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        Me.ColEstacionTrabajoAsync(ptTicket, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub ColEstacionTrabajoAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Creates the per-instance delegate lazily.
        If (Me.ColEstacionTrabajoOperationCompleted Is Nothing) Then
            Me.ColEstacionTrabajoOperationCompleted = AddressOf Me.OnColEstacionTrabajoOperationCompleted
        End If
        ' The array order must match ColEstacionTrabajo's signature.
        Me.InvokeAsync("ColEstacionTrabajo", New Object() {ptTicket, pRespuesta}, Me.ColEstacionTrabajoOperationCompleted, userState)
    End Sub
    
    Private Sub OnColEstacionTrabajoOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when nothing is subscribed.
        If (Not (Me.ColEstacionTrabajoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The DataSet sits in slot 0 of the passed Results.
            RaiseEvent ColEstacionTrabajoCompleted(Me, New ColEstacionTrabajoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Lists the versions of one application, chosen by plngAplicacionID, as a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColVersionAplicacion", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColVersionAplicacion(ByRef ptTicket As IDTicket, ByVal plngAplicacionID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' plngAplicacionID is ByVal and is sent between the two ByRef arguments, yet gets no
        ' result slot.
        Dim results() As Object = Me.Invoke("ColVersionAplicacion", New Object() {ptTicket, plngAplicacionID, pRespuesta})
        ' Slots: 0 the DataSet, 1 the ticket, 2 the Respuesta.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Non-blocking start; the ticket and Respuesta passed here are request values only.
    ''' </summary>
    Public Function BeginColVersionAplicacion(ByVal ptTicket As IDTicket, ByVal plngAplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColVersionAplicacion", New Object() {ptTicket, plngAplicacionID, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndColVersionAplicacion(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Rethrows any failure before assigning the outputs.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub ColVersionAplicacionAsync(ByVal ptTicket As IDTicket, ByVal plngAplicacionID As Integer, ByVal pRespuesta As Respuesta)
        Me.ColVersionAplicacionAsync(ptTicket, plngAplicacionID, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub ColVersionAplicacionAsync(ByVal ptTicket As IDTicket, ByVal plngAplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Shared lazy delegate for every ColVersionAplicacionAsync call on this instance.
        If (Me.ColVersionAplicacionOperationCompleted Is Nothing) Then
            Me.ColVersionAplicacionOperationCompleted = AddressOf Me.OnColVersionAplicacionOperationCompleted
        End If
        ' Argument order is ticket, application ID, Respuesta.
        Me.InvokeAsync("ColVersionAplicacion", New Object() {ptTicket, plngAplicacionID, pRespuesta}, Me.ColVersionAplicacionOperationCompleted, userState)
    End Sub
    
    Private Sub OnColVersionAplicacionOperationCompleted(ByVal arg As Object)
        ' Without a handler, the returned version list is discarded.
        If (Not (Me.ColVersionAplicacionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Results with its three slots unchanged.
            RaiseEvent ColVersionAplicacionCompleted(Me, New ColVersionAplicacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Lists the permissions of one application version, chosen by plngVersionAplicacionID, as a
    ''' DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColPermisosVersionAplicacion", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColPermisosVersionAplicacion(ByRef ptTicket As IDTicket, ByVal plngVersionAplicacionID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Same three-argument layout as ColVersionAplicacion, with the version ID in the middle.
        Dim results() As Object = Me.Invoke("ColPermisosVersionAplicacion", New Object() {ptTicket, plngVersionAplicacionID, pRespuesta})
        ' Slots: 0 the DataSet, 1 the ticket, 2 the Respuesta.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Non-blocking start; the outputs return through EndColPermisosVersionAplicacion.
    ''' </summary>
    Public Function BeginColPermisosVersionAplicacion(ByVal ptTicket As IDTicket, ByVal plngVersionAplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ColPermisosVersionAplicacion", New Object() {ptTicket, plngVersionAplicacionID, pRespuesta}, callback, asyncState)
    End Function
    
    Public Function EndColPermisosVersionAplicacion(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Rethrows any failure before the ByRef outputs change.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub ColPermisosVersionAplicacionAsync(ByVal ptTicket As IDTicket, ByVal plngVersionAplicacionID As Integer, ByVal pRespuesta As Respuesta)
        Me.ColPermisosVersionAplicacionAsync(ptTicket, plngVersionAplicacionID, pRespuesta, Nothing)
    End Sub
    
    Public Overloads Sub ColPermisosVersionAplicacionAsync(ByVal ptTicket As IDTicket, ByVal plngVersionAplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' The delegate is created once and stored for later calls.
        If (Me.ColPermisosVersionAplicacionOperationCompleted Is Nothing) Then
            Me.ColPermisosVersionAplicacionOperationCompleted = AddressOf Me.OnColPermisosVersionAplicacionOperationCompleted
        End If
        ' The array must follow the method's parameter order.
        Me.InvokeAsync("ColPermisosVersionAplicacion", New Object() {ptTicket, plngVersionAplicacionID, pRespuesta}, Me.ColPermisosVersionAplicacionOperationCompleted, userState)
    End Sub
    
    Private Sub OnColPermisosVersionAplicacionOperationCompleted(ByVal arg As Object)
        ' Drops the permission list when no handler is attached.
        If (Not (Me.ColPermisosVersionAplicacionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results keeps the DataSet in slot 0.
            RaiseEvent ColPermisosVersionAplicacionCompleted(Me, New ColPermisosVersionAplicacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Lists permissions of a version filtered by a second Integer, pintPermisoPID, sent after the
    ''' version ID.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColPermisosVerAp_Hijos", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColPermisosVerAp_Hijos(ByRef ptTicket As IDTicket, ByVal plngVersionAplicacionID As Integer, ByVal pintPermisoPID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Both Integer IDs are ByVal. Swapping them in this array would still compile but send
        ' each value under the other's element name.
        Dim results() As Object = Me.Invoke("ColPermisosVerAp_Hijos", New Object() {ptTicket, plngVersionAplicacionID, pintPermisoPID, pRespuesta})
        ' Four arguments with two ByRef, so three slots: 0 the DataSet, 1 the ticket, 2 the
        ' Respuesta.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' The DataSet is read last, after the ticket and Respuesta are updated.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
End Class
