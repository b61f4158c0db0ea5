' Defines the callback delegates and event-argument types that hand the outcome of asynchronous
' web service operations to subscribers. Each operation pairs a delegate, which takes a sender and
' an argument object, with its own AsyncCompletedEventArgs subclass. That subclass keeps the raw
' Object array given to its Friend constructor and exposes each slot as a typed read-only
' property. Every property first calls RaiseExceptionIfNecessary, so reading a result after a
' failed or cancelled call throws instead of returning data. The slot each property reads is
' fixed, so whoever builds the array must put the values in that same order.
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
''' A handler with this signature receives ColEventosCompletedEventArgs. Before reading any property
''' it should check e.Error and e.Cancelled, because the getters throw in either case.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColEventosCompletedEventHandler(ByVal sender As Object, ByVal e As ColEventosCompletedEventArgs)

''' <summary>
''' Wraps a three-slot result array: a DataSet at 0, an IDTicket at 1 and a Respuesta at 2.
''' DebuggerStepThrough makes the debugger step over these members, and DesignerCategory("code")
''' makes the IDE open the class as code rather than in a designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColEventosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Keeps the array reference as passed, with no copy, so later writes to the caller's array
    ''' show through the properties.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Friend limits construction to this assembly. The base constructor stores exception,
    ''' cancelled and userState, which back Error, Cancelled and UserState. UserState comes back
    ''' unchanged, which lets a caller tell overlapping calls apart.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when the
            ' call failed, or an InvalidOperationException when it was cancelled. The array is
            ' touched only after that check, so a failed call whose array is Nothing never reaches
            ' the index.
            Me.RaiseExceptionIfNecessary
            ' CType on an Object slot returns Nothing for Nothing and throws InvalidCastException
            ' if slot 0 holds something that is not a DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property

    Public ReadOnly Property ptTicket() As IDTicket
        Get
            ' Slot 1 must exist: an array with fewer than two elements makes this getter throw
            ' IndexOutOfRangeException rather than return Nothing.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property

    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            ' Slot 2 is the highest index this class reads, so all three getters succeed only when
            ' the array has at least three elements.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' A separate delegate type from the ColEventos one, even though the payload matches, so a handler
''' written for one cannot be attached where the other is expected.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColEventosResCompletedEventHandler(ByVal sender As Object, ByVal e As ColEventosResCompletedEventArgs)

''' <summary>
''' Same layout as the ColEventos arguments: DataSet at 0, IDTicket at 1, Respuesta at 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColEventosResCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The reference is stored without validation. A Nothing array goes unnoticed here and only
        ' fails later, when a getter indexes it after a successful completion.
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
            ' The error and cancellation checks come before the cast, so a cancelled call throws
            ' InvalidOperationException here even if slot 1 was filled.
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
''' Delegate for the RegistraEventos completion. Its argument object carries a Respuesta as the main
''' result instead of a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub RegistraEventosCompletedEventHandler(ByVal sender As Object, ByVal e As RegistraEventosCompletedEventArgs)

''' <summary>
''' Two slots only: the Respuesta at 0 and the IDTicket at 1. A two-element array is enough, and any
''' extra elements are never read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RegistraEventosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Result returns the Respuesta because it occupies slot 0. Other classes here expose the same
    ''' type as pRespuesta at a later slot.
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
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ObtenerMenuCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerMenuCompletedEventArgs)

''' <summary>
''' Single-slot wrapper. Only Result reads the array, so a one-element array holding a DataSet is
''' enough.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerMenuCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' With a one-slot layout, an empty array still throws IndexOutOfRangeException here
            ' once the error and cancellation checks pass.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ObtenerSubMenuCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerSubMenuCompletedEventArgs)

''' <summary>
''' Same single DataSet slot as the ObtenerMenu arguments. Keeping a separate type lets each
''' operation have its own completion event signature.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerSubMenuCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 comes back as Nothing, so a handler must null-check Result before
            ' using its tables.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ObtenerTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerTemplateCompletedEventArgs)

