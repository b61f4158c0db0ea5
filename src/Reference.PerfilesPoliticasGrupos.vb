' Holds plain data classes that XmlSerializer maps to and from XML in a fixed namespace, plus
' typed event-argument classes and handler delegates for asynchronous calls. The data classes only
' store values: no setter checks or converts anything, and PerfilUsuario nests one PoliticaPwd and
' one PoliticaSesion. Each completed-args class takes an Object array, an exception, a cancelled
' flag and a user state. Its accessors first rethrow any stored failure or cancellation, then cast
' one fixed array slot to its declared type. The slot order must match the order in which the
' array was filled.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Property bag with no logic. Because of XmlTypeAttribute, XmlSerializer matches its child
''' elements in the given namespace. An element in another namespace is not matched, so that
''' property keeps its default instead of raising an error.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Class PerfilUsuario
    
    ''' <summary>
    ''' Like every Integer field here, this starts at 0 and stays 0 when the element is absent from
    ''' the XML, so a stored 0 cannot be told apart from a value that was never sent.
    ''' </summary>
    Private grupoAdminIDField As Integer
    
    Private llaveIDField As Integer
    
    Private llavePadreIDField As Integer
    
    Private noIdentidadField As Integer
    
    ''' <summary>
    ''' Kept next to LlaveID, LlavePadreID and NoIdentidad as an independent Integer; nothing in the
    ''' class ties these IDs together or checks them against one another.
    ''' </summary>
    Private perfilUsuarioIDField As Integer
    
    ''' <summary>
    ''' Strings start as Nothing, and XmlSerializer leaves out the element for a Nothing string, so
    ''' readers must handle Nothing as well as an empty string.
    ''' </summary>
    Private nombreField As String
    
    Private descripcionField As String
    
    ''' <summary>
    ''' The nested password policy is Nothing until something assigns it. While it is Nothing, no
    ''' element is written for it, so code that reads ptrPoliticaPwd.LongMin must test for Nothing
    ''' first or it gets a NullReferenceException.
    ''' </summary>
    Private ptrPoliticaPwdField As PoliticaPwd
    
    ''' <summary>
    ''' Has the same Nothing rules as ptrPoliticaPwdField. The two policies are independent objects,
    ''' so either can be present without the other.
    ''' </summary>
    Private ptrPoliticaSesionField As PoliticaSesion
    
    ''' <summary>
    ''' The setters store the value exactly as given. Each public property name is also its XML
    ''' element name, so renaming a property changes the wire format and stops old XML from matching
    ''' it.
    ''' </summary>
    Public Property GrupoAdminID() As Integer
        Get
            Return Me.grupoAdminIDField
        End Get
        Set
            Me.grupoAdminIDField = value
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
    
    Public Property NoIdentidad() As Integer
        Get
            Return Me.noIdentidadField
        End Get
        Set
            Me.noIdentidadField = value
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
    
    ''' <summary>
    ''' The property name is used as-is for the XML element (ptrPoliticaPwd). It holds a reference
    ''' to the assigned object, so changes made through that object are seen here.
    ''' </summary>
    Public Property ptrPoliticaPwd() As PoliticaPwd
        Get
            Return Me.ptrPoliticaPwdField
        End Get
        Set
            Me.ptrPoliticaPwdField = value
        End Set
    End Property
    
    Public Property ptrPoliticaSesion() As PoliticaSesion
        Get
            Return Me.ptrPoliticaSesionField
        End Get
        Set
            Me.ptrPoliticaSesionField = value
        End Set
    End Property
End Class

