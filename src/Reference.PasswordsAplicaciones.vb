Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Wraps the outcome of asynchronous web-method calls in typed event-argument classes, and pairs
''' each class with a delegate that a completion handler must match. Every class keeps the raw
''' object array passed to its constructor. It exposes each slot through a read-only property at a
''' fixed index: the return value at 0, then the ByRef parameters in order. Every getter first calls
''' the inherited RaiseExceptionIfNecessary, so a failed or cancelled call throws before any slot is
''' read. Nothing checks the array's length or contents when an instance is built. A short array or
''' a wrong type fails only when the matching property is read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub CambiarPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As CambiarPasswordCompletedEventArgs)

''' <summary>
''' Completion data for the asynchronous CambiarPassword call. The results array has the web
''' method's return value at index 0 and its ByRef parameters after it, in declaration order.
''' Here slot 0 is the Respuesta and slot 1 is the ticket as the server sent it back.
''' DebuggerStepThrough makes the debugger step over these getters, so a thrown call error shows
''' up at the caller's line. DesignerCategory("code") keeps Visual Studio from opening the class
''' in a designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CambiarPasswordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Set once by the constructor and never reassigned. Every property reads a fixed index, so
    ''' the slot order must match the web method's signature exactly. A mismatch makes CType
    ''' throw InvalidCastException between unrelated types, or silently return the wrong value
    ''' when two slots share a type.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly can create one. The base class stores the
    ''' exception, the cancelled flag and the caller's user state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' VB requires the base constructor call to be the first statement. It records exception,
        ' cancelled and userState, which RaiseExceptionIfNecessary later inspects. A non-Nothing
        ' exception passed here therefore makes every getter below throw. When both an exception
        ' and the cancelled flag are given, the exception is the one reported.
        MyBase.New(exception, cancelled, userState)
        ' The reference is kept as given, not copied. Later changes to the same array by its
        ' creator show through every property.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Every read repeats both the check and the cast. Neither the field reference nor the base
    ''' state changes after construction, so repeated reads give the same answer or the same
    ''' exception.
    ''' </summary>
    Public ReadOnly Property Result() As Respuesta
        Get
            ' Has to run before the array is read. It throws InvalidOperationException when
            ' the call was cancelled, and TargetInvocationException wrapping Error when the
            ' call failed. The caller therefore sees the real cause rather than an index or
            ' cast failure on this array.
            Me.RaiseExceptionIfNecessary
            ' CType turns a Nothing slot into Nothing, so an absent Respuesta reaches the
            ' caller as Nothing rather than as an exception.
            Return CType(Me.results(0),Respuesta)
        End Get
    End Property
    
    ''' <summary>
    ''' Throws in the same cases as Result, so check Error and Cancelled before reading the
    ''' returned ticket.
    ''' </summary>
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            ' The check comes first, so a caller cannot read the returned ticket of a failed call
            ' even if the array holds one. The exception is thrown instead.
            Me.RaiseExceptionIfNecessary
            ' The array must have at least two elements. A one-element array is accepted by the
            ' constructor, and only this read fails, with IndexOutOfRangeException.
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
End Class

''' <summary>
''' A handler for the ASCambiarPassword outcome must take exactly these two parameters. The second
''' is typed to the class below, so Result and ptTicket can be read without a cast.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ASCambiarPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As ASCambiarPasswordCompletedEventArgs)

''' <summary>
''' Same layout as CambiarPasswordCompletedEventArgs: Respuesta at index 0, returned ticket at
''' index 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ASCambiarPasswordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the Respuesta and the returned ticket in slots 0 and 1. It is the same array the
    ''' constructor was given, so whoever else holds it can still change what the properties return.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No argument is checked. A Nothing results array is stored as is. If the call did not fail,
    ''' the first property read then throws NullReferenceException instead of returning Nothing.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reads slot 0 only, so it works even on a one-element array. The second slot is needed only
    ''' by ptTicket.
    ''' </summary>
    Public ReadOnly Property Result() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Respuesta)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            ' The check runs again here, so reading both properties of a failed call throws twice,
            ' once per property. Each throw wraps the same stored Error.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
