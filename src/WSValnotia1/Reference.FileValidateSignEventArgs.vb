' Carries the outcome of asynchronous web-service operations back to whoever handles their
' completion, with one class per operation, each inheriting AsyncCompletedEventArgs. Each instance
' is built once through its Friend constructor from an object array of results, the call's
' exception, a cancellation flag and a user state; the base class keeps the last three. A handler
' then reads Result, which calls RaiseExceptionIfNecessary first and only afterwards casts element
' 0 of the stored array to fatelwV2Return. The classes share no state; each instance holds its own
' array reference, and every Result property has the same type although no common type declares
' it.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSValnotia1

    ''' <summary>
    ''' Completion arguments for coordinator_subfornitura; DebuggerStepThrough makes the debugger
    ''' step over these members, so a breakpoint must be placed inside them to stop here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class coordinator_subfornituraCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the array passed to the constructor; Result is the only member that reads it, and
        ''' it reads only the first element.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' Throws before any cast: a TargetInvocationException wrapping Error when an error
                ' was recorded, otherwise an InvalidOperationException when Cancelled is True; the
                ' return line runs only when both are clear.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Outcome of insReconsCODI; no type shared by these classes declares Result, so code that
    ''' handles several of them must know the concrete class to read it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class insReconsCODICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Friend, so only code in the same assembly can construct it; the base class exposes
        ''' exception, cancelled and userState as Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {r} with no error and no cancellation returns r; with results
                ' = {r, x} the extra element x is ignored because only index 0 is read.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for getResponsabileConservazione, following the same check-then-cast
    ''' order as the other classes in this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getResponsabileConservazioneCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array reference is stored, not copied, so a later change to the caller's array
            ' changes what Result returns.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' This check runs on every read of Result and nothing is cached, so reading Result
                ' twice after a failed call throws twice.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for sendIntegrazioneHubSM; DesignerCategory "code" makes Visual Studio
    ''' open the class in the code editor instead of a designer surface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sendIntegrazioneHubSMCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' A Completed handler should test Error and Cancelled before reading Result, because this
        ''' getter turns either of those states into an exception.
        ''' </summary>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' An empty results array passes the check and then fails here with
                ' IndexOutOfRangeException; a results array of Nothing fails with
                ' NullReferenceException.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Outcome holder for ssoAnticipay; the userState given to the constructor comes back as
    ''' UserState, which lets a handler tell apart several overlapping calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ssoAnticipayCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' If element 0 holds an object of some other type, CType throws
                ' InvalidCastException instead of returning a value.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for ssoDigitalCFO, built only by code in this assembly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ssoDigitalCFOCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' MyBase.New must be the first statement of a Visual Basic constructor, so the base status
        ''' is set before the array is stored.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' When an error and a cancellation are both recorded, the error wins: the
                ' TargetInvocationException is thrown and the cancellation exception is never
                ' reached.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Arguments for the getDocumentFiles completion; Result returns element 0 of the results
    ''' array, typed as fatelwV2Return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDocumentFilesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' Example: exception = ex and cancelled = False make this line throw a
                ' TargetInvocationException whose InnerException is ex, and the cast below never
                ' runs.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same shape as the getDocumentFiles class, but the two are unrelated types, so a handler
    ''' whose parameter is one type cannot be passed the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDocumentFilesAttachCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The constructor does no validation, so a Nothing or empty array only surfaces later,
            ' when Result is read.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' Example: exception = Nothing and cancelled = True make this line throw
                ' InvalidOperationException, even if results holds a valid element.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for getDocumentFilesFP, carrying the call's results together with its
    ''' error and cancellation status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDocumentFilesFPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Private, so code outside the class sees the outcome only through Result and never the
        ''' raw array.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 0 is the only slot read; any further elements in the array have no effect
                ' on the value returned.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for getDocumentFilesAttachFP.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDocumentFilesAttachFPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The arguments pass straight through: exception, cancelled and userState go to the base
        ''' class, and results stays in this class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' Because the check is repeated on each read, reading Result in a loop after a
                ' failed call throws every time instead of returning a stale value.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for getDocumentFilesDF.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDocumentFilesDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No other member writes this field after construction, so Result always sees the
            ' array that was given here.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' Example: exception = Nothing, cancelled = False and results = {r} make this a
                ' no-op, and the getter returns r.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for getDocumentFilesLI; the only public member it adds to
    ''' AsyncCompletedEventArgs is Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDocumentFilesLICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast is checked at run time, so a mismatched element fails here rather than
                ' at compile time.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for getDocumentFilesOPC.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDocumentFilesOPCCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Stores whatever array the caller supplies, including Nothing; any failure is deferred
        ''' until Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' The order matters: if the cast ran first, a failed call with an empty or Nothing
                ' array would throw an index or null error instead of the real cause.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for getDocumentFilesAttachOPC, which differs from getDocumentFilesOPC
    ''' only in its name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDocumentFilesAttachOPCCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' The caller gets element 0 exactly as it was stored; this getter does no
                ' conversion beyond the type cast.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for getFatturaFile.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getFatturaFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Array assignment copies only the reference, so this instance and the creator share
            ' one array object.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' Example: an error has been recorded and results is Nothing; this line throws the
                ' wrapped error, so the NullReferenceException below is never reached.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for valDocument; Error, Cancelled and UserState come from the base
    ''' class, and Result is added here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class valDocumentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' With results = {Nothing}, the cast passes and Result returns Nothing, so the
                ' handler still has to check the value.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for valDocumentDF.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class valDocumentDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The exception passed here becomes the InnerException of what Result throws, so it must
        ''' be the real cause of the failure.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' Cancellation without an error throws InvalidOperationException here, which a
                ' handler can avoid by testing Cancelled first.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for valDocumentLI.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class valDocumentLICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept as passed; the class never resizes or replaces this array.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {r, s, t} returns r; s and t are never reachable through this
                ' class.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for valDocumentPSND.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class valDocumentPSNDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Friend limits construction to this assembly, while Result itself is Public, so handlers
        ''' elsewhere can read it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' The same guard as in the other Result getters: no value comes back unless Error
                ' is Nothing and Cancelled is False.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for chkDocumentLI.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class chkDocumentLICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' A caller that reuses its array for another call would change this instance's Result,
            ' since only the reference is held.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' A handler that catches the exception from this line should read its
                ' InnerException for the recorded error.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for chkDocumentDF.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class chkDocumentDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' An element of the wrong runtime type throws InvalidCastException here, after the
                ' status checks have already passed.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for signDocument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class signDocumentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The parameter order is results, exception, cancelled, userState, and the last three are
        ''' forwarded to the base constructor in that same order.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' Example: exception = ex and cancelled = True give a TargetInvocationException
                ' for ex, because the error is tested before the cancellation.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for signDocumentService.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class signDocumentServiceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' Only a successful, uncancelled call gets this far, but element 0 can still be
                ' missing or Nothing.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for signDocumentDF.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class signDocumentDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Nothing follows the base call except storing the array, so building an instance
            ' cannot fail on bad results.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' Reading Result is not free of side effects on failure: each read raises a new
                ' exception.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for signDocumentLI.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class signDocumentLICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The field is written here and nowhere else.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' Error is checked before Cancelled, matching the order used by every Result
                ' getter in this namespace.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for signAndConfirmDocument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class signAndConfirmDocumentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {} after a successful call throws IndexOutOfRangeException
                ' here, because the earlier check looks only at the error and the cancellation.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for signAndConfirmDocumentService.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class signAndConfirmDocumentServiceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' Handlers that only log failures can read Error directly and skip Result, which
                ' avoids the throw from this line.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for signAndConfirmDocumentDF.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class signAndConfirmDocumentDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' userState travels unchanged to the base class and is never examined here.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as fatelwV2Return with no further processing.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for signAndConfirmDocumentLI.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class signAndConfirmDocumentLICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' Example: exception = Nothing and cancelled = False with results = {r} return r;
                ' any other status throws before the cast.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for confDocument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class confDocumentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Holds the results array for the lifetime of the instance; nothing here clears it.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' This is the point where a stored error or cancellation becomes an exception for
                ' the reader.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for confDocumentDF.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class confDocumentDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing array passes the status checks on success and then throws
                ' NullReferenceException at this index.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for confDocumentLI.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class confDocumentLICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' Example: a cancelled call with results = {r} throws InvalidOperationException,
                ' so r cannot be read through this property.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for confDocumentPSND.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class confDocumentPSNDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' The value returned is whatever the constructor's caller placed at index 0.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for confDocumentOPC.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class confDocumentOPCCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Only this assembly can build instances, so it alone decides what goes into the results
        ''' array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' Status is checked before the array is touched, so a failed call reports its own
                ' exception rather than an array fault.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for sendCorrispettivi.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sendCorrispettiviCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast expects fatelwV2Return at index 0, like every Result getter in this
                ' namespace.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for sendCorrispettivo, a separate type from the sendCorrispettivi class
    ''' despite its near-identical name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sendCorrispettivoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' Example: an error plus an empty array throws the wrapped error here, not the
                ' IndexOutOfRangeException that the next line would give.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for getCorrispettivoFile.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getCorrispettivoFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The reference is kept as given, so the creator must not reuse the array until
            ' handlers are done with Result.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for getCorrispettiviFiles.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getCorrispettiviFilesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' Extra elements beyond index 0 are ignored, and a missing one throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for getCorrispettiviList.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getCorrispettiviListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' Example: exception = Nothing and cancelled = True throw
                ' InvalidOperationException whatever the results array holds.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for sendDocumentOPC.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sendDocumentOPCCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 must already be a fatelwV2Return; this getter performs no conversion
                ' from other types.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for sendDocumentsOPC, distinct from the sendDocumentOPC class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sendDocumentsOPCCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' Status checks repeat on every read, so the outcome stays consistent however many
                ' handlers read Result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for sendDocumentPSND.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sendDocumentPSNDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without validation, like every results field in this namespace.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' Reached only after the guard passes; returns element 0 cast to fatelwV2Return.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
End Namespace
