Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Any method taking an Object sender and a Get_Tipos_DocCompletedEventArgs can be attached. The
''' second parameter is strongly typed, so the handler reads Result, ptTicket and pRespuesta
''' directly without casting them itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Get_Tipos_DocCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Tipos_DocCompletedEventArgs)

''' <summary>
''' Wraps the reply to the asynchronous Get_Tipos_Doc call. The properties read results as slot
''' 0 the DataSet, slot 1 the ticket and slot 2 the status reply, so whatever builds the array
''' must fill it in that order. An array shorter than three ends in an IndexOutOfRangeException
''' on the last getter.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Get_Tipos_DocCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Every getter checks the completion state before indexing this array, so a failed or
    ''' cancelled call raises its own error rather than an index or null-reference fault.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only this assembly can create these. The exception and cancelled flags go to
    ''' the base class, which decides whether the getters may read results at all.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error, Cancelled and UserState are fixed once the base constructor runs, and nothing in
        ' this class changes them afterwards. The userState argument comes back through UserState
        ' exactly as passed in. That lets one handler tell apart several calls that share it and
        ' are running at the same time.
        MyBase.New(exception, cancelled, userState)
        ' The array is kept by reference, not copied, so changes made to it after construction
        ' show through the properties.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result is the only getter here that returns a DataSet. It shares the same guard as ptTicket
    ''' and pRespuesta, so after a failed call reading any of the three throws the same exception.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before the array is touched. A recorded error comes back wrapped in a
            ' TargetInvocationException, and a cancelled call raises an
            ' InvalidOperationException. If the indexing below ran first, those would be
            ' replaced by index or null-reference errors whenever results is empty or Nothing.
            Me.RaiseExceptionIfNecessary
            ' A slot of any other type fails here with an InvalidCastException, while a
            ' Nothing slot comes back as Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    ''' <summary>
    ''' On a failed or cancelled call this getter throws even when slot 1 happens to hold a ticket.
    ''' A handler that wants to inspect the failure has to read Error and Cancelled instead of the
    ''' properties.
    ''' </summary>
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            ' If the base class recorded both an exception and cancellation, the exception is
            ' checked first. The TargetInvocationException is the one raised, with the recorded
            ' exception as its InnerException.
            Me.RaiseExceptionIfNecessary
            ' The ticket follows the return value, so it is at slot 1 here but at slot 0 in
            ' classes without a return value.
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    ''' <summary>
    ''' pRespuesta reads the last of the three slots. Given a two-element array, Result and ptTicket
    ''' still read fine and only this getter fails with an IndexOutOfRangeException.
    ''' </summary>
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing in slot 2 comes back as Nothing without error, so a caller must check the
            ' reply for Nothing before reading its members.
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' The handler shape matches every other delegate in this file. Only the event-args type differs,
''' and that type decides which typed properties the handler can reach.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ABC_CFGCBEDigCompletedEventHandler(ByVal sender As Object, ByVal e As ABC_CFGCBEDigCompletedEventArgs)

''' <summary>
''' There is no return value here, so the slots are 0 the ticket and 1 the status reply. Both
''' getters throw if the call failed or was cancelled.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ABC_CFGCBEDigCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two slots are expected here. An array of length 1 lets ptTicket work and makes pRespuesta
    ''' throw an IndexOutOfRangeException. A Nothing array makes either getter throw a
    ''' NullReferenceException once the completion check has passed.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The exception and cancelled values are stored by the base class, not here. This constructor
    ''' adds only the results array to what the base keeps.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base is built before the array is stored, so Error and Cancelled are already set
        ' when the assignment below runs.
        MyBase.New(exception, cancelled, userState)
        ' Only this assignment writes the field, and no member replaces it later. The array's
        ' elements can still change through any other reference to the same array.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Slot 0 is the ticket here, not slot 1 as in the DataSet classes, because this call has no
    ''' return value ahead of it.
    ''' </summary>
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            ' The guard runs on every read, not once. Reading ptTicket twice on a failed call
            ' throws twice, and a try block around one read does not cover a later one.
            Me.RaiseExceptionIfNecessary
            ' Anything in slot 0 that is not an IDTicket, such as a Respuesta placed there by
            ' mistake, fails this cast with an InvalidCastException rather than returning a wrong
            ' object.
            Return CType(Me.results(0),IDTicket)
        End Get
    End Property
    
    ''' <summary>
    ''' The reply is read from slot 1, directly after the ticket, since there is no leading return
    ''' value.
    ''' </summary>
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            ' Cancellation surfaces here as an InvalidOperationException. A recorded error
            ' surfaces as a TargetInvocationException wrapping it, so callers catching one type do
            ' not catch the other.
            Me.RaiseExceptionIfNecessary
            ' A Nothing in slot 1 is returned as Nothing, so the caller must check for it before
            ' reading the reply.
            Return CType(Me.results(1),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Attach a handler with this signature to receive a Get_Tipo_StreamCompletedEventArgs. The typed
''' argument gives the DataSet, ticket and reply without casting.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub Get_Tipo_StreamCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Tipo_StreamCompletedEventArgs)

