' Defines, for a set of remote operations, a completion delegate and a matching event-args class
' that carry the outcome of an asynchronous call to whatever handles its Completed event. Each
' args class receives an object array of results plus the exception, cancellation flag and user
' state. It passes the last three to AsyncCompletedEventArgs and keeps the array. Each typed
' property first lets the base class throw if the call failed or was cancelled, then casts one
' fixed slot of the array to its declared type. Slot order is the only contract between the code
' that fills the array and these readers, so both sides must agree on it.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Signature a handler must match to receive the outcome of CargaConexiones. The handler gets the
''' raising object as sender and reads the outcome through e rather than from a return value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub CargaConexionesCompletedEventHandler(ByVal sender As Object, ByVal e As CargaConexionesCompletedEventArgs)

''' <summary>
''' DebuggerStepThrough makes the debugger step over these members instead of into them.
''' DesignerCategory("code") keeps the class opening in the code editor rather than a visual
''' designer. Neither attribute changes run-time behavior.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CargaConexionesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the caller's array itself, since arrays are reference types and the constructor
    ''' assigns rather than copies. Changing its elements after construction therefore changes what
    ''' the properties return. Each slot has a fixed meaning for this class.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in the same assembly can build these args. Exception, cancelled and
    ''' userState go to the base class, which exposes them as Error, Cancelled and UserState. The
    ''' array is stored unchecked, so a Nothing or too-short array is only noticed when a property
    ''' reads it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reads slot 0 because this class has no Result property: the ticket comes first and the
    ''' Respuesta follows in slot 1. A one-element array would let this property work while
    ''' pRespuesta throws IndexOutOfRangeException.
    ''' </summary>
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            ' Throws TargetInvocationException wrapping Error when the call failed, or
            ' InvalidOperationException when it was cancelled. A handler should test e.Error and
            ' e.Cancelled before touching any typed property, or the handler itself will throw.
            Me.RaiseExceptionIfNecessary
            ' CType to a reference type: a Nothing slot returns Nothing, and an object of an
            ' unrelated type raises InvalidCastException at this line.
            Return CType(Me.results(0),IDTicket)
        End Get
    End Property
    
    ''' <summary>
    ''' Repeats the same guard as ptTicket, so every read re-checks failure and cancellation. Both
    ''' properties can be read in any order and any number of times, because neither changes the
    ''' array.
    ''' </summary>
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for CargaConexionDiccionario. Its args carry one value and no ticket or
''' Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub CargaConexionDiccionarioCompletedEventHandler(ByVal sender As Object, ByVal e As CargaConexionDiccionarioCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CargaConexionDiccionarioCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' A single-slot array is enough for this class; extra elements, if present, are never read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built the same way as every other args class in this file; only the slot layout read by the
    ''' properties differs.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result is the lone value in slot 0. CType from Object goes through the Visual Basic runtime
    ''' conversions, so a non-string such as the Integer 5 comes back as "5" rather than failing.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for CargaPWD_XMLCFG, whose args expose a String Result and a Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub CargaPWD_XMLCFGCompletedEventHandler(ByVal sender As Object, ByVal e As CargaPWD_XMLCFGCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CargaPWD_XMLCFGCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores the array as-is. Result and pRespuesta below assume it holds at least two elements.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Slot 0 holds the String result and slot 1 the Respuesta. AsignaPWD_XMLCFG, DesencriptarPwdSC
    ''' and EncriptarPwdSC use the same two-slot layout.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    ''' <summary>
    ''' Reads slot 1 independently of Result. A Nothing Result does not stop this property from
    ''' returning whatever sits in slot 1, since each property checks only its own slot.
    ''' </summary>
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for AsignaPWD_XMLCFG. Handlers receive an args class shaped like
''' CargaPWD_XMLCFG's, but the two types are distinct and not interchangeable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub AsignaPWD_XMLCFGCompletedEventHandler(ByVal sender As Object, ByVal e As AsignaPWD_XMLCFGCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AsignaPWD_XMLCFGCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Passes failure and cancellation to the base class before keeping the array, so Error and
    ''' Cancelled are available even when the array is Nothing.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' String cast of slot 0. When the call failed, this line is never reached, because the
            ' guard above throws first.
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' Respuesta again in slot 1, matching the two-slot layout of CargaPWD_XMLCFG.
            Return CType(Me.results(1),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for ABC_PerfilIdentidadUsr, one of the four-slot operations in this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ABC_PerfilIdentidadUsrCompletedEventHandler(ByVal sender As Object, ByVal e As ABC_PerfilIdentidadUsrCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ABC_PerfilIdentidadUsrCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Four slots are read: an Integer result, the ticket, a PerfilUsuario and the Respuesta, at
    ''' indexes 0 to 3.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Integer result in slot 0. Unlike the reference-typed properties, this one never returns
    ''' Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' CType to Integer from Object uses runtime conversion. A Nothing slot yields 0
            ' instead of an error, and a numeric string such as "12" becomes 12, so a 0 here
            ' cannot by itself tell an empty slot from a returned zero.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            ' The ticket sits in slot 1 here, one place later than in CargaConexiones, because the
            ' Integer result takes slot 0.
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pIdentidadUsr() As PerfilUsuario
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 is typed PerfilUsuario, the same type that ABC_PerfilUsuario exposes as
            ' pPerfilUsuario. Only the property name differs.
            Return CType(Me.results(2),PerfilUsuario)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' Last slot, index 3. A three-element array would make only this property throw
            ' IndexOutOfRangeException.
            Return CType(Me.results(3),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for ABC_PerfilUsuario, which shares its four-slot layout with
''' ABC_PerfilIdentidadUsr.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ABC_PerfilUsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As ABC_PerfilUsuarioCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ABC_PerfilUsuarioCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The constructor matches the other four-slot classes. The array must hold the Integer,
    ''' ticket, profile and Respuesta in that order.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Integer cast of slot 0. As elsewhere, Nothing converts to 0 under CType rather than
            ' raising an error.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            ' Ticket in slot 1, read after the guard so that a failed call never exposes a stale
            ' or empty ticket through this property.
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pPerfilUsuario() As PerfilUsuario
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 cast to PerfilUsuario. A Nothing slot returns Nothing, so callers should test
            ' it before reading its members.
            Return CType(Me.results(2),PerfilUsuario)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' Respuesta in slot 3, the same position as in the other four-slot classes.
            Return CType(Me.results(3),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for ABC_PermisoPerfilUsuario, a three-slot operation with no profile value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ABC_PermisoPerfilUsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As ABC_PermisoPerfilUsuarioCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ABC_PermisoPerfilUsuarioCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots: Integer result, ticket and Respuesta.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Integer result of slot 0, converted with the same Nothing-to-0 behavior as the other
            ' Integer results.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            ' The ticket in slot 1 is the same position as in the four-slot classes.
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' Respuesta sits in slot 2 here, not 3, because no value comes between the ticket and
            ' it. Copying a four-slot property into this class would read past the end of a
            ' three-element array.
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for ABC_PermisoPerfilUsuarioPorCadena. Its args layout is identical to
''' ABC_PermisoPerfilUsuario's.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ABC_PermisoPerfilUsuarioPorCadenaCompletedEventHandler(ByVal sender As Object, ByVal e As ABC_PermisoPerfilUsuarioPorCadenaCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ABC_PermisoPerfilUsuarioPorCadenaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores the three-element array that the properties below index from 0 to 2.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 Integer. A returned zero and an empty slot both read as 0 after conversion.
            Return CType(Me.results(0),Integer)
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
            ' Slot 2 Respuesta, the final slot for this three-slot layout.
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for ABC_PerfilUsuarioProyecto. It has four slots, with a Proyecto in place
''' of the profile.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ABC_PerfilUsuarioProyectoCompletedEventHandler(ByVal sender As Object, ByVal e As ABC_PerfilUsuarioProyectoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ABC_PerfilUsuarioProyectoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Integer result in slot 0, converted the same way as the other Integer results.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pobjProyecto() As Proyecto
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 is cast to Proyecto. This is the only property in this file that reads that
            ' type.
            Return CType(Me.results(2),Proyecto)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' Respuesta in slot 3, following the four-slot layout.
            Return CType(Me.results(3),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for ObtenLogin, whose args return the ticket itself as the Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ObtenLoginCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenLoginCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenLoginCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Here the ticket is the Result in slot 0 and there is no separate ptTicket. Code that expects
    ''' a ptTicket property on every args class must handle this one apart.
    ''' </summary>
    Public ReadOnly Property Result() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' Respuesta in slot 1, directly after the ticket Result.
            Return CType(Me.results(1),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for DesencriptarPwdSC. It uses the two-slot String-plus-Respuesta layout.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub DesencriptarPwdSCCompletedEventHandler(ByVal sender As Object, ByVal e As DesencriptarPwdSCCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DesencriptarPwdSCCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' String result from slot 0. Non-string objects are converted by the runtime rather
            ' than rejected.
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' Respuesta in slot 1. It can be read even when Result is Nothing, as long as the call
            ' did not fail or get cancelled.
            Return CType(Me.results(1),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for EncriptarPwdSC, laid out like DesencriptarPwdSC.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub EncriptarPwdSCCompletedEventHandler(ByVal sender As Object, ByVal e As EncriptarPwdSCCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class EncriptarPwdSCCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 String result. Reading it after a failed call throws from the guard on the
            ' line above.
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 Respuesta, the last slot this class reads.
            Return CType(Me.results(1),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for CargaConexionCliente. Like CargaConexionDiccionario, its args carry a
''' single String and nothing else.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub CargaConexionClienteCompletedEventHandler(ByVal sender As Object, ByVal e As CargaConexionClienteCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CargaConexionClienteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' The only slot this class reads. A zero-length array raises IndexOutOfRangeException
            ' here, after the guard has passed.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for Cambiar_DynamicUsrData, a four-slot operation that carries a
''' DynamicUsrData value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Cambiar_DynamicUsrDataCompletedEventHandler(ByVal sender As Object, ByVal e As Cambiar_DynamicUsrDataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Cambiar_DynamicUsrDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Integer result in slot 0. With CType conversion, an empty slot gives 0.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            ' Ticket in slot 1, the same as in the other four-slot classes.
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pDynamicUsrData() As DynamicUsrData
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 cast to DynamicUsrData. It returns Nothing when the slot is empty.
            Return CType(Me.results(2),DynamicUsrData)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' Respuesta in slot 3.
            Return CType(Me.results(3),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for InsertCfgEmail. Its args carry a Boolean result, a ticket and a
''' Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub InsertCfgEmailCompletedEventHandler(ByVal sender As Object, ByVal e As InsertCfgEmailCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertCfgEmailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Boolean result in slot 0. InsertCfgEmail, DeleteCfgEmail and UpdateCfgEmail all share this
    ''' three-slot layout.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' CType to Boolean from Object gives False for Nothing and converts numbers and
            ' strings: 0 gives False, any other number gives True, and "True" gives True. A False
            ' here may therefore also mean an empty slot.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    ''' <summary>
    ''' This property is named pTicket, not ptTicket as in most classes here. Handlers written
    ''' against one name will not compile against the other.
    ''' </summary>
    Public ReadOnly Property pTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' Respuesta in slot 2, after the Boolean and the ticket.
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for DeleteCfgEmail, shaped like InsertCfgEmail's.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub DeleteCfgEmailCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteCfgEmailCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteCfgEmailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 Boolean, with Nothing converting to False, as described for InsertCfgEmail.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    Public ReadOnly Property pTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            ' Named pTicket, matching InsertCfgEmail and UpdateCfgEmail rather than the ptTicket
            ' classes.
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
''' Completion signature for UpdateCfgEmail, the third Boolean-result operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub UpdateCfgEmailCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateCfgEmailCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateCfgEmailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Boolean result in slot 0. After a successful call, an empty slot still reads as
            ' False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    Public ReadOnly Property pTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' Respuesta in slot 2.
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for SelectCfgEmail, the first of the DataSet-result operations.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub SelectCfgEmailCompletedEventHandler(ByVal sender As Object, ByVal e As SelectCfgEmailCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SelectCfgEmailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' DataSet result in slot 0. From here on, most classes share the layout DataSet, ticket,
    ''' Respuesta.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot stays Nothing under CType, so check the DataSet before using its
            ' Tables.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property pTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            ' This class again uses pTicket, like the other CfgEmail operations.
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
''' Completion signature for GetUserByNoIdentidad. It uses the DataSet, ticket and Respuesta layout.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetUserByNoIdentidadCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserByNoIdentidadCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUserByNoIdentidadCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 DataSet. An object of another type raises InvalidCastException here.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            ' This class uses ptTicket, unlike SelectCfgEmail's pTicket, although the slot is the
            ' same.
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
''' Completion signature for GetUserByUsrID, laid out exactly like GetUserByNoIdentidad.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetUserByUsrIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserByUsrIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUserByUsrIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' DataSet from slot 0, read only after the failure and cancellation check.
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
            ' Respuesta in slot 2.
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for Get_Edig, another DataSet, ticket and Respuesta operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Get_EdigCompletedEventHandler(ByVal sender As Object, ByVal e As Get_EdigCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Get_EdigCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 DataSet. It may be Nothing after a successful call if the slot was empty.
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
''' Completion signature for Get_Proyecto, with the same three-slot DataSet layout.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Get_ProyectoCompletedEventHandler(ByVal sender As Object, ByVal e As Get_ProyectoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Get_ProyectoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' DataSet result from slot 0.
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
''' Completion signature for Get_Tipo_Lotes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Get_Tipo_LotesCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Tipo_LotesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Get_Tipo_LotesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 cast to DataSet, guarded as in every other property.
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
''' Completion signature for Get_Tipo_Lotes_Permiso, with the same layout as Get_Tipo_Lotes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Get_Tipo_Lotes_PermisoCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Tipo_Lotes_PermisoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Get_Tipo_Lotes_PermisoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' DataSet result in slot 0.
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
            ' Respuesta in slot 2. A two-element array would make only this read fail.
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for Get_Cfg_Edig.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Get_Cfg_EdigCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Cfg_EdigCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Get_Cfg_EdigCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 DataSet.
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
''' Completion signature for Set_Cfg_EdigAC. Although its name starts with Set, its args still
''' return a DataSet in slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Set_Cfg_EdigACCompletedEventHandler(ByVal sender As Object, ByVal e As Set_Cfg_EdigACCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Set_Cfg_EdigACCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' DataSet result in slot 0, the same cast as the Get operations.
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
            ' Respuesta in slot 2.
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for GetSetting, whose Result is a String rather than a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetSettingCompletedEventHandler(ByVal sender As Object, ByVal e As GetSettingCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSettingCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' String result in slot 0, converted by the runtime if the slot holds another type.
            Return CType(Me.results(0),String)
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
            ' Respuesta in slot 2, after the String and the ticket.
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for Get_EdigId. It returns an Integer with the ticket and Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Get_EdigIdCompletedEventHandler(ByVal sender As Object, ByVal e As Get_EdigIdCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Get_EdigIdCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Integer result in slot 0. An empty slot converts to 0, which callers cannot tell
            ' apart from a returned zero.
            Return CType(Me.results(0),Integer)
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
''' Completion signature for Get_Proy_Cfg, another DataSet, ticket and Respuesta operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Get_Proy_CfgCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Proy_CfgCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Get_Proy_CfgCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 DataSet.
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
''' Completion signature for Get_TipoLote_Cfg.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Get_TipoLote_CfgCompletedEventHandler(ByVal sender As Object, ByVal e As Get_TipoLote_CfgCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Get_TipoLote_CfgCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' DataSet from slot 0.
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
''' Completion signature for Get_Cfg_CBEdig, the last DataSet-result operation here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Get_Cfg_CBEdigCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Cfg_CBEdigCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Get_Cfg_CBEdigCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 DataSet, which stays Nothing if the slot is empty.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            ' Ticket in slot 1 under the ptTicket name.
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' Respuesta in slot 2. Like every property here, reading it after a failed or
            ' cancelled call throws from the guard instead of returning a value.
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class
