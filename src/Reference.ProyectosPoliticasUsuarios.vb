Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Delivers the results of asynchronous web service calls to event handlers. Each delegate fixes a
''' handler signature, and the class declared after it wraps an Object array of returned values
''' together with the base class's error, cancel flag and user state. Properties read fixed slots of
''' that array, so the order in which whoever builds the array fills it decides what each property
''' returns. Most classes read three slots, the ABC_ classes and ColGrupoAdminCompletedEventArgs
''' read four, and ColPermisosUsuarioProyectoSinTicketCompletedEventArgs reads two. The last two
''' classes add only a constructor and reuse the ColGrupoAdmin slots by inheritance.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColClientesCompletedEventHandler(ByVal sender As Object, ByVal e As ColClientesCompletedEventArgs)

''' <summary>
''' Result of ColClientes, using the common three-slot layout: index 0 holds the returned
''' DataSet, 1 the IDTicket and 2 the Respuesta. Most classes below follow this layout, and only
''' the type of index 0 changes. Every property throws if the call failed or was cancelled, so a
''' handler should check Error and Cancelled before reading anything.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColClientesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Indexed by fixed position. The array needs at least as many entries as the highest index
    ''' any property reads, or that read throws IndexOutOfRangeException.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in the same assembly can build these objects. The array reference
    ''' is kept as it is, so later changes to the caller's array show through the properties.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps the exception, the cancel flag and the user state.
        ' RaiseExceptionIfNecessary relies on them.
        MyBase.New(exception, cancelled, userState)
        ' Stored without a null check. If it is Nothing, a property read still throws the
        ' call's own error first when one is set, and otherwise throws NullReferenceException.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Slot 0 holds the DataSet. Nothing is copied, so every read returns the same reference, and
    ''' changes a handler makes to it are seen by later reads.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Must run before the index. On a failed call it throws TargetInvocationException
            ' wrapping Error, and on a cancelled call InvalidOperationException. Without this
            ' order, a missing or short array would hide the real cause behind an indexing
            ' error.
            Me.RaiseExceptionIfNecessary
            ' CType on an Object slot throws InvalidCastException if the slot holds another
            ' type. A Nothing slot returns Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    ''' <summary>
    ''' Index 1 holds the ticket. A Nothing slot comes back as Nothing, so a call can succeed and
    ''' still yield no ticket, and code that reuses the ticket must test for that.
    ''' </summary>
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            ' Each read checks again, so every access on a failed call throws, not only the
            ' first.
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    ''' <summary>
    ''' Each property checks only its own index. Given a two-element array, Result and ptTicket
    ''' succeed while this property alone throws IndexOutOfRangeException.
    ''' </summary>
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for ColClientesProyectos. The sender arrives typed as Object, and e carries
''' the three typed values plus Error, Cancelled and UserState from AsyncCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColClientesProyectosCompletedEventHandler(ByVal sender As Object, ByVal e As ColClientesProyectosCompletedEventArgs)

''' <summary>
''' Same three-slot layout as ColClientesCompletedEventArgs: DataSet, IDTicket, Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColClientesProyectosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three entries are enough because the highest index any property here reads is 2.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No argument is checked. A misordered array goes unnoticed until a property's cast fails on
    ''' the wrong type.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' If slot 0 holds a subclass of DataSet, the cast keeps that object, so a handler can cast the
    ''' result further to the subclass.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    ''' <summary>
    ''' The ticket is read from the same index 1 as in ColClientesCompletedEventArgs, so helpers
    ''' that take a ticket work the same way with both classes.
    ''' </summary>
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    ''' <summary>
    ''' Example: with results {ds, ticket, resp}, this property returns resp and Result returns ds.
    ''' </summary>
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for ColProyectosUsuario. A handler bound to it receives the event args
''' class declared next.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColProyectosUsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As ColProyectosUsuarioCompletedEventArgs)