''' <summary>
''' Same three-slot layout as Get_Tipos_Doc: 0 the DataSet, 1 the ticket, 2 the status reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Get_Tipo_StreamCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same three-slot rule as Get_Tipos_Doc. A two-element array fails only on pRespuesta, and a
    ''' one-element array fails on both ptTicket and pRespuesta.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState is handed to the base unchanged and read back through UserState. It is never
    ''' stored in results, so it does not shift any slot index.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A successful call with a Nothing DataSet in slot 0 returns Nothing. Callers should test for
    ''' Nothing before reading Tables.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            ' The completion check comes before the index, so a cancelled call raises an
            ' InvalidOperationException even if the array is Nothing.
            Me.RaiseExceptionIfNecessary
            ' Index 1 holds the ticket because slot 0 is taken by the DataSet return value.
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            ' Reading pRespuesta on a cancelled call throws here, so the handler never sees a
            ' partial reply.
            Me.RaiseExceptionIfNecessary
            ' Slot 2 is the last of three. An array of exactly three elements is enough, and any
            ' extra elements are ignored.
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' The handler receives a CfgStreamXCB_ABCCompletedEventArgs, which exposes only the ticket and the
''' reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub CfgStreamXCB_ABCCompletedEventHandler(ByVal sender As Object, ByVal e As CfgStreamXCB_ABCCompletedEventArgs)

''' <summary>
''' There is no return value here: slot 0 is the ticket and slot 1 the status reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CfgStreamXCB_ABCCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two slots are expected, with the ticket first. No return value comes before them.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The cancelled flag given here governs whether both getters below throw. It cannot be changed
    ''' later, because the base class keeps it read-only.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The ticket is at slot 0, just as in ABC_CFGCBEDig. A handler written for one of these two
    ''' classes can use the same indices for the other.
    ''' </summary>
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing in slot 0 is returned as Nothing. A successful call does not by itself
            ' guarantee a ticket is present.
            Return CType(Me.results(0),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            ' This check repeats per getter. Catching the exception from ptTicket does not stop
            ' pRespuesta from throwing again.
            Me.RaiseExceptionIfNecessary
            ' The reply at slot 1 is cast to Respuesta. An element of another type fails with an
            ' InvalidCastException.
            Return CType(Me.results(1),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' Attach handlers of this shape to receive a DatosIdentidadUsrSPCompletedEventArgs, whose Result
''' is an IdentidadUsr record.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub DatosIdentidadUsrSPCompletedEventHandler(ByVal sender As Object, ByVal e As DatosIdentidadUsrSPCompletedEventArgs)

''' <summary>
''' Slot 0 is an IdentidadUsr record rather than a DataSet, followed by 1 the ticket and 2 the
''' status reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DatosIdentidadUsrSPCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots: the IdentidadUsr return value, then the ticket, then the reply. The indices
    ''' match the DataSet classes even though the Result type differs.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' As elsewhere, the base class decides from exception and cancelled whether the typed getters
    ''' may read this array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result returns IdentidadUsr, not DataSet. Code copied from a DataSet handler will not
    ''' compile against this property without changing the variable type.
    ''' </summary>
    Public ReadOnly Property Result() As IdentidadUsr
        Get
            Me.RaiseExceptionIfNecessary
            ' A slot holding a DataSet instead of an IdentidadUsr fails here with an
            ' InvalidCastException.
            Return CType(Me.results(0),IdentidadUsr)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            ' The ticket follows the IdentidadUsr value, so it is at index 1.
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 2 is the last slot. An array of length 2 makes only this getter fail.
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' The handler receives an ObtenLoginAsCompletedEventArgs, where the ticket is the Result rather
''' than a separate property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ObtenLoginAsCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenLoginAsCompletedEventArgs)

