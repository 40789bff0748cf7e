Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace tr.com.efinans.earsivconnector
    
    ''' <summary>
    ''' Completion data for the asynchronous ePostaDurumSorgula call. The reply parts arrive as one
    ''' Object array in a fixed order, and each property reads one slot: 0 is Result, 1 is
    ''' outputEposta and 2 is the service status. DebuggerStepThrough makes the debugger step over
    ''' these getters, and DesignerCategory makes Visual Studio open the file as code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ePostaDurumSorgulaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Held as passed in, not copied. Arrays are references, so a later write by whoever filled
        ''' it changes what the properties return.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only this assembly builds instances. When exception is set or cancelled is
        ''' True, no property ever reads the array, because every getter throws first.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base keeps exception, cancelled and userState. RaiseExceptionIfNecessary reads
            ' the first two, and userState is exposed unchanged as UserState.
            MyBase.New(exception, cancelled, userState)
            ' Stores the reference with no length or null check. A Nothing array passes through
            ' here. It fails only later, as a NullReferenceException, when a getter runs on a call
            ' that neither failed nor was cancelled.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reads slot 0 only. For a three-entry reply {s0, s1, status}, Result returns s0 and never
        ''' touches slots 1 or 2. A reply of length 1 therefore still serves Result, even though the
        ''' other two getters on the same object would throw IndexOutOfRangeException.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' Runs before any slot is read. A cancelled call throws InvalidOperationException,
                ' and a failed one throws TargetInvocationException with the service error as
                ' InnerException. Without this check, a failed call whose array is Nothing or
                ' short would surface as a NullReferenceException or an IndexOutOfRangeException
                ' and hide the real fault.
                Me.RaiseExceptionIfNecessary
                ' CType from Object to String follows the Visual Basic conversion rules. A
                ' non-string slot is converted to text rather than rejected, and a Nothing slot
                ' yields Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 1 text. With a length-1 array on a successful call, the exception check passes and
        ''' this getter then throws IndexOutOfRangeException. Result on the same object still
        ''' returns normally.
        ''' </summary>
        Public ReadOnly Property outputEposta() As String
            Get
                ' Each getter repeats the check, so reading any property of a failed call throws,
                ' not just the first one read.
                Me.RaiseExceptionIfNecessary
                ' A boxed number in this slot comes back as its text, so 5 becomes "5". An index
                ' pointing at the wrong slot may therefore show up as odd text rather than as an
                ' error. An object that Visual Basic cannot turn into text throws
                ' InvalidCastException instead.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Bracketed because Return is a keyword. Here the service status sits last, at index 2. In
        ''' other classes it is at 0 or 1, so never assume one position across operations.
        ''' </summary>
        Public ReadOnly Property [return]() As earsivServiceResult
            Get
                ' Getting past this call means Error is Nothing and Cancelled is False. A handler
                ' that tests e.Error and e.Cancelled first never triggers the exceptions that the
                ' getters here throw, because each getter in every class below begins with this
                ' same check.
                Me.RaiseExceptionIfNecessary
                ' A slot holding anything other than an earsivServiceResult or Nothing throws
                ' InvalidCastException here.
                Return CType(Me.results(2),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same three-slot layout as ePostaDurumSorgula: Result at 0, outputEposta at 1 and the status
    ''' at 2. If the reply order changes, change the indexes with it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class servisSaglayicidanEpostaDurumSorgulaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Every getter succeeds only if the array has at least three entries. The getters fix
        ''' positions 0, 1 and 2 and match nothing by name, so the order of the array is the only
        ''' contract between the reply and these properties.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Accepts an array of any length. A short array is not caught here. It shows up only when
        ''' a getter indexes past its end: [return] on a two-entry array, for example, throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A reply of {Nothing, text, status} returns Nothing here without any exception. A Nothing
        ''' Result therefore does not by itself mean the call failed. Check Error, then read
        ''' [return] for the status.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Converted with the Visual Basic String rules. Boxed Integer 12 reads as "12",
                ' and an object with no string conversion throws InvalidCastException.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Independent of Result. Each getter does its own check and indexing, so outputEposta can
        ''' be read without reading Result first, and the order of reads makes no difference.
        ''' </summary>
        Public ReadOnly Property outputEposta() As String
            Get
                ' Repeated on purpose per getter. A handler that reads only outputEposta of a
                ' cancelled call still gets InvalidOperationException rather than stale or missing
                ' data.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        ''' <summary>
        ''' The status is at index 2, as in ePostaDurumSorgulaCompletedEventArgs. Each class keeps
        ''' its own getters, so changing the indexes in one class leaves the other unchanged.
        ''' </summary>
        Public ReadOnly Property [return]() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot returns Nothing. Code that reads members of the status must test
                ' it first, or it fails with NullReferenceException.
                Return CType(Me.results(2),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single-slot result. Only index 0 is read, so any further entries in the array are ignored.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class raporDurumSorgulaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' One entry is enough. With an empty array, Result on a successful call throws
        ''' IndexOutOfRangeException rather than returning Nothing.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The userState given here is exposed as UserState. When several of these calls are
        ''' outstanding at once, it is the only value on this object that tells their completions
        ''' apart.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The status object is the result here, and this class has no [return] property. Code
        ''' written against classes that pair a String Result with [return] therefore does not
        ''' compile against this one.
        ''' </summary>
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                ' On a failed call the service error is reachable only through Error. The status
                ' at slot 0 cannot be read once a fault is recorded.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is a String at 0 and the status is at 1. This is the reverse of the classes where the
    ''' status itself is Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class raporBolumListesiSorgulaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' At least two entries are needed: text at 0 and the status at 1. A one-entry reply still
        ''' answers Result but makes [return] throw IndexOutOfRangeException.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result is text here, not the status. Code that takes the status from Result, as
        ''' raporDurumSorgula allows, must read [return] on this class instead. The two properties
        ''' differ in type, so the compiler catches that mix-up.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Reads slot 1. If the reply put the status first, this cast would meet a String and throw
        ''' InvalidCastException.
        ''' </summary>
        Public ReadOnly Property [return]() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same two-slot layout as raporBolumListesiSorgula: a String at 0 and the status at 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class raporBolumListesiSorgulaWithInputCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same two-entry contract as raporBolumListesiSorgula, with text first. The two classes
        ''' share no code, so a change to the indexes in one must be repeated in the other by hand.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' With a reply of {Nothing, status}, Result returns Nothing while [return] still yields
        ''' the status. An absent text is therefore not an error by itself.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Throws first on a failed or cancelled call, so the status cannot be inspected after a
        ''' fault. The service error is available only through Error.
        ''' </summary>
        Public ReadOnly Property [return]() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The status is Result at index 0 and the section list follows at 1. This is the opposite
    ''' order from raporBolumListesiSorgula.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class raporBolumListesiDetayliSorgulaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' At least two entries: the status at 0 and the raporBolumDTO array at 1. A one-entry
        ''' reply still answers Result and makes output throw IndexOutOfRangeException.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result has type earsivServiceResult here, not String as in raporBolumListesiSorgula.
        ''' Swapping one of these classes for the other in handler code changes both what e.Result
        ''' holds and its type.
        ''' </summary>
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
        
        ''' <summary>
        ''' The cast needs the slot to be a raporBolumDTO array or Nothing. An Object array that
        ''' happens to hold DTOs still throws InvalidCastException. A Nothing slot returns Nothing,
        ''' so check for it before looping.
        ''' </summary>
        Public ReadOnly Property output() As raporBolumDTO()
            Get
                Me.RaiseExceptionIfNecessary
                ' An empty raporBolumDTO array in slot 1 comes back as a zero-length array that
                ' loops zero times, so only a Nothing slot needs the separate check. The stored
                ' array is returned itself, so editing its elements changes what later reads of
                ' output return.
                Return CType(Me.results(1),raporBolumDTO())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Only the status at index 0 is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class raporGonderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' One entry, the status. With an empty array, a successful call makes Result throw
        ''' IndexOutOfRangeException rather than return Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' This class has only Result. Nothing here reads past index 0, so any further reply entry
        ''' would need a new property with its own index.
        ''' </summary>
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Document first, status second. Result is the belge at 0, and the status is read through
    ''' [return] at 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class faturaSorgulaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' At least two entries: a belge at 0 and the status at 1. Result has type belge, so code
        ''' that treats e.Result as the status fails to compile rather than misbehaving at run time.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reads the document from slot 0. A slot holding anything other than a belge throws
        ''' InvalidCastException, which is the symptom to expect if the reply ever put the status
        ''' first.
        ''' </summary>
        Public ReadOnly Property Result() As belge
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),belge)
            End Get
        End Property
        
        ''' <summary>
        ''' Status at 1. Result and [return] check and index separately, so a reply of length 1
        ''' yields the belge and throws IndexOutOfRangeException only when [return] is read.
        ''' </summary>
        Public ReadOnly Property [return]() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Only the status at index 0 is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class raporBolumleriOlusturCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result is the status itself, so the outcome is read from Result alone. A Nothing slot
        ''' leaves it Nothing with no exception.
        ''' </summary>
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same belge-then-status layout as faturaSorgula.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class raporBolumAlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' At least two entries, belge then status, at the same positions as faturaSorgula. If the
        ''' reply order changes, every class sharing this layout needs the same change.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' No result is cached. Each read repeats the check and the cast against the stored array,
        ''' so a read made after the array is rewritten sees the new slot.
        ''' </summary>
        Public ReadOnly Property Result() As belge
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),belge)
            End Get
        End Property
        
        Public ReadOnly Property [return]() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Only the status at index 0 is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class raporBolumSilCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' A single-entry array {status} is all Result needs. An empty one throws
        ''' IndexOutOfRangeException after the check passes.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose only property, Result, casts slot 0 to earsivServiceResult. Failed or
    ''' cancelled calls throw from Result before the array is touched, and later reply entries are
    ''' never read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class raporBolumBilgisiAlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                ' A slot of any other type throws InvalidCastException here instead of returning
                ' Nothing.
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Only the status at index 0 is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class topluFaturaPaketDosyaGonderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result is the status. When several of these calls run together, pair it with UserState
        ''' to learn which call it belongs to.
        ''' </summary>
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same belge-then-status layout as faturaSorgula.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class topluFaturaPaketDosyasiSorgulaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reads slot 0 as a belge. A reply of {status, belge} in the reverse order would throw
        ''' InvalidCastException here rather than return a wrong object.
        ''' </summary>
        Public ReadOnly Property Result() As belge
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),belge)
            End Get
        End Property
        
        ''' <summary>
        ''' The status can be Nothing even on a successful call, if the reply left slot 1 empty.
        ''' Test it before reading its members.
        ''' </summary>
        Public ReadOnly Property [return]() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same belge-then-status layout as faturaSorgula.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class topluFaturaPaketSorgulaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each read repeats the check and the cast. Nothing is cached, so a read made after the
        ''' stored array is rewritten sees the new slot.
        ''' </summary>
        Public ReadOnly Property Result() As belge
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),belge)
            End Get
        End Property
        
        Public ReadOnly Property [return]() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                ' With a one-entry reply, this getter throws IndexOutOfRangeException while Result
                ' on the same object succeeds.
                Return CType(Me.results(1),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Only the status at index 0 is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class topluFaturaPaketOnaylaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Status only. A reply that carries more entries still exposes just this one.
        ''' </summary>
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Only the status at index 0 is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class kontorBilgisiGetirCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Only slot 0 is exposed. Values in later slots of the reply cannot be reached through
        ''' this class.
        ''' </summary>
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The preview document is Result at 0 and the status is at 1. This is the reverse of
    ''' faturaTaslakOnizleme, where the document is output at 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class faturaOnizlemeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result is a belge here but the status in faturaTaslakOnizleme. A handler moved between
        ''' the two operations must read the document from e.output and the status from e.Result
        ''' instead.
        ''' </summary>
        Public ReadOnly Property Result() As belge
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),belge)
            End Get
        End Property
        
        Public ReadOnly Property [return]() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 1. Against a reply laid out as {status, belge}, this cast meets a
                ' belge and throws InvalidCastException.
                Return CType(Me.results(1),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean answer only. There is no status slot to report why a check failed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class efaturaKullanicisiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' One entry holding a value that converts to Boolean. On a successful call, an empty array
        ''' makes Result throw IndexOutOfRangeException rather than return False.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Worked cases for the conversion below: boxed True gives True, boxed Integer 0 gives
        ''' False and 7 gives True, and the text "True" gives True. Text that is neither a Boolean
        ''' nor a number throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' CType to Boolean maps a Nothing slot to False, so a missing answer cannot be
                ' told apart from a negative one. A string slot is parsed as a Boolean rather than
                ' rejected.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data exposing one Boolean at index 0, read with the same Visual Basic conversion
    ''' rules as efaturaKullanicisi. A failed or cancelled call throws from Result instead of
    ''' yielding False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class efaturaKullanicisiKontrolCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same rule as efaturaKullanicisi: a Nothing slot reads as False.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' False here shows only that the call completed. It cannot tell whether the reply
                ' actually held an answer, because a Nothing or zero slot also converts to False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The user array is the only slot, and there is no service status to inspect.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class eFaturaKayitliKullaniciListeleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' One entry, the eFaturaKullanici array. On a successful call, an empty reply makes Result
        ''' throw IndexOutOfRangeException.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The cast needs an eFaturaKullanici array or Nothing. An Object array holding such items
        ''' throws InvalidCastException, and a zero-length array simply loops zero times.
        ''' </summary>
        Public ReadOnly Property Result() As eFaturaKullanici()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing, not an empty array, when the slot is Nothing. Callers must
                ' check for it before enumerating.
                Return CType(Me.results(0),eFaturaKullanici())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Status at 0 and the invoice list at 1. The portal variant below reads the same two slots.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class faturaListeSorgulaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' At least two entries: the status, then the faturaDTO array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                ' A one-entry reply answers this getter. Only output then throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
        
        ''' <summary>
        ''' Same exact-type rule as the raporBolumDTO list. The slot must be a faturaDTO array or
        ''' Nothing, or InvalidCastException is thrown.
        ''' </summary>
        Public ReadOnly Property output() As faturaDTO()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the stored array itself, not a copy. Sorting or editing it in a handler
                ' changes what later reads of output return.
                Return CType(Me.results(1),faturaDTO())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for faturaListeSorgulaPortal: the status at 0 and a faturaDTO array at 1,
    ''' read with the same checks and casts as faturaListeSorgulaCompletedEventArgs. The two classes
    ''' share no code, so index changes must be made in both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class faturaListeSorgulaPortalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
        
        ''' <summary>
        ''' A Nothing slot returns Nothing, while an empty faturaDTO array returns a zero-length
        ''' array. Callers can tell the two apart.
        ''' </summary>
        Public ReadOnly Property output() As faturaDTO()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),faturaDTO())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Status at 0 and the SMS state text at 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class smsDurumSorgulaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two entries: the status at 0 and text at 1.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
        
        ''' <summary>
        ''' Text at slot 1 under the Visual Basic String conversion. Boxed Integer 3 reads as "3",
        ''' and an object with no string conversion throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property outputDurum() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Only the status at index 0 is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class smsGonderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' On a successful call, an empty reply array throws IndexOutOfRangeException here rather
        ''' than returning Nothing. A missing status and a Nothing status therefore behave
        ''' differently.
        ''' </summary>
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Only the status at index 0 is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class raporBolumRaporNoGuncelleImzalaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Status only, and read fresh from the array on every access.
        ''' </summary>
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data that exposes only the earsivServiceResult at index 0, as Result. There is no
    ''' output property, so no other reply slot can be read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class rapordaFaturaSorgulaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Status at 0 and the settings text at 1. The String cast converts a non-string slot rather
    ''' than throwing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class yapilandirmaAyarlariAlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two entries: the status at 0 and the settings text at 1.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
        
        ''' <summary>
        ''' Reads slot 1. With a one-entry reply {status}, this throws IndexOutOfRangeException even
        ''' though Result succeeds.
        ''' </summary>
        Public ReadOnly Property outputYapilandirma() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Only the status at index 0 is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class faturaTaslakOlusturCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The status at slot 0 is all that this class exposes.
        ''' </summary>
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Document first, status second, as in faturaSorgula.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class faturaTaslaktanOlusturCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same cast as Result in faturaSorgula: either a belge comes back or InvalidCastException
        ''' is thrown.
        ''' </summary>
        Public ReadOnly Property Result() As belge
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),belge)
            End Get
        End Property
        
        Public ReadOnly Property [return]() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                ' With a reply of {belge}, this getter throws IndexOutOfRangeException while
                ' Result works.
                Return CType(Me.results(1),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Status at 0 and a faturaDTO array at 1, the same shape as faturaListeSorgula.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class faturaTaslakSorgulaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
        
        ''' <summary>
        ''' Same exact array-type rule as output in faturaListeSorgula. A Nothing slot returns
        ''' Nothing and must be checked before a For Each.
        ''' </summary>
        Public ReadOnly Property output() As faturaDTO()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),faturaDTO())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Only the status at index 0 is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class faturaTaslakSilCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Status only. On a cancelled call, InvalidOperationException is thrown before the array
        ''' is read.
        ''' </summary>
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Unlike faturaOnizleme, the previewed belge here is output at index 1, and Result is the
    ''' status at 0. Copying getters between the two classes would return the wrong type or throw
    ''' InvalidCastException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class faturaTaslakOnizlemeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two entries: the status, then the belge. A reply in the faturaOnizleme order would make
        ''' the cast in Result meet a belge and throw InvalidCastException.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
        
        ''' <summary>
        ''' Result already holds the status, so the document is reached only through output, at slot
        ''' 1.
        ''' </summary>
        Public ReadOnly Property output() As belge
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),belge)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Only the status at index 0 is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class okcRaporKaydetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Status only, at index 0.
        ''' </summary>
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose single property, Result, casts slot 0 to earsivServiceResult after the
    ''' usual failure and cancellation check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class okcRaporOlusturGonderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same belge-then-status layout as raporBolumAl.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class okcRaporBolumAlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two entries, belge then status, in the same order as raporBolumAl.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As belge
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),belge)
            End Get
        End Property
        
        Public ReadOnly Property [return]() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 1. A one-entry reply throws IndexOutOfRangeException here while
                ' Result still works.
                Return CType(Me.results(1),earsivServiceResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Status at 0 and raw bytes at 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class faturaZipiAlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two entries: the status at 0 and a Byte array at 1.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As earsivServiceResult
            Get
                Me.RaiseExceptionIfNecessary
                ' A reply of {status} alone answers this getter. Only output then throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),earsivServiceResult)
            End Get
        End Property
        
        Public ReadOnly Property output() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Hands back the stored array itself, so writing into it alters what later reads
                ' of output return. A Nothing slot gives Nothing, and an empty reply gives a
                ' zero-length array only if the slot holds one.
                Return CType(Me.results(1),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for aliciEpostaEkleSilGuncelle completion: the sender and the completion
    ''' data. Any method with this shape can be attached to an event declared with this delegate
    ''' type. Handlers should check e.Error and e.Cancelled before reading results.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub aliciEpostaEkleSilGuncelleCompletedEventHandler(ByVal sender As Object, ByVal e As aliciEpostaEkleSilGuncelleCompletedEventArgs)
    
    ''' <summary>
    ''' Handlers receive e.Result as an eFaturaKullanici array, which may be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub eFaturaKayitliKullaniciListeleCompletedEventHandler(ByVal sender As Object, ByVal e As eFaturaKayitliKullaniciListeleCompletedEventArgs)
    
    ''' <summary>
    ''' Handlers read a Boolean from e.Result. False may come from a Nothing reply slot as well as
    ''' from a negative answer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub efaturaKullanicisiCompletedEventHandler(ByVal sender As Object, ByVal e As efaturaKullanicisiCompletedEventArgs)
    
    ''' <summary>
    ''' Same Boolean handling as the efaturaKullanicisi handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub efaturaKullanicisiKontrolCompletedEventHandler(ByVal sender As Object, ByVal e As efaturaKullanicisiKontrolCompletedEventArgs)
    
    ''' <summary>
    ''' Handlers get text from e.Result and e.outputEposta, and the status from e.[return] at index
    ''' 2 of the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ePostaDurumSorgulaCompletedEventHandler(ByVal sender As Object, ByVal e As ePostaDurumSorgulaCompletedEventArgs)
    
    ''' <summary>
    ''' The signature fixes e to ePostaGonderCompletedEventArgs, so a handler written for another
    ''' operation's data cannot be attached.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ePostaGonderCompletedEventHandler(ByVal sender As Object, ByVal e As ePostaGonderCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub faturaIptalEtCompletedEventHandler(ByVal sender As Object, ByVal e As faturaIptalEtCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub faturaIptaliKaldirCompletedEventHandler(ByVal sender As Object, ByVal e As faturaIptaliKaldirCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub faturaItirazEtCompletedEventHandler(ByVal sender As Object, ByVal e As faturaItirazEtCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub faturaItirazKaldirCompletedEventHandler(ByVal sender As Object, ByVal e As faturaItirazKaldirCompletedEventArgs)
    
    ''' <summary>
    ''' Handlers read the status from e.Result and the faturaDTO array from e.output.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub faturaListeSorgulaCompletedEventHandler(ByVal sender As Object, ByVal e As faturaListeSorgulaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub faturaListeSorgulaCountCompletedEventHandler(ByVal sender As Object, ByVal e As faturaListeSorgulaCountCompletedEventArgs)
    
    ''' <summary>
    ''' Same reads as the faturaListeSorgula handler: e.Result is the status and e.output is the
    ''' array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub faturaListeSorgulaPortalCompletedEventHandler(ByVal sender As Object, ByVal e As faturaListeSorgulaPortalCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub faturaNoUretCompletedEventHandler(ByVal sender As Object, ByVal e As faturaNoUretCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub faturaOlusturCompletedEventHandler(ByVal sender As Object, ByVal e As faturaOlusturCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub faturaOlusturExtCompletedEventHandler(ByVal sender As Object, ByVal e As faturaOlusturExtCompletedEventArgs)
    
    ''' <summary>
    ''' e.Result is the belge and e.[return] is the status, the reverse of faturaTaslakOnizleme
    ''' handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub faturaOnizlemeCompletedEventHandler(ByVal sender As Object, ByVal e As faturaOnizlemeCompletedEventArgs)
    
    ''' <summary>
    ''' e.Result is a belge and e.[return] is the status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub faturaSorgulaCompletedEventHandler(ByVal sender As Object, ByVal e As faturaSorgulaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub faturaSorgulaExtCompletedEventHandler(ByVal sender As Object, ByVal e As faturaSorgulaExtCompletedEventArgs)
    
    ''' <summary>
    ''' These handlers can read only e.Result, the status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub faturaTaslakOlusturCompletedEventHandler(ByVal sender As Object, ByVal e As faturaTaslakOlusturCompletedEventArgs)
    
    ''' <summary>
    ''' e.Result is the status and e.output is the belge.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub faturaTaslakOnizlemeCompletedEventHandler(ByVal sender As Object, ByVal e As faturaTaslakOnizlemeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub faturaTaslakSilCompletedEventHandler(ByVal sender As Object, ByVal e As faturaTaslakSilCompletedEventArgs)
    
    ''' <summary>
    ''' e.output is a faturaDTO array that may be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub faturaTaslakSorgulaCompletedEventHandler(ByVal sender As Object, ByVal e As faturaTaslakSorgulaCompletedEventArgs)
    
    ''' <summary>
    ''' Same belge-then-status reads as faturaSorgula handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub faturaTaslaktanOlusturCompletedEventHandler(ByVal sender As Object, ByVal e As faturaTaslaktanOlusturCompletedEventArgs)
    
    ''' <summary>
    ''' e.output is the stored Byte array itself, not a copy.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub faturaZipiAlCompletedEventHandler(ByVal sender As Object, ByVal e As faturaZipiAlCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub kontorBilgisiGetirCompletedEventHandler(ByVal sender As Object, ByVal e As kontorBilgisiGetirCompletedEventArgs)
    
    ''' <summary>
    ''' e.Result is the belge and e.[return] is the status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub okcRaporBolumAlCompletedEventHandler(ByVal sender As Object, ByVal e As okcRaporBolumAlCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub okcRaporKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As okcRaporKaydetCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub okcRaporOlusturGonderCompletedEventHandler(ByVal sender As Object, ByVal e As okcRaporOlusturGonderCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub raporBolumAlCompletedEventHandler(ByVal sender As Object, ByVal e As raporBolumAlCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub raporBolumBilgisiAlCompletedEventHandler(ByVal sender As Object, ByVal e As raporBolumBilgisiAlCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub raporBolumleriOlusturCompletedEventHandler(ByVal sender As Object, ByVal e As raporBolumleriOlusturCompletedEventArgs)
    
    ''' <summary>
    ''' e.Result is the status and e.output is the raporBolumDTO array. This is the reverse of
    ''' raporBolumListesiSorgula handlers, whose e.Result is text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub raporBolumListesiDetayliSorgulaCompletedEventHandler(ByVal sender As Object, ByVal e As raporBolumListesiDetayliSorgulaCompletedEventArgs)
    
    ''' <summary>
    ''' e.Result is text and e.[return] is the status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub raporBolumListesiSorgulaCompletedEventHandler(ByVal sender As Object, ByVal e As raporBolumListesiSorgulaCompletedEventArgs)
    
    ''' <summary>
    ''' Same reads as the raporBolumListesiSorgula handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub raporBolumListesiSorgulaWithInputCompletedEventHandler(ByVal sender As Object, ByVal e As raporBolumListesiSorgulaWithInputCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub raporBolumRaporNoGuncelleImzalaCompletedEventHandler(ByVal sender As Object, ByVal e As raporBolumRaporNoGuncelleImzalaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub raporBolumSilCompletedEventHandler(ByVal sender As Object, ByVal e As raporBolumSilCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub rapordaFaturaSorgulaCompletedEventHandler(ByVal sender As Object, ByVal e As rapordaFaturaSorgulaCompletedEventArgs)
    
    ''' <summary>
    ''' Handlers get only the status, as e.Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub raporDurumSorgulaCompletedEventHandler(ByVal sender As Object, ByVal e As raporDurumSorgulaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub raporGonderCompletedEventHandler(ByVal sender As Object, ByVal e As raporGonderCompletedEventArgs)
    
    ''' <summary>
    ''' Same three reads as the ePostaDurumSorgula handler, with the status in e.[return].
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub servisSaglayicidanEpostaDurumSorgulaCompletedEventHandler(ByVal sender As Object, ByVal e As servisSaglayicidanEpostaDurumSorgulaCompletedEventArgs)
    
    ''' <summary>
    ''' e.Result is the status and e.outputDurum is the text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub smsDurumSorgulaCompletedEventHandler(ByVal sender As Object, ByVal e As smsDurumSorgulaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub smsGonderCompletedEventHandler(ByVal sender As Object, ByVal e As smsGonderCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub topluFaturaPaketDosyaGonderCompletedEventHandler(ByVal sender As Object, ByVal e As topluFaturaPaketDosyaGonderCompletedEventArgs)
    
    ''' <summary>
    ''' e.Result is a belge and e.[return] is the status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub topluFaturaPaketDosyasiSorgulaCompletedEventHandler(ByVal sender As Object, ByVal e As topluFaturaPaketDosyasiSorgulaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub topluFaturaPaketOnaylaCompletedEventHandler(ByVal sender As Object, ByVal e As topluFaturaPaketOnaylaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub topluFaturaPaketSorgulaCompletedEventHandler(ByVal sender As Object, ByVal e As topluFaturaPaketSorgulaCompletedEventArgs)
    
    ''' <summary>
    ''' e.Result is the status and e.outputYapilandirma is the settings text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub yapilandirmaAyarlariAlCompletedEventHandler(ByVal sender As Object, ByVal e As yapilandirmaAyarlariAlCompletedEventArgs)
    
End Namespace