''' <summary>
''' Same three-slot layout: DataSet, IDTicket, Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColProyectosUsuarioCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three entries in the order DataSet, IDTicket, Respuesta.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' With cancelled True and exception Nothing, every property throws InvalidOperationException,
    ''' so values stored with a cancelled call cannot be read through this class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' When both an exception and the cancel flag are set, reading this throws the
    ''' TargetInvocationException for the exception, because Error is checked before Cancelled.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    ''' <summary>
    ''' A slot that holds an object of another type throws InvalidCastException even on a successful
    ''' call, because the error check covers only Error and Cancelled.
    ''' </summary>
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
''' Completion signature for ColProyectosUsuarioSVP, with the same shape as the other handlers here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColProyectosUsuarioSVPCompletedEventHandler(ByVal sender As Object, ByVal e As ColProyectosUsuarioSVPCompletedEventArgs)

''' <summary>
''' Same three-slot layout: DataSet, IDTicket, Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColProyectosUsuarioSVPCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three entries: DataSet, ticket, Respuesta.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState is passed to the base class and comes back as UserState. When each of several
    ''' concurrent calls is started with its own state object, one handler can use it to tell the
    ''' calls apart.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: a results array of {ds, ticket, resp} returns ds here, ticket from ptTicket
            ' and resp from pRespuesta.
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
''' Completion signature for CargaProyecto. Its e returns a Proyecto object instead of a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub CargaProyectoCompletedEventHandler(ByVal sender As Object, ByVal e As CargaProyectoCompletedEventArgs)

''' <summary>
''' Three-slot layout with a Proyecto object in index 0 instead of a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CargaProyectoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three entries in the order Proyecto, IDTicket, Respuesta.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' If slot 0 holds a DataSet instead of a Proyecto, CType throws InvalidCastException. It does
    ''' not fall back to Nothing the way TryCast would.
    ''' </summary>
    Public ReadOnly Property Result() As Proyecto
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot returns Nothing, so callers must handle a missing Proyecto
            ' themselves.
            Return CType(Me.results(0),Proyecto)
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
''' Completion signature for ABC_Proyecto, whose e carries four values instead of three.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ABC_ProyectoCompletedEventHandler(ByVal sender As Object, ByVal e As ABC_ProyectoCompletedEventArgs)

''' <summary>
''' Four-slot layout: index 0 holds the Integer result, 1 the IDTicket, 2 the Proyecto sent back
''' through pProyecto, and 3 the Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ABC_ProyectoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Needs four entries. With a three-element array, Result, ptTicket and pProyecto still work,
    ''' but pRespuesta throws IndexOutOfRangeException.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The Integer result converts a Nothing slot to 0. Under Option Strict Off a numeric
    ''' string in the slot is also converted, for example "7" becomes 7, while other types throw
    ''' InvalidCastException.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' CType converts here as well as unboxing. A Double 7.6 becomes 8, a Long above
            ' Integer.MaxValue throws OverflowException, and a Boolean True becomes -1.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 2 is read as a Proyecto. A Nothing there returns Nothing, so a handler that expects a
    ''' Proyecto back must check for it before using its members.
    ''' </summary>
    Public ReadOnly Property pProyecto() As Proyecto
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),Proyecto)
        End Get
    End Property
    
    ''' <summary>
    ''' Index 3, after the Proyecto in index 2. The four ABC_ classes all keep Respuesta last.
    ''' </summary>
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for ColPermisosUsuarioProyecto, the ticketed counterpart of the SinTicket
''' handler further down.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColPermisosUsuarioProyectoCompletedEventHandler(ByVal sender As Object, ByVal e As ColPermisosUsuarioProyectoCompletedEventArgs)

''' <summary>
''' Same three-slot layout: DataSet, IDTicket, Respuesta. Compare
''' ColPermisosUsuarioProyectoSinTicketCompletedEventArgs, which has no ticket slot.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColPermisosUsuarioProyectoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three entries: DataSet, ticket, Respuesta.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base constructor runs first and stores Error, Cancelled and UserState, and the array is
    ''' stored after it. Neither step reads the array.
    ''' </summary>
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
    
    ''' <summary>
    ''' This property exists only in the ticketed variant. Code moved to the SinTicket class cannot
    ''' read a ticket, because that class has no slot or property for one.
    ''' </summary>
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
''' Completion signature for the SinTicket variant. A method written for the ticketed event args
''' cannot be bound here, because the two event args types are unrelated, and e has no ptTicket
''' property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColPermisosUsuarioProyectoSinTicketCompletedEventHandler(ByVal sender As Object, ByVal e As ColPermisosUsuarioProyectoSinTicketCompletedEventArgs)

''' <summary>
''' Two-slot layout with no IDTicket: index 0 holds the DataSet result and index 1 the
''' Respuesta. Code that copies the three-slot pattern from the sibling classes would read the
''' wrong slot.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColPermisosUsuarioProyectoSinTicketCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The constructor has the same shape as in the three-slot classes. Only the properties decide
    ''' that the array is read as two slots.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result reads index 0, the same slot as in the ticketed variant, so the DataSet is found in
    ''' the same place in both.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    ''' <summary>
    ''' Index 1 is the Respuesta because there is no ticket slot. Any entries past index 1 are
    ''' never read.
    ''' </summary>
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for ColPermisosUsuario.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColPermisosUsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As ColPermisosUsuarioCompletedEventArgs)

''' <summary>
''' Same three-slot layout: DataSet, IDTicket, Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColPermisosUsuarioCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three entries: DataSet, ticket, Respuesta.
    ''' </summary>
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
    
    ''' <summary>
    ''' Example: a results array of {ds, Nothing, resp} makes this return Nothing, while Result and
    ''' pRespuesta still return their values.
    ''' </summary>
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
''' Completion signature for ColHistAcceso. Compare ObtenerHistAcceso below, whose e returns a
''' single HistAcceso object instead of a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColHistAccesoCompletedEventHandler(ByVal sender As Object, ByVal e As ColHistAccesoCompletedEventArgs)