''' <summary>
''' Flat record of password settings. It holds no logic, so every rule implied by these values has
''' to be applied by whatever code reads them.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Class PoliticaPwd
    
    Private llaveIDField As Integer
    
    Private llavePadreIDField As Integer
    
    Private politicaPwdIDField As Integer
    
    Private nombreField As String
    
    Private descripcionField As String
    
    ''' <summary>
    ''' A Byte holds only 0 to 255. LongMin and LongMax are not checked against each other here, so
    ''' a pair such as LongMin = 20 and LongMax = 8 is stored without complaint.
    ''' </summary>
    Private longMinField As Byte
    
    Private longMaxField As Byte
    
    ''' <summary>
    ''' Each Boolean flag defaults to False, so a flag missing from the incoming XML reads as False
    ''' rather than as unknown.
    ''' </summary>
    Private mayusculasField As Boolean
    
    Private minusculasField As Boolean
    
    Private incluirSimbolosField As Boolean
    
    Private incluirNumerosField As Boolean
    
    ''' <summary>
    ''' A text value stored verbatim. The class neither parses nor applies it.
    ''' </summary>
    Private mascaraField As String
    
    Private duracionDiasField As Integer
    
    Private cantPwdHistoricoField As Integer
    
    Private caracteresIgualesField As Integer
    
    Private caracteresConsecField As Integer
    
    ''' <summary>
    ''' Held only as a string. Nothing in this class runs or inspects its content.
    ''' </summary>
    Private scriptValidaPwdField As String
    
    Private cambioPwdResetMinutosField As Integer
    
    Private avisoCaducidadPwdDiasField As Integer
    
    ''' <summary>
    ''' Inside this class the bare name GrupoAdmin resolves to this Integer property, not to the
    ''' GrupoAdmin class, so any use of that class from here must be fully qualified. Its XML
    ''' element is GrupoAdmin, whereas PerfilUsuario uses GrupoAdminID.
    ''' </summary>
    Private grupoAdminField As Integer
    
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
    
    Public Property PoliticaPwdID() As Integer
        Get
            Return Me.politicaPwdIDField
        End Get
        Set
            Me.politicaPwdIDField = value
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
    
    ''' <summary>
    ''' Option Strict Off lets an Integer be assigned here without a cast. The narrowing happens at
    ''' run time: 200 is stored, but 300 throws OverflowException during the conversion.
    ''' </summary>
    Public Property LongMin() As Byte
        Get
            Return Me.longMinField
        End Get
        Set
            Me.longMinField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Has the same 0 to 255 limit as LongMin. XML text outside that range also fails when
    ''' XmlSerializer reads it into a Byte.
    ''' </summary>
    Public Property LongMax() As Byte
        Get
            Return Me.longMaxField
        End Get
        Set
            Me.longMaxField = value
        End Set
    End Property
    
    Public Property Mayusculas() As Boolean
        Get
            Return Me.mayusculasField
        End Get
        Set
            Me.mayusculasField = value
        End Set
    End Property
    
    Public Property Minusculas() As Boolean
        Get
            Return Me.minusculasField
        End Get
        Set
            Me.minusculasField = value
        End Set
    End Property
    
    Public Property IncluirSimbolos() As Boolean
        Get
            Return Me.incluirSimbolosField
        End Get
        Set
            Me.incluirSimbolosField = value
        End Set
    End Property
    
    Public Property IncluirNumeros() As Boolean
        Get
            Return Me.incluirNumerosField
        End Get
        Set
            Me.incluirNumerosField = value
        End Set
    End Property
    
    Public Property Mascara() As String
        Get
            Return Me.mascaraField
        End Get
        Set
            Me.mascaraField = value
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
    
    Public Property CantPwdHistorico() As Integer
        Get
            Return Me.cantPwdHistoricoField
        End Get
        Set
            Me.cantPwdHistoricoField = value
        End Set
    End Property
    
    Public Property CaracteresIguales() As Integer
        Get
            Return Me.caracteresIgualesField
        End Get
        Set
            Me.caracteresIgualesField = value
        End Set
    End Property
    
    Public Property CaracteresConsec() As Integer
        Get
            Return Me.caracteresConsecField
        End Get
        Set
            Me.caracteresConsecField = value
        End Set
    End Property
    
    Public Property ScriptValidaPwd() As String
        Get
            Return Me.scriptValidaPwdField
        End Get
        Set
            Me.scriptValidaPwdField = value
        End Set
    End Property
    
    Public Property CambioPwdResetMinutos() As Integer
        Get
            Return Me.cambioPwdResetMinutosField
        End Get
        Set
            Me.cambioPwdResetMinutosField = value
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
    
    Public Property GrupoAdmin() As Integer
        Get
            Return Me.grupoAdminField
        End Get
        Set
            Me.grupoAdminField = value
        End Set
    End Property
End Class