''' <summary>
''' Carries one DataSet at slot 0 and no ticket or Respuesta, so failures surface only through Error
''' and the exception the getter raises.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerTemplateCompletedEventArgs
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
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ObtenerElementosComboEstCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerElementosComboEstCompletedEventArgs)

''' <summary>
''' One-slot DataSet wrapper. No extra values are exposed, so the caller's input parameters do not
''' come back through this object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerElementosComboEstCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' An object of another type in slot 0 fails the CType with InvalidCastException, not
            ' with the TargetInvocationException used for a failed call.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ObtenerElementosComboDinCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerElementosComboDinCompletedEventArgs)

''' <summary>
''' Same one-slot DataSet shape as the ObtenerElementosComboEst arguments, but a distinct type, so
''' the two completion events cannot share a typed handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerElementosComboDinCompletedEventArgs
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
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub EjecutaSPCondicionalCompletedEventHandler(ByVal sender As Object, ByVal e As EjecutaSPCondicionalCompletedEventArgs)

''' <summary>
''' Single DataSet slot. Like the other one-slot classes, a cancelled call makes Result throw
''' instead of returning partial data.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class EjecutaSPCondicionalCompletedEventArgs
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
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColProyectosMegaCompletedEventHandler(ByVal sender As Object, ByVal e As ColProyectosMegaCompletedEventArgs)

''' <summary>
''' Two slots: a DataSet at 0 and a Respuesta at 1. With no IDTicket, pRespuesta sits one position
''' earlier than in the three-slot classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColProyectosMegaCompletedEventArgs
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

    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' Reads slot 1 here, whereas three-slot classes read their Respuesta from slot 2.
            ' Building this array in the three-slot order would make the cast fail on an IDTicket.
            Return CType(Me.results(1),Respuesta)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColProyectosMega1CompletedEventHandler(ByVal sender As Object, ByVal e As ColProyectosMega1CompletedEventArgs)

''' <summary>
''' Three slots in the ColEventos order (DataSet, IDTicket, Respuesta). The ticket property is named
''' ticket instead of ptTicket, so code shared with other argument types must use that name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColProyectosMega1CompletedEventArgs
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

    ''' <summary>
    ''' Same slot and type as the ptTicket properties elsewhere; only the name differs.
    ''' </summary>
    Public ReadOnly Property ticket() As IDTicket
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
Public Delegate Sub ObtenerCadenaConexionCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerCadenaConexionCompletedEventArgs)

''' <summary>
''' Two slots: a String at 0 and a Respuesta at 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerCadenaConexionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' CType from Object to String follows VB conversion rules: a boxed number becomes its
            ' text, for example 42 becomes "42", Nothing stays Nothing, and an arbitrary object
            ' throws InvalidCastException.
            Return CType(Me.results(0),String)
        End Get
    End Property

    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Respuesta)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ObtenerCadenaConexionDSNCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerCadenaConexionDSNCompletedEventArgs)

''' <summary>
''' Has no Result property. Slot 0 holds the Respuesta, slot 1 sDSN and slot 2 strUsrPwd, so unlike
''' most classes here the Respuesta comes first rather than last.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerCadenaConexionDSNCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' Respuesta is read from slot 0. Putting a String there, as the ObtenerCadenaConexion
            ' layout does, would make this cast throw.
            Return CType(Me.results(0),Respuesta)
        End Get
    End Property

    Public ReadOnly Property sDSN() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' For a three-element array {Respuesta, "A", "B"}, sDSN returns "A" and strUsrPwd
            ' returns "B". Swapping the two strings in the array swaps the properties silently,
            ' since both are Strings.
            Return CType(Me.results(1),String)
        End Get
    End Property

    Public ReadOnly Property strUsrPwd() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ABC_AppProyCompletedEventHandler(ByVal sender As Object, ByVal e As ABC_AppProyCompletedEventArgs)

