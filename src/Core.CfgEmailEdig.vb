' Client-side SOAP calls to a user web service: creating, deleting, updating and reading email
' configuration records, looking users up by a numeric identity value or a string user ID, and
' fetching several lookup datasets. Each operation comes in three shapes over the
' SoapHttpClientProtocol base: a blocking call through Invoke, a Begin/End pair over BeginInvoke
' and EndInvoke, and an event-based Async call over InvokeAsync whose private handler raises a
' matching Completed event. Every operation sends a ticket and a response object along with its
' own arguments and reads back a three-slot result: the return value at index 0, then the ticket
' and the response at indexes 1 and 2. The operation name string passed to the base class must
' equal the name of the synchronous method carrying the SoapDocumentMethod attribute, because the
' base class finds the message layout through that method. Async calls on one instance share a
' single completion delegate per operation, created on first use.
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
    Private Sub OnCambiar_DynamicUsrDataOperationCompleted(ByVal arg As Object)
        ' Completion handler for the Cambiar_DynamicUsrData async call, which InvokeAsync posts
        ' with the outcome. The test reads the event's backing delegate, so when nothing is
        ' subscribed the result is dropped, including any error, and nobody sees it.
        If (Not (Me.Cambiar_DynamicUsrDataCompletedEvent) Is Nothing) Then
            ' The base class posts an InvokeCompletedEventArgs here, and any other argument would
            ' make this cast throw an InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array, the Error, the Cancelled flag and the caller's userState are
            ' passed on unchanged. The subscriber therefore sees the same layout as the blocking
            ' call: the return value, then the ticket, then the response.
            RaiseEvent Cambiar_DynamicUsrDataCompleted(Me, New Cambiar_DynamicUsrDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/InsertCfgEmail", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertCfgEmail(ByRef pTicket As IDTicket, ByVal nombre As String, ByVal email As String, ByVal password As String, ByVal smtp As String, ByVal puerto As Integer, ByVal ssl As Boolean, ByRef pRespuesta As Respuesta) As Boolean
        ' Invoke serialises these eight values in this order into a wrapped, literal SOAP request
        ' and blocks until the reply arrives. A SOAP fault or transport failure surfaces here as
        ' an exception, before either ByRef argument is assigned. The string must stay equal to
        ' this method's name.
        Dim results() As Object = Me.Invoke("InsertCfgEmail", New Object() {pTicket, nombre, email, password, smtp, puerto, ssl, pRespuesta})
        ' After a successful call the array holds {Boolean, IDTicket, Respuesta}. Index 1 is the
        ' ticket read back from the response and it overwrites the caller's pTicket variable, so
        ' any other reference to the old ticket is not updated.
        pTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' Index 0 is the operation's own return value, unboxed by CType. With Option Strict Off
        ' nothing at compile time ties an index to its type, so swapping indexes in these lines
        ' would fail only at run time.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginInsertCfgEmail(ByVal pTicket As IDTicket, ByVal nombre As String, ByVal email As String, ByVal password As String, ByVal smtp As String, ByVal puerto As Integer, ByVal ssl As Boolean, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking. Here the ticket and response are passed by
        ' value, and their returned values come back only through EndInsertCfgEmail. The callback
        ' and asyncState go straight to BeginInvoke.
        Return Me.BeginInvoke("InsertCfgEmail", New Object() {pTicket, nombre, email, password, smtp, puerto, ssl, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndInsertCfgEmail(ByVal asyncResult As System.IAsyncResult, ByRef pTicket As IDTicket, ByRef pRespuesta As Respuesta) As Boolean
        ' EndInvoke waits for the call started by BeginInsertCfgEmail if it has not finished yet,
        ' and it rethrows any failure from that call. The IAsyncResult passed in must be the one
        ' Begin returned.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        pTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertCfgEmailAsync(ByVal pTicket As IDTicket, ByVal nombre As String, ByVal email As String, ByVal password As String, ByVal smtp As String, ByVal puerto As Integer, ByVal ssl As Boolean, ByVal pRespuesta As Respuesta)
        ' Forwards with a Nothing userState, so completions started through this overload cannot
        ' be told apart by their state.
        Me.InsertCfgEmailAsync(pTicket, nombre, email, password, smtp, puerto, ssl, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertCfgEmailAsync(ByVal pTicket As IDTicket, ByVal nombre As String, ByVal email As String, ByVal password As String, ByVal smtp As String, ByVal puerto As Integer, ByVal ssl As Boolean, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' The completion delegate is created the first time this runs and is kept in the field.
        ' Every later InsertCfgEmailAsync call on this instance reuses it instead of allocating a
        ' new one.
        If (Me.InsertCfgEmailOperationCompleted Is Nothing) Then
            Me.InsertCfgEmailOperationCompleted = AddressOf Me.OnInsertCfgEmailOperationCompleted
        End If
        ' InvokeAsync returns at once. When the exchange ends, OnInsertCfgEmailOperationCompleted
        ' runs with the outcome and userState passes through unchanged. On this path the caller's
        ' pTicket and pRespuesta variables are never reassigned; the returned values appear only
        ' in the event's results.
        Me.InvokeAsync("InsertCfgEmail", New Object() {pTicket, nombre, email, password, smtp, puerto, ssl, pRespuesta}, Me.InsertCfgEmailOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertCfgEmailOperationCompleted(ByVal arg As Object)
        ' InsertCfgEmailCompleted is raised only when a handler is attached, so a failed insert
        ' that finishes with no subscriber goes unreported.
        If (Not (Me.InsertCfgEmailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertCfgEmailCompleted(Me, New InsertCfgEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/DeleteCfgEmail", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteCfgEmail(ByRef pTicket As IDTicket, ByVal idEmail As Integer, ByRef pRespuesta As Respuesta) As Boolean
        ' Sends the ticket, the integer idEmail and the response object in that order. The result
        ' is the same three-slot array as the insert, with a Boolean at index 0.
        Dim results() As Object = Me.Invoke("DeleteCfgEmail", New Object() {pTicket, idEmail, pRespuesta})
        pTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginDeleteCfgEmail(ByVal pTicket As IDTicket, ByVal idEmail As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The integer idEmail is boxed into the argument array. The ticket and response travel by
        ' value until EndDeleteCfgEmail reads their returned values.
        Return Me.BeginInvoke("DeleteCfgEmail", New Object() {pTicket, idEmail, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDeleteCfgEmail(ByVal asyncResult As System.IAsyncResult, ByRef pTicket As IDTicket, ByRef pRespuesta As Respuesta) As Boolean
        ' Indexes 1 and 2 mirror the blocking DeleteCfgEmail. The returned ticket and response
        ' reach the caller's variables only when this End method is called.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        pTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteCfgEmailAsync(ByVal pTicket As IDTicket, ByVal idEmail As Integer, ByVal pRespuesta As Respuesta)
        Me.DeleteCfgEmailAsync(pTicket, idEmail, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteCfgEmailAsync(ByVal pTicket As IDTicket, ByVal idEmail As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' The delegate is created once per instance, as on the insert path. Each operation keeps
        ' its own field, so every completion reaches its own event.
        If (Me.DeleteCfgEmailOperationCompleted Is Nothing) Then
            Me.DeleteCfgEmailOperationCompleted = AddressOf Me.OnDeleteCfgEmailOperationCompleted
        End If
        ' Non-blocking delete. Completion goes through OnDeleteCfgEmailOperationCompleted to
        ' DeleteCfgEmailCompleted, and the caller's ticket and response variables stay untouched.
        Me.InvokeAsync("DeleteCfgEmail", New Object() {pTicket, idEmail, pRespuesta}, Me.DeleteCfgEmailOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteCfgEmailOperationCompleted(ByVal arg As Object)
        ' With no DeleteCfgEmailCompleted subscriber, the delete's outcome and any error are
        ' discarded here.
        If (Not (Me.DeleteCfgEmailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteCfgEmailCompleted(Me, New DeleteCfgEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/UpdateCfgEmail", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateCfgEmail(ByRef pTicket As IDTicket, ByVal idEmail As Integer, ByVal nombre As String, ByVal email As String, ByVal password As String, ByVal smtp As String, ByVal puerto As Integer, ByVal ssl As Boolean, ByRef pRespuesta As Respuesta) As Boolean
        ' The update sends idEmail first and then the same six fields as the insert, nine values
        ' in all. The base class maps array positions to this method's parameters, so the order
        ' must follow the parameter list.
        Dim results() As Object = Me.Invoke("UpdateCfgEmail", New Object() {pTicket, idEmail, nombre, email, password, smtp, puerto, ssl, pRespuesta})
        pTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginUpdateCfgEmail(ByVal pTicket As IDTicket, ByVal idEmail As Integer, ByVal nombre As String, ByVal email As String, ByVal password As String, ByVal smtp As String, ByVal puerto As Integer, ByVal ssl As Boolean, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same nine values in the same order as the blocking update, followed by the callback and
        ' state that BeginInvoke hands back on completion.
        Return Me.BeginInvoke("UpdateCfgEmail", New Object() {pTicket, idEmail, nombre, email, password, smtp, puerto, ssl, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUpdateCfgEmail(ByVal asyncResult As System.IAsyncResult, ByRef pTicket As IDTicket, ByRef pRespuesta As Respuesta) As Boolean
        ' Completes BeginUpdateCfgEmail and unpacks the same three slots as the blocking update,
        ' rethrowing any failure from the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        pTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateCfgEmailAsync(ByVal pTicket As IDTicket, ByVal idEmail As Integer, ByVal nombre As String, ByVal email As String, ByVal password As String, ByVal smtp As String, ByVal puerto As Integer, ByVal ssl As Boolean, ByVal pRespuesta As Respuesta)
        Me.UpdateCfgEmailAsync(pTicket, idEmail, nombre, email, password, smtp, puerto, ssl, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateCfgEmailAsync(ByVal pTicket As IDTicket, ByVal idEmail As Integer, ByVal nombre As String, ByVal email As String, ByVal password As String, ByVal smtp As String, ByVal puerto As Integer, ByVal ssl As Boolean, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Lazy creation of the update's completion delegate, shared by every later
        ' UpdateCfgEmailAsync call on this instance.
        If (Me.UpdateCfgEmailOperationCompleted Is Nothing) Then
            Me.UpdateCfgEmailOperationCompleted = AddressOf Me.OnUpdateCfgEmailOperationCompleted
        End If
        ' This nine-value array must keep the order used in UpdateCfgEmail and
        ' BeginUpdateCfgEmail, or values would be sent under the wrong parameters.
        Me.InvokeAsync("UpdateCfgEmail", New Object() {pTicket, idEmail, nombre, email, password, smtp, puerto, ssl, pRespuesta}, Me.UpdateCfgEmailOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateCfgEmailOperationCompleted(ByVal arg As Object)
        ' Raises UpdateCfgEmailCompleted only if a handler is attached. Otherwise the Boolean
        ' result and any error are lost.
        If (Not (Me.UpdateCfgEmailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateCfgEmailCompleted(Me, New UpdateCfgEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/SelectCfgEmail", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectCfgEmail(ByRef pTicket As IDTicket, ByVal idEmail As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Reads one email configuration by idEmail. Index 0 of the results is a DataSet rather
        ' than a Boolean, so the final cast differs from the write operations.
        Dim results() As Object = Me.Invoke("SelectCfgEmail", New Object() {pTicket, idEmail, pRespuesta})
        pTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' CType on Nothing yields Nothing, so a response without a dataset reaches the caller as
        ' Nothing rather than raising an error.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginSelectCfgEmail(ByVal pTicket As IDTicket, ByVal idEmail As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the select without blocking. The DataSet, ticket and response are available only
        ' through EndSelectCfgEmail.
        Return Me.BeginInvoke("SelectCfgEmail", New Object() {pTicket, idEmail, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSelectCfgEmail(ByVal asyncResult As System.IAsyncResult, ByRef pTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Unpacks the same slots as the blocking select. The DataSet at index 0 is cast last,
        ' after the ByRef ticket and response have been assigned.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        pTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelectCfgEmailAsync(ByVal pTicket As IDTicket, ByVal idEmail As Integer, ByVal pRespuesta As Respuesta)
        Me.SelectCfgEmailAsync(pTicket, idEmail, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelectCfgEmailAsync(ByVal pTicket As IDTicket, ByVal idEmail As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' First use creates the select's completion delegate, and later calls on this instance
        ' reuse it.
        If (Me.SelectCfgEmailOperationCompleted Is Nothing) Then
            Me.SelectCfgEmailOperationCompleted = AddressOf Me.OnSelectCfgEmailOperationCompleted
        End If
        Me.InvokeAsync("SelectCfgEmail", New Object() {pTicket, idEmail, pRespuesta}, Me.SelectCfgEmailOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectCfgEmailOperationCompleted(ByVal arg As Object)
        ' Raises SelectCfgEmailCompleted with the raw results, so the DataSet sits at index 0 of
        ' the Results array handed to the event arguments.
        If (Not (Me.SelectCfgEmailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectCfgEmailCompleted(Me, New SelectCfgEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/GetUserByNoIdentidad", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserByNoIdentidad(ByRef ptTicket As IDTicket, ByVal noIdentidad As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Lookup by the integer noIdentidad. In this group the ticket parameter is named ptTicket,
        ' but the wire order stays ticket, argument, response, and the ticket and response again
        ' come back at indexes 1 and 2.
        Dim results() As Object = Me.Invoke("GetUserByNoIdentidad", New Object() {ptTicket, noIdentidad, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetUserByNoIdentidad(ByVal ptTicket As IDTicket, ByVal noIdentidad As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the identity lookup. The three values go by value, and the updated ticket
        ' is read only in EndGetUserByNoIdentidad.
        Return Me.BeginInvoke("GetUserByNoIdentidad", New Object() {ptTicket, noIdentidad, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetUserByNoIdentidad(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Completes the identity lookup and unpacks the same layout, with the DataSet at index 0.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUserByNoIdentidadAsync(ByVal ptTicket As IDTicket, ByVal noIdentidad As Integer, ByVal pRespuesta As Respuesta)
        Me.GetUserByNoIdentidadAsync(ptTicket, noIdentidad, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUserByNoIdentidadAsync(ByVal ptTicket As IDTicket, ByVal noIdentidad As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Creates the lookup's completion delegate once and keeps it for every later
        ' GetUserByNoIdentidadAsync call on this instance.
        If (Me.GetUserByNoIdentidadOperationCompleted Is Nothing) Then
            Me.GetUserByNoIdentidadOperationCompleted = AddressOf Me.OnGetUserByNoIdentidadOperationCompleted
        End If
        Me.InvokeAsync("GetUserByNoIdentidad", New Object() {ptTicket, noIdentidad, pRespuesta}, Me.GetUserByNoIdentidadOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUserByNoIdentidadOperationCompleted(ByVal arg As Object)
        ' GetUserByNoIdentidadCompleted fires only with a subscriber, and the dataset in the
        ' results is otherwise discarded.
        If (Not (Me.GetUserByNoIdentidadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUserByNoIdentidadCompleted(Me, New GetUserByNoIdentidadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/GetUserByUsrID", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserByUsrID(ByRef ptTicket As IDTicket, ByVal usrID As String, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Lookup by the string usrID. No check is made on usrID here, so whatever value is passed,
        ' Nothing or empty included, goes into the request as it is.
        Dim results() As Object = Me.Invoke("GetUserByUsrID", New Object() {ptTicket, usrID, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGetUserByUsrID(ByVal ptTicket As IDTicket, ByVal usrID As String, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the user-ID lookup. The callback receives the IAsyncResult that must be
        ' passed to EndGetUserByUsrID.
        Return Me.BeginInvoke("GetUserByUsrID", New Object() {ptTicket, usrID, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetUserByUsrID(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUserByUsrIDAsync(ByVal ptTicket As IDTicket, ByVal usrID As String, ByVal pRespuesta As Respuesta)
        Me.GetUserByUsrIDAsync(ptTicket, usrID, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUserByUsrIDAsync(ByVal ptTicket As IDTicket, ByVal usrID As String, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Lazily created completion delegate for the user-ID lookup, reused by later calls on this
        ' instance.
        If (Me.GetUserByUsrIDOperationCompleted Is Nothing) Then
            Me.GetUserByUsrIDOperationCompleted = AddressOf Me.OnGetUserByUsrIDOperationCompleted
        End If
        Me.InvokeAsync("GetUserByUsrID", New Object() {ptTicket, usrID, pRespuesta}, Me.GetUserByUsrIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUserByUsrIDOperationCompleted(ByVal arg As Object)
        ' Without a GetUserByUsrIDCompleted subscriber, the lookup's result and any error are
        ' dropped.
        If (Not (Me.GetUserByUsrIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUserByUsrIDCompleted(Me, New GetUserByUsrIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/Get_Edig", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Get_Edig(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Get_Edig takes nothing besides the ticket and response, so the request array holds two
        ' values. The results still hold three: the DataSet plus the two ByRef values.
        Dim results() As Object = Me.Invoke("Get_Edig", New Object() {ptTicket, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        ' Index 2 exists even though only two values were sent, because the results are laid out
        ' as the return value followed by the ByRef parameters, not by request position.
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGet_Edig(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Two-value Begin call. The ticket and response are sent by value, and EndGet_Edig returns
        ' the updated copies.
        Return Me.BeginInvoke("Get_Edig", New Object() {ptTicket, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGet_Edig(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Get_EdigAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        Me.Get_EdigAsync(ptTicket, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Get_EdigAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' First use creates the Get_Edig completion delegate, and later calls reuse it.
        If (Me.Get_EdigOperationCompleted Is Nothing) Then
            Me.Get_EdigOperationCompleted = AddressOf Me.OnGet_EdigOperationCompleted
        End If
        Me.InvokeAsync("Get_Edig", New Object() {ptTicket, pRespuesta}, Me.Get_EdigOperationCompleted, userState)
    End Sub
    
    Private Sub OnGet_EdigOperationCompleted(ByVal arg As Object)
        ' Get_EdigCompleted is raised only when a handler is attached.
        If (Not (Me.Get_EdigCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Get_EdigCompleted(Me, New Get_EdigCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/Get_Proyecto", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Get_Proyecto(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Get_Proyecto has the same shape as Get_Edig: two values in, a DataSet, ticket and
        ' response out.
        Dim results() As Object = Me.Invoke("Get_Proyecto", New Object() {ptTicket, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGet_Proyecto(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Get_Proyecto", New Object() {ptTicket, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGet_Proyecto(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Waits for BeginGet_Proyecto if needed and rethrows its failure, then unpacks the three
        ' slots.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Get_ProyectoAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        Me.Get_ProyectoAsync(ptTicket, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Get_ProyectoAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Once-per-instance creation of the Get_Proyecto completion delegate.
        If (Me.Get_ProyectoOperationCompleted Is Nothing) Then
            Me.Get_ProyectoOperationCompleted = AddressOf Me.OnGet_ProyectoOperationCompleted
        End If
        Me.InvokeAsync("Get_Proyecto", New Object() {ptTicket, pRespuesta}, Me.Get_ProyectoOperationCompleted, userState)
    End Sub
    
    Private Sub OnGet_ProyectoOperationCompleted(ByVal arg As Object)
        If (Not (Me.Get_ProyectoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Get_ProyectoCompleted(Me, New Get_ProyectoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/Get_Tipo_Lotes", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Get_Tipo_Lotes(ByRef ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' ProyectoID and AplicacionID go between the ticket and the response. For example, a call
        ' with 5 and 2 sends {ticket, 5, 2, respuesta} and still reads the dataset, ticket and
        ' response from indexes 0, 1 and 2.
        Dim results() As Object = Me.Invoke("Get_Tipo_Lotes", New Object() {ptTicket, ProyectoID, AplicacionID, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGet_Tipo_Lotes(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form with the same four-value order as the blocking Get_Tipo_Lotes.
        Return Me.BeginInvoke("Get_Tipo_Lotes", New Object() {ptTicket, ProyectoID, AplicacionID, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGet_Tipo_Lotes(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Get_Tipo_LotesAsync(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal pRespuesta As Respuesta)
        Me.Get_Tipo_LotesAsync(ptTicket, ProyectoID, AplicacionID, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Get_Tipo_LotesAsync(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Lazily created completion delegate for Get_Tipo_Lotes, reused across calls.
        If (Me.Get_Tipo_LotesOperationCompleted Is Nothing) Then
            Me.Get_Tipo_LotesOperationCompleted = AddressOf Me.OnGet_Tipo_LotesOperationCompleted
        End If
        ' The four values must keep the order ticket, ProyectoID, AplicacionID, response, matching
        ' the blocking method's parameters.
        Me.InvokeAsync("Get_Tipo_Lotes", New Object() {ptTicket, ProyectoID, AplicacionID, pRespuesta}, Me.Get_Tipo_LotesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGet_Tipo_LotesOperationCompleted(ByVal arg As Object)
        ' Raises Get_Tipo_LotesCompleted only for subscribers, so the dataset is otherwise lost.
        If (Not (Me.Get_Tipo_LotesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Get_Tipo_LotesCompleted(Me, New Get_Tipo_LotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/Get_Tipo_Lotes_Permiso", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Get_Tipo_Lotes_Permiso(ByRef ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal PermisoID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Adds PermisoID as a third integer, giving five request values. The result indexes do not
        ' move, because only the ticket and the response are ByRef.
        Dim results() As Object = Me.Invoke("Get_Tipo_Lotes_Permiso", New Object() {ptTicket, ProyectoID, AplicacionID, PermisoID, pRespuesta})
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGet_Tipo_Lotes_Permiso(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal PermisoID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same five values in the same order as the blocking call, followed by the callback and
        ' state.
        Return Me.BeginInvoke("Get_Tipo_Lotes_Permiso", New Object() {ptTicket, ProyectoID, AplicacionID, PermisoID, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGet_Tipo_Lotes_Permiso(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Completes the permission-filtered lookup and unpacks the DataSet at index 0, with the
        ' ticket and response at 1 and 2.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Get_Tipo_Lotes_PermisoAsync(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal PermisoID As Integer, ByVal pRespuesta As Respuesta)
        ' Forwards with a Nothing userState to the overload that also takes userState, which
        ' starts the non-blocking call for this operation.
        Me.Get_Tipo_Lotes_PermisoAsync(ptTicket, ProyectoID, AplicacionID, PermisoID, pRespuesta, Nothing)
    End Sub
    
End Class
