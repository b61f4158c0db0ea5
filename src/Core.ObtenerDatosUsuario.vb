' Calls the remote ObtenerDatosUsuario SOAP operation for the Core client proxy, passing a ticket
' and a login type and getting back a string array. The blocking call and the Begin/End pair send
' the same wrapped literal request. End must receive the IAsyncResult that Begin returned.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class Core
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://Syvirix.servicios/WsUsuarios/WsUsuarios/ObtenerDatosUsuario", RequestNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", ResponseNamespace:="http://Syvirix.servicios/WsUsuarios/WsUsuarios", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerDatosUsuario(ByVal pTicket As IDTicket, ByVal tipoLogin As String) As String()
        ' The array order must match the operation's parameters, since Invoke serializes them by
        ' position.
        Dim results() As Object = Me.Invoke("ObtenerDatosUsuario", New Object() {pTicket, tipoLogin})
        ' The first result element is the return value; a null element yields Nothing.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Function BeginObtenerDatosUsuario(ByVal pTicket As IDTicket, ByVal tipoLogin As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This returns without waiting, and the callback runs once the response arrives.
        Return Me.BeginInvoke("ObtenerDatosUsuario", New Object() {pTicket, tipoLogin}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndObtenerDatosUsuario(ByVal asyncResult As System.IAsyncResult) As String()
        ' EndInvoke blocks until the call finishes and rethrows any SOAP fault.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' This unpacks the result the same way as the synchronous call.
        Return CType(results(0),String())
    End Function
    
End Class