End Class

''' <summary>
''' Handlers of this shape receive the CambiarPasswordAjeno outcome. The args class does not use
''' sender.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub CambiarPasswordAjenoCompletedEventHandler(ByVal sender As Object, ByVal e As CambiarPasswordAjenoCompletedEventArgs)

''' <summary>
''' Respuesta at index 0 and returned ticket at index 1, matching the other password-change
''' results.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CambiarPasswordAjenoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two slots are expected, Respuesta then ticket. A longer array is accepted, and its extra
    ''' elements are never read.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' If slot 0 holds an object of an unrelated class, CType throws InvalidCastException here.
    ''' That happens after the failure check has already passed.
    ''' </summary>
    Public ReadOnly Property Result() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Respuesta)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 holds the ticket here, as in the other password-change classes. Code that
            ' handles several of these classes can therefore read the ticket the same way.
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
End Class

''' <summary>
''' Only a method with this exact parameter list can be attached as the ResetearPassword completion
''' handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ResetearPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As ResetearPasswordCompletedEventArgs)

''' <summary>
''' Respuesta at index 0 and returned ticket at index 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ResetearPasswordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' No member of this class assigns the field again after the constructor. The array's elements,
    ''' however, stay writable to anyone holding the array.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The userState given here comes back unchanged through the inherited UserState property. It
    ''' lets a handler match this result to the request that started it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' A successful call whose Respuesta slot is Nothing returns Nothing here without
            ' throwing. That case must be handled apart from the failure case.
            Return CType(Me.results(0),Respuesta)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            ' Needs slot 1 to exist. A one-element array still lets Result be read, but this read
            ' fails with IndexOutOfRangeException.
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
End Class

''' <summary>
''' Delegate for the ASResetearPassword completion. The typed e carries the Respuesta and the
''' ticket.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ASResetearPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As ASResetearPasswordCompletedEventArgs)

''' <summary>
''' Respuesta at index 0 and returned ticket at index 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ASResetearPasswordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Respuesta at 0 and ticket at 1. The constructor stores it unchecked and without copying.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Respuesta
        Get
            ' Cancelled and failed calls both stop here. A caller that wants to avoid the
            ' exception should test Error and Cancelled on the args first.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Respuesta)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            ' An IDTicket is expected here. Any other non-Nothing object in slot 1 throws
            ' InvalidCastException, while Nothing simply comes back as Nothing.
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
End Class

''' <summary>
''' Handlers for ScriptValidaPwd receive the two returned strings as well as the Respuesta and the
''' ticket.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ScriptValidaPwdCompletedEventHandler(ByVal sender As Object, ByVal e As ScriptValidaPwdCompletedEventArgs)

''' <summary>
''' Four slots: Respuesta at 0, ticket at 1, then the two ByRef strings, pstrScript at 2 and
''' pstrScriptID at 3. If the service swaps those two parameters, both strings are still cast
''' without error but come back in each other's place.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ScriptValidaPwdCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Needs at least four elements for every getter to work. With only three, Result, ptTicket and
    ''' pstrScript still read, but pstrScriptID throws IndexOutOfRangeException.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' The Respuesta stays at index 0 here even though the class has four slots. The extra
            ' strings only follow the ticket.
            Return CType(Me.results(0),Respuesta)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    ''' <summary>
    ''' CType from Object to String uses VB conversion rather than a plain cast. A non-string simple
    ''' value in slot 2 is turned into text; a boxed Integer 5, for instance, comes back as "5"
    ''' instead of throwing.
    ''' </summary>
    Public ReadOnly Property pstrScript() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing in this slot stays Nothing. Callers cannot count on an empty string
            ' here.
            Return CType(Me.results(2),String)
        End Get
    End Property
    
    Public ReadOnly Property pstrScriptID() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Converts the same way as pstrScript: Nothing stays Nothing and simple values become
            ' text. A wrong slot order therefore shows up as wrong content, not as an exception.
            Return CType(Me.results(3),String)
        End Get
    End Property
End Class