''' <summary>
''' Session settings record, with the same pass-through storage and XML namespace rules as
''' PoliticaPwd.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Class PoliticaSesion
    
    Private llaveIDField As Integer
    
    Private llavePadreIDField As Integer
    
    Private politicaSesionIDField As Integer
    
    Private nombreField As String
    
    Private descripcionField As String
    
    Private duracionMinutosField As Integer
    
    ''' <summary>
    ''' Defaults to False, so when this element is missing the stored value is False.
    ''' </summary>
    Private permitirMultiSesionField As Boolean
    
    ''' <summary>
    ''' A Byte, limited to 0 to 255, while the per-day count beside it is a full Integer. Values
    ''' above 255 cannot be stored here.
    ''' </summary>
    Private intentosFallidosConsecutivosField As Byte
    
    Private intentosFallidosDiaField As Integer
    
    Private periodoInhabCtaDiasField As Integer
    
    Private periodoBorrarCtaDiasField As Integer
    
    Private grupoAdminField As Integer
    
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
    
    Public Property PoliticaSesionID() As Integer
        Get
            Return Me.politicaSesionIDField
        End Get
        Set
            Me.politicaSesionIDField = value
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
    
    Public Property DuracionMinutos() As Integer
        Get
            Return Me.duracionMinutosField
        End Get
        Set
            Me.duracionMinutosField = value
        End Set
    End Property
    
    Public Property PermitirMultiSesion() As Boolean
        Get
            Return Me.permitirMultiSesionField
        End Get
        Set
            Me.permitirMultiSesionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning an Integer such as 256 compiles under Option Strict Off but throws
    ''' OverflowException when it is narrowed to Byte.
    ''' </summary>
    Public Property IntentosFallidosConsecutivos() As Byte
        Get
            Return Me.intentosFallidosConsecutivosField
        End Get
        Set
            Me.intentosFallidosConsecutivosField = value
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
    
    Public Property PeriodoInhabCtaDias() As Integer
        Get
            Return Me.periodoInhabCtaDiasField
        End Get
        Set
            Me.periodoInhabCtaDiasField = value
        End Set
    End Property
    
    Public Property PeriodoBorrarCtaDias() As Integer
        Get
            Return Me.periodoBorrarCtaDiasField
        End Get
        Set
            Me.periodoBorrarCtaDiasField = value
        End Set
    End Property
    
    ''' <summary>
    ''' As in PoliticaPwd, this property hides the GrupoAdmin class name inside this class.
    ''' </summary>
    Public Property GrupoAdmin() As Integer
        Get
            Return Me.grupoAdminField
        End Get
        Set
            Me.grupoAdminField = value
        End Set
    End Property
End Class

''' <summary>
''' Three identity integers and one free-form string; no relation among them is enforced.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Class DynamicUsrData
    
    Private llaveIDField As Integer
    
    Private llavePadreIDField As Integer
    
    Private noIdentidadField As Integer
    
    Private usrIdentidadField As Integer
    
    Private dynamicUsrIdentidadField As Integer
    
    ''' <summary>
    ''' The only text value in this class. It stays Nothing, and its XML element is left out, until
    ''' a value is set.
    ''' </summary>
    Private datoField As String
    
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
    
    Public Property UsrIdentidad() As Integer
        Get
            Return Me.usrIdentidadField
        End Get
        Set
            Me.usrIdentidadField = value
        End Set
    End Property
    
    Public Property DynamicUsrIdentidad() As Integer
        Get
            Return Me.dynamicUsrIdentidadField
        End Get
        Set
            Me.dynamicUsrIdentidadField = value
        End Set
    End Property
    
    Public Property Dato() As String
        Get
            Return Me.datoField
        End Get
        Set
            Me.datoField = value
        End Set
    End Property
End Class

''' <summary>
''' Project record; each value is stored and returned unchanged.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Class Proyecto
    
    Private llaveIDField As Integer
    
    Private llavePadreIDField As Integer
    
    Private proyectoIDField As Integer
    
    ''' <summary>
    ''' A string with no length or case rule applied here. For example, "abc" and "ABC" are stored
    ''' exactly as given.
    ''' </summary>
    Private siglasField As String
    
    Private nombreField As String
    
    Private descripcionField As String
    
    Private clienteIDField As Integer
    
    ''' <summary>
    ''' Defaults to False when it is not set or not present in the XML.
    ''' </summary>
    Private mostrarIncidenciasField As Boolean
    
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
    
    Public Property ProyectoID() As Integer
        Get
            Return Me.proyectoIDField
        End Get
        Set
            Me.proyectoIDField = value
        End Set
    End Property
    
    Public Property Siglas() As String
        Get
            Return Me.siglasField
        End Get
        Set
            Me.siglasField = value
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
    
    Public Property ClienteID() As Integer
        Get
            Return Me.clienteIDField
        End Get
        Set
            Me.clienteIDField = value
        End Set
    End Property
    
    Public Property MostrarIncidencias() As Boolean
        Get
            Return Me.mostrarIncidenciasField
        End Get
        Set
            Me.mostrarIncidenciasField = value
        End Set
    End Property
