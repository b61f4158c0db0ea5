' Turns a set of remote user and login operations of a SOAP web service into ordinary methods on
' the Core client, each sent as a document/literal wrapped message through the
' SoapHttpClientProtocol base class. Each operation has a blocking call through Invoke and a
' Begin/End pair built on BeginInvoke and EndInvoke, and all but GetLoginMetadata also have an
' event-based Async form. The Async form routes completion through a lazily created callback field
' to a Completed event. Replies come back as an object array holding the return value first, if
' any, then each ByRef parameter in declaration order, and the blocking and End methods unpack it
' by fixed index. An IDTicket is passed in and read back by the configuration and query
' operations, while the operations that return an IDTicket take credentials and none.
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
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ABC_CFGCBEDig", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub ABC_CFGCBEDig(ByRef ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal Tipo As Integer, ByVal TipoCB As Integer, ByVal ClaveCB As String, ByVal Patron As Integer, ByVal Descripcion As String, ByVal TipoDocumentoID As Integer, ByVal SeGraba As Boolean, ByVal EsSeparador As Boolean, ByVal EsMultipagina As Boolean, ByVal EsFolio As Boolean, ByVal CambiarSucursal As Boolean, ByVal SeRota As Short, ByVal EsDobleCara As Boolean, ByVal TipoDocumentoIDReverso As Integer, ByRef pRespuesta As Respuesta)
        ' The name passed to Invoke selects this method's metadata, including the SOAP action in
        ' the attribute above. The array must list the arguments in exactly the signature's order,
        ' because they are written positionally into the wrapped request element. ptTicket and
        ' pRespuesta are sent as well as received, since they are ByRef.
        Dim results() As Object = Me.Invoke("ABC_CFGCBEDig", New Object() {ptTicket, ProyectoID, AplicacionID, Tipo, TipoCB, ClaveCB, Patron, Descripcion, TipoDocumentoID, SeGraba, EsSeparador, EsMultipagina, EsFolio, CambiarSucursal, SeRota, EsDobleCara, TipoDocumentoIDReverso, pRespuesta})
        ' With no return value, the reply array holds only the ByRef parameters: index 0 is
        ' ptTicket and index 1 is pRespuesta. The caller's ticket variable is therefore
        ' overwritten by whatever the service sends back.
        ptTicket = CType(results(0),IDTicket)
        ' A SOAP fault never reaches these casts, because Invoke throws a SoapException before
        ' returning. A slot of another type would raise InvalidCastException here, after ptTicket
        ' has already been reassigned.
        pRespuesta = CType(results(1),Respuesta)
    End Sub
    
    '''<remarks/>
    Public Function BeginABC_CFGCBEDig(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal Tipo As Integer, ByVal TipoCB As Integer, ByVal ClaveCB As String, ByVal Patron As Integer, ByVal Descripcion As String, ByVal TipoDocumentoID As Integer, ByVal SeGraba As Boolean, ByVal EsSeparador As Boolean, ByVal EsMultipagina As Boolean, ByVal EsFolio As Boolean, ByVal CambiarSucursal As Boolean, ByVal SeRota As Short, ByVal EsDobleCara As Boolean, ByVal TipoDocumentoIDReverso As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Parameters that are ByRef in the blocking call are taken ByVal here, because nothing can
        ' be written back when the request is only started. The outputs are collected later by
        ' EndABC_CFGCBEDig with the IAsyncResult returned here. callback runs when the reply
        ' arrives, and asyncState comes back through IAsyncResult.AsyncState.
        Return Me.BeginInvoke("ABC_CFGCBEDig", New Object() {ptTicket, ProyectoID, AplicacionID, Tipo, TipoCB, ClaveCB, Patron, Descripcion, TipoDocumentoID, SeGraba, EsSeparador, EsMultipagina, EsFolio, CambiarSucursal, SeRota, EsDobleCara, TipoDocumentoIDReverso, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndABC_CFGCBEDig(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta)
        ' EndInvoke waits if the call has not yet finished and rethrows any failure of the
        ' request. Errors from a call started with BeginABC_CFGCBEDig therefore surface here, not
        ' at the Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same layout as the blocking call: slot 0 is the ticket and slot 1 is the response, since
        ' the operation has no return value.
        ptTicket = CType(results(0),IDTicket)
        pRespuesta = CType(results(1),Respuesta)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ABC_CFGCBEDigAsync(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal Tipo As Integer, ByVal TipoCB As Integer, ByVal ClaveCB As String, ByVal Patron As Integer, ByVal Descripcion As String, ByVal TipoDocumentoID As Integer, ByVal SeGraba As Boolean, ByVal EsSeparador As Boolean, ByVal EsMultipagina As Boolean, ByVal EsFolio As Boolean, ByVal CambiarSucursal As Boolean, ByVal SeRota As Short, ByVal EsDobleCara As Boolean, ByVal TipoDocumentoIDReverso As Integer, ByVal pRespuesta As Respuesta)
        ' Forwards Nothing as userState. Completion handlers therefore cannot tell concurrent
        ' calls of this operation apart by UserState.
        Me.ABC_CFGCBEDigAsync(ptTicket, ProyectoID, AplicacionID, Tipo, TipoCB, ClaveCB, Patron, Descripcion, TipoDocumentoID, SeGraba, EsSeparador, EsMultipagina, EsFolio, CambiarSucursal, SeRota, EsDobleCara, TipoDocumentoIDReverso, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ABC_CFGCBEDigAsync(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal Tipo As Integer, ByVal TipoCB As Integer, ByVal ClaveCB As String, ByVal Patron As Integer, ByVal Descripcion As String, ByVal TipoDocumentoID As Integer, ByVal SeGraba As Boolean, ByVal EsSeparador As Boolean, ByVal EsMultipagina As Boolean, ByVal EsFolio As Boolean, ByVal CambiarSucursal As Boolean, ByVal SeRota As Short, ByVal EsDobleCara As Boolean, ByVal TipoDocumentoIDReverso As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' The completion delegate is created on first use and reused by later calls. All async
        ' calls of this operation on one instance therefore end in
        ' OnABC_CFGCBEDigOperationCompleted.
        If (Me.ABC_CFGCBEDigOperationCompleted Is Nothing) Then
            Me.ABC_CFGCBEDigOperationCompleted = AddressOf Me.OnABC_CFGCBEDigOperationCompleted
        End If
        ' InvokeAsync returns at once and never writes back to ptTicket or pRespuesta. Their new
        ' values arrive only in the Results of the completion arguments. Completion is posted
        ' through the synchronization context current when the call started, so in a UI
        ' application the event is raised on that thread.
        Me.InvokeAsync("ABC_CFGCBEDig", New Object() {ptTicket, ProyectoID, AplicacionID, Tipo, TipoCB, ClaveCB, Patron, Descripcion, TipoDocumentoID, SeGraba, EsSeparador, EsMultipagina, EsFolio, CambiarSucursal, SeRota, EsDobleCara, TipoDocumentoIDReverso, pRespuesta}, Me.ABC_CFGCBEDigOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' arg is the InvokeCompletedEventArgs that the base class builds once the request succeeds,
    ''' fails or is cancelled.
    ''' </summary>
    Private Sub OnABC_CFGCBEDigOperationCompleted(ByVal arg As Object)
        ' ABC_CFGCBEDigCompletedEvent is the hidden delegate field behind the
        ' ABC_CFGCBEDigCompleted event. With no handler attached, the reply, including any error,
        ' is dropped without notice.
        If (Not (Me.ABC_CFGCBEDigCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array keeps the same order as in the blocking call, so the args type
            ' sees the ticket at 0 and the response at 1. When Error is set or Cancelled is true,
            ' those results are not meant to be read.
            RaiseEvent ABC_CFGCBEDigCompleted(Me, New ABC_CFGCBEDigCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/Get_Tipo_Stream", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Get_Tipo_Stream(ByRef ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' Only ptTicket and pRespuesta are outputs. ProyectoID and AplicacionID travel one way.
        Dim results() As Object = Me.Invoke("Get_Tipo_Stream", New Object() {ptTicket, ProyectoID, AplicacionID, pRespuesta})
        ' Because the function returns a value, index 0 holds the DataSet and the ByRef outputs
        ' move up by one: 1 is ptTicket, 2 is pRespuesta. Unpacking copied from a Sub such as
        ' ABC_CFGCBEDig would cast the DataSet to IDTicket and fail.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' The DataSet is rebuilt from the reply, and the schema of its tables travels inline with
        ' the data.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function BeginGet_Tipo_Stream(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form carries the same four values positionally. The DataSet result can only be
        ' obtained through EndGet_Tipo_Stream.
        Return Me.BeginInvoke("Get_Tipo_Stream", New Object() {ptTicket, ProyectoID, AplicacionID, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGet_Tipo_Stream(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Index 1, not 0, because slot 0 is the DataSet returned below.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' This must match the blocking call's layout, since EndInvoke hands back the same array
        ' shape as Invoke.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Get_Tipo_StreamAsync(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal pRespuesta As Respuesta)
        ' Forwards Nothing as userState, so results can only be matched to a call by order or by a
        ' single outstanding request.
        Me.Get_Tipo_StreamAsync(ptTicket, ProyectoID, AplicacionID, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Get_Tipo_StreamAsync(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Same lazy, one-time creation of the completion delegate as for the other operations.
        If (Me.Get_Tipo_StreamOperationCompleted Is Nothing) Then
            Me.Get_Tipo_StreamOperationCompleted = AddressOf Me.OnGet_Tipo_StreamOperationCompleted
        End If
        ' The DataSet, ticket and response reach the caller only through the
        ' Get_Tipo_StreamCompleted event args, in slots 0, 1 and 2.
        Me.InvokeAsync("Get_Tipo_Stream", New Object() {ptTicket, ProyectoID, AplicacionID, pRespuesta}, Me.Get_Tipo_StreamOperationCompleted, userState)
    End Sub
    
    Private Sub OnGet_Tipo_StreamOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the DataSet and any error are discarded.
        If (Not (Me.Get_Tipo_StreamCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed raw; the event args type reads it by the same indices as
            ' EndGet_Tipo_Stream.
            RaiseEvent Get_Tipo_StreamCompleted(Me, New Get_Tipo_StreamCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/CfgStreamXCB_ABC", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CfgStreamXCB_ABC(ByRef ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal TipoCB As Integer, ByVal ClaveCB As String, ByVal TipoStreamID As Integer, ByVal Orden As Integer, ByRef pRespuesta As Respuesta)
        ' A Sub with two ByRef parameters, so the reply holds ticket and response only.
        Dim results() As Object = Me.Invoke("CfgStreamXCB_ABC", New Object() {ptTicket, ProyectoID, AplicacionID, TipoCB, ClaveCB, TipoStreamID, Orden, pRespuesta})
        ' Slot 0 is the ticket here because there is no return value ahead of it.
        ptTicket = CType(results(0),IDTicket)
        pRespuesta = CType(results(1),Respuesta)
    End Sub
    
    '''<remarks/>
    Public Function BeginCfgStreamXCB_ABC(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal TipoCB As Integer, ByVal ClaveCB As String, ByVal TipoStreamID As Integer, ByVal Orden As Integer, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' TipoStreamID and Orden are sent ByVal and are not returned by the service.
        Return Me.BeginInvoke("CfgStreamXCB_ABC", New Object() {ptTicket, ProyectoID, AplicacionID, TipoCB, ClaveCB, TipoStreamID, Orden, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCfgStreamXCB_ABC(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta)
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Layout 0 ticket, 1 response, matching CfgStreamXCB_ABC.
        ptTicket = CType(results(0),IDTicket)
        pRespuesta = CType(results(1),Respuesta)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CfgStreamXCB_ABCAsync(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal TipoCB As Integer, ByVal ClaveCB As String, ByVal TipoStreamID As Integer, ByVal Orden As Integer, ByVal pRespuesta As Respuesta)
        ' Forwards Nothing as userState to the full overload.
        Me.CfgStreamXCB_ABCAsync(ptTicket, ProyectoID, AplicacionID, TipoCB, ClaveCB, TipoStreamID, Orden, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CfgStreamXCB_ABCAsync(ByVal ptTicket As IDTicket, ByVal ProyectoID As Integer, ByVal AplicacionID As Integer, ByVal TipoCB As Integer, ByVal ClaveCB As String, ByVal TipoStreamID As Integer, ByVal Orden As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' One delegate per instance, created on the first async call.
        If (Me.CfgStreamXCB_ABCOperationCompleted Is Nothing) Then
            Me.CfgStreamXCB_ABCOperationCompleted = AddressOf Me.OnCfgStreamXCB_ABCOperationCompleted
        End If
        ' The updated ticket and response arrive only in the Results of the completion args.
        Me.InvokeAsync("CfgStreamXCB_ABC", New Object() {ptTicket, ProyectoID, AplicacionID, TipoCB, ClaveCB, TipoStreamID, Orden, pRespuesta}, Me.CfgStreamXCB_ABCOperationCompleted, userState)
    End Sub
    
    Private Sub OnCfgStreamXCB_ABCOperationCompleted(ByVal arg As Object)
        ' The event's hidden backing field is Nothing when no handler is attached, and then
        ' nothing is raised.
        If (Not (Me.CfgStreamXCB_ABCCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled come straight from the base class's arguments, so a failed
            ' request is reported here rather than thrown.
            RaiseEvent CfgStreamXCB_ABCCompleted(Me, New CfgStreamXCB_ABCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/DatosIdentidadUsrSP", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DatosIdentidadUsrSP(ByRef ptTicket As IDTicket, ByVal pstrUsrID As String, ByRef pRespuesta As Respuesta) As IdentidadUsr
        ' pstrUsrID is the only input besides the ticket and response.
        Dim results() As Object = Me.Invoke("DatosIdentidadUsrSP", New Object() {ptTicket, pstrUsrID, pRespuesta})
        ' The IdentidadUsr return value takes slot 0, so the ticket is at 1 and the response at 2.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        ' Returned as deserialized; the outputs above are assigned before the value is handed
        ' back.
        Return CType(results(0),IdentidadUsr)
    End Function
    
    '''<remarks/>
    Public Function BeginDatosIdentidadUsrSP(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The IdentidadUsr result is available only after EndDatosIdentidadUsrSP.
        Return Me.BeginInvoke("DatosIdentidadUsrSP", New Object() {ptTicket, pstrUsrID, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDatosIdentidadUsrSP(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef pRespuesta As Respuesta) As IdentidadUsr
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same shifted layout as the blocking call: 0 result, 1 ticket, 2 response.
        ptTicket = CType(results(1),IDTicket)
        pRespuesta = CType(results(2),Respuesta)
        Return CType(results(0),IdentidadUsr)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DatosIdentidadUsrSPAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pRespuesta As Respuesta)
        ' Forwards Nothing as userState.
        Me.DatosIdentidadUsrSPAsync(ptTicket, pstrUsrID, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DatosIdentidadUsrSPAsync(ByVal ptTicket As IDTicket, ByVal pstrUsrID As String, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' The delegate is created once and shared by all async calls of this operation on the
        ' instance.
        If (Me.DatosIdentidadUsrSPOperationCompleted Is Nothing) Then
            Me.DatosIdentidadUsrSPOperationCompleted = AddressOf Me.OnDatosIdentidadUsrSPOperationCompleted
        End If
        ' Outputs are reported only through the DatosIdentidadUsrSPCompleted event.
        Me.InvokeAsync("DatosIdentidadUsrSP", New Object() {ptTicket, pstrUsrID, pRespuesta}, Me.DatosIdentidadUsrSPOperationCompleted, userState)
    End Sub
    
    Private Sub OnDatosIdentidadUsrSPOperationCompleted(ByVal arg As Object)
        ' With no handler the IdentidadUsr result is lost.
        If (Not (Me.DatosIdentidadUsrSPCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results keeps the order 0 result, 1 ticket, 2 response.
            RaiseEvent DatosIdentidadUsrSPCompleted(Me, New DatosIdentidadUsrSPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ObtenLoginAs", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenLoginAs(ByVal psUsrAs As String, ByVal psUsr As String, ByVal psGrupo As String, ByVal pGrupoAgencia As String, ByVal psPerfil As String, ByVal plngVersionAplicacionID As Integer, ByVal psAplicacion As String, ByVal piProyectoID As Integer, ByVal pstrIP As String, ByRef pRespuesta As Respuesta) As IDTicket
        ' No ticket goes in; pRespuesta is the only ByRef parameter. The reply therefore has two
        ' slots: 0 is the new IDTicket and 1 is pRespuesta. psUsrAs and psUsr are sent as two
        ' separate values.
        Dim results() As Object = Me.Invoke("ObtenLoginAs", New Object() {psUsrAs, psUsr, psGrupo, pGrupoAgencia, psPerfil, plngVersionAplicacionID, psAplicacion, piProyectoID, pstrIP, pRespuesta})
        ' Slot 1, because slot 0 is the returned ticket.
        pRespuesta = CType(results(1),Respuesta)
        Return CType(results(0),IDTicket)
    End Function
    
    '''<remarks/>
    Public Function BeginObtenLoginAs(ByVal psUsrAs As String, ByVal psUsr As String, ByVal psGrupo As String, ByVal pGrupoAgencia As String, ByVal psPerfil As String, ByVal plngVersionAplicacionID As Integer, ByVal psAplicacion As String, ByVal piProyectoID As Integer, ByVal pstrIP As String, ByVal pRespuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' All ten inputs are positional and must stay in the signature's order.
        Return Me.BeginInvoke("ObtenLoginAs", New Object() {psUsrAs, psUsr, psGrupo, pGrupoAgencia, psPerfil, plngVersionAplicacionID, psAplicacion, piProyectoID, pstrIP, pRespuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndObtenLoginAs(ByVal asyncResult As System.IAsyncResult, ByRef pRespuesta As Respuesta) As IDTicket
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same two-slot layout as ObtenLoginAs: 0 ticket, 1 response.
        pRespuesta = CType(results(1),Respuesta)
        Return CType(results(0),IDTicket)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ObtenLoginAsAsync(ByVal psUsrAs As String, ByVal psUsr As String, ByVal psGrupo As String, ByVal pGrupoAgencia As String, ByVal psPerfil As String, ByVal plngVersionAplicacionID As Integer, ByVal psAplicacion As String, ByVal piProyectoID As Integer, ByVal pstrIP As String, ByVal pRespuesta As Respuesta)
        ' Forwards Nothing as userState.
        Me.ObtenLoginAsAsync(psUsrAs, psUsr, psGrupo, pGrupoAgencia, psPerfil, plngVersionAplicacionID, psAplicacion, piProyectoID, pstrIP, pRespuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ObtenLoginAsAsync(ByVal psUsrAs As String, ByVal psUsr As String, ByVal psGrupo As String, ByVal pGrupoAgencia As String, ByVal psPerfil As String, ByVal plngVersionAplicacionID As Integer, ByVal psAplicacion As String, ByVal piProyectoID As Integer, ByVal pstrIP As String, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' Lazy, one-time creation of the completion delegate.
        If (Me.ObtenLoginAsOperationCompleted Is Nothing) Then
            Me.ObtenLoginAsOperationCompleted = AddressOf Me.OnObtenLoginAsOperationCompleted
        End If
        ' The ticket obtained this way reaches the caller only through ObtenLoginAsCompleted.
        Me.InvokeAsync("ObtenLoginAs", New Object() {psUsrAs, psUsr, psGrupo, pGrupoAgencia, psPerfil, plngVersionAplicacionID, psAplicacion, piProyectoID, pstrIP, pRespuesta}, Me.ObtenLoginAsOperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenLoginAsOperationCompleted(ByVal arg As Object)
        ' Without a handler the new ticket and any error are discarded.
        If (Not (Me.ObtenLoginAsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the ticket at 0 and the response at 1.
            RaiseEvent ObtenLoginAsCompleted(Me, New ObtenLoginAsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/AsLogin", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AsLogin(ByVal userName As String, ByVal password As String, ByVal grupo As String, ByVal perfiles() As String, ByVal nombre As String, ByVal apPaterno As String, ByVal apMaterno As String, ByVal email As String, ByVal versionApp As Integer, ByVal proyectoId As Integer, ByVal ip As String, ByRef respuesta As Respuesta) As IDTicket
        ' perfiles is an array that is sent as a whole inside the request. Only respuesta is
        ' ByRef, so the reply has two slots: 0 the IDTicket and 1 respuesta.
        Dim results() As Object = Me.Invoke("AsLogin", New Object() {userName, password, grupo, perfiles, nombre, apPaterno, apMaterno, email, versionApp, proyectoId, ip, respuesta})
        ' Slot 1, because the returned ticket occupies slot 0.
        respuesta = CType(results(1),Respuesta)
        Return CType(results(0),IDTicket)
    End Function
    
    '''<remarks/>
    Public Function BeginAsLogin(ByVal userName As String, ByVal password As String, ByVal grupo As String, ByVal perfiles() As String, ByVal nombre As String, ByVal apPaterno As String, ByVal apMaterno As String, ByVal email As String, ByVal versionApp As Integer, ByVal proyectoId As Integer, ByVal ip As String, ByVal respuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array reference perfiles is placed in the argument array as is, so changing its
        ' contents before the request is written could change what is sent.
        Return Me.BeginInvoke("AsLogin", New Object() {userName, password, grupo, perfiles, nombre, apPaterno, apMaterno, email, versionApp, proyectoId, ip, respuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAsLogin(ByVal asyncResult As System.IAsyncResult, ByRef respuesta As Respuesta) As IDTicket
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Layout 0 ticket, 1 response, as in AsLogin.
        respuesta = CType(results(1),Respuesta)
        Return CType(results(0),IDTicket)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AsLoginAsync(ByVal userName As String, ByVal password As String, ByVal grupo As String, ByVal perfiles() As String, ByVal nombre As String, ByVal apPaterno As String, ByVal apMaterno As String, ByVal email As String, ByVal versionApp As Integer, ByVal proyectoId As Integer, ByVal ip As String, ByVal respuesta As Respuesta)
        ' Forwards Nothing as userState.
        Me.AsLoginAsync(userName, password, grupo, perfiles, nombre, apPaterno, apMaterno, email, versionApp, proyectoId, ip, respuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AsLoginAsync(ByVal userName As String, ByVal password As String, ByVal grupo As String, ByVal perfiles() As String, ByVal nombre As String, ByVal apPaterno As String, ByVal apMaterno As String, ByVal email As String, ByVal versionApp As Integer, ByVal proyectoId As Integer, ByVal ip As String, ByVal respuesta As Respuesta, ByVal userState As Object)
        ' One completion delegate per instance, created on the first call.
        If (Me.AsLoginOperationCompleted Is Nothing) Then
            Me.AsLoginOperationCompleted = AddressOf Me.OnAsLoginOperationCompleted
        End If
        ' The ticket arrives only in AsLoginCompleted's Results.
        Me.InvokeAsync("AsLogin", New Object() {userName, password, grupo, perfiles, nombre, apPaterno, apMaterno, email, versionApp, proyectoId, ip, respuesta}, Me.AsLoginOperationCompleted, userState)
    End Sub
    
    Private Sub OnAsLoginOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, nothing is raised and the reply is dropped.
        If (Not (Me.AsLoginCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the ticket at 0 and the response at 1.
            RaiseEvent AsLoginCompleted(Me, New AsLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/Metodo para el login Customizado", RequestElementName:="Metodo para el login Customizado", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseElementName:="Metodo para el login CustomizadoResponse", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ASLoginCustom(ByVal userName As String, ByVal password As String, ByVal versionApp As Integer, ByVal proyectoId As Integer, ByVal ip As String, ByRef respuesta As Respuesta) As <System.Xml.Serialization.XmlElementAttribute("Metodo para el login CustomizadoResult")> IDTicket
        ' The SOAP action and the request and response element names are free text set by the
        ' attribute, and the result element name comes from XmlElementAttribute on the return
        ' type. Invoke still looks the method up by its .NET name "ASLoginCustom". The reply has
        ' two slots: 0 ticket, 1 respuesta.
        Dim results() As Object = Me.Invoke("ASLoginCustom", New Object() {userName, password, versionApp, proyectoId, ip, respuesta})
        ' Slot 1, after the returned ticket.
        respuesta = CType(results(1),Respuesta)
        Return CType(results(0),IDTicket)
    End Function
    
    '''<remarks/>
    Public Function BeginASLoginCustom(ByVal userName As String, ByVal password As String, ByVal versionApp As Integer, ByVal proyectoId As Integer, ByVal ip As String, ByVal respuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form sends the same five inputs plus respuesta, positionally.
        Return Me.BeginInvoke("ASLoginCustom", New Object() {userName, password, versionApp, proyectoId, ip, respuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndASLoginCustom(ByVal asyncResult As System.IAsyncResult, ByRef respuesta As Respuesta) As IDTicket
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same two-slot layout: 0 ticket, 1 response.
        respuesta = CType(results(1),Respuesta)
        Return CType(results(0),IDTicket)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ASLoginCustomAsync(ByVal userName As String, ByVal password As String, ByVal versionApp As Integer, ByVal proyectoId As Integer, ByVal ip As String, ByVal respuesta As Respuesta)
        ' Forwards Nothing as userState.
        Me.ASLoginCustomAsync(userName, password, versionApp, proyectoId, ip, respuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ASLoginCustomAsync(ByVal userName As String, ByVal password As String, ByVal versionApp As Integer, ByVal proyectoId As Integer, ByVal ip As String, ByVal respuesta As Respuesta, ByVal userState As Object)
        ' Lazy, one-time creation of the completion delegate, distinct from the one used by the
        ' overload below.
        If (Me.ASLoginCustomOperationCompleted Is Nothing) Then
            Me.ASLoginCustomOperationCompleted = AddressOf Me.OnASLoginCustomOperationCompleted
        End If
        ' The ticket reaches the caller only through ASLoginCustomCompleted.
        Me.InvokeAsync("ASLoginCustom", New Object() {userName, password, versionApp, proyectoId, ip, respuesta}, Me.ASLoginCustomOperationCompleted, userState)
    End Sub
    
    Private Sub OnASLoginCustomOperationCompleted(ByVal arg As Object)
        ' Without a handler the reply is dropped.
        If (Not (Me.ASLoginCustomCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the ticket at 0 and the response at 1.
            RaiseEvent ASLoginCustomCompleted(Me, New ASLoginCustomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/Metodo para el login Customizado," & _ 
        " con sobre carga para que reciba n valores desde el cliente", RequestElementName:="Metodo para el login Customizado, con sobre carga para que reciba n valores desde el" & _ 
        " cliente", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseElementName:="Metodo para el login Customizado, con sobre carga para que" & _ 
        " reciba n valores desde el clienteResponse", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    <System.Web.Services.WebMethodAttribute(MessageName:="ASLoginCustom1")>  _
    Public Function ASLoginCustom(ByVal userName As String, ByVal password As String, ByVal versionApp As Integer, ByVal proyectoId As Integer, ByVal ip As String, ByVal meta() As Metadatos, ByRef respuesta As Respuesta) As <System.Xml.Serialization.XmlElementAttribute("Metodo para el login Customizado, con sobre carga para qu"& _ 
        "e reciba n valores desde el clienteResult")> IDTicket
        ' This overload shares the VB name ASLoginCustom with the one above, so it is told apart
        ' by the MessageName "ASLoginCustom1". That is also the name Invoke uses to find its
        ' metadata, and passing "ASLoginCustom" would select the other overload's message. meta is
        ' ByVal and is only sent, never read back.
        Dim results() As Object = Me.Invoke("ASLoginCustom1", New Object() {userName, password, versionApp, proyectoId, ip, meta, respuesta})
        ' Two-slot reply as in the other overload: 0 ticket, 1 response.
        respuesta = CType(results(1),Respuesta)
        Return CType(results(0),IDTicket)
    End Function
    
    '''<remarks/>
    Public Function BeginASLoginCustom1(ByVal userName As String, ByVal password As String, ByVal versionApp As Integer, ByVal proyectoId As Integer, ByVal ip As String, ByVal meta() As Metadatos, ByVal respuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin, End and Async companions carry the 1 suffix so they match the MessageName and do
        ' not clash with the five-parameter overload's members.
        Return Me.BeginInvoke("ASLoginCustom1", New Object() {userName, password, versionApp, proyectoId, ip, meta, respuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndASLoginCustom1(ByVal asyncResult As System.IAsyncResult, ByRef respuesta As Respuesta) As IDTicket
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot 1 is the response and slot 0 the ticket.
        respuesta = CType(results(1),Respuesta)
        Return CType(results(0),IDTicket)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ASLoginCustom1Async(ByVal userName As String, ByVal password As String, ByVal versionApp As Integer, ByVal proyectoId As Integer, ByVal ip As String, ByVal meta() As Metadatos, ByVal respuesta As Respuesta)
        ' Forwards Nothing as userState.
        Me.ASLoginCustom1Async(userName, password, versionApp, proyectoId, ip, meta, respuesta, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ASLoginCustom1Async(ByVal userName As String, ByVal password As String, ByVal versionApp As Integer, ByVal proyectoId As Integer, ByVal ip As String, ByVal meta() As Metadatos, ByVal respuesta As Respuesta, ByVal userState As Object)
        ' This delegate field is separate from ASLoginCustomOperationCompleted, so completions of
        ' the two overloads go to different events.
        If (Me.ASLoginCustom1OperationCompleted Is Nothing) Then
            Me.ASLoginCustom1OperationCompleted = AddressOf Me.OnASLoginCustom1OperationCompleted
        End If
        ' The name "ASLoginCustom1" must match the MessageName, as in the blocking call.
        Me.InvokeAsync("ASLoginCustom1", New Object() {userName, password, versionApp, proyectoId, ip, meta, respuesta}, Me.ASLoginCustom1OperationCompleted, userState)
    End Sub
    
    Private Sub OnASLoginCustom1OperationCompleted(ByVal arg As Object)
        ' Without a handler the reply is dropped.
        If (Not (Me.ASLoginCustom1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the ticket at 0 and the response at 1.
            RaiseEvent ASLoginCustom1Completed(Me, New ASLoginCustom1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/Metodo para el login Customizado," & _ 
        " para recibir metadatos asociados al Login", RequestElementName:="Metodo para el login Customizado, para recibir metadatos asociados al Login", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseElementName:="Metodo para el login Customizado, para recibir metadatos asociados al L"& _ 
        "oginResponse", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub GetLoginMetadata(ByVal userName As String, ByVal password As String, ByVal versionApp As Integer, ByVal proyectoId As Integer, ByVal ip As String, ByRef meta() As Metadatos, ByRef respuesta As Respuesta)
        ' meta is ByRef here, unlike in the ASLoginCustom overload, so it is both sent and
        ' replaced. With no return value the reply holds meta at 0 and respuesta at 1.
        Dim results() As Object = Me.Invoke("GetLoginMetadata", New Object() {userName, password, versionApp, proyectoId, ip, meta, respuesta})
        ' Whatever array the caller passed in is replaced wholesale by the deserialized one. It is
        ' not merged.
        meta = CType(results(0),Metadatos())
        ' Slot 1 is respuesta, after the metadata array.
        respuesta = CType(results(1),Respuesta)
    End Sub
    
    '''<remarks/>
    Public Function BeginGetLoginMetadata(ByVal userName As String, ByVal password As String, ByVal versionApp As Integer, ByVal proyectoId As Integer, ByVal ip As String, ByVal meta() As Metadatos, ByVal respuesta As Respuesta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' meta is taken ByVal; the updated array can only be obtained through EndGetLoginMetadata.
        Return Me.BeginInvoke("GetLoginMetadata", New Object() {userName, password, versionApp, proyectoId, ip, meta, respuesta}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndGetLoginMetadata(ByVal asyncResult As System.IAsyncResult, ByRef meta() As Metadatos, ByRef respuesta As Respuesta)
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same layout as the blocking call: 0 metadata array, 1 response.
        meta = CType(results(0),Metadatos())
        respuesta = CType(results(1),Respuesta)
    End Sub
    
End Class