''' <summary>
''' The ticket is the return value at slot 0, and slot 1 is the status reply. There is no
''' separate ticket output.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenLoginAsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two slots: the returned ticket, then the reply.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The exception passed here decides whether Result throws, even when slot 0 holds a ticket.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The ticket comes through Result here, so a handler expecting a ptTicket property will not
    ''' find one on this class.
    ''' </summary>
    Public ReadOnly Property Result() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing in slot 0 comes back as Nothing. Check for Nothing before using the
            ' ticket.
            Return CType(Me.results(0),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' The reply is at slot 1 and is exposed as pRespuesta, unlike AsLogin, which names it
            ' respuesta.
            Return CType(Me.results(1),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' The handler receives an AsLoginCompletedEventArgs. The reply there is read through respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub AsLoginCompletedEventHandler(ByVal sender As Object, ByVal e As AsLoginCompletedEventArgs)

''' <summary>
''' Slot 0 is the returned ticket and slot 1 the reply. The reply property is spelled respuesta
''' here, not pRespuesta, and callers must use that name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AsLoginCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two slots: the returned ticket at 0 and the reply at 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            ' Same index and cast as ObtenLoginAs. An element that is not an IDTicket throws an
            ' InvalidCastException.
            Return CType(Me.results(0),IDTicket)
        End Get
    End Property
    
    ''' <summary>
    ''' Despite the lower-case name, this reads the same slot 1 as pRespuesta does in classes with
    ''' two slots.
    ''' </summary>
    Public ReadOnly Property respuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' The handler receives an ASLoginCustomCompletedEventArgs, laid out like AsLogin.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ASLoginCustomCompletedEventHandler(ByVal sender As Object, ByVal e As ASLoginCustomCompletedEventArgs)

''' <summary>
''' Same layout and property names as AsLogin: 0 the ticket, 1 the reply read through respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ASLoginCustomCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two slots are expected, ticket then reply. A shorter array fails on respuesta with an
    ''' IndexOutOfRangeException.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            ' A cancelled call throws an InvalidOperationException before this index is touched.
            Return CType(Me.results(0),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property respuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' The reply sits at slot 1 and is read through respuesta, matching AsLogin rather than
            ' ObtenLoginAs.
            Return CType(Me.results(1),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' The handler receives an ASLoginCustom1CompletedEventArgs, whose members match ASLoginCustom one
''' for one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ASLoginCustom1CompletedEventHandler(ByVal sender As Object, ByVal e As ASLoginCustom1CompletedEventArgs)