End Class

''' <summary>
''' Record of string settings plus IDs; every value is stored and returned as given, with no parsing
''' or combining.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Class AppProy
    
    Private llaveIDField As Integer
    
    Private llavePadreIDField As Integer
    
    Private proyectoIDField As Integer
    
    Private aplicacionIDField As Integer
    
    ''' <summary>
    ''' The backing field starts in lower case, but XmlSerializer uses the public property name, so
    ''' the element is DNS.
    ''' </summary>
    Private dNSField As String
    
    Private userField As String
    
    Private pWDField As String
    
    Private driverField As String
    
    Private serverField As String
    
    Private bDNombreField As String
    
    ''' <summary>
    ''' An Integer that defaults to 0; nothing in this class gives 0 a special meaning.
    ''' </summary>
    Private argumentoField As Integer
    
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
    
    Public Property ProyectoID() As Integer
        Get
            Return Me.proyectoIDField
        End Get
        Set
            Me.proyectoIDField = value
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
    
    Public Property DNS() As String
        Get
            Return Me.dNSField
        End Get
        Set
            Me.dNSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A property named User has no special meaning to VB or XmlSerializer here. It maps to an
    ''' element named User.
    ''' </summary>
    Public Property User() As String
        Get
            Return Me.userField
        End Get
        Set
            Me.userField = value
        End Set
    End Property
    
    Public Property PWD() As String
        Get
            Return Me.pWDField
        End Get
        Set
            Me.pWDField = value
        End Set
    End Property
    
    Public Property Driver() As String
        Get
            Return Me.driverField
        End Get
        Set
            Me.driverField = value
        End Set
    End Property
    
    Public Property Server() As String
        Get
            Return Me.serverField
        End Get
        Set
            Me.serverField = value
        End Set
    End Property
    
    Public Property BDNombre() As String
        Get
            Return Me.bDNombreField
        End Get
        Set
            Me.bDNombreField = value
        End Set
    End Property
    
    Public Property Argumento() As Integer
        Get
            Return Me.argumentoField
        End Get
        Set
            Me.argumentoField = value
        End Set
    End Property
End Class

''' <summary>
''' Record that carries a Persistencia value next to its IDs and text.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Class Permiso
    
    ''' <summary>
    ''' The property is called Persistence while its type is Persistencia. The element name comes
    ''' from the property, so XML uses Persistence.
    ''' </summary>
    Private persistenceField As Persistencia
    
    Private llaveIDField As Integer
    
    Private llavePadreIDField As Integer
    
    Private permisoIDField As Integer
    
    Private nombreField As String
    
    Private descripcionField As String
    
    ''' <summary>
    ''' Two separate application-related IDs. They are independent Integers, each defaulting to 0.
    ''' </summary>
    Private versionAplicacionIDField As Integer
    
    Private permisoAplicacionIDField As Integer
    
    Public Property Persistence() As Persistencia
        Get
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
    
    Public Property PermisoID() As Integer
        Get
            Return Me.permisoIDField
        End Get
        Set
            Me.permisoIDField = value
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
    
    Public Property VersionAplicacionID() As Integer
        Get
            Return Me.versionAplicacionIDField
        End Get
        Set
            Me.versionAplicacionIDField = value
        End Set
    End Property
    
    Public Property PermisoAplicacionID() As Integer
        Get
            Return Me.permisoAplicacionIDField
        End Get
        Set
            Me.permisoAplicacionIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Outcome record in which every member, including RespuestaID, is a String. Comparisons are
''' therefore textual: "07" and "7" are different IDs.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Class Respuesta
    
    Private respuestaIDField As String
    
    Private categoriaField As String
    
    Private descripcionCategoriaField As String
    
    Private descripcionRespuestaField As String
    
    ''' <summary>
    ''' A stored value, not computed. The class does not override ToString, so calling ToString() on
    ''' a Respuesta gives the type name, not this field.
    ''' </summary>
    Private respuestaToStringField As String
    
    Public Property RespuestaID() As String
        Get
            Return Me.respuestaIDField
        End Get
        Set
            Me.respuestaIDField = value
        End Set
    End Property
    
    Public Property Categoria() As String
        Get
            Return Me.categoriaField
        End Get
        Set
            Me.categoriaField = value
        End Set
    End Property
    
    Public Property DescripcionCategoria() As String
        Get
            Return Me.descripcionCategoriaField
        End Get
        Set
            Me.descripcionCategoriaField = value
        End Set
    End Property
    
    Public Property DescripcionRespuesta() As String
        Get
            Return Me.descripcionRespuestaField
        End Get
        Set
            Me.descripcionRespuestaField = value
        End Set
    End Property
    
    Public Property RespuestaToString() As String
        Get
            Return Me.respuestaToStringField
        End Get
        Set
            Me.respuestaToStringField = value
        End Set
    End Property