''' <summary>
''' Delegate for the ValidaPermiso completion. Its args expose only Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ValidaPermisoCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaPermisoCompletedEventArgs)

''' <summary>
''' ValidaPermiso has no ByRef parameters, so the array carries only the Respuesta at index 0
''' and there is no returned ticket to read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ValidaPermisoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only element 0 is ever read, so a one-element array is enough.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' There is no ptTicket here. Code that handles the password-change classes generically cannot
    ''' expect one from this class.
    ''' </summary>
    Public ReadOnly Property Result() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Handlers for ValidaPermiso_PIID take the same shape as for ValidaPermiso, but with their own
''' args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ValidaPermiso_PIIDCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaPermiso_PIIDCompletedEventArgs)

''' <summary>
''' Like ValidaPermiso, only the Respuesta at index 0; no other slots exist.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ValidaPermiso_PIIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' A single-slot array is enough. Anything past index 0 is ignored.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' An absent Respuesta gives Nothing and a wrong type gives InvalidCastException. A
            ' failed call instead throws from the check above.
            Return CType(Me.results(0),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for CargaAplicacion. Its args carry an entity, a ticket and a status.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub CargaAplicacionCompletedEventHandler(ByVal sender As Object, ByVal e As CargaAplicacionCompletedEventArgs)

''' <summary>
''' Loaded entity at index 0, ticket at 1, Respuesta at 2. The call's status object is in
''' pRespuesta, not in Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CargaAplicacionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Expects three elements: Aplicacion, ticket, Respuesta. Reading pRespuesta on a two-element
    ''' array throws IndexOutOfRangeException.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result and pRespuesta are cast separately, so one can be Nothing while the other is set.
    ''' Neither getter infers anything from the other.
    ''' </summary>
    Public ReadOnly Property Result() As Aplicacion
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Aplicacion)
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
            ' Slot 2 must hold the Respuesta. Code copied from the password classes that looks for
            ' it at slot 0 would hit InvalidCastException, because slot 0 holds the Aplicacion.
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Delegate for the CargaVersionAplicacion completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub CargaVersionAplicacionCompletedEventHandler(ByVal sender As Object, ByVal e As CargaVersionAplicacionCompletedEventArgs)

''' <summary>
''' Loaded VersionAplicacion at index 0, ticket at 1, Respuesta at 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CargaVersionAplicacionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots in the order entity, ticket, Respuesta. Length and types are checked only when a
    ''' property reads them.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As VersionAplicacion
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot gives Nothing. A Respuesta or ticket sitting in this slot by mistake
            ' throws InvalidCastException, because those types are unrelated to VersionAplicacion.
            Return CType(Me.results(0),VersionAplicacion)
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
            ' The status object for this call is read here, at the last slot, not from Result.
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Delegate for the CargaPermiso completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub CargaPermisoCompletedEventHandler(ByVal sender As Object, ByVal e As CargaPermisoCompletedEventArgs)

''' <summary>
''' Loaded Permiso at index 0, ticket at 1, Respuesta at 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CargaPermisoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Entity, ticket and Respuesta at 0, 1 and 2. The reference is kept as passed in.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Permiso
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the object stored in the array itself. Changes a handler makes to it are
            ' seen by later reads of Result on this instance.
            Return CType(Me.results(0),Permiso)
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
            ' Reading this after a failed call throws like every other getter here. A server-side
            ' Respuesta cannot be inspected when Error is set.
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for ColAplicacion. Its args carry a DataSet plus a ticket and a status.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColAplicacionCompletedEventHandler(ByVal sender As Object, ByVal e As ColAplicacionCompletedEventArgs)

''' <summary>
''' DataSet at index 0, ticket at 1, Respuesta at 2. Table and column names come from the
''' service and nothing in this class checks them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColAplicacionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots: DataSet, ticket, Respuesta. No length check happens until a getter runs.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot gives a Nothing DataSet, so test for it before reading Tables.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            ' The ticket follows the DataSet at index 1, so the array must be at least two long
            ' for this read.
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' Respuesta sits after the ticket, at index 2, so the array must be three long.
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Delegate for ColEstacionTrabajo. The args layout matches ColAplicacion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColEstacionTrabajoCompletedEventHandler(ByVal sender As Object, ByVal e As ColEstacionTrabajoCompletedEventArgs)

