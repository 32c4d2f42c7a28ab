' Wraps remote SOAP operations so callers can use them like local methods. Each synchronous
' function packs its arguments into an object array, passes it to the inherited Invoke with a
' message name, and casts the first returned element. Each async pair routes to one overload. That
' overload creates a completion delegate on first use, starts InvokeAsync, and later turns the
' framework's InvokeCompletedEventArgs into a typed completed event. Several server versions of
' the same operation sit side by side as overloads; on the wire they are told apart by MessageName
' and by the SOAP action and wrapper element names in their attributes. The order of values in
' each object array must match the method's parameter order, because the framework binds them by
' position.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace it.bman.cloud1
    
    Partial Public Class bManApi
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' This overload has no MessageName, so the framework identifies it by its plain method
        ''' name, the same string Invoke passes below. Wrapped literal style sends the five
        ''' arguments as child elements of one request element, and the server namespace is applied
        ''' to both the request and the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getPrezziAnagrafica", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function getPrezziAnagrafica(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDCliente As Integer, ByVal IDListino As Integer, ByVal usaListinoCliente As Boolean) As String
            ' Invoke blocks the calling thread until the reply arrives. A SOAP fault or transport
            ' failure surfaces here as an exception, not as a return value.
            Dim results() As Object = Me.Invoke("getPrezziAnagrafica", New Object() {chiave, IDAnagrafica, IDCliente, IDListino, usaListinoCliente})
            ' The reply holds only the return value, at index 0, and it is returned as a string
            ' without further parsing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This convenience form starts the same call with user state Nothing. The result still
        ''' arrives only through the getPrezziAnagraficaCompleted event.
        ''' </summary>
        Public Overloads Sub getPrezziAnagraficaAsync(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDCliente As Integer, ByVal IDListino As Integer, ByVal usaListinoCliente As Boolean)
            ' Passing Nothing means a handler cannot tell concurrent calls apart by their state
            ' object.
            Me.getPrezziAnagraficaAsync(chiave, IDAnagrafica, IDCliente, IDListino, usaListinoCliente, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking the caller. A userState that is not Nothing identifies
        ''' this call in the completion event, and under the framework's rules it must not match
        ''' another call still pending on this proxy instance.
        ''' </summary>
        Public Overloads Sub getPrezziAnagraficaAsync(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDCliente As Integer, ByVal IDListino As Integer, ByVal usaListinoCliente As Boolean, ByVal userState As Object)
            ' The delegate is built on first use and then reused by later calls, so all pending
            ' calls of this operation share one callback.
            If (Me.getPrezziAnagraficaOperationCompleted Is Nothing) Then
                Me.getPrezziAnagraficaOperationCompleted = AddressOf Me.OngetPrezziAnagraficaOperationCompleted
            End If
            ' It uses the same message name and argument order as the synchronous overload, so
            ' both send the same request.
            Me.InvokeAsync("getPrezziAnagrafica", New Object() {chiave, IDAnagrafica, IDCliente, IDListino, usaListinoCliente}, Me.getPrezziAnagraficaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The framework calls this for each completed, failed or cancelled call of this operation.
        ''' arg is the untyped completion object that InvokeAsync hands back.
        ''' </summary>
        Private Sub OngetPrezziAnagraficaOperationCompleted(ByVal arg As Object)
            ' VB keeps an event's handlers in a hidden field named after the event plus "Event".
            ' When nothing is subscribed, the result is dropped and no event args are built.
            If (Not (Me.getPrezziAnagraficaCompletedEvent) Is Nothing) Then
                ' InvokeAsync supplies InvokeCompletedEventArgs to its callback, so this cast
                ' recovers the results array, the error, the cancel flag and the user state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors are not thrown on this path. They travel in the Error value of the raised
                ' event args, and the raw results array is passed on unchanged.
                RaiseEvent getPrezziAnagraficaCompleted(Me, New getPrezziAnagraficaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' MessageName getPrezziAnagrafica1 lets this six-argument overload share its VB name with
        ''' the five-argument one while mapping to a different server operation. The action and
        ''' wrapper elements of that operation carry V2 names, and the return element is renamed to
        ''' getPrezziAnagraficaV2Result.
        ''' </summary>
        <System.Web.Services.WebMethodAttribute(MessageName:="getPrezziAnagrafica1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getPrezziAnagraficaV2", RequestElementName:="getPrezziAnagraficaV2", RequestNamespace:="http://cloud.bman.it/", ResponseElementName:="getPrezziAnagraficaV2Response", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function getPrezziAnagrafica(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDCliente As Integer, ByVal IDListino As Integer, ByVal usaListinoCliente As Boolean, ByVal varianti As String) As <System.Xml.Serialization.XmlElementAttribute("getPrezziAnagraficaV2Result")> String
            ' The string passed to Invoke is the MessageName above, not the VB method name. This
            ' is what ties the call to this overload's V2 element names.
            Dim results() As Object = Me.Invoke("getPrezziAnagrafica1", New Object() {chiave, IDAnagrafica, IDCliente, IDListino, usaListinoCliente, varianti})
            ' The value is read from the getPrezziAnagraficaV2Result element and returned as a
            ' string, just as in the five-argument version.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' A separate name keeps this from overloading getPrezziAnagraficaAsync. That method's
        ''' six-argument form takes userState as Object in the position where varianti sits here, so
        ''' a String argument would otherwise pick whichever overload VB resolved to.
        ''' </summary>
        Public Overloads Sub getPrezziAnagrafica1Async(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDCliente As Integer, ByVal IDListino As Integer, ByVal usaListinoCliente As Boolean, ByVal varianti As String)
            ' Forwards with user state Nothing, like the first version's convenience form.
            Me.getPrezziAnagrafica1Async(chiave, IDAnagrafica, IDCliente, IDListino, usaListinoCliente, varianti, Nothing)
        End Sub
        
        ''' <summary>
        ''' Mirrors getPrezziAnagraficaAsync but keeps its own delegate and event, so completions of
        ''' the two versions never reach each other's handlers.
        ''' </summary>
        Public Overloads Sub getPrezziAnagrafica1Async(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDCliente As Integer, ByVal IDListino As Integer, ByVal usaListinoCliente As Boolean, ByVal varianti As String, ByVal userState As Object)
            If (Me.getPrezziAnagrafica1OperationCompleted Is Nothing) Then
                Me.getPrezziAnagrafica1OperationCompleted = AddressOf Me.OngetPrezziAnagrafica1OperationCompleted
            End If
            ' varianti is the sixth array element, matching its position in the synchronous
            ' overload that carries it. Message name getPrezziAnagrafica1 selects the V2 request
            ' shape.
            Me.InvokeAsync("getPrezziAnagrafica1", New Object() {chiave, IDAnagrafica, IDCliente, IDListino, usaListinoCliente, varianti}, Me.getPrezziAnagrafica1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the framework completion into getPrezziAnagrafica1Completed, using the same
        ''' check-then-cast sequence as the first version.
        ''' </summary>
        Private Sub OngetPrezziAnagrafica1OperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the completion of a V2 price call is silently discarded.
            If (Not (Me.getPrezziAnagrafica1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getPrezziAnagrafica1Completed(Me, New getPrezziAnagrafica1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal request with two child elements, key and client ID, in the order of the
        ''' object array below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getIvaPredefinita", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getIvaPredefinita(ByVal chiave As String, ByVal IDCliente As Integer) As Double
            ' Like the price calls, this blocks until the server replies or throws on a fault.
            Dim results() As Object = Me.Invoke("getIvaPredefinita", New Object() {chiave, IDCliente})
            ' CType unboxes the deserialized Double. The server's number is returned as received,
            ' with no rounding or scaling here.
            Return CType(results(0),Double)
        End Function
        
        ''' <summary>
        ''' Starts the lookup with user state Nothing. The Double arrives only through
        ''' getIvaPredefinitaCompleted.
        ''' </summary>
        Public Overloads Sub getIvaPredefinitaAsync(ByVal chiave As String, ByVal IDCliente As Integer)
            Me.getIvaPredefinitaAsync(chiave, IDCliente, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same create-once delegate pattern as the price calls, with its own field and
        ''' event.
        ''' </summary>
        Public Overloads Sub getIvaPredefinitaAsync(ByVal chiave As String, ByVal IDCliente As Integer, ByVal userState As Object)
            If (Me.getIvaPredefinitaOperationCompleted Is Nothing) Then
                Me.getIvaPredefinitaOperationCompleted = AddressOf Me.OngetIvaPredefinitaOperationCompleted
            End If
            ' The message name and the two-element array match the synchronous call, so both send
            ' the same request.
            Me.InvokeAsync("getIvaPredefinita", New Object() {chiave, IDCliente}, Me.getIvaPredefinitaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises getIvaPredefinitaCompleted only when a handler is attached. The Double stays
        ''' inside the results array passed to the typed args.
        ''' </summary>
        Private Sub OngetIvaPredefinitaOperationCompleted(ByVal arg As Object)
            If (Not (Me.getIvaPredefinitaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getIvaPredefinitaCompleted(Me, New getIvaPredefinitaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Newest insert variant, mapped by the plain name InsertAnagrafica. Its action and wrapper
        ''' elements carry V5 names, and the Integer result comes from InsertAnagraficaV5Result.
        ''' Unlike the other two, it takes codiciAggiuntivi as one String instead of an array and
        ''' adds tipoCodice, tags and strPrezziProvv at the end.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/InsertAnagraficaV5", RequestElementName:="InsertAnagraficaV5", RequestNamespace:="http://cloud.bman.it/", ResponseElementName:="InsertAnagraficaV5Response", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function InsertAnagrafica(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal codice As String, ByVal tipoArt As Integer, ByVal codiciAggiuntivi As String, ByVal opzionale1 As String, ByVal opzionale2 As String, ByVal opzionale3 As String, ByVal opzionale4 As String, ByVal opzionale5 As String, ByVal opzionale6 As String, ByVal opzionale7 As String, ByVal opzionale8 As String, ByVal opzionale9 As String, ByVal opzionale10 As String, ByVal opzionale11 As String, ByVal opzionale12 As String, ByVal opzionale13 As String, ByVal opzionale14 As String, ByVal opzionale15 As String, ByVal opzionale16 As String, ByVal opzionale17 As String, ByVal opzionale18 As String, ByVal opzionale19 As String, ByVal opzionale20 As String, ByVal opzionale21 As String, ByVal opzionale22 As String, ByVal opzionale23 As String, ByVal opzionale24 As String, ByVal opzionale25 As String, ByVal strCategoria1 As String, ByVal strCategoria2 As String, ByVal strCategoria3 As String, ByVal strCategoria4 As String, ByVal strCategoria5 As String, ByVal strCategoria6 As String, ByVal strCategoria7 As String, ByVal strCategoria8 As String, ByVal strCategoria9 As String, ByVal strCategoria10 As String, ByVal attributo As String, ByVal altezza As Double, ByVal larghezza As Double, ByVal profondita As Double, ByVal peso As Double, ByVal durata As Integer, ByVal rinnovo As Boolean, ByVal prza As Double, ByVal przb As Double, ByVal przc As Double, ByVal iva As String, ByVal punti As Double, ByVal categoriaSconto As String, ByVal categoriaProvv As String, ByVal qt As Double, ByVal sottoscorta As Double, ByVal riordino As Double, ByVal arrTaglie As String, ByVal arrColori As String, ByVal codiciTC As String, ByVal qtTc As String, ByVal sottoscortaTC As String, ByVal riordinoTC As String, ByVal venditaTouch As Boolean, ByVal raggruppamentoTouch As String, ByVal contoAcquisto As String, ByVal contoVendita As String, ByVal ecommerce As Boolean, ByVal descrizioneHtml As String, ByVal bmanShop As Boolean, ByVal bmanShopInEvidenza As Boolean, ByVal bmanShopDataInserimento As Date, ByVal seriali() As String, ByVal strPrezzi As String, ByVal arrFoto As String, ByVal strVarianti As String, ByVal virtuale As Boolean, ByVal unitaDiMisura As String, ByVal tipoCodice As String, ByVal tags As String, ByVal strPrezziProvv As String) As <System.Xml.Serialization.XmlElementAttribute("InsertAnagraficaV5Result")> Integer
            ' The array holds 82 values: index 0 is chiave, 5 is codiciAggiuntivi, 6–30 are
            ' opzionale1–25, 31–40 are strCategoria1–10 and 81 is strPrezziProvv. Inserting,
            ' dropping or reordering an entry shifts every later value onto the wrong parameter.
            Dim results() As Object = Me.Invoke("InsertAnagrafica", New Object() {chiave, deposito, IDDeposito, codice, tipoArt, codiciAggiuntivi, opzionale1, opzionale2, opzionale3, opzionale4, opzionale5, opzionale6, opzionale7, opzionale8, opzionale9, opzionale10, opzionale11, opzionale12, opzionale13, opzionale14, opzionale15, opzionale16, opzionale17, opzionale18, opzionale19, opzionale20, opzionale21, opzionale22, opzionale23, opzionale24, opzionale25, strCategoria1, strCategoria2, strCategoria3, strCategoria4, strCategoria5, strCategoria6, strCategoria7, strCategoria8, strCategoria9, strCategoria10, attributo, altezza, larghezza, profondita, peso, durata, rinnovo, prza, przb, przc, iva, punti, categoriaSconto, categoriaProvv, qt, sottoscorta, riordino, arrTaglie, arrColori, codiciTC, qtTc, sottoscortaTC, riordinoTC, venditaTouch, raggruppamentoTouch, contoAcquisto, contoVendita, ecommerce, descrizioneHtml, bmanShop, bmanShopInEvidenza, bmanShopDataInserimento, seriali, strPrezzi, arrFoto, strVarianti, virtuale, unitaDiMisura, tipoCodice, tags, strPrezziProvv})
            ' The Integer is returned as received; this proxy gives it no further meaning.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' VB chooses among the synchronous InsertAnagrafica overloads by argument list, but each
        ''' async starter has its own name per version. This one forwards to the V5 starter with
        ''' user state Nothing.
        ''' </summary>
        Public Overloads Sub InsertAnagraficaAsync(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal codice As String, ByVal tipoArt As Integer, ByVal codiciAggiuntivi As String, ByVal opzionale1 As String, ByVal opzionale2 As String, ByVal opzionale3 As String, ByVal opzionale4 As String, ByVal opzionale5 As String, ByVal opzionale6 As String, ByVal opzionale7 As String, ByVal opzionale8 As String, ByVal opzionale9 As String, ByVal opzionale10 As String, ByVal opzionale11 As String, ByVal opzionale12 As String, ByVal opzionale13 As String, ByVal opzionale14 As String, ByVal opzionale15 As String, ByVal opzionale16 As String, ByVal opzionale17 As String, ByVal opzionale18 As String, ByVal opzionale19 As String, ByVal opzionale20 As String, ByVal opzionale21 As String, ByVal opzionale22 As String, ByVal opzionale23 As String, ByVal opzionale24 As String, ByVal opzionale25 As String, ByVal strCategoria1 As String, ByVal strCategoria2 As String, ByVal strCategoria3 As String, ByVal strCategoria4 As String, ByVal strCategoria5 As String, ByVal strCategoria6 As String, ByVal strCategoria7 As String, ByVal strCategoria8 As String, ByVal strCategoria9 As String, ByVal strCategoria10 As String, ByVal attributo As String, ByVal altezza As Double, ByVal larghezza As Double, ByVal profondita As Double, ByVal peso As Double, ByVal durata As Integer, ByVal rinnovo As Boolean, ByVal prza As Double, ByVal przb As Double, ByVal przc As Double, ByVal iva As String, ByVal punti As Double, ByVal categoriaSconto As String, ByVal categoriaProvv As String, ByVal qt As Double, ByVal sottoscorta As Double, ByVal riordino As Double, ByVal arrTaglie As String, ByVal arrColori As String, ByVal codiciTC As String, ByVal qtTc As String, ByVal sottoscortaTC As String, ByVal riordinoTC As String, ByVal venditaTouch As Boolean, ByVal raggruppamentoTouch As String, ByVal contoAcquisto As String, ByVal contoVendita As String, ByVal ecommerce As Boolean, ByVal descrizioneHtml As String, ByVal bmanShop As Boolean, ByVal bmanShopInEvidenza As Boolean, ByVal bmanShopDataInserimento As Date, ByVal seriali() As String, ByVal strPrezzi As String, ByVal arrFoto As String, ByVal strVarianti As String, ByVal virtuale As Boolean, ByVal unitaDiMisura As String, ByVal tipoCodice As String, ByVal tags As String, ByVal strPrezziProvv As String)
            Me.InsertAnagraficaAsync(chiave, deposito, IDDeposito, codice, tipoArt, codiciAggiuntivi, opzionale1, opzionale2, opzionale3, opzionale4, opzionale5, opzionale6, opzionale7, opzionale8, opzionale9, opzionale10, opzionale11, opzionale12, opzionale13, opzionale14, opzionale15, opzionale16, opzionale17, opzionale18, opzionale19, opzionale20, opzionale21, opzionale22, opzionale23, opzionale24, opzionale25, strCategoria1, strCategoria2, strCategoria3, strCategoria4, strCategoria5, strCategoria6, strCategoria7, strCategoria8, strCategoria9, strCategoria10, attributo, altezza, larghezza, profondita, peso, durata, rinnovo, prza, przb, przc, iva, punti, categoriaSconto, categoriaProvv, qt, sottoscorta, riordino, arrTaglie, arrColori, codiciTC, qtTc, sottoscortaTC, riordinoTC, venditaTouch, raggruppamentoTouch, contoAcquisto, contoVendita, ecommerce, descrizioneHtml, bmanShop, bmanShopInEvidenza, bmanShopDataInserimento, seriali, strPrezzi, arrFoto, strVarianti, virtuale, unitaDiMisura, tipoCodice, tags, strPrezziProvv, Nothing)
        End Sub
        
        ''' <summary>
        ''' The trailing userState makes 83 parameters. It is not part of the SOAP request and only
        ''' travels with the call to the completion event.
        ''' </summary>
        Public Overloads Sub InsertAnagraficaAsync(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal codice As String, ByVal tipoArt As Integer, ByVal codiciAggiuntivi As String, ByVal opzionale1 As String, ByVal opzionale2 As String, ByVal opzionale3 As String, ByVal opzionale4 As String, ByVal opzionale5 As String, ByVal opzionale6 As String, ByVal opzionale7 As String, ByVal opzionale8 As String, ByVal opzionale9 As String, ByVal opzionale10 As String, ByVal opzionale11 As String, ByVal opzionale12 As String, ByVal opzionale13 As String, ByVal opzionale14 As String, ByVal opzionale15 As String, ByVal opzionale16 As String, ByVal opzionale17 As String, ByVal opzionale18 As String, ByVal opzionale19 As String, ByVal opzionale20 As String, ByVal opzionale21 As String, ByVal opzionale22 As String, ByVal opzionale23 As String, ByVal opzionale24 As String, ByVal opzionale25 As String, ByVal strCategoria1 As String, ByVal strCategoria2 As String, ByVal strCategoria3 As String, ByVal strCategoria4 As String, ByVal strCategoria5 As String, ByVal strCategoria6 As String, ByVal strCategoria7 As String, ByVal strCategoria8 As String, ByVal strCategoria9 As String, ByVal strCategoria10 As String, ByVal attributo As String, ByVal altezza As Double, ByVal larghezza As Double, ByVal profondita As Double, ByVal peso As Double, ByVal durata As Integer, ByVal rinnovo As Boolean, ByVal prza As Double, ByVal przb As Double, ByVal przc As Double, ByVal iva As String, ByVal punti As Double, ByVal categoriaSconto As String, ByVal categoriaProvv As String, ByVal qt As Double, ByVal sottoscorta As Double, ByVal riordino As Double, ByVal arrTaglie As String, ByVal arrColori As String, ByVal codiciTC As String, ByVal qtTc As String, ByVal sottoscortaTC As String, ByVal riordinoTC As String, ByVal venditaTouch As Boolean, ByVal raggruppamentoTouch As String, ByVal contoAcquisto As String, ByVal contoVendita As String, ByVal ecommerce As Boolean, ByVal descrizioneHtml As String, ByVal bmanShop As Boolean, ByVal bmanShopInEvidenza As Boolean, ByVal bmanShopDataInserimento As Date, ByVal seriali() As String, ByVal strPrezzi As String, ByVal arrFoto As String, ByVal strVarianti As String, ByVal virtuale As Boolean, ByVal unitaDiMisura As String, ByVal tipoCodice As String, ByVal tags As String, ByVal strPrezziProvv As String, ByVal userState As Object)
            ' The V5 completion delegate is created on first use and shared by every later V5
            ' async call on this instance.
            If (Me.InsertAnagraficaOperationCompleted Is Nothing) Then
                Me.InsertAnagraficaOperationCompleted = AddressOf Me.OnInsertAnagraficaOperationCompleted
            End If
            ' Message name InsertAnagrafica selects the V5 metadata, the same as the synchronous
            ' call, so the async request matches it element for element.
            Me.InvokeAsync("InsertAnagrafica", New Object() {chiave, deposito, IDDeposito, codice, tipoArt, codiciAggiuntivi, opzionale1, opzionale2, opzionale3, opzionale4, opzionale5, opzionale6, opzionale7, opzionale8, opzionale9, opzionale10, opzionale11, opzionale12, opzionale13, opzionale14, opzionale15, opzionale16, opzionale17, opzionale18, opzionale19, opzionale20, opzionale21, opzionale22, opzionale23, opzionale24, opzionale25, strCategoria1, strCategoria2, strCategoria3, strCategoria4, strCategoria5, strCategoria6, strCategoria7, strCategoria8, strCategoria9, strCategoria10, attributo, altezza, larghezza, profondita, peso, durata, rinnovo, prza, przb, przc, iva, punti, categoriaSconto, categoriaProvv, qt, sottoscorta, riordino, arrTaglie, arrColori, codiciTC, qtTc, sottoscortaTC, riordinoTC, venditaTouch, raggruppamentoTouch, contoAcquisto, contoVendita, ecommerce, descrizioneHtml, bmanShop, bmanShopInEvidenza, bmanShopDataInserimento, seriali, strPrezzi, arrFoto, strVarianti, virtuale, unitaDiMisura, tipoCodice, tags, strPrezziProvv}, Me.InsertAnagraficaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises InsertAnagraficaCompleted only when a handler is attached. The Integer result
        ''' sits inside the results array passed on, and a failure arrives in its Error value.
        ''' </summary>
        Private Sub OnInsertAnagraficaOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsertAnagraficaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsertAnagraficaCompleted(Me, New InsertAnagraficaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' MessageName InsertAnagrafica1 maps this overload to the V4 operation. It takes
        ''' codiciAggiuntivi as a String array and stops at unitaDiMisura, so callers that need
        ''' tipoCodice, tags or strPrezziProvv must use the V5 overload.
        ''' </summary>
        <System.Web.Services.WebMethodAttribute(MessageName:="InsertAnagrafica1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/InsertAnagraficaV4", RequestElementName:="InsertAnagraficaV4", RequestNamespace:="http://cloud.bman.it/", ResponseElementName:="InsertAnagraficaV4Response", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function InsertAnagrafica(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal codice As String, ByVal tipoArt As Integer, ByVal codiciAggiuntivi() As String, ByVal opzionale1 As String, ByVal opzionale2 As String, ByVal opzionale3 As String, ByVal opzionale4 As String, ByVal opzionale5 As String, ByVal opzionale6 As String, ByVal opzionale7 As String, ByVal opzionale8 As String, ByVal opzionale9 As String, ByVal opzionale10 As String, ByVal opzionale11 As String, ByVal opzionale12 As String, ByVal opzionale13 As String, ByVal opzionale14 As String, ByVal opzionale15 As String, ByVal opzionale16 As String, ByVal opzionale17 As String, ByVal opzionale18 As String, ByVal opzionale19 As String, ByVal opzionale20 As String, ByVal opzionale21 As String, ByVal opzionale22 As String, ByVal opzionale23 As String, ByVal opzionale24 As String, ByVal opzionale25 As String, ByVal strCategoria1 As String, ByVal strCategoria2 As String, ByVal strCategoria3 As String, ByVal strCategoria4 As String, ByVal strCategoria5 As String, ByVal strCategoria6 As String, ByVal strCategoria7 As String, ByVal strCategoria8 As String, ByVal strCategoria9 As String, ByVal strCategoria10 As String, ByVal attributo As String, ByVal altezza As Double, ByVal larghezza As Double, ByVal profondita As Double, ByVal peso As Double, ByVal durata As Integer, ByVal rinnovo As Boolean, ByVal prza As Double, ByVal przb As Double, ByVal przc As Double, ByVal iva As String, ByVal punti As Double, ByVal categoriaSconto As String, ByVal categoriaProvv As String, ByVal qt As Double, ByVal sottoscorta As Double, ByVal riordino As Double, ByVal arrTaglie As String, ByVal arrColori As String, ByVal codiciTC As String, ByVal qtTc As String, ByVal sottoscortaTC As String, ByVal riordinoTC As String, ByVal venditaTouch As Boolean, ByVal raggruppamentoTouch As String, ByVal contoAcquisto As String, ByVal contoVendita As String, ByVal ecommerce As Boolean, ByVal descrizioneHtml As String, ByVal bmanShop As Boolean, ByVal bmanShopInEvidenza As Boolean, ByVal bmanShopDataInserimento As Date, ByVal seriali() As String, ByVal strPrezzi As String, ByVal arrFoto As String, ByVal strVarianti As String, ByVal virtuale As Boolean, ByVal unitaDiMisura As String) As <System.Xml.Serialization.XmlElementAttribute("InsertAnagraficaV4Result")> Integer
            ' The array holds 79 values, with unitaDiMisura last at index 78. codiciAggiuntivi at
            ' index 5 is an array here, so it serializes as a list of items instead of one text
            ' value.
            Dim results() As Object = Me.Invoke("InsertAnagrafica1", New Object() {chiave, deposito, IDDeposito, codice, tipoArt, codiciAggiuntivi, opzionale1, opzionale2, opzionale3, opzionale4, opzionale5, opzionale6, opzionale7, opzionale8, opzionale9, opzionale10, opzionale11, opzionale12, opzionale13, opzionale14, opzionale15, opzionale16, opzionale17, opzionale18, opzionale19, opzionale20, opzionale21, opzionale22, opzionale23, opzionale24, opzionale25, strCategoria1, strCategoria2, strCategoria3, strCategoria4, strCategoria5, strCategoria6, strCategoria7, strCategoria8, strCategoria9, strCategoria10, attributo, altezza, larghezza, profondita, peso, durata, rinnovo, prza, przb, przc, iva, punti, categoriaSconto, categoriaProvv, qt, sottoscorta, riordino, arrTaglie, arrColori, codiciTC, qtTc, sottoscortaTC, riordinoTC, venditaTouch, raggruppamentoTouch, contoAcquisto, contoVendita, ecommerce, descrizioneHtml, bmanShop, bmanShopInEvidenza, bmanShopDataInserimento, seriali, strPrezzi, arrFoto, strVarianti, virtuale, unitaDiMisura})
            ' The Integer comes from the InsertAnagraficaV4Result element named on the return
            ' type.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwarding form for V4 with user state Nothing. The name InsertAnagrafica1Async follows
        ''' the message name, not the VB method name.
        ''' </summary>
        Public Overloads Sub InsertAnagrafica1Async(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal codice As String, ByVal tipoArt As Integer, ByVal codiciAggiuntivi() As String, ByVal opzionale1 As String, ByVal opzionale2 As String, ByVal opzionale3 As String, ByVal opzionale4 As String, ByVal opzionale5 As String, ByVal opzionale6 As String, ByVal opzionale7 As String, ByVal opzionale8 As String, ByVal opzionale9 As String, ByVal opzionale10 As String, ByVal opzionale11 As String, ByVal opzionale12 As String, ByVal opzionale13 As String, ByVal opzionale14 As String, ByVal opzionale15 As String, ByVal opzionale16 As String, ByVal opzionale17 As String, ByVal opzionale18 As String, ByVal opzionale19 As String, ByVal opzionale20 As String, ByVal opzionale21 As String, ByVal opzionale22 As String, ByVal opzionale23 As String, ByVal opzionale24 As String, ByVal opzionale25 As String, ByVal strCategoria1 As String, ByVal strCategoria2 As String, ByVal strCategoria3 As String, ByVal strCategoria4 As String, ByVal strCategoria5 As String, ByVal strCategoria6 As String, ByVal strCategoria7 As String, ByVal strCategoria8 As String, ByVal strCategoria9 As String, ByVal strCategoria10 As String, ByVal attributo As String, ByVal altezza As Double, ByVal larghezza As Double, ByVal profondita As Double, ByVal peso As Double, ByVal durata As Integer, ByVal rinnovo As Boolean, ByVal prza As Double, ByVal przb As Double, ByVal przc As Double, ByVal iva As String, ByVal punti As Double, ByVal categoriaSconto As String, ByVal categoriaProvv As String, ByVal qt As Double, ByVal sottoscorta As Double, ByVal riordino As Double, ByVal arrTaglie As String, ByVal arrColori As String, ByVal codiciTC As String, ByVal qtTc As String, ByVal sottoscortaTC As String, ByVal riordinoTC As String, ByVal venditaTouch As Boolean, ByVal raggruppamentoTouch As String, ByVal contoAcquisto As String, ByVal contoVendita As String, ByVal ecommerce As Boolean, ByVal descrizioneHtml As String, ByVal bmanShop As Boolean, ByVal bmanShopInEvidenza As Boolean, ByVal bmanShopDataInserimento As Date, ByVal seriali() As String, ByVal strPrezzi As String, ByVal arrFoto As String, ByVal strVarianti As String, ByVal virtuale As Boolean, ByVal unitaDiMisura As String)
            Me.InsertAnagrafica1Async(chiave, deposito, IDDeposito, codice, tipoArt, codiciAggiuntivi, opzionale1, opzionale2, opzionale3, opzionale4, opzionale5, opzionale6, opzionale7, opzionale8, opzionale9, opzionale10, opzionale11, opzionale12, opzionale13, opzionale14, opzionale15, opzionale16, opzionale17, opzionale18, opzionale19, opzionale20, opzionale21, opzionale22, opzionale23, opzionale24, opzionale25, strCategoria1, strCategoria2, strCategoria3, strCategoria4, strCategoria5, strCategoria6, strCategoria7, strCategoria8, strCategoria9, strCategoria10, attributo, altezza, larghezza, profondita, peso, durata, rinnovo, prza, przb, przc, iva, punti, categoriaSconto, categoriaProvv, qt, sottoscorta, riordino, arrTaglie, arrColori, codiciTC, qtTc, sottoscortaTC, riordinoTC, venditaTouch, raggruppamentoTouch, contoAcquisto, contoVendita, ecommerce, descrizioneHtml, bmanShop, bmanShopInEvidenza, bmanShopDataInserimento, seriali, strPrezzi, arrFoto, strVarianti, virtuale, unitaDiMisura, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own delegate field and event, separate from the V5 ones, so a handler on
        ''' InsertAnagraficaCompleted never sees V4 results.
        ''' </summary>
        Public Overloads Sub InsertAnagrafica1Async(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal codice As String, ByVal tipoArt As Integer, ByVal codiciAggiuntivi() As String, ByVal opzionale1 As String, ByVal opzionale2 As String, ByVal opzionale3 As String, ByVal opzionale4 As String, ByVal opzionale5 As String, ByVal opzionale6 As String, ByVal opzionale7 As String, ByVal opzionale8 As String, ByVal opzionale9 As String, ByVal opzionale10 As String, ByVal opzionale11 As String, ByVal opzionale12 As String, ByVal opzionale13 As String, ByVal opzionale14 As String, ByVal opzionale15 As String, ByVal opzionale16 As String, ByVal opzionale17 As String, ByVal opzionale18 As String, ByVal opzionale19 As String, ByVal opzionale20 As String, ByVal opzionale21 As String, ByVal opzionale22 As String, ByVal opzionale23 As String, ByVal opzionale24 As String, ByVal opzionale25 As String, ByVal strCategoria1 As String, ByVal strCategoria2 As String, ByVal strCategoria3 As String, ByVal strCategoria4 As String, ByVal strCategoria5 As String, ByVal strCategoria6 As String, ByVal strCategoria7 As String, ByVal strCategoria8 As String, ByVal strCategoria9 As String, ByVal strCategoria10 As String, ByVal attributo As String, ByVal altezza As Double, ByVal larghezza As Double, ByVal profondita As Double, ByVal peso As Double, ByVal durata As Integer, ByVal rinnovo As Boolean, ByVal prza As Double, ByVal przb As Double, ByVal przc As Double, ByVal iva As String, ByVal punti As Double, ByVal categoriaSconto As String, ByVal categoriaProvv As String, ByVal qt As Double, ByVal sottoscorta As Double, ByVal riordino As Double, ByVal arrTaglie As String, ByVal arrColori As String, ByVal codiciTC As String, ByVal qtTc As String, ByVal sottoscortaTC As String, ByVal riordinoTC As String, ByVal venditaTouch As Boolean, ByVal raggruppamentoTouch As String, ByVal contoAcquisto As String, ByVal contoVendita As String, ByVal ecommerce As Boolean, ByVal descrizioneHtml As String, ByVal bmanShop As Boolean, ByVal bmanShopInEvidenza As Boolean, ByVal bmanShopDataInserimento As Date, ByVal seriali() As String, ByVal strPrezzi As String, ByVal arrFoto As String, ByVal strVarianti As String, ByVal virtuale As Boolean, ByVal unitaDiMisura As String, ByVal userState As Object)
            ' The delegate is created once, on the first V4 async call, and reused after that.
            If (Me.InsertAnagrafica1OperationCompleted Is Nothing) Then
                Me.InsertAnagrafica1OperationCompleted = AddressOf Me.OnInsertAnagrafica1OperationCompleted
            End If
            ' Message name InsertAnagrafica1 must match the WebMethodAttribute on the V4 overload
            ' so that the request is built with V4 element names.
            Me.InvokeAsync("InsertAnagrafica1", New Object() {chiave, deposito, IDDeposito, codice, tipoArt, codiciAggiuntivi, opzionale1, opzionale2, opzionale3, opzionale4, opzionale5, opzionale6, opzionale7, opzionale8, opzionale9, opzionale10, opzionale11, opzionale12, opzionale13, opzionale14, opzionale15, opzionale16, opzionale17, opzionale18, opzionale19, opzionale20, opzionale21, opzionale22, opzionale23, opzionale24, opzionale25, strCategoria1, strCategoria2, strCategoria3, strCategoria4, strCategoria5, strCategoria6, strCategoria7, strCategoria8, strCategoria9, strCategoria10, attributo, altezza, larghezza, profondita, peso, durata, rinnovo, prza, przb, przc, iva, punti, categoriaSconto, categoriaProvv, qt, sottoscorta, riordino, arrTaglie, arrColori, codiciTC, qtTc, sottoscortaTC, riordinoTC, venditaTouch, raggruppamentoTouch, contoAcquisto, contoVendita, ecommerce, descrizioneHtml, bmanShop, bmanShopInEvidenza, bmanShopDataInserimento, seriali, strPrezzi, arrFoto, strVarianti, virtuale, unitaDiMisura}, Me.InsertAnagrafica1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Uses the same check, cast and raise sequence as the other completion handlers, feeding
        ''' InsertAnagrafica1Completed.
        ''' </summary>
        Private Sub OnInsertAnagrafica1OperationCompleted(ByVal arg As Object)
            ' If no handler is subscribed, the V4 result and any error are dropped.
            If (Not (Me.InsertAnagrafica1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsertAnagrafica1Completed(Me, New InsertAnagrafica1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lowest-numbered insert variant, under MessageName InsertAnagrafica2 and the V3 action
        ''' and wrapper names. It ends at strVarianti, so virtuale and unitaDiMisura cannot be sent
        ''' through it.
        ''' </summary>
        <System.Web.Services.WebMethodAttribute(MessageName:="InsertAnagrafica2"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/InsertAnagraficaV3", RequestElementName:="InsertAnagraficaV3", RequestNamespace:="http://cloud.bman.it/", ResponseElementName:="InsertAnagraficaV3Response", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function InsertAnagrafica(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal codice As String, ByVal tipoArt As Integer, ByVal codiciAggiuntivi() As String, ByVal opzionale1 As String, ByVal opzionale2 As String, ByVal opzionale3 As String, ByVal opzionale4 As String, ByVal opzionale5 As String, ByVal opzionale6 As String, ByVal opzionale7 As String, ByVal opzionale8 As String, ByVal opzionale9 As String, ByVal opzionale10 As String, ByVal opzionale11 As String, ByVal opzionale12 As String, ByVal opzionale13 As String, ByVal opzionale14 As String, ByVal opzionale15 As String, ByVal opzionale16 As String, ByVal opzionale17 As String, ByVal opzionale18 As String, ByVal opzionale19 As String, ByVal opzionale20 As String, ByVal opzionale21 As String, ByVal opzionale22 As String, ByVal opzionale23 As String, ByVal opzionale24 As String, ByVal opzionale25 As String, ByVal strCategoria1 As String, ByVal strCategoria2 As String, ByVal strCategoria3 As String, ByVal strCategoria4 As String, ByVal strCategoria5 As String, ByVal strCategoria6 As String, ByVal strCategoria7 As String, ByVal strCategoria8 As String, ByVal strCategoria9 As String, ByVal strCategoria10 As String, ByVal attributo As String, ByVal altezza As Double, ByVal larghezza As Double, ByVal profondita As Double, ByVal peso As Double, ByVal durata As Integer, ByVal rinnovo As Boolean, ByVal prza As Double, ByVal przb As Double, ByVal przc As Double, ByVal iva As String, ByVal punti As Double, ByVal categoriaSconto As String, ByVal categoriaProvv As String, ByVal qt As Double, ByVal sottoscorta As Double, ByVal riordino As Double, ByVal arrTaglie As String, ByVal arrColori As String, ByVal codiciTC As String, ByVal qtTc As String, ByVal sottoscortaTC As String, ByVal riordinoTC As String, ByVal venditaTouch As Boolean, ByVal raggruppamentoTouch As String, ByVal contoAcquisto As String, ByVal contoVendita As String, ByVal ecommerce As Boolean, ByVal descrizioneHtml As String, ByVal bmanShop As Boolean, ByVal bmanShopInEvidenza As Boolean, ByVal bmanShopDataInserimento As Date, ByVal seriali() As String, ByVal strPrezzi As String, ByVal arrFoto As String, ByVal strVarianti As String) As <System.Xml.Serialization.XmlElementAttribute("InsertAnagraficaV3Result")> Integer
            ' The array holds 77 values, with strVarianti last at index 76. These first 77
            ' positions match the V4 array, so the two differ only in V4's two trailing values.
            Dim results() As Object = Me.Invoke("InsertAnagrafica2", New Object() {chiave, deposito, IDDeposito, codice, tipoArt, codiciAggiuntivi, opzionale1, opzionale2, opzionale3, opzionale4, opzionale5, opzionale6, opzionale7, opzionale8, opzionale9, opzionale10, opzionale11, opzionale12, opzionale13, opzionale14, opzionale15, opzionale16, opzionale17, opzionale18, opzionale19, opzionale20, opzionale21, opzionale22, opzionale23, opzionale24, opzionale25, strCategoria1, strCategoria2, strCategoria3, strCategoria4, strCategoria5, strCategoria6, strCategoria7, strCategoria8, strCategoria9, strCategoria10, attributo, altezza, larghezza, profondita, peso, durata, rinnovo, prza, przb, przc, iva, punti, categoriaSconto, categoriaProvv, qt, sottoscorta, riordino, arrTaglie, arrColori, codiciTC, qtTc, sottoscortaTC, riordinoTC, venditaTouch, raggruppamentoTouch, contoAcquisto, contoVendita, ecommerce, descrizioneHtml, bmanShop, bmanShopInEvidenza, bmanShopDataInserimento, seriali, strPrezzi, arrFoto, strVarianti})
            ' As with the other insert versions, the Integer comes from the response wrapper, here
            ' the InsertAnagraficaV3Result element.
            Return CType(results(0),Integer)
        End Function
        
    End Class
    
End Namespace
