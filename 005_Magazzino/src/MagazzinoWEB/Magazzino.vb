' Wraps each operation of a SOAP web service in a client class derived from
' SoapHttpClientProtocol. Every operation has a blocking method that passes its arguments to
' Invoke and, for operations that return something, casts element 0 of the reply. A pair of Async
' overloads starts the same call through InvokeAsync and later raises a matching Completed event.
' Each operation owns one SendOrPostCallback field, created on the first asynchronous call and
' then reused, which routes completion to a private handler that repackages the framework's
' InvokeCompletedEventArgs. The shadowed Url and UseDefaultCredentials properties share the
' useDefaultCredentialsSetExplicitly flag, so default credentials stay on for a local development
' endpoint and are dropped when Url moves to another host, unless the caller chose them.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace MagazzinoWEB
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members instead of into them, and
    ''' DesignerCategory("code") makes Visual Studio open the class as code rather than in a
    ''' designer. WebServiceBinding names the SOAP binding and namespace that the SoapDocumentMethod
    ''' attributes below refer to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="MagazzinoSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class Magazzino
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for ArrivedAsync. It stays Nothing until the first asynchronous
        ''' Arrived call creates it, so a proxy used only synchronously never allocates these
        ''' delegates. Every other OperationCompleted field below follows the same lazy pattern for
        ''' its own operation.
        ''' </summary>
        Private ArrivedOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Shared by both GetStatoUploadAsync overloads, because the overload without userState
        ''' forwards to the one that fills this field.
        ''' </summary>
        Private GetStatoUploadOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by IMGexistAsync and read back on every later call, so one delegate serves any
        ''' number of overlapping IMGexist requests.
        ''' </summary>
        Private IMGexistOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Used by SalvaImgAsync. SalvaImg returns nothing, so its completion carries only Error,
        ''' Cancelled and UserState.
        ''' </summary>
        Private SalvaImgOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SalvaImgCategOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The table-upload operations from here on each keep their own callback, so completions of
        ''' different operations never share a handler.
        ''' </summary>
        Private SetAnagraficheOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetArticoliOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetprodottiCorrelatiOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SeTrigheCategoriaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SeTCategorieOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SeTModalitaPagamentoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CancellaOrdineOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetOrdiniRigheOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetOrdiniRigheBYTestaCarrelloOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetOrdiniOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SeTRigheSUperSuperCategorieOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SeTScontiPromozioniOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SeTSottoCategorieOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SeTSuperCategorieOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SeTTipoligieOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SeTImpostazioniOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SeTTipoligieRigheOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetGiacenzeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetImmaginiArticoliOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ClsAnagAsync, the only operation here whose reply is a
        ''' CLS_AnagraficaAzienda.
        ''' </summary>
        Private ClsAnagOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetnazioniOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetprovinceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for SetcittaAsync. Unlike the other table uploads, Setcitta returns a value, so
        ''' its handler builds a typed args object.
        ''' </summary>
        Private SetcittaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GETidAnagraficaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cancellaTutteImmOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ExecSQLAsync, whose completion carries the reply string in Results.
        ''' </summary>
        Private ExecSQLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Is False only while the constructor itself switched default credentials on for a local
        ''' endpoint. The shadowed UseDefaultCredentials setter sets it to True, and the Url setter
        ''' reads it to decide whether it may switch default credentials off. The constructor leaves
        ''' it True for any non-local default Url, so a later Url change never touches credentials
        ''' in that case.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' Visual Basic requires the base constructor call to be the first statement, before
            ' any property of the proxy is assigned.
            MyBase.New
            ' Assigned through Me, so the shadowed Url setter runs. Whatever that setter does, the
            ' lines below then set UseDefaultCredentials and the flag to known values.
            Me.Url = "http://localhost:57478/MagazzinoWeb/magazzino.asmx"
            ' The default address names localhost with a port of 1024 or more, so this branch is
            ' taken with the Url as written. Default credentials are switched on for local
            ' development, and the flag stays False so that a later move to a remote Url can undo
            ' it.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowed property, which sets the flag to True. That is
                ' why the next line must follow it, to put the flag back to False.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local starting address counts as an explicit choice, so Url changes made
                ' later never alter UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Declared Shadows rather than Overrides, so the credential logic runs only when the proxy
        ''' is reached through a variable typed as Magazzino. Code that holds it as
        ''' SoapHttpClientProtocol sets the base Url directly and skips this setter.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Tests the old MyBase.Url before it is replaced. Example: the old value is
                ' localhost on a port at or above 1024, the flag is False, and the new value is on
                ' another host, so all three tests are True and default credentials are turned
                ' off. A new local address, or a caller who already set UseDefaultCredentials,
                ' changes nothing. Because of AndAlso, the new value is parsed only when the first
                ' two tests hold, and a malformed value then throws UriFormatException before Url
                ' changes.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes to MyBase rather than Me so the flag stays False. The shadowed setter
                    ' would record this automatic change as the caller's own choice.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Assigned last so the checks above compare against the previous address.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property for the same reason as Url. Any write through this class, True
        ''' or False, records that the caller decided the credentials.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Reads the base value, which holds whatever the constructor, the Url setter or
                ' the caller last wrote.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The value goes to the base class, which decides what credentials the request
                ' actually uses.
                MyBase.UseDefaultCredentials = value
                ' Set even when value is False. From then on the Url setter never changes
                ' credentials by itself.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event ArrivedCompleted As ArrivedCompletedEventHandler
        
        '''<remarks/>
        Public Event GetStatoUploadCompleted As GetStatoUploadCompletedEventHandler
        
        '''<remarks/>
        Public Event IMGexistCompleted As IMGexistCompletedEventHandler
        
        '''<remarks/>
        Public Event SalvaImgCompleted As SalvaImgCompletedEventHandler
        
        '''<remarks/>
        Public Event SalvaImgCategCompleted As SalvaImgCategCompletedEventHandler
        
        '''<remarks/>
        Public Event SetAnagraficheCompleted As SetAnagraficheCompletedEventHandler
        
        '''<remarks/>
        Public Event SetArticoliCompleted As SetArticoliCompletedEventHandler
        
        '''<remarks/>
        Public Event SetprodottiCorrelatiCompleted As SetprodottiCorrelatiCompletedEventHandler
        
        '''<remarks/>
        Public Event SeTrigheCategoriaCompleted As SeTrigheCategoriaCompletedEventHandler
        
        '''<remarks/>
        Public Event SeTCategorieCompleted As SeTCategorieCompletedEventHandler
        
        '''<remarks/>
        Public Event SeTModalitaPagamentoCompleted As SeTModalitaPagamentoCompletedEventHandler
        
        '''<remarks/>
        Public Event CancellaOrdineCompleted As CancellaOrdineCompletedEventHandler
        
        '''<remarks/>
        Public Event GetOrdiniRigheCompleted As GetOrdiniRigheCompletedEventHandler
        
        '''<remarks/>
        Public Event GetOrdiniRigheBYTestaCarrelloCompleted As GetOrdiniRigheBYTestaCarrelloCompletedEventHandler
        
        '''<remarks/>
        Public Event GetOrdiniCompleted As GetOrdiniCompletedEventHandler
        
        '''<remarks/>
        Public Event SeTRigheSUperSuperCategorieCompleted As SeTRigheSUperSuperCategorieCompletedEventHandler
        
        '''<remarks/>
        Public Event SeTScontiPromozioniCompleted As SeTScontiPromozioniCompletedEventHandler
        
        '''<remarks/>
        Public Event SeTSottoCategorieCompleted As SeTSottoCategorieCompletedEventHandler
        
        '''<remarks/>
        Public Event SeTSuperCategorieCompleted As SeTSuperCategorieCompletedEventHandler
        
        '''<remarks/>
        Public Event SeTTipoligieCompleted As SeTTipoligieCompletedEventHandler
        
        '''<remarks/>
        Public Event SeTImpostazioniCompleted As SeTImpostazioniCompletedEventHandler
        
        '''<remarks/>
        Public Event SeTTipoligieRigheCompleted As SeTTipoligieRigheCompletedEventHandler
        
        '''<remarks/>
        Public Event SetGiacenzeCompleted As SetGiacenzeCompletedEventHandler
        
        '''<remarks/>
        Public Event SetImmaginiArticoliCompleted As SetImmaginiArticoliCompletedEventHandler
        
        '''<remarks/>
        Public Event ClsAnagCompleted As ClsAnagCompletedEventHandler
        
        '''<remarks/>
        Public Event SetnazioniCompleted As SetnazioniCompletedEventHandler
        
        '''<remarks/>
        Public Event SetprovinceCompleted As SetprovinceCompletedEventHandler
        
        '''<remarks/>
        Public Event SetcittaCompleted As SetcittaCompletedEventHandler
        
        '''<remarks/>
        Public Event GETidAnagraficaCompleted As GETidAnagraficaCompletedEventHandler
        
        '''<remarks/>
        Public Event cancellaTutteImmCompleted As cancellaTutteImmCompletedEventHandler
        
        '''<remarks/>
        Public Event ExecSQLCompleted As ExecSQLCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Arrived", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Arrived() As Integer
            ' New Object(-1) {} has an upper bound of -1, so the request carries zero arguments.
            ' Invoke finds the SOAP details by matching this string with the name of the calling
            ' method in this class, so renaming either one alone breaks the call. It returns the
            ' reply values with the return value at index 0.
            Dim results() As Object = Me.Invoke("Arrived", New Object(-1) {})
            ' CType unboxes the Integer that the XmlSerializer read from the response. A SOAP
            ' fault never reaches this line, because Invoke throws it as a SoapException.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ArrivedAsync()
            ' Forwards with userState Nothing, so handlers of ArrivedCompleted cannot tell
            ' overlapping calls started this way apart.
            Me.ArrivedAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ArrivedAsync(ByVal userState As Object)
            ' The delegate is created once and reused by every later ArrivedAsync call, whatever
            ' userState it carries.
            If (Me.ArrivedOperationCompleted Is Nothing) Then
                Me.ArrivedOperationCompleted = AddressOf Me.OnArrivedOperationCompleted
            End If
            ' Returns at once. When the request ends, the framework calls
            ' ArrivedOperationCompleted with the outcome, posted through the synchronization
            ' context captured when the call started (the UI thread in a Windows Forms
            ' application).
            Me.InvokeAsync("Arrived", New Object(-1) {}, Me.ArrivedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the framework callback and the public ArrivedCompleted event. The sibling
        ''' handlers below follow the same shape for their own operations.
        ''' </summary>
        Private Sub OnArrivedOperationCompleted(ByVal arg As Object)
            ' ArrivedCompletedEvent is the hidden delegate field that Visual Basic creates for the
            ' ArrivedCompleted event. Nothing means no handler is attached; the cast and
            ' event-args allocation are then skipped, and the result is dropped.
            If (Not (Me.ArrivedCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands this callback an InvokeCompletedEventArgs typed as Object, and
                ' the cast recovers it.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled pass through unchanged, so a handler should check them
                ' before it uses the result built from Results.
                RaiseEvent ArrivedCompleted(Me, New ArrivedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetStatoUpload", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStatoUpload(ByVal RcodDitta As Integer) As Integer
            ' The Integer RcodDitta is boxed into the argument array. Invoke pairs array slots
            ' with the declared parameters by position, so the order of the array must match the
            ' method signature.
            Dim results() As Object = Me.Invoke("GetStatoUpload", New Object() {RcodDitta})
            ' Element 0 holds the Integer return value read from the response.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetStatoUploadAsync(ByVal RcodDitta As Integer)
            ' Untagged start. Use the overload with userState to match a completion, or a later
            ' CancelAsync, to this call.
            Me.GetStatoUploadAsync(RcodDitta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetStatoUploadAsync(ByVal RcodDitta As Integer, ByVal userState As Object)
            ' Same lazy creation as for Arrived. Both overloads end up here, so the field is
            ' shared by all GetStatoUpload calls.
            If (Me.GetStatoUploadOperationCompleted Is Nothing) Then
                Me.GetStatoUploadOperationCompleted = AddressOf Me.OnGetStatoUploadOperationCompleted
            End If
            ' RcodDitta is boxed into the array at this point, so changing the caller's variable
            ' afterwards does not change what is sent.
            Me.InvokeAsync("GetStatoUpload", New Object() {RcodDitta}, Me.GetStatoUploadOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetStatoUploadOperationCompleted(ByVal arg As Object)
            ' Skips the work when nobody listens to GetStatoUploadCompleted.
            If (Not (Me.GetStatoUploadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is handed to the typed args constructor, so a handler can read the
                ' returned Integer from the event rather than from the framework args.
                RaiseEvent GetStatoUploadCompleted(Me, New GetStatoUploadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IMGexist", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IMGexist(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal img() As Byte, ByVal filename As String, ByVal RcodDitta As Integer, ByVal rcodarticolo As Integer) As Boolean
            ' The whole image is sent just to get a Boolean back. XmlElementAttribute with
            ' DataType base64Binary writes img as base64 text, which grows it by a third: 3000
            ' bytes become 4000 characters. The four values are sent in the order img, filename,
            ' RcodDitta, rcodarticolo.
            Dim results() As Object = Me.Invoke("IMGexist", New Object() {img, filename, RcodDitta, rcodarticolo})
            ' CType unboxes the Boolean read from the response element.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub IMGexistAsync(ByVal img() As Byte, ByVal filename As String, ByVal RcodDitta As Integer, ByVal rcodarticolo As Integer)
            ' Forwards with a Nothing userState and all four arguments unchanged.
            Me.IMGexistAsync(img, filename, RcodDitta, rcodarticolo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IMGexistAsync(ByVal img() As Byte, ByVal filename As String, ByVal RcodDitta As Integer, ByVal rcodarticolo As Integer, ByVal userState As Object)
            ' Created on the first asynchronous IMGexist call and reused afterwards.
            If (Me.IMGexistOperationCompleted Is Nothing) Then
                Me.IMGexistOperationCompleted = AddressOf Me.OnIMGexistOperationCompleted
            End If
            ' The argument array holds a reference to the caller's img array, not a copy of it.
            Me.InvokeAsync("IMGexist", New Object() {img, filename, RcodDitta, rcodarticolo}, Me.IMGexistOperationCompleted, userState)
        End Sub
        
        Private Sub OnIMGexistOperationCompleted(ByVal arg As Object)
            ' No handler attached means the outcome of the check is discarded.
            If (Not (Me.IMGexistCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean answer travels inside Results to the typed args.
                RaiseEvent IMGexistCompleted(Me, New IMGexistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SalvaImg", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SalvaImg(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal img() As Byte, ByVal filename As String, ByVal RcodDitta As Integer, ByVal rcodarticolo As Integer)
            ' SalvaImg declares no return value, so the array Invoke returns is ignored. A failure
            ' still surfaces as an exception thrown by Invoke.
            Me.Invoke("SalvaImg", New Object() {img, filename, RcodDitta, rcodarticolo})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SalvaImgAsync(ByVal img() As Byte, ByVal filename As String, ByVal RcodDitta As Integer, ByVal rcodarticolo As Integer)
            ' Forwards with userState Nothing. The image bytes are passed through without copying.
            Me.SalvaImgAsync(img, filename, RcodDitta, rcodarticolo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SalvaImgAsync(ByVal img() As Byte, ByVal filename As String, ByVal RcodDitta As Integer, ByVal rcodarticolo As Integer, ByVal userState As Object)
            ' Shared delegate for all SalvaImgAsync calls.
            If (Me.SalvaImgOperationCompleted Is Nothing) Then
                Me.SalvaImgOperationCompleted = AddressOf Me.OnSalvaImgOperationCompleted
            End If
            ' Same base64 encoding of img as the blocking call. A large image makes a
            ' proportionally larger request body.
            Me.InvokeAsync("SalvaImg", New Object() {img, filename, RcodDitta, rcodarticolo}, Me.SalvaImgOperationCompleted, userState)
        End Sub
        
        Private Sub OnSalvaImgOperationCompleted(ByVal arg As Object)
            ' Skips event construction when SalvaImgCompleted has no subscribers.
            If (Not (Me.SalvaImgCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no return value there is nothing typed to carry, so the plain
                ' AsyncCompletedEventArgs is raised and invokeArgs.Results is dropped.
                RaiseEvent SalvaImgCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SalvaImgCateg", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SalvaImgCateg(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal img() As Byte, ByVal filename As String, ByVal RcodDitta As Integer)
            ' Same base64 image transfer as SalvaImg but without rcodarticolo. The array has three
            ' elements in the order img, filename, RcodDitta.
            Me.Invoke("SalvaImgCateg", New Object() {img, filename, RcodDitta})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SalvaImgCategAsync(ByVal img() As Byte, ByVal filename As String, ByVal RcodDitta As Integer)
            ' Forwards with userState Nothing.
            Me.SalvaImgCategAsync(img, filename, RcodDitta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SalvaImgCategAsync(ByVal img() As Byte, ByVal filename As String, ByVal RcodDitta As Integer, ByVal userState As Object)
            ' Lazily created, like every other completion callback in the class.
            If (Me.SalvaImgCategOperationCompleted Is Nothing) Then
                Me.SalvaImgCategOperationCompleted = AddressOf Me.OnSalvaImgCategOperationCompleted
            End If
            ' The three-element array must keep the order of the SalvaImgCateg parameters.
            Me.InvokeAsync("SalvaImgCateg", New Object() {img, filename, RcodDitta}, Me.SalvaImgCategOperationCompleted, userState)
        End Sub
        
        Private Sub OnSalvaImgCategOperationCompleted(ByVal arg As Object)
            ' No subscriber means completion is silent, including any Error.
            If (Not (Me.SalvaImgCategCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only status is reported, because SalvaImgCateg returns nothing.
                RaiseEvent SalvaImgCategCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetAnagrafiche", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetAnagrafiche(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' The DataTable is written by XmlSerializer as its schema followed by a diffgram of
            ' the rows, so row states travel with the data. The table needs a TableName, or
            ' serialization throws.
            Me.Invoke("SetAnagrafiche", New Object() {DT, RcodDitta})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetAnagraficheAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Forwards with userState Nothing. The same DataTable instance is passed on.
            Me.SetAnagraficheAsync(DT, RcodDitta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetAnagraficheAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
            ' Shared callback for every SetAnagraficheAsync call.
            If (Me.SetAnagraficheOperationCompleted Is Nothing) Then
                Me.SetAnagraficheOperationCompleted = AddressOf Me.OnSetAnagraficheOperationCompleted
            End If
            ' The array holds the caller's DataTable itself, not a copy.
            Me.InvokeAsync("SetAnagrafiche", New Object() {DT, RcodDitta}, Me.SetAnagraficheOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetAnagraficheOperationCompleted(ByVal arg As Object)
            ' Without a SetAnagraficheCompleted handler, even a failed upload goes unreported.
            If (Not (Me.SetAnagraficheCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs, since SetAnagrafiche returns nothing.
                RaiseEvent SetAnagraficheCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetArticoli", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetArticoli(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Same DataTable and RcodDitta shape as SetAnagrafiche. An empty table is still sent,
            ' as schema with no rows.
            Me.Invoke("SetArticoli", New Object() {DT, RcodDitta})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetArticoliAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Forwards with userState Nothing.
            Me.SetArticoliAsync(DT, RcodDitta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetArticoliAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
            ' Created once and then reused.
            If (Me.SetArticoliOperationCompleted Is Nothing) Then
                Me.SetArticoliOperationCompleted = AddressOf Me.OnSetArticoliOperationCompleted
            End If
            ' Arguments keep the order DT, RcodDitta required by the parameter list.
            Me.InvokeAsync("SetArticoli", New Object() {DT, RcodDitta}, Me.SetArticoliOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetArticoliOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetArticoliCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Reports only Error, Cancelled and UserState.
                RaiseEvent SetArticoliCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetprodottiCorrelati", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetprodottiCorrelati(ByVal DT As System.Data.DataTable, ByVal guid As Integer)
            ' The second argument is the Integer named guid. In wrapped literal style the
            ' parameter names become element names, so it is sent as a guid element, not as
            ' RcodDitta.
            Me.Invoke("SetprodottiCorrelati", New Object() {DT, guid})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetprodottiCorrelatiAsync(ByVal DT As System.Data.DataTable, ByVal guid As Integer)
            ' Forwards with userState Nothing.
            Me.SetprodottiCorrelatiAsync(DT, guid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetprodottiCorrelatiAsync(ByVal DT As System.Data.DataTable, ByVal guid As Integer, ByVal userState As Object)
            ' Created on the first asynchronous call.
            If (Me.SetprodottiCorrelatiOperationCompleted Is Nothing) Then
                Me.SetprodottiCorrelatiOperationCompleted = AddressOf Me.OnSetprodottiCorrelatiOperationCompleted
            End If
            ' The element names DT and guid come from the sync method's parameters, which
            ' InvokeAsync looks up by the name string.
            Me.InvokeAsync("SetprodottiCorrelati", New Object() {DT, guid}, Me.SetprodottiCorrelatiOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetprodottiCorrelatiOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetprodottiCorrelatiCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain completion args, because nothing is returned.
                RaiseEvent SetprodottiCorrelatiCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SeTrigheCategoria", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SeTrigheCategoria(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Uploads DT together with RcodDitta. The method name string must keep the
            ' SeTrigheCategoria spelling, matching both the attribute action and this method.
            Me.Invoke("SeTrigheCategoria", New Object() {DT, RcodDitta})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SeTrigheCategoriaAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Forwards with userState Nothing.
            Me.SeTrigheCategoriaAsync(DT, RcodDitta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SeTrigheCategoriaAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
            ' Lazily created completion delegate.
            If (Me.SeTrigheCategoriaOperationCompleted Is Nothing) Then
                Me.SeTrigheCategoriaOperationCompleted = AddressOf Me.OnSeTrigheCategoriaOperationCompleted
            End If
            ' Runs in the background. The caller should leave DT alone until
            ' SeTrigheCategoriaCompleted fires, since the array refers to that table.
            Me.InvokeAsync("SeTrigheCategoria", New Object() {DT, RcodDitta}, Me.SeTrigheCategoriaOperationCompleted, userState)
        End Sub
        
        Private Sub OnSeTrigheCategoriaOperationCompleted(ByVal arg As Object)
            If (Not (Me.SeTrigheCategoriaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Status-only event args.
                RaiseEvent SeTrigheCategoriaCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SeTCategorie", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SeTCategorie(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Same upload pattern. Renaming the parameters would rename the XML elements the
            ' service receives.
            Me.Invoke("SeTCategorie", New Object() {DT, RcodDitta})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SeTCategorieAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Forwards with userState Nothing.
            Me.SeTCategorieAsync(DT, RcodDitta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SeTCategorieAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
            ' Shared callback for SeTCategorieAsync.
            If (Me.SeTCategorieOperationCompleted Is Nothing) Then
                Me.SeTCategorieOperationCompleted = AddressOf Me.OnSeTCategorieOperationCompleted
            End If
            ' Argument order DT, RcodDitta.
            Me.InvokeAsync("SeTCategorie", New Object() {DT, RcodDitta}, Me.SeTCategorieOperationCompleted, userState)
        End Sub
        
        Private Sub OnSeTCategorieOperationCompleted(ByVal arg As Object)
            If (Not (Me.SeTCategorieCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result to expose, so plain AsyncCompletedEventArgs is used.
                RaiseEvent SeTCategorieCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SeTModalitaPagamento", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SeTModalitaPagamento(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Another DataTable upload keyed by RcodDitta, with no return value.
            Me.Invoke("SeTModalitaPagamento", New Object() {DT, RcodDitta})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SeTModalitaPagamentoAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Forwards with userState Nothing.
            Me.SeTModalitaPagamentoAsync(DT, RcodDitta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SeTModalitaPagamentoAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
            ' Created once.
            If (Me.SeTModalitaPagamentoOperationCompleted Is Nothing) Then
                Me.SeTModalitaPagamentoOperationCompleted = AddressOf Me.OnSeTModalitaPagamentoOperationCompleted
            End If
            ' Starts the background request.
            Me.InvokeAsync("SeTModalitaPagamento", New Object() {DT, RcodDitta}, Me.SeTModalitaPagamentoOperationCompleted, userState)
        End Sub
        
        Private Sub OnSeTModalitaPagamentoOperationCompleted(ByVal arg As Object)
            If (Not (Me.SeTModalitaPagamentoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion reports only status.
                RaiseEvent SeTModalitaPagamentoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CancellaOrdine", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CancellaOrdine(ByVal RcodDitta As Integer, ByVal RcodTestaCarrello As Integer)
            ' Two Integers in the order RcodDitta, RcodTestaCarrello. Swapping them still
            ' compiles, but each value is then sent under the other's element name.
            Me.Invoke("CancellaOrdine", New Object() {RcodDitta, RcodTestaCarrello})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CancellaOrdineAsync(ByVal RcodDitta As Integer, ByVal RcodTestaCarrello As Integer)
            ' Forwards both Integers and a Nothing userState.
            Me.CancellaOrdineAsync(RcodDitta, RcodTestaCarrello, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CancellaOrdineAsync(ByVal RcodDitta As Integer, ByVal RcodTestaCarrello As Integer, ByVal userState As Object)
            ' Lazily created callback.
            If (Me.CancellaOrdineOperationCompleted Is Nothing) Then
                Me.CancellaOrdineOperationCompleted = AddressOf Me.OnCancellaOrdineOperationCompleted
            End If
            ' Both Integers are boxed now, so later changes by the caller have no effect on this
            ' request.
            Me.InvokeAsync("CancellaOrdine", New Object() {RcodDitta, RcodTestaCarrello}, Me.CancellaOrdineOperationCompleted, userState)
        End Sub
        
        Private Sub OnCancellaOrdineOperationCompleted(ByVal arg As Object)
            ' Without a handler, the caller never learns whether the delete succeeded.
            If (Not (Me.CancellaOrdineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain completion args, since CancellaOrdine returns nothing.
                RaiseEvent CancellaOrdineCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetOrdiniRighe", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOrdiniRighe(ByVal RcodDitta As Integer) As System.Data.DataTable
            ' Returns the DataTable deserialized from the response. Its columns and schema come
            ' from the reply, not from any local table definition.
            Dim results() As Object = Me.Invoke("GetOrdiniRighe", New Object() {RcodDitta})
            ' CType only casts the reference to DataTable; the deserialized table is handed to the
            ' caller as is.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetOrdiniRigheAsync(ByVal RcodDitta As Integer)
            ' Forwards with userState Nothing.
            Me.GetOrdiniRigheAsync(RcodDitta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetOrdiniRigheAsync(ByVal RcodDitta As Integer, ByVal userState As Object)
            ' Shared callback for GetOrdiniRigheAsync.
            If (Me.GetOrdiniRigheOperationCompleted Is Nothing) Then
                Me.GetOrdiniRigheOperationCompleted = AddressOf Me.OnGetOrdiniRigheOperationCompleted
            End If
            ' The table arrives later through GetOrdiniRigheCompleted, not as a return value.
            Me.InvokeAsync("GetOrdiniRighe", New Object() {RcodDitta}, Me.GetOrdiniRigheOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetOrdiniRigheOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetOrdiniRigheCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the deserialized table into the typed args.
                RaiseEvent GetOrdiniRigheCompleted(Me, New GetOrdiniRigheCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetOrdiniRigheBYTestaCarrello", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOrdiniRigheBYTestaCarrello(ByVal RcodDitta As Integer, ByVal RcodTestaCarrello As Integer) As System.Data.DataTable
            ' Filters by both RcodDitta and RcodTestaCarrello, in that order, and returns the
            ' reply's DataTable from element 0.
            Dim results() As Object = Me.Invoke("GetOrdiniRigheBYTestaCarrello", New Object() {RcodDitta, RcodTestaCarrello})
            ' Reference cast, as in GetOrdiniRighe.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetOrdiniRigheBYTestaCarrelloAsync(ByVal RcodDitta As Integer, ByVal RcodTestaCarrello As Integer)
            ' Forwards both keys with a Nothing userState.
            Me.GetOrdiniRigheBYTestaCarrelloAsync(RcodDitta, RcodTestaCarrello, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetOrdiniRigheBYTestaCarrelloAsync(ByVal RcodDitta As Integer, ByVal RcodTestaCarrello As Integer, ByVal userState As Object)
            ' Created on first use.
            If (Me.GetOrdiniRigheBYTestaCarrelloOperationCompleted Is Nothing) Then
                Me.GetOrdiniRigheBYTestaCarrelloOperationCompleted = AddressOf Me.OnGetOrdiniRigheBYTestaCarrelloOperationCompleted
            End If
            ' Key order must follow the parameter list.
            Me.InvokeAsync("GetOrdiniRigheBYTestaCarrello", New Object() {RcodDitta, RcodTestaCarrello}, Me.GetOrdiniRigheBYTestaCarrelloOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetOrdiniRigheBYTestaCarrelloOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetOrdiniRigheBYTestaCarrelloCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The resulting table reaches the handler through Results.
                RaiseEvent GetOrdiniRigheBYTestaCarrelloCompleted(Me, New GetOrdiniRigheBYTestaCarrelloCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetOrdini", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOrdini(ByVal RcodDitta As Integer) As System.Data.DataTable
            ' Takes only RcodDitta and returns the DataTable rebuilt from the reply.
            Dim results() As Object = Me.Invoke("GetOrdini", New Object() {RcodDitta})
            ' Element 0 is the table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetOrdiniAsync(ByVal RcodDitta As Integer)
            ' Forwards with userState Nothing.
            Me.GetOrdiniAsync(RcodDitta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetOrdiniAsync(ByVal RcodDitta As Integer, ByVal userState As Object)
            ' Lazily created delegate.
            If (Me.GetOrdiniOperationCompleted Is Nothing) Then
                Me.GetOrdiniOperationCompleted = AddressOf Me.OnGetOrdiniOperationCompleted
            End If
            ' Starts the background request for the table.
            Me.InvokeAsync("GetOrdini", New Object() {RcodDitta}, Me.GetOrdiniOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetOrdiniOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetOrdiniCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args built from Results.
                RaiseEvent GetOrdiniCompleted(Me, New GetOrdiniCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SeTRigheSUperSuperCategorie", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SeTRigheSUperSuperCategorie(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Upload of DT for RcodDitta. The mixed-case name must match between this method, the
            ' Invoke string and the action in the attribute.
            Me.Invoke("SeTRigheSUperSuperCategorie", New Object() {DT, RcodDitta})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SeTRigheSUperSuperCategorieAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Forwards with userState Nothing.
            Me.SeTRigheSUperSuperCategorieAsync(DT, RcodDitta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SeTRigheSUperSuperCategorieAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
            ' Created once.
            If (Me.SeTRigheSUperSuperCategorieOperationCompleted Is Nothing) Then
                Me.SeTRigheSUperSuperCategorieOperationCompleted = AddressOf Me.OnSeTRigheSUperSuperCategorieOperationCompleted
            End If
            ' Background start with the same two arguments.
            Me.InvokeAsync("SeTRigheSUperSuperCategorie", New Object() {DT, RcodDitta}, Me.SeTRigheSUperSuperCategorieOperationCompleted, userState)
        End Sub
        
        Private Sub OnSeTRigheSUperSuperCategorieOperationCompleted(ByVal arg As Object)
            If (Not (Me.SeTRigheSUperSuperCategorieCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Status-only completion.
                RaiseEvent SeTRigheSUperSuperCategorieCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SeTScontiPromozioni", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SeTScontiPromozioni(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Same table-upload shape, with no return value.
            Me.Invoke("SeTScontiPromozioni", New Object() {DT, RcodDitta})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SeTScontiPromozioniAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Forwards with userState Nothing.
            Me.SeTScontiPromozioniAsync(DT, RcodDitta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SeTScontiPromozioniAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
            ' Shared callback.
            If (Me.SeTScontiPromozioniOperationCompleted Is Nothing) Then
                Me.SeTScontiPromozioniOperationCompleted = AddressOf Me.OnSeTScontiPromozioniOperationCompleted
            End If
            ' Arguments DT, RcodDitta.
            Me.InvokeAsync("SeTScontiPromozioni", New Object() {DT, RcodDitta}, Me.SeTScontiPromozioniOperationCompleted, userState)
        End Sub
        
        Private Sub OnSeTScontiPromozioniOperationCompleted(ByVal arg As Object)
            If (Not (Me.SeTScontiPromozioniCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain completion args.
                RaiseEvent SeTScontiPromozioniCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SeTSottoCategorie", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SeTSottoCategorie(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Table upload for RcodDitta.
            Me.Invoke("SeTSottoCategorie", New Object() {DT, RcodDitta})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SeTSottoCategorieAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Forwards with userState Nothing.
            Me.SeTSottoCategorieAsync(DT, RcodDitta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SeTSottoCategorieAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
            ' Created on first use.
            If (Me.SeTSottoCategorieOperationCompleted Is Nothing) Then
                Me.SeTSottoCategorieOperationCompleted = AddressOf Me.OnSeTSottoCategorieOperationCompleted
            End If
            ' Background start.
            Me.InvokeAsync("SeTSottoCategorie", New Object() {DT, RcodDitta}, Me.SeTSottoCategorieOperationCompleted, userState)
        End Sub
        
        Private Sub OnSeTSottoCategorieOperationCompleted(ByVal arg As Object)
            If (Not (Me.SeTSottoCategorieCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain completion args.
                RaiseEvent SeTSottoCategorieCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SeTSuperCategorie", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SeTSuperCategorie(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Table upload for RcodDitta.
            Me.Invoke("SeTSuperCategorie", New Object() {DT, RcodDitta})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SeTSuperCategorieAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Forwards with userState Nothing.
            Me.SeTSuperCategorieAsync(DT, RcodDitta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SeTSuperCategorieAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
            ' Lazily created delegate.
            If (Me.SeTSuperCategorieOperationCompleted Is Nothing) Then
                Me.SeTSuperCategorieOperationCompleted = AddressOf Me.OnSeTSuperCategorieOperationCompleted
            End If
            ' Argument order must match the parameter list.
            Me.InvokeAsync("SeTSuperCategorie", New Object() {DT, RcodDitta}, Me.SeTSuperCategorieOperationCompleted, userState)
        End Sub
        
        Private Sub OnSeTSuperCategorieOperationCompleted(ByVal arg As Object)
            If (Not (Me.SeTSuperCategorieCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Status only.
                RaiseEvent SeTSuperCategorieCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SeTTipoligie", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SeTTipoligie(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Table upload. The name is spelled SeTTipoligie consistently in the string, the
            ' attribute and the method, and all three must stay in step.
            Me.Invoke("SeTTipoligie", New Object() {DT, RcodDitta})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SeTTipoligieAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Forwards with userState Nothing.
            Me.SeTTipoligieAsync(DT, RcodDitta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SeTTipoligieAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
            ' Created once.
            If (Me.SeTTipoligieOperationCompleted Is Nothing) Then
                Me.SeTTipoligieOperationCompleted = AddressOf Me.OnSeTTipoligieOperationCompleted
            End If
            ' Background start.
            Me.InvokeAsync("SeTTipoligie", New Object() {DT, RcodDitta}, Me.SeTTipoligieOperationCompleted, userState)
        End Sub
        
        Private Sub OnSeTTipoligieOperationCompleted(ByVal arg As Object)
            If (Not (Me.SeTTipoligieCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain completion args.
                RaiseEvent SeTTipoligieCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SeTImpostazioni", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SeTImpostazioni(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Table upload for RcodDitta.
            Me.Invoke("SeTImpostazioni", New Object() {DT, RcodDitta})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SeTImpostazioniAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Forwards with userState Nothing.
            Me.SeTImpostazioniAsync(DT, RcodDitta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SeTImpostazioniAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
            ' Shared callback.
            If (Me.SeTImpostazioniOperationCompleted Is Nothing) Then
                Me.SeTImpostazioniOperationCompleted = AddressOf Me.OnSeTImpostazioniOperationCompleted
            End If
            ' Background start.
            Me.InvokeAsync("SeTImpostazioni", New Object() {DT, RcodDitta}, Me.SeTImpostazioniOperationCompleted, userState)
        End Sub
        
        Private Sub OnSeTImpostazioniOperationCompleted(ByVal arg As Object)
            If (Not (Me.SeTImpostazioniCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Status-only completion.
                RaiseEvent SeTImpostazioniCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SeTTipoligieRighe", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SeTTipoligieRighe(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Table upload for RcodDitta.
            Me.Invoke("SeTTipoligieRighe", New Object() {DT, RcodDitta})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SeTTipoligieRigheAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Forwards with userState Nothing.
            Me.SeTTipoligieRigheAsync(DT, RcodDitta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SeTTipoligieRigheAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
            ' Created on first use.
            If (Me.SeTTipoligieRigheOperationCompleted Is Nothing) Then
                Me.SeTTipoligieRigheOperationCompleted = AddressOf Me.OnSeTTipoligieRigheOperationCompleted
            End If
            ' Background start.
            Me.InvokeAsync("SeTTipoligieRighe", New Object() {DT, RcodDitta}, Me.SeTTipoligieRigheOperationCompleted, userState)
        End Sub
        
        Private Sub OnSeTTipoligieRigheOperationCompleted(ByVal arg As Object)
            If (Not (Me.SeTTipoligieRigheCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain completion args.
                RaiseEvent SeTTipoligieRigheCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetGiacenze", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetGiacenze(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Table upload for RcodDitta. As with every DataTable argument, the table needs a
            ' TableName to serialize.
            Me.Invoke("SetGiacenze", New Object() {DT, RcodDitta})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetGiacenzeAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Forwards with userState Nothing.
            Me.SetGiacenzeAsync(DT, RcodDitta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetGiacenzeAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
            ' Lazily created delegate.
            If (Me.SetGiacenzeOperationCompleted Is Nothing) Then
                Me.SetGiacenzeOperationCompleted = AddressOf Me.OnSetGiacenzeOperationCompleted
            End If
            ' Background start.
            Me.InvokeAsync("SetGiacenze", New Object() {DT, RcodDitta}, Me.SetGiacenzeOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetGiacenzeOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetGiacenzeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Status only.
                RaiseEvent SetGiacenzeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetImmaginiArticoli", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetImmaginiArticoli(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Uploads a DataTable rather than image bytes. Unlike SalvaImg, no base64Binary
            ' attribute applies here.
            Me.Invoke("SetImmaginiArticoli", New Object() {DT, RcodDitta})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetImmaginiArticoliAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Forwards with userState Nothing.
            Me.SetImmaginiArticoliAsync(DT, RcodDitta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetImmaginiArticoliAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
            ' Created once.
            If (Me.SetImmaginiArticoliOperationCompleted Is Nothing) Then
                Me.SetImmaginiArticoliOperationCompleted = AddressOf Me.OnSetImmaginiArticoliOperationCompleted
            End If
            ' Background start.
            Me.InvokeAsync("SetImmaginiArticoli", New Object() {DT, RcodDitta}, Me.SetImmaginiArticoliOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetImmaginiArticoliOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetImmaginiArticoliCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain completion args.
                RaiseEvent SetImmaginiArticoliCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClsAnag", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClsAnag() As CLS_AnagraficaAzienda
            ' Sends no arguments. It returns a CLS_AnagraficaAzienda rebuilt by XmlSerializer from
            ' the response, so only its public fields and read-write properties carry data.
            Dim results() As Object = Me.Invoke("ClsAnag", New Object(-1) {})
            ' Reference cast of element 0.
            Return CType(results(0),CLS_AnagraficaAzienda)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ClsAnagAsync()
            ' Forwards with userState Nothing.
            Me.ClsAnagAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ClsAnagAsync(ByVal userState As Object)
            ' Shared callback.
            If (Me.ClsAnagOperationCompleted Is Nothing) Then
                Me.ClsAnagOperationCompleted = AddressOf Me.OnClsAnagOperationCompleted
            End If
            ' The empty argument array matches the parameterless ClsAnag.
            Me.InvokeAsync("ClsAnag", New Object(-1) {}, Me.ClsAnagOperationCompleted, userState)
        End Sub
        
        Private Sub OnClsAnagOperationCompleted(ByVal arg As Object)
            If (Not (Me.ClsAnagCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The returned object reaches handlers through Results.
                RaiseEvent ClsAnagCompleted(Me, New ClsAnagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Setnazioni", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Setnazioni(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Table upload for RcodDitta, with no return value.
            Me.Invoke("Setnazioni", New Object() {DT, RcodDitta})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetnazioniAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Forwards with userState Nothing.
            Me.SetnazioniAsync(DT, RcodDitta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetnazioniAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
            ' Created on first use.
            If (Me.SetnazioniOperationCompleted Is Nothing) Then
                Me.SetnazioniOperationCompleted = AddressOf Me.OnSetnazioniOperationCompleted
            End If
            ' Background start.
            Me.InvokeAsync("Setnazioni", New Object() {DT, RcodDitta}, Me.SetnazioniOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetnazioniOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetnazioniCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain completion args.
                RaiseEvent SetnazioniCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Setprovince", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Setprovince(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Table upload for RcodDitta.
            Me.Invoke("Setprovince", New Object() {DT, RcodDitta})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetprovinceAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer)
            ' Forwards with userState Nothing.
            Me.SetprovinceAsync(DT, RcodDitta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetprovinceAsync(ByVal DT As System.Data.DataTable, ByVal RcodDitta As Integer, ByVal userState As Object)
            ' Lazily created delegate.
            If (Me.SetprovinceOperationCompleted Is Nothing) Then
                Me.SetprovinceOperationCompleted = AddressOf Me.OnSetprovinceOperationCompleted
            End If
            ' Background start.
            Me.InvokeAsync("Setprovince", New Object() {DT, RcodDitta}, Me.SetprovinceOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetprovinceOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetprovinceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Status only.
                RaiseEvent SetprovinceCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Setcitta", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Setcitta(ByVal _DT As System.Data.DataTable, ByVal _RcodDitta As Integer) As Object
            ' Unlike its siblings, this returns Object, and its parameters are named _DT and
            ' _RcodDitta. Those names become the request's element names, so they must stay as the
            ' service expects.
            Dim results() As Object = Me.Invoke("Setcitta", New Object() {_DT, _RcodDitta})
            ' CType to Object changes nothing. The caller gets whatever the serializer produced
            ' for the reply element.
            Return CType(results(0),Object)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetcittaAsync(ByVal _DT As System.Data.DataTable, ByVal _RcodDitta As Integer)
            ' Forwards with userState Nothing.
            Me.SetcittaAsync(_DT, _RcodDitta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetcittaAsync(ByVal _DT As System.Data.DataTable, ByVal _RcodDitta As Integer, ByVal userState As Object)
            ' Created once.
            If (Me.SetcittaOperationCompleted Is Nothing) Then
                Me.SetcittaOperationCompleted = AddressOf Me.OnSetcittaOperationCompleted
            End If
            ' Same underscore-named arguments as the blocking call.
            Me.InvokeAsync("Setcitta", New Object() {_DT, _RcodDitta}, Me.SetcittaOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetcittaOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetcittaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Setcitta returns a value, so unlike Setnazioni and Setprovince it raises a typed
                ' args object built from Results.
                RaiseEvent SetcittaCompleted(Me, New SetcittaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GETidAnagrafica", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GETidAnagrafica(ByVal Ragione_Sociale As String, ByVal Indirizzo As String, ByVal Codice_Fiscale As String, ByVal Partita_Iva As String, ByVal telefono As String, ByVal Email As String) As Integer
            ' Six strings in a fixed order, each sent as a separate element named after its
            ' parameter. Passing Email in the telefono slot sends it under telefono without any
            ' error.
            Dim results() As Object = Me.Invoke("GETidAnagrafica", New Object() {Ragione_Sociale, Indirizzo, Codice_Fiscale, Partita_Iva, telefono, Email})
            ' Unboxes the Integer returned by the service.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GETidAnagraficaAsync(ByVal Ragione_Sociale As String, ByVal Indirizzo As String, ByVal Codice_Fiscale As String, ByVal Partita_Iva As String, ByVal telefono As String, ByVal Email As String)
            ' Forwards all six strings with a Nothing userState.
            Me.GETidAnagraficaAsync(Ragione_Sociale, Indirizzo, Codice_Fiscale, Partita_Iva, telefono, Email, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GETidAnagraficaAsync(ByVal Ragione_Sociale As String, ByVal Indirizzo As String, ByVal Codice_Fiscale As String, ByVal Partita_Iva As String, ByVal telefono As String, ByVal Email As String, ByVal userState As Object)
            ' Lazily created callback.
            If (Me.GETidAnagraficaOperationCompleted Is Nothing) Then
                Me.GETidAnagraficaOperationCompleted = AddressOf Me.OnGETidAnagraficaOperationCompleted
            End If
            ' The six-element array must keep the parameter order.
            Me.InvokeAsync("GETidAnagrafica", New Object() {Ragione_Sociale, Indirizzo, Codice_Fiscale, Partita_Iva, telefono, Email}, Me.GETidAnagraficaOperationCompleted, userState)
        End Sub
        
        Private Sub OnGETidAnagraficaOperationCompleted(ByVal arg As Object)
            If (Not (Me.GETidAnagraficaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer reply travels through Results.
                RaiseEvent GETidAnagraficaCompleted(Me, New GETidAnagraficaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/cancellaTutteImm", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cancellaTutteImm(ByVal RcodAnagrafica As Integer) As Integer
            ' RcodAnagrafica is the only argument. The Integer reply is unboxed from element 0.
            Dim results() As Object = Me.Invoke("cancellaTutteImm", New Object() {RcodAnagrafica})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub cancellaTutteImmAsync(ByVal RcodAnagrafica As Integer)
            ' Forwards with userState Nothing.
            Me.cancellaTutteImmAsync(RcodAnagrafica, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub cancellaTutteImmAsync(ByVal RcodAnagrafica As Integer, ByVal userState As Object)
            ' Created on first use.
            If (Me.cancellaTutteImmOperationCompleted Is Nothing) Then
                Me.cancellaTutteImmOperationCompleted = AddressOf Me.OncancellaTutteImmOperationCompleted
            End If
            ' Background start.
            Me.InvokeAsync("cancellaTutteImm", New Object() {RcodAnagrafica}, Me.cancellaTutteImmOperationCompleted, userState)
        End Sub
        
        Private Sub OncancellaTutteImmOperationCompleted(ByVal arg As Object)
            If (Not (Me.cancellaTutteImmCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args carry the Integer reply.
                RaiseEvent cancellaTutteImmCompleted(Me, New cancellaTutteImmCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExecSQL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExecSQL(ByVal StrSql As String) As String
            ' StrSql is sent as the text of a single string element. XmlSerializer escapes
            ' characters such as < and & for the XML, and the service receives the original text.
            Dim results() As Object = Me.Invoke("ExecSQL", New Object() {StrSql})
            ' Cast from Object to String of the reply element.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExecSQLAsync(ByVal StrSql As String)
            ' Forwards with userState Nothing.
            Me.ExecSQLAsync(StrSql, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExecSQLAsync(ByVal StrSql As String, ByVal userState As Object)
            ' Shared callback.
            If (Me.ExecSQLOperationCompleted Is Nothing) Then
                Me.ExecSQLOperationCompleted = AddressOf Me.OnExecSQLOperationCompleted
            End If
            ' Background start with the single string argument.
            Me.InvokeAsync("ExecSQL", New Object() {StrSql}, Me.ExecSQLOperationCompleted, userState)
        End Sub
        
        Private Sub OnExecSQLOperationCompleted(ByVal arg As Object)
            If (Not (Me.ExecSQLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply string reaches handlers through Results.
                RaiseEvent ExecSQLCompleted(Me, New ExecSQLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Forwards to the base method, which finds the pending call by the userState object
            ' supplied when it started. Callers who may need to cancel should start calls through
            ' an overload that takes their own userState. A cancelled call still reaches its
            ' Completed event, with Cancelled set.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Treats an address as a local development server when its host text is localhost in any
        ''' letter case and its port is 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and the String.Empty instance return False before parsing, so an unset Url
            ' counts as remote.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' New Uri accepts only absolute addresses here. A relative or malformed string throws
            ' UriFormatException out of this function to the Url setter or constructor that passed
            ' it.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