''' <summary>
''' Same three-slot layout: DataSet, IDTicket, Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColHistAccesoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three entries: DataSet, ticket, Respuesta.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Example: if Error holds a TimeoutException, reading this throws a TargetInvocationException
    ''' whose InnerException is that TimeoutException, so catch blocks must look inside it.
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

''' <summary>
''' Completion signature for ObtenerHistAcceso.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ObtenerHistAccesoCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerHistAccesoCompletedEventArgs)

''' <summary>
''' Three-slot layout with a HistAcceso object in index 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerHistAccesoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three entries: HistAcceso, ticket, Respuesta.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As HistAcceso
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot returns Nothing rather than throwing.
            Return CType(Me.results(0),HistAcceso)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            ' As in ColHistAcceso, the ticket stays at index 1 even though slot 0 holds a
            ' different type.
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
''' Completion signature for CargaPoliticaSesion. The ABC_PoliticaSesion event args return the same
''' PoliticaSesion type, but from slot 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub CargaPoliticaSesionCompletedEventHandler(ByVal sender As Object, ByVal e As CargaPoliticaSesionCompletedEventArgs)

''' <summary>
''' Three-slot layout with a PoliticaSesion object in index 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CargaPoliticaSesionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three entries: PoliticaSesion, ticket, Respuesta.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Slot 0 must hold a PoliticaSesion or Nothing. Any other object throws InvalidCastException.
    ''' </summary>
    Public ReadOnly Property Result() As PoliticaSesion
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),PoliticaSesion)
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
''' Completion signature for ABC_PoliticaSesion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ABC_PoliticaSesionCompletedEventHandler(ByVal sender As Object, ByVal e As ABC_PoliticaSesionCompletedEventArgs)

''' <summary>
''' Same four-slot layout as ABC_ProyectoCompletedEventArgs, with a PoliticaSesion in index 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ABC_PoliticaSesionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Four entries: Integer result, ticket, PoliticaSesion, Respuesta.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A Nothing slot reads as 0, so the Integer result alone cannot tell an absent value from
    ''' a zero.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: an Integer 3 in slot 0 returns 3, a String "3" also returns 3, and a String
            ' "x" throws InvalidCastException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    ''' <summary>
    ''' Index 2 is the slot where the Proyecto variant keeps its Proyecto. The two classes share
    ''' positions but not types, so their arrays cannot be swapped.
    ''' </summary>
    Public ReadOnly Property pPoliticaSesion() As PoliticaSesion
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),PoliticaSesion)
        End Get
    End Property
    
    ''' <summary>
    ''' Respuesta is read from index 3, not 2.
    ''' </summary>
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for ColPoliticasSesion, which returns a DataSet in slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColPoliticasSesionCompletedEventHandler(ByVal sender As Object, ByVal e As ColPoliticasSesionCompletedEventArgs)

