' Declares the per-operation state and notification surface of a SOAP-over-HTTP client for the web
' service binding named CoreSoap. It inherits the endpoint URL, timeout and credential settings
' from SoapHttpClientProtocol. Each remote operation is represented by a pair sharing its name: a
' private SendOrPostCallback field, and a public event whose name adds Completed. The callback
' fields are per-instance state that start as Nothing until assigned inside the class. Only code
' of the class itself can raise its events, so a caller wanting completion notice must attach a
' handler to the matching event on the same instance before the operation finishes. The class
' attributes make the debugger step over its members and make designers open it as plain code.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="CoreSoap", [Namespace]:="http://Syvirix.servicios/WsUsuarios/WsUsuarios")>  _
Partial Public Class Core
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Callback slot for ObtenerDatosUsuario. Like every SendOrPostCallback field below, it holds a
    ''' delegate taking one Object argument for whatever state is posted to it, and it is Nothing
    ''' until first assigned. Because each operation has its own slot, assigning one never replaces
    ''' another operation's delegate on the same instance.
    ''' </summary>
    Private ObtenerDatosUsuarioOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The slots for ListaGruposArbol, ActualizaYMueve_GrupoAdmin, ABC_GrupoAdmin and
    ''' Mueve_GrupoAdmin belong to the group operations. Each pairs with an event of the same name
    ''' plus Completed only by naming convention, so renaming a slot must be matched by renaming its
    ''' event and every place both are used.
    ''' </summary>
    Private ListaGruposArbolOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActualizaYMueve_GrupoAdminOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ABC_GrupoAdminOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Mueve_GrupoAdminOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' HSMColPermisosUsr and HSMValidaPermisoUsr keep separate slots, so a listing call and a
    ''' validation call that are pending together on one instance do not share or overwrite a
    ''' delegate.
    ''' </summary>
    Private HSMColPermisosUsrOperationCompleted As System.Threading.SendOrPostCallback
    
    Private HSMValidaPermisoUsrOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Profile queries from ColPerfiles through ColTodoslosPerfiles each get their own slot.
    ''' Merging two of them would make their completions indistinguishable at the callback level.
    ''' </summary>
    Private ColPerfilesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColUsuariosPerfilOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColProyectosPerfilOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColPermisosPerfilOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColTodoslosPerfilesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' RegistraIntentoAcceso and the history and event slots that follow are independent fields.
    ''' Starting one of these operations leaves the others' delegates as they were, including
    ''' Nothing if they were never used.
    ''' </summary>
    Private RegistraIntentoAccesoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ObtenerHistAccesoUsrxEventoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColEventosOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColEventosResOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RegistraEventosOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Menu, submenu and template operations have one slot each. These fields hold only the
    ''' callback, not any data the operations return.
    ''' </summary>
    Private ObtenerMenuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ObtenerSubMenuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ObtenerTemplateOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ObtenerElementosComboEst and ObtenerElementosComboDin are distinct operations with distinct
    ''' slots, even though their names differ by only a suffix.
    ''' </summary>
    Private ObtenerElementosComboEstOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ObtenerElementosComboDinOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Slot for EjecutaSPCondicional. Its delegate signature is the same single Object parameter as
    ''' every other slot, so nothing in the field's type marks it as special.
    ''' </summary>
    Private EjecutaSPCondicionalOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColProyectosMegaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ColProyectosMega1 is a separate field from ColProyectosMega despite the near-identical name.
    ''' Keep both, since each pairs with its own Completed event further down.
    ''' </summary>
    Private ColProyectosMega1OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ObtenerCadenaConexion and ObtenerCadenaConexionDSN use separate slots, so their completions
    ''' can be handled differently on one instance.
    ''' </summary>
    Private ObtenerCadenaConexionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ObtenerCadenaConexionDSNOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The application-per-project slots from ABC_AppProy through ColResponsableAdministrar follow
    ''' the same one-field-per-operation rule. Adding an operation to this family means adding both
    ''' a slot here and a matching event below.
    ''' </summary>
    Private ABC_AppProyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CargaAppProyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColAppProyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColAppProyTipoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColBusAppProyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColResponsableAdministrarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ValidaUsrForaneoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ValidaUsrForaneoIP has its own slot apart from ValidaUsrForaneo. Each name maps to exactly
    ''' one field, with no shared state between the two.
    ''' </summary>
    Private ValidaUsrForaneoIPOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The dynamic-user and file-related slots, from ColDynamicUsr to GeneraNombreArchivo, stay
    ''' Nothing on an instance whose operations of those names are never started asynchronously.
    ''' </summary>
    Private ColDynamicUsrOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColIdentificador_sistemaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Genera_ArchivoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColDynamicUsrDataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GeneraNombreArchivoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private BuscaXNombreTablaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Each of the three report operations, RptAdminPerfilPermisos, RptAdminUsrXGrupo and
    ''' RptAdminUsrXPerfil, has its own slot paired with a Completed event of the same stem.
    ''' </summary>
    Private RptAdminPerfilPermisosOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RptAdminUsrXGrupoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RptAdminUsrXPerfilOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CambiarUltLogin and the two RegistraAcceso slots are ordinary per-instance fields. Two
    ''' proxies of this class never share them.
    ''' </summary>
    Private CambiarUltLoginOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RegistraAccesoConsultasOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RegistraAccesoDigitalizacionOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The connection-loading slots and the PWD_XMLCFG pair each keep a separate delegate.
    ''' CargaPWD_XMLCFG and AsignaPWD_XMLCFG therefore complete through different fields.
    ''' </summary>
    Private CargaConexionesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CargaConexionDiccionarioOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CargaPWD_XMLCFGOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AsignaPWD_XMLCFGOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The five ABC_Perfil and ABC_Permiso slots cover profile and permission maintenance, one
    ''' field per operation, each matched by name with an event below.
    ''' </summary>
    Private ABC_PerfilIdentidadUsrOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ABC_PerfilUsuarioOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ABC_PermisoPerfilUsuarioOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ABC_PermisoPerfilUsuarioPorCadenaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ABC_PerfilUsuarioProyectoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ObtenLoginOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DesencriptarPwdSC and EncriptarPwdSC are only callback holders here. The fields carry a
    ''' delegate, never a password or its result.
    ''' </summary>
    Private DesencriptarPwdSCOperationCompleted As System.Threading.SendOrPostCallback
    
    Private EncriptarPwdSCOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CargaConexionClienteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Cambiar_DynamicUsrDataOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Insert, Delete, Update and SelectCfgEmail each have their own slot, so the four operations
    ''' on the same configuration can be in flight together without one delegate replacing another.
    ''' </summary>
    Private InsertCfgEmailOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteCfgEmailOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateCfgEmailOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SelectCfgEmailOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetUserByNoIdentidadOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetUserByUsrIDOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The Get_ and Set_ slots from Get_Edig through CfgStreamXCB_ABC are independent fields. The
    ''' underscore spelling must match the event names exactly, because the pairing is by name
    ''' alone.
    ''' </summary>
    Private Get_EdigOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Get_ProyectoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Get_Tipo_LotesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Get_Tipo_Lotes_PermisoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Get_Cfg_EdigOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Set_Cfg_EdigACOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSettingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Get_EdigIdOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Get_Proy_CfgOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Get_TipoLote_CfgOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Get_Cfg_CBEdigOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Get_Tipos_DocOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ABC_CFGCBEDigOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Get_Tipo_StreamOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CfgStreamXCB_ABCOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DatosIdentidadUsrSPOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The login variants ObtenLoginAs, AsLogin, ASLoginCustom, ASLoginCustom1 and GetLoginMetadata
    ''' each own a slot. AsLogin and ASLoginCustom differ in casing and are separate members, since
    ''' the other parts of their names also differ.
    ''' </summary>
    Private ObtenLoginAsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AsLoginOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ASLoginCustomOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ASLoginCustom1OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetLoginMetadataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ProyectoIncidenciasGetOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The certificate and agent slots, from GetCerKey through GetAllCertsXSelection, hold one
    ''' callback each. Assignment to any one leaves the rest unchanged.
    ''' </summary>
    Private GetCerKeyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetJerarquiaGrupoAgenteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCerKeyXGrupoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetCertKeyXGrupoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CertKeyABCOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteAgenteXCertOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AgenteABCOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetAgenteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AGENTEGRUPOABCOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetAgenteXGrupoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetAgenteXGrupoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetAllCertsXSelectionOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ColDom and the ABC_ slots for addresses, dynamic users and system identifiers follow the
    ''' same pattern, with the Col query and its ABC maintenance operation kept in different fields.
    ''' </summary>
    Private ColDomOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ABC_DomicilioOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ABC_DynamicUsrOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ABC_Identificador_sistemaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ABC_DynamicUsrDataOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Login, LoginSinProyecto, LogOff and ActualizarTicket are separate slots. A pending LogOff
    ''' callback is therefore stored apart from any pending Login callback on the same instance.
    ''' </summary>
    Private LoginOperationCompleted As System.Threading.SendOrPostCallback
    
    Private LoginSinProyectoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private LogOffOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActualizarTicketOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Each password operation, from CambiarPassword through ScriptValidaPwd, has its own slot. The
    ''' AS-prefixed variants are distinct members from the unprefixed ones.
    ''' </summary>
    Private CambiarPasswordOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ASCambiarPasswordOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CambiarPasswordAjenoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ResetearPasswordOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ASResetearPasswordOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ScriptValidaPwdOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ValidaPermiso and ValidaPermiso_PIID complete through different fields, even though both
    ''' carry the same delegate type.
    ''' </summary>
    Private ValidaPermisoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ValidaPermiso_PIIDOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The application, version, permission, module and requirement slots run from here to
    ''' ABC_ReqModulo. Each Carga, Col and ABC operation of this family is a separate field with its
    ''' own Completed event.
    ''' </summary>
    Private CargaAplicacionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CargaVersionAplicacionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CargaPermisoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColAplicacionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColEstacionTrabajoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColVersionAplicacionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColPermisosVersionAplicacionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColPermisosVerAp_HijosOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColAplicacionVersionPermisoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColModulosVersionAplicacionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColModulosReqVersionAplicacionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColRequerimientosModuloOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColRequerimientosXModuloIDOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ABC_EstacionTrabajoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ABC_AplicacionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ABC_VersionAplicacionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ABC_PermisoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ABC_ModuloOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ABC_RequerimientoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ABC_ReqModuloOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The client and project slots, through ABC_Proyecto, follow the same one-slot-per-operation
    ''' rule. ColProyectosUsuarioSVP is distinct from ColProyectosUsuario.
    ''' </summary>
    Private CargaClienteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ABC_ClienteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColProyectosOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColClientesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColClientesProyectosOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColProyectosUsuarioOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColProyectosUsuarioSVPOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CargaProyectoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ABC_ProyectoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ColPermisosUsuarioProyecto and its SinTicket variant keep separate slots. ColPermisosUsuario
    ''' is a third, unrelated field.
    ''' </summary>
    Private ColPermisosUsuarioProyectoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColPermisosUsuarioProyectoSinTicketOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColPermisosUsuarioOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColHistAccesoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ObtenerHistAccesoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Session-policy and password-policy operations each have Carga, ABC and Col slots, six fields
    ''' in all, none shared.
    ''' </summary>
    Private CargaPoliticaSesionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ABC_PoliticaSesionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColPoliticasSesionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CargaPoliticaPwdOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ABC_PoliticaPwdOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColPoliticasPwdOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetCFGParameto and SaveCFGParameto are spelled as they stand. Their events below use the
    ''' same spelling, and the two must stay identical for the pairing to hold.
    ''' </summary>
    Private GetCFGParametoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SaveCFGParametoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The identity, user, profile and administration-group slots run from here to the last field.
    ''' Each is Nothing until its operation is first started asynchronously on this instance.
    ''' </summary>
    Private ColClientexGrupoAdminOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DatosIdentidadUsrOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColIdentidadUsrOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColIdentidadUsrRespOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColUsuariosOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColPerfilesUsrOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColPerfilesUsrPropioOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColUsuariosAdministrarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColUsuariosAdministrartodoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ABC_IdentidadUsrOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColGrupoAdminOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ColGrupoAdminHijos and ColGrupoAdminSoloHijos are separate slots from ColGrupoAdmin and from
    ''' each other.
    ''' </summary>
    Private ColGrupoAdminHijosOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ColGrupoAdminSoloHijosOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Private flag that starts False, as every Boolean field does in Visual Basic. It is the only
    ''' field here that is not a SendOrPostCallback. It is a separate member from the inherited
    ''' UseDefaultCredentials property, so reading this field does not read that property.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    ''' <summary>
    ''' Raised only from inside the class via RaiseEvent. With no handler attached, the raise does
    ''' nothing and does not fail, which holds for every event below. The handler signature is fixed
    ''' by ObtenerDatosUsuarioCompletedEventHandler, so a subscriber must match that delegate
    ''' exactly.
    ''' </summary>
    Public Event ObtenerDatosUsuarioCompleted As ObtenerDatosUsuarioCompletedEventHandler
    
    ''' <summary>
    ''' Handlers attach per instance with AddHandler, or with Handles on a WithEvents variable. A
    ''' handler on one proxy hears nothing from another proxy of this class.
    ''' </summary>
    Public Event ListaGruposArbolCompleted As ListaGruposArbolCompletedEventHandler
    
    Public Event ActualizaYMueve_GrupoAdminCompleted As ActualizaYMueve_GrupoAdminCompletedEventHandler
    
    Public Event ABC_GrupoAdminCompleted As ABC_GrupoAdminCompletedEventHandler
    
    Public Event Mueve_GrupoAdminCompleted As Mueve_GrupoAdminCompletedEventHandler
    
    ''' <summary>
    ''' Attaching the same handler twice with AddHandler makes it run twice per raise, because the
    ''' event holds a multicast delegate. Remove it once per add with RemoveHandler.
    ''' </summary>
    Public Event HSMColPermisosUsrCompleted As HSMColPermisosUsrCompletedEventHandler
    
    Public Event HSMValidaPermisoUsrCompleted As HSMValidaPermisoUsrCompletedEventHandler
    
    Public Event ColPerfilesCompleted As ColPerfilesCompletedEventHandler
    
    Public Event ColUsuariosPerfilCompleted As ColUsuariosPerfilCompletedEventHandler
    
    Public Event ColProyectosPerfilCompleted As ColProyectosPerfilCompletedEventHandler
    
    Public Event ColPermisosPerfilCompleted As ColPermisosPerfilCompletedEventHandler
    
    Public Event ColTodoslosPerfilesCompleted As ColTodoslosPerfilesCompletedEventHandler
    
    ''' <summary>
    ''' Multicast handlers run in the order they were attached. If one throws, the handlers after it
    ''' in that raise are not called.
    ''' </summary>
    Public Event RegistraIntentoAccesoCompleted As RegistraIntentoAccesoCompletedEventHandler
    
    Public Event ObtenerHistAccesoUsrxEventoCompleted As ObtenerHistAccesoUsrxEventoCompletedEventHandler
    
    Public Event ColEventosCompleted As ColEventosCompletedEventHandler
    
    Public Event ColEventosResCompleted As ColEventosResCompletedEventHandler
    
    Public Event RegistraEventosCompleted As RegistraEventosCompletedEventHandler
    
    ''' <summary>
    ''' Menu, submenu and template completions each raise their own event, so one handler can serve
    ''' several of them only if it is attached to each event separately.
    ''' </summary>
    Public Event ObtenerMenuCompleted As ObtenerMenuCompletedEventHandler
    
    Public Event ObtenerSubMenuCompleted As ObtenerSubMenuCompletedEventHandler
    
    Public Event ObtenerTemplateCompleted As ObtenerTemplateCompletedEventHandler
    
    Public Event ObtenerElementosComboEstCompleted As ObtenerElementosComboEstCompletedEventHandler
    
    Public Event ObtenerElementosComboDinCompleted As ObtenerElementosComboDinCompletedEventHandler
    
    Public Event EjecutaSPCondicionalCompleted As EjecutaSPCondicionalCompletedEventHandler
    
    Public Event ColProyectosMegaCompleted As ColProyectosMegaCompletedEventHandler
    
    ''' <summary>
    ''' ColProyectosMega1Completed is distinct from ColProyectosMegaCompleted. A handler on one does
    ''' not fire for the other's operation.
    ''' </summary>
    Public Event ColProyectosMega1Completed As ColProyectosMega1CompletedEventHandler
    
    Public Event ObtenerCadenaConexionCompleted As ObtenerCadenaConexionCompletedEventHandler
    
    Public Event ObtenerCadenaConexionDSNCompleted As ObtenerCadenaConexionDSNCompletedEventHandler
    
    Public Event ABC_AppProyCompleted As ABC_AppProyCompletedEventHandler
    
    Public Event CargaAppProyCompleted As CargaAppProyCompletedEventHandler
    
    Public Event ColAppProyCompleted As ColAppProyCompletedEventHandler
    
    Public Event ColAppProyTipoCompleted As ColAppProyTipoCompletedEventHandler
    
    Public Event ColBusAppProyCompleted As ColBusAppProyCompletedEventHandler
    
    Public Event ColResponsableAdministrarCompleted As ColResponsableAdministrarCompletedEventHandler
    
    ''' <summary>
    ''' The foreign-user validation events are raised independently. Subscribing to
    ''' ValidaUsrForaneoCompleted does not deliver completions of ValidaUsrForaneoIP.
    ''' </summary>
    Public Event ValidaUsrForaneoCompleted As ValidaUsrForaneoCompletedEventHandler
    
    Public Event ValidaUsrForaneoIPCompleted As ValidaUsrForaneoIPCompletedEventHandler
    
    Public Event ColDynamicUsrCompleted As ColDynamicUsrCompletedEventHandler
    
    Public Event ColIdentificador_sistemaCompleted As ColIdentificador_sistemaCompletedEventHandler
    
    Public Event Genera_ArchivoCompleted As Genera_ArchivoCompletedEventHandler
    
    Public Event ColDynamicUsrDataCompleted As ColDynamicUsrDataCompletedEventHandler
    
    Public Event GeneraNombreArchivoCompleted As GeneraNombreArchivoCompletedEventHandler
    
    Public Event BuscaXNombreTablaCompleted As BuscaXNombreTablaCompletedEventHandler
    
    ''' <summary>
    ''' The three report events each use their own handler delegate type, so a single method can
    ''' subscribe to all three only if its signature fits each type.
    ''' </summary>
    Public Event RptAdminPerfilPermisosCompleted As RptAdminPerfilPermisosCompletedEventHandler
    
    Public Event RptAdminUsrXGrupoCompleted As RptAdminUsrXGrupoCompletedEventHandler
    
    Public Event RptAdminUsrXPerfilCompleted As RptAdminUsrXPerfilCompletedEventHandler
    
    Public Event CambiarUltLoginCompleted As CambiarUltLoginCompletedEventHandler
    
    Public Event RegistraAccesoConsultasCompleted As RegistraAccesoConsultasCompletedEventHandler
    
    Public Event RegistraAccesoDigitalizacionCompleted As RegistraAccesoDigitalizacionCompletedEventHandler
    
    ''' <summary>
    ''' Connection and password-configuration events follow the same rule: one event per operation,
    ''' raised from within the class and ignored when nothing is attached.
    ''' </summary>
    Public Event CargaConexionesCompleted As CargaConexionesCompletedEventHandler
    
    Public Event CargaConexionDiccionarioCompleted As CargaConexionDiccionarioCompletedEventHandler
    
    Public Event CargaPWD_XMLCFGCompleted As CargaPWD_XMLCFGCompletedEventHandler
    
    Public Event AsignaPWD_XMLCFGCompleted As AsignaPWD_XMLCFGCompletedEventHandler
    
    Public Event ABC_PerfilIdentidadUsrCompleted As ABC_PerfilIdentidadUsrCompletedEventHandler
    
    Public Event ABC_PerfilUsuarioCompleted As ABC_PerfilUsuarioCompletedEventHandler
    
    Public Event ABC_PermisoPerfilUsuarioCompleted As ABC_PermisoPerfilUsuarioCompletedEventHandler
    
    Public Event ABC_PermisoPerfilUsuarioPorCadenaCompleted As ABC_PermisoPerfilUsuarioPorCadenaCompletedEventHandler
    
    Public Event ABC_PerfilUsuarioProyectoCompleted As ABC_PerfilUsuarioProyectoCompletedEventHandler
    
    ''' <summary>
    ''' ObtenLoginCompleted is unrelated to ObtenLoginAsCompleted further down. Each is tied to its
    ''' own operation and its own callback slot above.
    ''' </summary>
    Public Event ObtenLoginCompleted As ObtenLoginCompletedEventHandler
    
    Public Event DesencriptarPwdSCCompleted As DesencriptarPwdSCCompletedEventHandler
    
    Public Event EncriptarPwdSCCompleted As EncriptarPwdSCCompletedEventHandler
    
    Public Event CargaConexionClienteCompleted As CargaConexionClienteCompletedEventHandler
    
    Public Event Cambiar_DynamicUsrDataCompleted As Cambiar_DynamicUsrDataCompletedEventHandler
    
    ''' <summary>
    ''' The four CfgEmail events are separate. A caller that inserts and then selects must listen on
    ''' both InsertCfgEmailCompleted and SelectCfgEmailCompleted to see both results.
    ''' </summary>
    Public Event InsertCfgEmailCompleted As InsertCfgEmailCompletedEventHandler
    
    Public Event DeleteCfgEmailCompleted As DeleteCfgEmailCompletedEventHandler
    
    Public Event UpdateCfgEmailCompleted As UpdateCfgEmailCompletedEventHandler
    
    Public Event SelectCfgEmailCompleted As SelectCfgEmailCompletedEventHandler
    
    Public Event GetUserByNoIdentidadCompleted As GetUserByNoIdentidadCompletedEventHandler
    
    Public Event GetUserByUsrIDCompleted As GetUserByUsrIDCompletedEventHandler
    
    ''' <summary>
    ''' The Get_ and Set_ configuration events mirror the callback slots above one for one. Adding a
    ''' slot without its event, or an event without its slot, breaks that pairing.
    ''' </summary>
    Public Event Get_EdigCompleted As Get_EdigCompletedEventHandler
    
    Public Event Get_ProyectoCompleted As Get_ProyectoCompletedEventHandler
    
    Public Event Get_Tipo_LotesCompleted As Get_Tipo_LotesCompletedEventHandler
    
    Public Event Get_Tipo_Lotes_PermisoCompleted As Get_Tipo_Lotes_PermisoCompletedEventHandler
    
    Public Event Get_Cfg_EdigCompleted As Get_Cfg_EdigCompletedEventHandler
    
    Public Event Set_Cfg_EdigACCompleted As Set_Cfg_EdigACCompletedEventHandler
    
    Public Event GetSettingCompleted As GetSettingCompletedEventHandler
    
    Public Event Get_EdigIdCompleted As Get_EdigIdCompletedEventHandler
    
    Public Event Get_Proy_CfgCompleted As Get_Proy_CfgCompletedEventHandler
    
    Public Event Get_TipoLote_CfgCompleted As Get_TipoLote_CfgCompletedEventHandler
    
    Public Event Get_Cfg_CBEdigCompleted As Get_Cfg_CBEdigCompletedEventHandler
    
    Public Event Get_Tipos_DocCompleted As Get_Tipos_DocCompletedEventHandler
    
    Public Event ABC_CFGCBEDigCompleted As ABC_CFGCBEDigCompletedEventHandler
    
    Public Event Get_Tipo_StreamCompleted As Get_Tipo_StreamCompletedEventHandler
    
    Public Event CfgStreamXCB_ABCCompleted As CfgStreamXCB_ABCCompletedEventHandler
    
    Public Event DatosIdentidadUsrSPCompleted As DatosIdentidadUsrSPCompletedEventHandler
    
    ''' <summary>
    ''' The login-variant events are kept apart, so code that listens only to AsLoginCompleted is
    ''' not told about ASLoginCustom or ASLoginCustom1 completions.
    ''' </summary>
    Public Event ObtenLoginAsCompleted As ObtenLoginAsCompletedEventHandler
    
    Public Event AsLoginCompleted As AsLoginCompletedEventHandler
    
    Public Event ASLoginCustomCompleted As ASLoginCustomCompletedEventHandler
    
    Public Event ASLoginCustom1Completed As ASLoginCustom1CompletedEventHandler
    
    Public Event GetLoginMetadataCompleted As GetLoginMetadataCompletedEventHandler
    
    Public Event ProyectoIncidenciasGetCompleted As ProyectoIncidenciasGetCompletedEventHandler
    
    ''' <summary>
    ''' The certificate and agent events run from here to GetAllCertsXSelectionCompleted. A
    ''' subscriber that is discarded should be detached with RemoveHandler, since the event keeps a
    ''' reference to its handler's target for as long as the proxy lives.
    ''' </summary>
    Public Event GetCerKeyCompleted As GetCerKeyCompletedEventHandler
    
    Public Event GetJerarquiaGrupoAgenteCompleted As GetJerarquiaGrupoAgenteCompletedEventHandler
    
    Public Event GetCerKeyXGrupoCompleted As GetCerKeyXGrupoCompletedEventHandler
    
    Public Event SetCertKeyXGrupoCompleted As SetCertKeyXGrupoCompletedEventHandler
    
    Public Event CertKeyABCCompleted As CertKeyABCCompletedEventHandler
    
    Public Event DeleteAgenteXCertCompleted As DeleteAgenteXCertCompletedEventHandler
    
    Public Event AgenteABCCompleted As AgenteABCCompletedEventHandler
    
    Public Event GetAgenteCompleted As GetAgenteCompletedEventHandler
    
    Public Event AGENTEGRUPOABCCompleted As AGENTEGRUPOABCCompletedEventHandler
    
    Public Event SetAgenteXGrupoCompleted As SetAgenteXGrupoCompletedEventHandler
    
    Public Event GetAgenteXGrupoCompleted As GetAgenteXGrupoCompletedEventHandler
    
    Public Event GetAllCertsXSelectionCompleted As GetAllCertsXSelectionCompletedEventHandler
    
    Public Event ColDomCompleted As ColDomCompletedEventHandler
    
    Public Event ABC_DomicilioCompleted As ABC_DomicilioCompletedEventHandler
    
    Public Event ABC_DynamicUsrCompleted As ABC_DynamicUsrCompletedEventHandler
    
    Public Event ABC_Identificador_sistemaCompleted As ABC_Identificador_sistemaCompletedEventHandler
    
    Public Event ABC_DynamicUsrDataCompleted As ABC_DynamicUsrDataCompletedEventHandler
    
    ''' <summary>
    ''' Login, LoginSinProyecto, LogOff and ActualizarTicket each raise a separate event, so the
    ''' order in which their handlers run follows the order in which the operations complete, not
    ''' the order the events are declared.
    ''' </summary>
    Public Event LoginCompleted As LoginCompletedEventHandler
    
    Public Event LoginSinProyectoCompleted As LoginSinProyectoCompletedEventHandler
    
    Public Event LogOffCompleted As LogOffCompletedEventHandler
    
    Public Event ActualizarTicketCompleted As ActualizarTicketCompletedEventHandler
    
    ''' <summary>
    ''' The password events, from CambiarPasswordCompleted to ScriptValidaPwdCompleted, are distinct
    ''' members. The AS-prefixed ones must be subscribed to on their own.
    ''' </summary>
    Public Event CambiarPasswordCompleted As CambiarPasswordCompletedEventHandler
    
    Public Event ASCambiarPasswordCompleted As ASCambiarPasswordCompletedEventHandler
    
    Public Event CambiarPasswordAjenoCompleted As CambiarPasswordAjenoCompletedEventHandler
    
    Public Event ResetearPasswordCompleted As ResetearPasswordCompletedEventHandler
    
    Public Event ASResetearPasswordCompleted As ASResetearPasswordCompletedEventHandler
    
    Public Event ScriptValidaPwdCompleted As ScriptValidaPwdCompletedEventHandler
    
    Public Event ValidaPermisoCompleted As ValidaPermisoCompletedEventHandler
    
    Public Event ValidaPermiso_PIIDCompleted As ValidaPermiso_PIIDCompletedEventHandler
    
    ''' <summary>
    ''' The application, version, permission, module and requirement events run through
    ''' ABC_ReqModuloCompleted, one per operation, each typed by its own handler delegate.
    ''' </summary>
    Public Event CargaAplicacionCompleted As CargaAplicacionCompletedEventHandler
    
    Public Event CargaVersionAplicacionCompleted As CargaVersionAplicacionCompletedEventHandler
    
    Public Event CargaPermisoCompleted As CargaPermisoCompletedEventHandler
    
    Public Event ColAplicacionCompleted As ColAplicacionCompletedEventHandler
    
    Public Event ColEstacionTrabajoCompleted As ColEstacionTrabajoCompletedEventHandler
    
    Public Event ColVersionAplicacionCompleted As ColVersionAplicacionCompletedEventHandler
    
    Public Event ColPermisosVersionAplicacionCompleted As ColPermisosVersionAplicacionCompletedEventHandler
    
    Public Event ColPermisosVerAp_HijosCompleted As ColPermisosVerAp_HijosCompletedEventHandler
    
    Public Event ColAplicacionVersionPermisoCompleted As ColAplicacionVersionPermisoCompletedEventHandler
    
    Public Event ColModulosVersionAplicacionCompleted As ColModulosVersionAplicacionCompletedEventHandler
    
    Public Event ColModulosReqVersionAplicacionCompleted As ColModulosReqVersionAplicacionCompletedEventHandler
    
    Public Event ColRequerimientosModuloCompleted As ColRequerimientosModuloCompletedEventHandler
    
    Public Event ColRequerimientosXModuloIDCompleted As ColRequerimientosXModuloIDCompletedEventHandler
    
    Public Event ABC_EstacionTrabajoCompleted As ABC_EstacionTrabajoCompletedEventHandler
    
    Public Event ABC_AplicacionCompleted As ABC_AplicacionCompletedEventHandler
    
    Public Event ABC_VersionAplicacionCompleted As ABC_VersionAplicacionCompletedEventHandler
    
    Public Event ABC_PermisoCompleted As ABC_PermisoCompletedEventHandler
    
    Public Event ABC_ModuloCompleted As ABC_ModuloCompletedEventHandler
    
    Public Event ABC_RequerimientoCompleted As ABC_RequerimientoCompletedEventHandler
    
    Public Event ABC_ReqModuloCompleted As ABC_ReqModuloCompletedEventHandler
    
    ''' <summary>
    ''' Client and project events follow, including ColProyectosUsuarioSVPCompleted, which is
    ''' independent of ColProyectosUsuarioCompleted.
    ''' </summary>
    Public Event CargaClienteCompleted As CargaClienteCompletedEventHandler
    
    Public Event ABC_ClienteCompleted As ABC_ClienteCompletedEventHandler
    
    Public Event ColProyectosCompleted As ColProyectosCompletedEventHandler
    
    Public Event ColClientesCompleted As ColClientesCompletedEventHandler
    
    Public Event ColClientesProyectosCompleted As ColClientesProyectosCompletedEventHandler
    
    Public Event ColProyectosUsuarioCompleted As ColProyectosUsuarioCompletedEventHandler
    
    Public Event ColProyectosUsuarioSVPCompleted As ColProyectosUsuarioSVPCompletedEventHandler
    
    Public Event CargaProyectoCompleted As CargaProyectoCompletedEventHandler
    
    Public Event ABC_ProyectoCompleted As ABC_ProyectoCompletedEventHandler
    
    ''' <summary>
    ''' ColPermisosUsuarioProyectoCompleted and the SinTicket event fire for different operations,
    ''' so handling both results needs handlers on both events.
    ''' </summary>
    Public Event ColPermisosUsuarioProyectoCompleted As ColPermisosUsuarioProyectoCompletedEventHandler
    
    Public Event ColPermisosUsuarioProyectoSinTicketCompleted As ColPermisosUsuarioProyectoSinTicketCompletedEventHandler
    
    Public Event ColPermisosUsuarioCompleted As ColPermisosUsuarioCompletedEventHandler
    
    Public Event ColHistAccesoCompleted As ColHistAccesoCompletedEventHandler
    
    Public Event ObtenerHistAccesoCompleted As ObtenerHistAccesoCompletedEventHandler
    
    ''' <summary>
    ''' The session- and password-policy events come in Carga, ABC and Col triples, six events in
    ''' all, each paired with the slot of the same stem above.
    ''' </summary>
    Public Event CargaPoliticaSesionCompleted As CargaPoliticaSesionCompletedEventHandler
    
    Public Event ABC_PoliticaSesionCompleted As ABC_PoliticaSesionCompletedEventHandler
    
    Public Event ColPoliticasSesionCompleted As ColPoliticasSesionCompletedEventHandler
    
    Public Event CargaPoliticaPwdCompleted As CargaPoliticaPwdCompletedEventHandler
    
    Public Event ABC_PoliticaPwdCompleted As ABC_PoliticaPwdCompletedEventHandler
    
    Public Event ColPoliticasPwdCompleted As ColPoliticasPwdCompletedEventHandler
    
    ''' <summary>
    ''' GetCFGParametoCompleted and SaveCFGParametoCompleted keep the spelling of their callback
    ''' slots. Renaming one side alone would leave a slot and an event that no longer match by name.
    ''' </summary>
    Public Event GetCFGParametoCompleted As GetCFGParametoCompletedEventHandler
    
    Public Event SaveCFGParametoCompleted As SaveCFGParametoCompletedEventHandler
    
    Public Event ColClientexGrupoAdminCompleted As ColClientexGrupoAdminCompletedEventHandler
    
    ''' <summary>
    ''' The identity and user events from here onward are raised per instance like every other event
    ''' in the class. A handler must be attached before the operation completes to receive that
    ''' raise.
    ''' </summary>
    Public Event DatosIdentidadUsrCompleted As DatosIdentidadUsrCompletedEventHandler
    
    Public Event ColIdentidadUsrCompleted As ColIdentidadUsrCompletedEventHandler
    
    Public Event ColIdentidadUsrRespCompleted As ColIdentidadUsrRespCompletedEventHandler
    
    Public Event ColUsuariosCompleted As ColUsuariosCompletedEventHandler
    
    Public Event ColPerfilesUsrCompleted As ColPerfilesUsrCompletedEventHandler
    
    Public Event ColPerfilesUsrPropioCompleted As ColPerfilesUsrPropioCompletedEventHandler
    
    Public Event ColUsuariosAdministrarCompleted As ColUsuariosAdministrarCompletedEventHandler
    
    Public Event ColUsuariosAdministrartodoCompleted As ColUsuariosAdministrartodoCompletedEventHandler
    
    Public Event ABC_IdentidadUsrCompleted As ABC_IdentidadUsrCompletedEventHandler
    
    ''' <summary>
    ''' ColGrupoAdminCompleted, ColGrupoAdminHijosCompleted and ColGrupoAdminSoloHijosCompleted are
    ''' three distinct events. A handler on the first is not invoked for the other two.
    ''' </summary>
    Public Event ColGrupoAdminCompleted As ColGrupoAdminCompletedEventHandler
    
    Public Event ColGrupoAdminHijosCompleted As ColGrupoAdminHijosCompletedEventHandler
    
    ''' <summary>
    ''' Last event of the class. Like every event here, raising it with no subscriber is a no-op,
    ''' and its handlers run in attachment order on whichever thread performs the raise.
    ''' </summary>
    Public Event ColGrupoAdminSoloHijosCompleted As ColGrupoAdminSoloHijosCompletedEventHandler
    
End Class
