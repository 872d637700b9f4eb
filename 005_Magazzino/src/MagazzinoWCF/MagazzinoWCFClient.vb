' Gives the program a WCF client proxy for the IMagazzinoWCF contract, built on ClientBase, with
' every operation offered three ways: a blocking method, a Begin/End pair, and an event-based
' XxxAsync method with a matching XxxCompleted event. The blocking and Begin/End members forward
' straight to MyBase.Channel. Through their Implements clauses, the instance can stand in wherever
' IMagazzinoWCF is expected. Each XxxAsync method boxes its arguments into an Object array and
' passes three private delegates to MyBase.InvokeAsync. InvokeAsync calls OnBeginXxx to unpack the
' array and start the request, OnEndXxx to turn the reply into an Object array, and OnXxxCompleted
' to raise the event. Those delegates live in per-instance fields that stay Nothing until the
' first XxxAsync call of their operation and are reused afterwards.
Option Compare Text

Namespace MagazzinoWCF
''' <summary>
''' DebuggerStepThrough makes the debugger step over every member of this class, so stopping inside
''' the proxy takes a breakpoint placed in it directly. GeneratedCodeAttribute records the
''' System.ServiceModel tool the class came from.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class MagazzinoWCFClient
    Inherits System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF)
    Implements Magazzino.MagazzinoWCF.IMagazzinoWCF

    ''' <summary>
    ''' Each operation owns three cached fields. The BeginOperationDelegate starts the request from
    ''' the boxed argument array. The EndOperationDelegate converts the finished IAsyncResult into
    ''' an Object array of results. The SendOrPostCallback raises the completion event. This first
    ''' trio belongs to GetStatoUpload, and nothing in the class resets a field to Nothing once it
    ''' is set.
    ''' </summary>
    Private onBeginGetStatoUploadDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndGetStatoUploadDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onGetStatoUploadCompletedDelegate As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' SalvaImgCateg trio: its argument array has three slots, a byte array, a String and an
    ''' Integer. Its end delegate yields Nothing because the operation returns no value.
    ''' </summary>
    Private onBeginSalvaImgCategDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndSalvaImgCategDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onSalvaImgCategCompletedDelegate As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' SalvaImg trio, the only one with a four-slot argument array; two of those slots are Integers
    ''' that the casts cannot tell apart.
    ''' </summary>
    Private onBeginSalvaImgDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndSalvaImgDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onSalvaImgCompletedDelegate As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' SetAnagrafiche trio; from here on most operations share the same two-slot shape, a DataTable
    ''' followed by the Integer RcodDitta.
    ''' </summary>
    Private onBeginSetAnagraficheDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndSetAnagraficheDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onSetAnagraficheCompletedDelegate As System.Threading.SendOrPostCallback
    Private onBeginSetArticoliDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndSetArticoliDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onSetArticoliCompletedDelegate As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' CancellaIMGarticoloCancellato trio, whose two Integer slots carry Codarticolo before
    ''' RcodDitta.
    ''' </summary>
    Private onBeginCancellaIMGarticoloCancellatoDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndCancellaIMGarticoloCancellatoDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onCancellaIMGarticoloCancellatoCompletedDelegate As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' SetprodottiCorrelati trio; its second slot is an Integer named guid instead of RcodDitta.
    ''' </summary>
    Private onBeginSetprodottiCorrelatiDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndSetprodottiCorrelatiDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onSetprodottiCorrelatiCompletedDelegate As System.Threading.SendOrPostCallback
    Private onBeginSeTrigheCategoriaDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndSeTrigheCategoriaDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onSeTrigheCategoriaCompletedDelegate As System.Threading.SendOrPostCallback
    Private onBeginSeTCategorieDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndSeTCategorieDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onSeTCategorieCompletedDelegate As System.Threading.SendOrPostCallback
    Private onBeginSeTModalitaPagamentoDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndSeTModalitaPagamentoDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onSeTModalitaPagamentoCompletedDelegate As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' CancellaOrdine trio, with RcodDitta in slot 0 and RcodTestaCarrello in slot 1.
    ''' </summary>
    Private onBeginCancellaOrdineDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndCancellaOrdineDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onCancellaOrdineCompletedDelegate As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetOrdiniRighe trio, the first of three whose end delegate wraps a returned DataTable
    ''' instead of yielding Nothing.
    ''' </summary>
    Private onBeginGetOrdiniRigheDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndGetOrdiniRigheDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onGetOrdiniRigheCompletedDelegate As System.Threading.SendOrPostCallback
    Private onBeginGetOrdiniRigheBYTestaCarrelloDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndGetOrdiniRigheBYTestaCarrelloDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onGetOrdiniRigheBYTestaCarrelloCompletedDelegate As System.Threading.SendOrPostCallback
    Private onBeginGetOrdiniDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndGetOrdiniDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onGetOrdiniCompletedDelegate As System.Threading.SendOrPostCallback
    Private onBeginSeTRigheSUperSuperCategorieDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndSeTRigheSUperSuperCategorieDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onSeTRigheSUperSuperCategorieCompletedDelegate As System.Threading.SendOrPostCallback
    Private onBeginSeTScontiPromozioniDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndSeTScontiPromozioniDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onSeTScontiPromozioniCompletedDelegate As System.Threading.SendOrPostCallback
    Private onBeginSeTSottoCategorieDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndSeTSottoCategorieDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onSeTSottoCategorieCompletedDelegate As System.Threading.SendOrPostCallback
    Private onBeginSeTSuperCategorieDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndSeTSuperCategorieDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onSeTSuperCategorieCompletedDelegate As System.Threading.SendOrPostCallback
    Private onBeginSeTTipoligieDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndSeTTipoligieDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onSeTTipoligieCompletedDelegate As System.Threading.SendOrPostCallback
    Private onBeginSeTImpostazioniDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndSeTImpostazioniDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onSeTImpostazioniCompletedDelegate As System.Threading.SendOrPostCallback
    Private onBeginSeTTipoligieRigheDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndSeTTipoligieRigheDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onSeTTipoligieRigheCompletedDelegate As System.Threading.SendOrPostCallback
    Private onBeginSetGiacenzeDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndSetGiacenzeDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onSetGiacenzeCompletedDelegate As System.Threading.SendOrPostCallback
    Private onBeginSetImmaginiArticoliDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndSetImmaginiArticoliDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onSetImmaginiArticoliCompletedDelegate As System.Threading.SendOrPostCallback
    Private onBeginSetnazioniDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndSetnazioniDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onSetnazioniCompletedDelegate As System.Threading.SendOrPostCallback
    Private onBeginSetprovinceDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndSetprovinceDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onSetprovinceCompletedDelegate As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Setcitta trio; unlike the other table-sending operations, its end delegate returns a value,
    ''' typed only as Object.
    ''' </summary>
    Private onBeginSetcittaDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndSetcittaDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onSetcittaCompletedDelegate As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GETidAnagrafica trio, with the largest argument array in the class, six Strings.
    ''' </summary>
    Private onBeginGETidAnagraficaDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndGETidAnagraficaDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onGETidAnagraficaCompletedDelegate As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' cancellaTutteImm trio; its only argument is RcodAnagrafica, not RcodDitta.
    ''' </summary>
    Private onBegincancellaTutteImmDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndcancellaTutteImmDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private oncancellaTutteImmCompletedDelegate As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' ExecSQL trio, carrying two Strings and returning an Integer.
    ''' </summary>
    Private onBeginExecSQLDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).BeginOperationDelegate
    Private onEndExecSQLDelegate As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).EndOperationDelegate
    Private onExecSQLCompletedDelegate As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' Reads the client endpoint for this contract from the application configuration. If no
    ''' matching endpoint exists, or more than one does, ClientBase throws InvalidOperationException
    ''' during construction.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Selects a named endpoint element from configuration, which is needed when the configuration
    ''' lists several endpoints for the same contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub

    ''' <summary>
    ''' Takes binding and behaviors from the named configuration endpoint but sends to remoteAddress
    ''' instead of the configured address. The string must be a valid absolute URI, or building the
    ''' EndpointAddress throws.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    ''' <summary>
    ''' Same as the previous overload but takes a prebuilt EndpointAddress, which can also carry
    ''' identity and headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    ''' <summary>
    ''' Builds the client entirely in code; no configuration is read for this endpoint, so settings
    ''' such as message size quotas and timeouts come only from the Binding object passed in.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub

    ''' <summary>
    ''' Completion events are raised with this client as sender. GetStatoUpload returns a value, so
    ''' its args type carries the result in addition to Error, Cancelled and UserState.
    ''' </summary>
    Public Event GetStatoUploadCompleted As System.EventHandler(Of GetStatoUploadCompletedEventArgs)

    ''' <summary>
    ''' Operations without a return value, such as SalvaImgCateg, use the framework's
    ''' AsyncCompletedEventArgs directly; a handler learns of success only from Error being Nothing.
    ''' </summary>
    Public Event SalvaImgCategCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

    Public Event SalvaImgCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

    Public Event SetAnagraficheCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

    Public Event SetArticoliCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

    Public Event CancellaIMGarticoloCancellatoCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

    Public Event SetprodottiCorrelatiCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

    Public Event SeTrigheCategoriaCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

    Public Event SeTCategorieCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

    Public Event SeTModalitaPagamentoCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

    Public Event CancellaOrdineCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' GetOrdiniRighe and the two events after it carry a System.Data.DataTable result in their own
    ''' args types.
    ''' </summary>
    Public Event GetOrdiniRigheCompleted As System.EventHandler(Of GetOrdiniRigheCompletedEventArgs)

    Public Event GetOrdiniRigheBYTestaCarrelloCompleted As System.EventHandler(Of GetOrdiniRigheBYTestaCarrelloCompletedEventArgs)

    Public Event GetOrdiniCompleted As System.EventHandler(Of GetOrdiniCompletedEventArgs)

    Public Event SeTRigheSUperSuperCategorieCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

    Public Event SeTScontiPromozioniCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

    Public Event SeTSottoCategorieCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

    Public Event SeTSuperCategorieCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

    Public Event SeTTipoligieCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

    Public Event SeTImpostazioniCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

    Public Event SeTTipoligieRigheCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

    Public Event SetGiacenzeCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

    Public Event SetImmaginiArticoliCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

    Public Event SetnazioniCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

    Public Event SetprovinceCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' SetcittaCompleted has its own args type because Setcitta, unlike the other Set operations,
    ''' returns a value, typed only as Object.
    ''' </summary>
    Public Event SetcittaCompleted As System.EventHandler(Of SetcittaCompletedEventArgs)

    ''' <summary>
    ''' GETidAnagrafica and cancellaTutteImm both report an Integer result through their own args
    ''' types.
    ''' </summary>
    Public Event GETidAnagraficaCompleted As System.EventHandler(Of GETidAnagraficaCompletedEventArgs)

    Public Event cancellaTutteImmCompleted As System.EventHandler(Of cancellaTutteImmCompletedEventArgs)

    ''' <summary>
    ''' ExecSQLCompleted delivers the Integer returned by ExecSQL.
    ''' </summary>
    Public Event ExecSQLCompleted As System.EventHandler(Of ExecSQLCompletedEventArgs)

