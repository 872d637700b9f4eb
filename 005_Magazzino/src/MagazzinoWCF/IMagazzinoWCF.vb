Option Strict On
Option Explicit On

Namespace MagazzinoWCF
    
    ''' <summary>
    ''' Declares a WCF request-reply contract through which a caller pushes DataTables and image
    ''' bytes tagged with a RcodDitta integer, deletes orders and images, reads orders back as
    ''' DataTables, and runs a few lookups that return a single value. Every operation appears three
    ''' times: a blocking method, plus a Begin/End pair whose attribute repeats the same Action and
    ''' ReplyAction, so WCF treats all three as one wire operation. A caller picks either the
    ''' blocking call or Begin followed by End, passing to End the IAsyncResult that Begin returned.
    ''' ConfigurationName is the key an endpoint's contract setting must match for a proxy to bind
    ''' to this interface. The members share no state.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MagazzinoWCF.IMagazzinoWCF"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Interface IMagazzinoWCF
        
        ''' <summary>
        ''' The Action and ReplyAction URIs are what the service dispatches on, so they must stay
        ''' identical to the service side even if the method is renamed. The caller blocks until the
        ''' Integer reply arrives, and a service fault surfaces here as an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/GetStatoUpload", ReplyAction:="http://tempuri.org/IMagazzinoWCF/GetStatoUploadResponse")>  _
        Function GetStatoUpload(ByVal RcodDitta As Integer) As Integer
        
        ''' <summary>
        ''' AsyncPattern:=true with the same Action makes this the asynchronous face of
        ''' GetStatoUpload. Only RcodDitta goes into the message; callback and asyncState stay local
        ''' and come back through the IAsyncResult.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/GetStatoUpload", ReplyAction:="http://tempuri.org/IMagazzinoWCF/GetStatoUploadResponse")>  _
        Function BeginGetStatoUpload(ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Has no attribute because WCF pairs it with BeginGetStatoUpload by name. It returns the
        ''' Integer from the reply and rethrows any fault, so it must be called once for each Begin
        ''' to see either.
        ''' </summary>
        Function EndGetStatoUpload(ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' A Sub here is still request-reply, because IsOneWay is not set. The caller waits for an
        ''' empty reply. The whole image travels as one byte array in a single message, so its size
        ''' is bounded by the binding's message-size limits.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/SalvaImgCateg", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SalvaImgCategResponse")>  _
        Sub SalvaImgCateg(ByVal img() As Byte, ByVal filename As String, ByVal RcodDitta As Integer)
        
        ''' <summary>
        ''' Parameter names become element names in the message, so img, filename and RcodDitta must
        ''' keep the names and order the service expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/SalvaImgCateg", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SalvaImgCategResponse")>  _
        Function BeginSalvaImgCateg(ByVal img() As Byte, ByVal filename As String, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns nothing, but calling it is the only way an asynchronous caller learns whether
        ''' the upload failed.
        ''' </summary>
        Sub EndSalvaImgCateg(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' Same single-message byte upload as SalvaImgCateg, with rcodarticolo added after
        ''' RcodDitta. Both are Integer, so swapping them compiles without complaint and sends the
        ''' values under the wrong element names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/SalvaImg", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SalvaImgResponse")>  _
        Sub SalvaImg(ByVal img() As Byte, ByVal filename As String, ByVal RcodDitta As Integer, ByVal rcodarticolo As Integer)
        
        ''' <summary>
        ''' Asynchronous form of SalvaImg. The four data arguments come first, in the same order as
        ''' the blocking call, and callback and asyncState always come last.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/SalvaImg", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SalvaImgResponse")>  _
        Function BeginSalvaImg(ByVal img() As Byte, ByVal filename As String, ByVal RcodDitta As Integer, ByVal rcodarticolo As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes BeginSalvaImg and rethrows any fault raised while the service handled the
        ''' image.
        ''' </summary>
        Sub EndSalvaImg(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' The DataTable is serialized with its schema as well as its rows. Serialization needs the
        ''' table to have a TableName, so an unnamed table fails before anything is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/SetAnagrafiche", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SetAnagraficheResponse")>  _
        Sub SetAnagrafiche(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer)
        
        ''' <summary>
        ''' Asynchronous form of SetAnagrafiche. The DataTable is serialized into the request the
        ''' same way as in the blocking call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/SetAnagrafiche", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SetAnagraficheResponse")>  _
        Function BeginSetAnagrafiche(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes BeginSetAnagrafiche. Call it even though it returns nothing, so that faults
        ''' are observed.
        ''' </summary>
        Sub EndSetAnagrafiche(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' Same table-plus-RcodDitta shape as SetAnagrafiche. Only the Action decides which
        ''' operation the service runs for the same kind of payload.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/SetArticoli", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SetArticoliResponse")>  _
        Sub SetArticoli(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer)
        
        ''' <summary>
        ''' Asynchronous form of SetArticoli. Its Action string is identical to the blocking
        ''' method's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/SetArticoli", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SetArticoliResponse")>  _
        Function BeginSetArticoli(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes BeginSetArticoli and rethrows any fault.
        ''' </summary>
        Sub EndSetArticoli(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' The argument order here is the reverse of SalvaImg: Codarticolo first, RcodDitta second.
        ''' For example, SalvaImg(…, 5, 12) and CancellaIMGarticoloCancellato(12, 5) refer to the
        ''' same pair of values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/CancellaIMGarticoloCancellato", ReplyAction:="http://tempuri.org/IMagazzinoWCF/CancellaIMGarticoloCancellatoResponse")>  _
        Sub CancellaIMGarticoloCancellato(ByVal Codarticolo As Integer, ByVal RcodDitta As Integer)
        
        ''' <summary>
        ''' Asynchronous form of CancellaIMGarticoloCancellato, keeping the same
        ''' Codarticolo-then-RcodDitta order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/CancellaIMGarticoloCancellato", ReplyAction:="http://tempuri.org/IMagazzinoWCF/CancellaIMGarticoloCancellatoResponse")>  _
        Function BeginCancellaIMGarticoloCancellato(ByVal Codarticolo As Integer, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes BeginCancellaIMGarticoloCancellato. It returns nothing, but it surfaces
        ''' faults.
        ''' </summary>
        Sub EndCancellaIMGarticoloCancellato(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' Unlike its sibling Set operations, the second argument is named guid and is an Integer.
        ''' The message element is therefore guid, not RcodDitta.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/SetprodottiCorrelati", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SetprodottiCorrelatiResponse")>  _
        Sub SetprodottiCorrelati(ByVal DT As Data.DataTable, ByVal guid As Integer)
        
        ''' <summary>
        ''' Asynchronous form of SetprodottiCorrelati. It also uses guid as the element name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/SetprodottiCorrelati", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SetprodottiCorrelatiResponse")>  _
        Function BeginSetprodottiCorrelati(ByVal DT As Data.DataTable, ByVal guid As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes BeginSetprodottiCorrelati.
        ''' </summary>
        Sub EndSetprodottiCorrelati(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' Another DataTable-plus-RcodDitta push. It is distinguished from SeTCategorie and the
        ''' other category pushes only by its Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/SeTrigheCategoria", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SeTrigheCategoriaResponse")>  _
        Sub SeTrigheCategoria(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer)
        
        ''' <summary>
        ''' Asynchronous form of SeTrigheCategoria.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/SeTrigheCategoria", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SeTrigheCategoriaResponse")>  _
        Function BeginSeTrigheCategoria(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes BeginSeTrigheCategoria and rethrows faults.
        ''' </summary>
        Sub EndSeTrigheCategoria(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' Same contract shape as SeTrigheCategoria. The service decides what the table's columns
        ''' must be.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/SeTCategorie", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SeTCategorieResponse")>  _
        Sub SeTCategorie(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/SeTCategorie", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SeTCategorieResponse")>  _
        Function BeginSeTCategorie(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes BeginSeTCategorie.
        ''' </summary>
        Sub EndSeTCategorie(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' DataTable push keyed by RcodDitta. Like all the Sub operations, it waits for an empty
        ''' reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/SeTModalitaPagamento", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SeTModalitaPagamentoResponse")>  _
        Sub SeTModalitaPagamento(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/SeTModalitaPagamento", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SeTModalitaPagamentoResponse")>  _
        Function BeginSeTModalitaPagamento(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes BeginSeTModalitaPagamento.
        ''' </summary>
        Sub EndSeTModalitaPagamento(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' Takes RcodDitta first and RcodTestaCarrello second, the same order used by
        ''' GetOrdiniRigheBYTestaCarrello. Both are Integer, so a swapped call still compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/CancellaOrdine", ReplyAction:="http://tempuri.org/IMagazzinoWCF/CancellaOrdineResponse")>  _
        Sub CancellaOrdine(ByVal RcodDitta As Integer, ByVal RcodTestaCarrello As Integer)
        
        ''' <summary>
        ''' Asynchronous form of CancellaOrdine, with the same argument order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/CancellaOrdine", ReplyAction:="http://tempuri.org/IMagazzinoWCF/CancellaOrdineResponse")>  _
        Function BeginCancellaOrdine(ByVal RcodDitta As Integer, ByVal RcodTestaCarrello As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes BeginCancellaOrdine. A fault from the deletion is rethrown here.
        ''' </summary>
        Sub EndCancellaOrdine(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' The returned DataTable is rebuilt on the caller's side from the reply message. Changes
        ''' made to it stay local unless they are sent back through another operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/GetOrdiniRighe", ReplyAction:="http://tempuri.org/IMagazzinoWCF/GetOrdiniRigheResponse")>  _
        Function GetOrdiniRighe(ByVal RcodDitta As Integer) As Data.DataTable
        
        ''' <summary>
        ''' Asynchronous form of GetOrdiniRighe. Only RcodDitta is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/GetOrdiniRighe", ReplyAction:="http://tempuri.org/IMagazzinoWCF/GetOrdiniRigheResponse")>  _
        Function BeginGetOrdiniRighe(ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataTable from the reply and rethrows faults. Call it once per Begin.
        ''' </summary>
        Function EndGetOrdiniRighe(ByVal result As System.IAsyncResult) As Data.DataTable
        
        ''' <summary>
        ''' Narrows GetOrdiniRighe by RcodTestaCarrello, keeping RcodDitta as the first argument as
        ''' CancellaOrdine does.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/GetOrdiniRigheBYTestaCarrello", ReplyAction:="http://tempuri.org/IMagazzinoWCF/GetOrdiniRigheBYTestaCarrelloResponse")>  _
        Function GetOrdiniRigheBYTestaCarrello(ByVal RcodDitta As Integer, ByVal RcodTestaCarrello As Integer) As Data.DataTable
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/GetOrdiniRigheBYTestaCarrello", ReplyAction:="http://tempuri.org/IMagazzinoWCF/GetOrdiniRigheBYTestaCarrelloResponse")>  _
        Function BeginGetOrdiniRigheBYTestaCarrello(ByVal RcodDitta As Integer, ByVal RcodTestaCarrello As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes BeginGetOrdiniRigheBYTestaCarrello and yields the deserialized table.
        ''' </summary>
        Function EndGetOrdiniRigheBYTestaCarrello(ByVal result As System.IAsyncResult) As Data.DataTable
        
        ''' <summary>
        ''' Returns a DataTable for one RcodDitta. It is the same shape of call as GetOrdiniRighe
        ''' but a different Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/GetOrdini", ReplyAction:="http://tempuri.org/IMagazzinoWCF/GetOrdiniResponse")>  _
        Function GetOrdini(ByVal RcodDitta As Integer) As Data.DataTable
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/GetOrdini", ReplyAction:="http://tempuri.org/IMagazzinoWCF/GetOrdiniResponse")>  _
        Function BeginGetOrdini(ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes BeginGetOrdini and returns its table.
        ''' </summary>
        Function EndGetOrdini(ByVal result As System.IAsyncResult) As Data.DataTable
        
        ''' <summary>
        ''' DataTable push with the usual RcodDitta second argument. The table needs a TableName to
        ''' serialize.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/SeTRigheSUperSuperCategorie", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SeTRigheSUperSuperCategorieResponse")>  _
        Sub SeTRigheSUperSuperCategorie(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/SeTRigheSUperSuperCategorie", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SeTRigheSUperSuperCategorieResponse")>  _
        Function BeginSeTRigheSUperSuperCategorie(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes BeginSeTRigheSUperSuperCategorie.
        ''' </summary>
        Sub EndSeTRigheSUperSuperCategorie(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' DataTable push keyed by RcodDitta. It is a request-reply call even though it returns
        ''' nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/SeTScontiPromozioni", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SeTScontiPromozioniResponse")>  _
        Sub SeTScontiPromozioni(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/SeTScontiPromozioni", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SeTScontiPromozioniResponse")>  _
        Function BeginSeTScontiPromozioni(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes BeginSeTScontiPromozioni.
        ''' </summary>
        Sub EndSeTScontiPromozioni(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' Same DataTable-plus-RcodDitta shape as SeTCategorie and SeTSuperCategorie, told apart
        ''' only by Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/SeTSottoCategorie", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SeTSottoCategorieResponse")>  _
        Sub SeTSottoCategorie(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/SeTSottoCategorie", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SeTSottoCategorieResponse")>  _
        Function BeginSeTSottoCategorie(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes BeginSeTSottoCategorie.
        ''' </summary>
        Sub EndSeTSottoCategorie(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' DataTable push keyed by RcodDitta.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/SeTSuperCategorie", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SeTSuperCategorieResponse")>  _
        Sub SeTSuperCategorie(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/SeTSuperCategorie", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SeTSuperCategorieResponse")>  _
        Function BeginSeTSuperCategorie(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes BeginSeTSuperCategorie.
        ''' </summary>
        Sub EndSeTSuperCategorie(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' DataTable push keyed by RcodDitta. The method name and the Action URI share the same
        ''' spelling, so keep them in step if either changes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/SeTTipoligie", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SeTTipoligieResponse")>  _
        Sub SeTTipoligie(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/SeTTipoligie", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SeTTipoligieResponse")>  _
        Function BeginSeTTipoligie(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes BeginSeTTipoligie.
        ''' </summary>
        Sub EndSeTTipoligie(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' DataTable push keyed by RcodDitta, like the other Set operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/SeTImpostazioni", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SeTImpostazioniResponse")>  _
        Sub SeTImpostazioni(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/SeTImpostazioni", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SeTImpostazioniResponse")>  _
        Function BeginSeTImpostazioni(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes BeginSeTImpostazioni.
        ''' </summary>
        Sub EndSeTImpostazioni(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' Separate Action from SeTTipoligie, although the parameters are identical.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/SeTTipoligieRighe", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SeTTipoligieRigheResponse")>  _
        Sub SeTTipoligieRighe(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/SeTTipoligieRighe", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SeTTipoligieRigheResponse")>  _
        Function BeginSeTTipoligieRighe(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes BeginSeTTipoligieRighe.
        ''' </summary>
        Sub EndSeTTipoligieRighe(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' DataTable push keyed by RcodDitta.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/SetGiacenze", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SetGiacenzeResponse")>  _
        Sub SetGiacenze(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/SetGiacenze", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SetGiacenzeResponse")>  _
        Function BeginSetGiacenze(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes BeginSetGiacenze and rethrows faults.
        ''' </summary>
        Sub EndSetGiacenze(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' Sends a DataTable rather than raw bytes, unlike SalvaImg, which carries the image itself
        ''' as a byte array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/SetImmaginiArticoli", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SetImmaginiArticoliResponse")>  _
        Sub SetImmaginiArticoli(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/SetImmaginiArticoli", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SetImmaginiArticoliResponse")>  _
        Function BeginSetImmaginiArticoli(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes BeginSetImmaginiArticoli.
        ''' </summary>
        Sub EndSetImmaginiArticoli(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' DataTable push keyed by RcodDitta.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/Setnazioni", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SetnazioniResponse")>  _
        Sub Setnazioni(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/Setnazioni", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SetnazioniResponse")>  _
        Function BeginSetnazioni(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes BeginSetnazioni.
        ''' </summary>
        Sub EndSetnazioni(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' DataTable push keyed by RcodDitta.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/Setprovince", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SetprovinceResponse")>  _
        Sub Setprovince(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/Setprovince", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SetprovinceResponse")>  _
        Function BeginSetprovince(ByVal DT As Data.DataTable, ByVal RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes BeginSetprovince.
        ''' </summary>
        Sub EndSetprovince(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' The only Set operation that returns a value, typed Object. Its parameters carry a
        ''' leading underscore, and because parameter names become message element names, _DT and
        ''' _RcodDitta are what travel on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/Setcitta", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SetcittaResponse")>  _
        Function Setcitta(ByVal _DT As Data.DataTable, ByVal _RcodDitta As Integer) As Object
        
        ''' <summary>
        ''' Asynchronous form of Setcitta, keeping the underscored parameter names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/Setcitta", ReplyAction:="http://tempuri.org/IMagazzinoWCF/SetcittaResponse")>  _
        Function BeginSetcitta(ByVal _DT As Data.DataTable, ByVal _RcodDitta As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' With Option Strict On, the Object result must be converted explicitly by the caller
        ''' before it can be used as a specific type.
        ''' </summary>
        Function EndSetcitta(ByVal result As System.IAsyncResult) As Object
        
        ''' <summary>
        ''' Takes six String arguments in a fixed order and returns an Integer. Because they all
        ''' share one type, passing them in the wrong order compiles and sends each value under
        ''' another element's name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/GETidAnagrafica", ReplyAction:="http://tempuri.org/IMagazzinoWCF/GETidAnagraficaResponse")>  _
        Function GETidAnagrafica(ByVal Ragione_Sociale As String, ByVal Indirizzo As String, ByVal Codice_Fiscale As String, ByVal Partita_Iva As String, ByVal telefono As String, ByVal Email As String) As Integer
        
        ''' <summary>
        ''' Asynchronous form of GETidAnagrafica. The six strings come first, in the same order as
        ''' the blocking call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/GETidAnagrafica", ReplyAction:="http://tempuri.org/IMagazzinoWCF/GETidAnagraficaResponse")>  _
        Function BeginGETidAnagrafica(ByVal Ragione_Sociale As String, ByVal Indirizzo As String, ByVal Codice_Fiscale As String, ByVal Partita_Iva As String, ByVal telefono As String, ByVal Email As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the Integer from the reply and rethrows any fault.
        ''' </summary>
        Function EndGETidAnagrafica(ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' Keyed by RcodAnagrafica instead of RcodDitta, and returns an Integer rather than being a
        ''' Sub like the other deletions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/cancellaTutteImm", ReplyAction:="http://tempuri.org/IMagazzinoWCF/cancellaTutteImmResponse")>  _
        Function cancellaTutteImm(ByVal RcodAnagrafica As Integer) As Integer
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/cancellaTutteImm", ReplyAction:="http://tempuri.org/IMagazzinoWCF/cancellaTutteImmResponse")>  _
        Function BegincancellaTutteImm(ByVal RcodAnagrafica As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes BegincancellaTutteImm and returns its Integer. The lowercase name must match
        ''' the Begin method for WCF to pair them.
        ''' </summary>
        Function EndcancellaTutteImm(ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' Sends a statement text and a table name as two strings and gets back an Integer. The
        ''' contract fixes only those types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IMagazzinoWCF/ExecSQL", ReplyAction:="http://tempuri.org/IMagazzinoWCF/ExecSQLResponse")>  _
        Function ExecSQL(ByVal StrSql As String, ByVal Tabella As String) As Integer
        
        ''' <summary>
        ''' Asynchronous form of ExecSQL, with StrSql and Tabella in the same order as the blocking
        ''' call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IMagazzinoWCF/ExecSQL", ReplyAction:="http://tempuri.org/IMagazzinoWCF/ExecSQLResponse")>  _
        Function BeginExecSQL(ByVal StrSql As String, ByVal Tabella As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the Integer from the reply. Like every End method, it must receive the
        ''' IAsyncResult from its own Begin call.
        ''' </summary>
        Function EndExecSQL(ByVal result As System.IAsyncResult) As Integer
        
    End Interface
    
End Namespace
