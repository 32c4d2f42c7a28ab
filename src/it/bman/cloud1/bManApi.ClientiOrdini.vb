' Client-side calls to a remote SOAP web service, sent over HTTP, with all transport and XML
' serialization inherited from SoapHttpClientProtocol. Most operations here come as three pieces:
' a blocking function, a pair of Async subs and a private completion handler. The blocking
' function packs its arguments into an object array, calls Invoke with the operation name and
' converts the first returned element to the declared type. The short Async overload forwards
' Nothing as userState to the long one. The long one creates a per-instance callback delegate on
' first use and hands it to InvokeAsync, and that callback later raises the matching Completed
' event with typed args. Option Strict Off allows implicit narrowing and late binding in this
' file, though each result is still converted explicitly with CType.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace it.bman.cloud1
    
    Partial Public Class bManApi
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub getDisponibilitaArticoloDepositi1Async(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDDepositi As String, ByVal taglia As String, ByVal colore As String, ByVal varianti As String)
            ' Supplying Nothing as userState means every completion event from this overload
            ' carries Nothing in UserState. Concurrent calls made this way therefore cannot be
            ' told apart by that value, and cannot be targeted individually through CancelAsync.
            Me.getDisponibilitaArticoloDepositi1Async(chiave, IDAnagrafica, IDDepositi, taglia, colore, varianti, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDisponibilitaArticoloDepositi1Async(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDDepositi As String, ByVal taglia As String, ByVal colore As String, ByVal varianti As String, ByVal userState As Object)
            ' The callback field starts empty and is filled on the first async call of this
            ' operation on this instance. Later calls reuse the same SendOrPostCallback instead of
            ' creating a new delegate each time.
            If (Me.getDisponibilitaArticoloDepositi1OperationCompleted Is Nothing) Then
                ' AddressOf binds the private handler below, and InvokeAsync only accepts a
                ' delegate of this callback type.
                Me.getDisponibilitaArticoloDepositi1OperationCompleted = AddressOf Me.OngetDisponibilitaArticoloDepositi1OperationCompleted
            End If
            ' InvokeAsync returns at once; the response is delivered later through the callback.
            ' The base class looks the operation name up among this class's SOAP-attributed
            ' methods to build the message, so the string must match that method's name exactly.
            ' The six values must stay in this order because the wrapped literal request maps
            ' array positions to the method's parameters. IDDepositi is sent as a string, not an
            ' integer.
            Me.InvokeAsync("getDisponibilitaArticoloDepositi1", New Object() {chiave, IDAnagrafica, IDDepositi, taglia, colore, varianti}, Me.getDisponibilitaArticoloDepositi1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class once the request finishes, whether it succeeded, failed or was
        ''' cancelled. Under the event-based async pattern it is posted through the synchronization
        ''' context captured when InvokeAsync ran, so a UI subscriber is called back on its own
        ''' thread.
        ''' </summary>
        Private Sub OngetDisponibilitaArticoloDepositi1OperationCompleted(ByVal arg As Object)
            ' getDisponibilitaArticoloDepositi1CompletedEvent is the hidden backing field Visual
            ' Basic creates for the event. If no handler is attached, the response, including any
            ' error, is dropped here with no notice.
            If (Not (Me.getDisponibilitaArticoloDepositi1CompletedEvent) Is Nothing) Then
                ' For callbacks registered through InvokeAsync, the base class passes an
                ' InvokeCompletedEventArgs as the state, so this cast matches the object produced
                ' by the Sub above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed args
                ' unchanged. A server fault or network failure arrives in Error instead of being
                ' thrown, so a subscriber must check Error and Cancelled before using the result.
                RaiseEvent getDisponibilitaArticoloDepositi1Completed(Me, New getDisponibilitaArticoloDepositi1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/movimentaArticoli", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function movimentaArticoli(ByVal chiave As String, ByVal tipoMovimento As Integer, ByVal IDDeposito As Integer, ByVal codice As String, ByVal seriale As String, ByVal quantita As Double) As Integer
            ' Invoke blocks the calling thread until the response arrives, and throws on SOAP
            ' faults or transport failures, so no value is returned in those cases. tipoMovimento
            ' and IDDeposito travel as plain integers; their meaning is defined only by the
            ' server.
            Dim results() As Object = Me.Invoke("movimentaArticoli", New Object() {chiave, tipoMovimento, IDDeposito, codice, seriale, quantita})
            ' Only index 0 is read because the operation returns a single value. CType converts
            ' the boxed response value to Integer, and throws here if that value cannot be
            ' converted.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub movimentaArticoliAsync(ByVal chiave As String, ByVal tipoMovimento As Integer, ByVal IDDeposito As Integer, ByVal codice As String, ByVal seriale As String, ByVal quantita As Double)
            ' Convenience form for callers that only need the Integer result from the completion
            ' event and never cancel individual requests.
            Me.movimentaArticoliAsync(chiave, tipoMovimento, IDDeposito, codice, seriale, quantita, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub movimentaArticoliAsync(ByVal chiave As String, ByVal tipoMovimento As Integer, ByVal IDDeposito As Integer, ByVal codice As String, ByVal seriale As String, ByVal quantita As Double, ByVal userState As Object)
            ' The test and the assignment are not synchronized. If two threads start the first
            ' call together, both may assign a delegate, and each one targets the same handler.
            If (Me.movimentaArticoliOperationCompleted Is Nothing) Then
                Me.movimentaArticoliOperationCompleted = AddressOf Me.OnmovimentaArticoliOperationCompleted
            End If
            ' quantita is a Double and is serialized as an XML double. The order tipoMovimento,
            ' IDDeposito, codice, seriale, quantita must match the parameters of movimentaArticoli
            ' above, or values land in the wrong request elements.
            Me.InvokeAsync("movimentaArticoli", New Object() {chiave, tipoMovimento, IDDeposito, codice, seriale, quantita}, Me.movimentaArticoliOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the completion event for movimentaArticoli. The Integer result stays inside the
        ''' Results array that is passed along.
        ''' </summary>
        Private Sub OnmovimentaArticoliOperationCompleted(ByVal arg As Object)
            ' The subscriber check happens at completion time, not when the request starts. A
            ' handler attached after calling movimentaArticoliAsync but before the response
            ' arrives still receives the event.
            If (Not (Me.movimentaArticoliCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is handed over whole. The Integer sits at index 0, the
                ' same position the synchronous function reads.
                RaiseEvent movimentaArticoliCompleted(Me, New movimentaArticoliCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getClienti", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getClienti(ByVal chiave As String, ByVal filtri As String, ByVal ordinamentoCampo As String, ByVal ordinamentoDirezione As Integer, ByVal nPagina As Integer) As String
            ' filtri and ordinamentoCampo are passed as opaque strings and ordinamentoDirezione as
            ' an integer. The proxy checks none of them, so a malformed filter surfaces only as a
            ' server fault or an unexpected response. nPagina is sent last, after the sort fields.
            Dim results() As Object = Me.Invoke("getClienti", New Object() {chiave, filtri, ordinamentoCampo, ordinamentoDirezione, nPagina})
            ' The customer list comes back as one string, and any parsing is left to the caller.
            ' If the response element is absent and results(0) is Nothing, CType yields Nothing
            ' rather than throwing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getClientiAsync(ByVal chiave As String, ByVal filtri As String, ByVal ordinamentoCampo As String, ByVal ordinamentoDirezione As Integer, ByVal nPagina As Integer)
            ' Passes the five arguments through in the same order and adds Nothing as userState.
            Me.getClientiAsync(chiave, filtri, ordinamentoCampo, ordinamentoDirezione, nPagina, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getClientiAsync(ByVal chiave As String, ByVal filtri As String, ByVal ordinamentoCampo As String, ByVal ordinamentoDirezione As Integer, ByVal nPagina As Integer, ByVal userState As Object)
            ' Has its own callback field, separate from the other operations, so starting a
            ' getClienti call never changes how other operations' completions are routed.
            If (Me.getClientiOperationCompleted Is Nothing) Then
                Me.getClientiOperationCompleted = AddressOf Me.OngetClientiOperationCompleted
            End If
            ' The order here is chiave, filtri, ordinamentoCampo, ordinamentoDirezione, nPagina.
            ' getDocumenti below puts its page number before the sort fields, so copying one
            ' argument list into the other would send the page number as a sort field.
            Me.InvokeAsync("getClienti", New Object() {chiave, filtri, ordinamentoCampo, ordinamentoDirezione, nPagina}, Me.getClientiOperationCompleted, userState)
        End Sub
        
        Private Sub OngetClientiOperationCompleted(ByVal arg As Object)
            ' With no getClientiCompleted subscriber, the page of results fetched by the async
            ' call is discarded.
            If (Not (Me.getClientiCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' getClientiCompletedEventArgs receives the same four values as every other
                ' completion in this class. Only the operation-specific args type differs.
                RaiseEvent getClientiCompleted(Me, New getClientiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getCliente", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCliente(ByVal chiave As String, ByVal IDCliente As Integer) As String
            ' Fetches one record by IDCliente. The proxy does not inspect the reply, so an unknown
            ' ID is reported only through the returned text or a server fault.
            Dim results() As Object = Me.Invoke("getCliente", New Object() {chiave, IDCliente})
            ' The result is returned exactly as received; no trimming or decoding is applied.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getClienteAsync(ByVal chiave As String, ByVal IDCliente As Integer)
            ' Forwards to the overload below with userState Nothing.
            Me.getClienteAsync(chiave, IDCliente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getClienteAsync(ByVal chiave As String, ByVal IDCliente As Integer, ByVal userState As Object)
            ' First use of getClienteAsync on this instance sets up its callback, and later calls
            ' go straight to InvokeAsync.
            If (Me.getClienteOperationCompleted Is Nothing) Then
                Me.getClienteOperationCompleted = AddressOf Me.OngetClienteOperationCompleted
            End If
            ' Two arguments only, chiave and IDCliente, in that order, matching getCliente.
            Me.InvokeAsync("getCliente", New Object() {chiave, IDCliente}, Me.getClienteOperationCompleted, userState)
        End Sub
        
        Private Sub OngetClienteOperationCompleted(ByVal arg As Object)
            ' Checked on each completion, so removing every handler between calls stops delivery
            ' of later results.
            If (Not (Me.getClienteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string result remains at index 0 of Results, the same as in the blocking
                ' getCliente.
                RaiseEvent getClienteCompleted(Me, New getClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getCategorie", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCategorie(ByVal chiave As String, ByVal IDPadre As Integer) As String
            ' IDPadre is sent unchanged, including zero or negative values; how the server treats
            ' them is not decided here.
            Dim results() As Object = Me.Invoke("getCategorie", New Object() {chiave, IDPadre})
            ' As with the other list operations, the categories arrive as one string for the
            ' caller to parse.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCategorieAsync(ByVal chiave As String, ByVal IDPadre As Integer)
            ' Supplies Nothing as userState, as the other short overloads do.
            Me.getCategorieAsync(chiave, IDPadre, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCategorieAsync(ByVal chiave As String, ByVal IDPadre As Integer, ByVal userState As Object)
            ' Lazily creates the getCategorie callback once per client instance.
            If (Me.getCategorieOperationCompleted Is Nothing) Then
                Me.getCategorieOperationCompleted = AddressOf Me.OngetCategorieOperationCompleted
            End If
            ' Argument order chiave, IDPadre must mirror getCategorie above.
            Me.InvokeAsync("getCategorie", New Object() {chiave, IDPadre}, Me.getCategorieOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCategorieOperationCompleted(ByVal arg As Object)
            ' No subscriber means the category text from this async call is lost.
            If (Not (Me.getCategorieCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is filled instead of Results being usable when the server faulted, so
                ' consumers must check it first.
                RaiseEvent getCategorieCompleted(Me, New getCategorieCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getAlberoCategorie", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAlberoCategorie(ByVal chiave As String, ByVal IDCategoria As Integer) As String
            ' Takes a single IDCategoria and returns a string. Whether that text holds one node or
            ' a whole subtree is fixed by the server, not by this proxy.
            Dim results() As Object = Me.Invoke("getAlberoCategorie", New Object() {chiave, IDCategoria})
            ' CType on a String element returns it unchanged, so no formatting is applied.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAlberoCategorieAsync(ByVal chiave As String, ByVal IDCategoria As Integer)
            ' Defaults userState to Nothing.
            Me.getAlberoCategorieAsync(chiave, IDCategoria, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAlberoCategorieAsync(ByVal chiave As String, ByVal IDCategoria As Integer, ByVal userState As Object)
            ' Same once-per-instance callback setup as the other operations.
            If (Me.getAlberoCategorieOperationCompleted Is Nothing) Then
                Me.getAlberoCategorieOperationCompleted = AddressOf Me.OngetAlberoCategorieOperationCompleted
            End If
            ' The operation name string must match getAlberoCategorie exactly, or the base class
            ' cannot find the method metadata.
            Me.InvokeAsync("getAlberoCategorie", New Object() {chiave, IDCategoria}, Me.getAlberoCategorieOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAlberoCategorieOperationCompleted(ByVal arg As Object)
            ' The backing field of getAlberoCategorieCompleted is tested at completion time.
            If (Not (Me.getAlberoCategorieCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome for subscribers, including the Cancelled flag set when
                ' CancelAsync was called with this call's userState.
                RaiseEvent getAlberoCategorieCompleted(Me, New getAlberoCategorieCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/creaOrdine", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function creaOrdine(ByVal chiave As String, ByVal stringa As String) As Integer
            ' The whole order travels as the single string argument stringa, and the server
            ' answers with an Integer. For example, a reply element holding 1234 becomes the
            ' returned value 1234 after the CType below.
            Dim results() As Object = Me.Invoke("creaOrdine", New Object() {chiave, stringa})
            ' A reply that cannot be converted to Integer throws here, after the server has
            ' already processed the request.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub creaOrdineAsync(ByVal chiave As String, ByVal stringa As String)
            ' Without a userState, a failed async creaOrdine cannot be matched to its request
            ' through UserState when several run at once.
            Me.creaOrdineAsync(chiave, stringa, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub creaOrdineAsync(ByVal chiave As String, ByVal stringa As String, ByVal userState As Object)
            ' The callback is created only once and shared by every creaOrdineAsync call on this
            ' instance.
            If (Me.creaOrdineOperationCompleted Is Nothing) Then
                Me.creaOrdineOperationCompleted = AddressOf Me.OncreaOrdineOperationCompleted
            End If
            ' chiave then stringa, the same pair sent by the blocking creaOrdine.
            Me.InvokeAsync("creaOrdine", New Object() {chiave, stringa}, Me.creaOrdineOperationCompleted, userState)
        End Sub
        
        Private Sub OncreaOrdineOperationCompleted(ByVal arg As Object)
            ' If nothing is subscribed, the Integer returned by the server for this call is never
            ' seen.
            If (Not (Me.creaOrdineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer result is still boxed inside Results; converting it is left to
                ' creaOrdineCompletedEventArgs.
                RaiseEvent creaOrdineCompleted(Me, New creaOrdineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getIDClienteDaCodiceFiscale", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getIDClienteDaCodiceFiscale(ByVal chiave As String, ByVal codiceFiscale As String) As Integer
            ' Sends a text key and receives an Integer. Any check on the format of codiceFiscale
            ' is done by the server, not here.
            Dim results() As Object = Me.Invoke("getIDClienteDaCodiceFiscale", New Object() {chiave, codiceFiscale})
            ' Only index 0 is used; CType unboxes it to Integer.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getIDClienteDaCodiceFiscaleAsync(ByVal chiave As String, ByVal codiceFiscale As String)
            ' Forwards with Nothing as userState.
            Me.getIDClienteDaCodiceFiscaleAsync(chiave, codiceFiscale, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getIDClienteDaCodiceFiscaleAsync(ByVal chiave As String, ByVal codiceFiscale As String, ByVal userState As Object)
            ' Lazily binds this operation's private completion handler.
            If (Me.getIDClienteDaCodiceFiscaleOperationCompleted Is Nothing) Then
                Me.getIDClienteDaCodiceFiscaleOperationCompleted = AddressOf Me.OngetIDClienteDaCodiceFiscaleOperationCompleted
            End If
            ' The argument order chiave, codiceFiscale must match the blocking method.
            Me.InvokeAsync("getIDClienteDaCodiceFiscale", New Object() {chiave, codiceFiscale}, Me.getIDClienteDaCodiceFiscaleOperationCompleted, userState)
        End Sub
        
        Private Sub OngetIDClienteDaCodiceFiscaleOperationCompleted(ByVal arg As Object)
            ' Skips delivery when no handler is attached to getIDClienteDaCodiceFiscaleCompleted.
            If (Not (Me.getIDClienteDaCodiceFiscaleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled pass through unchanged, so a lookup that failed is
                ' distinguishable from one that succeeded.
                RaiseEvent getIDClienteDaCodiceFiscaleCompleted(Me, New getIDClienteDaCodiceFiscaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getIDClienteDaIDOrdine", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getIDClienteDaIDOrdine(ByVal chiave As String, ByVal IDOrdine As Integer) As Integer
            ' Both input and output are Integers; IDOrdine is sent as given, with no range check.
            Dim results() As Object = Me.Invoke("getIDClienteDaIDOrdine", New Object() {chiave, IDOrdine})
            ' A reply element that is not a valid Integer raises an exception at this conversion.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getIDClienteDaIDOrdineAsync(ByVal chiave As String, ByVal IDOrdine As Integer)
            ' Short form with userState Nothing.
            Me.getIDClienteDaIDOrdineAsync(chiave, IDOrdine, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getIDClienteDaIDOrdineAsync(ByVal chiave As String, ByVal IDOrdine As Integer, ByVal userState As Object)
            ' Created on the first async call and reused afterwards.
            If (Me.getIDClienteDaIDOrdineOperationCompleted Is Nothing) Then
                Me.getIDClienteDaIDOrdineOperationCompleted = AddressOf Me.OngetIDClienteDaIDOrdineOperationCompleted
            End If
            ' Two values, chiave and IDOrdine, positioned as in getIDClienteDaIDOrdine.
            Me.InvokeAsync("getIDClienteDaIDOrdine", New Object() {chiave, IDOrdine}, Me.getIDClienteDaIDOrdineOperationCompleted, userState)
        End Sub
        
        Private Sub OngetIDClienteDaIDOrdineOperationCompleted(ByVal arg As Object)
            ' Late subscribers still receive the event because the check runs at completion time.
            If (Not (Me.getIDClienteDaIDOrdineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion details into the operation-specific args type.
                RaiseEvent getIDClienteDaIDOrdineCompleted(Me, New getIDClienteDaIDOrdineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getDettagliCorriere", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getDettagliCorriere(ByVal chiave As String, ByVal IDCorriere As Integer) As String
            ' Returns details for one IDCorriere as text; structure and parsing are up to the
            ' caller.
            Dim results() As Object = Me.Invoke("getDettagliCorriere", New Object() {chiave, IDCorriere})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDettagliCorriereAsync(ByVal chiave As String, ByVal IDCorriere As Integer)
            ' Forwards with Nothing as userState.
            Me.getDettagliCorriereAsync(chiave, IDCorriere, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDettagliCorriereAsync(ByVal chiave As String, ByVal IDCorriere As Integer, ByVal userState As Object)
            ' One shared callback per instance, as with every other operation in this class.
            If (Me.getDettagliCorriereOperationCompleted Is Nothing) Then
                Me.getDettagliCorriereOperationCompleted = AddressOf Me.OngetDettagliCorriereOperationCompleted
            End If
            ' chiave then IDCorriere, matching getDettagliCorriere.
            Me.InvokeAsync("getDettagliCorriere", New Object() {chiave, IDCorriere}, Me.getDettagliCorriereOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDettagliCorriereOperationCompleted(ByVal arg As Object)
            ' With no handler on getDettagliCorriereCompleted, the carrier details from this call
            ' are discarded.
            If (Not (Me.getDettagliCorriereCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw Results and the error, cancel and user-state values to
                ' subscribers.
                RaiseEvent getDettagliCorriereCompleted(Me, New getDettagliCorriereCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getSpesaCorriere", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getSpesaCorriere(ByVal chiave As String, ByVal IDCorriere As Integer, ByVal strNazione As String, ByVal totNettoOrdine As Double, ByVal totPesoOrdine As Double) As String
            ' Sends totNettoOrdine and totPesoOrdine as Doubles but returns a String, so a caller
            ' that needs a numeric cost must convert the returned text itself. strNazione is
            ' passed through as an opaque string.
            Dim results() As Object = Me.Invoke("getSpesaCorriere", New Object() {chiave, IDCorriere, strNazione, totNettoOrdine, totPesoOrdine})
            ' The cost text is returned as received, with no conversion.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getSpesaCorriereAsync(ByVal chiave As String, ByVal IDCorriere As Integer, ByVal strNazione As String, ByVal totNettoOrdine As Double, ByVal totPesoOrdine As Double)
            ' Keeps the five arguments in order and adds Nothing as userState.
            Me.getSpesaCorriereAsync(chiave, IDCorriere, strNazione, totNettoOrdine, totPesoOrdine, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getSpesaCorriereAsync(ByVal chiave As String, ByVal IDCorriere As Integer, ByVal strNazione As String, ByVal totNettoOrdine As Double, ByVal totPesoOrdine As Double, ByVal userState As Object)
            ' Lazily creates the getSpesaCorriere callback.
            If (Me.getSpesaCorriereOperationCompleted Is Nothing) Then
                Me.getSpesaCorriereOperationCompleted = AddressOf Me.OngetSpesaCorriereOperationCompleted
            End If
            ' The order IDCorriere, strNazione, totNettoOrdine, totPesoOrdine matters: the two
            ' Doubles are next to each other, so swapping them would still compile but would send
            ' the weight as the net total.
            Me.InvokeAsync("getSpesaCorriere", New Object() {chiave, IDCorriere, strNazione, totNettoOrdine, totPesoOrdine}, Me.getSpesaCorriereOperationCompleted, userState)
        End Sub
        
        Private Sub OngetSpesaCorriereOperationCompleted(ByVal arg As Object)
            ' Delivery is skipped when nobody listens on getSpesaCorriereCompleted.
            If (Not (Me.getSpesaCorriereCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string result stays at index 0 of Results for the args class to expose.
                RaiseEvent getSpesaCorriereCompleted(Me, New getSpesaCorriereCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getDocumenti", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getDocumenti(ByVal chiave As String, ByVal filtri As String, ByVal nPagina As Integer, ByVal ordinamentoCampo As String, ByVal ordinamentoDirezione As Integer, ByVal dettagliato As Boolean) As String
            ' Unlike getClienti, nPagina comes before ordinamentoCampo and ordinamentoDirezione,
            ' and dettagliato is a Boolean serialized as an XML boolean.
            Dim results() As Object = Me.Invoke("getDocumenti", New Object() {chiave, filtri, nPagina, ordinamentoCampo, ordinamentoDirezione, dettagliato})
            ' The documents arrive as one string; this proxy does not check how large it is.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentiAsync(ByVal chiave As String, ByVal filtri As String, ByVal nPagina As Integer, ByVal ordinamentoCampo As String, ByVal ordinamentoDirezione As Integer, ByVal dettagliato As Boolean)
            ' Forwards all six arguments unchanged with Nothing as userState.
            Me.getDocumentiAsync(chiave, filtri, nPagina, ordinamentoCampo, ordinamentoDirezione, dettagliato, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentiAsync(ByVal chiave As String, ByVal filtri As String, ByVal nPagina As Integer, ByVal ordinamentoCampo As String, ByVal ordinamentoDirezione As Integer, ByVal dettagliato As Boolean, ByVal userState As Object)
            ' The callback is created once per instance and reused by later getDocumentiAsync
            ' calls.
            If (Me.getDocumentiOperationCompleted Is Nothing) Then
                Me.getDocumentiOperationCompleted = AddressOf Me.OngetDocumentiOperationCompleted
            End If
            ' The array order must mirror getDocumenti: chiave, filtri, nPagina, ordinamentoCampo,
            ' ordinamentoDirezione, dettagliato.
            Me.InvokeAsync("getDocumenti", New Object() {chiave, filtri, nPagina, ordinamentoCampo, ordinamentoDirezione, dettagliato}, Me.getDocumentiOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentiOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the document text fetched asynchronously is dropped.
            If (Not (Me.getDocumentiCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive Error set rather than an exception when the server rejects
                ' the filters.
                RaiseEvent getDocumentiCompleted(Me, New getDocumentiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getDocumento", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getDocumento(ByVal chiave As String, ByVal IDDocumento As Integer) As String
            ' Fetches a single document by IDDocumento and returns the server's text unchanged.
            Dim results() As Object = Me.Invoke("getDocumento", New Object() {chiave, IDDocumento})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentoAsync(ByVal chiave As String, ByVal IDDocumento As Integer)
            ' Supplies Nothing as userState.
            Me.getDocumentoAsync(chiave, IDDocumento, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentoAsync(ByVal chiave As String, ByVal IDDocumento As Integer, ByVal userState As Object)
            ' One-time callback creation for getDocumento on this instance.
            If (Me.getDocumentoOperationCompleted Is Nothing) Then
                Me.getDocumentoOperationCompleted = AddressOf Me.OngetDocumentoOperationCompleted
            End If
            ' chiave then IDDocumento, as in the blocking getDocumento.
            Me.InvokeAsync("getDocumento", New Object() {chiave, IDDocumento}, Me.getDocumentoOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentoOperationCompleted(ByVal arg As Object)
            ' Checked when the response arrives, not when the call starts.
            If (Not (Me.getDocumentoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the outcome to getDocumentoCompleted subscribers.
                RaiseEvent getDocumentoCompleted(Me, New getDocumentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/applicaCouponAordine", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function applicaCouponAordine(ByVal chiave As String, ByVal codice_coupon As String, ByVal ordine As String) As String
            ' Sends the coupon code and the order as strings and returns a string. The proxy does
            ' not change or check the order text before sending it.
            Dim results() As Object = Me.Invoke("applicaCouponAordine", New Object() {chiave, codice_coupon, ordine})
            ' The server's reply text is returned as-is; interpreting it is left to the caller.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub applicaCouponAordineAsync(ByVal chiave As String, ByVal codice_coupon As String, ByVal ordine As String)
            ' Forwards the three arguments with Nothing as userState.
            Me.applicaCouponAordineAsync(chiave, codice_coupon, ordine, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub applicaCouponAordineAsync(ByVal chiave As String, ByVal codice_coupon As String, ByVal ordine As String, ByVal userState As Object)
            ' Binds the coupon completion handler on first use.
            If (Me.applicaCouponAordineOperationCompleted Is Nothing) Then
                Me.applicaCouponAordineOperationCompleted = AddressOf Me.OnapplicaCouponAordineOperationCompleted
            End If
            ' The order chiave, codice_coupon, ordine must match applicaCouponAordine, since both
            ' text arguments are strings and a swap would not be caught.
            Me.InvokeAsync("applicaCouponAordine", New Object() {chiave, codice_coupon, ordine}, Me.applicaCouponAordineOperationCompleted, userState)
        End Sub
        
        Private Sub OnapplicaCouponAordineOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the coupon result is silently lost.
            If (Not (Me.applicaCouponAordineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is carried through so subscribers can tell a rejected request from a
                ' successful one.
                RaiseEvent applicaCouponAordineCompleted(Me, New applicaCouponAordineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getIvaArticolo", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getIvaArticolo(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDCliente As Integer) As Double
            ' The only operation here whose result is a Double. Both identifiers are sent as
            ' Integers in the order IDAnagrafica, IDCliente.
            Dim results() As Object = Me.Invoke("getIvaArticolo", New Object() {chiave, IDAnagrafica, IDCliente})
            ' CType converts the boxed response value to Double, so a reply element that is not
            ' numeric throws here.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getIvaArticoloAsync(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDCliente As Integer)
            ' Short form that passes Nothing as userState.
            Me.getIvaArticoloAsync(chiave, IDAnagrafica, IDCliente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getIvaArticoloAsync(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDCliente As Integer, ByVal userState As Object)
            ' Created once per instance, then reused for every later getIvaArticoloAsync call.
            If (Me.getIvaArticoloOperationCompleted Is Nothing) Then
                Me.getIvaArticoloOperationCompleted = AddressOf Me.OngetIvaArticoloOperationCompleted
            End If
            ' IDAnagrafica precedes IDCliente; both are Integers, so a swap would still compile
            ' but would query the wrong record.
            Me.InvokeAsync("getIvaArticolo", New Object() {chiave, IDAnagrafica, IDCliente}, Me.getIvaArticoloOperationCompleted, userState)
        End Sub
        
        Private Sub OngetIvaArticoloOperationCompleted(ByVal arg As Object)
            ' Skips raising getIvaArticoloCompleted when it has no subscribers.
            If (Not (Me.getIvaArticoloCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Double result stays boxed in Results for the args class to unwrap.
                RaiseEvent getIvaArticoloCompleted(Me, New getIvaArticoloCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getOrdini", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getOrdini(ByVal chiave As String, ByVal filtri As String, ByVal campoDescrizione As String, ByVal soloIntestazione As Boolean) As String
            ' soloIntestazione is a Boolean and campoDescrizione an opaque string. Both are sent
            ' with filtri in this order and returned as one string.
            Dim results() As Object = Me.Invoke("getOrdini", New Object() {chiave, filtri, campoDescrizione, soloIntestazione})
            ' As with the other list calls, the caller parses the returned text.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getOrdiniAsync(ByVal chiave As String, ByVal filtri As String, ByVal campoDescrizione As String, ByVal soloIntestazione As Boolean)
            ' Forwards with Nothing as userState, so concurrent getOrdiniAsync calls cannot be
            ' told apart by UserState.
            Me.getOrdiniAsync(chiave, filtri, campoDescrizione, soloIntestazione, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getOrdiniAsync(ByVal chiave As String, ByVal filtri As String, ByVal campoDescrizione As String, ByVal soloIntestazione As Boolean, ByVal userState As Object)
            ' Lazily creates the getOrdini callback once per client instance.
            If (Me.getOrdiniOperationCompleted Is Nothing) Then
                Me.getOrdiniOperationCompleted = AddressOf Me.OngetOrdiniOperationCompleted
            End If
            ' Argument positions must match getOrdini exactly: chiave, filtri, campoDescrizione,
            ' soloIntestazione.
            Me.InvokeAsync("getOrdini", New Object() {chiave, filtri, campoDescrizione, soloIntestazione}, Me.getOrdiniOperationCompleted, userState)
        End Sub
        
        Private Sub OngetOrdiniOperationCompleted(ByVal arg As Object)
            ' Orders fetched asynchronously are discarded when no handler is attached.
            If (Not (Me.getOrdiniCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises getOrdiniCompleted with the raw Results, any Error, the Cancelled flag
                ' and the caller's userState.
                RaiseEvent getOrdiniCompleted(Me, New getOrdiniCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