#Region "Nothing"
    ''' <summary>
    ''' Blocking form: sends RcodDitta through MyBase.Channel, which ClientBase creates on first
    ''' access, and holds the calling thread until the Integer reply arrives. Transport errors,
    ''' timeouts and service faults are thrown to the caller as exceptions, so no special return
    ''' value signals failure.
    ''' </summary>
    Public Function GetStatoUpload(ByVal RcodDitta As Integer) As Integer Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.GetStatoUpload
        Return MyBase.Channel.GetStatoUpload(RcodDitta)
    End Function

    ''' <summary>
    ''' Begin/End form, hidden from IntelliSense by the Advanced browsable state. It returns as soon
    ''' as the request is under way. The callback runs when the request finishes, possibly before
    ''' this method returns if IAsyncResult.CompletedSynchronously is True. asyncState reappears as
    ''' IAsyncResult.AsyncState. The value, or the failure, is obtained only by passing the returned
    ''' IAsyncResult to EndGetStatoUpload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginGetStatoUpload(ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginGetStatoUpload
        Return MyBase.Channel.BeginGetStatoUpload(RcodDitta, callback, asyncState)
    End Function

    ''' <summary>
    ''' Collects the Integer for a request started by BeginGetStatoUpload on this same client. It
    ''' blocks if the reply is still outstanding and rethrows any failure of the request.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function EndGetStatoUpload(ByVal result As System.IAsyncResult) As Integer Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndGetStatoUpload
        Return MyBase.Channel.EndGetStatoUpload(result)
    End Function

    ''' <summary>
    ''' Called by InvokeAsync with the array built in GetStatoUploadAsync; RcodDitta sits boxed at
    ''' index 0 and is unboxed before the request starts. The callback and asyncState here belong to
    ''' InvokeAsync, which uses them later to find the end delegate and the completion callback; the
    ''' caller's userState is not among them.
    ''' </summary>
    Private Function OnBeginGetStatoUpload(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim RcodDitta As Integer = CType(inValues(0), Integer)
        Return Me.BeginGetStatoUpload(RcodDitta, callback, asyncState)
    End Function

    ''' <summary>
    ''' Wraps the Integer reply in a one-element array, so a reply of 3 becomes {3} and reaches the
    ''' completion method as e.Results. An exception from EndGetStatoUpload passes through here and
    ''' is reported as e.Error instead.
    ''' </summary>
    Private Function OnEndGetStatoUpload(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As Integer = Me.EndGetStatoUpload(result)
        Return New Object() {retVal}
    End Function

    ''' <summary>
    ''' Runs through the SendOrPostCallback that InvokeAsync posts to the SynchronizationContext
    ''' captured when GetStatoUploadAsync was called, so in a Windows Forms or WPF program handlers
    ''' run on the UI thread. GetStatoUploadCompletedEvent is the hidden backing field VB creates
    ''' for the event; testing it skips the cast and the args allocation when nobody is subscribed.
    ''' </summary>
    Private Sub OnGetStatoUploadCompleted(ByVal state As Object)
        If (Not (Me.GetStatoUploadCompletedEvent) Is Nothing) Then
            ' state is the InvokeAsyncCompletedEventArgs that ClientBase built for this call,
            ' carrying Results, Error, Cancelled and the caller's userState.
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            ' When Error is set, Results is Nothing, so the result value is meaningful only after
            ' Error has been checked.
            RaiseEvent GetStatoUploadCompleted(Me, New GetStatoUploadCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Passes Nothing as userState. With several GetStatoUpload requests outstanding, the other
    ''' overload's userState is how a handler tells their completions apart.
    ''' </summary>
    Public Overloads Sub GetStatoUploadAsync(ByVal RcodDitta As Integer)
        Me.GetStatoUploadAsync(RcodDitta, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based form: returns immediately, and the outcome of the request arrives through
    ''' GetStatoUploadCompleted rather than as a thrown exception. The three If blocks create each
    ''' delegate once per client instance, and every later call reuses them.
    ''' </summary>
    Public Overloads Sub GetStatoUploadAsync(ByVal RcodDitta As Integer, ByVal userState As Object)
        If (Me.onBeginGetStatoUploadDelegate Is Nothing) Then
            Me.onBeginGetStatoUploadDelegate = AddressOf Me.OnBeginGetStatoUpload
        End If
        If (Me.onEndGetStatoUploadDelegate Is Nothing) Then
            Me.onEndGetStatoUploadDelegate = AddressOf Me.OnEndGetStatoUpload
        End If
        If (Me.onGetStatoUploadCompletedDelegate Is Nothing) Then
            Me.onGetStatoUploadCompletedDelegate = AddressOf Me.OnGetStatoUploadCompleted
        End If
        ' RcodDitta is boxed into index 0, the index OnBeginGetStatoUpload reads, so the array and
        ' that method must change together. userState goes to InvokeAsync unchanged and comes back
        ' in the event.
        MyBase.InvokeAsync(Me.onBeginGetStatoUploadDelegate, New Object() {RcodDitta}, Me.onEndGetStatoUploadDelegate, Me.onGetStatoUploadCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Blocking upload of an image: img, filename and RcodDitta travel in one request message, so a
    ''' large byte array can exceed the binding's message size quota and fail with an exception. The
    ''' method returns nothing; returning normally is the only sign of success.
    ''' </summary>
    Public Sub SalvaImgCateg(ByVal img() As Byte, ByVal filename As String, ByVal RcodDitta As Integer) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.SalvaImgCateg
        MyBase.Channel.SalvaImgCateg(img, filename, RcodDitta)
    End Sub

    ''' <summary>
    ''' Begin half of the SalvaImgCateg pair. Although there is no return value, EndSalvaImgCateg
    ''' must still be called, because that is where a failed upload is rethrown.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginSalvaImgCateg(ByVal img() As Byte, ByVal filename As String, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginSalvaImgCateg
        Return MyBase.Channel.BeginSalvaImgCateg(img, filename, RcodDitta, callback, asyncState)
    End Function

    ''' <summary>
    ''' Ends a SalvaImgCateg request begun on this client; it returns nothing, but it blocks until
    ''' completion and rethrows failures.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Sub EndSalvaImgCateg(ByVal result As System.IAsyncResult) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndSalvaImgCateg
        MyBase.Channel.EndSalvaImgCateg(result)
    End Sub

    ''' <summary>
    ''' Unpacks the three slots in the order SalvaImgCategAsync filled them: 0 the image bytes, 1
    ''' filename, 2 RcodDitta. If slots 0 and 1 were swapped, the CType to Byte() would fail with
    ''' InvalidCastException, and the failure would arrive as the event's Error.
    ''' </summary>
    Private Function OnBeginSalvaImgCateg(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim img() As Byte = CType(inValues(0), Byte())
        Dim filename As String = CType(inValues(1), String)
        Dim RcodDitta As Integer = CType(inValues(2), Integer)
        Return Me.BeginSalvaImgCateg(img, filename, RcodDitta, callback, asyncState)
    End Function

    ''' <summary>
    ''' With no return value to wrap, Nothing is handed back as the result array; the End call is
    ''' kept only to observe completion and failures.
    ''' </summary>
    Private Function OnEndSalvaImgCateg(ByVal result As System.IAsyncResult) As Object()
        Me.EndSalvaImgCateg(result)
        Return Nothing
    End Function

    Private Sub OnSalvaImgCategCompleted(ByVal state As Object)
        If (Not (Me.SalvaImgCategCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            ' Operations without a result raise the framework's AsyncCompletedEventArgs, built
            ' from Error, Cancelled and UserState; e.Results is ignored.
            RaiseEvent SalvaImgCategCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub SalvaImgCategAsync(ByVal img() As Byte, ByVal filename As String, ByVal RcodDitta As Integer)
        Me.SalvaImgCategAsync(img, filename, RcodDitta, Nothing)
    End Sub

    ''' <summary>
    ''' The three SalvaImgCateg delegate fields are filled only by this method, the first time it
    ''' runs on an instance.
    ''' </summary>
    Public Overloads Sub SalvaImgCategAsync(ByVal img() As Byte, ByVal filename As String, ByVal RcodDitta As Integer, ByVal userState As Object)
        If (Me.onBeginSalvaImgCategDelegate Is Nothing) Then
            Me.onBeginSalvaImgCategDelegate = AddressOf Me.OnBeginSalvaImgCateg
        End If
        If (Me.onEndSalvaImgCategDelegate Is Nothing) Then
            Me.onEndSalvaImgCategDelegate = AddressOf Me.OnEndSalvaImgCateg
        End If
        If (Me.onSalvaImgCategCompletedDelegate Is Nothing) Then
            Me.onSalvaImgCategCompletedDelegate = AddressOf Me.OnSalvaImgCategCompleted
        End If
        ' The slot order {img, filename, RcodDitta} is the contract with OnBeginSalvaImgCateg.
        MyBase.InvokeAsync(Me.onBeginSalvaImgCategDelegate, New Object() {img, filename, RcodDitta}, Me.onEndSalvaImgCategDelegate, Me.onSalvaImgCategCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Like SalvaImgCateg, with rcodarticolo as an extra trailing Integer after RcodDitta.
    ''' </summary>
    Public Sub SalvaImg(ByVal img() As Byte, ByVal filename As String, ByVal RcodDitta As Integer, ByVal rcodarticolo As Integer) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.SalvaImg
        MyBase.Channel.SalvaImg(img, filename, RcodDitta, rcodarticolo)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginSalvaImg(ByVal img() As Byte, ByVal filename As String, ByVal RcodDitta As Integer, ByVal rcodarticolo As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginSalvaImg
        Return MyBase.Channel.BeginSalvaImg(img, filename, RcodDitta, rcodarticolo, callback, asyncState)
    End Function

    ''' <summary>
    ''' Must receive the IAsyncResult from BeginSalvaImg; calling it is the only way a Begin/End
    ''' caller learns whether the upload failed.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Sub EndSalvaImg(ByVal result As System.IAsyncResult) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndSalvaImg
        MyBase.Channel.EndSalvaImg(result)
    End Sub

    ''' <summary>
    ''' Four slots arrive: bytes, filename, RcodDitta, rcodarticolo. Slots 2 and 3 are both
    ''' Integers, so exchanging them in SalvaImgAsync would pass every cast: a call meant for
    ''' RcodDitta 1 and rcodarticolo 250 would silently send 250 and 1.
    ''' </summary>
    Private Function OnBeginSalvaImg(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim img() As Byte = CType(inValues(0), Byte())
        Dim filename As String = CType(inValues(1), String)
        Dim RcodDitta As Integer = CType(inValues(2), Integer)
        Dim rcodarticolo As Integer = CType(inValues(3), Integer)
        Return Me.BeginSalvaImg(img, filename, RcodDitta, rcodarticolo, callback, asyncState)
    End Function

    ''' <summary>
    ''' Nothing again stands for the empty result set of a Sub operation.
    ''' </summary>
    Private Function OnEndSalvaImg(ByVal result As System.IAsyncResult) As Object()
        Me.EndSalvaImg(result)
        Return Nothing
    End Function

    Private Sub OnSalvaImgCompleted(ByVal state As Object)
        If (Not (Me.SalvaImgCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent SalvaImgCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub SalvaImgAsync(ByVal img() As Byte, ByVal filename As String, ByVal RcodDitta As Integer, ByVal rcodarticolo As Integer)
        Me.SalvaImgAsync(img, filename, RcodDitta, rcodarticolo, Nothing)
    End Sub

    ''' <summary>
    ''' A call here may run alongside earlier SalvaImgAsync calls on the same client, and their
    ''' completion events follow the order in which replies arrive, not the order of the calls.
    ''' </summary>
    Public Overloads Sub SalvaImgAsync(ByVal img() As Byte, ByVal filename As String, ByVal RcodDitta As Integer, ByVal rcodarticolo As Integer, ByVal userState As Object)
        If (Me.onBeginSalvaImgDelegate Is Nothing) Then
            Me.onBeginSalvaImgDelegate = AddressOf Me.OnBeginSalvaImg
        End If
        If (Me.onEndSalvaImgDelegate Is Nothing) Then
            Me.onEndSalvaImgDelegate = AddressOf Me.OnEndSalvaImg
        End If
        If (Me.onSalvaImgCompletedDelegate Is Nothing) Then
            Me.onSalvaImgCompletedDelegate = AddressOf Me.OnSalvaImgCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginSalvaImgDelegate, New Object() {img, filename, RcodDitta, rcodarticolo}, Me.onEndSalvaImgDelegate, Me.onSalvaImgCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Sends a whole System.Data.DataTable along with RcodDitta. The table is serialized with its
    ''' schema and each row's RowState. A table with no TableName cannot be serialized, which fails
    ''' the call before the service sees it.
    ''' </summary>
    Public Sub SetAnagrafiche(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.SetAnagrafiche
        MyBase.Channel.SetAnagrafiche(DT, RcodDitta)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginSetAnagrafiche(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginSetAnagrafiche
        Return MyBase.Channel.BeginSetAnagrafiche(DT, RcodDitta, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Sub EndSetAnagrafiche(ByVal result As System.IAsyncResult) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndSetAnagrafiche
        MyBase.Channel.EndSetAnagrafiche(result)
    End Sub

    ''' <summary>
    ''' Slot 0 is cast back to DataTable and slot 1 is unboxed to Integer. A Nothing table passes
    ''' the cast unchanged and is handed to the channel as Nothing.
    ''' </summary>
    Private Function OnBeginSetAnagrafiche(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim DT As System.Data.DataTable = CType(inValues(0), System.Data.DataTable)
        Dim RcodDitta As Integer = CType(inValues(1), Integer)
        Return Me.BeginSetAnagrafiche(DT, RcodDitta, callback, asyncState)
    End Function

    Private Function OnEndSetAnagrafiche(ByVal result As System.IAsyncResult) As Object()
        Me.EndSetAnagrafiche(result)
        Return Nothing
    End Function

    ''' <summary>
    ''' Subscribers added after SetAnagraficheAsync was called but before the reply arrives still
    ''' receive this event, because the backing field is read only at completion time.
    ''' </summary>
    Private Sub OnSetAnagraficheCompleted(ByVal state As Object)
        If (Not (Me.SetAnagraficheCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent SetAnagraficheCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub SetAnagraficheAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
        Me.SetAnagraficheAsync(DT, RcodDitta, Nothing)
    End Sub

    Public Overloads Sub SetAnagraficheAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
        If (Me.onBeginSetAnagraficheDelegate Is Nothing) Then
            Me.onBeginSetAnagraficheDelegate = AddressOf Me.OnBeginSetAnagrafiche
        End If
        If (Me.onEndSetAnagraficheDelegate Is Nothing) Then
            Me.onEndSetAnagraficheDelegate = AddressOf Me.OnEndSetAnagrafiche
        End If
        If (Me.onSetAnagraficheCompletedDelegate Is Nothing) Then
            Me.onSetAnagraficheCompletedDelegate = AddressOf Me.OnSetAnagraficheCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginSetAnagraficheDelegate, New Object() {DT, RcodDitta}, Me.onEndSetAnagraficheDelegate, Me.onSetAnagraficheCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Same shape as SetAnagrafiche, a DataTable plus RcodDitta. The Implements clause maps it to
    ''' IMagazzinoWCF.SetArticoli, so code holding the interface reaches this same forwarding line.
    ''' </summary>
    Public Sub SetArticoli(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.SetArticoli
        MyBase.Channel.SetArticoli(DT, RcodDitta)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginSetArticoli(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginSetArticoli
        Return MyBase.Channel.BeginSetArticoli(DT, RcodDitta, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Sub EndSetArticoli(ByVal result As System.IAsyncResult) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndSetArticoli
        MyBase.Channel.EndSetArticoli(result)
    End Sub

    Private Function OnBeginSetArticoli(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim DT As System.Data.DataTable = CType(inValues(0), System.Data.DataTable)
        Dim RcodDitta As Integer = CType(inValues(1), Integer)
        Return Me.BeginSetArticoli(DT, RcodDitta, callback, asyncState)
    End Function

    Private Function OnEndSetArticoli(ByVal result As System.IAsyncResult) As Object()
        Me.EndSetArticoli(result)
        Return Nothing
    End Function

    ''' <summary>
    ''' If every handler is removed before the reply comes back, the outcome of this call, including
    ''' any Error, is dropped without trace.
    ''' </summary>
    Private Sub OnSetArticoliCompleted(ByVal state As Object)
        If (Not (Me.SetArticoliCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent SetArticoliCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub SetArticoliAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
        Me.SetArticoliAsync(DT, RcodDitta, Nothing)
    End Sub

    ''' <summary>
    ''' Calling SetArticoliAsync and SetAnagraficheAsync back to back starts two independent
    ''' requests. The client does not wait for the first, so any ordering the service needs between
    ''' them is up to the caller, who must wait for the first completion event.
    ''' </summary>
    Public Overloads Sub SetArticoliAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
        If (Me.onBeginSetArticoliDelegate Is Nothing) Then
            Me.onBeginSetArticoliDelegate = AddressOf Me.OnBeginSetArticoli
        End If
        If (Me.onEndSetArticoliDelegate Is Nothing) Then
            Me.onEndSetArticoliDelegate = AddressOf Me.OnEndSetArticoli
        End If
        If (Me.onSetArticoliCompletedDelegate Is Nothing) Then
            Me.onSetArticoliCompletedDelegate = AddressOf Me.OnSetArticoliCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginSetArticoliDelegate, New Object() {DT, RcodDitta}, Me.onEndSetArticoliDelegate, Me.onSetArticoliCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Takes Codarticolo first and RcodDitta second, the reverse of SalvaImg, where RcodDitta
    ''' precedes rcodarticolo. All of them are Integers, so an argument order mixed up between the
    ''' two calls compiles and runs.
    ''' </summary>
    Public Sub CancellaIMGarticoloCancellato(ByVal Codarticolo As Integer, ByVal RcodDitta As Integer) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.CancellaIMGarticoloCancellato
        MyBase.Channel.CancellaIMGarticoloCancellato(Codarticolo, RcodDitta)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginCancellaIMGarticoloCancellato(ByVal Codarticolo As Integer, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginCancellaIMGarticoloCancellato
        Return MyBase.Channel.BeginCancellaIMGarticoloCancellato(Codarticolo, RcodDitta, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Sub EndCancellaIMGarticoloCancellato(ByVal result As System.IAsyncResult) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndCancellaIMGarticoloCancellato
        MyBase.Channel.EndCancellaIMGarticoloCancellato(result)
    End Sub

    ''' <summary>
    ''' For Codarticolo 42 and RcodDitta 7 the array is {42, 7}; index 0 becomes Codarticolo and
    ''' index 1 RcodDitta, exactly as CancellaIMGarticoloCancellatoAsync packed them.
    ''' </summary>
    Private Function OnBeginCancellaIMGarticoloCancellato(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim Codarticolo As Integer = CType(inValues(0), Integer)
        Dim RcodDitta As Integer = CType(inValues(1), Integer)
        Return Me.BeginCancellaIMGarticoloCancellato(Codarticolo, RcodDitta, callback, asyncState)
    End Function

    Private Function OnEndCancellaIMGarticoloCancellato(ByVal result As System.IAsyncResult) As Object()
        Me.EndCancellaIMGarticoloCancellato(result)
        Return Nothing
    End Function

    Private Sub OnCancellaIMGarticoloCancellatoCompleted(ByVal state As Object)
        If (Not (Me.CancellaIMGarticoloCancellatoCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent CancellaIMGarticoloCancellatoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub CancellaIMGarticoloCancellatoAsync(ByVal Codarticolo As Integer, ByVal RcodDitta As Integer)
        Me.CancellaIMGarticoloCancellatoAsync(Codarticolo, RcodDitta, Nothing)
    End Sub

    ''' <summary>
    ''' Returns before the service has replied; only a completion event with Error Nothing shows
    ''' that the request finished without a fault.
    ''' </summary>
    Public Overloads Sub CancellaIMGarticoloCancellatoAsync(ByVal Codarticolo As Integer, ByVal RcodDitta As Integer, ByVal userState As Object)
        If (Me.onBeginCancellaIMGarticoloCancellatoDelegate Is Nothing) Then
            Me.onBeginCancellaIMGarticoloCancellatoDelegate = AddressOf Me.OnBeginCancellaIMGarticoloCancellato
        End If
        If (Me.onEndCancellaIMGarticoloCancellatoDelegate Is Nothing) Then
            Me.onEndCancellaIMGarticoloCancellatoDelegate = AddressOf Me.OnEndCancellaIMGarticoloCancellato
        End If
        If (Me.onCancellaIMGarticoloCancellatoCompletedDelegate Is Nothing) Then
            Me.onCancellaIMGarticoloCancellatoCompletedDelegate = AddressOf Me.OnCancellaIMGarticoloCancellatoCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginCancellaIMGarticoloCancellatoDelegate, New Object() {Codarticolo, RcodDitta}, Me.onEndCancellaIMGarticoloCancellatoDelegate, Me.onCancellaIMGarticoloCancellatoCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' The second argument is an Integer named guid, not a System.Guid. It is sent as a plain
    ''' 32-bit number in the position where the other table operations send RcodDitta.
    ''' </summary>
    Public Sub SetprodottiCorrelati(ByVal DT As System.Data.DataTable, ByVal guid As Integer) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.SetprodottiCorrelati
        MyBase.Channel.SetprodottiCorrelati(DT, guid)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginSetprodottiCorrelati(ByVal DT As System.Data.DataTable, ByVal guid As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginSetprodottiCorrelati
        Return MyBase.Channel.BeginSetprodottiCorrelati(DT, guid, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Sub EndSetprodottiCorrelati(ByVal result As System.IAsyncResult) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndSetprodottiCorrelati
        MyBase.Channel.EndSetprodottiCorrelati(result)
    End Sub

    Private Function OnBeginSetprodottiCorrelati(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim DT As System.Data.DataTable = CType(inValues(0), System.Data.DataTable)
        Dim guid As Integer = CType(inValues(1), Integer)
        Return Me.BeginSetprodottiCorrelati(DT, guid, callback, asyncState)
    End Function

    Private Function OnEndSetprodottiCorrelati(ByVal result As System.IAsyncResult) As Object()
        Me.EndSetprodottiCorrelati(result)
        Return Nothing
    End Function

    Private Sub OnSetprodottiCorrelatiCompleted(ByVal state As Object)
        If (Not (Me.SetprodottiCorrelatiCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent SetprodottiCorrelatiCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub SetprodottiCorrelatiAsync(ByVal DT As System.Data.DataTable, ByVal guid As Integer)
        Me.SetprodottiCorrelatiAsync(DT, guid, Nothing)
    End Sub

    ''' <summary>
    ''' userState given here comes back untouched as e.UserState, which lets the handler know which
    ''' table or request a completion refers to.
    ''' </summary>
    Public Overloads Sub SetprodottiCorrelatiAsync(ByVal DT As System.Data.DataTable, ByVal guid As Integer, ByVal userState As Object)
        If (Me.onBeginSetprodottiCorrelatiDelegate Is Nothing) Then
            Me.onBeginSetprodottiCorrelatiDelegate = AddressOf Me.OnBeginSetprodottiCorrelati
        End If
        If (Me.onEndSetprodottiCorrelatiDelegate Is Nothing) Then
            Me.onEndSetprodottiCorrelatiDelegate = AddressOf Me.OnEndSetprodottiCorrelati
        End If
        If (Me.onSetprodottiCorrelatiCompletedDelegate Is Nothing) Then
            Me.onSetprodottiCorrelatiCompletedDelegate = AddressOf Me.OnSetprodottiCorrelatiCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginSetprodottiCorrelatiDelegate, New Object() {DT, guid}, Me.onEndSetprodottiCorrelatiDelegate, Me.onSetprodottiCorrelatiCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Holds the calling thread for the full round trip. Called from a UI thread, it freezes the
    ''' interface until the service replies or the binding's send timeout expires;
    ''' SeTrigheCategoriaAsync avoids that.
    ''' </summary>
    Public Sub SeTrigheCategoria(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.SeTrigheCategoria
        MyBase.Channel.SeTrigheCategoria(DT, RcodDitta)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginSeTrigheCategoria(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginSeTrigheCategoria
        Return MyBase.Channel.BeginSeTrigheCategoria(DT, RcodDitta, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Sub EndSeTrigheCategoria(ByVal result As System.IAsyncResult) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndSeTrigheCategoria
        MyBase.Channel.EndSeTrigheCategoria(result)
    End Sub

    Private Function OnBeginSeTrigheCategoria(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim DT As System.Data.DataTable = CType(inValues(0), System.Data.DataTable)
        Dim RcodDitta As Integer = CType(inValues(1), Integer)
        Return Me.BeginSeTrigheCategoria(DT, RcodDitta, callback, asyncState)
    End Function

    Private Function OnEndSeTrigheCategoria(ByVal result As System.IAsyncResult) As Object()
        Me.EndSeTrigheCategoria(result)
        Return Nothing
    End Function

    Private Sub OnSeTrigheCategoriaCompleted(ByVal state As Object)
        If (Not (Me.SeTrigheCategoriaCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent SeTrigheCategoriaCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub SeTrigheCategoriaAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
        Me.SeTrigheCategoriaAsync(DT, RcodDitta, Nothing)
    End Sub

    ''' <summary>
    ''' When called from a thread with no SynchronizationContext, such as a console main thread or a
    ''' thread-pool worker, the completion event is raised on a thread-pool thread instead, so
    ''' handlers cannot assume a particular thread.
    ''' </summary>
    Public Overloads Sub SeTrigheCategoriaAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
        If (Me.onBeginSeTrigheCategoriaDelegate Is Nothing) Then
            Me.onBeginSeTrigheCategoriaDelegate = AddressOf Me.OnBeginSeTrigheCategoria
        End If
        If (Me.onEndSeTrigheCategoriaDelegate Is Nothing) Then
            Me.onEndSeTrigheCategoriaDelegate = AddressOf Me.OnEndSeTrigheCategoria
        End If
        If (Me.onSeTrigheCategoriaCompletedDelegate Is Nothing) Then
            Me.onSeTrigheCategoriaCompletedDelegate = AddressOf Me.OnSeTrigheCategoriaCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginSeTrigheCategoriaDelegate, New Object() {DT, RcodDitta}, Me.onEndSeTrigheCategoriaDelegate, Me.onSeTrigheCategoriaCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' If the underlying channel has entered the Faulted state, this and every later call on the
    ''' same client instance fails, and a new MagazzinoWCFClient must be created to continue.
    ''' </summary>
    Public Sub SeTCategorie(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.SeTCategorie
        MyBase.Channel.SeTCategorie(DT, RcodDitta)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginSeTCategorie(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginSeTCategorie
        Return MyBase.Channel.BeginSeTCategorie(DT, RcodDitta, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Sub EndSeTCategorie(ByVal result As System.IAsyncResult) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndSeTCategorie
        MyBase.Channel.EndSeTCategorie(result)
    End Sub

    Private Function OnBeginSeTCategorie(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim DT As System.Data.DataTable = CType(inValues(0), System.Data.DataTable)
        Dim RcodDitta As Integer = CType(inValues(1), Integer)
        Return Me.BeginSeTCategorie(DT, RcodDitta, callback, asyncState)
    End Function

    Private Function OnEndSeTCategorie(ByVal result As System.IAsyncResult) As Object()
        Me.EndSeTCategorie(result)
        Return Nothing
    End Function

    Private Sub OnSeTCategorieCompleted(ByVal state As Object)
        If (Not (Me.SeTCategorieCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent SeTCategorieCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub SeTCategorieAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
        Me.SeTCategorieAsync(DT, RcodDitta, Nothing)
    End Sub

    ''' <summary>
    ''' Several SeTCategorieAsync calls may be outstanding on one instance at once. Each gets its
    ''' own InvokeAsync operation, and after the first call the shared delegate fields are only
    ''' read.
    ''' </summary>
    Public Overloads Sub SeTCategorieAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
        If (Me.onBeginSeTCategorieDelegate Is Nothing) Then
            Me.onBeginSeTCategorieDelegate = AddressOf Me.OnBeginSeTCategorie
        End If
        If (Me.onEndSeTCategorieDelegate Is Nothing) Then
            Me.onEndSeTCategorieDelegate = AddressOf Me.OnEndSeTCategorie
        End If
        If (Me.onSeTCategorieCompletedDelegate Is Nothing) Then
            Me.onSeTCategorieCompletedDelegate = AddressOf Me.OnSeTCategorieCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginSeTCategorieDelegate, New Object() {DT, RcodDitta}, Me.onEndSeTCategorieDelegate, Me.onSeTCategorieCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' A service fault comes back as a FaultException, while a lost connection or an expired
    ''' timeout comes back as a CommunicationException or a TimeoutException, so callers can catch
    ''' these separately.
    ''' </summary>
    Public Sub SeTModalitaPagamento(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.SeTModalitaPagamento
        MyBase.Channel.SeTModalitaPagamento(DT, RcodDitta)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginSeTModalitaPagamento(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginSeTModalitaPagamento
        Return MyBase.Channel.BeginSeTModalitaPagamento(DT, RcodDitta, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Sub EndSeTModalitaPagamento(ByVal result As System.IAsyncResult) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndSeTModalitaPagamento
        MyBase.Channel.EndSeTModalitaPagamento(result)
    End Sub

    Private Function OnBeginSeTModalitaPagamento(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim DT As System.Data.DataTable = CType(inValues(0), System.Data.DataTable)
        Dim RcodDitta As Integer = CType(inValues(1), Integer)
        Return Me.BeginSeTModalitaPagamento(DT, RcodDitta, callback, asyncState)
    End Function

    Private Function OnEndSeTModalitaPagamento(ByVal result As System.IAsyncResult) As Object()
        Me.EndSeTModalitaPagamento(result)
        Return Nothing
    End Function

    ''' <summary>
    ''' Cancelled is forwarded from ClientBase as is. This class offers no way to cancel a call, so
    ''' Error alone separates success from failure.
    ''' </summary>
    Private Sub OnSeTModalitaPagamentoCompleted(ByVal state As Object)
        If (Not (Me.SeTModalitaPagamentoCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent SeTModalitaPagamentoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub SeTModalitaPagamentoAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
        Me.SeTModalitaPagamentoAsync(DT, RcodDitta, Nothing)
    End Sub

    Public Overloads Sub SeTModalitaPagamentoAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
        If (Me.onBeginSeTModalitaPagamentoDelegate Is Nothing) Then
            Me.onBeginSeTModalitaPagamentoDelegate = AddressOf Me.OnBeginSeTModalitaPagamento
        End If
        If (Me.onEndSeTModalitaPagamentoDelegate Is Nothing) Then
            Me.onEndSeTModalitaPagamentoDelegate = AddressOf Me.OnEndSeTModalitaPagamento
        End If
        If (Me.onSeTModalitaPagamentoCompletedDelegate Is Nothing) Then
            Me.onSeTModalitaPagamentoCompletedDelegate = AddressOf Me.OnSeTModalitaPagamentoCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginSeTModalitaPagamentoDelegate, New Object() {DT, RcodDitta}, Me.onEndSeTModalitaPagamentoDelegate, Me.onSeTModalitaPagamentoCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' RcodDitta comes before RcodTestaCarrello, and both are Integers. A call written as
    ''' CancellaOrdine(55, 3) when 3 is the RcodDitta sends RcodDitta 55 and RcodTestaCarrello 3
    ''' without any error on this side.
    ''' </summary>
    Public Sub CancellaOrdine(ByVal RcodDitta As Integer, ByVal RcodTestaCarrello As Integer) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.CancellaOrdine
        MyBase.Channel.CancellaOrdine(RcodDitta, RcodTestaCarrello)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginCancellaOrdine(ByVal RcodDitta As Integer, ByVal RcodTestaCarrello As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginCancellaOrdine
        Return MyBase.Channel.BeginCancellaOrdine(RcodDitta, RcodTestaCarrello, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Sub EndCancellaOrdine(ByVal result As System.IAsyncResult) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndCancellaOrdine
        MyBase.Channel.EndCancellaOrdine(result)
    End Sub

    ''' <summary>
    ''' Index 0 is RcodDitta and index 1 RcodTestaCarrello, matching the {RcodDitta,
    ''' RcodTestaCarrello} array in CancellaOrdineAsync.
    ''' </summary>
    Private Function OnBeginCancellaOrdine(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim RcodDitta As Integer = CType(inValues(0), Integer)
        Dim RcodTestaCarrello As Integer = CType(inValues(1), Integer)
        Return Me.BeginCancellaOrdine(RcodDitta, RcodTestaCarrello, callback, asyncState)
    End Function

    Private Function OnEndCancellaOrdine(ByVal result As System.IAsyncResult) As Object()
        Me.EndCancellaOrdine(result)
        Return Nothing
    End Function

    Private Sub OnCancellaOrdineCompleted(ByVal state As Object)
        If (Not (Me.CancellaOrdineCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent CancellaOrdineCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub CancellaOrdineAsync(ByVal RcodDitta As Integer, ByVal RcodTestaCarrello As Integer)
        Me.CancellaOrdineAsync(RcodDitta, RcodTestaCarrello, Nothing)
    End Sub

    Public Overloads Sub CancellaOrdineAsync(ByVal RcodDitta As Integer, ByVal RcodTestaCarrello As Integer, ByVal userState As Object)
        If (Me.onBeginCancellaOrdineDelegate Is Nothing) Then
            Me.onBeginCancellaOrdineDelegate = AddressOf Me.OnBeginCancellaOrdine
        End If
        If (Me.onEndCancellaOrdineDelegate Is Nothing) Then
            Me.onEndCancellaOrdineDelegate = AddressOf Me.OnEndCancellaOrdine
        End If
        If (Me.onCancellaOrdineCompletedDelegate Is Nothing) Then
            Me.onCancellaOrdineCompletedDelegate = AddressOf Me.OnCancellaOrdineCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginCancellaOrdineDelegate, New Object() {RcodDitta, RcodTestaCarrello}, Me.onEndCancellaOrdineDelegate, Me.onCancellaOrdineCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Returns a DataTable deserialized from the reply, a new object on each call; edits to it stay
    ''' local to this program.
    ''' </summary>
    Public Function GetOrdiniRighe(ByVal RcodDitta As Integer) As System.Data.DataTable Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.GetOrdiniRighe
        Return MyBase.Channel.GetOrdiniRighe(RcodDitta)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginGetOrdiniRighe(ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginGetOrdiniRighe
        Return MyBase.Channel.BeginGetOrdiniRighe(RcodDitta, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until the DataTable arrives if the request started by BeginGetOrdiniRighe is still
    ''' running.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function EndGetOrdiniRighe(ByVal result As System.IAsyncResult) As System.Data.DataTable Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndGetOrdiniRighe
        Return MyBase.Channel.EndGetOrdiniRighe(result)
    End Function

    Private Function OnBeginGetOrdiniRighe(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim RcodDitta As Integer = CType(inValues(0), Integer)
        Return Me.BeginGetOrdiniRighe(RcodDitta, callback, asyncState)
    End Function

    ''' <summary>
    ''' The received table becomes the single element of the result array, {table}, which the
    ''' GetOrdiniRigheCompletedEventArgs constructor receives as e.Results.
    ''' </summary>
    Private Function OnEndGetOrdiniRighe(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As System.Data.DataTable = Me.EndGetOrdiniRighe(result)
        Return New Object() {retVal}
    End Function

    Private Sub OnGetOrdiniRigheCompleted(ByVal state As Object)
        If (Not (Me.GetOrdiniRigheCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetOrdiniRigheCompleted(Me, New GetOrdiniRigheCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub GetOrdiniRigheAsync(ByVal RcodDitta As Integer)
        Me.GetOrdiniRigheAsync(RcodDitta, Nothing)
    End Sub

    Public Overloads Sub GetOrdiniRigheAsync(ByVal RcodDitta As Integer, ByVal userState As Object)
        If (Me.onBeginGetOrdiniRigheDelegate Is Nothing) Then
            Me.onBeginGetOrdiniRigheDelegate = AddressOf Me.OnBeginGetOrdiniRighe
        End If
        If (Me.onEndGetOrdiniRigheDelegate Is Nothing) Then
            Me.onEndGetOrdiniRigheDelegate = AddressOf Me.OnEndGetOrdiniRighe
        End If
        If (Me.onGetOrdiniRigheCompletedDelegate Is Nothing) Then
            Me.onGetOrdiniRigheCompletedDelegate = AddressOf Me.OnGetOrdiniRigheCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginGetOrdiniRigheDelegate, New Object() {RcodDitta}, Me.onEndGetOrdiniRigheDelegate, Me.onGetOrdiniRigheCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Takes the same two Integers in the same order as CancellaOrdine, RcodDitta then
    ''' RcodTestaCarrello, but returns a DataTable instead of nothing.
    ''' </summary>
    Public Function GetOrdiniRigheBYTestaCarrello(ByVal RcodDitta As Integer, ByVal RcodTestaCarrello As Integer) As System.Data.DataTable Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.GetOrdiniRigheBYTestaCarrello
        Return MyBase.Channel.GetOrdiniRigheBYTestaCarrello(RcodDitta, RcodTestaCarrello)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginGetOrdiniRigheBYTestaCarrello(ByVal RcodDitta As Integer, ByVal RcodTestaCarrello As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginGetOrdiniRigheBYTestaCarrello
        Return MyBase.Channel.BeginGetOrdiniRigheBYTestaCarrello(RcodDitta, RcodTestaCarrello, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function EndGetOrdiniRigheBYTestaCarrello(ByVal result As System.IAsyncResult) As System.Data.DataTable Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndGetOrdiniRigheBYTestaCarrello
        Return MyBase.Channel.EndGetOrdiniRigheBYTestaCarrello(result)
    End Function

    ''' <summary>
    ''' Parameter names are lost once values are boxed into the array, so only position links slot 0
    ''' to RcodDitta and slot 1 to RcodTestaCarrello.
    ''' </summary>
    Private Function OnBeginGetOrdiniRigheBYTestaCarrello(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim RcodDitta As Integer = CType(inValues(0), Integer)
        Dim RcodTestaCarrello As Integer = CType(inValues(1), Integer)
        Return Me.BeginGetOrdiniRigheBYTestaCarrello(RcodDitta, RcodTestaCarrello, callback, asyncState)
    End Function

    Private Function OnEndGetOrdiniRigheBYTestaCarrello(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As System.Data.DataTable = Me.EndGetOrdiniRigheBYTestaCarrello(result)
        Return New Object() {retVal}
    End Function

    Private Sub OnGetOrdiniRigheBYTestaCarrelloCompleted(ByVal state As Object)
        If (Not (Me.GetOrdiniRigheBYTestaCarrelloCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetOrdiniRigheBYTestaCarrelloCompleted(Me, New GetOrdiniRigheBYTestaCarrelloCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub GetOrdiniRigheBYTestaCarrelloAsync(ByVal RcodDitta As Integer, ByVal RcodTestaCarrello As Integer)
        Me.GetOrdiniRigheBYTestaCarrelloAsync(RcodDitta, RcodTestaCarrello, Nothing)
    End Sub

    Public Overloads Sub GetOrdiniRigheBYTestaCarrelloAsync(ByVal RcodDitta As Integer, ByVal RcodTestaCarrello As Integer, ByVal userState As Object)
        If (Me.onBeginGetOrdiniRigheBYTestaCarrelloDelegate Is Nothing) Then
            Me.onBeginGetOrdiniRigheBYTestaCarrelloDelegate = AddressOf Me.OnBeginGetOrdiniRigheBYTestaCarrello
        End If
        If (Me.onEndGetOrdiniRigheBYTestaCarrelloDelegate Is Nothing) Then
            Me.onEndGetOrdiniRigheBYTestaCarrelloDelegate = AddressOf Me.OnEndGetOrdiniRigheBYTestaCarrello
        End If
        If (Me.onGetOrdiniRigheBYTestaCarrelloCompletedDelegate Is Nothing) Then
            Me.onGetOrdiniRigheBYTestaCarrelloCompletedDelegate = AddressOf Me.OnGetOrdiniRigheBYTestaCarrelloCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginGetOrdiniRigheBYTestaCarrelloDelegate, New Object() {RcodDitta, RcodTestaCarrello}, Me.onEndGetOrdiniRigheBYTestaCarrelloDelegate, Me.onGetOrdiniRigheBYTestaCarrelloCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Returns a DataTable for RcodDitta; when the call fails, no table is returned and the
    ''' exception propagates instead.
    ''' </summary>
    Public Function GetOrdini(ByVal RcodDitta As Integer) As System.Data.DataTable Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.GetOrdini
        Return MyBase.Channel.GetOrdini(RcodDitta)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginGetOrdini(ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginGetOrdini
        Return MyBase.Channel.BeginGetOrdini(RcodDitta, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function EndGetOrdini(ByVal result As System.IAsyncResult) As System.Data.DataTable Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndGetOrdini
        Return MyBase.Channel.EndGetOrdini(result)
    End Function

    Private Function OnBeginGetOrdini(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim RcodDitta As Integer = CType(inValues(0), Integer)
        Return Me.BeginGetOrdini(RcodDitta, callback, asyncState)
    End Function

    Private Function OnEndGetOrdini(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As System.Data.DataTable = Me.EndGetOrdini(result)
        Return New Object() {retVal}
    End Function

    Private Sub OnGetOrdiniCompleted(ByVal state As Object)
        If (Not (Me.GetOrdiniCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetOrdiniCompleted(Me, New GetOrdiniCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub GetOrdiniAsync(ByVal RcodDitta As Integer)
        Me.GetOrdiniAsync(RcodDitta, Nothing)
    End Sub

    ''' <summary>
    ''' Starting GetOrdiniAsync and GetOrdiniRigheAsync together gives no guarantee which completion
    ''' event fires first, so a handler combining both tables must wait until both have arrived.
    ''' </summary>
    Public Overloads Sub GetOrdiniAsync(ByVal RcodDitta As Integer, ByVal userState As Object)
        If (Me.onBeginGetOrdiniDelegate Is Nothing) Then
            Me.onBeginGetOrdiniDelegate = AddressOf Me.OnBeginGetOrdini
        End If
        If (Me.onEndGetOrdiniDelegate Is Nothing) Then
            Me.onEndGetOrdiniDelegate = AddressOf Me.OnEndGetOrdini
        End If
        If (Me.onGetOrdiniCompletedDelegate Is Nothing) Then
            Me.onGetOrdiniCompletedDelegate = AddressOf Me.OnGetOrdiniCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginGetOrdiniDelegate, New Object() {RcodDitta}, Me.onEndGetOrdiniDelegate, Me.onGetOrdiniCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Same DataTable-plus-RcodDitta request as SeTSuperCategorie and SeTSottoCategorie; the client
    ''' adds nothing that links these calls, and each is a separate request.
    ''' </summary>
    Public Sub SeTRigheSUperSuperCategorie(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.SeTRigheSUperSuperCategorie
        MyBase.Channel.SeTRigheSUperSuperCategorie(DT, RcodDitta)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginSeTRigheSUperSuperCategorie(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginSeTRigheSUperSuperCategorie
        Return MyBase.Channel.BeginSeTRigheSUperSuperCategorie(DT, RcodDitta, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Sub EndSeTRigheSUperSuperCategorie(ByVal result As System.IAsyncResult) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndSeTRigheSUperSuperCategorie
        MyBase.Channel.EndSeTRigheSUperSuperCategorie(result)
    End Sub

    Private Function OnBeginSeTRigheSUperSuperCategorie(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim DT As System.Data.DataTable = CType(inValues(0), System.Data.DataTable)
        Dim RcodDitta As Integer = CType(inValues(1), Integer)
        Return Me.BeginSeTRigheSUperSuperCategorie(DT, RcodDitta, callback, asyncState)
    End Function

    Private Function OnEndSeTRigheSUperSuperCategorie(ByVal result As System.IAsyncResult) As Object()
        Me.EndSeTRigheSUperSuperCategorie(result)
        Return Nothing
    End Function

    Private Sub OnSeTRigheSUperSuperCategorieCompleted(ByVal state As Object)
        If (Not (Me.SeTRigheSUperSuperCategorieCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent SeTRigheSUperSuperCategorieCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub SeTRigheSUperSuperCategorieAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
        Me.SeTRigheSUperSuperCategorieAsync(DT, RcodDitta, Nothing)
    End Sub

    Public Overloads Sub SeTRigheSUperSuperCategorieAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
        If (Me.onBeginSeTRigheSUperSuperCategorieDelegate Is Nothing) Then
            Me.onBeginSeTRigheSUperSuperCategorieDelegate = AddressOf Me.OnBeginSeTRigheSUperSuperCategorie
        End If
        If (Me.onEndSeTRigheSUperSuperCategorieDelegate Is Nothing) Then
            Me.onEndSeTRigheSUperSuperCategorieDelegate = AddressOf Me.OnEndSeTRigheSUperSuperCategorie
        End If
        If (Me.onSeTRigheSUperSuperCategorieCompletedDelegate Is Nothing) Then
            Me.onSeTRigheSUperSuperCategorieCompletedDelegate = AddressOf Me.OnSeTRigheSUperSuperCategorieCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginSeTRigheSUperSuperCategorieDelegate, New Object() {DT, RcodDitta}, Me.onEndSeTRigheSUperSuperCategorieDelegate, Me.onSeTRigheSUperSuperCategorieCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' The table is serialized as a diffgram, so rows marked Deleted and the original values of
    ''' modified rows travel too. Calling AcceptChanges before the call drops that change
    ''' information.
    ''' </summary>
    Public Sub SeTScontiPromozioni(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.SeTScontiPromozioni
        MyBase.Channel.SeTScontiPromozioni(DT, RcodDitta)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginSeTScontiPromozioni(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginSeTScontiPromozioni
        Return MyBase.Channel.BeginSeTScontiPromozioni(DT, RcodDitta, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Sub EndSeTScontiPromozioni(ByVal result As System.IAsyncResult) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndSeTScontiPromozioni
        MyBase.Channel.EndSeTScontiPromozioni(result)
    End Sub

    Private Function OnBeginSeTScontiPromozioni(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim DT As System.Data.DataTable = CType(inValues(0), System.Data.DataTable)
        Dim RcodDitta As Integer = CType(inValues(1), Integer)
        Return Me.BeginSeTScontiPromozioni(DT, RcodDitta, callback, asyncState)
    End Function

    Private Function OnEndSeTScontiPromozioni(ByVal result As System.IAsyncResult) As Object()
        Me.EndSeTScontiPromozioni(result)
        Return Nothing
    End Function

    Private Sub OnSeTScontiPromozioniCompleted(ByVal state As Object)
        If (Not (Me.SeTScontiPromozioniCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent SeTScontiPromozioniCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub SeTScontiPromozioniAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
        Me.SeTScontiPromozioniAsync(DT, RcodDitta, Nothing)
    End Sub

    ''' <summary>
    ''' A failure while starting the request, including an InvalidCastException from
    ''' OnBeginSeTScontiPromozioni, is caught by InvokeAsync and delivered as e.Error rather than
    ''' thrown from this method.
    ''' </summary>
    Public Overloads Sub SeTScontiPromozioniAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
        If (Me.onBeginSeTScontiPromozioniDelegate Is Nothing) Then
            Me.onBeginSeTScontiPromozioniDelegate = AddressOf Me.OnBeginSeTScontiPromozioni
        End If
        If (Me.onEndSeTScontiPromozioniDelegate Is Nothing) Then
            Me.onEndSeTScontiPromozioniDelegate = AddressOf Me.OnEndSeTScontiPromozioni
        End If
        If (Me.onSeTScontiPromozioniCompletedDelegate Is Nothing) Then
            Me.onSeTScontiPromozioniCompletedDelegate = AddressOf Me.OnSeTScontiPromozioniCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginSeTScontiPromozioniDelegate, New Object() {DT, RcodDitta}, Me.onEndSeTScontiPromozioniDelegate, Me.onSeTScontiPromozioniCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' A DataTable with columns but no rows is still a valid argument and is sent with its schema;
    ''' the client does not check row counts.
    ''' </summary>
    Public Sub SeTSottoCategorie(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.SeTSottoCategorie
        MyBase.Channel.SeTSottoCategorie(DT, RcodDitta)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginSeTSottoCategorie(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginSeTSottoCategorie
        Return MyBase.Channel.BeginSeTSottoCategorie(DT, RcodDitta, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Sub EndSeTSottoCategorie(ByVal result As System.IAsyncResult) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndSeTSottoCategorie
        MyBase.Channel.EndSeTSottoCategorie(result)
    End Sub

    Private Function OnBeginSeTSottoCategorie(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim DT As System.Data.DataTable = CType(inValues(0), System.Data.DataTable)
        Dim RcodDitta As Integer = CType(inValues(1), Integer)
        Return Me.BeginSeTSottoCategorie(DT, RcodDitta, callback, asyncState)
    End Function

    Private Function OnEndSeTSottoCategorie(ByVal result As System.IAsyncResult) As Object()
        Me.EndSeTSottoCategorie(result)
        Return Nothing
    End Function

    Private Sub OnSeTSottoCategorieCompleted(ByVal state As Object)
        If (Not (Me.SeTSottoCategorieCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent SeTSottoCategorieCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub SeTSottoCategorieAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
        Me.SeTSottoCategorieAsync(DT, RcodDitta, Nothing)
    End Sub

    Public Overloads Sub SeTSottoCategorieAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
        If (Me.onBeginSeTSottoCategorieDelegate Is Nothing) Then
            Me.onBeginSeTSottoCategorieDelegate = AddressOf Me.OnBeginSeTSottoCategorie
        End If
        If (Me.onEndSeTSottoCategorieDelegate Is Nothing) Then
            Me.onEndSeTSottoCategorieDelegate = AddressOf Me.OnEndSeTSottoCategorie
        End If
        If (Me.onSeTSottoCategorieCompletedDelegate Is Nothing) Then
            Me.onSeTSottoCategorieCompletedDelegate = AddressOf Me.OnSeTSottoCategorieCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginSeTSottoCategorieDelegate, New Object() {DT, RcodDitta}, Me.onEndSeTSottoCategorieDelegate, Me.onSeTSottoCategorieCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Bound by the binding's send timeout: a table large enough that sending and processing take
    ''' longer than that fails with a TimeoutException.
    ''' </summary>
    Public Sub SeTSuperCategorie(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.SeTSuperCategorie
        MyBase.Channel.SeTSuperCategorie(DT, RcodDitta)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginSeTSuperCategorie(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginSeTSuperCategorie
        Return MyBase.Channel.BeginSeTSuperCategorie(DT, RcodDitta, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Sub EndSeTSuperCategorie(ByVal result As System.IAsyncResult) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndSeTSuperCategorie
        MyBase.Channel.EndSeTSuperCategorie(result)
    End Sub

    Private Function OnBeginSeTSuperCategorie(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim DT As System.Data.DataTable = CType(inValues(0), System.Data.DataTable)
        Dim RcodDitta As Integer = CType(inValues(1), Integer)
        Return Me.BeginSeTSuperCategorie(DT, RcodDitta, callback, asyncState)
    End Function

    Private Function OnEndSeTSuperCategorie(ByVal result As System.IAsyncResult) As Object()
        Me.EndSeTSuperCategorie(result)
        Return Nothing
    End Function

    Private Sub OnSeTSuperCategorieCompleted(ByVal state As Object)
        If (Not (Me.SeTSuperCategorieCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent SeTSuperCategorieCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub SeTSuperCategorieAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
        Me.SeTSuperCategorieAsync(DT, RcodDitta, Nothing)
    End Sub

    Public Overloads Sub SeTSuperCategorieAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
        If (Me.onBeginSeTSuperCategorieDelegate Is Nothing) Then
            Me.onBeginSeTSuperCategorieDelegate = AddressOf Me.OnBeginSeTSuperCategorie
        End If
        If (Me.onEndSeTSuperCategorieDelegate Is Nothing) Then
            Me.onEndSeTSuperCategorieDelegate = AddressOf Me.OnEndSeTSuperCategorie
        End If
        If (Me.onSeTSuperCategorieCompletedDelegate Is Nothing) Then
            Me.onSeTSuperCategorieCompletedDelegate = AddressOf Me.OnSeTSuperCategorieCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginSeTSuperCategorieDelegate, New Object() {DT, RcodDitta}, Me.onEndSeTSuperCategorieDelegate, Me.onSeTSuperCategorieCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' The Implements clause names IMagazzinoWCF.SeTTipoligie explicitly, so the local method name
    ''' could differ; the interface member name is what the contract uses.
    ''' </summary>
    Public Sub SeTTipoligie(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.SeTTipoligie
        MyBase.Channel.SeTTipoligie(DT, RcodDitta)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginSeTTipoligie(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginSeTTipoligie
        Return MyBase.Channel.BeginSeTTipoligie(DT, RcodDitta, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Sub EndSeTTipoligie(ByVal result As System.IAsyncResult) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndSeTTipoligie
        MyBase.Channel.EndSeTTipoligie(result)
    End Sub

    Private Function OnBeginSeTTipoligie(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim DT As System.Data.DataTable = CType(inValues(0), System.Data.DataTable)
        Dim RcodDitta As Integer = CType(inValues(1), Integer)
        Return Me.BeginSeTTipoligie(DT, RcodDitta, callback, asyncState)
    End Function

    Private Function OnEndSeTTipoligie(ByVal result As System.IAsyncResult) As Object()
        Me.EndSeTTipoligie(result)
        Return Nothing
    End Function

    Private Sub OnSeTTipoligieCompleted(ByVal state As Object)
        If (Not (Me.SeTTipoligieCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent SeTTipoligieCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub SeTTipoligieAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
        Me.SeTTipoligieAsync(DT, RcodDitta, Nothing)
    End Sub

    Public Overloads Sub SeTTipoligieAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
        If (Me.onBeginSeTTipoligieDelegate Is Nothing) Then
            Me.onBeginSeTTipoligieDelegate = AddressOf Me.OnBeginSeTTipoligie
        End If
        If (Me.onEndSeTTipoligieDelegate Is Nothing) Then
            Me.onEndSeTTipoligieDelegate = AddressOf Me.OnEndSeTTipoligie
        End If
        If (Me.onSeTTipoligieCompletedDelegate Is Nothing) Then
            Me.onSeTTipoligieCompletedDelegate = AddressOf Me.OnSeTTipoligieCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginSeTTipoligieDelegate, New Object() {DT, RcodDitta}, Me.onEndSeTTipoligieDelegate, Me.onSeTTipoligieCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Because this Sub has no result, a normal return only means the request completed without a
    ''' fault; it says nothing about what the service did with the rows.
    ''' </summary>
    Public Sub SeTImpostazioni(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.SeTImpostazioni
        MyBase.Channel.SeTImpostazioni(DT, RcodDitta)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginSeTImpostazioni(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginSeTImpostazioni
        Return MyBase.Channel.BeginSeTImpostazioni(DT, RcodDitta, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Sub EndSeTImpostazioni(ByVal result As System.IAsyncResult) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndSeTImpostazioni
        MyBase.Channel.EndSeTImpostazioni(result)
    End Sub

    Private Function OnBeginSeTImpostazioni(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim DT As System.Data.DataTable = CType(inValues(0), System.Data.DataTable)
        Dim RcodDitta As Integer = CType(inValues(1), Integer)
        Return Me.BeginSeTImpostazioni(DT, RcodDitta, callback, asyncState)
    End Function

    Private Function OnEndSeTImpostazioni(ByVal result As System.IAsyncResult) As Object()
        Me.EndSeTImpostazioni(result)
        Return Nothing
    End Function

    Private Sub OnSeTImpostazioniCompleted(ByVal state As Object)
        If (Not (Me.SeTImpostazioniCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent SeTImpostazioniCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub SeTImpostazioniAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
        Me.SeTImpostazioniAsync(DT, RcodDitta, Nothing)
    End Sub

    Public Overloads Sub SeTImpostazioniAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
        If (Me.onBeginSeTImpostazioniDelegate Is Nothing) Then
            Me.onBeginSeTImpostazioniDelegate = AddressOf Me.OnBeginSeTImpostazioni
        End If
        If (Me.onEndSeTImpostazioniDelegate Is Nothing) Then
            Me.onEndSeTImpostazioniDelegate = AddressOf Me.OnEndSeTImpostazioni
        End If
        If (Me.onSeTImpostazioniCompletedDelegate Is Nothing) Then
            Me.onSeTImpostazioniCompletedDelegate = AddressOf Me.OnSeTImpostazioniCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginSeTImpostazioniDelegate, New Object() {DT, RcodDitta}, Me.onEndSeTImpostazioniDelegate, Me.onSeTImpostazioniCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' When this throws a TimeoutException, the request may still have reached the service and been
    ''' processed, so retrying can send the same table twice.
    ''' </summary>
    Public Sub SeTTipoligieRighe(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.SeTTipoligieRighe
        MyBase.Channel.SeTTipoligieRighe(DT, RcodDitta)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginSeTTipoligieRighe(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginSeTTipoligieRighe
        Return MyBase.Channel.BeginSeTTipoligieRighe(DT, RcodDitta, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Sub EndSeTTipoligieRighe(ByVal result As System.IAsyncResult) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndSeTTipoligieRighe
        MyBase.Channel.EndSeTTipoligieRighe(result)
    End Sub

    Private Function OnBeginSeTTipoligieRighe(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim DT As System.Data.DataTable = CType(inValues(0), System.Data.DataTable)
        Dim RcodDitta As Integer = CType(inValues(1), Integer)
        Return Me.BeginSeTTipoligieRighe(DT, RcodDitta, callback, asyncState)
    End Function

    Private Function OnEndSeTTipoligieRighe(ByVal result As System.IAsyncResult) As Object()
        Me.EndSeTTipoligieRighe(result)
        Return Nothing
    End Function

    Private Sub OnSeTTipoligieRigheCompleted(ByVal state As Object)
        If (Not (Me.SeTTipoligieRigheCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent SeTTipoligieRigheCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub SeTTipoligieRigheAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
        Me.SeTTipoligieRigheAsync(DT, RcodDitta, Nothing)
    End Sub

    Public Overloads Sub SeTTipoligieRigheAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
        If (Me.onBeginSeTTipoligieRigheDelegate Is Nothing) Then
            Me.onBeginSeTTipoligieRigheDelegate = AddressOf Me.OnBeginSeTTipoligieRighe
        End If
        If (Me.onEndSeTTipoligieRigheDelegate Is Nothing) Then
            Me.onEndSeTTipoligieRigheDelegate = AddressOf Me.OnEndSeTTipoligieRighe
        End If
        If (Me.onSeTTipoligieRigheCompletedDelegate Is Nothing) Then
            Me.onSeTTipoligieRigheCompletedDelegate = AddressOf Me.OnSeTTipoligieRigheCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginSeTTipoligieRigheDelegate, New Object() {DT, RcodDitta}, Me.onEndSeTTipoligieRigheDelegate, Me.onSeTTipoligieRigheCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Passes the DataTable and RcodDitta unchanged to the channel; any checking of the rows
    ''' happens outside this class.
    ''' </summary>
    Public Sub SetGiacenze(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.SetGiacenze
        MyBase.Channel.SetGiacenze(DT, RcodDitta)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginSetGiacenze(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginSetGiacenze
        Return MyBase.Channel.BeginSetGiacenze(DT, RcodDitta, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Sub EndSetGiacenze(ByVal result As System.IAsyncResult) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndSetGiacenze
        MyBase.Channel.EndSetGiacenze(result)
    End Sub

    Private Function OnBeginSetGiacenze(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim DT As System.Data.DataTable = CType(inValues(0), System.Data.DataTable)
        Dim RcodDitta As Integer = CType(inValues(1), Integer)
        Return Me.BeginSetGiacenze(DT, RcodDitta, callback, asyncState)
    End Function

    Private Function OnEndSetGiacenze(ByVal result As System.IAsyncResult) As Object()
        Me.EndSetGiacenze(result)
        Return Nothing
    End Function

    Private Sub OnSetGiacenzeCompleted(ByVal state As Object)
        If (Not (Me.SetGiacenzeCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent SetGiacenzeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub SetGiacenzeAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
        Me.SetGiacenzeAsync(DT, RcodDitta, Nothing)
    End Sub

    Public Overloads Sub SetGiacenzeAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
        If (Me.onBeginSetGiacenzeDelegate Is Nothing) Then
            Me.onBeginSetGiacenzeDelegate = AddressOf Me.OnBeginSetGiacenze
        End If
        If (Me.onEndSetGiacenzeDelegate Is Nothing) Then
            Me.onEndSetGiacenzeDelegate = AddressOf Me.OnEndSetGiacenze
        End If
        If (Me.onSetGiacenzeCompletedDelegate Is Nothing) Then
            Me.onSetGiacenzeCompletedDelegate = AddressOf Me.OnSetGiacenzeCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginSetGiacenzeDelegate, New Object() {DT, RcodDitta}, Me.onEndSetGiacenzeDelegate, Me.onSetGiacenzeCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Sends image records as a DataTable, unlike SalvaImg, which sends raw bytes with a file name.
    ''' </summary>
    Public Sub SetImmaginiArticoli(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.SetImmaginiArticoli
        MyBase.Channel.SetImmaginiArticoli(DT, RcodDitta)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginSetImmaginiArticoli(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginSetImmaginiArticoli
        Return MyBase.Channel.BeginSetImmaginiArticoli(DT, RcodDitta, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Sub EndSetImmaginiArticoli(ByVal result As System.IAsyncResult) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndSetImmaginiArticoli
        MyBase.Channel.EndSetImmaginiArticoli(result)
    End Sub

    Private Function OnBeginSetImmaginiArticoli(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim DT As System.Data.DataTable = CType(inValues(0), System.Data.DataTable)
        Dim RcodDitta As Integer = CType(inValues(1), Integer)
        Return Me.BeginSetImmaginiArticoli(DT, RcodDitta, callback, asyncState)
    End Function

    Private Function OnEndSetImmaginiArticoli(ByVal result As System.IAsyncResult) As Object()
        Me.EndSetImmaginiArticoli(result)
        Return Nothing
    End Function

    Private Sub OnSetImmaginiArticoliCompleted(ByVal state As Object)
        If (Not (Me.SetImmaginiArticoliCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent SetImmaginiArticoliCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub SetImmaginiArticoliAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
        Me.SetImmaginiArticoliAsync(DT, RcodDitta, Nothing)
    End Sub

    Public Overloads Sub SetImmaginiArticoliAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
        If (Me.onBeginSetImmaginiArticoliDelegate Is Nothing) Then
            Me.onBeginSetImmaginiArticoliDelegate = AddressOf Me.OnBeginSetImmaginiArticoli
        End If
        If (Me.onEndSetImmaginiArticoliDelegate Is Nothing) Then
            Me.onEndSetImmaginiArticoliDelegate = AddressOf Me.OnEndSetImmaginiArticoli
        End If
        If (Me.onSetImmaginiArticoliCompletedDelegate Is Nothing) Then
            Me.onSetImmaginiArticoliCompletedDelegate = AddressOf Me.OnSetImmaginiArticoliCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginSetImmaginiArticoliDelegate, New Object() {DT, RcodDitta}, Me.onEndSetImmaginiArticoliDelegate, Me.onSetImmaginiArticoliCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Same DataTable-plus-RcodDitta request. With no result, its Async path ends in
    ''' SetnazioniCompleted with a plain AsyncCompletedEventArgs.
    ''' </summary>
    Public Sub Setnazioni(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.Setnazioni
        MyBase.Channel.Setnazioni(DT, RcodDitta)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginSetnazioni(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginSetnazioni
        Return MyBase.Channel.BeginSetnazioni(DT, RcodDitta, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Sub EndSetnazioni(ByVal result As System.IAsyncResult) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndSetnazioni
        MyBase.Channel.EndSetnazioni(result)
    End Sub

    Private Function OnBeginSetnazioni(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim DT As System.Data.DataTable = CType(inValues(0), System.Data.DataTable)
        Dim RcodDitta As Integer = CType(inValues(1), Integer)
        Return Me.BeginSetnazioni(DT, RcodDitta, callback, asyncState)
    End Function

    Private Function OnEndSetnazioni(ByVal result As System.IAsyncResult) As Object()
        Me.EndSetnazioni(result)
        Return Nothing
    End Function

    Private Sub OnSetnazioniCompleted(ByVal state As Object)
        If (Not (Me.SetnazioniCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent SetnazioniCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub SetnazioniAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
        Me.SetnazioniAsync(DT, RcodDitta, Nothing)
    End Sub

    Public Overloads Sub SetnazioniAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
        If (Me.onBeginSetnazioniDelegate Is Nothing) Then
            Me.onBeginSetnazioniDelegate = AddressOf Me.OnBeginSetnazioni
        End If
        If (Me.onEndSetnazioniDelegate Is Nothing) Then
            Me.onEndSetnazioniDelegate = AddressOf Me.OnEndSetnazioni
        End If
        If (Me.onSetnazioniCompletedDelegate Is Nothing) Then
            Me.onSetnazioniCompletedDelegate = AddressOf Me.OnSetnazioniCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginSetnazioniDelegate, New Object() {DT, RcodDitta}, Me.onEndSetnazioniDelegate, Me.onSetnazioniCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Like Setnazioni; unlike Setcitta just below, it returns nothing.
    ''' </summary>
    Public Sub Setprovince(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.Setprovince
        MyBase.Channel.Setprovince(DT, RcodDitta)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginSetprovince(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginSetprovince
        Return MyBase.Channel.BeginSetprovince(DT, RcodDitta, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Sub EndSetprovince(ByVal result As System.IAsyncResult) Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndSetprovince
        MyBase.Channel.EndSetprovince(result)
    End Sub

    Private Function OnBeginSetprovince(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim DT As System.Data.DataTable = CType(inValues(0), System.Data.DataTable)
        Dim RcodDitta As Integer = CType(inValues(1), Integer)
        Return Me.BeginSetprovince(DT, RcodDitta, callback, asyncState)
    End Function

    Private Function OnEndSetprovince(ByVal result As System.IAsyncResult) As Object()
        Me.EndSetprovince(result)
        Return Nothing
    End Function

    Private Sub OnSetprovinceCompleted(ByVal state As Object)
        If (Not (Me.SetprovinceCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent SetprovinceCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub SetprovinceAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
        Me.SetprovinceAsync(DT, RcodDitta, Nothing)
    End Sub

    Public Overloads Sub SetprovinceAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
        If (Me.onBeginSetprovinceDelegate Is Nothing) Then
            Me.onBeginSetprovinceDelegate = AddressOf Me.OnBeginSetprovince
        End If
        If (Me.onEndSetprovinceDelegate Is Nothing) Then
            Me.onEndSetprovinceDelegate = AddressOf Me.OnEndSetprovince
        End If
        If (Me.onSetprovinceCompletedDelegate Is Nothing) Then
            Me.onSetprovinceCompletedDelegate = AddressOf Me.OnSetprovinceCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginSetprovinceDelegate, New Object() {DT, RcodDitta}, Me.onEndSetprovinceDelegate, Me.onSetprovinceCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' The only table-sending operation that returns a value, and that value is declared only as
    ''' Object. The caller must cast it to whatever the service sends back, so a wrong cast fails at
    ''' the caller, not here.
    ''' </summary>
    Public Function Setcitta(ByVal _DT As System.Data.DataTable, ByVal _RcodDitta As Integer) As Object Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.Setcitta
        Return MyBase.Channel.Setcitta(_DT, _RcodDitta)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginSetcitta(ByVal _DT As System.Data.DataTable, ByVal _RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginSetcitta
        Return MyBase.Channel.BeginSetcitta(_DT, _RcodDitta, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the same untyped Object that Setcitta would, so Begin/End callers also need to cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function EndSetcitta(ByVal result As System.IAsyncResult) As Object Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndSetcitta
        Return MyBase.Channel.EndSetcitta(result)
    End Function

    ''' <summary>
    ''' Unpacks _DT from slot 0 and _RcodDitta from slot 1, as SetcittaAsync packed them.
    ''' </summary>
    Private Function OnBeginSetcitta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim _DT As System.Data.DataTable = CType(inValues(0), System.Data.DataTable)
        Dim _RcodDitta As Integer = CType(inValues(1), Integer)
        Return Me.BeginSetcitta(_DT, _RcodDitta, callback, asyncState)
    End Function

    ''' <summary>
    ''' The Object reply becomes element 0 of the result array. A Nothing reply still produces the
    ''' one-element array {Nothing}, so an empty result is not confused with a failed call, whose
    ''' Results is Nothing.
    ''' </summary>
    Private Function OnEndSetcitta(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As Object = Me.EndSetcitta(result)
        Return New Object() {retVal}
    End Function

    Private Sub OnSetcittaCompleted(ByVal state As Object)
        If (Not (Me.SetcittaCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent SetcittaCompleted(Me, New SetcittaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub SetcittaAsync(ByVal _DT As System.Data.DataTable, ByVal _RcodDitta As Integer)
        Me.SetcittaAsync(_DT, _RcodDitta, Nothing)
    End Sub

    Public Overloads Sub SetcittaAsync(ByVal _DT As System.Data.DataTable, ByVal _RcodDitta As Integer, ByVal userState As Object)
        If (Me.onBeginSetcittaDelegate Is Nothing) Then
            Me.onBeginSetcittaDelegate = AddressOf Me.OnBeginSetcitta
        End If
        If (Me.onEndSetcittaDelegate Is Nothing) Then
            Me.onEndSetcittaDelegate = AddressOf Me.OnEndSetcitta
        End If
        If (Me.onSetcittaCompletedDelegate Is Nothing) Then
            Me.onSetcittaCompletedDelegate = AddressOf Me.OnSetcittaCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginSetcittaDelegate, New Object() {_DT, _RcodDitta}, Me.onEndSetcittaDelegate, Me.onSetcittaCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Sends six Strings and returns an Integer. The Strings are passed as given, and a Nothing
    ''' argument is handed to the channel as Nothing.
    ''' </summary>
    Public Function GETidAnagrafica(ByVal Ragione_Sociale As String, ByVal Indirizzo As String, ByVal Codice_Fiscale As String, ByVal Partita_Iva As String, ByVal telefono As String, ByVal Email As String) As Integer Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.GETidAnagrafica
        Return MyBase.Channel.GETidAnagrafica(Ragione_Sociale, Indirizzo, Codice_Fiscale, Partita_Iva, telefono, Email)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginGETidAnagrafica(ByVal Ragione_Sociale As String, ByVal Indirizzo As String, ByVal Codice_Fiscale As String, ByVal Partita_Iva As String, ByVal telefono As String, ByVal Email As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginGETidAnagrafica
        Return MyBase.Channel.BeginGETidAnagrafica(Ragione_Sociale, Indirizzo, Codice_Fiscale, Partita_Iva, telefono, Email, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function EndGETidAnagrafica(ByVal result As System.IAsyncResult) As Integer Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndGETidAnagrafica
        Return MyBase.Channel.EndGETidAnagrafica(result)
    End Function

    ''' <summary>
    ''' Six String slots arrive in a fixed order: Ragione_Sociale, Indirizzo, Codice_Fiscale,
    ''' Partita_Iva, telefono, Email. Every cast succeeds whatever the content, so swapping
    ''' Codice_Fiscale and Partita_Iva in GETidAnagraficaAsync would send each value in the other's
    ''' place with no error.
    ''' </summary>
    Private Function OnBeginGETidAnagrafica(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim Ragione_Sociale As String = CType(inValues(0), String)
        Dim Indirizzo As String = CType(inValues(1), String)
        Dim Codice_Fiscale As String = CType(inValues(2), String)
        Dim Partita_Iva As String = CType(inValues(3), String)
        Dim telefono As String = CType(inValues(4), String)
        Dim Email As String = CType(inValues(5), String)
        Return Me.BeginGETidAnagrafica(Ragione_Sociale, Indirizzo, Codice_Fiscale, Partita_Iva, telefono, Email, callback, asyncState)
    End Function

    ''' <summary>
    ''' For a reply of 17, the result array is {17}.
    ''' </summary>
    Private Function OnEndGETidAnagrafica(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As Integer = Me.EndGETidAnagrafica(result)
        Return New Object() {retVal}
    End Function

    Private Sub OnGETidAnagraficaCompleted(ByVal state As Object)
        If (Not (Me.GETidAnagraficaCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent GETidAnagraficaCompleted(Me, New GETidAnagraficaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub GETidAnagraficaAsync(ByVal Ragione_Sociale As String, ByVal Indirizzo As String, ByVal Codice_Fiscale As String, ByVal Partita_Iva As String, ByVal telefono As String, ByVal Email As String)
        Me.GETidAnagraficaAsync(Ragione_Sociale, Indirizzo, Codice_Fiscale, Partita_Iva, telefono, Email, Nothing)
    End Sub

    Public Overloads Sub GETidAnagraficaAsync(ByVal Ragione_Sociale As String, ByVal Indirizzo As String, ByVal Codice_Fiscale As String, ByVal Partita_Iva As String, ByVal telefono As String, ByVal Email As String, ByVal userState As Object)
        If (Me.onBeginGETidAnagraficaDelegate Is Nothing) Then
            Me.onBeginGETidAnagraficaDelegate = AddressOf Me.OnBeginGETidAnagrafica
        End If
        If (Me.onEndGETidAnagraficaDelegate Is Nothing) Then
            Me.onEndGETidAnagraficaDelegate = AddressOf Me.OnEndGETidAnagrafica
        End If
        If (Me.onGETidAnagraficaCompletedDelegate Is Nothing) Then
            Me.onGETidAnagraficaCompletedDelegate = AddressOf Me.OnGETidAnagraficaCompleted
        End If
        ' The array order must match OnBeginGETidAnagrafica slot for slot.
        MyBase.InvokeAsync(Me.onBeginGETidAnagraficaDelegate, New Object() {Ragione_Sociale, Indirizzo, Codice_Fiscale, Partita_Iva, telefono, Email}, Me.onEndGETidAnagraficaDelegate, Me.onGETidAnagraficaCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Takes RcodAnagrafica rather than RcodDitta and returns the service's Integer reply; this
    ''' client gives that number no meaning of its own.
    ''' </summary>
    Public Function cancellaTutteImm(ByVal RcodAnagrafica As Integer) As Integer Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.cancellaTutteImm
        Return MyBase.Channel.cancellaTutteImm(RcodAnagrafica)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BegincancellaTutteImm(ByVal RcodAnagrafica As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BegincancellaTutteImm
        Return MyBase.Channel.BegincancellaTutteImm(RcodAnagrafica, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function EndcancellaTutteImm(ByVal result As System.IAsyncResult) As Integer Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndcancellaTutteImm
        Return MyBase.Channel.EndcancellaTutteImm(result)
    End Function

    Private Function OnBegincancellaTutteImm(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim RcodAnagrafica As Integer = CType(inValues(0), Integer)
        Return Me.BegincancellaTutteImm(RcodAnagrafica, callback, asyncState)
    End Function

    Private Function OnEndcancellaTutteImm(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As Integer = Me.EndcancellaTutteImm(result)
        Return New Object() {retVal}
    End Function

    Private Sub OncancellaTutteImmCompleted(ByVal state As Object)
        If (Not (Me.cancellaTutteImmCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent cancellaTutteImmCompleted(Me, New cancellaTutteImmCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub cancellaTutteImmAsync(ByVal RcodAnagrafica As Integer)
        Me.cancellaTutteImmAsync(RcodAnagrafica, Nothing)
    End Sub

    Public Overloads Sub cancellaTutteImmAsync(ByVal RcodAnagrafica As Integer, ByVal userState As Object)
        If (Me.onBegincancellaTutteImmDelegate Is Nothing) Then
            Me.onBegincancellaTutteImmDelegate = AddressOf Me.OnBegincancellaTutteImm
        End If
        If (Me.onEndcancellaTutteImmDelegate Is Nothing) Then
            Me.onEndcancellaTutteImmDelegate = AddressOf Me.OnEndcancellaTutteImm
        End If
        If (Me.oncancellaTutteImmCompletedDelegate Is Nothing) Then
            Me.oncancellaTutteImmCompletedDelegate = AddressOf Me.OncancellaTutteImmCompleted
        End If
        MyBase.InvokeAsync(Me.onBegincancellaTutteImmDelegate, New Object() {RcodAnagrafica}, Me.onEndcancellaTutteImmDelegate, Me.oncancellaTutteImmCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Sends StrSql and Tabella as given and returns the service's Integer reply; this client
    ''' neither inspects nor changes the text.
    ''' </summary>
    Public Function ExecSQL(ByVal StrSql As String, ByVal Tabella As String) As Integer Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.ExecSQL
        Return MyBase.Channel.ExecSQL(StrSql, Tabella)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function BeginExecSQL(ByVal StrSql As String, ByVal Tabella As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.BeginExecSQL
        Return MyBase.Channel.BeginExecSQL(StrSql, Tabella, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function EndExecSQL(ByVal result As System.IAsyncResult) As Integer Implements Magazzino.MagazzinoWCF.IMagazzinoWCF.EndExecSQL
        Return MyBase.Channel.EndExecSQL(result)
    End Function

    ''' <summary>
    ''' Two String slots: 0 is StrSql and 1 is Tabella. Both cast from String, so reversing them in
    ''' ExecSQLAsync would not fail here.
    ''' </summary>
    Private Function OnBeginExecSQL(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim StrSql As String = CType(inValues(0), String)
        Dim Tabella As String = CType(inValues(1), String)
        Return Me.BeginExecSQL(StrSql, Tabella, callback, asyncState)
    End Function

    ''' <summary>
    ''' A reply of 0 is wrapped as {0} like any other value; only e.Error marks a failed call,
    ''' because Results is Nothing then.
    ''' </summary>
    Private Function OnEndExecSQL(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As Integer = Me.EndExecSQL(result)
        Return New Object() {retVal}
    End Function

    Private Sub OnExecSQLCompleted(ByVal state As Object)
        If (Not (Me.ExecSQLCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of Magazzino.MagazzinoWCF.IMagazzinoWCF).InvokeAsyncCompletedEventArgs)
            RaiseEvent ExecSQLCompleted(Me, New ExecSQLCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub ExecSQLAsync(ByVal StrSql As String, ByVal Tabella As String)
        Me.ExecSQLAsync(StrSql, Tabella, Nothing)
    End Sub

    ''' <summary>
    ''' Like the other Async entry points, returns at once and reports through ExecSQLCompleted,
    ''' carrying userState back to the handler.
    ''' </summary>
    Public Overloads Sub ExecSQLAsync(ByVal StrSql As String, ByVal Tabella As String, ByVal userState As Object)
        If (Me.onBeginExecSQLDelegate Is Nothing) Then
            Me.onBeginExecSQLDelegate = AddressOf Me.OnBeginExecSQL
        End If
        If (Me.onEndExecSQLDelegate Is Nothing) Then
            Me.onEndExecSQLDelegate = AddressOf Me.OnEndExecSQL
        End If
        If (Me.onExecSQLCompletedDelegate Is Nothing) Then
            Me.onExecSQLCompletedDelegate = AddressOf Me.OnExecSQLCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginExecSQLDelegate, New Object() {StrSql, Tabella}, Me.onEndExecSQLDelegate, Me.onExecSQLCompletedDelegate, userState)
    End Sub
#End Region

End Class
End Namespace