''' <summary>
''' Same layout and property names as AsLogin: 0 the ticket, 1 the reply read through respuesta.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ASLoginCustom1CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two slots: ticket at 0, reply at 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast fails with an InvalidCastException when slot 0 holds anything but an
            ' IDTicket or Nothing.
            Return CType(Me.results(0),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property respuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' This is the same read as in ASLoginCustom, so a handler body written for one class
            ' works for the other with only the parameter type changed.
            Return CType(Me.results(1),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' The handler receives a GetLoginMetadataCompletedEventArgs, which carries an array of Metadatos
''' and a reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetLoginMetadataCompletedEventHandler(ByVal sender As Object, ByVal e As GetLoginMetadataCompletedEventArgs)

''' <summary>
''' Slot 0 holds an array of Metadatos and slot 1 the reply, read through respuesta. This class
''' exposes no ticket.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetLoginMetadataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two slots: the Metadatos array at 0 and the reply at 1. No ticket occupies a slot here.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base class keeps exception and cancelled, and both getters check them before reading
    ''' this array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The cast hands back the array stored in results, not a copy, so edits to its elements
    ''' are seen by later reads.
    ''' </summary>
    Public ReadOnly Property meta() As Metadatos()
        Get
            ' The completion check comes first, so a failed call throws before the cast is
            ' attempted.
            Me.RaiseExceptionIfNecessary
            ' The result can be Nothing or an empty array, and these are different cases. For
            ' example, an empty array gives meta.Length of 0, while Nothing makes meta.Length
            ' throw a NullReferenceException. Check both before indexing meta(0).
            Return CType(Me.results(0),Metadatos())
        End Get
    End Property
    
    Public ReadOnly Property respuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' The reply is at slot 1, right after the Metadatos array, and is read through
            ' respuesta.
            Return CType(Me.results(1),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' The handler receives a ProyectoIncidenciasGetCompletedEventArgs with the standard DataSet,
''' ticket and reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ProyectoIncidenciasGetCompletedEventHandler(ByVal sender As Object, ByVal e As ProyectoIncidenciasGetCompletedEventArgs)

''' <summary>
''' Slots: 0 the DataSet, 1 the ticket, 2 the status reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ProyectoIncidenciasGetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is the DataSet, slot 1 the ticket and slot 2 the reply. Fewer than three elements
    ''' breaks the later getters.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing DataSet after a successful call returns Nothing, so test it before reading
            ' Tables.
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
''' The handler receives a GetCerKeyCompletedEventArgs, laid out like the other DataSet classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetCerKeyCompletedEventHandler(ByVal sender As Object, ByVal e As GetCerKeyCompletedEventArgs)

''' <summary>
''' Slots: 0 the DataSet, 1 the ticket, 2 the status reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCerKeyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same three-slot order as ProyectoIncidenciasGet.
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
            ' The ticket is at index 1, after the DataSet.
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
''' The handler receives a GetJerarquiaGrupoAgenteCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetJerarquiaGrupoAgenteCompletedEventHandler(ByVal sender As Object, ByVal e As GetJerarquiaGrupoAgenteCompletedEventArgs)

''' <summary>
''' Slots: 0 the DataSet, 1 the ticket, 2 the status reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetJerarquiaGrupoAgenteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots in the usual DataSet, ticket, reply order.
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
            ' A failed call throws here before slot 2 is read.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' The handler receives a GetCerKeyXGrupoCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetCerKeyXGrupoCompletedEventHandler(ByVal sender As Object, ByVal e As GetCerKeyXGrupoCompletedEventArgs)

''' <summary>
''' Slots: 0 the DataSet, 1 the ticket, 2 the status reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCerKeyXGrupoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots, with the DataSet first.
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
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' The handler receives a SetCertKeyXGrupoCompletedEventArgs. Its Result is still read as a
''' DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub SetCertKeyXGrupoCompletedEventHandler(ByVal sender As Object, ByVal e As SetCertKeyXGrupoCompletedEventArgs)

''' <summary>
''' Slots: 0 the DataSet, 1 the ticket, 2 the status reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetCertKeyXGrupoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots: DataSet, ticket, reply.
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
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' The handler receives a CertKeyABCCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub CertKeyABCCompletedEventHandler(ByVal sender As Object, ByVal e As CertKeyABCCompletedEventArgs)

''' <summary>
''' Slots: 0 the DataSet, 1 the ticket, 2 the status reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CertKeyABCCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots in the same order as the other DataSet classes.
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
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' The handler receives a DeleteAgenteXCertCompletedEventArgs, which also returns a DataSet first.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub DeleteAgenteXCertCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteAgenteXCertCompletedEventArgs)

''' <summary>
''' Slots: 0 the DataSet, 1 the ticket, 2 the status reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteAgenteXCertCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots: DataSet, ticket, reply.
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
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' The handler receives an AgenteABCCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub AgenteABCCompletedEventHandler(ByVal sender As Object, ByVal e As AgenteABCCompletedEventArgs)

''' <summary>
''' Slots: 0 the DataSet, 1 the ticket, 2 the status reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AgenteABCCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots in DataSet, ticket, reply order.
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
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' The handler receives a GetAgenteCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetAgenteCompletedEventHandler(ByVal sender As Object, ByVal e As GetAgenteCompletedEventArgs)

''' <summary>
''' Slots: 0 the DataSet, 1 the ticket, 2 the status reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetAgenteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots, with the reply last at index 2.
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
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' The handler receives an AGENTEGRUPOABCCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub AGENTEGRUPOABCCompletedEventHandler(ByVal sender As Object, ByVal e As AGENTEGRUPOABCCompletedEventArgs)

''' <summary>
''' Slots: 0 the DataSet, 1 the ticket, 2 the status reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AGENTEGRUPOABCCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots: DataSet, ticket, reply.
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
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' The handler receives a SetAgenteXGrupoCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub SetAgenteXGrupoCompletedEventHandler(ByVal sender As Object, ByVal e As SetAgenteXGrupoCompletedEventArgs)

''' <summary>
''' Slots: 0 the DataSet, 1 the ticket, 2 the status reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetAgenteXGrupoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots, DataSet first.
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
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' The handler receives a GetAgenteXGrupoCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetAgenteXGrupoCompletedEventHandler(ByVal sender As Object, ByVal e As GetAgenteXGrupoCompletedEventArgs)

''' <summary>
''' Slots: 0 the DataSet, 1 the ticket, 2 the status reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetAgenteXGrupoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots in the usual order.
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
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' The handler receives a GetAllCertsXSelectionCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub GetAllCertsXSelectionCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllCertsXSelectionCompletedEventArgs)

''' <summary>
''' Slots: 0 the DataSet, 1 the ticket, 2 the status reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetAllCertsXSelectionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots: DataSet, ticket, reply.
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
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' The handler receives a ColDomCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ColDomCompletedEventHandler(ByVal sender As Object, ByVal e As ColDomCompletedEventArgs)

''' <summary>
''' Slots: 0 the DataSet, 1 the ticket, 2 the status reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ColDomCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three slots, with the ticket at index 1.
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
            Return CType(Me.results(2),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' The handler receives an ABC_DomicilioCompletedEventArgs, which has an Integer Result and a
''' Domicilio record.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ABC_DomicilioCompletedEventHandler(ByVal sender As Object, ByVal e As ABC_DomicilioCompletedEventArgs)

''' <summary>
''' There are four slots here: 0 the Integer result, 1 the ticket, 2 the Domicilio record, 3 the
''' status reply. Because the reply moves to slot 3, indices from the three-slot classes do not
''' carry over.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ABC_DomicilioCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Four slots are expected. An array of length 3 lets the first three getters work and makes
    ''' pRespuesta throw an IndexOutOfRangeException.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result is a value type, so it can never be Nothing to the caller. The only way to see a
    ''' failure is through the exception thrown by the guard, or through Error and Cancelled.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' If slot 0 holds Nothing, CType returns 0 instead of throwing. A zero result
            ' therefore cannot be told apart from a missing one.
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
    ''' The Domicilio record sits between the ticket and the reply, at index 2.
    ''' </summary>
    Public ReadOnly Property pDomicilio() As Domicilio
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing in slot 2 returns Nothing, so test it before reading its fields.
            Return CType(Me.results(2),Domicilio)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 3, not 2, because the Domicilio record takes slot 2.
            Return CType(Me.results(3),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' The handler receives an ABC_DynamicUsrCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ABC_DynamicUsrCompletedEventHandler(ByVal sender As Object, ByVal e As ABC_DynamicUsrCompletedEventArgs)

''' <summary>
''' Four slots: 0 the Integer result, 1 the ticket, 2 the DynamicUsr record, 3 the status reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ABC_DynamicUsrCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Four slots: Integer, ticket, DynamicUsr record, reply.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' With Option Strict Off, this CType on an Object converts rather than only unboxing. A boxed
    ''' 7 gives 7, the string "15" gives 15, and True gives -1. A Double of 2.5 rounds to even and
    ''' gives 2. A Long above Integer.MaxValue throws an OverflowException.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing in slot 0 converts to 0 here as well.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pDynamicUsr() As DynamicUsr
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 is the DynamicUsr record. An element of another type fails the cast with an
            ' InvalidCastException.
            Return CType(Me.results(2),DynamicUsr)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' The reply is read from slot 3, the last of four.
            Return CType(Me.results(3),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' The handler receives an ABC_Identificador_sistemaCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ABC_Identificador_sistemaCompletedEventHandler(ByVal sender As Object, ByVal e As ABC_Identificador_sistemaCompletedEventArgs)

''' <summary>
''' Four slots: 0 the Integer result, 1 the ticket, 2 the Identificador_sistema record, 3 the
''' status reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ABC_Identificador_sistemaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Four slots: Integer, ticket, Identificador_sistema record, reply.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The same Object-to-Integer conversion applies here. A slot holding the text "abc" throws an
    ''' InvalidCastException rather than returning 0.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing in slot 0 converts to 0 here as well.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pIdentificador_sistema() As Identificador_sistema
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 2 holds the Identificador_sistema record, between the ticket and the reply.
            Return CType(Me.results(2),Identificador_sistema)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3 is read for the reply, so an array of length 3 fails only here.
            Return CType(Me.results(3),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' The handler receives an ABC_DynamicUsrDataCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ABC_DynamicUsrDataCompletedEventHandler(ByVal sender As Object, ByVal e As ABC_DynamicUsrDataCompletedEventArgs)

''' <summary>
''' Four slots: 0 the Integer result, 1 the ticket, 2 the DynamicUsrData record, 3 the status
''' reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ABC_DynamicUsrDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Four slots: Integer, ticket, DynamicUsrData record, reply.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Slot 0 goes through the same Integer conversion. A Double of 3.5 rounds to 4, because halves
    ''' go to the even neighbour.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing in slot 0 converts to 0 here as well.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pDynamicUsrData() As DynamicUsrData
        Get
            Me.RaiseExceptionIfNecessary
            ' The DynamicUsrData record is at slot 2. Nothing there is returned as Nothing.
            Return CType(Me.results(2),DynamicUsrData)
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
''' The handler receives a LoginCompletedEventArgs, with the ticket as Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub LoginCompletedEventHandler(ByVal sender As Object, ByVal e As LoginCompletedEventArgs)

''' <summary>
''' The ticket is the return value at slot 0, and slot 1 is the status reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class LoginCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two slots: the ticket at 0 and the reply at 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            ' The ticket is returned through Result, so there is no ptTicket on this class.
            Return CType(Me.results(0),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' The reply is at slot 1 and is named pRespuesta here, not respuesta.
            Return CType(Me.results(1),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' The handler receives a LoginSinProyectoCompletedEventArgs, laid out like Login.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub LoginSinProyectoCompletedEventHandler(ByVal sender As Object, ByVal e As LoginSinProyectoCompletedEventArgs)

''' <summary>
''' The ticket is the return value at slot 0, and slot 1 is the status reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class LoginSinProyectoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two slots: the returned ticket, then the reply.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            ' An element other than an IDTicket or Nothing fails here with an
            ' InvalidCastException.
            Return CType(Me.results(0),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Respuesta)
        End Get
    End Property
End Class

''' <summary>
''' The handler receives a LogOffCompletedEventArgs, which carries only a ticket.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub LogOffCompletedEventHandler(ByVal sender As Object, ByVal e As LogOffCompletedEventArgs)

''' <summary>
''' This class has a single slot, the ticket. With no status reply, the only way to judge the
''' outcome is through Error and Cancelled, or by the ticket getter throwing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class LogOffCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot is expected. An empty array makes ptTicket throw an IndexOutOfRangeException, and
    ''' any elements after the first are ignored.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property ptTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is the only slot read. A Nothing there comes back as Nothing after a
            ' successful call.
            Return CType(Me.results(0),IDTicket)
        End Get
    End Property
End Class

''' <summary>
''' The handler receives an ActualizarTicketCompletedEventArgs, which exposes the ticket as pTicket.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
Public Delegate Sub ActualizarTicketCompletedEventHandler(ByVal sender As Object, ByVal e As ActualizarTicketCompletedEventArgs)

''' <summary>
''' Slot 0 is the ticket and slot 1 the status reply. The ticket property is spelled pTicket
''' here, not ptTicket.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ActualizarTicketCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two slots: the ticket at 0 and the reply at 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property pTicket() As IDTicket
        Get
            Me.RaiseExceptionIfNecessary
            ' The ticket is read from slot 0, as in the classes with no return value. Only the
            ' property name differs.
            Return CType(Me.results(0),IDTicket)
        End Get
    End Property
    
    Public ReadOnly Property pRespuesta() As Respuesta
        Get
            Me.RaiseExceptionIfNecessary
            ' The reply follows the ticket at slot 1. A one-element array fails here with an
            ' IndexOutOfRangeException.
            Return CType(Me.results(1),Respuesta)
        End Get
    End Property
End Class