''' <summary>
''' Same DataSet, ticket, Respuesta layout as ColAplicacion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColEstacionTrabajoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stored unchecked. A two-element array lets Result and ptTicket be read but not pRespuesta.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' The DataSet returned is the very object held in the array, not a copy. Edits a
            ' handler makes to its tables are visible to any later reader of Result on this
            ' instance.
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
            ' Like the other getters, this throws on a failed or cancelled call before touching
            ' slot 2.
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Delegate for the ColVersionAplicacion completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColVersionAplicacionCompletedEventHandler(ByVal sender As Object, ByVal e As ColVersionAplicacionCompletedEventArgs)

''' <summary>
''' DataSet at index 0, ticket at 1, Respuesta at 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColVersionAplicacionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DataSet, ticket, Respuesta at 0, 1, 2.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot yields a Nothing DataSet. An object of another type in slot 0 throws
            ' InvalidCastException.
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
            ' The status object is read here. Result holds only the data.
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Delegate for the ColPermisosVersionAplicacion completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColPermisosVersionAplicacionCompletedEventHandler(ByVal sender As Object, ByVal e As ColPermisosVersionAplicacionCompletedEventArgs)

''' <summary>
''' DataSet at index 0, ticket at 1, Respuesta at 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColPermisosVersionAplicacionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots are expected. Nothing enforces that until a getter reads past the end.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' The tables inside are whatever the service sent. This getter only casts the
            ' container.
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
''' Delegate for the ColPermisosVerAp_Hijos completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColPermisosVerAp_HijosCompletedEventHandler(ByVal sender As Object, ByVal e As ColPermisosVerAp_HijosCompletedEventArgs)

''' <summary>
''' DataSet at index 0, ticket at 1, Respuesta at 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColPermisosVerAp_HijosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same three-slot layout as the other Col classes that take a ticket.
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
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 2 assumes a ticket at index 1. The layout of ColProyectos, which has no
            ' ticket, is different.
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Delegate for the ColAplicacionVersionPermiso completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColAplicacionVersionPermisoCompletedEventHandler(ByVal sender As Object, ByVal e As ColAplicacionVersionPermisoCompletedEventArgs)

''' <summary>
''' DataSet at index 0, ticket at 1, Respuesta at 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColAplicacionVersionPermisoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DataSet, ticket, Respuesta. Stored by reference and not validated.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing, not an empty DataSet, when slot 0 is Nothing.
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
''' Delegate for the ColModulosVersionAplicacion completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColModulosVersionAplicacionCompletedEventHandler(ByVal sender As Object, ByVal e As ColModulosVersionAplicacionCompletedEventArgs)

''' <summary>
''' DataSet at index 0, ticket at 1, Respuesta at 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColModulosVersionAplicacionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three-slot layout. Each getter checks for failure on its own before reading.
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
            ' A cancelled call throws InvalidOperationException here, not a ticket or Nothing.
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
''' Delegate for the ColModulosReqVersionAplicacion completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColModulosReqVersionAplicacionCompletedEventHandler(ByVal sender As Object, ByVal e As ColModulosReqVersionAplicacionCompletedEventArgs)

''' <summary>
''' DataSet at index 0, ticket at 1, Respuesta at 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColModulosReqVersionAplicacionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DataSet, ticket, Respuesta at 0, 1, 2.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Each read returns the same DataSet reference, so the tables are not re-read or
            ' rebuilt per access.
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
''' Delegate for the ColRequerimientosModulo completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColRequerimientosModuloCompletedEventHandler(ByVal sender As Object, ByVal e As ColRequerimientosModuloCompletedEventArgs)

