' Client-side calls to the cloud.bman.it SOAP operations for inserting and updating contact
' records and for the InsertUpdateIva operation, built on SoapHttpClientProtocol. Each operation
' has a blocking method that packs its arguments into an object array for Invoke and returns slot
' 0 of the reply. Each also has two asynchronous methods that go through InvokeAsync. These share
' one lazily created callback field per operation, and that callback turns the framework's
' completion data into a typed event raised on this class. Overloads that share a VB name are kept
' apart on the wire only by their MessageName and SOAPAction attributes, so those strings must
' stay in step with the names passed to Invoke.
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
        <System.Web.Services.WebMethodAttribute(MessageName:="InsertContatto1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/InsertContattoV2", RequestElementName:="InsertContattoV2", RequestNamespace:="http://cloud.bman.it/", ResponseElementName:="InsertContattoV2Response", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function InsertContatto(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal tipoContatto As Integer, ByVal ragioneSociale As String, ByVal nome As String, ByVal cognome As String, ByVal prefissoPartitaIva As String, ByVal partitaIva As String, ByVal codiceFiscale As String, ByVal dataNascita As String, ByVal sesso As String, ByVal indirizzo As String, ByVal civico As String, ByVal cap As String, ByVal comune As String, ByVal provincia As String, ByVal nazione As String, ByVal pec As String, ByVal email1 As String, ByVal email2 As String, ByVal prefisso1 As String, ByVal telefono1 As String, ByVal prefisso2 As String, ByVal telefono2 As String, ByVal prefissoCell As String, ByVal cellulare As String, ByVal url As String, ByVal note As String, ByVal banca As String, ByVal iban As String, ByVal bicswift As String, ByVal listinoSconto As String, ByVal gruppoScadenza As String, ByVal ivaPredefinita As String, ByVal ritenutaPredefinita As String, ByVal contoPredefinito As String, ByVal pubblicaAmministrazione As Boolean, ByVal indicePA As String, ByVal fatturazioneElettrPrivati As Boolean, ByVal codiceFatturazioneElettrPrivati As String, ByVal splitPayment As Boolean, ByVal userArea As Boolean, ByVal profiloUserArea As String, ByVal card As String, ByVal dataRegistrazionecard As String, ByVal consenso1 As Boolean, ByVal consenso2 As Boolean, ByVal gruppoDiContatti As String, ByVal ignoraErroreDuplicato As Boolean, ByVal punti As Integer) As <System.Xml.Serialization.XmlElementAttribute("InsertContattoV2Result")> Integer
            ' Invoke finds the operation by this string, which must equal the MessageName in the
            ' attribute above (InsertContatto1), not the VB name, because two overloads are both
            ' called InsertContatto. The array is matched to the declared parameters by position,
            ' so its order must follow the signature exactly. For example, swapping
            ' ignoraErroreDuplicato and punti would send each value under the other's element
            ' name. A SOAP fault surfaces as an exception thrown from Invoke, so the return below
            ' runs only when a reply was read.
            Dim results() As Object = Me.Invoke("InsertContatto1", New Object() {chiave, deposito, IDDeposito, tipoContatto, ragioneSociale, nome, cognome, prefissoPartitaIva, partitaIva, codiceFiscale, dataNascita, sesso, indirizzo, civico, cap, comune, provincia, nazione, pec, email1, email2, prefisso1, telefono1, prefisso2, telefono2, prefissoCell, cellulare, url, note, banca, iban, bicswift, listinoSconto, gruppoScadenza, ivaPredefinita, ritenutaPredefinita, contoPredefinito, pubblicaAmministrazione, indicePA, fatturazioneElettrPrivati, codiceFatturazioneElettrPrivati, splitPayment, userArea, profiloUserArea, card, dataRegistrazionecard, consenso1, consenso2, gruppoDiContatti, ignoraErroreDuplicato, punti})
            ' results holds the reply's output values in order, and slot 0 is the
            ' InsertContattoV2Result element named on the return type. CType turns the boxed value
            ' into Integer, and it is handed back without any check of what the number means.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InsertContatto1Async(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal tipoContatto As Integer, ByVal ragioneSociale As String, ByVal nome As String, ByVal cognome As String, ByVal prefissoPartitaIva As String, ByVal partitaIva As String, ByVal codiceFiscale As String, ByVal dataNascita As String, ByVal sesso As String, ByVal indirizzo As String, ByVal civico As String, ByVal cap As String, ByVal comune As String, ByVal provincia As String, ByVal nazione As String, ByVal pec As String, ByVal email1 As String, ByVal email2 As String, ByVal prefisso1 As String, ByVal telefono1 As String, ByVal prefisso2 As String, ByVal telefono2 As String, ByVal prefissoCell As String, ByVal cellulare As String, ByVal url As String, ByVal note As String, ByVal banca As String, ByVal iban As String, ByVal bicswift As String, ByVal listinoSconto As String, ByVal gruppoScadenza As String, ByVal ivaPredefinita As String, ByVal ritenutaPredefinita As String, ByVal contoPredefinito As String, ByVal pubblicaAmministrazione As Boolean, ByVal indicePA As String, ByVal fatturazioneElettrPrivati As Boolean, ByVal codiceFatturazioneElettrPrivati As String, ByVal splitPayment As Boolean, ByVal userArea As Boolean, ByVal profiloUserArea As String, ByVal card As String, ByVal dataRegistrazionecard As String, ByVal consenso1 As Boolean, ByVal consenso2 As Boolean, ByVal gruppoDiContatti As String, ByVal ignoraErroreDuplicato As Boolean, ByVal punti As Integer)
            ' Forwards every argument unchanged and adds Nothing as userState. Every completion
            ' event from this overload therefore carries a UserState of Nothing, and concurrent
            ' calls made this way cannot be told apart by their state.
            Me.InsertContatto1Async(chiave, deposito, IDDeposito, tipoContatto, ragioneSociale, nome, cognome, prefissoPartitaIva, partitaIva, codiceFiscale, dataNascita, sesso, indirizzo, civico, cap, comune, provincia, nazione, pec, email1, email2, prefisso1, telefono1, prefisso2, telefono2, prefissoCell, cellulare, url, note, banca, iban, bicswift, listinoSconto, gruppoScadenza, ivaPredefinita, ritenutaPredefinita, contoPredefinito, pubblicaAmministrazione, indicePA, fatturazioneElettrPrivati, codiceFatturazioneElettrPrivati, splitPayment, userArea, profiloUserArea, card, dataRegistrazionecard, consenso1, consenso2, gruppoDiContatti, ignoraErroreDuplicato, punti, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InsertContatto1Async(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal tipoContatto As Integer, ByVal ragioneSociale As String, ByVal nome As String, ByVal cognome As String, ByVal prefissoPartitaIva As String, ByVal partitaIva As String, ByVal codiceFiscale As String, ByVal dataNascita As String, ByVal sesso As String, ByVal indirizzo As String, ByVal civico As String, ByVal cap As String, ByVal comune As String, ByVal provincia As String, ByVal nazione As String, ByVal pec As String, ByVal email1 As String, ByVal email2 As String, ByVal prefisso1 As String, ByVal telefono1 As String, ByVal prefisso2 As String, ByVal telefono2 As String, ByVal prefissoCell As String, ByVal cellulare As String, ByVal url As String, ByVal note As String, ByVal banca As String, ByVal iban As String, ByVal bicswift As String, ByVal listinoSconto As String, ByVal gruppoScadenza As String, ByVal ivaPredefinita As String, ByVal ritenutaPredefinita As String, ByVal contoPredefinito As String, ByVal pubblicaAmministrazione As Boolean, ByVal indicePA As String, ByVal fatturazioneElettrPrivati As Boolean, ByVal codiceFatturazioneElettrPrivati As String, ByVal splitPayment As Boolean, ByVal userArea As Boolean, ByVal profiloUserArea As String, ByVal card As String, ByVal dataRegistrazionecard As String, ByVal consenso1 As Boolean, ByVal consenso2 As Boolean, ByVal gruppoDiContatti As String, ByVal ignoraErroreDuplicato As Boolean, ByVal punti As Integer, ByVal userState As Object)
            ' The callback delegate is built on the first asynchronous call and kept in the field,
            ' so later calls on the same instance reuse it instead of allocating a new one each
            ' time.
            If (Me.InsertContatto1OperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this instance, so a finished call is reported
                ' through this object's InsertContatto1Completed event rather than returned to the
                ' caller.
                Me.InsertContatto1OperationCompleted = AddressOf Me.OnInsertContatto1OperationCompleted
            End If
            ' InvokeAsync serializes the same positional array as the blocking overload and
            ' returns at once. When the reply, a fault or a cancellation arrives, the framework
            ' calls the delegate given here with an InvokeCompletedEventArgs, posted through the
            ' synchronization context captured when the call began. userState passes through
            ' untouched so the handler can pair a reply with its request.
            Me.InvokeAsync("InsertContatto1", New Object() {chiave, deposito, IDDeposito, tipoContatto, ragioneSociale, nome, cognome, prefissoPartitaIva, partitaIva, codiceFiscale, dataNascita, sesso, indirizzo, civico, cap, comune, provincia, nazione, pec, email1, email2, prefisso1, telefono1, prefisso2, telefono2, prefissoCell, cellulare, url, note, banca, iban, bicswift, listinoSconto, gruppoScadenza, ivaPredefinita, ritenutaPredefinita, contoPredefinito, pubblicaAmministrazione, indicePA, fatturazioneElettrPrivati, codiceFatturazioneElettrPrivati, splitPayment, userArea, profiloUserArea, card, dataRegistrazionecard, consenso1, consenso2, gruppoDiContatti, ignoraErroreDuplicato, punti}, Me.InsertContatto1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished InsertContatto1 asynchronous call, whether it succeeded,
        ''' failed or was cancelled; it is reached only through the delegate that
        ''' InsertContatto1Async installs.
        ''' </summary>
        Private Sub OnInsertContatto1OperationCompleted(ByVal arg As Object)
            ' InsertContatto1CompletedEvent is the hidden backing field VB creates for the
            ' InsertContatto1Completed event. Testing it skips building event args when nobody is
            ' subscribed, and in that case the result, including any error, goes nowhere.
            If (Not (Me.InsertContatto1CompletedEvent) Is Nothing) Then
                ' The callback receives its argument typed as Object, so it is cast back to the
                ' InvokeCompletedEventArgs that InvokeAsync produced; any other type here would
                ' raise InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation's own args
                ' type. A server fault or transport failure arrives in Error instead of being
                ' thrown, so a handler has to look at Error and Cancelled before it relies on the
                ' result.
                RaiseEvent InsertContatto1Completed(Me, New InsertContatto1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.WebMethodAttribute(MessageName:="InsertContatto2"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/InsertContattoV3", RequestElementName:="InsertContattoV3", RequestNamespace:="http://cloud.bman.it/", ResponseElementName:="InsertContattoV3Response", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function InsertContatto(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal tipoContatto As Integer, ByVal ragioneSociale As String, ByVal nome As String, ByVal cognome As String, ByVal prefissoPartitaIva As String, ByVal partitaIva As String, ByVal codiceFiscale As String, ByVal dataNascita As String, ByVal sesso As String, ByVal indirizzo As String, ByVal civico As String, ByVal cap As String, ByVal comune As String, ByVal provincia As String, ByVal nazione As String, ByVal pec As String, ByVal email1 As String, ByVal email2 As String, ByVal prefisso1 As String, ByVal telefono1 As String, ByVal prefisso2 As String, ByVal telefono2 As String, ByVal prefissoCell As String, ByVal cellulare As String, ByVal url As String, ByVal note As String, ByVal banca As String, ByVal iban As String, ByVal bicswift As String, ByVal listinoSconto As String, ByVal gruppoScadenza As String, ByVal ivaPredefinita As String, ByVal ritenutaPredefinita As String, ByVal contoPredefinito As String, ByVal pubblicaAmministrazione As Boolean, ByVal indicePA As String, ByVal fatturazioneElettrPrivati As Boolean, ByVal codiceFatturazioneElettrPrivati As String, ByVal splitPayment As Boolean, ByVal userArea As Boolean, ByVal profiloUserArea As String, ByVal card As String, ByVal dataRegistrazionecard As String, ByVal consenso1 As Boolean, ByVal consenso2 As Boolean, ByVal gruppoDiContatti As String, ByVal ignoraErroreDuplicato As Boolean, ByVal punti As Integer, ByVal modPagamentoCliente As String, ByVal ivaFornitore As String, ByVal gruppoScadenzaFornitore As String, ByVal modPagamentoFornitore As String, ByVal contoFornitore As String, ByVal ritenutaFornitore As String) As <System.Xml.Serialization.XmlElementAttribute("InsertContattoV3Result")> Integer
            ' Sent under MessageName InsertContatto2 with SOAPAction InsertContattoV3. The array
            ' repeats the V2 values in the same order and then appends modPagamentoCliente through
            ' ritenutaFornitore. Any further parameter has to go in at the matching position in
            ' this signature, this array and both InsertContatto2Async overloads, or the values
            ' will shift onto the wrong elements.
            Dim results() As Object = Me.Invoke("InsertContatto2", New Object() {chiave, deposito, IDDeposito, tipoContatto, ragioneSociale, nome, cognome, prefissoPartitaIva, partitaIva, codiceFiscale, dataNascita, sesso, indirizzo, civico, cap, comune, provincia, nazione, pec, email1, email2, prefisso1, telefono1, prefisso2, telefono2, prefissoCell, cellulare, url, note, banca, iban, bicswift, listinoSconto, gruppoScadenza, ivaPredefinita, ritenutaPredefinita, contoPredefinito, pubblicaAmministrazione, indicePA, fatturazioneElettrPrivati, codiceFatturazioneElettrPrivati, splitPayment, userArea, profiloUserArea, card, dataRegistrazionecard, consenso1, consenso2, gruppoDiContatti, ignoraErroreDuplicato, punti, modPagamentoCliente, ivaFornitore, gruppoScadenzaFornitore, modPagamentoFornitore, contoFornitore, ritenutaFornitore})
            ' Slot 0 is the InsertContattoV3Result element, converted the same way as in the V2
            ' call; nothing here interprets the number, so its meaning is left to the caller.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InsertContatto2Async(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal tipoContatto As Integer, ByVal ragioneSociale As String, ByVal nome As String, ByVal cognome As String, ByVal prefissoPartitaIva As String, ByVal partitaIva As String, ByVal codiceFiscale As String, ByVal dataNascita As String, ByVal sesso As String, ByVal indirizzo As String, ByVal civico As String, ByVal cap As String, ByVal comune As String, ByVal provincia As String, ByVal nazione As String, ByVal pec As String, ByVal email1 As String, ByVal email2 As String, ByVal prefisso1 As String, ByVal telefono1 As String, ByVal prefisso2 As String, ByVal telefono2 As String, ByVal prefissoCell As String, ByVal cellulare As String, ByVal url As String, ByVal note As String, ByVal banca As String, ByVal iban As String, ByVal bicswift As String, ByVal listinoSconto As String, ByVal gruppoScadenza As String, ByVal ivaPredefinita As String, ByVal ritenutaPredefinita As String, ByVal contoPredefinito As String, ByVal pubblicaAmministrazione As Boolean, ByVal indicePA As String, ByVal fatturazioneElettrPrivati As Boolean, ByVal codiceFatturazioneElettrPrivati As String, ByVal splitPayment As Boolean, ByVal userArea As Boolean, ByVal profiloUserArea As String, ByVal card As String, ByVal dataRegistrazionecard As String, ByVal consenso1 As Boolean, ByVal consenso2 As Boolean, ByVal gruppoDiContatti As String, ByVal ignoraErroreDuplicato As Boolean, ByVal punti As Integer, ByVal modPagamentoCliente As String, ByVal ivaFornitore As String, ByVal gruppoScadenzaFornitore As String, ByVal modPagamentoFornitore As String, ByVal contoFornitore As String, ByVal ritenutaFornitore As String)
            ' Same forwarding pattern as the V2 overload, with Nothing appended for userState.
            ' Because the asynchronous entry points have distinct VB names (InsertContatto1Async
            ' and InsertContatto2Async), an asynchronous caller picks the SOAP version by method
            ' name, while a blocking caller picks it by argument count.
            Me.InsertContatto2Async(chiave, deposito, IDDeposito, tipoContatto, ragioneSociale, nome, cognome, prefissoPartitaIva, partitaIva, codiceFiscale, dataNascita, sesso, indirizzo, civico, cap, comune, provincia, nazione, pec, email1, email2, prefisso1, telefono1, prefisso2, telefono2, prefissoCell, cellulare, url, note, banca, iban, bicswift, listinoSconto, gruppoScadenza, ivaPredefinita, ritenutaPredefinita, contoPredefinito, pubblicaAmministrazione, indicePA, fatturazioneElettrPrivati, codiceFatturazioneElettrPrivati, splitPayment, userArea, profiloUserArea, card, dataRegistrazionecard, consenso1, consenso2, gruppoDiContatti, ignoraErroreDuplicato, punti, modPagamentoCliente, ivaFornitore, gruppoScadenzaFornitore, modPagamentoFornitore, contoFornitore, ritenutaFornitore, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InsertContatto2Async(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal tipoContatto As Integer, ByVal ragioneSociale As String, ByVal nome As String, ByVal cognome As String, ByVal prefissoPartitaIva As String, ByVal partitaIva As String, ByVal codiceFiscale As String, ByVal dataNascita As String, ByVal sesso As String, ByVal indirizzo As String, ByVal civico As String, ByVal cap As String, ByVal comune As String, ByVal provincia As String, ByVal nazione As String, ByVal pec As String, ByVal email1 As String, ByVal email2 As String, ByVal prefisso1 As String, ByVal telefono1 As String, ByVal prefisso2 As String, ByVal telefono2 As String, ByVal prefissoCell As String, ByVal cellulare As String, ByVal url As String, ByVal note As String, ByVal banca As String, ByVal iban As String, ByVal bicswift As String, ByVal listinoSconto As String, ByVal gruppoScadenza As String, ByVal ivaPredefinita As String, ByVal ritenutaPredefinita As String, ByVal contoPredefinito As String, ByVal pubblicaAmministrazione As Boolean, ByVal indicePA As String, ByVal fatturazioneElettrPrivati As Boolean, ByVal codiceFatturazioneElettrPrivati As String, ByVal splitPayment As Boolean, ByVal userArea As Boolean, ByVal profiloUserArea As String, ByVal card As String, ByVal dataRegistrazionecard As String, ByVal consenso1 As Boolean, ByVal consenso2 As Boolean, ByVal gruppoDiContatti As String, ByVal ignoraErroreDuplicato As Boolean, ByVal punti As Integer, ByVal modPagamentoCliente As String, ByVal ivaFornitore As String, ByVal gruppoScadenzaFornitore As String, ByVal modPagamentoFornitore As String, ByVal contoFornitore As String, ByVal ritenutaFornitore As String, ByVal userState As Object)
            ' This field is separate from the one used by the V2 insert, so completions of the two
            ' versions never share a handler and each raises only its own event.
            If (Me.InsertContatto2OperationCompleted Is Nothing) Then
                ' The handler wired here raises InsertContatto2Completed, so subscribers to
                ' InsertContatto1Completed hear nothing about calls made through this method, and
                ' the reverse is also true.
                Me.InsertContatto2OperationCompleted = AddressOf Me.OnInsertContatto2OperationCompleted
            End If
            ' Passing the InsertContatto2 name ties this call to the same attribute metadata as
            ' the blocking V3 overload, so both paths send an identical request body and
            ' SOAPAction; only the way the result is delivered differs.
            Me.InvokeAsync("InsertContatto2", New Object() {chiave, deposito, IDDeposito, tipoContatto, ragioneSociale, nome, cognome, prefissoPartitaIva, partitaIva, codiceFiscale, dataNascita, sesso, indirizzo, civico, cap, comune, provincia, nazione, pec, email1, email2, prefisso1, telefono1, prefisso2, telefono2, prefissoCell, cellulare, url, note, banca, iban, bicswift, listinoSconto, gruppoScadenza, ivaPredefinita, ritenutaPredefinita, contoPredefinito, pubblicaAmministrazione, indicePA, fatturazioneElettrPrivati, codiceFatturazioneElettrPrivati, splitPayment, userArea, profiloUserArea, card, dataRegistrazionecard, consenso1, consenso2, gruppoDiContatti, ignoraErroreDuplicato, punti, modPagamentoCliente, ivaFornitore, gruppoScadenzaFornitore, modPagamentoFornitore, contoFornitore, ritenutaFornitore}, Me.InsertContatto2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for InsertContatto2 calls; it has the same shape as the V2 handler
        ''' and differs only in the backing field it tests and the args type it creates.
        ''' </summary>
        Private Sub OnInsertContatto2OperationCompleted(ByVal arg As Object)
            ' RaiseEvent already does nothing when no handler is attached, so this outer test only
            ' avoids the cast and the allocation below when the event has no subscribers.
            If (Not (Me.InsertContatto2CompletedEvent) Is Nothing) Then
                ' SendOrPostCallback delivers its state as Object, so this cast recovers the
                ' framework's completion data before it is unpacked.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply values stay in Results as the framework delivered them; reading them
                ' as an Integer is left to InsertContatto2CompletedEventArgs and its subscribers.
                RaiseEvent InsertContatto2Completed(Me, New InsertContatto2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/UpdateContatto", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function UpdateContatto(ByVal chiave As String, ByVal IDContatto As Integer, ByVal tipoContatto As Integer, ByVal ragioneSociale As String, ByVal nome As String, ByVal cognome As String, ByVal prefissoPartitaIva As String, ByVal partitaIva As String, ByVal codiceFiscale As String, ByVal dataNascita As String, ByVal sesso As String, ByVal indirizzo As String, ByVal civico As String, ByVal cap As String, ByVal comune As String, ByVal provincia As String, ByVal nazione As String, ByVal pec As String, ByVal email1 As String, ByVal email2 As String, ByVal prefisso1 As String, ByVal telefono1 As String, ByVal prefisso2 As String, ByVal telefono2 As String, ByVal prefissoCell As String, ByVal cellulare As String, ByVal url As String, ByVal note As String, ByVal banca As String, ByVal iban As String, ByVal bicswift As String, ByVal listinoSconto As String, ByVal gruppoScadenza As String, ByVal ivaPredefinita As String, ByVal ritenutaPredefinita As String, ByVal contoPredefinito As String, ByVal pubblicaAmministrazione As Boolean, ByVal indicePA As String, ByVal fatturazioneElettrPrivati As Boolean, ByVal codiceFatturazioneElettrPrivati As String, ByVal splitPayment As Boolean, ByVal userArea As Boolean, ByVal profiloUserArea As String, ByVal card As String, ByVal dataRegistrazionecard As String, ByVal consenso1 As Boolean, ByVal consenso2 As Boolean, ByVal gruppoDiContatti As String, ByVal ignoraErroreDuplicato As Boolean, ByVal punti As Integer) As Integer
            ' This overload has no WebMethodAttribute, so its message name defaults to the method
            ' name, UpdateContatto, and that is the string Invoke gets. The second UpdateContatto
            ' overload must therefore use UpdateContatto1 to stay distinct. The array begins with
            ' chiave and IDContatto where the insert calls send chiave, deposito and IDDeposito;
            ' after that, the fields follow the same order as the insert V2 array.
            Dim results() As Object = Me.Invoke("UpdateContatto", New Object() {chiave, IDContatto, tipoContatto, ragioneSociale, nome, cognome, prefissoPartitaIva, partitaIva, codiceFiscale, dataNascita, sesso, indirizzo, civico, cap, comune, provincia, nazione, pec, email1, email2, prefisso1, telefono1, prefisso2, telefono2, prefissoCell, cellulare, url, note, banca, iban, bicswift, listinoSconto, gruppoScadenza, ivaPredefinita, ritenutaPredefinita, contoPredefinito, pubblicaAmministrazione, indicePA, fatturazioneElettrPrivati, codiceFatturazioneElettrPrivati, splitPayment, userArea, profiloUserArea, card, dataRegistrazionecard, consenso1, consenso2, gruppoDiContatti, ignoraErroreDuplicato, punti})
            ' Without an XmlElementAttribute on the return type, slot 0 is read from the default
            ' UpdateContattoResult element of the wrapped response and converted to Integer with
            ' no further check.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateContattoAsync(ByVal chiave As String, ByVal IDContatto As Integer, ByVal tipoContatto As Integer, ByVal ragioneSociale As String, ByVal nome As String, ByVal cognome As String, ByVal prefissoPartitaIva As String, ByVal partitaIva As String, ByVal codiceFiscale As String, ByVal dataNascita As String, ByVal sesso As String, ByVal indirizzo As String, ByVal civico As String, ByVal cap As String, ByVal comune As String, ByVal provincia As String, ByVal nazione As String, ByVal pec As String, ByVal email1 As String, ByVal email2 As String, ByVal prefisso1 As String, ByVal telefono1 As String, ByVal prefisso2 As String, ByVal telefono2 As String, ByVal prefissoCell As String, ByVal cellulare As String, ByVal url As String, ByVal note As String, ByVal banca As String, ByVal iban As String, ByVal bicswift As String, ByVal listinoSconto As String, ByVal gruppoScadenza As String, ByVal ivaPredefinita As String, ByVal ritenutaPredefinita As String, ByVal contoPredefinito As String, ByVal pubblicaAmministrazione As Boolean, ByVal indicePA As String, ByVal fatturazioneElettrPrivati As Boolean, ByVal codiceFatturazioneElettrPrivati As String, ByVal splitPayment As Boolean, ByVal userArea As Boolean, ByVal profiloUserArea As String, ByVal card As String, ByVal dataRegistrazionecard As String, ByVal consenso1 As Boolean, ByVal consenso2 As Boolean, ByVal gruppoDiContatti As String, ByVal ignoraErroreDuplicato As Boolean, ByVal punti As Integer)
            ' Supplies Nothing as userState and otherwise hands every argument, in order, to the
            ' fuller UpdateContattoAsync overload.
            Me.UpdateContattoAsync(chiave, IDContatto, tipoContatto, ragioneSociale, nome, cognome, prefissoPartitaIva, partitaIva, codiceFiscale, dataNascita, sesso, indirizzo, civico, cap, comune, provincia, nazione, pec, email1, email2, prefisso1, telefono1, prefisso2, telefono2, prefissoCell, cellulare, url, note, banca, iban, bicswift, listinoSconto, gruppoScadenza, ivaPredefinita, ritenutaPredefinita, contoPredefinito, pubblicaAmministrazione, indicePA, fatturazioneElettrPrivati, codiceFatturazioneElettrPrivati, splitPayment, userArea, profiloUserArea, card, dataRegistrazionecard, consenso1, consenso2, gruppoDiContatti, ignoraErroreDuplicato, punti, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateContattoAsync(ByVal chiave As String, ByVal IDContatto As Integer, ByVal tipoContatto As Integer, ByVal ragioneSociale As String, ByVal nome As String, ByVal cognome As String, ByVal prefissoPartitaIva As String, ByVal partitaIva As String, ByVal codiceFiscale As String, ByVal dataNascita As String, ByVal sesso As String, ByVal indirizzo As String, ByVal civico As String, ByVal cap As String, ByVal comune As String, ByVal provincia As String, ByVal nazione As String, ByVal pec As String, ByVal email1 As String, ByVal email2 As String, ByVal prefisso1 As String, ByVal telefono1 As String, ByVal prefisso2 As String, ByVal telefono2 As String, ByVal prefissoCell As String, ByVal cellulare As String, ByVal url As String, ByVal note As String, ByVal banca As String, ByVal iban As String, ByVal bicswift As String, ByVal listinoSconto As String, ByVal gruppoScadenza As String, ByVal ivaPredefinita As String, ByVal ritenutaPredefinita As String, ByVal contoPredefinito As String, ByVal pubblicaAmministrazione As Boolean, ByVal indicePA As String, ByVal fatturazioneElettrPrivati As Boolean, ByVal codiceFatturazioneElettrPrivati As String, ByVal splitPayment As Boolean, ByVal userArea As Boolean, ByVal profiloUserArea As String, ByVal card As String, ByVal dataRegistrazionecard As String, ByVal consenso1 As Boolean, ByVal consenso2 As Boolean, ByVal gruppoDiContatti As String, ByVal ignoraErroreDuplicato As Boolean, ByVal punti As Integer, ByVal userState As Object)
            ' Creates the completion delegate once per instance; if this assignment were skipped,
            ' the delegate passed to InvokeAsync below would be Nothing.
            If (Me.UpdateContattoOperationCompleted Is Nothing) Then
                ' The bound handler raises UpdateContattoCompleted, which is separate from
                ' UpdateContatto1Completed, so subscribers must listen to the event that matches
                ' the overload they call.
                Me.UpdateContattoOperationCompleted = AddressOf Me.OnUpdateContattoOperationCompleted
            End If
            Me.InvokeAsync("UpdateContatto", New Object() {chiave, IDContatto, tipoContatto, ragioneSociale, nome, cognome, prefissoPartitaIva, partitaIva, codiceFiscale, dataNascita, sesso, indirizzo, civico, cap, comune, provincia, nazione, pec, email1, email2, prefisso1, telefono1, prefisso2, telefono2, prefissoCell, cellulare, url, note, banca, iban, bicswift, listinoSconto, gruppoScadenza, ivaPredefinita, ritenutaPredefinita, contoPredefinito, pubblicaAmministrazione, indicePA, fatturazioneElettrPrivati, codiceFatturazioneElettrPrivati, splitPayment, userArea, profiloUserArea, card, dataRegistrazionecard, consenso1, consenso2, gruppoDiContatti, ignoraErroreDuplicato, punti}, Me.UpdateContattoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for UpdateContatto asynchronous calls, invoked by the framework with
        ''' that call's completion data once the call ends in success, fault or cancellation.
        ''' </summary>
        Private Sub OnUpdateContattoOperationCompleted(ByVal arg As Object)
            ' Skips all work when UpdateContattoCompleted has no subscribers, which means a failed
            ' asynchronous update with no listener leaves no trace.
            If (Not (Me.UpdateContattoCompletedEvent) Is Nothing) Then
                ' Recovers the InvokeCompletedEventArgs that InvokeAsync wrapped as Object for the
                ' callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState reach subscribers exactly as the framework
                ' reported them, next to the raw Results array.
                RaiseEvent UpdateContattoCompleted(Me, New UpdateContattoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.WebMethodAttribute(MessageName:="UpdateContatto1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/UpdateContattoV2", RequestElementName:="UpdateContattoV2", RequestNamespace:="http://cloud.bman.it/", ResponseElementName:="UpdateContattoV2Response", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function UpdateContatto(ByVal chiave As String, ByVal IDContatto As Integer, ByVal tipoContatto As Integer, ByVal ragioneSociale As String, ByVal nome As String, ByVal cognome As String, ByVal prefissoPartitaIva As String, ByVal partitaIva As String, ByVal codiceFiscale As String, ByVal dataNascita As String, ByVal sesso As String, ByVal indirizzo As String, ByVal civico As String, ByVal cap As String, ByVal comune As String, ByVal provincia As String, ByVal nazione As String, ByVal pec As String, ByVal email1 As String, ByVal email2 As String, ByVal prefisso1 As String, ByVal telefono1 As String, ByVal prefisso2 As String, ByVal telefono2 As String, ByVal prefissoCell As String, ByVal cellulare As String, ByVal url As String, ByVal note As String, ByVal banca As String, ByVal iban As String, ByVal bicswift As String, ByVal listinoSconto As String, ByVal gruppoScadenza As String, ByVal ivaPredefinita As String, ByVal ritenutaPredefinita As String, ByVal contoPredefinito As String, ByVal pubblicaAmministrazione As Boolean, ByVal indicePA As String, ByVal fatturazioneElettrPrivati As Boolean, ByVal codiceFatturazioneElettrPrivati As String, ByVal splitPayment As Boolean, ByVal userArea As Boolean, ByVal profiloUserArea As String, ByVal card As String, ByVal dataRegistrazionecard As String, ByVal consenso1 As Boolean, ByVal consenso2 As Boolean, ByVal gruppoDiContatti As String, ByVal ignoraErroreDuplicato As Boolean, ByVal punti As Integer, ByVal modPagamentoCliente As String, ByVal ivaFornitore As String, ByVal gruppoScadenzaFornitore As String, ByVal modPagamentoFornitore As String, ByVal contoFornitore As String, ByVal ritenutaFornitore As String) As <System.Xml.Serialization.XmlElementAttribute("UpdateContattoV2Result")> Integer
            ' Sent under MessageName UpdateContatto1 with SOAPAction UpdateContattoV2. It is the
            ' UpdateContatto array with the same six trailing values as the insert V3 call,
            ' modPagamentoCliente through ritenutaFornitore, appended in that order.
            Dim results() As Object = Me.Invoke("UpdateContatto1", New Object() {chiave, IDContatto, tipoContatto, ragioneSociale, nome, cognome, prefissoPartitaIva, partitaIva, codiceFiscale, dataNascita, sesso, indirizzo, civico, cap, comune, provincia, nazione, pec, email1, email2, prefisso1, telefono1, prefisso2, telefono2, prefissoCell, cellulare, url, note, banca, iban, bicswift, listinoSconto, gruppoScadenza, ivaPredefinita, ritenutaPredefinita, contoPredefinito, pubblicaAmministrazione, indicePA, fatturazioneElettrPrivati, codiceFatturazioneElettrPrivati, splitPayment, userArea, profiloUserArea, card, dataRegistrazionecard, consenso1, consenso2, gruppoDiContatti, ignoraErroreDuplicato, punti, modPagamentoCliente, ivaFornitore, gruppoScadenzaFornitore, modPagamentoFornitore, contoFornitore, ritenutaFornitore})
            ' Slot 0 comes from the UpdateContattoV2Result element named on the return type, then
            ' goes through the same Integer conversion as the other contact calls.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateContatto1Async(ByVal chiave As String, ByVal IDContatto As Integer, ByVal tipoContatto As Integer, ByVal ragioneSociale As String, ByVal nome As String, ByVal cognome As String, ByVal prefissoPartitaIva As String, ByVal partitaIva As String, ByVal codiceFiscale As String, ByVal dataNascita As String, ByVal sesso As String, ByVal indirizzo As String, ByVal civico As String, ByVal cap As String, ByVal comune As String, ByVal provincia As String, ByVal nazione As String, ByVal pec As String, ByVal email1 As String, ByVal email2 As String, ByVal prefisso1 As String, ByVal telefono1 As String, ByVal prefisso2 As String, ByVal telefono2 As String, ByVal prefissoCell As String, ByVal cellulare As String, ByVal url As String, ByVal note As String, ByVal banca As String, ByVal iban As String, ByVal bicswift As String, ByVal listinoSconto As String, ByVal gruppoScadenza As String, ByVal ivaPredefinita As String, ByVal ritenutaPredefinita As String, ByVal contoPredefinito As String, ByVal pubblicaAmministrazione As Boolean, ByVal indicePA As String, ByVal fatturazioneElettrPrivati As Boolean, ByVal codiceFatturazioneElettrPrivati As String, ByVal splitPayment As Boolean, ByVal userArea As Boolean, ByVal profiloUserArea As String, ByVal card As String, ByVal dataRegistrazionecard As String, ByVal consenso1 As Boolean, ByVal consenso2 As Boolean, ByVal gruppoDiContatti As String, ByVal ignoraErroreDuplicato As Boolean, ByVal punti As Integer, ByVal modPagamentoCliente As String, ByVal ivaFornitore As String, ByVal gruppoScadenzaFornitore As String, ByVal modPagamentoFornitore As String, ByVal contoFornitore As String, ByVal ritenutaFornitore As String)
            ' Forwards to the userState overload with Nothing. The six trailing arguments must
            ' stay in the same order as in the blocking UpdateContatto V2 call, because both paths
            ' serialize by position.
            Me.UpdateContatto1Async(chiave, IDContatto, tipoContatto, ragioneSociale, nome, cognome, prefissoPartitaIva, partitaIva, codiceFiscale, dataNascita, sesso, indirizzo, civico, cap, comune, provincia, nazione, pec, email1, email2, prefisso1, telefono1, prefisso2, telefono2, prefissoCell, cellulare, url, note, banca, iban, bicswift, listinoSconto, gruppoScadenza, ivaPredefinita, ritenutaPredefinita, contoPredefinito, pubblicaAmministrazione, indicePA, fatturazioneElettrPrivati, codiceFatturazioneElettrPrivati, splitPayment, userArea, profiloUserArea, card, dataRegistrazionecard, consenso1, consenso2, gruppoDiContatti, ignoraErroreDuplicato, punti, modPagamentoCliente, ivaFornitore, gruppoScadenzaFornitore, modPagamentoFornitore, contoFornitore, ritenutaFornitore, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateContatto1Async(ByVal chiave As String, ByVal IDContatto As Integer, ByVal tipoContatto As Integer, ByVal ragioneSociale As String, ByVal nome As String, ByVal cognome As String, ByVal prefissoPartitaIva As String, ByVal partitaIva As String, ByVal codiceFiscale As String, ByVal dataNascita As String, ByVal sesso As String, ByVal indirizzo As String, ByVal civico As String, ByVal cap As String, ByVal comune As String, ByVal provincia As String, ByVal nazione As String, ByVal pec As String, ByVal email1 As String, ByVal email2 As String, ByVal prefisso1 As String, ByVal telefono1 As String, ByVal prefisso2 As String, ByVal telefono2 As String, ByVal prefissoCell As String, ByVal cellulare As String, ByVal url As String, ByVal note As String, ByVal banca As String, ByVal iban As String, ByVal bicswift As String, ByVal listinoSconto As String, ByVal gruppoScadenza As String, ByVal ivaPredefinita As String, ByVal ritenutaPredefinita As String, ByVal contoPredefinito As String, ByVal pubblicaAmministrazione As Boolean, ByVal indicePA As String, ByVal fatturazioneElettrPrivati As Boolean, ByVal codiceFatturazioneElettrPrivati As String, ByVal splitPayment As Boolean, ByVal userArea As Boolean, ByVal profiloUserArea As String, ByVal card As String, ByVal dataRegistrazionecard As String, ByVal consenso1 As Boolean, ByVal consenso2 As Boolean, ByVal gruppoDiContatti As String, ByVal ignoraErroreDuplicato As Boolean, ByVal punti As Integer, ByVal modPagamentoCliente As String, ByVal ivaFornitore As String, ByVal gruppoScadenzaFornitore As String, ByVal modPagamentoFornitore As String, ByVal contoFornitore As String, ByVal ritenutaFornitore As String, ByVal userState As Object)
            ' Lazily creates this operation's own callback field; sharing the UpdateContatto field
            ' would send V2 completions to the wrong event.
            If (Me.UpdateContatto1OperationCompleted Is Nothing) Then
                ' Binds OnUpdateContatto1OperationCompleted, the only path by which
                ' UpdateContatto1Completed is ever raised.
                Me.UpdateContatto1OperationCompleted = AddressOf Me.OnUpdateContatto1OperationCompleted
            End If
            ' The InsertContatto2, UpdateContatto and UpdateContatto1 calls must each pass the
            ' same operation name to both Invoke and InvokeAsync, since that name selects the SOAP
            ' metadata. A mismatch would send the request under a different operation.
            Me.InvokeAsync("UpdateContatto1", New Object() {chiave, IDContatto, tipoContatto, ragioneSociale, nome, cognome, prefissoPartitaIva, partitaIva, codiceFiscale, dataNascita, sesso, indirizzo, civico, cap, comune, provincia, nazione, pec, email1, email2, prefisso1, telefono1, prefisso2, telefono2, prefissoCell, cellulare, url, note, banca, iban, bicswift, listinoSconto, gruppoScadenza, ivaPredefinita, ritenutaPredefinita, contoPredefinito, pubblicaAmministrazione, indicePA, fatturazioneElettrPrivati, codiceFatturazioneElettrPrivati, splitPayment, userArea, profiloUserArea, card, dataRegistrazionecard, consenso1, consenso2, gruppoDiContatti, ignoraErroreDuplicato, punti, modPagamentoCliente, ivaFornitore, gruppoScadenzaFornitore, modPagamentoFornitore, contoFornitore, ritenutaFornitore}, Me.UpdateContatto1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of UpdateContatto1 calls and forwards the outcome to
        ''' UpdateContatto1Completed subscribers.
        ''' </summary>
        Private Sub OnUpdateContatto1OperationCompleted(ByVal arg As Object)
            ' Avoids building event data when no handler is attached to UpdateContatto1Completed.
            If (Not (Me.UpdateContatto1CompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync being the only caller of this delegate, which
                ' holds because the delegate is created solely in UpdateContatto1Async.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Any exception from the remote call surfaces here as invokeArgs.Error rather than
                ' propagating, so an unchecked Error means a failed update can pass unnoticed by
                ' the subscriber.
                RaiseEvent UpdateContatto1Completed(Me, New UpdateContatto1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/InsertUpdateIva", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertUpdateIva(ByVal chiave As String, ByVal codice As String, ByVal aliquota As Double, ByVal descrBreve As String, ByVal descrLunga As String, ByVal percDetraibile As Double, ByVal reparto As Integer, ByVal predefinita As Boolean) As Object
            ' Declared without MessageName and without Overloads, so the operation name is simply
            ' InsertUpdateIva and no other method competes for it. aliquota and percDetraibile
            ' travel as Double and are written as XML numbers; a rate of 22 goes out as 22, and
            ' any binary rounding in a fractional Double is sent as it stands.
            Dim results() As Object = Me.Invoke("InsertUpdateIva", New Object() {chiave, codice, aliquota, descrBreve, descrLunga, percDetraibile, reparto, predefinita})
            ' Returned as Object with no conversion, because the declared result type is Object.
            ' Callers have to check the runtime type of whatever the serializer built from the
            ' reply before they cast it.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InsertUpdateIvaAsync(ByVal chiave As String, ByVal codice As String, ByVal aliquota As Double, ByVal descrBreve As String, ByVal descrLunga As String, ByVal percDetraibile As Double, ByVal reparto As Integer, ByVal predefinita As Boolean)
            ' Passes Nothing as userState, so handlers of InsertUpdateIvaCompleted see no state
            ' for calls started through this overload.
            Me.InsertUpdateIvaAsync(chiave, codice, aliquota, descrBreve, descrLunga, percDetraibile, reparto, predefinita, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InsertUpdateIvaAsync(ByVal chiave As String, ByVal codice As String, ByVal aliquota As Double, ByVal descrBreve As String, ByVal descrLunga As String, ByVal percDetraibile As Double, ByVal reparto As Integer, ByVal predefinita As Boolean, ByVal userState As Object)
            ' Same create-once pattern as the contact operations, with a field of its own so VAT
            ' completions never reach a contact handler.
            If (Me.InsertUpdateIvaOperationCompleted Is Nothing) Then
                ' Wires OnInsertUpdateIvaOperationCompleted, which raises
                ' InsertUpdateIvaCompleted.
                Me.InsertUpdateIvaOperationCompleted = AddressOf Me.OnInsertUpdateIvaOperationCompleted
            End If
            ' The eight values follow the signature order chiave, codice, aliquota, descrBreve,
            ' descrLunga, percDetraibile, reparto, predefinita; the Double and Boolean values are
            ' boxed into the array and serialized by position.
            Me.InvokeAsync("InsertUpdateIva", New Object() {chiave, codice, aliquota, descrBreve, descrLunga, percDetraibile, reparto, predefinita}, Me.InsertUpdateIvaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for InsertUpdateIva calls; the untyped result arrives inside Results
        ''' exactly as the blocking method would have returned it.
        ''' </summary>
        Private Sub OnInsertUpdateIvaOperationCompleted(ByVal arg As Object)
            ' No subscribers means no args are built and the outcome of the call is discarded.
            If (Not (Me.InsertUpdateIvaCompletedEvent) Is Nothing) Then
                ' Unboxes the framework's completion data; the cast cannot be avoided because the
                ' callback signature takes Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands subscribers the raw Results together with Error and Cancelled. As with the
                ' blocking call, the value inside is untyped and needs a type check before use.
                RaiseEvent InsertUpdateIvaCompleted(Me, New InsertUpdateIvaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Event InsertContatto1Completed As InsertContatto1CompletedEventHandler
        
        '''<remarks/>
        Public Event InsertContatto2Completed As InsertContatto2CompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateContattoCompleted As UpdateContattoCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateContatto1Completed As UpdateContatto1CompletedEventHandler
        
        '''<remarks/>
        Public Event InsertUpdateIvaCompleted As InsertUpdateIvaCompletedEventHandler
    End Class
    
End Namespace
