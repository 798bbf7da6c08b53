Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The wsdl tool that produced this class writes the whole file at once. Keep custom behaviour
''' in callers or partial classes. DebuggerStepThrough makes the debugger step over these
''' getters, so set breakpoints in the handler instead.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateContactFromEmailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw outcome values, kept as Object. Each getter casts its slot only when read, so a slot
    ''' of the wrong type surfaces as InvalidCastException at that property, not earlier.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Being Friend, this constructor can only be called from within this assembly. The array
    ''' is stored as given, not copied, so later changes to it by the caller show through every
    ''' getter. Slot 0 holds the call's return value. Any later slots hold the extra values the
    ''' call hands back, in the order the getters read them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base constructor has to run first, as Visual Basic requires. It stores the
        ' exception, the cancelled flag and the caller's token, which come back as Error,
        ' Cancelled and UserState, and RaiseExceptionIfNecessary inspects them on every property
        ' read.
        MyBase.New(exception, cancelled, userState)
        ' The array is not checked here. A Nothing array is accepted and only fails, as
        ' NullReferenceException, when a getter indexes it after the error check has passed.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Guid
        Get
            ' RaiseExceptionIfNecessary throws when the call failed, wrapping Error in a
            ' TargetInvocationException, or when it was cancelled, raising
            ' InvalidOperationException. A completion handler should check Error and Cancelled
            ' before reading any property here. The check runs on every read because a failed
            ' or cancelled call still builds this object.
            Me.RaiseExceptionIfNecessary
            ' Guid is not one of Visual Basic's built-in conversion types, so this CType only
            ' unboxes. A slot that holds the Guid as text instead of a boxed Guid raises
            ' InvalidCastException and is not parsed.
            Return CType(Me.results(0),System.Guid)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CheckTaskCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Both getters below read from this one array. Neither copies nor caches a value, so every
    ''' read goes back to the array as it stands at that moment.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The four parameters are the same in every completion class here. Whatever builds these
    ''' objects supplies one results array plus the three values the base class keeps.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The field is assigned once and never replaced, because no member of this class writes to
        ' it again.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' The check runs before the index. After a failed call, the caller therefore sees the
            ' service error wrapped by the base class, not an IndexOutOfRangeException or
            ' NullReferenceException from a short or missing array.
            Me.RaiseExceptionIfNecessary
            ' Two slots are expected here: 0 Result, 1 statusMsg.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property statusMsg() As String
        Get
            ' The cast below goes through the Visual Basic runtime conversion to String. A boxed
            ' number in slot 1 would come back as its text, so 42 reads as "42", and a Nothing
            ' slot stays Nothing.
            Me.RaiseExceptionIfNecessary
            ' The message comes from slot 1. Reading it also throws when the call failed or
            ' was cancelled, so it cannot be used to read an error text after a failed call.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CRTSaveDocCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The array is filled by position. For this call only slot 0 is read, so any extra elements
    ''' are carried along but never looked at.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The exception passed here decides how every getter behaves. Any non-Nothing exception
        ' makes each read throw, whatever the results array holds.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Guid
        Get
            ' The base class state cannot change after construction, so repeated reads of Result
            ' either all throw or all pass the check.
            Me.RaiseExceptionIfNecessary
            ' Unboxing gives the caller a copy of the Guid. Changing the returned value does not
            ' affect what slot 0 holds.
            Return CType(Me.results(0),System.Guid)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CRTSaveDocResultCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 is read for this call, so an array of length one is enough for Result to work.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A call that was cancelled with no exception still makes the getter throw, because the
        ' base class turns Cancelled into InvalidOperationException when Error is Nothing.
        MyBase.New(exception, cancelled, userState)
        ' A caller holding the same array could replace slot 0 later, and Result would then return
        ' the new value, since the reference is kept and not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' CType to Boolean uses the runtime conversion, so slot 0 need not hold a boxed
            ' Boolean. A boxed Integer 1 reads as True and 0 as False, and the text "True" is
            ' parsed.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot converts to False, so a missing value reads the same as a False
            ' reply.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SaveDocMasterCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The array is the only state this class adds to the base class, and the class only reads it.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error takes precedence over Cancelled in the base check. When both are set, the reader
        ' gets the wrapped exception, not the cancellation error.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' The error check runs first, so Result throws on failure instead of returning the
            ' False that an unfilled array slot would give.
            Me.RaiseExceptionIfNecessary
            ' Text in slot 0 that is neither a Boolean word nor a number, such as "yes", raises
            ' InvalidCastException at this read.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SaveDocAndReleaseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Each instance keeps its own array reference. Nothing is shared between instances of this
    ''' class or of any other class in this file.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The userState passed here is handed back unchanged through UserState, which lets a
        ' handler match this completion to the call that started it.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Error and Cancelled can be read without throwing. A handler that checks them first
            ' avoids the exceptions this getter raises.
            Me.RaiseExceptionIfNecessary
            ' From this getter alone, a Nothing slot and a False reply look the same. Both come
            ' back as False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SaveContactDetailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The field is Private, so outside code reaches the values only through Result, and every read
    ''' therefore passes the error check.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled is kept exactly as passed in. With cancelled set to True and no exception,
        ' Result raises InvalidOperationException even when slot 0 holds a value.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' The check uses only base-class state, not the array. It behaves the same whether the
            ' results array is full, empty or Nothing.
            Me.RaiseExceptionIfNecessary
            ' A boxed Double in slot 0 also converts, and any non-zero value reads as True. For
            ' example, 0.5 gives True.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SaveCSIListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 is used here. A results array with more elements does no harm, because the
    ''' extras are ignored.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Arguments pass straight through to the base class with no checks, so a Nothing exception
        ' and False for cancelled together mean success.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Reading Result inside a completion handler is where failures surface. Code that
            ' reads it outside a Try block lets the wrapped exception reach the handler's caller.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is converted afresh on each read, so two reads can differ if the shared array
            ' was changed in between.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddDocumentRevisionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This class reads two slots. Slot 0 carries the Boolean outcome and slot 1 carries a PMData
    ''' object.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps the exception and flags. This class only adds the array it reads in
        ' Result and ds.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Result and ds each run the same check on their own, so either can be read first and
            ' neither depends on the other having been read.
            Me.RaiseExceptionIfNecessary
            ' A Boolean of False here does not stop ds from returning slot 1, because ds never
            ' looks at this value.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property ds() As PMData
        Get
            ' ds throws for a failed or cancelled call even when slot 1 holds a data set, so
            ' partial data cannot be read through this property.
            Me.RaiseExceptionIfNecessary
            ' The data set comes from slot 1, next to the Boolean in slot 0. A Nothing slot
            ' comes back as Nothing, so check it before use.
            Return CType(Me.results(1),PMData)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddItemToDocumentCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds a String and slot 1 a PMData object, so the two getters cast to different types
    ''' from the same array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' As in every class here, the base constructor runs before the array is stored, because
        ' Visual Basic requires MyBase.New to be the first statement.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The error check comes before any cast, so a wrong type in slot 0 is only reported
            ' for a call that did not fail.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot returns Nothing, so a caller comparing Result with text has to allow
            ' for that value.
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property ds() As PMData
        Get
            ' ds checks for failure on its own, so reading ds alone still reports a failed call.
            Me.RaiseExceptionIfNecessary
            ' Slot 1 here follows a String result rather than a Boolean. Only the slot number
            ' ties it to the call's second returned value.
            Return CType(Me.results(1),PMData)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddItemsToDocumentCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds a String array and slot 1 a PMData object. Both are reference types, so a
    ''' Nothing slot in either reads as Nothing.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps userState only to hand it back. It does not affect whether the
        ' getters throw.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            ' An element of slot 0 that is not a String array, such as a single String, raises
            ' InvalidCastException, because no conversion wraps one value into an array.
            Me.RaiseExceptionIfNecessary
            ' The array itself is handed out, not a copy. Changing its elements changes what
            ' later reads of Result return.
            Return CType(Me.results(0),String())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property ds() As PMData
        Get
            Me.RaiseExceptionIfNecessary
            ' A slot of the wrong class raises InvalidCastException here, at the read of ds, not
            ' at construction.
            Return CType(Me.results(1),PMData)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ResolveDocumentItemAccessCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Three values returned by the call are kept here, of three different types, and each getter
    ''' reads one of them by position.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Three slots are expected here: 0 Result, 1 userItemPermits, 2 baseItemFilter. Each
    ''' getter throws IndexOutOfRangeException if the array stops short of its slot.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error and Cancelled are fixed here for the life of the object, so the outcome of the
        ' check in each getter never changes.
        MyBase.New(exception, cancelled, userState)
        ' Storing the reference lets the three getters share one array and cost nothing until they
        ' are read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The same check opens each of the three getters, so a failed call throws from
            ' whichever one is read first.
            Me.RaiseExceptionIfNecessary
            ' Conversion to String uses the runtime, so a boxed number in slot 0 comes back as its
            ' text instead of failing.
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property userItemPermits() As PermissionFlags
        Get
            ' Reading userItemPermits still requires a successful call, even though its value is
            ' independent of Result.
            Me.RaiseExceptionIfNecessary
            ' The boxed value in slot 1 is cast to the PermissionFlags type. A slot holding
            ' something that cannot convert fails here, when the property is read, not when
            ' the object is built.
            Return CType(Me.results(1),PermissionFlags)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property baseItemFilter() As String
        Get
            ' baseItemFilter is read from the last slot, so it is the first getter to fail when
            ' the array holds only two elements.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot returns Nothing, so callers should check it before using the filter
            ' as text.
            Return CType(Me.results(2),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CopyDocumentCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' For this call only the Guid result is kept, in slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A cancelled call built with an exception raises the wrapped exception, not
        ' InvalidOperationException, because the base class tests Error first.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Guid
        Get
            ' The check comes before the cast, so after a failed call the reader sees the service
            ' error and never this cast.
            Me.RaiseExceptionIfNecessary
            ' An element of the wrong type in slot 0 raises InvalidCastException here, at the
            ' time Result is read.
            Return CType(Me.results(0),System.Guid)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CopyDocumentWithFiltersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This class has the same shape as the one above: a single Guid in slot 0 and nothing else.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Nothing in this class checks the array length, so an empty array is accepted here and
        ' only fails when Result is read.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Guid
        Get
            ' The check ensures a Guid is only handed out for a call that completed without error
            ' or cancellation.
            Me.RaiseExceptionIfNecessary
            ' Like the Guid getters above, this one only unboxes, so a value of any other type in
            ' slot 0 raises InvalidCastException.
            Return CType(Me.results(0),System.Guid)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AlertUserCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only a single Boolean is kept, in slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The three base values go through unchanged. This class adds nothing to how errors or
        ' cancellation are reported.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A handler that reads Result without first testing Error gets a
            ' TargetInvocationException. The service exception is in its InnerException.
            Me.RaiseExceptionIfNecessary
            ' A boxed String "False" in slot 0 reads as False, and "True" as True, through the
            ' runtime conversion.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AlertDeleteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Like the class above, this one holds a single Boolean outcome in slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The array is stored as given, so a caller that keeps a reference to it also controls
        ' what Result later returns.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Cancellation with no error raises InvalidOperationException here, so a cancelled
            ' request never yields a Boolean.
            Me.RaiseExceptionIfNecessary
            ' A numeric slot converts by value, so any non-zero number gives True and zero gives
            ' False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DocRouteResponseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a single Boolean outcome in slot 0. No other values come back from this call.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The caller's token reaches UserState unchanged and plays no part in the check the getter
        ' performs.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' This line only reads the base class state. It never touches results, so it cannot
            ' throw for a bad array.
            Me.RaiseExceptionIfNecessary
            ' A slot holding an object with no Boolean conversion, such as a data set, raises
            ' InvalidCastException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DocRoutingCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two slots are kept: the Boolean outcome in slot 0 and a PMData object in slot 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' As elsewhere, MyBase.New comes first, which Visual Basic requires of a constructor that
        ' calls a base constructor.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Reading Result and then ds runs the check twice, but both runs see the same base
            ' state and give the same outcome.
            Me.RaiseExceptionIfNecessary
            ' Result and ds are not linked. A False here still lets ds return whatever slot 1
            ' holds.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property ds() As PMData
        Get
            ' ds throws for a failed or cancelled call in the same way Result does, so both reads
            ' need the same guarding.
            Me.RaiseExceptionIfNecessary
            ' PMData is a class, so this cast checks the reference type and does no conversion.
            ' The caller gets the very object stored in slot 1.
            Return CType(Me.results(1),PMData)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUserInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The Boolean outcome sits in slot 0 and the PMData result in slot 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' This constructor is Friend, like the others, so code outside the assembly can read these
        ' objects but not create them.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' The check runs before indexing, so a short array never hides a service error.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot yields False, the same value a real False reply gives.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property ds() As PMData
        Get
            ' ds needs the call to have succeeded even if the caller ignores Result.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot returns Nothing. Callers that go on to read ds members need to test
            ' for that first.
            Return CType(Me.results(1),PMData)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetAlertedFlagCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 is read, as a Boolean.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A non-Nothing exception makes Result throw whatever cancelled holds, because the base
        ' check tests Error before Cancelled.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' The getter offers no way to read slot 0 after a failure. Error and Cancelled are the
            ' only outcome data then.
            Me.RaiseExceptionIfNecessary
            ' The conversion accepts boxed numbers and text as well as Booleans, as in the other
            ' Boolean getters here.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetAlertNotificationSentCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' A single Boolean outcome in slot 0 is all this class keeps.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores the exception and does not throw it at construction, so a failed
        ' call still produces this object.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' The failure is raised again on every read of Result, not just the first one.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is converted on each read, so no converted value is kept between reads.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPermitsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 is kept, as an Integer.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The cancelled flag alone is enough to make Result throw InvalidOperationException when
        ' there is no exception.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' The base check runs before the conversion, so an Integer is only produced for a call
            ' that succeeded.
            Me.RaiseExceptionIfNecessary
            ' The Integer result is read from slot 0. A Nothing slot converts to 0.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPermitsWithContextCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Like GetPermits, this class keeps a single Integer in slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Nothing here validates the array. Its length and element types are first tested when
        ' Result is read.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Failure is reported here before the cast, in the same order as every other getter in
            ' this file.
            Me.RaiseExceptionIfNecessary
            ' The runtime conversion rounds a fractional value half to even, so a boxed Double 2.5
            ' reads as 2 and 3.5 as 4. A boxed Long beyond the Integer range raises
            ' OverflowException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class StartUploadCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two slots of different types are kept: an UploadSessionControl object in slot 0 and an
    ''' Integer in slot 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps userState so that a handler can match this completion to the upload
        ' request it started.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UploadSessionControl
        Get
            ' The check ensures no session object is handed out for a failed or cancelled call.
            Me.RaiseExceptionIfNecessary
            ' Two slots are expected here: 0 the upload session object, 1 finalCompressed.
            Return CType(Me.results(0),UploadSessionControl)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property finalCompressed() As Integer
        Get
            ' finalCompressed runs its own check, so it throws after a failure even if Result was
            ' never read.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot converts to 0, so a missing value reads the same as a reply of
            ' zero.
            Return CType(Me.results(1),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UploadChunkCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The Boolean outcome is kept in slot 0 and the session state object in slot 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The exception and the flags are fixed at construction, so every later read gives the
        ' same pass or throw outcome.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Result and uploadState both check for failure, so neither can be read after a failed
            ' chunk.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot reads as False, the same as an explicit False reply.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property uploadState() As UploadSessionControl
        Get
            ' uploadState does not look at Result. A False outcome still returns whatever object
            ' slot 1 holds.
            Me.RaiseExceptionIfNecessary
            ' The session state comes from slot 1, with the Boolean outcome in slot 0. A
            ' Nothing slot comes back as Nothing.
            Return CType(Me.results(1),UploadSessionControl)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class StoreUploadedDocMasterOfficeDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 is kept, as a Boolean.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The arguments go to the base class unchanged, with no validation in this class.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' The check runs before the array is touched, so an empty or Nothing array does not
            ' hide a failure.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 goes through the runtime Boolean conversion, so numeric and text values are
            ' accepted as well as Booleans.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SaveDocMasterOfficeDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 is kept, as a Boolean outcome.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class is built first, so Error and Cancelled are already set by the time the
        ' array is stored.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A handler should test Error before reading Result, or wrap the read, because the
            ' failure surfaces as an exception here.
            Me.RaiseExceptionIfNecessary
            ' A False read can mean a False reply or a Nothing slot. Both give False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SaveDocTemplateDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 is kept, as a Boolean.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled is kept as passed, and the getter turns it into InvalidOperationException when
        ' there is no exception.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' The check uses only base state, so a malformed array cannot change whether a failure
            ' is reported.
            Me.RaiseExceptionIfNecessary
            ' Conversion happens on each read. No cached Boolean keeps a value once the shared
            ' array changes.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SearchCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The Boolean outcome is kept in slot 0 and a PMData object in slot 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' This constructor is Friend, so these objects can only be created inside this assembly.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Result and ds each run the check, so a handler has to guard both reads.
            Me.RaiseExceptionIfNecessary
            ' A False here does not empty ds. The two slots are read independently.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property ds() As PMData
        Get
            ' The check ensures PMData is only returned after a successful call.
            Me.RaiseExceptionIfNecessary
            ' This cast does not convert. An object of any other class in slot 1 raises
            ' InvalidCastException.
            Return CType(Me.results(1),PMData)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SearchForVendorInvoiceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 is kept, holding a DataSet.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps the exception, and the getter rethrows it wrapped each time Result
        ' is read.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The check comes before the cast, so an empty array after a failed call reports the
            ' failure, not IndexOutOfRangeException.
            Me.RaiseExceptionIfNecessary
            ' This call has no separate success flag. A failure shows only through Error and
            ' Cancelled, and a Nothing slot comes back as Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateCatalogCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The Boolean outcome is kept in slot 0 and a PMData object in slot 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' As in the other classes, nothing in the constructor can throw because of the results
        ' array. Problems with it appear only in the getters.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A failed call throws here, even though slot 0 might still hold a value.
            Me.RaiseExceptionIfNecessary
            ' Numeric and text slots convert through the runtime, and a Nothing slot gives False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property ds() As PMData
        Get
            ' ds has its own check, so reading ds without Result still reports a failed call.
            Me.RaiseExceptionIfNecessary
            ' The returned PMData is the object held in slot 1, not a copy. Changes the caller
            ' makes to it are seen by later reads of ds.
            Return CType(Me.results(1),PMData)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetFileListByTypeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The Boolean outcome is kept in slot 0 and a PMData object in slot 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' userState comes back unchanged through UserState, to tell one file-list request from
        ' another.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' The base check runs first, so a cancelled request raises InvalidOperationException
            ' here.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot reads as False, just as it does for the other Boolean getters.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property ds() As PMData
        Get
            ' ds raises the same exception as Result after a failed call.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot returns Nothing, so a caller should test ds before reading its
            ' members.
            Return CType(Me.results(1),PMData)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetFileListByHashCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The Boolean outcome is kept in slot 0 and a PMData object in slot 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The exception and the cancelled flag are fixed here, and every getter consults them
        ' before reading.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Result throws for a failed call, so the Boolean only says something about a call
            ' that completed.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is converted through the runtime, and a boxed Integer 1 reads as True.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property ds() As PMData
        Get
            ' The check makes ds unusable after a failure, even when slot 1 was filled.
            Me.RaiseExceptionIfNecessary
            ' The object in slot 1 is returned by reference, so every read of ds gives the same
            ' instance.
            Return CType(Me.results(1),PMData)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetNextFileToRecognizeInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The array is read by seven getters. Each converts its own slot on every read and caches
    ''' nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The service fills seven slots here, read by position: 0 Result, 1 sFileKey, 2 RevID, 3
    ''' Cataloged, 4 FileType, 5 FileName, 6 FileKB. An array shorter than seven makes the later
    ''' getters throw IndexOutOfRangeException. The getter order must stay in step with the
    ''' order of values the call returns.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base constructor runs first, which Visual Basic requires, so Error and Cancelled are
        ' set before the array is stored.
        MyBase.New(exception, cancelled, userState)
        ' The array is stored without a length check, so a short array is only noticed when a
        ' getter for a later slot is read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' None of the other getters in this class checks this flag. Each reads its own
            ' slot whatever Result holds, so the caller has to decide from Result whether the
            ' other values are worth using.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot gives False, so an unfilled slot 0 reads like a reply of False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property sFileKey() As String
        Get
            ' Each getter here checks for failure on its own, so sFileKey alone still throws after
            ' a failed call.
            Me.RaiseExceptionIfNecessary
            ' A boxed number in slot 1 comes back as its text through the runtime conversion, and
            ' Nothing stays Nothing.
            Return CType(Me.results(1),String)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property RevID() As Integer
        Get
            ' A Nothing slot gives 0, so an unfilled RevID cannot be told apart from a zero value.
            Me.RaiseExceptionIfNecessary
            ' The runtime conversion rounds fractions, so a boxed Double 4.5 reads as 4 and 5.5 as
            ' 6.
            Return CType(Me.results(2),Integer)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Cataloged() As Date
        Get
            ' A Nothing slot converts to the default Date rather than throwing. From this
            ' getter alone, a missing value looks the same as that default date.
            Me.RaiseExceptionIfNecessary
            ' A text value in slot 3 is parsed as a date under the current culture, and text that
            ' does not parse raises InvalidCastException.
            Return CType(Me.results(3),Date)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property FileType() As String
        Get
            ' The check comes before the index, so a failure is reported before any
            ' IndexOutOfRangeException from a short array.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot returns Nothing. Callers comparing FileType with text need to allow
            ' for that value.
            Return CType(Me.results(4),String)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property FileName() As String
        Get
            ' FileName is read from slot 5, so it throws IndexOutOfRangeException when the array
            ' has five or fewer elements.
            Me.RaiseExceptionIfNecessary
            ' The conversion to String accepts boxed non-text values and returns their text form.
            Return CType(Me.results(5),String)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property FileKB() As Integer
        Get
            ' FileKB reads the last slot, so it is the first getter to fail when the array has
            ' fewer than seven elements.
            Me.RaiseExceptionIfNecessary
            ' Text in slot 6 is converted to a number, so "12.6" reads as 13, and a Nothing slot
            ' reads as 0.
            Return CType(Me.results(6),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SaveFileRecognizeInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 is kept, as a Boolean outcome.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The three base values go through unchanged, and the base class reports them through
        ' Error, Cancelled and UserState.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A cancelled request raises InvalidOperationException here when no exception was
            ' recorded.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 converts through the runtime, so a boxed Integer 0 reads as False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CloseProcessedDocumentsByTypeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 is kept, as a Boolean.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' As in every class here, the base constructor runs before the array is stored.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' The check runs on every read, so reading Result twice after a failure throws twice.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot reads as False, the same as a False reply.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetFileImageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 is kept, holding a PMData object.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The exception passed here is what Result rethrows, wrapped in TargetInvocationException,
        ' whenever the call failed.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As PMData
        Get
            ' The check comes before the cast, so a failed call is reported instead of returning a
            ' Nothing PMData.
            Me.RaiseExceptionIfNecessary
            ' Here the PMData is the return value itself, in slot 0. Most other classes in
            ' this file carry PMData in slot 1 after a flag.
            Return CType(Me.results(0),PMData)
        End Get
    End Property
End Class
