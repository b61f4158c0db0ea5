' Client-side SOAP calls to a set of web-service operations. They return datasets, strings, an
' Integer or an AppProy, and some send back IDTicket and Respuesta objects. Each operation appears
' in up to three forms. The blocking form uses Invoke. The Begin/End pair uses BeginInvoke and
' EndInvoke. The event-based form uses InvokeAsync, and its completion handler raises a matching
' Completed event. Every form reads the same response array: slot 0 holds the return value for
' functions, and the following slots hold the ByRef values in declaration order, which are copied
' back into the caller's variables. Each operation's completion delegate is created on first async
' use and shared by later calls on the same instance.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class Core
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Function EndObtenerElementosComboEst(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke blocks until the call started by the matching Begin method finishes, and
        ' rethrows any fault from it. The IAsyncResult must be the one that Begin call returned.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot 0 of the response array is the dataset. This operation has no ByRef parameters, so
        ' no other slot is read. A value of another type makes CType throw InvalidCastException.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ObtenerElementosComboEstAsync(ByVal TemplateID As Integer, ByVal FieldID As Integer)
        ' The short overload passes Nothing as userState, so a Completed handler cannot tell this
        ' call apart from other calls made without a state object.
        Me.ObtenerElementosComboEstAsync(TemplateID, FieldID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ObtenerElementosComboEstAsync(ByVal TemplateID As Integer, ByVal FieldID As Integer, ByVal userState As Object)
        ' The completion delegate is built only on the first async call for this operation and
        ' then reused, so later calls share one delegate instance.
        If (Me.ObtenerElementosComboEstOperationCompleted Is Nothing) Then
            Me.ObtenerElementosComboEstOperationCompleted = AddressOf Me.OnObtenerElementosComboEstOperationCompleted
        End If
        ' InvokeAsync returns at once. When the response arrives, the stored delegate is posted to
        ' the synchronization context captured at this call, for example the UI thread of a forms
        ' application.
        Me.InvokeAsync("ObtenerElementosComboEst", New Object() {TemplateID, FieldID}, Me.ObtenerElementosComboEstOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when an async ObtenerElementosComboEst call ends. arg is the InvokeCompletedEventArgs
    ''' built by the base class, carrying the raw result array, any error, the cancel flag and the
    ''' caller's userState.
    ''' </summary>
    Private Sub OnObtenerElementosComboEstOperationCompleted(ByVal arg As Object)
        ' The backing field of the Completed event is Nothing while no handler is attached. In
        ' that case the result, including any error, is dropped without notice.
        If (Not (Me.ObtenerElementosComboEstCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is handed on unopened, and the event-args type reads the
            ' dataset from it. A failure appears only in the Error value seen by handlers, not as
            ' a thrown exception.
            RaiseEvent ObtenerElementosComboEstCompleted(Me, New ObtenerElementosComboEstCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ObtenerElementosComboDin", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerElementosComboDin(ByVal TemplateID As Integer, ByVal FieldID As Integer) As System.Data.DataSet
        ' Invoke sends TemplateID then FieldID, matching the parameter order of this method, and
        ' blocks until a response arrives. A SOAP fault or transport error is thrown from here to
        ' the caller.
        Dim results() As Object = Me.Invoke("ObtenerElementosComboDin", New Object() {TemplateID, FieldID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginObtenerElementosComboDin(ByVal TemplateID As Integer, ByVal FieldID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking. The returned IAsyncResult must later go to
        ' EndObtenerElementosComboDin to collect the dataset or the error.
        Return Me.BeginInvoke("ObtenerElementosComboDin", New Object() {TemplateID, FieldID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndObtenerElementosComboDin(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same layout as the blocking form: slot 0 is the dataset and there are no ByRef values to
        ' copy back.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ObtenerElementosComboDinAsync(ByVal TemplateID As Integer, ByVal FieldID As Integer)
        ' Delegates to the full overload with a Nothing userState.
        Me.ObtenerElementosComboDinAsync(TemplateID, FieldID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ObtenerElementosComboDinAsync(ByVal TemplateID As Integer, ByVal FieldID As Integer, ByVal userState As Object)
        ' Lazily creates the shared completion delegate for this operation, as the other async
        ' forms in this class do.
        If (Me.ObtenerElementosComboDinOperationCompleted Is Nothing) Then
            Me.ObtenerElementosComboDinOperationCompleted = AddressOf Me.OnObtenerElementosComboDinOperationCompleted
        End If
        ' The argument array must keep the same order as in the blocking and Begin forms, since
        ' the base class maps it to the message parameters by position.
        Me.InvokeAsync("ObtenerElementosComboDin", New Object() {TemplateID, FieldID}, Me.ObtenerElementosComboDinOperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenerElementosComboDinOperationCompleted(ByVal arg As Object)
        ' No subscribers means no event and the outcome is discarded.
        If (Not (Me.ObtenerElementosComboDinCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The result array, error, cancel flag and userState are passed through unchanged for
            ' the event-args type to unpack.
            RaiseEvent ObtenerElementosComboDinCompleted(Me, New ObtenerElementosComboDinCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/EjecutaSPCondicional", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function EjecutaSPCondicional(ByVal SP As String, ByVal Condicion1 As String, ByVal Condicion2 As String, ByVal Condicion3 As String) As System.Data.DataSet
        ' The four strings are sent in this fixed order: SP first, then Condicion1 to Condicion3.
        ' Reordering the array would send each value under the wrong parameter.
        Dim results() As Object = Me.Invoke("EjecutaSPCondicional", New Object() {SP, Condicion1, Condicion2, Condicion3})
        ' Only the return value comes back, since all four parameters are ByVal.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginEjecutaSPCondicional(ByVal SP As String, ByVal Condicion1 As String, ByVal Condicion2 As String, ByVal Condicion3 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form of EjecutaSPCondicional. The dataset is read later by
        ' EndEjecutaSPCondicional with the returned IAsyncResult.
        Return Me.BeginInvoke("EjecutaSPCondicional", New Object() {SP, Condicion1, Condicion2, Condicion3}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndEjecutaSPCondicional(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot 0 holds the dataset returned by the service.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub EjecutaSPCondicionalAsync(ByVal SP As String, ByVal Condicion1 As String, ByVal Condicion2 As String, ByVal Condicion3 As String)
        ' Convenience overload with no userState.
        Me.EjecutaSPCondicionalAsync(SP, Condicion1, Condicion2, Condicion3, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub EjecutaSPCondicionalAsync(ByVal SP As String, ByVal Condicion1 As String, ByVal Condicion2 As String, ByVal Condicion3 As String, ByVal userState As Object)
        ' The delegate is kept in a field so it is created once per client instance.
        If (Me.EjecutaSPCondicionalOperationCompleted Is Nothing) Then
            Me.EjecutaSPCondicionalOperationCompleted = AddressOf Me.OnEjecutaSPCondicionalOperationCompleted
        End If
        ' Completion runs OnEjecutaSPCondicionalOperationCompleted through the delegate stored
        ' above.
        Me.InvokeAsync("EjecutaSPCondicional", New Object() {SP, Condicion1, Condicion2, Condicion3}, Me.EjecutaSPCondicionalOperationCompleted, userState)
    End Sub
    
    Private Sub OnEjecutaSPCondicionalOperationCompleted(ByVal arg As Object)
        ' Without handlers the completed call has no visible effect.
        If (Not (Me.EjecutaSPCondicionalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base-class completion data in the operation-specific event args and raises
            ' the event with this client as sender.
            RaiseEvent EjecutaSPCondicionalCompleted(Me, New EjecutaSPCondicionalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColProyectosMega", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColProyectosMega(ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' pRespuesta is both sent and returned. The caller's object travels in the request, and
        ' the service's version comes back in the response.
        Dim results() As Object = Me.Invoke("ColProyectosMega", New Object() {pRespuesta})
        ' Slot 1 is the returned Respuesta, which overwrites the caller's variable. After the call
        ' it no longer refers to the object passed in, even if the service changed nothing.
        pRespuesta = CType(results(1),Respuesta)
        ' Slot 0 is the dataset, read after the ByRef copy-back.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginColProyectosMega(ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' pRespuesta is ByVal here, so the updated Respuesta reaches the caller only through the
        ' ByRef argument of EndColProyectosMega.
        Return Me.BeginInvoke("ColProyectosMega", New Object() {pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndColProyectosMega(ByVal asyncResult As System.IAsyncResult, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' As in the blocking form, slot 1 is the Respuesta and slot 0 the dataset.
        pRespuesta = CType(results(1),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ColProyectosMegaAsync(ByVal pRespuesta As Respuesta)
        ' Forwards with a Nothing userState.
        Me.ColProyectosMegaAsync(pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ColProyectosMegaAsync(ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Created once and then reused by every later ColProyectosMegaAsync call on this instance.
        If (Me.ColProyectosMegaOperationCompleted Is Nothing) Then
            Me.ColProyectosMegaOperationCompleted = AddressOf Me.OnColProyectosMegaOperationCompleted
        End If
        ' The Respuesta sent here is not updated in place. The returned one is available only
        ' inside the Completed event args.
        Me.InvokeAsync("ColProyectosMega", New Object() {pRespuesta}, Me.ColProyectosMegaOperationCompleted, userState)
    End Sub
    
    Private Sub OnColProyectosMegaOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is attached.
        If (Not (Me.ColProyectosMegaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args receive the full result array, so handlers can reach both the dataset
            ' and the returned Respuesta.
            RaiseEvent ColProyectosMegaCompleted(Me, New ColProyectosMegaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.WebMethodAttribute(MessageName:="ColProyectosMega1"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColProyectosMega2", RequestElementName:="ColProyectosMega2", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseElementName:="ColProyectosMega2Response", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColProyectosMega(ByRef ticket As IDTicket, ByRef pRespuesta As Respuesta) As <System.Xml.Serialization.XmlElementAttribute("ColProyectosMega2Result")> System.Data.DataSet
        ' Invoke is given the message name ColProyectosMega1, not the method name. The two
        ' ColProyectosMega overloads are told apart by that name. On the wire this overload uses
        ' the ColProyectosMega2 action, request element and result element set in its attributes.
        Dim results() As Object = Me.Invoke("ColProyectosMega1", New Object() {ticket, pRespuesta})
        ' Response layout for this overload: slot 0 dataset, slot 1 ticket, slot 2 pRespuesta.
        ' Each ByRef value sits one slot after the previous one, in declaration order.
        ticket = CType(results(1),IDTicket)
        ' The returned Respuesta replaces the caller's variable, just as the ticket does on the
        ' line above.
        pRespuesta = CType(results(2),Respuesta)
        ' The dataset is read from slot 0 last, after both ByRef arguments are updated.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginColProyectosMega1(ByVal ticket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same ColProyectosMega1 message name as the blocking overload, so both forms
        ' send the same SOAP operation.
        Return Me.BeginInvoke("ColProyectosMega1", New Object() {ticket, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndColProyectosMega1(ByVal asyncResult As System.IAsyncResult, ByRef ticket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same slot order as the blocking form: 1 for the ticket, 2 for pRespuesta, 0 for the
        ' dataset.
        ticket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ColProyectosMega1Async(ByVal ticket As IDTicket, ByVal pRespuesta As Respuesta)
        ' Forwards with a Nothing userState.
        Me.ColProyectosMega1Async(ticket, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ColProyectosMega1Async(ByVal ticket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Separate delegate field from the one-argument ColProyectosMega, so each overload has its
        ' own completion path and event.
        If (Me.ColProyectosMega1OperationCompleted Is Nothing) Then
            Me.ColProyectosMega1OperationCompleted = AddressOf Me.OnColProyectosMega1OperationCompleted
        End If
        ' The message name must match the one used by Invoke and BeginInvoke for this overload.
        Me.InvokeAsync("ColProyectosMega1", New Object() {ticket, pRespuesta}, Me.ColProyectosMega1OperationCompleted, userState)
    End Sub
    
    Private Sub OnColProyectosMega1OperationCompleted(ByVal arg As Object)
        ' Checks for handlers of ColProyectosMega1Completed, not of ColProyectosMegaCompleted.
        If (Not (Me.ColProyectosMega1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args get the three-slot result array described for the blocking form.
            RaiseEvent ColProyectosMega1Completed(Me, New ColProyectosMega1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ObtenerCadenaConexion", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerCadenaConexion(ByVal ProyectoId As Integer, ByVal AplicacionId As Integer, ByRef pRespuesta As Respuesta) As String
        ' ProyectoId and AplicacionId are sent ByVal and are not returned. Only pRespuesta appears
        ' again in the response.
        Dim results() As Object = Me.Invoke("ObtenerCadenaConexion", New Object() {ProyectoId, AplicacionId, pRespuesta})
        ' Slot 1 is the returned Respuesta and replaces the caller's variable.
        pRespuesta = CType(results(1),Respuesta)
        ' Slot 0 is the String result.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginObtenerCadenaConexion(ByVal ProyectoId As Integer, ByVal AplicacionId As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The updated Respuesta is obtained later through EndObtenerCadenaConexion.
        Return Me.BeginInvoke("ObtenerCadenaConexion", New Object() {ProyectoId, AplicacionId, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndObtenerCadenaConexion(ByVal asyncResult As System.IAsyncResult, ByRef pRespuesta As Respuesta) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same layout as the blocking form: slot 1 Respuesta, slot 0 String.
        pRespuesta = CType(results(1),Respuesta)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ObtenerCadenaConexionAsync(ByVal ProyectoId As Integer, ByVal AplicacionId As Integer, ByVal pRespuesta As Respuesta)
        ' Forwards with a Nothing userState.
        Me.ObtenerCadenaConexionAsync(ProyectoId, AplicacionId, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ObtenerCadenaConexionAsync(ByVal ProyectoId As Integer, ByVal AplicacionId As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Lazily creates and stores the completion delegate.
        If (Me.ObtenerCadenaConexionOperationCompleted Is Nothing) Then
            Me.ObtenerCadenaConexionOperationCompleted = AddressOf Me.OnObtenerCadenaConexionOperationCompleted
        End If
        ' Request argument order matches the blocking form: the two IDs, then pRespuesta.
        Me.InvokeAsync("ObtenerCadenaConexion", New Object() {ProyectoId, AplicacionId, pRespuesta}, Me.ObtenerCadenaConexionOperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenerCadenaConexionOperationCompleted(ByVal arg As Object)
        ' Nothing is raised while the event has no handlers.
        If (Not (Me.ObtenerCadenaConexionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the raw completion data to the operation's event args.
            RaiseEvent ObtenerCadenaConexionCompleted(Me, New ObtenerCadenaConexionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ObtenerCadenaConexionDSN", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub ObtenerCadenaConexionDSN(ByVal ProyectoId As Integer, ByVal AplicacionId As Integer, ByRef pRespuesta As Respuesta, ByRef sDSN As String, ByRef strUsrPwd As String)
        ' This operation is a Sub with no return value, so the response array starts directly with
        ' the ByRef values. All three ByRef values are also sent in the request, so their current
        ' contents travel to the service.
        Dim results() As Object = Me.Invoke("ObtenerCadenaConexionDSN", New Object() {ProyectoId, AplicacionId, pRespuesta, sDSN, strUsrPwd})
        ' Slot 0 here is pRespuesta, not a return value. In functions such as
        ' ObtenerCadenaConexion the Respuesta sits in slot 1. Copying this pattern to a function
        ' would shift every index by one.
        pRespuesta = CType(results(0),Respuesta)
        ' Slot 1 is sDSN and slot 2, below, is strUsrPwd. Both replace the caller's variables.
        sDSN = CType(results(1),String)
        strUsrPwd = CType(results(2),String)
    End Sub
    
    '''<remarks/>
    Public Function BeginObtenerCadenaConexionDSN(ByVal ProyectoId As Integer, ByVal AplicacionId As Integer, ByVal pRespuesta As Respuesta, ByVal sDSN As String, ByVal strUsrPwd As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' All five values are sent, including the current sDSN and strUsrPwd. The returned ones
        ' are read by EndObtenerCadenaConexionDSN.
        Return Me.BeginInvoke("ObtenerCadenaConexionDSN", New Object() {ProyectoId, AplicacionId, pRespuesta, sDSN, strUsrPwd}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndObtenerCadenaConexionDSN(ByVal asyncResult As System.IAsyncResult, ByRef pRespuesta As Respuesta, ByRef sDSN As String, ByRef strUsrPwd As String)
        ' Once the call ends, the three ByRef values are unpacked from slots 0, 1 and 2, with no
        ' return value ahead of them.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        pRespuesta = CType(results(0),Respuesta)
        sDSN = CType(results(1),String)
        strUsrPwd = CType(results(2),String)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ObtenerCadenaConexionDSNAsync(ByVal ProyectoId As Integer, ByVal AplicacionId As Integer, ByVal pRespuesta As Respuesta, ByVal sDSN As String, ByVal strUsrPwd As String)
        ' Forwards with a Nothing userState.
        Me.ObtenerCadenaConexionDSNAsync(ProyectoId, AplicacionId, pRespuesta, sDSN, strUsrPwd, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ObtenerCadenaConexionDSNAsync(ByVal ProyectoId As Integer, ByVal AplicacionId As Integer, ByVal pRespuesta As Respuesta, ByVal sDSN As String, ByVal strUsrPwd As String, ByVal userState As Object)
        ' The delegate is built once and shared by later async calls of this operation.
        If (Me.ObtenerCadenaConexionDSNOperationCompleted Is Nothing) Then
            Me.ObtenerCadenaConexionDSNOperationCompleted = AddressOf Me.OnObtenerCadenaConexionDSNOperationCompleted
        End If
        ' Argument order must match the blocking form so each value maps to the right message
        ' part.
        Me.InvokeAsync("ObtenerCadenaConexionDSN", New Object() {ProyectoId, AplicacionId, pRespuesta, sDSN, strUsrPwd}, Me.ObtenerCadenaConexionDSNOperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenerCadenaConexionDSNOperationCompleted(ByVal arg As Object)
        ' Without handlers the returned values are discarded.
        If (Not (Me.ObtenerCadenaConexionDSNCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the raw array, whose slots start at 0 with pRespuesta as in the
            ' blocking form.
            RaiseEvent ObtenerCadenaConexionDSNCompleted(Me, New ObtenerCadenaConexionDSNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ABC_AppProy", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ABC_AppProy(ByRef ptTicket As IDTicket, ByRef pAppProy As AppProy, ByVal poperABC As OperacionesABC, ByRef pRespuesta As Respuesta) As Integer
        ' poperABC is ByVal, so it is sent but not returned. ptTicket, pAppProy and pRespuesta are
        ' ByRef, so the response carries them back after the Integer result.
        Dim results() As Object = Me.Invoke("ABC_AppProy", New Object() {ptTicket, pAppProy, poperABC, pRespuesta})
        ' Worked layout: slot 0 Integer, slot 1 ptTicket, slot 2 pAppProy, slot 3 pRespuesta.
        ' poperABC takes no slot, even though it sits between pAppProy and pRespuesta in the
        ' request.
        ptTicket = CType(results(1),IDTicket)
        ' The caller's AppProy variable is replaced by the object the service returns.
        pAppProy = CType(results(2),AppProy)
        pRespuesta = CType(results(3),Respuesta)
        ' CType of a missing value to Integer yields 0 rather than throwing.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Function BeginABC_AppProy(ByVal ptTicket As IDTicket, ByVal pAppProy As AppProy, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The ByRef values are read back later by EndABC_AppProy, since here they are ByVal.
        Return Me.BeginInvoke("ABC_AppProy", New Object() {ptTicket, pAppProy, poperABC, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndABC_AppProy(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pAppProy As AppProy, ByRef pRespuesta As Respuesta) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same four-slot layout as the blocking form.
        ptTicket = CType(results(1),IDTicket)
        pAppProy = CType(results(2),AppProy)
        pRespuesta = CType(results(3),Respuesta)
        ' Slot 0 is the Integer result.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ABC_AppProyAsync(ByVal ptTicket As IDTicket, ByVal pAppProy As AppProy, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta)
        ' Forwards with a Nothing userState.
        Me.ABC_AppProyAsync(ptTicket, pAppProy, poperABC, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ABC_AppProyAsync(ByVal ptTicket As IDTicket, ByVal pAppProy As AppProy, ByVal poperABC As OperacionesABC, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Lazily creates and stores the completion delegate.
        If (Me.ABC_AppProyOperationCompleted Is Nothing) Then
            Me.ABC_AppProyOperationCompleted = AddressOf Me.OnABC_AppProyOperationCompleted
        End If
        ' The four request values keep the blocking form's order, with poperABC third.
        Me.InvokeAsync("ABC_AppProy", New Object() {ptTicket, pAppProy, poperABC, pRespuesta}, Me.ABC_AppProyOperationCompleted, userState)
    End Sub
    
    Private Sub OnABC_AppProyOperationCompleted(ByVal arg As Object)
        ' The event is raised only when handlers are attached.
        If (Not (Me.ABC_AppProyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive all four returned slots through the event args.
            RaiseEvent ABC_AppProyCompleted(Me, New ABC_AppProyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/CargaAppProy", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CargaAppProy(ByRef ptTicket As IDTicket, ByVal pnProyectoID As Integer, ByVal pnaplicacionID As Integer, ByRef pRespuesta As Respuesta) As AppProy
        ' The two IDs are sent ByVal and not returned. Only ptTicket and pRespuesta come back
        ' besides the AppProy result.
        Dim results() As Object = Me.Invoke("CargaAppProy", New Object() {ptTicket, pnProyectoID, pnaplicacionID, pRespuesta})
        ' Slot 1 is ptTicket and slot 2 is pRespuesta. The IDs take no slot in the response.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' Slot 0 is the loaded AppProy. It is Nothing if the response carries no value.
        Return CType(results(0),AppProy)
    End Function
    
    '''<remarks/>
    Public Function BeginCargaAppProy(ByVal ptTicket As IDTicket, ByVal pnProyectoID As Integer, ByVal pnaplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returned ticket and Respuesta are available only through EndCargaAppProy.
        Return Me.BeginInvoke("CargaAppProy", New Object() {ptTicket, pnProyectoID, pnaplicacionID, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCargaAppProy(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As AppProy
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same slot order as the blocking form.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),AppProy)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CargaAppProyAsync(ByVal ptTicket As IDTicket, ByVal pnProyectoID As Integer, ByVal pnaplicacionID As Integer, ByVal pRespuesta As Respuesta)
        ' Forwards with a Nothing userState.
        Me.CargaAppProyAsync(ptTicket, pnProyectoID, pnaplicacionID, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CargaAppProyAsync(ByVal ptTicket As IDTicket, ByVal pnProyectoID As Integer, ByVal pnaplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' The delegate is built once per instance.
        If (Me.CargaAppProyOperationCompleted Is Nothing) Then
            Me.CargaAppProyOperationCompleted = AddressOf Me.OnCargaAppProyOperationCompleted
        End If
        ' Request values in the same order as the blocking form.
        Me.InvokeAsync("CargaAppProy", New Object() {ptTicket, pnProyectoID, pnaplicacionID, pRespuesta}, Me.CargaAppProyOperationCompleted, userState)
    End Sub
    
    Private Sub OnCargaAppProyOperationCompleted(ByVal arg As Object)
        ' Skips the event when no handler is attached.
        If (Not (Me.CargaAppProyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the three-slot result array to the event args.
            RaiseEvent CargaAppProyCompleted(Me, New CargaAppProyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColAppProy", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColAppProy(ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Both parameters are ByRef, so both are sent and both come back.
        Dim results() As Object = Me.Invoke("ColAppProy", New Object() {ptTicket, pRespuesta})
        ' Slot 1 is ptTicket and slot 2 pRespuesta, following the dataset in slot 0.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginColAppProy(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The updated ticket and Respuesta come only from EndColAppProy.
        Return Me.BeginInvoke("ColAppProy", New Object() {ptTicket, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndColAppProy(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same layout as the blocking form.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ColAppProyAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta)
        ' Forwards with a Nothing userState.
        Me.ColAppProyAsync(ptTicket, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ColAppProyAsync(ByVal ptTicket As IDTicket, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Lazily creates the shared completion delegate.
        If (Me.ColAppProyOperationCompleted Is Nothing) Then
            Me.ColAppProyOperationCompleted = AddressOf Me.OnColAppProyOperationCompleted
        End If
        ' Request order: ptTicket, then pRespuesta.
        Me.InvokeAsync("ColAppProy", New Object() {ptTicket, pRespuesta}, Me.ColAppProyOperationCompleted, userState)
    End Sub
    
    Private Sub OnColAppProyOperationCompleted(ByVal arg As Object)
        ' Nothing is raised while the event has no handlers.
        If (Not (Me.ColAppProyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion data in the operation's event args.
            RaiseEvent ColAppProyCompleted(Me, New ColAppProyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ColAppProyTipo", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ColAppProyTipo() As System.Data.DataSet
        ' New Object(-1) {} is an empty array: an upper bound of -1 gives zero elements, so the
        ' request carries no parameters.
        Dim results() As Object = Me.Invoke("ColAppProyTipo", New Object(-1) {})
        ' With no ByRef parameters, slot 0 is the only value read.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginColAppProyTipo(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same empty argument array as the blocking form.
        Return Me.BeginInvoke("ColAppProyTipo", New Object(-1) {}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndColAppProyTipo(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot 0 is the dataset.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ColAppProyTipoAsync()
        ' Forwards with a Nothing userState.
        Me.ColAppProyTipoAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ColAppProyTipoAsync(ByVal userState As Object)
        ' Created once and reused by later ColAppProyTipoAsync calls.
        If (Me.ColAppProyTipoOperationCompleted Is Nothing) Then
            Me.ColAppProyTipoOperationCompleted = AddressOf Me.OnColAppProyTipoOperationCompleted
        End If
        ' Sends no parameters, and completion goes through the delegate stored above.
        Me.InvokeAsync("ColAppProyTipo", New Object(-1) {}, Me.ColAppProyTipoOperationCompleted, userState)
    End Sub
    
    Private Sub OnColAppProyTipoOperationCompleted(ByVal arg As Object)
        ' The completion is ignored when no handler is attached.
        If (Not (Me.ColAppProyTipoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises ColAppProyTipoCompleted with this client as sender and the raw completion
            ' data in the event args.
            RaiseEvent ColAppProyTipoCompleted(Me, New ColAppProyTipoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