End Class

''' <summary>
''' Group record whose property names match several completed-args accessors named pGrupoAdmin,
''' which return instances of this class.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Public Class GrupoAdmin
    
    Private llaveIDField As Integer
    
    Private llavePadreIDField As Integer
    
    Private grupoAdminIDField As Integer
    
    Private nombreField As String
    
    Private descripcionField As String
    
    Private responsableIDField As Integer
    
    ''' <summary>
    ''' A second group ID kept next to GrupoAdminID. No check stops it from equalling GrupoAdminID
    ''' or from being 0.
    ''' </summary>
    Private grupoAdminPIDField As Integer
    
    Private clienteIDField As Integer
    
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
    
    Public Property GrupoAdminID() As Integer
        Get
            Return Me.grupoAdminIDField
        End Get
        Set
            Me.grupoAdminIDField = value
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
    
    Public Property ResponsableID() As Integer
        Get
            Return Me.responsableIDField
        End Get
        Set
            Me.responsableIDField = value
        End Set
    End Property
    
    Public Property GrupoAdminPID() As Integer
        Get
            Return Me.grupoAdminPIDField
        End Get
        Set
            Me.grupoAdminPIDField = value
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
End Class

''' <summary>
''' Handler signature for the completion event: the sender plus the typed args. The args hold the
''' outcome, so a handler must read them inside a Try if the call may have failed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ObtenerDatosUsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerDatosUsuarioCompletedEventArgs)

''' <summary>
''' Completion data for a call whose result is a String array. Only slot 0 is read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerDatosUsuarioCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stores a reference to the caller's array, not a copy. Later writes to that array show
    ''' through Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in the same assembly can create these args. The exception, cancelled
    ''' flag and user state go to the base class, which exposes them as Error, Cancelled and
    ''' UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' RaiseExceptionIfNecessary throws InvalidOperationException when the call was cancelled, or
    ''' TargetInvocationException wrapping Error when it failed. Otherwise slot 0 is cast: Nothing
    ''' yields Nothing, and a value of another type throws InvalidCastException.
    ''' </summary>
    Public ReadOnly Property Result() As String()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

''' <summary>
''' Completion handler type for the call that yields a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ListaGruposArbolCompletedEventHandler(ByVal sender As Object, ByVal e As ListaGruposArbolCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListaGruposArbolCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Casts slot 0 to DataTable after the error and cancel check. An empty table and Nothing are
    ''' both possible, and each needs its own test.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ActualizaYMueve_GrupoAdminCompletedEventHandler(ByVal sender As Object, ByVal e As ActualizaYMueve_GrupoAdminCompletedEventArgs)

''' <summary>
''' Four slots: 0 is the Integer result, 1 the ticket, 2 the GrupoAdmin, 3 the Respuesta. An array
''' shorter than four makes pRespuesta throw IndexOutOfRangeException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ActualizaYMueve_GrupoAdminCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' CType of Nothing to Integer gives 0, so an empty slot reads as 0, the same as a real result
    ''' of 0.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    ''' <summary>
    ''' Each accessor repeats the error check and the cast on every read, with no caching. After a
    ''' failure, every property throws, not only Result.
    ''' </summary>
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the object held in slot 2 by reference, so edits to it change what later reads of
    ''' this property return.
    ''' </summary>
    Public ReadOnly Property pGrupoAdmin() As GrupoAdmin
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),GrupoAdmin)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Handler type for the ABC_GrupoAdmin completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ABC_GrupoAdminCompletedEventHandler(ByVal sender As Object, ByVal e As ABC_GrupoAdminCompletedEventArgs)

''' <summary>
''' Uses the same four-slot layout as ActualizaYMueve_GrupoAdminCompletedEventArgs: Integer, ticket,
''' GrupoAdmin, Respuesta. Keeping the two layouts the same lets a handler read either one in the
''' same way.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ABC_GrupoAdminCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' An empty slot 0 becomes 0 through CType, just as it does in the other Integer results.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pGrupoAdmin() As GrupoAdmin
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),GrupoAdmin)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),Respuesta)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Mueve_GrupoAdminCompletedEventHandler(ByVal sender As Object, ByVal e As Mueve_GrupoAdminCompletedEventArgs)

''' <summary>
''' Uses the same four-slot order as the other GrupoAdmin completions. Reordering the array filler
''' without updating these indexes would put values in the wrong properties or cause casts to fail.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Mueve_GrupoAdminCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Slot 0, cast to Integer after the failure and cancel check.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pGrupoAdmin() As GrupoAdmin
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),GrupoAdmin)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),Respuesta)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub HSMColPermisosUsrCompletedEventHandler(ByVal sender As Object, ByVal e As HSMColPermisosUsrCompletedEventArgs)