''' <summary>
''' DataSet at index 0, ticket at 1, Respuesta at 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColRequerimientosModuloCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots. Reading pRespuesta needs all three.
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
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' The Respuesta is read from the last slot. A two-element array fails only here.
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Delegate for the ColRequerimientosXModuloID completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColRequerimientosXModuloIDCompletedEventHandler(ByVal sender As Object, ByVal e As ColRequerimientosXModuloIDCompletedEventArgs)

''' <summary>
''' DataSet at index 0, ticket at 1, Respuesta at 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColRequerimientosXModuloIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DataSet, ticket, Respuesta. Kept exactly as passed in.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' An object of any type other than DataSet in slot 0 throws InvalidCastException after
            ' the failure check.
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
''' Handler signature for ABC_EstacionTrabajo. Its args carry an Integer, a ticket, the entity and a
''' status.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ABC_EstacionTrabajoCompletedEventHandler(ByVal sender As Object, ByVal e As ABC_EstacionTrabajoCompletedEventArgs)

''' <summary>
''' Four slots: the Integer return value at 0, ticket at 1, the EstacionTrabajo as sent back at
''' 2, and Respuesta at 3. The entity comes back through its own ByRef slot, so read it from
''' pEstacionTrabajo rather than from the object that was passed in.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ABC_EstacionTrabajoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Four elements are needed; pRespuesta at index 3 is the last one read.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The Integer goes through VB conversion, not a plain unbox. A boxed Long 5 reads as 5, while
    ''' a boxed Long above Integer.MaxValue, such as 3000000000, throws OverflowException.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Under VB conversion rules CType of Nothing to Integer gives 0. A missing value
            ' therefore reads as 0 and cannot be told apart from a real 0.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pEstacionTrabajo() As EstacionTrabajo
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 holds the EstacionTrabajo as returned. A Nothing there comes back as Nothing,
            ' with no default object built.
            Return CType(Me.results(2),EstacionTrabajo)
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
''' Delegate for the ABC_Aplicacion completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ABC_AplicacionCompletedEventHandler(ByVal sender As Object, ByVal e As ABC_AplicacionCompletedEventArgs)