''' <summary>
''' Four slots: an Integer at 0, an IDTicket at 1, an AppProy at 2 and a Respuesta at 3. The array
''' needs four elements for every getter to succeed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ABC_AppProyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Converting Object to Integer gives 0 when slot 0 is Nothing, so 0 cannot distinguish
            ' a missing value from a real zero. A boxed 7 returns 7, and a boxed Long above
            ' Integer.MaxValue throws OverflowException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property

    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property

    Public ReadOnly Property pAppProy() As AppProy
        Get
            Me.RaiseExceptionIfNecessary
            ' The AppProy sits at slot 2 here, between the ticket and the Respuesta.
            Return CType(Me.results(2),AppProy)
        End Get
    End Property

    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3 is the last one. A three-element array makes only this getter fail, with
            ' IndexOutOfRangeException.
            Return CType(Me.results(3),Respuesta)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub CargaAppProyCompletedEventHandler(ByVal sender As Object, ByVal e As CargaAppProyCompletedEventArgs)

''' <summary>
''' Three slots, with an AppProy as Result at 0, then the IDTicket and the Respuesta. The AppProy
''' that ABC_AppProy arguments expose at slot 2 sits at slot 0 here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CargaAppProyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As AppProy
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 returns Nothing rather than an empty AppProy, so callers must test
            ' it before reading members.
            Return CType(Me.results(0),AppProy)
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
Public Delegate Sub ColAppProyCompletedEventHandler(ByVal sender As Object, ByVal e As ColAppProyCompletedEventArgs)

''' <summary>
''' Standard three-slot layout: DataSet, IDTicket, Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColAppProyCompletedEventArgs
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
            ' The Respuesta is read independently of Result, so a handler can inspect it even when
            ' the DataSet in slot 0 is Nothing, provided the call neither failed nor was
            ' cancelled.
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColAppProyTipoCompletedEventHandler(ByVal sender As Object, ByVal e As ColAppProyTipoCompletedEventArgs)

''' <summary>
''' Single DataSet slot, with no ticket or Respuesta returned.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColAppProyTipoCompletedEventArgs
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
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColBusAppProyCompletedEventHandler(ByVal sender As Object, ByVal e As ColBusAppProyCompletedEventArgs)

''' <summary>
''' Four slots: a DataSet at 0, the Integers pnProy at 1 and pnApp at 2, and a Respuesta at 3.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColBusAppProyCompletedEventArgs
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

    Public ReadOnly Property pnProy() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Integer conversion of slot 1: Nothing gives 0, and a numeric string such as "15"
            ' converts to 15 under VB rules.
            Return CType(Me.results(1),Integer)
        End Get
    End Property

    Public ReadOnly Property pnApp() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Reads slot 2. Because pnProy and pnApp are both Integers, an array built with them
            ' swapped returns wrong values without any cast error.
            Return CType(Me.results(2),Integer)
        End Get
    End Property

    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' The Respuesta here is at slot 3, one position later than in the three-slot classes,
            ' because of the two Integer slots.
            Return CType(Me.results(3),Respuesta)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColResponsableAdministrarCompletedEventHandler(ByVal sender As Object, ByVal e As ColResponsableAdministrarCompletedEventArgs)

''' <summary>
''' Standard three-slot layout: DataSet, IDTicket, Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColResponsableAdministrarCompletedEventArgs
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
Public Delegate Sub ValidaUsrForaneoCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaUsrForaneoCompletedEventArgs)

''' <summary>
''' One String slot. Only Result reads the array, so no ticket or Respuesta comes back with this
''' completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ValidaUsrForaneoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 returns Nothing rather than an empty string, so callers comparing
            ' the value should allow for both.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ValidaUsrForaneoIPCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaUsrForaneoIPCompletedEventArgs)

''' <summary>
''' Same single-String layout as the ValidaUsrForaneo arguments, under its own type so each
''' completion event has a distinct handler signature.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ValidaUsrForaneoIPCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColDynamicUsrCompletedEventHandler(ByVal sender As Object, ByVal e As ColDynamicUsrCompletedEventArgs)

''' <summary>
''' Three slots: DataSet, IDTicket, Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColDynamicUsrCompletedEventArgs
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
            ' The IDTicket is cast straight from slot 1. Any other object type there throws
            ' InvalidCastException once the failure checks pass.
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
Public Delegate Sub ColIdentificador_sistemaCompletedEventHandler(ByVal sender As Object, ByVal e As ColIdentificador_sistemaCompletedEventArgs)