''' <summary>
''' Same three-slot layout: DataSet, IDTicket, Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColPoliticasSesionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three entries: DataSet, ticket, Respuesta.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' This Result is a DataSet, while CargaPoliticaSesion returns a PoliticaSesion from the same
    ''' index, so handlers for the two calls are not interchangeable.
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

''' <summary>
''' Completion signature for CargaPoliticaPwd.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub CargaPoliticaPwdCompletedEventHandler(ByVal sender As Object, ByVal e As CargaPoliticaPwdCompletedEventArgs)

''' <summary>
''' Three-slot layout with a PoliticaPwd object in index 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CargaPoliticaPwdCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three entries: PoliticaPwd, ticket, Respuesta.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The cast passes Nothing through, so handlers should test the result for Nothing before using
    ''' its members.
    ''' </summary>
    Public ReadOnly Property Result() As PoliticaPwd
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),PoliticaPwd)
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
''' Completion signature for ABC_PoliticaPwd.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ABC_PoliticaPwdCompletedEventHandler(ByVal sender As Object, ByVal e As ABC_PoliticaPwdCompletedEventArgs)

''' <summary>
''' Same four-slot layout as the other ABC_ classes, with a PoliticaPwd in index 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ABC_PoliticaPwdCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Four entries: Integer result, ticket, PoliticaPwd, Respuesta.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A Nothing slot reads as 0, as in the other Integer results.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: a Decimal 2.5 in slot 0 returns 2, because the conversion rounds halves to
            ' the even neighbour, and 3.5 returns 4.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 2 is read as a PoliticaPwd. An array that puts the boxed Integer result here makes this
    ''' cast throw InvalidCastException.
    ''' </summary>
    Public ReadOnly Property pPoliticaPwd() As PoliticaPwd
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),PoliticaPwd)
        End Get
    End Property
    
    ''' <summary>
    ''' Respuesta is read from index 3, not 2.
    ''' </summary>
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for ColPoliticasPwd.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColPoliticasPwdCompletedEventHandler(ByVal sender As Object, ByVal e As ColPoliticasPwdCompletedEventArgs)

''' <summary>
''' Same three-slot layout: DataSet, IDTicket, Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColPoliticasPwdCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three entries: DataSet, ticket, Respuesta.
    ''' </summary>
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
    ''' pRespuesta reads index 2 here, as in every three-slot class. Only the four-slot classes move
    ''' it to index 3.
    ''' </summary>
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for GetCFGParameto. Its event args have the same three slots as
''' SaveCFGParameto's below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetCFGParametoCompletedEventHandler(ByVal sender As Object, ByVal e As GetCFGParametoCompletedEventArgs)

''' <summary>
''' Same three-slot layout: DataSet, IDTicket, Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCFGParametoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three entries: DataSet, ticket, Respuesta.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result is a reference cast, so a DataSet with no tables still comes back as that object.
    ''' Only a Nothing slot gives Nothing.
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

''' <summary>
''' Completion signature for SaveCFGParameto.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub SaveCFGParametoCompletedEventHandler(ByVal sender As Object, ByVal e As SaveCFGParametoCompletedEventArgs)

''' <summary>
''' Same three-slot layout: DataSet, IDTicket, Respuesta. Index 0 is read as a DataSet even
''' though the name points to a save.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SaveCFGParametoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three entries: DataSet, ticket, Respuesta.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Handlers of this call get a DataSet from Result, so they should not expect a count or a flag
    ''' here.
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

''' <summary>
''' Completion signature for ColClientexGrupoAdmin, whose e returns a String in slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColClientexGrupoAdminCompletedEventHandler(ByVal sender As Object, ByVal e As ColClientexGrupoAdminCompletedEventArgs)

''' <summary>
''' Three-slot layout with a String in index 0 instead of a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColClientexGrupoAdminCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three entries: String, ticket, Respuesta.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A Nothing slot stays Nothing. Under Option Strict Off, CType turns other simple values
    ''' into text, for example an Integer 12 becomes "12".
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: a Boolean True in slot 0 becomes "True", while a DataSet there throws
            ' InvalidCastException because it has no conversion to String.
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
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for DatosIdentidadUsr, which returns a single IdentidadUsr.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub DatosIdentidadUsrCompletedEventHandler(ByVal sender As Object, ByVal e As DatosIdentidadUsrCompletedEventArgs)