''' <summary>
''' Integer return at 0, ticket at 1, the Aplicacion as sent back at 2, Respuesta at 3.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ABC_AplicacionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Integer, ticket, Aplicacion, Respuesta at 0 to 3.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot reads as 0 here, the same as a returned 0.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pAplicacion() As Aplicacion
        Get
            Me.RaiseExceptionIfNecessary
            ' The Aplicacion to use after the call is the one read here, from slot 2, not the one
            ' the caller sent.
            Return CType(Me.results(2),Aplicacion)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 3 is the last slot. An array of three elements makes only this getter fail.
            Return CType(Me.results(3),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Delegate for the ABC_VersionAplicacion completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ABC_VersionAplicacionCompletedEventHandler(ByVal sender As Object, ByVal e As ABC_VersionAplicacionCompletedEventArgs)

''' <summary>
''' Integer return at 0, ticket at 1, the VersionAplicacion as sent back at 2, Respuesta at 3.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ABC_VersionAplicacionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Four slots, same order as the other ABC classes.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' A boxed Double is rounded to the nearest even integer, so 2.5 reads as 2 and 3.5 as
            ' 4. A boxed Integer passes through unchanged.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pVersionAplicacion() As VersionAplicacion
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot gives Nothing. A wrong entity type throws InvalidCastException.
            Return CType(Me.results(2),VersionAplicacion)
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
''' Delegate for the ABC_Permiso completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ABC_PermisoCompletedEventHandler(ByVal sender As Object, ByVal e As ABC_PermisoCompletedEventArgs)

''' <summary>
''' Integer return at 0, ticket at 1, the Permiso as sent back at 2, Respuesta at 3.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ABC_PermisoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Integer, ticket, Permiso, Respuesta.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' A String in slot 0 is parsed: "12" reads as 12. Text that is not a number throws
            ' InvalidCastException after the failure check has passed.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pPermiso() As Permiso
        Get
            Me.RaiseExceptionIfNecessary
            ' Reads the Permiso from slot 2, where the layout places the entity as returned.
            Return CType(Me.results(2),Permiso)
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
''' Delegate for the ABC_Modulo completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ABC_ModuloCompletedEventHandler(ByVal sender As Object, ByVal e As ABC_ModuloCompletedEventArgs)

''' <summary>
''' Integer return at 0, ticket at 1, the Modulo as sent back at 2, Respuesta at 3.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ABC_ModuloCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Four-slot layout. No getter reads beyond index 3.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing reads as 0, and a Boolean True converts to -1 under VB rules, so only a
            ' boxed Integer gives the exact value sent.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pModulo() As Modulo
        Get
            Me.RaiseExceptionIfNecessary
            ' The Modulo as returned, or Nothing if the slot is empty.
            Return CType(Me.results(2),Modulo)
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
''' Delegate for the ABC_Requerimiento completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ABC_RequerimientoCompletedEventHandler(ByVal sender As Object, ByVal e As ABC_RequerimientoCompletedEventArgs)

''' <summary>
''' Integer return at 0, ticket at 1, the Requerimiento as sent back at 2, Respuesta at 3.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ABC_RequerimientoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Integer, ticket, Requerimiento, Respuesta at 0 to 3.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' The same VB integer conversion as the other ABC classes: 0 for Nothing, and
            ' OverflowException for out-of-range numbers.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pRequerimiento() As Requerimiento
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),Requerimiento)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' The status object is at the last index, after the entity.
            Return CType(Me.results(3),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Delegate for the ABC_ReqModulo completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ABC_ReqModuloCompletedEventHandler(ByVal sender As Object, ByVal e As ABC_ReqModuloCompletedEventArgs)

''' <summary>
''' Integer return at 0, ticket at 1, the ReqModulo as sent back at 2, Respuesta at 3.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ABC_ReqModuloCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Four slots, read independently by each getter.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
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
    
    Public ReadOnly Property pReqModulo() As ReqModulo
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 must hold a ReqModulo. An unrelated type throws InvalidCastException.
            Return CType(Me.results(2),ReqModulo)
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
''' Delegate for the CargaCliente completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub CargaClienteCompletedEventHandler(ByVal sender As Object, ByVal e As CargaClienteCompletedEventArgs)

''' <summary>
''' Loaded Cliente at index 0, ticket at 1, Respuesta at 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CargaClienteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Cliente, ticket, Respuesta at 0, 1, 2.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Cliente
        Get
            Me.RaiseExceptionIfNecessary
            ' The loaded Cliente, or Nothing when the slot is empty. The status is read from
            ' pRespuesta.
            Return CType(Me.results(0),Cliente)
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
''' Delegate for the ABC_Cliente completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ABC_ClienteCompletedEventHandler(ByVal sender As Object, ByVal e As ABC_ClienteCompletedEventArgs)

''' <summary>
''' Integer return at 0, ticket at 1, the Cliente as sent back at 2, Respuesta at 3.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ABC_ClienteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Integer, ticket, Cliente, Respuesta at 0 to 3.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' A missing value reads as 0, the same as a returned 0.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pCliente() As Cliente
        Get
            Me.RaiseExceptionIfNecessary
            ' The Cliente as returned is read from slot 2.
            Return CType(Me.results(2),Cliente)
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
''' Delegate for the ColProyectos completion. Its args have no ticket property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColProyectosCompletedEventHandler(ByVal sender As Object, ByVal e As ColProyectosCompletedEventArgs)

''' <summary>
''' ColProyectos has no ticket parameter, so Respuesta sits at index 1 instead of 2 and the
''' array has only two slots. A getter copied from another Col class that reads index 2 would
''' throw IndexOutOfRangeException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColProyectosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only two elements are read, the DataSet and the Respuesta. A third element, if present, is
    ''' ignored.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Reads slot 0 as in the other Col classes. Only the Respuesta index differs here.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    ''' <summary>
    ''' A Respuesta array of length one still lets Result be read. This getter then throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 1 is right only because this call returns no ticket.
            Return CType(Me.results(1),Respuesta)
        End Get
    End Property
End Class