''' <summary>
''' Three slots: an Integer array, the ticket, then the Respuesta at index 2 rather than 3.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class HSMColPermisosUsrCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the array held in slot 0 as is, which may be Nothing or empty (Length 0). Callers
    ''' must test for both before indexing.
    ''' </summary>
    Public ReadOnly Property Result() As Integer()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer())
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    ''' <summary>
    ''' Reads index 2 here, unlike the four-slot classes where pRespuesta is at index 3.
    ''' </summary>
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub HSMValidaPermisoUsrCompletedEventHandler(ByVal sender As Object, ByVal e As HSMValidaPermisoUsrCompletedEventArgs)

''' <summary>
''' Three slots: a Boolean result, the ticket and the Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class HSMValidaPermisoUsrCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' CType of Nothing to Boolean gives False, so an empty slot 0 is indistinguishable from a real
    ''' False answer.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColPerfilesCompletedEventHandler(ByVal sender As Object, ByVal e As ColPerfilesCompletedEventArgs)

''' <summary>
''' Three slots: a DataSet, the ticket and the Respuesta, in that order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColPerfilesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A DataSet can hold zero or more tables. This accessor only casts slot 0 and does not look
    ''' inside it.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColUsuariosPerfilCompletedEventHandler(ByVal sender As Object, ByVal e As ColUsuariosPerfilCompletedEventArgs)

''' <summary>
''' Same three-slot DataSet layout as ColPerfilesCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColUsuariosPerfilCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColProyectosPerfilCompletedEventHandler(ByVal sender As Object, ByVal e As ColProyectosPerfilCompletedEventArgs)

''' <summary>
''' Again a DataSet, ticket and Respuesta at indexes 0, 1 and 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColProyectosPerfilCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColPermisosPerfilCompletedEventHandler(ByVal sender As Object, ByVal e As ColPermisosPerfilCompletedEventArgs)

''' <summary>
''' Shares the three-slot DataSet layout. Only the event type that carries these args differs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColPermisosPerfilCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColTodoslosPerfilesCompletedEventHandler(ByVal sender As Object, ByVal e As ColTodoslosPerfilesCompletedEventArgs)

''' <summary>
''' The same three-slot DataSet layout once more, with the same index rules.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColTodoslosPerfilesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Handler type for the RegistraIntentoAcceso completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub RegistraIntentoAccesoCompletedEventHandler(ByVal sender As Object, ByVal e As RegistraIntentoAccesoCompletedEventArgs)

''' <summary>
''' Two slots only, with the Respuesta as the main result at index 0 and the ticket at 1. There is
''' no pRespuesta property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RegistraIntentoAccesoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Slot 0, cast to Respuesta after the usual check. Nothing passes through as Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Respuesta)
        End Get
    End Property
    
    ''' <summary>
    ''' Index 1 here, the same index the ticket has in every other args class in this file.
    ''' </summary>
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ObtenerHistAccesoUsrxEventoCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerHistAccesoUsrxEventoCompletedEventArgs)

''' <summary>
''' DataSet result plus ticket and Respuesta at indexes 0, 1 and 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerHistAccesoUsrxEventoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    ''' <summary>
    ''' The last slot of the three-slot layout. Reading it checks for a failure or cancellation
    ''' again before the cast.
    ''' </summary>
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class