''' <summary>
''' Three slots in the usual order: DataSet at 0, IDTicket at 1, Respuesta at 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColIdentificador_sistemaCompletedEventArgs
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
Public Delegate Sub Genera_ArchivoCompletedEventHandler(ByVal sender As Object, ByVal e As Genera_ArchivoCompletedEventArgs)

''' <summary>
''' Result is a DataSet, not a file or a path; the operation's output comes back as tables at slot
''' 0, with the ticket and Respuesta after it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Genera_ArchivoCompletedEventArgs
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
Public Delegate Sub ColDynamicUsrDataCompletedEventHandler(ByVal sender As Object, ByVal e As ColDynamicUsrDataCompletedEventArgs)

''' <summary>
''' Same three-slot layout as the ColDynamicUsr arguments, but a separate type, so the two
''' completion events do not share a typed handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColDynamicUsrDataCompletedEventArgs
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
Public Delegate Sub GeneraNombreArchivoCompletedEventHandler(ByVal sender As Object, ByVal e As GeneraNombreArchivoCompletedEventArgs)

''' <summary>
''' One String slot, read only by Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GeneraNombreArchivoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Converting from Object to String: a boxed value other than a String is turned into
            ' text, for example an Integer 3 becomes "3", rather than rejected.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub BuscaXNombreTablaCompletedEventHandler(ByVal sender As Object, ByVal e As BuscaXNombreTablaCompletedEventArgs)

''' <summary>
''' Three slots: DataSet, IDTicket, Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class BuscaXNombreTablaCompletedEventArgs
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
Public Delegate Sub RptAdminPerfilPermisosCompletedEventHandler(ByVal sender As Object, ByVal e As RptAdminPerfilPermisosCompletedEventArgs)

''' <summary>
''' Standard three-slot layout, with the report data as a DataSet at slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RptAdminPerfilPermisosCompletedEventArgs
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
Public Delegate Sub RptAdminUsrXGrupoCompletedEventHandler(ByVal sender As Object, ByVal e As RptAdminUsrXGrupoCompletedEventArgs)

''' <summary>
''' Same DataSet, IDTicket, Respuesta order as the other report arguments in this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RptAdminUsrXGrupoCompletedEventArgs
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
Public Delegate Sub RptAdminUsrXPerfilCompletedEventHandler(ByVal sender As Object, ByVal e As RptAdminUsrXPerfilCompletedEventArgs)

''' <summary>
''' Three slots in the usual order. Reading any property on a failed call throws
''' TargetInvocationException, whose InnerException is the original Error.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RptAdminUsrXPerfilCompletedEventArgs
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
Public Delegate Sub CambiarUltLoginCompletedEventHandler(ByVal sender As Object, ByVal e As CambiarUltLoginCompletedEventArgs)

''' <summary>
''' Returns a DataSet at slot 0 along with the ticket and Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CambiarUltLoginCompletedEventArgs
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
Public Delegate Sub RegistraAccesoConsultasCompletedEventHandler(ByVal sender As Object, ByVal e As RegistraAccesoConsultasCompletedEventArgs)

''' <summary>
''' Three slots, with a Boolean at 0 in place of the DataSet, followed by the IDTicket and the
''' Respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RegistraAccesoConsultasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Converting Object to Boolean under VB rules gives False for Nothing and True for any
            ' nonzero boxed number. The string "True" parses, while a non-Boolean string throws
            ' InvalidCastException.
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
Public Delegate Sub RegistraAccesoDigitalizacionCompletedEventHandler(ByVal sender As Object, ByVal e As RegistraAccesoDigitalizacionCompletedEventArgs)

''' <summary>
''' Same Boolean, IDTicket, Respuesta layout as the RegistraAccesoConsultas arguments.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RegistraAccesoDigitalizacionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' A False here can mean either an explicit False or a Nothing slot, since both convert
            ' to False.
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
