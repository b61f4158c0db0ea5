Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class Core
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completes an asynchronous call identified by asyncResult. EndInvoke returns the response
    ''' as one array: index 0 holds the return value and the following slots hold the ByRef
    ''' values, here the ticket, the group and the response. pParentID is input only, so it has
    ''' no slot. Reordering these reads swaps values or throws InvalidCastException. A fault or
    ''' transport error from the call is rethrown by EndInvoke.
    ''' </summary>
    Public Function EndColGrupoAdminSoloHijos(ByVal asyncResult As System.IAsyncResult, ByRef ptTicket As IDTicket, ByRef aGupoAdminID As Integer, ByRef pRespuesta As Respuesta) As System.Data.DataSet
        ' If the call has not finished yet, EndInvoke waits for it, so calling this too early on a
        ' UI thread blocks that thread. The objects in the array are read from the response
        ' message. They are not the objects the caller passed in when the call started.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The caller's ptTicket variable is overwritten with the ticket from the response. Any
        ' other reference to the earlier ticket still points at that old object, which this method
        ' does not touch. A slot holding Nothing sets the variable to Nothing.
        ptTicket = CType(results(1),IDTicket)
        ' CType unboxes the Integer slot. A slot holding Nothing would read as 0.
        aGupoAdminID = CType(results(2),Integer)
        ' Same replacement as for the ticket. The variable receives the Respuesta read from the
        ' response, or Nothing when that slot is empty.
        pRespuesta = CType(results(3),Respuesta)
        ' Slot 0 is read last here but comes first in the array. A Nothing slot returns Nothing
        ' rather than an empty DataSet, so callers should test the result before reading its
        ' tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so the completion event carries no caller token to tell
    ''' this call apart.
    ''' </summary>
    Public Overloads Sub ColGrupoAdminSoloHijosAsync(ByVal ptTicket As IDTicket, ByVal aGupoAdminID As Integer, ByVal pParentID As Integer, ByVal pRespuesta As Respuesta)
        ' The four values pass straight through, in the same order, to the five-argument overload.
        ' No checks are added here, so a Nothing ticket or Respuesta reaches InvokeAsync
        ' unchanged.
        Me.ColGrupoAdminSoloHijosAsync(ptTicket, aGupoAdminID, pParentID, pRespuesta, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the call without blocking. The four values are sent in this array order, which
    ''' must match the parameter order of the service operation. userState is the key
    ''' CancelAsync uses to find this call.
    ''' </summary>
    Public Overloads Sub ColGrupoAdminSoloHijosAsync(ByVal ptTicket As IDTicket, ByVal aGupoAdminID As Integer, ByVal pParentID As Integer, ByVal pRespuesta As Respuesta, ByVal userState As Object)
        ' The completion delegate is built on the first asynchronous call and reused for every
        ' later one.
        If (Me.ColGrupoAdminSoloHijosOperationCompleted Is Nothing) Then
            ' The test and the assignment are not locked. If two threads start calls at the same
            ' moment, both may build a delegate, and either one works because both point at the
            ' same method.
            Me.ColGrupoAdminSoloHijosOperationCompleted = AddressOf Me.OnColGrupoAdminSoloHijosOperationCompleted
        End If
        ' The first argument names the proxy method whose SOAP attributes describe the message.
        ' The base class looks that method up by this text, so a misspelled name fails only at run
        ' time. The Integers are boxed into the Object array. Control returns at once, and the
        ' response later arrives through the delegate at
        ' OnColGrupoAdminSoloHijosOperationCompleted.
        Me.InvokeAsync("ColGrupoAdminSoloHijos", New Object() {ptTicket, aGupoAdminID, pParentID, pRespuesta}, Me.ColGrupoAdminSoloHijosOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs through the SendOrPostCallback given to InvokeAsync. The framework posts it to the
    ''' synchronization context captured when the call started. In Windows Forms, a call started
    ''' on the UI thread therefore completes on the UI thread, so handlers may update controls
    ''' directly.
    ''' </summary>
    Private Sub OnColGrupoAdminSoloHijosOperationCompleted(ByVal arg As Object)
        ' ColGrupoAdminSoloHijosCompletedEvent is the hidden field Visual Basic creates for
        ' the event. It is Nothing while no handler is attached, and in that case the result
        ' is dropped without being read.
        If (Not (Me.ColGrupoAdminSoloHijosCompletedEvent) Is Nothing) Then
            ' The cast relies on arg coming from InvokeAsync, which hands this callback an
            ' InvokeCompletedEventArgs. Its Results array has the same layout read in
            ' EndColGrupoAdminSoloHijos: the return value first, then the ByRef values.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' RaiseEvent calls each attached handler in turn on the current thread, in the order
            ' the handlers were attached. An exception thrown by a handler escapes this method
            ' onto that thread; it does not become the Error value. Error and Cancelled are copied
            ' across unchanged, so a handler learns of a failed or cancelled call through them and
            ' not through an exception raised here.
            RaiseEvent ColGrupoAdminSoloHijosCompleted(Me, New ColGrupoAdminSoloHijosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The base CancelAsync is Protected, and Shadows exposes it as Public. Callers can then
    ''' cancel by the userState they passed to the Async method. A cancelled call still raises
    ''' its completion, with Cancelled set.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        ' Shadows hides the base member by name only. Code that holds this object through a
        ' base-class reference still sees the Protected method and cannot call it. Cancelling
        ' stops the client from waiting, but the server may already have received and acted on the
        ' request.
        MyBase.CancelAsync(userState)
    End Sub
    
    ''' <summary>
    ''' Decides from the URL text alone, without contacting anything on the network. It returns True
    ''' only for an absolute URI whose host is the literal name localhost and whose port is 1024 or
    ''' higher. For example, a localhost URL with port 8080 gives True. A localhost URL with no port
    ''' gives False, because http implies port 80. A numeric loopback host on port 8080 also gives
    ''' False, because the host text differs.
    ''' </summary>
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        ' Nothing is caught here, so it never reaches the Uri constructor, which would throw
        ' ArgumentNullException for a null argument.
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            ' An absent URL counts as not local rather than raising an error.
            Return false
        End If
        ' A relative or malformed URL makes the Uri constructor throw UriFormatException
        ' instead of returning False.
        Dim wsUri As System.Uri = New System.Uri(url)
        ' Port is the scheme's default when the URL gives none: 80 for http, 443 for https. Both
        ' fail the 1024 test. The host comparison is ordinal and ignores case, so LOCALHOST or
        ' LocalHost match. A trailing dot, a machine name or an IP address for the same machine
        ' does not match.
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            ' AndAlso evaluates the host test only after the port test passes, so both conditions
            ' must hold to reach this line.
            Return true
        End If
        ' Every parsed URL that fails either test ends here. That includes remote hosts and
        ' localhost on ports below 1024.
        Return false
    End Function
End Class

''' <summary>
''' XmlSerializer maps each public property to an element with the same name, in the namespace
''' given here. Renaming a property or changing the namespace stops the service's values from
''' arriving, and the property keeps its default. Value-type properties are always written. An
''' unset Integer therefore goes out as 0 and an unset Date as 0001-01-01T00:00:00, and the
''' receiver cannot tell these from real values. SerializableAttribute also lets binary
''' formatters copy the private fields, so their names become part of that format.
''' DebuggerStepThroughAttribute makes step-into skip these accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Class IDTicket
    
    ''' <summary>
    ''' The TicketID getter returns this array itself, not a copy. Changing its bytes through the
    ''' property therefore changes the ticket that will be sent next.
    ''' </summary>
    Private ticketIDField() As Byte
    
    ''' <summary>
    ''' Each String here stays Nothing until it is set or until a response carries its element.
    ''' XmlSerializer leaves a Nothing String out of the message instead of sending an empty
    ''' element.
    ''' </summary>
    Private usrIDField As String
    
    ''' <summary>
    ''' Stored as free text. Nothing in this class checks that it holds a well-formed address.
    ''' </summary>
    Private ipField As String
    
    Private proyectoIDField As Integer
    
    Private versionAplicacionIDField As Integer
    
    ''' <summary>
    ''' Dates in this class are written the way the FechaHoraInicio property describes, so the Kind
    ''' of each value affects the text sent.
    ''' </summary>
    Private fechaHoraInicioField As Date
    
    Private fechaHoraUltimoAccesoField As Date
    
    ''' <summary>
    ''' TiempoVida and TiempoRestante are two separate Integers. Nothing in this class keeps one
    ''' below the other or counts either of them down. Each holds whatever was last set or received.
    ''' </summary>
    Private tiempoVidaField As Integer
    
    Private tiempoRestanteField As Integer
    
    Private nombreCompletoField As String
    
    Private nombreUsuarioField As String
    
    ''' <summary>
    ''' This ticket value is separate from the aGupoAdminID argument of the Core calls. Both are
    ''' sent, and nothing here makes them agree.
    ''' </summary>
    Private grupoAdminIDField As Integer
    
    Private clienteIDField As Integer
    
    Private perfilUsuarioIDField As Integer
    
    ''' <summary>
    ''' TiempoVidaPwd, TiempoActualizoPwd, DuracionDias and AvisoCaducidadPwdDias are plain
    ''' Integers. No property here derives one from another or from the password dates.
    ''' </summary>
    Private tiempoVidaPwdField As Integer
    
    Private tiempoActualizoPwdField As Integer
    
    Private noIdentidadField As Integer
    
    Private fechaUltLoginField As Date
    
    Private duracionDiasField As Integer
    
    Private avisoCaducidadPwdDiasField As Integer
    
    ''' <summary>
    ''' Kept apart from FechaHoraInicio and FechaUltLogin. No property here compares or orders these
    ''' three dates.
    ''' </summary>
    Private fechaCreacionPwdField As Date
    
    ''' <summary>
    ''' A String, unlike the numeric keys beside it, so any text, including Nothing, is carried as
    ''' is.
    ''' </summary>
    Private respuestaIDField As String
    
    ''' <summary>
    ''' Sent as base64 text. A Nothing array is left out of the message. An empty array is sent
    ''' as an empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Property TicketID() As Byte()
        Get
            Return Me.ticketIDField
        End Get
        Set
            Me.ticketIDField = value
        End Set
    End Property
    
    Public Property UsrID() As String
        Get
            Return Me.usrIDField
        End Get
        Set
            Me.usrIDField = value
        End Set
    End Property
    
    Public Property IP() As String
        Get
            Return Me.ipField
        End Get
        Set
            Me.ipField = value
        End Set
    End Property
    
    Public Property ProyectoID() As Integer
        Get
            Return Me.proyectoIDField
        End Get
        Set
            Me.proyectoIDField = value
        End Set
    End Property
    
    Public Property VersionAplicacionID() As Integer
        Get
            Return Me.versionAplicacionIDField
        End Get
        Set
            Me.versionAplicacionIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer writes a Date as xs:dateTime text. A value whose Kind is Local gets the
    ''' machine's UTC offset appended, Utc gets Z, and Unspecified gets no offset. The same clock
    ''' time can therefore be read differently depending on how the value was created.
    ''' </summary>
    Public Property FechaHoraInicio() As Date
        Get
            Return Me.fechaHoraInicioField
        End Get
        Set
            Me.fechaHoraInicioField = value
        End Set
    End Property
    
    Public Property FechaHoraUltimoAcceso() As Date
        Get
            Return Me.fechaHoraUltimoAccesoField
        End Get
        Set
            Me.fechaHoraUltimoAccesoField = value
        End Set
    End Property
    
    Public Property TiempoVida() As Integer
        Get
            Return Me.tiempoVidaField
        End Get
        Set
            Me.tiempoVidaField = value
        End Set
    End Property
    
    Public Property TiempoRestante() As Integer
        Get
            Return Me.tiempoRestanteField
        End Get
        Set
            Me.tiempoRestanteField = value
        End Set
    End Property
    
    Public Property NombreCompleto() As String
        Get
            Return Me.nombreCompletoField
        End Get
        Set
            Me.nombreCompletoField = value
        End Set
    End Property
    
    Public Property NombreUsuario() As String
        Get
            Return Me.nombreUsuarioField
        End Get
        Set
            Me.nombreUsuarioField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A pass-through like every accessor in this class. Setting it neither validates the value nor
    ''' updates any other field.
    ''' </summary>
    Public Property GrupoAdminID() As Integer
        Get
            Return Me.grupoAdminIDField
        End Get
        Set
            Me.grupoAdminIDField = value
        End Set
    End Property
    
    Public Property ClienteID() As Integer
        Get
            Return Me.clienteIDField
        End Get
        Set
            Me.clienteIDField = value
        End Set
    End Property
    
    Public Property PerfilUsuarioID() As Integer
        Get
            Return Me.perfilUsuarioIDField
        End Get
        Set
            Me.perfilUsuarioIDField = value
        End Set
    End Property
    
    Public Property TiempoVidaPwd() As Integer
        Get
            Return Me.tiempoVidaPwdField
        End Get
        Set
            Me.tiempoVidaPwdField = value
        End Set
    End Property
    
    Public Property TiempoActualizoPwd() As Integer
        Get
            Return Me.tiempoActualizoPwdField
        End Get
        Set
            Me.tiempoActualizoPwdField = value
        End Set
    End Property
    
    Public Property NoIdentidad() As Integer
        Get
            Return Me.noIdentidadField
        End Get
        Set
            Me.noIdentidadField = value
        End Set
    End Property
    
    Public Property FechaUltLogin() As Date
        Get
            Return Me.fechaUltLoginField
        End Get
        Set
            Me.fechaUltLoginField = value
        End Set
    End Property
    
    Public Property DuracionDias() As Integer
        Get
            Return Me.duracionDiasField
        End Get
        Set
            Me.duracionDiasField = value
        End Set
    End Property
    
    Public Property AvisoCaducidadPwdDias() As Integer
        Get
            Return Me.avisoCaducidadPwdDiasField
        End Get
        Set
            Me.avisoCaducidadPwdDiasField = value
        End Set
    End Property
    
    Public Property FechaCreacionPwd() As Date
        Get
            Return Me.fechaCreacionPwdField
        End Get
        Set
            Me.fechaCreacionPwdField = value
        End Set
    End Property
    
    Public Property RespuestaID() As String
        Get
            Return Me.respuestaIDField
        End Get
        Set
            Me.respuestaIDField = value
        End Set
    End Property
End Class

''' <summary>
''' EsLogin reads as False when its element is missing, the same as a real False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Class HistAcceso
    
    ''' <summary>
    ''' HistAccesoID is an ordinary Integer. Nothing here assigns or increments it, so a new record
    ''' keeps whatever the caller sets, or 0.
    ''' </summary>
    Private histAccesoIDField As Integer
    
    Private versionAplicacionIDField As Integer
    
    Private noIdentidadField As Integer
    
    ''' <summary>
    ''' This UsrID has the same name as the one on IDTicket, but the two classes share no code or
    ''' storage. Copying a value between them is up to the caller.
    ''' </summary>
    Private usrIDField As String
    
    Private eventoIDField As Integer
    
    ''' <summary>
    ''' EsLogin and EventoID are stored independently. Nothing in this class derives one from the
    ''' other.
    ''' </summary>
    Private esLoginField As Boolean
    
    ''' <summary>
    ''' Written as xs:dateTime text in the same way as the Date properties on IDTicket, so its Kind
    ''' decides whether an offset is sent.
    ''' </summary>
    Private fechaHoraInicioField As Date
    
    ''' <summary>
    ''' Free text with no format check, the same as the IP of IDTicket.
    ''' </summary>
    Private ipField As String
    
    Private proyectoIDField As Integer
    
    Private respuestaIDField As String
    
    ''' <summary>
    ''' Tag and Descripcion are open Strings. Their content is never parsed here.
    ''' </summary>
    Private tagField As String
    
    Private descripcionField As String
    
    ''' <summary>
    ''' Every accessor in this class only reads or writes its own field. No member has side effects,
    ''' so setting properties in any order gives the same object.
    ''' </summary>
    Public Property HistAccesoID() As Integer
        Get
            Return Me.histAccesoIDField
        End Get
        Set
            Me.histAccesoIDField = value
        End Set
    End Property
    
    Public Property VersionAplicacionID() As Integer
        Get
            Return Me.versionAplicacionIDField
        End Get
        Set
            Me.versionAplicacionIDField = value
        End Set
    End Property
    
    Public Property NoIdentidad() As Integer
        Get
            Return Me.noIdentidadField
        End Get
        Set
            Me.noIdentidadField = value
        End Set
    End Property
    
    Public Property UsrID() As String
        Get
            Return Me.usrIDField
        End Get
        Set
            Me.usrIDField = value
        End Set
    End Property
    
    Public Property EventoID() As Integer
        Get
            Return Me.eventoIDField
        End Get
        Set
            Me.eventoIDField = value
        End Set
    End Property
    
    Public Property EsLogin() As Boolean
        Get
            Return Me.esLoginField
        End Get
        Set
            Me.esLoginField = value
        End Set
    End Property
    
    Public Property FechaHoraInicio() As Date
        Get
            Return Me.fechaHoraInicioField
        End Get
        Set
            Me.fechaHoraInicioField = value
        End Set
    End Property
    
    Public Property IP() As String
        Get
            Return Me.ipField
        End Get
        Set
            Me.ipField = value
        End Set
    End Property
    
    Public Property ProyectoID() As Integer
        Get
            Return Me.proyectoIDField
        End Get
        Set
            Me.proyectoIDField = value
        End Set
    End Property
    
    Public Property RespuestaID() As String
        Get
            Return Me.respuestaIDField
        End Get
        Set
            Me.respuestaIDField = value
        End Set
    End Property
    
    Public Property Tag() As String
        Get
            Return Me.tagField
        End Get
        Set
            Me.tagField = value
        End Set
    End Property
    
    Public Property Descripcion() As String
        Get
            Return Me.descripcionField
        End Get
        Set
            Me.descripcionField = value
        End Set
    End Property
End Class

''' <summary>
''' Each of the nine properties is a plain pass-through to its private field, and none validates or
''' transforms what it stores. Whatever the service sends is what callers read, including Nothing
''' for a missing String. XmlSerializer builds these objects through the implicit parameterless
''' constructor. Adding only a constructor with parameters would stop it from creating them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Class Cliente
    
    ''' <summary>
    ''' LlaveID and LlavePadreID are two Integers with no link enforced here. The same pair recurs
    ''' in most classes in this file.
    ''' </summary>
    Private llaveIDField As Integer
    
    Private llavePadreIDField As Integer
    
    ''' <summary>
    ''' ClienteID sits beside LlaveID. Nothing in this class requires the two to be equal or
    ''' different.
    ''' </summary>
    Private clienteIDField As Integer
    
    Private nombreField As String
    
    Private descripcionField As String
    
    ''' <summary>
    ''' Direccion1 and Direccion2 are independent Strings. Either one, or both, may be Nothing.
    ''' </summary>
    Private direccion1Field As String
    
    Private direccion2Field As String
    
    ''' <summary>
    ''' Stored as a String, so leading zeros, a plus sign or spaces in a phone number survive the
    ''' round trip.
    ''' </summary>
    Private telefonoField As String
    
    ''' <summary>
    ''' Kept as plain text. Nothing in this class checks its format.
    ''' </summary>
    Private emailField As String
    
    Public Property LlaveID() As Integer
        Get
            Return Me.llaveIDField
        End Get
        Set
            Me.llaveIDField = value
        End Set
    End Property
    
    Public Property LlavePadreID() As Integer
        Get
            Return Me.llavePadreIDField
        End Get
        Set
            Me.llavePadreIDField = value
        End Set
    End Property
    
    Public Property ClienteID() As Integer
        Get
            Return Me.clienteIDField
        End Get
        Set
            Me.clienteIDField = value
        End Set
    End Property
    
    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = value
        End Set
    End Property
    
    Public Property Descripcion() As String
        Get
            Return Me.descripcionField
        End Get
        Set
            Me.descripcionField = value
        End Set
    End Property
    
    Public Property Direccion1() As String
        Get
            Return Me.direccion1Field
        End Get
        Set
            Me.direccion1Field = value
        End Set
    End Property
    
    Public Property Direccion2() As String
        Get
            Return Me.direccion2Field
        End Get
        Set
            Me.direccion2Field = value
        End Set
    End Property
    
    Public Property Telefono() As String
        Get
            Return Me.telefonoField
        End Get
        Set
            Me.telefonoField = value
        End Set
    End Property
    
    Public Property Email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
        End Set
    End Property
End Class

''' <summary>
''' XmlIncludeAttribute makes XmlSerializer aware of ReqModulo. A ReqModulo can then appear
''' wherever a Requerimiento is declared, marked with xsi:type. Without it, serializing a
''' ReqModulo through a Requerimiento-typed member throws InvalidOperationException, and a
''' received derived element cannot be read back as ReqModulo.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ReqModulo)),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Class Requerimiento
    
    ''' <summary>
    ''' The two key Integers mirror those of Cliente and the other classes. Nothing here checks that
    ''' a parent key refers to an existing object.
    ''' </summary>
    Private llaveIDField As Integer
    
    Private llavePadreIDField As Integer
    
    ''' <summary>
    ''' RequerimientoID is the only identifier specific to this class. A ReqModulo inherits it along
    ''' with the other four properties.
    ''' </summary>
    Private requerimientoIDField As Integer
    
    Private nombreField As String
    
    Private descripcionField As String
    
    Public Property LlaveID() As Integer
        Get
            Return Me.llaveIDField
        End Get
        Set
            Me.llaveIDField = value
        End Set
    End Property
    
    Public Property LlavePadreID() As Integer
        Get
            Return Me.llavePadreIDField
        End Get
        Set
            Me.llavePadreIDField = value
        End Set
    End Property
    
    Public Property RequerimientoID() As Integer
        Get
            Return Me.requerimientoIDField
        End Get
        Set
            Me.requerimientoIDField = value
        End Set
    End Property
    
    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = value
        End Set
    End Property
    
    Public Property Descripcion() As String
        Get
            Return Me.descripcionField
        End Get
        Set
            Me.descripcionField = value
        End Set
    End Property
End Class

''' <summary>
''' XmlSerializer writes the elements inherited from Requerimiento before ReqModuloID, ModuloID
''' and Tag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Class ReqModulo
    Inherits Requerimiento
    
    ''' <summary>
    ''' Only the derived fields live here. LlaveID through Descripcion are inherited, so a ReqModulo
    ''' carries eight values in all.
    ''' </summary>
    Private reqModuloIDField As Integer
    
    ''' <summary>
    ''' This ModuloID is a number only. No Modulo object is nested here, so any lookup from a
    ''' ReqModulo to its Modulo has to be done by the caller.
    ''' </summary>
    Private moduloIDField As Integer
    
    ''' <summary>
    ''' Tag belongs to ReqModulo alone. HistAcceso also has a Tag, but the two classes share
    ''' nothing.
    ''' </summary>
    Private tagField As String
    
    Public Property ReqModuloID() As Integer
        Get
            Return Me.reqModuloIDField
        End Get
        Set
            Me.reqModuloIDField = value
        End Set
    End Property
    
    Public Property ModuloID() As Integer
        Get
            Return Me.moduloIDField
        End Get
        Set
            Me.moduloIDField = value
        End Set
    End Property
    
    Public Property Tag() As String
        Get
            Return Me.tagField
        End Get
        Set
            Me.tagField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds six values, four of them Integers, and passes every one through unchanged. NbModulo is the
''' element name as written, so renaming that property changes what is sent and read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Class Modulo
    
    Private llaveIDField As Integer
    
    Private llavePadreIDField As Integer
    
    Private moduloIDField As Integer
    
    Private nbModuloField As String
    
    Private descripcionField As String
    
    ''' <summary>
    ''' An Integer with the same name as the key of VersionAplicacion. Nothing in this code joins
    ''' the two objects.
    ''' </summary>
    Private versionAplicacionIDField As Integer
    
    Public Property LlaveID() As Integer
        Get
            Return Me.llaveIDField
        End Get
        Set
            Me.llaveIDField = value
        End Set
    End Property
    
    Public Property LlavePadreID() As Integer
        Get
            Return Me.llavePadreIDField
        End Get
        Set
            Me.llavePadreIDField = value
        End Set
    End Property
    
    Public Property ModuloID() As Integer
        Get
            Return Me.moduloIDField
        End Get
        Set
            Me.moduloIDField = value
        End Set
    End Property
    
    Public Property NbModulo() As String
        Get
            Return Me.nbModuloField
        End Get
        Set
            Me.nbModuloField = value
        End Set
    End Property
    
    Public Property Descripcion() As String
        Get
            Return Me.descripcionField
        End Get
        Set
            Me.descripcionField = value
        End Set
    End Property
    
    Public Property VersionAplicacionID() As Integer
        Get
            Return Me.versionAplicacionIDField
        End Get
        Set
            Me.versionAplicacionIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one entry by keys, names, a status and a text key. As in the other classes, no
''' property checks or converts its value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Class EstacionTrabajo
    
    Private llaveIDField As Integer
    
    Private llavePadreIDField As Integer
    
    ''' <summary>
    ''' EstacionTrabajoID, LlaveID and LlavePadreID are separate Integers. Nothing here keeps them
    ''' in step.
    ''' </summary>
    Private estacionTrabajoIDField As Integer
    
    ''' <summary>
    ''' IP, Nombre and Dominio are independent Strings. Nothing builds one from the others or checks
    ''' them against each other.
    ''' </summary>
    Private ipField As String
    
    Private nombreField As String
    
    Private dominioField As String
    
    Private aliasField As String
    
    ''' <summary>
    ''' Carried as text. This class neither parses nor checks it.
    ''' </summary>
    Private llavePublicaField As String
    
    ''' <summary>
    ''' A plain Integer rather than an enum, so any number passes through, and an unset Status reads
    ''' and is sent as 0.
    ''' </summary>
    Private statusField As Integer
    
    Public Property LlaveID() As Integer
        Get
            Return Me.llaveIDField
        End Get
        Set
            Me.llaveIDField = value
        End Set
    End Property
    
    Public Property LlavePadreID() As Integer
        Get
            Return Me.llavePadreIDField
        End Get
        Set
            Me.llavePadreIDField = value
        End Set
    End Property
    
    Public Property EstacionTrabajoID() As Integer
        Get
            Return Me.estacionTrabajoIDField
        End Get
        Set
            Me.estacionTrabajoIDField = value
        End Set
    End Property
    
    Public Property IP() As String
        Get
            Return Me.ipField
        End Get
        Set
            Me.ipField = value
        End Set
    End Property
    
    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = value
        End Set
    End Property
    
    Public Property Dominio() As String
        Get
            Return Me.dominioField
        End Get
        Set
            Me.dominioField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The brackets only escape the Visual Basic keyword Alias. The property and its XML
    ''' element are still named Alias.
    ''' </summary>
    Public Property [Alias]() As String
        Get
            Return Me.aliasField
        End Get
        Set
            Me.aliasField = value
        End Set
    End Property
    
    Public Property LlavePublica() As String
        Get
            Return Me.llavePublicaField
        End Get
        Set
            Me.llavePublicaField = value
        End Set
    End Property
    
    Public Property Status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
End Class

''' <summary>
''' Mayor, Menor and Revision are independent Integers. Nothing here combines or orders them,
''' and any missing element reads as 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Class VersionAplicacion
    
    ''' <summary>
    ''' VersionAplicacionID and AplicacionID are kept alongside the key pair. Nothing here ties a
    ''' version to an existing Aplicacion.
    ''' </summary>
    Private llaveIDField As Integer
    
    Private llavePadreIDField As Integer
    
    Private versionAplicacionIDField As Integer
    
    Private aplicacionIDField As Integer
    
    ''' <summary>
    ''' The three parts are stored apart. To compare two versions, a caller must order by Mayor,
    ''' then Menor, then Revision itself.
    ''' </summary>
    Private mayorField As Integer
    
    Private menorField As Integer
    
    Private revisionField As Integer
    
    ''' <summary>
    ''' The only String in this class, so it is also the only member that can be Nothing.
    ''' </summary>
    Private descripcionField As String
    
    Public Property LlaveID() As Integer
        Get
            Return Me.llaveIDField
        End Get
        Set
            Me.llaveIDField = value
        End Set
    End Property
    
    Public Property LlavePadreID() As Integer
        Get
            Return Me.llavePadreIDField
        End Get
        Set
            Me.llavePadreIDField = value
        End Set
    End Property
    
    Public Property VersionAplicacionID() As Integer
        Get
            Return Me.versionAplicacionIDField
        End Get
        Set
            Me.versionAplicacionIDField = value
        End Set
    End Property
    
    Public Property AplicacionID() As Integer
        Get
            Return Me.aplicacionIDField
        End Get
        Set
            Me.aplicacionIDField = value
        End Set
    End Property
    
    Public Property Mayor() As Integer
        Get
            Return Me.mayorField
        End Get
        Set
            Me.mayorField = value
        End Set
    End Property
    
    Public Property Menor() As Integer
        Get
            Return Me.menorField
        End Get
        Set
            Me.menorField = value
        End Set
    End Property
    
    Public Property Revision() As Integer
        Get
            Return Me.revisionField
        End Get
        Set
            Me.revisionField = value
        End Set
    End Property
    
    Public Property Descripcion() As String
        Get
            Return Me.descripcionField
        End Get
        Set
            Me.descripcionField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds five values, each passed through unchanged. AplicacionID here and in VersionAplicacion are
''' separate Integers with no link kept by this code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Class Aplicacion
    
    Private llaveIDField As Integer
    
    Private llavePadreIDField As Integer
    
    Private aplicacionIDField As Integer
    
    ''' <summary>
    ''' Nombre and Descripcion may be Nothing, and then they are left out of the message.
    ''' </summary>
    Private nombreField As String
    
    Private descripcionField As String
    
    Public Property LlaveID() As Integer
        Get
            Return Me.llaveIDField
        End Get
        Set
            Me.llaveIDField = value
        End Set
    End Property
    
    Public Property LlavePadreID() As Integer
        Get
            Return Me.llavePadreIDField
        End Get
        Set
            Me.llavePadreIDField = value
        End Set
    End Property
    
    Public Property AplicacionID() As Integer
        Get
            Return Me.aplicacionIDField
        End Get
        Set
            Me.aplicacionIDField = value
        End Set
    End Property
    
    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = value
        End Set
    End Property
    
    Public Property Descripcion() As String
        Get
            Return Me.descripcionField
        End Get
        Set
            Me.descripcionField = value
        End Set
    End Property
End Class

''' <summary>
''' Nearly every value here is a String, so numbers, paths and dates held in those Strings travel
''' exactly as written. Only the keys, NoIdentidad and Fecha have typed values. Each of the
''' seventeen properties is a plain pass-through.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Class Identificador_sistema
    
    Private llaveIDField As Integer
    
    Private llavePadreIDField As Integer
    
    Private noIdentidadField As Integer
    
    Private identificadorHeaderField As String
    
    Private noPTBField As String
    
    ''' <summary>
    ''' The field starts with a lower-case i while the property is IDCSI. Only the property name
    ''' becomes the XML element, so this field name has no effect on the message.
    ''' </summary>
    Private iDCSIField As String
    
    Private nombreSistemaField As String
    
    Private divisionFilialField As String
    
    Private sistemaOrigenField As String
    
    Private moduloSistemaField As String
    
    Private idAplicacionField As String
    
    ''' <summary>
    ''' Ruta is plain text. It is never combined with a base path or checked for existence here.
    ''' </summary>
    Private rutaField As String
    
    ''' <summary>
    ''' Version is a String, sent exactly as written with no splitting into parts, unlike
    ''' VersionAplicacion, which keeps Mayor, Menor and Revision as separate Integers.
    ''' </summary>
    Private versionField As String
    
    Private equiposfilialesField As String
    
    ''' <summary>
    ''' The only Date in this class. It is written as xs:dateTime, with or without an offset
    ''' according to its Kind.
    ''' </summary>
    Private fechaField As Date
    
    ''' <summary>
    ''' Maquina and usuario are free text. Nothing here fills them from the running machine or the
    ''' current user.
    ''' </summary>
    Private maquinaField As String
    
    Private usuarioField As String
    
    Public Property LlaveID() As Integer
        Get
            Return Me.llaveIDField
        End Get
        Set
            Me.llaveIDField = value
        End Set
    End Property
    
    Public Property LlavePadreID() As Integer
        Get
            Return Me.llavePadreIDField
        End Get
        Set
            Me.llavePadreIDField = value
        End Set
    End Property
    
    Public Property NoIdentidad() As Integer
        Get
            Return Me.noIdentidadField
        End Get
        Set
            Me.noIdentidadField = value
        End Set
    End Property
    
    Public Property IdentificadorHeader() As String
        Get
            Return Me.identificadorHeaderField
        End Get
        Set
            Me.identificadorHeaderField = value
        End Set
    End Property
    
    Public Property NoPTB() As String
        Get
            Return Me.noPTBField
        End Get
        Set
            Me.noPTBField = value
        End Set
    End Property
    
    Public Property IDCSI() As String
        Get
            Return Me.iDCSIField
        End Get
        Set
            Me.iDCSIField = value
        End Set
    End Property
    
    Public Property NombreSistema() As String
        Get
            Return Me.nombreSistemaField
        End Get
        Set
            Me.nombreSistemaField = value
        End Set
    End Property
    
    Public Property DivisionFilial() As String
        Get
            Return Me.divisionFilialField
        End Get
        Set
            Me.divisionFilialField = value
        End Set
    End Property
    
    Public Property SistemaOrigen() As String
        Get
            Return Me.sistemaOrigenField
        End Get
        Set
            Me.sistemaOrigenField = value
        End Set
    End Property
    
    Public Property ModuloSistema() As String
        Get
            Return Me.moduloSistemaField
        End Get
        Set
            Me.moduloSistemaField = value
        End Set
    End Property
    
    Public Property IdAplicacion() As String
        Get
            Return Me.idAplicacionField
        End Get
        Set
            Me.idAplicacionField = value
        End Set
    End Property
    
    Public Property Ruta() As String
        Get
            Return Me.rutaField
        End Get
        Set
            Me.rutaField = value
        End Set
    End Property
    
    Public Property Version() As String
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    Public Property Equiposfiliales() As String
        Get
            Return Me.equiposfilialesField
        End Get
        Set
            Me.equiposfilialesField = value
        End Set
    End Property
    
    Public Property Fecha() As Date
        Get
            Return Me.fechaField
        End Get
        Set
            Me.fechaField = value
        End Set
    End Property
    
    Public Property Maquina() As String
        Get
            Return Me.maquinaField
        End Get
        Set
            Me.maquinaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The lower-case name is the element name, and XML names are case-sensitive. Capitalizing
    ''' it changes the element that is sent and read.
    ''' </summary>
    Public Property usuario() As String
        Get
            Return Me.usuarioField
        End Get
        Set
            Me.usuarioField = value
        End Set
    End Property
End Class

''' <summary>
''' Nothing in this class ties Minlen to Maxlen or acts on Obligatorio. The values travel
''' exactly as set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Class DynamicUsr
    
    ''' <summary>
    ''' The three Integer keys carry no rule here. NoIdentidad is the same kind of number found on
    ''' IDTicket, HistAcceso and IdentidadUsr, but no link is enforced.
    ''' </summary>
    Private llaveIDField As Integer
    
    Private llavePadreIDField As Integer
    
    Private noIdentidadField As Integer
    
    Private etiquetaField As String
    
    ''' <summary>
    ''' TipoDato is free text, not a .NET Type. Nothing converts it or checks it against a list of
    ''' allowed names.
    ''' </summary>
    Private tipoDatoField As String
    
    ''' <summary>
    ''' Orden is only stored. Nothing here sorts by it, so values received in a list keep the order
    ''' in which they appear in the message.
    ''' </summary>
    Private ordenField As Integer
    
    Private obligatorioField As Boolean
    
    ''' <summary>
    ''' Minlen and Maxlen default to 0, so an entry received without them reports both bounds as 0.
    ''' </summary>
    Private minlenField As Integer
    
    Private maxlenField As Integer
    
    Public Property LlaveID() As Integer
        Get
            Return Me.llaveIDField
        End Get
        Set
            Me.llaveIDField = value
        End Set
    End Property
    
    Public Property LlavePadreID() As Integer
        Get
            Return Me.llavePadreIDField
        End Get
        Set
            Me.llavePadreIDField = value
        End Set
    End Property
    
    Public Property NoIdentidad() As Integer
        Get
            Return Me.noIdentidadField
        End Get
        Set
            Me.noIdentidadField = value
        End Set
    End Property
    
    Public Property Etiqueta() As String
        Get
            Return Me.etiquetaField
        End Get
        Set
            Me.etiquetaField = value
        End Set
    End Property
    
    Public Property TipoDato() As String
        Get
            Return Me.tipoDatoField
        End Get
        Set
            Me.tipoDatoField = value
        End Set
    End Property
    
    Public Property Orden() As Integer
        Get
            Return Me.ordenField
        End Get
        Set
            Me.ordenField = value
        End Set
    End Property
    
    Public Property Obligatorio() As Boolean
        Get
            Return Me.obligatorioField
        End Get
        Set
            Me.obligatorioField = value
        End Set
    End Property
    
    Public Property Minlen() As Integer
        Get
            Return Me.minlenField
        End Get
        Set
            Me.minlenField = value
        End Set
    End Property
    
    Public Property Maxlen() As Integer
        Get
            Return Me.maxlenField
        End Get
        Set
            Me.maxlenField = value
        End Set
    End Property
End Class

''' <summary>
''' CodPos is a String, so leading zeros in a postal code survive the round trip.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Class Domicilio
    
    ''' <summary>
    ''' Each of the ten properties is a plain pass-through. DomicilioID is the only identifier
    ''' specific to this class.
    ''' </summary>
    Private llaveIDField As Integer
    
    Private llavePadreIDField As Integer
    
    Private domicilioIDField As Integer
    
    Private descripcionField As String
    
    ''' <summary>
    ''' CallNum, Colonia, DelMun, Estado and Pais are independent Strings. Nothing checks that they
    ''' form a valid combination.
    ''' </summary>
    Private callNumField As String
    
    Private coloniaField As String
    
    Private delMunField As String
    
    Private estadoField As String
    
    Private codPosField As String
    
    Private paisField As String
    
    Public Property LlaveID() As Integer
        Get
            Return Me.llaveIDField
        End Get
        Set
            Me.llaveIDField = value
        End Set
    End Property
    
    Public Property LlavePadreID() As Integer
        Get
            Return Me.llavePadreIDField
        End Get
        Set
            Me.llavePadreIDField = value
        End Set
    End Property
    
    Public Property DomicilioID() As Integer
        Get
            Return Me.domicilioIDField
        End Get
        Set
            Me.domicilioIDField = value
        End Set
    End Property
    
    Public Property Descripcion() As String
        Get
            Return Me.descripcionField
        End Get
        Set
            Me.descripcionField = value
        End Set
    End Property
    
    Public Property CallNum() As String
        Get
            Return Me.callNumField
        End Get
        Set
            Me.callNumField = value
        End Set
    End Property
    
    Public Property Colonia() As String
        Get
            Return Me.coloniaField
        End Get
        Set
            Me.coloniaField = value
        End Set
    End Property
    
    Public Property DelMun() As String
        Get
            Return Me.delMunField
        End Get
        Set
            Me.delMunField = value
        End Set
    End Property
    
    Public Property Estado() As String
        Get
            Return Me.estadoField
        End Get
        Set
            Me.estadoField = value
        End Set
    End Property
    
    Public Property CodPos() As String
        Get
            Return Me.codPosField
        End Get
        Set
            Me.codPosField = value
        End Set
    End Property
    
    Public Property Pais() As String
        Get
            Return Me.paisField
        End Get
        Set
            Me.paisField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a pair of Strings, either of which may be Nothing. Nothing here prevents two Metadatos
''' with the same Metatado from appearing together.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Class Metadatos
    
    Private metatadoField As String
    
    ''' <summary>
    ''' Valor is kept as text whatever it represents. A caller needing a number or date must convert
    ''' it and handle failure.
    ''' </summary>
    Private valorField As String
    
    ''' <summary>
    ''' This spelling is the element name on the wire. Changing it stops the value from being
    ''' sent or read under the name the service uses.
    ''' </summary>
    Public Property Metatado() As String
        Get
            Return Me.metatadoField
        End Get
        Set
            Me.metatadoField = value
        End Set
    End Property
    
    Public Property Valor() As String
        Get
            Return Me.valorField
        End Get
        Set
            Me.valorField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Class IdentidadUsr
    
    ''' <summary>
    ''' Persistence is a nested element. When it is Nothing it is left out of the message, and a
    ''' missing element deserializes to Nothing.
    ''' </summary>
    Private persistenceField As Persistencia
    
    ''' <summary>
    ''' LlaveID and LlavePadreID follow the same pattern as in the other classes, with no rule
    ''' between them.
    ''' </summary>
    Private llaveIDField As Integer
    
    Private llavePadreIDField As Integer
    
    ''' <summary>
    ''' UsrID and NoIdentidad are separate identifiers. Nothing in this class keeps them matched.
    ''' </summary>
    Private usrIDField As String
    
    Private noIdentidadField As Integer
    
    Private pwdField As String
    
    Private nombreField As String
    
    ''' <summary>
    ''' Nombre, ApellidoP and ApellidoM are stored apart. Nothing here joins them into one full
    ''' name.
    ''' </summary>
    Private apellidoPField As String
    
    Private apellidoMField As String
    
    Private fechaCreacionPwdField As Date
    
    ''' <summary>
    ''' A nested object written as a child element. As with Persistence, a Nothing value is left out
    ''' and a missing element reads back as Nothing.
    ''' </summary>
    Private ptrPerfilUsuarioField As PerfilUsuario
    
    ''' <summary>
    ''' IntentosFallidosConsec and IntentosFallidosDia are stored as given. Nothing here increments,
    ''' resets or compares them against a limit.
    ''' </summary>
    Private intentosFallidosConsecField As Integer
    
    ''' <summary>
    ''' Desactivado, DebeCambiarPwd, UsrSeguridad and Eliminado are independent Booleans. Any
    ''' combination, such as Eliminado True with Desactivado False, is accepted, and a missing
    ''' element reads as False.
    ''' </summary>
    Private desactivadoField As Boolean
    
    Private debeCambiarPwdField As Boolean
    
    Private usrSeguridadField As Boolean
    
    Private llavePublicaField As String
    
    ''' <summary>
    ''' GrupoAdminID and ClienteID hold numbers only. The related objects are not nested here.
    ''' </summary>
    Private grupoAdminIDField As Integer
    
    Private clienteIDField As Integer
    
    Private intentosFallidosDiaField As Integer
    
    ''' <summary>
    ''' FechaDesacIntentosDia, FechaResetPwd, FechaUltLogin and FechaCreacionPwd are four separate
    ''' Dates. None is set automatically when another value changes.
    ''' </summary>
    Private fechaDesacIntentosDiaField As Date
    
    Private eliminadoField As Boolean
    
    Private emailField As String
    
    ''' <summary>
    ''' An Integer only, not a Domicilio object, so the address itself is not part of this message.
    ''' </summary>
    Private domicilioIDField As Integer
    
    Private fechaResetPwdField As Date
    
    Private fechaUltLoginField As Date
    
    Public Property Persistence() As Persistencia
        Get
            ' Returns the stored Persistencia itself. Changing its properties through this getter
            ' changes the object this IdentidadUsr will send.
            Return Me.persistenceField
        End Get
        Set
            Me.persistenceField = value
        End Set
    End Property
    
    Public Property LlaveID() As Integer
        Get
            Return Me.llaveIDField
        End Get
        Set
            Me.llaveIDField = value
        End Set
    End Property
    
    Public Property LlavePadreID() As Integer
        Get
            Return Me.llavePadreIDField
        End Get
        Set
            Me.llavePadreIDField = value
        End Set
    End Property
    
    Public Property UsrID() As String
        Get
            Return Me.usrIDField
        End Get
        Set
            Me.usrIDField = value
        End Set
    End Property
    
    Public Property NoIdentidad() As Integer
        Get
            Return Me.noIdentidadField
        End Get
        Set
            Me.noIdentidadField = value
        End Set
    End Property
    
    Public Property Pwd() As String
        Get
            Return Me.pwdField
        End Get
        Set
            Me.pwdField = value
        End Set
    End Property
    
    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = value
        End Set
    End Property
    
    Public Property ApellidoP() As String
        Get
            Return Me.apellidoPField
        End Get
        Set
            Me.apellidoPField = value
        End Set
    End Property
    
    Public Property ApellidoM() As String
        Get
            Return Me.apellidoMField
        End Get
        Set
            Me.apellidoMField = value
        End Set
    End Property
    
    Public Property FechaCreacionPwd() As Date
        Get
            Return Me.fechaCreacionPwdField
        End Get
        Set
            Me.fechaCreacionPwdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The property name, including its lower-case start, is the element name. Renaming it
    ''' changes the wire contract.
    ''' </summary>
    Public Property ptrPerfilUsuario() As PerfilUsuario
        Get
            ' Returns the stored object itself, so changes made through it affect this instance as
            ' well.
            Return Me.ptrPerfilUsuarioField
        End Get
        Set
            Me.ptrPerfilUsuarioField = value
        End Set
    End Property
    
    Public Property IntentosFallidosConsec() As Integer
        Get
            Return Me.intentosFallidosConsecField
        End Get
        Set
            Me.intentosFallidosConsecField = value
        End Set
    End Property
    
    Public Property Desactivado() As Boolean
        Get
            Return Me.desactivadoField
        End Get
        Set
            Me.desactivadoField = value
        End Set
    End Property
    
    Public Property DebeCambiarPwd() As Boolean
        Get
            Return Me.debeCambiarPwdField
        End Get
        Set
            Me.debeCambiarPwdField = value
        End Set
    End Property
    
    Public Property UsrSeguridad() As Boolean
        Get
            Return Me.usrSeguridadField
        End Get
        Set
            Me.usrSeguridadField = value
        End Set
    End Property
    
    Public Property LlavePublica() As String
        Get
            Return Me.llavePublicaField
        End Get
        Set
            Me.llavePublicaField = value
        End Set
    End Property
    
    Public Property GrupoAdminID() As Integer
        Get
            Return Me.grupoAdminIDField
        End Get
        Set
            Me.grupoAdminIDField = value
        End Set
    End Property
    
    Public Property ClienteID() As Integer
        Get
            Return Me.clienteIDField
        End Get
        Set
            Me.clienteIDField = value
        End Set
    End Property
    
    Public Property IntentosFallidosDia() As Integer
        Get
            Return Me.intentosFallidosDiaField
        End Get
        Set
            Me.intentosFallidosDiaField = value
        End Set
    End Property
    
    Public Property FechaDesacIntentosDia() As Date
        Get
            Return Me.fechaDesacIntentosDiaField
        End Get
        Set
            Me.fechaDesacIntentosDiaField = value
        End Set
    End Property
    
    Public Property Eliminado() As Boolean
        Get
            Return Me.eliminadoField
        End Get
        Set
            Me.eliminadoField = value
        End Set
    End Property
    
    Public Property Email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
        End Set
    End Property
    
    Public Property DomicilioID() As Integer
        Get
            Return Me.domicilioIDField
        End Get
        Set
            Me.domicilioIDField = value
        End Set
    End Property
    
    Public Property FechaResetPwd() As Date
        Get
            Return Me.fechaResetPwdField
        End Get
        Set
            Me.fechaResetPwdField = value
        End Set
    End Property
    
    Public Property FechaUltLogin() As Date
        Get
            Return Me.fechaUltLoginField
        End Get
        Set
            Me.fechaUltLoginField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds three values, the String CS, the enum TipoBD and the String BProvider, nested inside
''' IdentidadUsr. Nothing here checks that they fit together.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Class Persistencia
    
    Private csField As String
    
    ''' <summary>
    ''' An unset TipoBD holds 0, which is SqlServer, so it is always written as that name even when
    ''' nothing assigned it.
    ''' </summary>
    Private tipoBDField As eTipoBD
    
    ''' <summary>
    ''' BProvider is free text. Nothing in this class matches it against TipoBD.
    ''' </summary>
    Private bProviderField As String
    
    Public Property CS() As String
        Get
            ' CS is returned exactly as stored. This class never parses or checks its contents.
            Return Me.csField
        End Get
        Set
            Me.csField = value
        End Set
    End Property
    
    Public Property TipoBD() As eTipoBD
        Get
            Return Me.tipoBDField
        End Get
        Set
            Me.tipoBDField = value
        End Set
    End Property
    
    Public Property BProvider() As String
        Get
            Return Me.bProviderField
        End Get
        Set
            Me.bProviderField = value
        End Set
    End Property
End Class

''' <summary>
''' The kind of database that a Persistencia connection string is for.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Enum eTipoBD
    ''' <summary>
    ''' The only member, so it has the value 0. XmlSerializer writes the member name as text, not
    ''' the number. An incoming name that is not declared here makes deserialization throw
    ''' InvalidOperationException.
    ''' </summary>
    SqlServer
End Enum

''' <summary>
''' The operation that an ABC_ call carries out: add (Alta), delete (Baja) or change (Cambio).
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Enum OperacionesABC
    ''' <summary>
    ''' Alta is 0, the default of an unset OperacionesABC, so a value that is never assigned goes
    ''' out as Alta.
    ''' </summary>
    Alta
    ''' <summary>
    ''' Baja takes the value 1 from its position.
    ''' </summary>
    Baja
    ''' <summary>
    ''' Cambio takes the value 2. The message carries the names, so reordering members leaves the
    ''' text sent unchanged but changes the numbers. Any numbers stored elsewhere in the program
    ''' would then be read as different operations.
    ''' </summary>
    Cambio
End Enum