''' <summary>
''' Three-slot layout with an IdentidadUsr object in index 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DatosIdentidadUsrCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three entries: IdentidadUsr, ticket, Respuesta.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As IdentidadUsr
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot returns Nothing rather than throwing.
            Return CType(Me.results(0),IdentidadUsr)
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
''' Completion signature for ColIdentidadUsr.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColIdentidadUsrCompletedEventHandler(ByVal sender As Object, ByVal e As ColIdentidadUsrCompletedEventArgs)

''' <summary>
''' Same three-slot layout: DataSet, IDTicket, Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColIdentidadUsrCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three entries: DataSet, ticket, Respuesta.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Unlike DatosIdentidadUsr, this slot holds a DataSet, so an IdentidadUsr placed here throws
    ''' InvalidCastException.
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

''' <summary>
''' Completion signature for ColIdentidadUsrResp. Its e has the same three slots as
''' ColIdentidadUsr's.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColIdentidadUsrRespCompletedEventHandler(ByVal sender As Object, ByVal e As ColIdentidadUsrRespCompletedEventArgs)

''' <summary>
''' Same three-slot layout: DataSet, IDTicket, Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColIdentidadUsrRespCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three entries: DataSet, ticket, Respuesta.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The two event args classes are separate types with no shared base beyond
    ''' AsyncCompletedEventArgs, so code that handles both must be written against each one.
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

''' <summary>
''' Completion signature for ColUsuarios.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColUsuariosCompletedEventHandler(ByVal sender As Object, ByVal e As ColUsuariosCompletedEventArgs)

''' <summary>
''' Same three-slot layout: DataSet, IDTicket, Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColUsuariosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three entries: DataSet, ticket, Respuesta. A longer array is accepted, and its extra entries
    ''' are ignored.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Example: a call that returned an empty DataSet still yields that DataSet object here. A
    ''' handler checks its Tables for content rather than checking for Nothing.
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

''' <summary>
''' Completion signature for ColPerfilesUsr.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColPerfilesUsrCompletedEventHandler(ByVal sender As Object, ByVal e As ColPerfilesUsrCompletedEventArgs)

''' <summary>
''' Same three-slot layout: DataSet, IDTicket, Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColPerfilesUsrCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three entries: DataSet, ticket, Respuesta.
    ''' </summary>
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
    
    ''' <summary>
    ''' The ticket is returned beside the DataSet in slot 1. It can only be read after Error and
    ''' Cancelled show the call succeeded.
    ''' </summary>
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
''' Completion signature for ColPerfilesUsrPropio.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColPerfilesUsrPropioCompletedEventHandler(ByVal sender As Object, ByVal e As ColPerfilesUsrPropioCompletedEventArgs)

''' <summary>
''' Same three-slot layout: DataSet, IDTicket, Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColPerfilesUsrPropioCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three entries: DataSet, ticket, Respuesta.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reads the same slot as ColPerfilesUsr's Result. The two classes differ only in name and
    ''' handler type.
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

''' <summary>
''' Completion signature for ColUsuariosAdministrar.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColUsuariosAdministrarCompletedEventHandler(ByVal sender As Object, ByVal e As ColUsuariosAdministrarCompletedEventArgs)

''' <summary>
''' Same three-slot layout: DataSet, IDTicket, Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColUsuariosAdministrarCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three entries: DataSet, ticket, Respuesta.
    ''' </summary>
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
    ''' Example: for a four-entry array built in the ABC_ order, this would return the object at
    ''' index 2, which is the wrong slot for that layout.
    ''' </summary>
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for ColUsuariosAdministrartodo.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColUsuariosAdministrartodoCompletedEventHandler(ByVal sender As Object, ByVal e As ColUsuariosAdministrartodoCompletedEventArgs)

''' <summary>
''' Same three-slot layout: DataSet, IDTicket, Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColUsuariosAdministrartodoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three entries: DataSet, ticket, Respuesta.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This is the same constructor as in ColUsuariosAdministrar, but the two classes are not
    ''' related by inheritance, so a handler for one cannot take the other.
    ''' </summary>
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
''' Completion signature for ABC_IdentidadUsr.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ABC_IdentidadUsrCompletedEventHandler(ByVal sender As Object, ByVal e As ABC_IdentidadUsrCompletedEventArgs)

