Option Compare Text
Option Strict On
Option Explicit On


Namespace MagazzinoWCF
    
    ''' <summary>
    ''' Carries the outcome of an asynchronous GetStatoUpload call. The classes below follow the
    ''' same pattern, one per service operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetStatoUploadCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The service return value arrives as element 0 of this array; no other element is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The proxy's completion callback supplies the raw results array, the fault, the
        ''' cancellation flag and the caller's token; the base class keeps the last three and
        ''' exposes them as Error, Cancelled and UserState.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor runs first and keeps the error and cancellation state that
            ' RaiseExceptionIfNecessary checks later, when Result is read.
            MyBase.New(exception, cancelled, userState)
            ' Only the array reference is kept and nothing is indexed here, so a null or empty
            ' array fails only when Result is read, with NullReferenceException or
            ' IndexOutOfRangeException.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' If element 0 is Nothing, CType to Integer gives 0 instead of throwing, so a returned 0
        ''' and a missing value look the same to the caller.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                ' Throws if the call failed or was cancelled, so check Error and Cancelled before
                ' reading Result.
                Me.RaiseExceptionIfNecessary
                ' Option Strict On requires an explicit CType on the boxed value; a value of
                ' another type throws InvalidCastException here.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as the class above, but the result is a DataTable and not an Integer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetOrdiniRigheCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the whole reply; only index 0 is ever read.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error and cancellation must reach the base class here, or the check in Result would
            ' have nothing to test.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A null element comes back as Nothing rather than an empty DataTable.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                ' Throws when the base class holds an error or cancellation, so the indexing below
                ' runs only for a completed call.
                Me.RaiseExceptionIfNecessary
                ' CType to a reference type is a plain cast, so a non-null value of another type
                ' throws InvalidCastException.
                Return CType(Me.results(0),System.Data.DataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same layout as GetOrdiniRighe; only the operation whose reply it carries is different.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetOrdiniRigheBYTestaCarrelloCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                ' For a failed call this raises TargetInvocationException with the service fault
                ' as InnerException, and for a cancelled call it raises InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' The table is returned as it arrived, and a null element gives Nothing.
                Return CType(Me.results(0),System.Data.DataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the DataTable reply of the GetOrdini operation, read the same way as the two classes
    ''' above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetOrdiniCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                ' Reading Result on a failed or cancelled call throws here and not at the cast.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the reply of Setcitta, which is exposed as a plain Object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SetcittaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the state that the Result getter later checks.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The value is returned uncast, so callers must convert it themselves.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                ' The untyped result is still guarded, so failures surface here and never as a
                ' stale element.
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict On the caller needs CType or DirectCast to use this value,
                ' and a Nothing here does not say whether the call failed.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Integer reply, handled like GetStatoUpload.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GETidAnagraficaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' As in GetStatoUpload, the Integer is read from element 0 after the error check.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Integer reply of cancellaTutteImm, with the same error check and cast.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class cancellaTutteImmCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing in element 0 becomes 0 here, not an exception.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the Integer reply of ExecSQL.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ExecSQLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Keeping the fault here is what makes a failed call throw on Result and not return a
            ' default 0.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Unboxes element 0 only after the check above has passed.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
End Namespace
