Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace tr.com.efinans.connector
    
    ''' <summary>
    ''' Completion data for one asynchronous call, handed to its completed-event handler. The shared
    ''' base supplies Error, Cancelled and UserState, and Result adds the typed return value.
    ''' DebuggerStepThrough makes the debugger step over these members. DesignerCategory("code")
    ''' keeps Visual Studio in code view instead of a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gelenBelgeXmlleriniAlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the array reference passed to the constructor without copying it. Later changes
        ''' the creator makes to that array show through Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly creates these. exception and cancelled become
        ''' Error and Cancelled, which decide whether Result throws. userState comes back as
        ''' UserState, so one handler can tell concurrent calls apart.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes exception, cancelled and userState to AsyncCompletedEventArgs, which exposes
            ' them read-only as Error, Cancelled and UserState. Exception Nothing with cancelled
            ' False is the one combination in which Result returns a value. A non-Nothing
            ' exception or a True flag makes every read of Result throw instead.
            MyBase.New(exception, cancelled, userState)
            ' Nothing about the array is checked here. A wrong element type, an empty array or a
            ' Nothing array goes unnoticed until Result is read, and only then raises its
            ' exception.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Element 0 is cast to a String array. A stored single String, or an array whose element
        ''' type is not String, fails the cast with InvalidCastException. A Nothing element passes
        ''' the cast and comes back as Nothing, which a caller must tell apart from an array of
        ''' length zero.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                ' Throws before any value is read. If the call failed, a TargetInvocationException
                ' wraps the Error; if it was cancelled, an InvalidOperationException is raised. A
                ' handler that must not throw should test Error and Cancelled before touching
                ' Result.
                Me.RaiseExceptionIfNecessary
                ' Keep the check above ahead of the index. On failure or cancellation the caller
                ' then sees the real error, not an index or cast error from results. The return
                ' value is always element 0. An empty results array throws
                ' IndexOutOfRangeException, and a Nothing array throws NullReferenceException.
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern as gelenBelgeXmlleriniAlCompletedEventArgs, with a single Boolean as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class efaturaKullanicisiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Declared with Object elements so that every reply shape fits the same kind of field. The
        ''' Boolean type is imposed only by the conversion inside Result. Any elements after index 0
        ''' are held but never read by this class.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Takes the same four parameters in the same order as every other constructor in this
        ''' namespace. One calling pattern can therefore build any of these classes from a results
        ''' array, an exception, a flag and a state object.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' UserState later returns the very object passed here, not a copy. This is what lets
            ' one handler shared by several concurrent calls match each reply to the call that
            ' started it.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The property is a value type, so it never returns Nothing. Reading an Object as Boolean
        ''' goes through the Visual Basic runtime conversion. A boxed True gives True, a boxed
        ''' Integer 0 gives False and any other number gives True. An element of a type that
        ''' conversion cannot handle throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' If Error is set and Cancelled is also True, the Error test comes first, so the
                ' handler gets TargetInvocationException rather than InvalidOperationException.
                ' The check runs again on each read, so a second read after a failure throws
                ' again.
                Me.RaiseExceptionIfNecessary
                ' CType turns a Nothing element into False, so a missing value reads exactly like
                ' a negative answer.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with an array of eFaturaKullanici as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class eFaturaKayitliKullaniciListeleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Set once by the constructor and written by nothing else in the class, so Result reads
        ''' the same array for the life of the object. The creator can still change the items
        ''' through its own reference to that array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed as an array of eFaturaKullanici. A stored array whose element type the cast does
        ''' not accept fails with InvalidCastException when Result is read, not when the object is
        ''' built.
        ''' </summary>
        Public ReadOnly Property Result() As eFaturaKullanici()
            Get
                ' Runs on every read rather than once at construction. After a successful call,
                ' each read passes straight on to the cast below.
                Me.RaiseExceptionIfNecessary
                ' CType hands back the stored array itself. Changing its items changes what every
                ' later read of Result returns. A Nothing element gives Nothing, which differs
                ' from an empty array.
                Return CType(Me.results(0),eFaturaKullanici())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with a Byte array as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gelenBelgeleriIndirCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Example: exception Nothing, cancelled True and userState 7 give Cancelled True and
            ' UserState 7. Any read of Result then throws InvalidOperationException before results
            ' is touched.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The array reference is handed out as stored. Two reads return the same Byte array
        ''' object, so writing into it changes what the next reader sees.
        ''' </summary>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' The bytes are returned as stored. A Nothing element gives Nothing, so test for
                ' it before reading Length.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with a single String as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class belgeGonderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, Cancelled and UserState become fixed here because the base offers no setters
            ' for them. A handler cannot clear a recorded failure before reading Result.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The String result is read from an Object slot through the runtime string conversion. A
        ''' stored Integer 42 therefore comes back as the text "42" instead of failing. An object
        ''' type the conversion does not handle throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element comes back as Nothing, not as an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with a single gidenBelgeDurum as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gidenBelgeDurumSorgulaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Arguments reach the base in the order exception, cancelled, userState, the same
            ' order its constructor takes, so nothing is reordered between this class and the
            ' base.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A single gidenBelgeDurum. The cast is a reference conversion, so the returned object is
        ''' the stored instance. Property changes a handler makes on it persist into later reads of
        ''' Result.
        ''' </summary>
        Public ReadOnly Property Result() As gidenBelgeDurum
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing here means the stored element was Nothing, so check before using its
                ' members.
                Return CType(Me.results(0),gidenBelgeDurum)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with an array of serviceReturnType as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class faturaTarihcesiSorgulaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' No combination is rejected on the way in. A non-Nothing exception together with
            ' cancelled True is accepted, and Result then reports the exception, not the
            ' cancellation.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' An array of serviceReturnType. An element holding one serviceReturnType rather than an
        ''' array fails the cast with InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Result() As serviceReturnType()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the stored array reference. Nothing and an empty array are separate
                ' outcomes, so callers handle both.
                Return CType(Me.results(0),serviceReturnType())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern and Result type as faturaTarihcesiSorgulaCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class irsaliyeTarihcesiSorgulaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Shares its Result type with faturaTarihcesiSorgulaCompletedEventArgs. A handler written
        ''' against a serviceReturnType array accepts either class without change.
        ''' </summary>
        Public ReadOnly Property Result() As serviceReturnType()
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: an element holding a three-item serviceReturnType array returns that
                ' same three-item array. An element holding Nothing returns Nothing once the check
                ' above has passed.
                Return CType(Me.results(0),serviceReturnType())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with a Byte array as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gelenBelgeEkleriAlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' All four arguments are required. A creator with no state to carry passes Nothing as
        ''' userState, and UserState then returns Nothing unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A Byte array result. A stored array of length zero comes back as that empty array, so
        ''' Length zero marks a successful reply that carries no bytes.
        ''' </summary>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Throws rather than returning. A handler that reads Result without first testing
                ' Error and Cancelled needs its own Try block around the read.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element gives Nothing rather than an empty array.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with a Byte array as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gidenBelgeEkleriAlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' userState may be any object, including Nothing. The base stores it without looking
            ' inside it.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' A reference cast from Object. No bytes are copied, and the returned array is the
                ' same object that sat inside the results array the constructor received.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with a Byte array as Result. Turning the bytes into anything else is left to
    ''' the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class kayitliKullaniciListeleExtendedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The assignment keeps only the reference. From this point on, this object and whoever
            ' built results share the same array.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' A stored Object array or String in place of a Byte array fails this cast with
                ' InvalidCastException. The runtime string and number conversions do not apply
                ' when the target is an array type.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with a Byte array as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class kayitliKullaniciListeleExtendedVknTcknCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Example: exception Nothing, cancelled False and userState Nothing make Error Nothing
            ' and Cancelled False. That is the successful case, in which Result reaches the cast.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Has the same Byte array contract as kayitliKullaniciListeleExtendedCompletedEventArgs,
        ''' so one routine can read either Result.
        ''' </summary>
        Public ReadOnly Property Result() As Byte()
            Get
                ' On failure, the TargetInvocationException thrown here carries the original
                ' exception as InnerException. That inner exception holds the underlying message.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with a Byte array as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class kayitliKullaniciListeleExtendedTimeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Example: an exception object passed with cancelled False gives Error set and
            ' Cancelled False. Result then throws TargetInvocationException, whose InnerException
            ' is that same exception object.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' The element is returned by reference. A Nothing element passes the cast and
                ' comes back as Nothing without an error.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with an array of serviceReturnType as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gidenBelgeleriListeleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Nothing can change the four values once the object is built. The base members are
        ''' read-only and results has no setter.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' An array of serviceReturnType, returned in stored order, because nothing here sorts,
        ''' filters or copies the items.
        ''' </summary>
        Public ReadOnly Property Result() As serviceReturnType()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),serviceReturnType())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with a single String as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class faturaNoUretCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The three base values are taken as given, with no defaults applied. A Nothing
            ' exception stays Nothing and a False flag stays False.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A single String. Through the runtime conversion, a stored boxed True becomes "True" and
        ''' a stored Integer 5 becomes "5". Only types the conversion does not know throw
        ''' InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' With Cancelled True and Error Nothing this throws InvalidOperationException. A
                ' cancelled call therefore yields no String at all, not even Nothing.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element comes back as Nothing, so test before string operations.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with an array of serviceReturnType as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gidenBelgeleriListelePortalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as every other results field in this namespace: an Object array in which
        ''' only index 0 matters to a caller reading Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Has the same serviceReturnType array contract as
        ''' gidenBelgeleriListeleCompletedEventArgs, so shared handling code can take either Result.
        ''' </summary>
        Public ReadOnly Property Result() As serviceReturnType()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),serviceReturnType())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with an array of serviceReturnType as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class cokluGidenBelgeDurumSorgulaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' An array of serviceReturnType. A Length of zero is a successful reply with no items,
        ''' which is distinct from a Nothing Result and from a thrown error.
        ''' </summary>
        Public ReadOnly Property Result() As serviceReturnType()
            Get
                ' Two conditions from the base stop the read: Error set, or Cancelled True. With
                ' neither, control falls through to the cast.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),serviceReturnType())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, but Result is one serviceReturnType, not an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gidenBelgeDurumSorgulaExtCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A single serviceReturnType. A stored array of serviceReturnType fails this cast with
        ''' InvalidCastException, the reverse of the array-typed classes around it.
        ''' </summary>
        Public ReadOnly Property Result() As serviceReturnType
            Get
                Me.RaiseExceptionIfNecessary
                ' Single object, not an array. A Nothing element gives Nothing.
                Return CType(Me.results(0),serviceReturnType)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with an array of serviceReturnType as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gidenBelgeDurumSorgulaPortalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The array type again, unlike gidenBelgeDurumSorgulaExtCompletedEventArgs above. A
        ''' handler moving between these two classes must switch between one object and an array.
        ''' </summary>
        Public ReadOnly Property Result() As serviceReturnType()
            Get
                ' For a handler that already tested Error and Cancelled, this check passes without
                ' effect. For one that did not, it throws before any cast happens.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),serviceReturnType())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with a single gidenBelgeDurum as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gidenBelgeDurumSorgulaEttnCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The same gidenBelgeDurum type as gidenBelgeDurumSorgulaCompletedEventArgs, returned by
        ''' reference without a copy.
        ''' </summary>
        Public ReadOnly Property Result() As gidenBelgeDurum
            Get
                Me.RaiseExceptionIfNecessary
                ' A stored element of a class the cast does not accept fails with
                ' InvalidCastException. A Nothing element returns Nothing without an error.
                Return CType(Me.results(0),gidenBelgeDurum)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with a single gidenBelgeDurum as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gidenBelgeDurumSorgulaBelgeNoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Because only the reference is kept, a results array that its creator changes after
            ' construction but before a read is seen by Result in its changed form.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reads the same single gidenBelgeDurum shape as the two classes above. Only the class
        ''' name tells these replies apart.
        ''' </summary>
        Public ReadOnly Property Result() As gidenBelgeDurum
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),gidenBelgeDurum)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with a single gidenBelgeDurum as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gidenBelgeDurumSorgulaYerelBelgeNoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Any Exception subtype is accepted as exception, and Error returns that same
            ' instance. A handler can therefore test its concrete type.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As gidenBelgeDurum
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: an element holding one gidenBelgeDurum returns that object, and an
                ' element holding Nothing returns Nothing. An element holding a String throws
                ' InvalidCastException.
                Return CType(Me.results(0),gidenBelgeDurum)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, but Result is one serviceReturnType, not an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gelenBelgeDurumSorgulaExtCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A single serviceReturnType, as in gidenBelgeDurumSorgulaExtCompletedEventArgs, not the
        ''' array form used by the list classes.
        ''' </summary>
        Public ReadOnly Property Result() As serviceReturnType
            Get
                ' The check reads only Error and Cancelled, never results. A failed call can
                ' therefore carry any results array, even Nothing, without hiding its own error.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),serviceReturnType)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with an array of serviceReturnType as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gelenBelgeleriListeleExtCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' An array of serviceReturnType. Each read returns the same array object, so a handler
        ''' that sorts it in place changes the order that later reads see.
        ''' </summary>
        Public ReadOnly Property Result() As serviceReturnType()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),serviceReturnType())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with an array of serviceReturnType as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class yereleAktarilacakBelgeleriAlExtCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' MyBase.New must come first in a Visual Basic constructor, so Error, Cancelled and
            ' UserState are set before results is stored.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Uses the same array type and the same reading rules as
        ''' gelenBelgeleriListeleExtCompletedEventArgs above.
        ''' </summary>
        Public ReadOnly Property Result() As serviceReturnType()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),serviceReturnType())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with an array of serviceReturnType as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gelenBelgeleriAlExtCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' An array of serviceReturnType. An element holding Nothing returns Nothing, and an
        ''' element holding an empty array returns that empty array.
        ''' </summary>
        Public ReadOnly Property Result() As serviceReturnType()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),serviceReturnType())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern and Result type as gelenBelgeleriAlExtCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gelenBelgeleriAlExt2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without copying. A creator that reuses one results array for two instances
            ' makes both return the same Result object.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As serviceReturnType()
            Get
                Me.RaiseExceptionIfNecessary
                ' Uses the same conversion as gelenBelgeleriAlExtCompletedEventArgs, so an element
                ' succeeds or fails here exactly as it would there.
                Return CType(Me.results(0),serviceReturnType())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with a single String as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class belgeGonderExtCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A String result, read through the same runtime conversion as
        ''' belgeGonderCompletedEventArgs. Stored numbers and Booleans therefore come back in their
        ''' text form.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element comes back as Nothing, not as an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with a single belgeGonderResp as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class belgeGonderWithValidateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A single belgeGonderResp, returned by reference. A handler that changes its properties
        ''' changes them for every later reader of Result.
        ''' </summary>
        Public ReadOnly Property Result() As belgeGonderResp
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element gives Nothing, so check before reading its members.
                Return CType(Me.results(0),belgeGonderResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern and Result type as belgeGonderWithValidateCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class belgeGonderExtWithValidateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Uses the same four-argument form as belgeGonderWithValidateCompletedEventArgs, so the
        ''' same values build either class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As belgeGonderResp
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element returns Nothing, so check for it before reading any member. A
                ' stored object of a class the cast does not accept throws InvalidCastException.
                Return CType(Me.results(0),belgeGonderResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with a single Boolean as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class eIrsaliyeKullanicisiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A Boolean read through the runtime conversion. A stored String "True" gives True and
        ''' "False" gives False. A string that conversion cannot parse throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' CType turns a Nothing element into False, so a missing value cannot be told
                ' apart from False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with an array of eIrsaliyeKullanici as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class eIrsaliyeKayitliKullaniciListeleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed as an array of eIrsaliyeKullanici. The stored element must be an array this cast
        ''' accepts, or the read throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Result() As eIrsaliyeKullanici()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the stored array reference itself. Nothing and an empty array are
                ' different outcomes.
                Return CType(Me.results(0),eIrsaliyeKullanici())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with a Byte array as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gelenBelgeXmlleriniAlExtCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the Byte array by reference. An element holding Nothing gives Nothing,
                ' and one holding a Byte array of length 0 gives that empty array.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with a Byte array as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gelenBelgeleriIndirExtCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base keeps exception as Error. The TargetInvocationException that Result throws
            ' wraps that same object as its InnerException.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with a Byte array as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gidenBelgeleriIndirPortalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                ' Placed first so that a failed or cancelled call throws before any cast. After
                ' it, the read can fail only on a wrong element type or on an empty or Nothing
                ' results array.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with an array of mukellefEFaturaKayit as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class efaturaKullaniciListesiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' An array of mukellefEFaturaKayit. A stored element of an array type the cast does not
        ''' accept throws InvalidCastException on read.
        ''' </summary>
        Public ReadOnly Property Result() As mukellefEFaturaKayit()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the stored array reference. Edits to its items are visible on later
                ' reads of Result.
                Return CType(Me.results(0),mukellefEFaturaKayit())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with a single Boolean as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class belgeleriTekrarGonderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A Boolean result. Under the runtime conversion rules, a stored boxed Integer 1 gives
        ''' True and 0 gives False.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' CType turns a Nothing element into False, the same value a negative answer
                ' gives.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with a single Boolean as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class belgeleriTekrarGonderBelgeOidCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Uses the same constructor form as belgeleriTekrarGonderCompletedEventArgs. Only the
        ''' class name separates the two replies.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Nothing and numeric zero both read as False. A False Result alone therefore does not
        ''' show which of the two was stored.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element reads as False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with a single Boolean as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class belgeleriTekrarGonderYerelBelgeNoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A value-type result. Unlike the String and array classes, a successful read here has no
        ''' Nothing outcome to test for.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element reads as False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with a Byte array as Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gidenBelgeleriIndirEttnCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A Byte array result, returned as the stored reference without a copy.
        ''' </summary>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Example: cancelled True with a Nothing exception throws
                ' InvalidOperationException here. The same call with an exception set throws
                ' TargetInvocationException instead.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern, with a single kalanKontorBilgisi as Result.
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
        ''' A single kalanKontorBilgisi, returned by reference. Property changes made by a handler
        ''' persist for later reads.
        ''' </summary>
        Public ReadOnly Property Result() As kalanKontorBilgisi
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element gives Nothing, so check before reading its members.
                Return CType(Me.results(0),kalanKontorBilgisi)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries Error, Cancelled and UserState through the base. The reply array handed to the
    ''' constructor sits in a private field that no public member of this class returns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class csXmlOnizlemeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private, and written only by the constructor below.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Uses the same four-argument form as the classes above, so one calling pattern builds
        ''' this class too.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' As with csXmlOnizlemeCompletedEventArgs, a handler learns the outcome from Error and
    ''' Cancelled and matches the call through UserState.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class csXmlToUblCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Example: exception Nothing and cancelled False give a completed call whose Error is
            ' Nothing. An exception that is set gives an Error holding that same object.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' A handler sees only the base members: Error for a failed call, Cancelled for a cancelled
    ''' one, and UserState for matching the reply to its call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class faturaKepIleIadeEdildiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base keeps the three values as given. Cancelled True together with Error Nothing
            ' is how a handler recognises a cancelled call.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' The outcome is read straight from Error and Cancelled. No member here throws on a failed
    ''' call, so the handler itself must test these two.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class faturaKepIleIadeEdildiIptalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' UserState returns the object passed here unchanged, including Nothing.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Exposes Error, Cancelled and UserState from the base. The results array given to the
    ''' constructor stays inside this object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class faturayaItirazEdildiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Example: userState "A" and userState "B" on two concurrent calls come back as
            ' UserState "A" and "B", letting one handler serve both.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Like the class above, it reports through the base members alone. A handler tests Error
    ''' before anything else.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class faturayaItirazEdildiIptalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the three values to the base unchanged. An exception given here is returned
            ' by Error as the same instance.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Reports completion through Error, Cancelled and UserState. The stored results array is
    ''' private to the class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gelenBelgeTutarBilgileriSorgulaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' An exception that is set and a cancelled flag that is True can both arrive. Each is
            ' then readable separately through Error and Cancelled.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Follows the same pattern as the surrounding classes: base members for the outcome, and a
    ''' private field for the reply array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gelenStandartRapolariAlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base keeps the state object by reference, so a mutable object passed as
            ' userState can still be changed by its owner before the handler reads it.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' A handler reads Error and Cancelled to learn whether the call succeeded. UserState links the
    ''' reply to its call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gelenTamamlananRapolariAlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The arguments go to the base in its own order: exception, cancelled, userState.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Exposes only the base members. The reply array passed in is held privately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gelenTasinanBelgeleriIndirCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error Nothing and Cancelled False together mark a call that completed without
            ' failure.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Same form as the classes around it: completion state from the base and the reply array in a
    ''' private field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gidenBelgeTutarBilgileriSorgulaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes exception and cancelled to the base unchanged. Any mix of the two is
            ' accepted.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' A handler takes the outcome from Error and Cancelled, and uses UserState to tell concurrent
    ''' calls apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gidenTasinanBelgeleriIndirCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The three values become fixed once stored, since the base provides no setters for
            ' them.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Reports its outcome through the base members only. The results array stays private to the
    ''' instance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class temelKontrollerIleBelgeGonderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The exception becomes Error exactly as passed, with no wrapping at this stage.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Same pattern as the classes above: the base carries the completion state and a private field
    ''' holds the reply array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class toplamBelgeSayisiGetirCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' A Nothing userState is accepted, and UserState then returns Nothing.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' A handler reads Error, Cancelled and UserState. The reply array given to the constructor is
    ''' not exposed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ublOnizlemeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Cancelled True with Error Nothing marks a cancelled call; Error set marks a failed
            ' one.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Reports completion through the base members. The results array is held privately, as in the
    ''' other classes of this form.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class urunSablonlariniAlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base stores the three values exactly as passed, so a handler sees them
            ' unchanged.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Exposes only Error, Cancelled and UserState from the base. The reply array passed to the
    ''' constructor stays private.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class wsKullanicisiKaydetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor runs before results is stored, so the completion state is in
            ' place before the array is kept.
            MyBase.New(exception, cancelled, userState)
            ' Only the reference is kept, so the creator and this object share the array from here
            ' on.
            Me.results = results
        End Sub
    End Class
    
End Namespace