''' <summary>
''' Same four-slot layout as the other ABC_ classes, with an IdentidadUsr in index 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ABC_IdentidadUsrCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Four entries: Integer result, ticket, IdentidadUsr, Respuesta.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A Nothing slot reads as 0, as in the other Integer results.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: a Short 15 widens to 15, and a String "15.5" is parsed and rounded to 16.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pIdentidadUsr() As IdentidadUsr
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 is read as an IdentidadUsr, the same type that DatosIdentidadUsr returns in
            ' slot 0.
            Return CType(Me.results(2),IdentidadUsr)
        End Get
    End Property
    
    ''' <summary>
    ''' Respuesta is read from index 3, not 2.
    ''' </summary>
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for ColGrupoAdmin. The Hijos and SoloHijos handlers below take subclasses
''' of its event args.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColGrupoAdminCompletedEventHandler(ByVal sender As Object, ByVal e As ColGrupoAdminCompletedEventArgs)

''' <summary>
''' Four-slot layout, unlike most classes here: index 0 holds the DataSet result, 1 the
''' IDTicket, 2 the Integer aGupoAdminID and 3 the Respuesta. Each property reads a fixed index,
''' so the array must be built in exactly this order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColGrupoAdminCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Needs four entries because pRespuesta reads index 3.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor is Friend and the class is not NotInheritable, so the two subclasses below
    ''' can chain to it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' As in every class here, the DataSet is read only after the error check. A failed call
    ''' never reaches the cast.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    ''' <summary>
    ''' The ticket slot comes before the extra Integer in this class, so it stays at index 1 as
    ''' in the three-slot classes.
    ''' </summary>
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    ''' <summary>
    ''' This slot is converted to Integer, so a Nothing in index 2 reads back as 0 instead of
    ''' throwing. A non-numeric object throws InvalidCastException.
    ''' </summary>
    Public ReadOnly Property aGupoAdminID() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: an Integer 42 or a Long 42 both return 42, while a String "abc" throws
            ' InvalidCastException.
            Return CType(Me.results(2),Integer)
        End Get
    End Property
    
    ''' <summary>
    ''' Respuesta is at index 3 here, not 2. Index 2 holds the Integer, and casting it to
    ''' Respuesta would throw InvalidCastException.
    ''' </summary>
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Completion signature for ColGrupoAdminHijos. A method whose parameter is
''' ColGrupoAdminCompletedEventArgs can also be bound here, because VB accepts a handler whose
''' parameter is a base type of the delegate's.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColGrupoAdminHijosCompletedEventHandler(ByVal sender As Object, ByVal e As ColGrupoAdminHijosCompletedEventArgs)

''' <summary>
''' Same slots as ColGrupoAdminCompletedEventArgs, whose properties it reads through.
''' </summary>
Public Class ColGrupoAdminHijosCompletedEventArgs
    Inherits ColGrupoAdminCompletedEventArgs
    
    ''' <summary>
    ''' Passes every argument to ColGrupoAdminCompletedEventArgs unchanged, so the four-slot order
    ''' and the error checks come from the base class. An instance can go to any code that expects
    ''' the base type.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(results, exception, cancelled, userState)
    End Sub
End Class

''' <summary>
''' Completion signature for ColGrupoAdminSoloHijos, with the same shape as the Hijos handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColGrupoAdminSoloHijosCompletedEventHandler(ByVal sender As Object, ByVal e As ColGrupoAdminSoloHijosCompletedEventArgs)

''' <summary>
''' Same slots as ColGrupoAdminCompletedEventArgs, whose properties it reads through.
''' </summary>
Public Class ColGrupoAdminSoloHijosCompletedEventArgs
    Inherits ColGrupoAdminCompletedEventArgs
    
    ''' <summary>
    ''' Like the Hijos constructor, it only forwards its arguments. Result, ptTicket, aGupoAdminID
    ''' and pRespuesta all come from the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(results, exception, cancelled, userState)
    End Sub
End Class
