' Sends item-record and contact-record inserts to a remote SOAP service through the generated
' bManApi client, which inherits its HTTP transport and XML serialization from
' SoapHttpClientProtocol. Blocking functions call Invoke and cast the first returned value to
' Integer. The Async subs call InvokeAsync instead and hand the reply to a private completion
' handler, which raises the matching public Completed event. The message name string given to
' Invoke or InvokeAsync selects the method description the base class uses, so the object array
' must follow that method's parameters in count and order. The three item-insert variants share
' one leading parameter list and differ only in their trailing parameters: seriali, then
' strPrezzi, then arrFoto and strVarianti.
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
        
        ''' <summary>
        ''' Convenience overload that starts the call without a caller-supplied state object. Every
        ''' argument is forwarded unchanged, so all validation and formatting of values such as
        ''' strPrezzi, arrFoto or strVarianti happens on the server, not here.
        ''' </summary>
        Public Overloads Sub InsertAnagrafica2Async(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal codice As String, ByVal tipoArt As Integer, ByVal codiciAggiuntivi() As String, ByVal opzionale1 As String, ByVal opzionale2 As String, ByVal opzionale3 As String, ByVal opzionale4 As String, ByVal opzionale5 As String, ByVal opzionale6 As String, ByVal opzionale7 As String, ByVal opzionale8 As String, ByVal opzionale9 As String, ByVal opzionale10 As String, ByVal opzionale11 As String, ByVal opzionale12 As String, ByVal opzionale13 As String, ByVal opzionale14 As String, ByVal opzionale15 As String, ByVal opzionale16 As String, ByVal opzionale17 As String, ByVal opzionale18 As String, ByVal opzionale19 As String, ByVal opzionale20 As String, ByVal opzionale21 As String, ByVal opzionale22 As String, ByVal opzionale23 As String, ByVal opzionale24 As String, ByVal opzionale25 As String, ByVal strCategoria1 As String, ByVal strCategoria2 As String, ByVal strCategoria3 As String, ByVal strCategoria4 As String, ByVal strCategoria5 As String, ByVal strCategoria6 As String, ByVal strCategoria7 As String, ByVal strCategoria8 As String, ByVal strCategoria9 As String, ByVal strCategoria10 As String, ByVal attributo As String, ByVal altezza As Double, ByVal larghezza As Double, ByVal profondita As Double, ByVal peso As Double, ByVal durata As Integer, ByVal rinnovo As Boolean, ByVal prza As Double, ByVal przb As Double, ByVal przc As Double, ByVal iva As String, ByVal punti As Double, ByVal categoriaSconto As String, ByVal categoriaProvv As String, ByVal qt As Double, ByVal sottoscorta As Double, ByVal riordino As Double, ByVal arrTaglie As String, ByVal arrColori As String, ByVal codiciTC As String, ByVal qtTc As String, ByVal sottoscortaTC As String, ByVal riordinoTC As String, ByVal venditaTouch As Boolean, ByVal raggruppamentoTouch As String, ByVal contoAcquisto As String, ByVal contoVendita As String, ByVal ecommerce As Boolean, ByVal descrizioneHtml As String, ByVal bmanShop As Boolean, ByVal bmanShopInEvidenza As Boolean, ByVal bmanShopDataInserimento As Date, ByVal seriali() As String, ByVal strPrezzi As String, ByVal arrFoto As String, ByVal strVarianti As String)
            ' Passing Nothing as userState means the completed handler cannot tell calls made
            ' through this overload apart by state, and CancelAsync cannot target one of them by a
            ' token of the caller's choosing.
            Me.InsertAnagrafica2Async(chiave, deposito, IDDeposito, codice, tipoArt, codiciAggiuntivi, opzionale1, opzionale2, opzionale3, opzionale4, opzionale5, opzionale6, opzionale7, opzionale8, opzionale9, opzionale10, opzionale11, opzionale12, opzionale13, opzionale14, opzionale15, opzionale16, opzionale17, opzionale18, opzionale19, opzionale20, opzionale21, opzionale22, opzionale23, opzionale24, opzionale25, strCategoria1, strCategoria2, strCategoria3, strCategoria4, strCategoria5, strCategoria6, strCategoria7, strCategoria8, strCategoria9, strCategoria10, attributo, altezza, larghezza, profondita, peso, durata, rinnovo, prza, przb, przc, iva, punti, categoriaSconto, categoriaProvv, qt, sottoscorta, riordino, arrTaglie, arrColori, codiciTC, qtTc, sottoscortaTC, riordinoTC, venditaTouch, raggruppamentoTouch, contoAcquisto, contoVendita, ecommerce, descrizioneHtml, bmanShop, bmanShopInEvidenza, bmanShopDataInserimento, seriali, strPrezzi, arrFoto, strVarianti, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full asynchronous form: it returns at once, and the outcome arrives later through the
        ''' InsertAnagrafica2Completed event. userState travels with the call unchanged and comes
        ''' back as UserState in the completion arguments. The base class uses it as the key of the
        ''' pending call, both for CancelAsync and for telling concurrent calls apart.
        ''' </summary>
        Public Overloads Sub InsertAnagrafica2Async(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal codice As String, ByVal tipoArt As Integer, ByVal codiciAggiuntivi() As String, ByVal opzionale1 As String, ByVal opzionale2 As String, ByVal opzionale3 As String, ByVal opzionale4 As String, ByVal opzionale5 As String, ByVal opzionale6 As String, ByVal opzionale7 As String, ByVal opzionale8 As String, ByVal opzionale9 As String, ByVal opzionale10 As String, ByVal opzionale11 As String, ByVal opzionale12 As String, ByVal opzionale13 As String, ByVal opzionale14 As String, ByVal opzionale15 As String, ByVal opzionale16 As String, ByVal opzionale17 As String, ByVal opzionale18 As String, ByVal opzionale19 As String, ByVal opzionale20 As String, ByVal opzionale21 As String, ByVal opzionale22 As String, ByVal opzionale23 As String, ByVal opzionale24 As String, ByVal opzionale25 As String, ByVal strCategoria1 As String, ByVal strCategoria2 As String, ByVal strCategoria3 As String, ByVal strCategoria4 As String, ByVal strCategoria5 As String, ByVal strCategoria6 As String, ByVal strCategoria7 As String, ByVal strCategoria8 As String, ByVal strCategoria9 As String, ByVal strCategoria10 As String, ByVal attributo As String, ByVal altezza As Double, ByVal larghezza As Double, ByVal profondita As Double, ByVal peso As Double, ByVal durata As Integer, ByVal rinnovo As Boolean, ByVal prza As Double, ByVal przb As Double, ByVal przc As Double, ByVal iva As String, ByVal punti As Double, ByVal categoriaSconto As String, ByVal categoriaProvv As String, ByVal qt As Double, ByVal sottoscorta As Double, ByVal riordino As Double, ByVal arrTaglie As String, ByVal arrColori As String, ByVal codiciTC As String, ByVal qtTc As String, ByVal sottoscortaTC As String, ByVal riordinoTC As String, ByVal venditaTouch As Boolean, ByVal raggruppamentoTouch As String, ByVal contoAcquisto As String, ByVal contoVendita As String, ByVal ecommerce As Boolean, ByVal descrizioneHtml As String, ByVal bmanShop As Boolean, ByVal bmanShopInEvidenza As Boolean, ByVal bmanShopDataInserimento As Date, ByVal seriali() As String, ByVal strPrezzi As String, ByVal arrFoto As String, ByVal strVarianti As String, ByVal userState As Object)
            ' The completion delegate is created on the first call and kept in the field for reuse
            ' by later calls. If two threads reach this check together, both store an equivalent
            ' delegate to the same private handler, so the outcome is the same.
            If (Me.InsertAnagrafica2OperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance's handler, so completions always come back
                ' through OnInsertAnagrafica2OperationCompleted, which is the only place the
                ' public event is raised.
                Me.InsertAnagrafica2OperationCompleted = AddressOf Me.OnInsertAnagrafica2OperationCompleted
            End If
            ' "InsertAnagrafica2" is a message name, not the visible method name, and must match
            ' the MessageName of a web method on this class. The serializer maps array entries to
            ' message parts by position, so inserting or reordering an entry here without changing
            ' that method's signature shifts every later value into the wrong element. InvokeAsync
            ' captures the current synchronization context, so the completion callback later runs
            ' on that context, for example a UI thread.
            Me.InvokeAsync("InsertAnagrafica2", New Object() {chiave, deposito, IDDeposito, codice, tipoArt, codiciAggiuntivi, opzionale1, opzionale2, opzionale3, opzionale4, opzionale5, opzionale6, opzionale7, opzionale8, opzionale9, opzionale10, opzionale11, opzionale12, opzionale13, opzionale14, opzionale15, opzionale16, opzionale17, opzionale18, opzionale19, opzionale20, opzionale21, opzionale22, opzionale23, opzionale24, opzionale25, strCategoria1, strCategoria2, strCategoria3, strCategoria4, strCategoria5, strCategoria6, strCategoria7, strCategoria8, strCategoria9, strCategoria10, attributo, altezza, larghezza, profondita, peso, durata, rinnovo, prza, przb, przc, iva, punti, categoriaSconto, categoriaProvv, qt, sottoscorta, riordino, arrTaglie, arrColori, codiciTC, qtTc, sottoscortaTC, riordinoTC, venditaTouch, raggruppamentoTouch, contoAcquisto, contoVendita, ecommerce, descrizioneHtml, bmanShop, bmanShopInEvidenza, bmanShopDataInserimento, seriali, strPrezzi, arrFoto, strVarianti}, Me.InsertAnagrafica2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's InvokeCompletedEventArgs as a plain Object, because the
        ''' completion delegate type takes a single Object argument.
        ''' </summary>
        Private Sub OnInsertAnagrafica2OperationCompleted(ByVal arg As Object)
            ' InsertAnagrafica2CompletedEvent is the hidden backing field Visual Basic creates for
            ' the InsertAnagrafica2Completed event. It is Nothing while no handler is attached, so
            ' with no subscribers the reply, including any error, is dropped without a cast or an
            ' allocation.
            If (Not (Me.InsertAnagrafica2CompletedEvent) Is Nothing) Then
                ' The cast cannot fail for calls started by InsertAnagrafica2Async, because the
                ' base class always passes InvokeCompletedEventArgs to the callback it was given.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error and Cancelled are copied into the typed args object, so a failed
                ' or cancelled call still reaches subscribers, who should check Error and
                ' Cancelled before reading any result.
                RaiseEvent InsertAnagrafica2Completed(Me, New InsertAnagrafica2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' MessageName "InsertAnagrafica3" gives this overload of InsertAnagrafica a unique key, so
        ''' Invoke can tell it apart from the other InsertAnagrafica overload. On the wire, the
        ''' SOAPAction and the wrapper element name are InsertAnagraficaV2 in the given namespace.
        ''' Wrapped literal style means each argument becomes a child element of that wrapper, named
        ''' after the parameter.
        ''' </summary>
        <System.Web.Services.WebMethodAttribute(MessageName:="InsertAnagrafica3"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/InsertAnagraficaV2", RequestElementName:="InsertAnagraficaV2", RequestNamespace:="http://cloud.bman.it/", ResponseElementName:="InsertAnagraficaV2Response", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function InsertAnagrafica(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal codice As String, ByVal tipoArt As Integer, ByVal codiciAggiuntivi() As String, ByVal opzionale1 As String, ByVal opzionale2 As String, ByVal opzionale3 As String, ByVal opzionale4 As String, ByVal opzionale5 As String, ByVal opzionale6 As String, ByVal opzionale7 As String, ByVal opzionale8 As String, ByVal opzionale9 As String, ByVal opzionale10 As String, ByVal opzionale11 As String, ByVal opzionale12 As String, ByVal opzionale13 As String, ByVal opzionale14 As String, ByVal opzionale15 As String, ByVal opzionale16 As String, ByVal opzionale17 As String, ByVal opzionale18 As String, ByVal opzionale19 As String, ByVal opzionale20 As String, ByVal opzionale21 As String, ByVal opzionale22 As String, ByVal opzionale23 As String, ByVal opzionale24 As String, ByVal opzionale25 As String, ByVal strCategoria1 As String, ByVal strCategoria2 As String, ByVal strCategoria3 As String, ByVal strCategoria4 As String, ByVal strCategoria5 As String, ByVal strCategoria6 As String, ByVal strCategoria7 As String, ByVal strCategoria8 As String, ByVal strCategoria9 As String, ByVal strCategoria10 As String, ByVal attributo As String, ByVal altezza As Double, ByVal larghezza As Double, ByVal profondita As Double, ByVal peso As Double, ByVal durata As Integer, ByVal rinnovo As Boolean, ByVal prza As Double, ByVal przb As Double, ByVal przc As Double, ByVal iva As String, ByVal punti As Double, ByVal categoriaSconto As String, ByVal categoriaProvv As String, ByVal qt As Double, ByVal sottoscorta As Double, ByVal riordino As Double, ByVal arrTaglie As String, ByVal arrColori As String, ByVal codiciTC As String, ByVal qtTc As String, ByVal sottoscortaTC As String, ByVal riordinoTC As String, ByVal venditaTouch As Boolean, ByVal raggruppamentoTouch As String, ByVal contoAcquisto As String, ByVal contoVendita As String, ByVal ecommerce As Boolean, ByVal descrizioneHtml As String, ByVal bmanShop As Boolean, ByVal bmanShopInEvidenza As Boolean, ByVal bmanShopDataInserimento As Date, ByVal seriali() As String, ByVal strPrezzi As String) As <System.Xml.Serialization.XmlElementAttribute("InsertAnagraficaV2Result")> Integer
            ' Blocks the calling thread until the HTTP reply arrives or the request fails. A SOAP
            ' fault or transport error comes out of Invoke as an exception, so the Return line
            ' below is reached only with a deserialized response. This variant's array ends at
            ' strPrezzi, without the arrFoto and strVarianti entries used by the InsertAnagrafica2
            ' call.
            Dim results() As Object = Me.Invoke("InsertAnagrafica3", New Object() {chiave, deposito, IDDeposito, codice, tipoArt, codiciAggiuntivi, opzionale1, opzionale2, opzionale3, opzionale4, opzionale5, opzionale6, opzionale7, opzionale8, opzionale9, opzionale10, opzionale11, opzionale12, opzionale13, opzionale14, opzionale15, opzionale16, opzionale17, opzionale18, opzionale19, opzionale20, opzionale21, opzionale22, opzionale23, opzionale24, opzionale25, strCategoria1, strCategoria2, strCategoria3, strCategoria4, strCategoria5, strCategoria6, strCategoria7, strCategoria8, strCategoria9, strCategoria10, attributo, altezza, larghezza, profondita, peso, durata, rinnovo, prza, przb, przc, iva, punti, categoriaSconto, categoriaProvv, qt, sottoscorta, riordino, arrTaglie, arrColori, codiciTC, qtTc, sottoscortaTC, riordinoTC, venditaTouch, raggruppamentoTouch, contoAcquisto, contoVendita, ecommerce, descrizioneHtml, bmanShop, bmanShopInEvidenza, bmanShopDataInserimento, seriali, strPrezzi})
            ' Invoke returns the return value first, followed by any out parameters. The return
            ' value is read from the InsertAnagraficaV2Result element named by the
            ' XmlElementAttribute on the return type, so a reply carrying 7 in that element yields
            ' {7}, and the function returns 7.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards to the full InsertAnagrafica3Async overload with userState set to Nothing. The
        ''' result is reported only through InsertAnagrafica3Completed, never as a return value.
        ''' </summary>
        Public Overloads Sub InsertAnagrafica3Async(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal codice As String, ByVal tipoArt As Integer, ByVal codiciAggiuntivi() As String, ByVal opzionale1 As String, ByVal opzionale2 As String, ByVal opzionale3 As String, ByVal opzionale4 As String, ByVal opzionale5 As String, ByVal opzionale6 As String, ByVal opzionale7 As String, ByVal opzionale8 As String, ByVal opzionale9 As String, ByVal opzionale10 As String, ByVal opzionale11 As String, ByVal opzionale12 As String, ByVal opzionale13 As String, ByVal opzionale14 As String, ByVal opzionale15 As String, ByVal opzionale16 As String, ByVal opzionale17 As String, ByVal opzionale18 As String, ByVal opzionale19 As String, ByVal opzionale20 As String, ByVal opzionale21 As String, ByVal opzionale22 As String, ByVal opzionale23 As String, ByVal opzionale24 As String, ByVal opzionale25 As String, ByVal strCategoria1 As String, ByVal strCategoria2 As String, ByVal strCategoria3 As String, ByVal strCategoria4 As String, ByVal strCategoria5 As String, ByVal strCategoria6 As String, ByVal strCategoria7 As String, ByVal strCategoria8 As String, ByVal strCategoria9 As String, ByVal strCategoria10 As String, ByVal attributo As String, ByVal altezza As Double, ByVal larghezza As Double, ByVal profondita As Double, ByVal peso As Double, ByVal durata As Integer, ByVal rinnovo As Boolean, ByVal prza As Double, ByVal przb As Double, ByVal przc As Double, ByVal iva As String, ByVal punti As Double, ByVal categoriaSconto As String, ByVal categoriaProvv As String, ByVal qt As Double, ByVal sottoscorta As Double, ByVal riordino As Double, ByVal arrTaglie As String, ByVal arrColori As String, ByVal codiciTC As String, ByVal qtTc As String, ByVal sottoscortaTC As String, ByVal riordinoTC As String, ByVal venditaTouch As Boolean, ByVal raggruppamentoTouch As String, ByVal contoAcquisto As String, ByVal contoVendita As String, ByVal ecommerce As Boolean, ByVal descrizioneHtml As String, ByVal bmanShop As Boolean, ByVal bmanShopInEvidenza As Boolean, ByVal bmanShopDataInserimento As Date, ByVal seriali() As String, ByVal strPrezzi As String)
            ' The argument list must stay identical in order to the full overload's parameters,
            ' since the full overload passes them on positionally to InvokeAsync.
            Me.InsertAnagrafica3Async(chiave, deposito, IDDeposito, codice, tipoArt, codiciAggiuntivi, opzionale1, opzionale2, opzionale3, opzionale4, opzionale5, opzionale6, opzionale7, opzionale8, opzionale9, opzionale10, opzionale11, opzionale12, opzionale13, opzionale14, opzionale15, opzionale16, opzionale17, opzionale18, opzionale19, opzionale20, opzionale21, opzionale22, opzionale23, opzionale24, opzionale25, strCategoria1, strCategoria2, strCategoria3, strCategoria4, strCategoria5, strCategoria6, strCategoria7, strCategoria8, strCategoria9, strCategoria10, attributo, altezza, larghezza, profondita, peso, durata, rinnovo, prza, przb, przc, iva, punti, categoriaSconto, categoriaProvv, qt, sottoscorta, riordino, arrTaglie, arrColori, codiciTC, qtTc, sottoscortaTC, riordinoTC, venditaTouch, raggruppamentoTouch, contoAcquisto, contoVendita, ecommerce, descrizioneHtml, bmanShop, bmanShopInEvidenza, bmanShopDataInserimento, seriali, strPrezzi, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous counterpart of the InsertAnagrafica overload marked with MessageName
        ''' InsertAnagrafica3, taking the same parameters plus userState. It sends the same request
        ''' element, so the server sees no difference between the blocking and the asynchronous
        ''' form.
        ''' </summary>
        Public Overloads Sub InsertAnagrafica3Async(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal codice As String, ByVal tipoArt As Integer, ByVal codiciAggiuntivi() As String, ByVal opzionale1 As String, ByVal opzionale2 As String, ByVal opzionale3 As String, ByVal opzionale4 As String, ByVal opzionale5 As String, ByVal opzionale6 As String, ByVal opzionale7 As String, ByVal opzionale8 As String, ByVal opzionale9 As String, ByVal opzionale10 As String, ByVal opzionale11 As String, ByVal opzionale12 As String, ByVal opzionale13 As String, ByVal opzionale14 As String, ByVal opzionale15 As String, ByVal opzionale16 As String, ByVal opzionale17 As String, ByVal opzionale18 As String, ByVal opzionale19 As String, ByVal opzionale20 As String, ByVal opzionale21 As String, ByVal opzionale22 As String, ByVal opzionale23 As String, ByVal opzionale24 As String, ByVal opzionale25 As String, ByVal strCategoria1 As String, ByVal strCategoria2 As String, ByVal strCategoria3 As String, ByVal strCategoria4 As String, ByVal strCategoria5 As String, ByVal strCategoria6 As String, ByVal strCategoria7 As String, ByVal strCategoria8 As String, ByVal strCategoria9 As String, ByVal strCategoria10 As String, ByVal attributo As String, ByVal altezza As Double, ByVal larghezza As Double, ByVal profondita As Double, ByVal peso As Double, ByVal durata As Integer, ByVal rinnovo As Boolean, ByVal prza As Double, ByVal przb As Double, ByVal przc As Double, ByVal iva As String, ByVal punti As Double, ByVal categoriaSconto As String, ByVal categoriaProvv As String, ByVal qt As Double, ByVal sottoscorta As Double, ByVal riordino As Double, ByVal arrTaglie As String, ByVal arrColori As String, ByVal codiciTC As String, ByVal qtTc As String, ByVal sottoscortaTC As String, ByVal riordinoTC As String, ByVal venditaTouch As Boolean, ByVal raggruppamentoTouch As String, ByVal contoAcquisto As String, ByVal contoVendita As String, ByVal ecommerce As Boolean, ByVal descrizioneHtml As String, ByVal bmanShop As Boolean, ByVal bmanShopInEvidenza As Boolean, ByVal bmanShopDataInserimento As Date, ByVal seriali() As String, ByVal strPrezzi As String, ByVal userState As Object)
            ' Lazily creates the completion delegate once per client instance, so repeated calls
            ' reuse one delegate instead of allocating a new one per request.
            If (Me.InsertAnagrafica3OperationCompleted Is Nothing) Then
                Me.InsertAnagrafica3OperationCompleted = AddressOf Me.OnInsertAnagrafica3OperationCompleted
            End If
            ' The message name "InsertAnagrafica3" makes the base class serialize this array with
            ' the same method description as the blocking call above, so both must list the same
            ' values in the same order.
            Me.InvokeAsync("InsertAnagrafica3", New Object() {chiave, deposito, IDDeposito, codice, tipoArt, codiciAggiuntivi, opzionale1, opzionale2, opzionale3, opzionale4, opzionale5, opzionale6, opzionale7, opzionale8, opzionale9, opzionale10, opzionale11, opzionale12, opzionale13, opzionale14, opzionale15, opzionale16, opzionale17, opzionale18, opzionale19, opzionale20, opzionale21, opzionale22, opzionale23, opzionale24, opzionale25, strCategoria1, strCategoria2, strCategoria3, strCategoria4, strCategoria5, strCategoria6, strCategoria7, strCategoria8, strCategoria9, strCategoria10, attributo, altezza, larghezza, profondita, peso, durata, rinnovo, prza, przb, przc, iva, punti, categoriaSconto, categoriaProvv, qt, sottoscorta, riordino, arrTaglie, arrColori, codiciTC, qtTc, sottoscortaTC, riordinoTC, venditaTouch, raggruppamentoTouch, contoAcquisto, contoVendita, ecommerce, descrizioneHtml, bmanShop, bmanShopInEvidenza, bmanShopDataInserimento, seriali, strPrezzi}, Me.InsertAnagrafica3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base class's untyped completion callback to the strongly typed
        ''' InsertAnagrafica3Completed event.
        ''' </summary>
        Private Sub OnInsertAnagrafica3OperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler is attached to InsertAnagrafica3Completed.
            ' Subscribing after the reply has already arrived does not replay it.
            If (Not (Me.InsertAnagrafica3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised on the synchronization context captured when InvokeAsync
                ' started, so handlers in a UI application may update controls directly. A call
                ' started from a thread without a context gets its completion on a thread-pool
                ' thread instead.
                RaiseEvent InsertAnagrafica3Completed(Me, New InsertAnagrafica3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' MessageName "InsertAnagrafica4" keys this second InsertAnagrafica overload. Its
        ''' SOAPAction and request element are plain InsertAnagrafica, and the reply is read from
        ''' InsertAnagraficaResponse. This is the shortest of the item variants: its parameters stop
        ''' at seriali, so no price string is sent.
        ''' </summary>
        <System.Web.Services.WebMethodAttribute(MessageName:="InsertAnagrafica4"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/InsertAnagrafica", RequestElementName:="InsertAnagrafica", RequestNamespace:="http://cloud.bman.it/", ResponseElementName:="InsertAnagraficaResponse", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function InsertAnagrafica(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal codice As String, ByVal tipoArt As Integer, ByVal codiciAggiuntivi() As String, ByVal opzionale1 As String, ByVal opzionale2 As String, ByVal opzionale3 As String, ByVal opzionale4 As String, ByVal opzionale5 As String, ByVal opzionale6 As String, ByVal opzionale7 As String, ByVal opzionale8 As String, ByVal opzionale9 As String, ByVal opzionale10 As String, ByVal opzionale11 As String, ByVal opzionale12 As String, ByVal opzionale13 As String, ByVal opzionale14 As String, ByVal opzionale15 As String, ByVal opzionale16 As String, ByVal opzionale17 As String, ByVal opzionale18 As String, ByVal opzionale19 As String, ByVal opzionale20 As String, ByVal opzionale21 As String, ByVal opzionale22 As String, ByVal opzionale23 As String, ByVal opzionale24 As String, ByVal opzionale25 As String, ByVal strCategoria1 As String, ByVal strCategoria2 As String, ByVal strCategoria3 As String, ByVal strCategoria4 As String, ByVal strCategoria5 As String, ByVal strCategoria6 As String, ByVal strCategoria7 As String, ByVal strCategoria8 As String, ByVal strCategoria9 As String, ByVal strCategoria10 As String, ByVal attributo As String, ByVal altezza As Double, ByVal larghezza As Double, ByVal profondita As Double, ByVal peso As Double, ByVal durata As Integer, ByVal rinnovo As Boolean, ByVal prza As Double, ByVal przb As Double, ByVal przc As Double, ByVal iva As String, ByVal punti As Double, ByVal categoriaSconto As String, ByVal categoriaProvv As String, ByVal qt As Double, ByVal sottoscorta As Double, ByVal riordino As Double, ByVal arrTaglie As String, ByVal arrColori As String, ByVal codiciTC As String, ByVal qtTc As String, ByVal sottoscortaTC As String, ByVal riordinoTC As String, ByVal venditaTouch As Boolean, ByVal raggruppamentoTouch As String, ByVal contoAcquisto As String, ByVal contoVendita As String, ByVal ecommerce As Boolean, ByVal descrizioneHtml As String, ByVal bmanShop As Boolean, ByVal bmanShopInEvidenza As Boolean, ByVal bmanShopDataInserimento As Date, ByVal seriali() As String) As <System.Xml.Serialization.XmlElementAttribute("InsertAnagraficaResult")> Integer
            ' Same positional mapping as the other variant, with seriali last. If seriali or
            ' codiciAggiuntivi is Nothing, the call still goes out; the proxy does not check any
            ' argument before serializing.
            Dim results() As Object = Me.Invoke("InsertAnagrafica4", New Object() {chiave, deposito, IDDeposito, codice, tipoArt, codiciAggiuntivi, opzionale1, opzionale2, opzionale3, opzionale4, opzionale5, opzionale6, opzionale7, opzionale8, opzionale9, opzionale10, opzionale11, opzionale12, opzionale13, opzionale14, opzionale15, opzionale16, opzionale17, opzionale18, opzionale19, opzionale20, opzionale21, opzionale22, opzionale23, opzionale24, opzionale25, strCategoria1, strCategoria2, strCategoria3, strCategoria4, strCategoria5, strCategoria6, strCategoria7, strCategoria8, strCategoria9, strCategoria10, attributo, altezza, larghezza, profondita, peso, durata, rinnovo, prza, przb, przc, iva, punti, categoriaSconto, categoriaProvv, qt, sottoscorta, riordino, arrTaglie, arrColori, codiciTC, qtTc, sottoscortaTC, riordinoTC, venditaTouch, raggruppamentoTouch, contoAcquisto, contoVendita, ecommerce, descrizioneHtml, bmanShop, bmanShopInEvidenza, bmanShopDataInserimento, seriali})
            ' The result is read from InsertAnagraficaResult, as the XmlElementAttribute on the
            ' return type names. Changing that attribute without changing the service would leave
            ' results(0) without a matching reply element.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Shorthand for InsertAnagrafica4Async with no caller state. The call is queued and this
        ''' sub returns before any network traffic completes.
        ''' </summary>
        Public Overloads Sub InsertAnagrafica4Async(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal codice As String, ByVal tipoArt As Integer, ByVal codiciAggiuntivi() As String, ByVal opzionale1 As String, ByVal opzionale2 As String, ByVal opzionale3 As String, ByVal opzionale4 As String, ByVal opzionale5 As String, ByVal opzionale6 As String, ByVal opzionale7 As String, ByVal opzionale8 As String, ByVal opzionale9 As String, ByVal opzionale10 As String, ByVal opzionale11 As String, ByVal opzionale12 As String, ByVal opzionale13 As String, ByVal opzionale14 As String, ByVal opzionale15 As String, ByVal opzionale16 As String, ByVal opzionale17 As String, ByVal opzionale18 As String, ByVal opzionale19 As String, ByVal opzionale20 As String, ByVal opzionale21 As String, ByVal opzionale22 As String, ByVal opzionale23 As String, ByVal opzionale24 As String, ByVal opzionale25 As String, ByVal strCategoria1 As String, ByVal strCategoria2 As String, ByVal strCategoria3 As String, ByVal strCategoria4 As String, ByVal strCategoria5 As String, ByVal strCategoria6 As String, ByVal strCategoria7 As String, ByVal strCategoria8 As String, ByVal strCategoria9 As String, ByVal strCategoria10 As String, ByVal attributo As String, ByVal altezza As Double, ByVal larghezza As Double, ByVal profondita As Double, ByVal peso As Double, ByVal durata As Integer, ByVal rinnovo As Boolean, ByVal prza As Double, ByVal przb As Double, ByVal przc As Double, ByVal iva As String, ByVal punti As Double, ByVal categoriaSconto As String, ByVal categoriaProvv As String, ByVal qt As Double, ByVal sottoscorta As Double, ByVal riordino As Double, ByVal arrTaglie As String, ByVal arrColori As String, ByVal codiciTC As String, ByVal qtTc As String, ByVal sottoscortaTC As String, ByVal riordinoTC As String, ByVal venditaTouch As Boolean, ByVal raggruppamentoTouch As String, ByVal contoAcquisto As String, ByVal contoVendita As String, ByVal ecommerce As Boolean, ByVal descrizioneHtml As String, ByVal bmanShop As Boolean, ByVal bmanShopInEvidenza As Boolean, ByVal bmanShopDataInserimento As Date, ByVal seriali() As String)
            ' Only userState is added, as Nothing; every other argument keeps its position for the
            ' full overload.
            Me.InsertAnagrafica4Async(chiave, deposito, IDDeposito, codice, tipoArt, codiciAggiuntivi, opzionale1, opzionale2, opzionale3, opzionale4, opzionale5, opzionale6, opzionale7, opzionale8, opzionale9, opzionale10, opzionale11, opzionale12, opzionale13, opzionale14, opzionale15, opzionale16, opzionale17, opzionale18, opzionale19, opzionale20, opzionale21, opzionale22, opzionale23, opzionale24, opzionale25, strCategoria1, strCategoria2, strCategoria3, strCategoria4, strCategoria5, strCategoria6, strCategoria7, strCategoria8, strCategoria9, strCategoria10, attributo, altezza, larghezza, profondita, peso, durata, rinnovo, prza, przb, przc, iva, punti, categoriaSconto, categoriaProvv, qt, sottoscorta, riordino, arrTaglie, arrColori, codiciTC, qtTc, sottoscortaTC, riordinoTC, venditaTouch, raggruppamentoTouch, contoAcquisto, contoVendita, ecommerce, descrizioneHtml, bmanShop, bmanShopInEvidenza, bmanShopDataInserimento, seriali, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full asynchronous form of the seriali-terminated variant. A non-null userState must be
        ''' unique among this client's pending calls, because the base class uses it to identify the
        ''' call for CancelAsync.
        ''' </summary>
        Public Overloads Sub InsertAnagrafica4Async(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal codice As String, ByVal tipoArt As Integer, ByVal codiciAggiuntivi() As String, ByVal opzionale1 As String, ByVal opzionale2 As String, ByVal opzionale3 As String, ByVal opzionale4 As String, ByVal opzionale5 As String, ByVal opzionale6 As String, ByVal opzionale7 As String, ByVal opzionale8 As String, ByVal opzionale9 As String, ByVal opzionale10 As String, ByVal opzionale11 As String, ByVal opzionale12 As String, ByVal opzionale13 As String, ByVal opzionale14 As String, ByVal opzionale15 As String, ByVal opzionale16 As String, ByVal opzionale17 As String, ByVal opzionale18 As String, ByVal opzionale19 As String, ByVal opzionale20 As String, ByVal opzionale21 As String, ByVal opzionale22 As String, ByVal opzionale23 As String, ByVal opzionale24 As String, ByVal opzionale25 As String, ByVal strCategoria1 As String, ByVal strCategoria2 As String, ByVal strCategoria3 As String, ByVal strCategoria4 As String, ByVal strCategoria5 As String, ByVal strCategoria6 As String, ByVal strCategoria7 As String, ByVal strCategoria8 As String, ByVal strCategoria9 As String, ByVal strCategoria10 As String, ByVal attributo As String, ByVal altezza As Double, ByVal larghezza As Double, ByVal profondita As Double, ByVal peso As Double, ByVal durata As Integer, ByVal rinnovo As Boolean, ByVal prza As Double, ByVal przb As Double, ByVal przc As Double, ByVal iva As String, ByVal punti As Double, ByVal categoriaSconto As String, ByVal categoriaProvv As String, ByVal qt As Double, ByVal sottoscorta As Double, ByVal riordino As Double, ByVal arrTaglie As String, ByVal arrColori As String, ByVal codiciTC As String, ByVal qtTc As String, ByVal sottoscortaTC As String, ByVal riordinoTC As String, ByVal venditaTouch As Boolean, ByVal raggruppamentoTouch As String, ByVal contoAcquisto As String, ByVal contoVendita As String, ByVal ecommerce As Boolean, ByVal descrizioneHtml As String, ByVal bmanShop As Boolean, ByVal bmanShopInEvidenza As Boolean, ByVal bmanShopDataInserimento As Date, ByVal seriali() As String, ByVal userState As Object)
            ' Same one-time lazy assignment as the other operations; each operation keeps its own
            ' delegate field, so completions are never routed to another operation's event.
            If (Me.InsertAnagrafica4OperationCompleted Is Nothing) Then
                Me.InsertAnagrafica4OperationCompleted = AddressOf Me.OnInsertAnagrafica4OperationCompleted
            End If
            ' InvokeAsync looks up the same "InsertAnagrafica4" method description that the
            ' blocking overload uses, so the request element and SOAPAction here match the
            ' blocking call exactly.
            Me.InvokeAsync("InsertAnagrafica4", New Object() {chiave, deposito, IDDeposito, codice, tipoArt, codiciAggiuntivi, opzionale1, opzionale2, opzionale3, opzionale4, opzionale5, opzionale6, opzionale7, opzionale8, opzionale9, opzionale10, opzionale11, opzionale12, opzionale13, opzionale14, opzionale15, opzionale16, opzionale17, opzionale18, opzionale19, opzionale20, opzionale21, opzionale22, opzionale23, opzionale24, opzionale25, strCategoria1, strCategoria2, strCategoria3, strCategoria4, strCategoria5, strCategoria6, strCategoria7, strCategoria8, strCategoria9, strCategoria10, attributo, altezza, larghezza, profondita, peso, durata, rinnovo, prza, przb, przc, iva, punti, categoriaSconto, categoriaProvv, qt, sottoscorta, riordino, arrTaglie, arrColori, codiciTC, qtTc, sottoscortaTC, riordinoTC, venditaTouch, raggruppamentoTouch, contoAcquisto, contoVendita, ecommerce, descrizioneHtml, bmanShop, bmanShopInEvidenza, bmanShopDataInserimento, seriali}, Me.InsertAnagrafica4OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class callback into the InsertAnagrafica4Completed event, carrying
        ''' through the reply, any exception, the cancellation flag and the caller's state.
        ''' </summary>
        Private Sub OnInsertAnagrafica4OperationCompleted(ByVal arg As Object)
            ' No handler means no work: the result of an InsertAnagrafica4Async call is lost
            ' unless a handler is attached before the call completes.
            If (Not (Me.InsertAnagrafica4CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A new InsertAnagrafica4CompletedEventArgs is built per completion, so handlers
                ' for concurrent calls each receive their own results and state.
                RaiseEvent InsertAnagrafica4Completed(Me, New InsertAnagrafica4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one contact record to the InsertContatto operation. With no MessageName set, the
        ''' method name itself, InsertContatto, is the key used by Invoke, and the request and
        ''' response wrapper elements take their default names from the method in the given
        ''' namespace. Parameters such as dataNascita and dataRegistrazionecard are strings and are
        ''' sent exactly as given, unlike bmanShopDataInserimento in the item calls, which is a Date
        ''' and is written in XML date-time form by the serializer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/InsertContatto", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function InsertContatto(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal tipoContatto As Integer, ByVal ragioneSociale As String, ByVal nome As String, ByVal cognome As String, ByVal prefissoPartitaIva As String, ByVal partitaIva As String, ByVal codiceFiscale As String, ByVal dataNascita As String, ByVal sesso As String, ByVal indirizzo As String, ByVal civico As String, ByVal cap As String, ByVal comune As String, ByVal provincia As String, ByVal nazione As String, ByVal pec As String, ByVal email1 As String, ByVal email2 As String, ByVal prefisso1 As String, ByVal telefono1 As String, ByVal prefisso2 As String, ByVal telefono2 As String, ByVal prefissoCell As String, ByVal cellulare As String, ByVal url As String, ByVal note As String, ByVal banca As String, ByVal iban As String, ByVal bicswift As String, ByVal listinoSconto As String, ByVal gruppoScadenza As String, ByVal ivaPredefinita As String, ByVal ritenutaPredefinita As String, ByVal contoPredefinito As String, ByVal pubblicaAmministrazione As Boolean, ByVal indicePA As String, ByVal fatturazioneElettrPrivati As Boolean, ByVal codiceFatturazioneElettrPrivati As String, ByVal splitPayment As Boolean, ByVal userArea As Boolean, ByVal profiloUserArea As String, ByVal card As String, ByVal dataRegistrazionecard As String, ByVal consenso1 As Boolean, ByVal consenso2 As Boolean, ByVal gruppoDiContatti As String, ByVal ignoraErroreDuplicato As Boolean) As Integer
            ' Booleans such as pubblicaAmministrazione, splitPayment, consenso1, consenso2 and
            ' ignoraErroreDuplicato are written as XML true or false. The proxy attaches no
            ' meaning to ignoraErroreDuplicato; whether a duplicate is rejected is decided by the
            ' service.
            Dim results() As Object = Me.Invoke("InsertContatto", New Object() {chiave, deposito, IDDeposito, tipoContatto, ragioneSociale, nome, cognome, prefissoPartitaIva, partitaIva, codiceFiscale, dataNascita, sesso, indirizzo, civico, cap, comune, provincia, nazione, pec, email1, email2, prefisso1, telefono1, prefisso2, telefono2, prefissoCell, cellulare, url, note, banca, iban, bicswift, listinoSconto, gruppoScadenza, ivaPredefinita, ritenutaPredefinita, contoPredefinito, pubblicaAmministrazione, indicePA, fatturazioneElettrPrivati, codiceFatturazioneElettrPrivati, splitPayment, userArea, profiloUserArea, card, dataRegistrazionecard, consenso1, consenso2, gruppoDiContatti, ignoraErroreDuplicato})
            ' The reply's single return value is unboxed to Integer. As with the item inserts, a
            ' fault raised by the service never reaches this line, because Invoke throws first.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Starts InsertContatto without caller state. Completion, failure and cancellation are all
        ''' reported only through InsertContattoCompleted.
        ''' </summary>
        Public Overloads Sub InsertContattoAsync(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal tipoContatto As Integer, ByVal ragioneSociale As String, ByVal nome As String, ByVal cognome As String, ByVal prefissoPartitaIva As String, ByVal partitaIva As String, ByVal codiceFiscale As String, ByVal dataNascita As String, ByVal sesso As String, ByVal indirizzo As String, ByVal civico As String, ByVal cap As String, ByVal comune As String, ByVal provincia As String, ByVal nazione As String, ByVal pec As String, ByVal email1 As String, ByVal email2 As String, ByVal prefisso1 As String, ByVal telefono1 As String, ByVal prefisso2 As String, ByVal telefono2 As String, ByVal prefissoCell As String, ByVal cellulare As String, ByVal url As String, ByVal note As String, ByVal banca As String, ByVal iban As String, ByVal bicswift As String, ByVal listinoSconto As String, ByVal gruppoScadenza As String, ByVal ivaPredefinita As String, ByVal ritenutaPredefinita As String, ByVal contoPredefinito As String, ByVal pubblicaAmministrazione As Boolean, ByVal indicePA As String, ByVal fatturazioneElettrPrivati As Boolean, ByVal codiceFatturazioneElettrPrivati As String, ByVal splitPayment As Boolean, ByVal userArea As Boolean, ByVal profiloUserArea As String, ByVal card As String, ByVal dataRegistrazionecard As String, ByVal consenso1 As Boolean, ByVal consenso2 As Boolean, ByVal gruppoDiContatti As String, ByVal ignoraErroreDuplicato As Boolean)
            ' The forwarded list mirrors the full overload's parameters in the same order, ending
            ' with ignoraErroreDuplicato and then Nothing for userState.
            Me.InsertContattoAsync(chiave, deposito, IDDeposito, tipoContatto, ragioneSociale, nome, cognome, prefissoPartitaIva, partitaIva, codiceFiscale, dataNascita, sesso, indirizzo, civico, cap, comune, provincia, nazione, pec, email1, email2, prefisso1, telefono1, prefisso2, telefono2, prefissoCell, cellulare, url, note, banca, iban, bicswift, listinoSconto, gruppoScadenza, ivaPredefinita, ritenutaPredefinita, contoPredefinito, pubblicaAmministrazione, indicePA, fatturazioneElettrPrivati, codiceFatturazioneElettrPrivati, splitPayment, userArea, profiloUserArea, card, dataRegistrazionecard, consenso1, consenso2, gruppoDiContatti, ignoraErroreDuplicato, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full asynchronous contact insert. The argument list must match the blocking
        ''' InsertContatto one for one, because both calls use the same method description for
        ''' serialization.
        ''' </summary>
        Public Overloads Sub InsertContattoAsync(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal tipoContatto As Integer, ByVal ragioneSociale As String, ByVal nome As String, ByVal cognome As String, ByVal prefissoPartitaIva As String, ByVal partitaIva As String, ByVal codiceFiscale As String, ByVal dataNascita As String, ByVal sesso As String, ByVal indirizzo As String, ByVal civico As String, ByVal cap As String, ByVal comune As String, ByVal provincia As String, ByVal nazione As String, ByVal pec As String, ByVal email1 As String, ByVal email2 As String, ByVal prefisso1 As String, ByVal telefono1 As String, ByVal prefisso2 As String, ByVal telefono2 As String, ByVal prefissoCell As String, ByVal cellulare As String, ByVal url As String, ByVal note As String, ByVal banca As String, ByVal iban As String, ByVal bicswift As String, ByVal listinoSconto As String, ByVal gruppoScadenza As String, ByVal ivaPredefinita As String, ByVal ritenutaPredefinita As String, ByVal contoPredefinito As String, ByVal pubblicaAmministrazione As Boolean, ByVal indicePA As String, ByVal fatturazioneElettrPrivati As Boolean, ByVal codiceFatturazioneElettrPrivati As String, ByVal splitPayment As Boolean, ByVal userArea As Boolean, ByVal profiloUserArea As String, ByVal card As String, ByVal dataRegistrazionecard As String, ByVal consenso1 As Boolean, ByVal consenso2 As Boolean, ByVal gruppoDiContatti As String, ByVal ignoraErroreDuplicato As Boolean, ByVal userState As Object)
            ' One delegate per client instance serves every InsertContatto completion. It is never
            ' cleared, so later calls reuse it.
            If (Me.InsertContattoOperationCompleted Is Nothing) Then
                Me.InsertContattoOperationCompleted = AddressOf Me.OnInsertContattoOperationCompleted
            End If
            ' Order matters here exactly as in the blocking call: swapping, for example, telefono1
            ' and prefisso1 in this array would send each value under the other's element name
            ' without any error from the proxy.
            Me.InvokeAsync("InsertContatto", New Object() {chiave, deposito, IDDeposito, tipoContatto, ragioneSociale, nome, cognome, prefissoPartitaIva, partitaIva, codiceFiscale, dataNascita, sesso, indirizzo, civico, cap, comune, provincia, nazione, pec, email1, email2, prefisso1, telefono1, prefisso2, telefono2, prefissoCell, cellulare, url, note, banca, iban, bicswift, listinoSconto, gruppoScadenza, ivaPredefinita, ritenutaPredefinita, contoPredefinito, pubblicaAmministrazione, indicePA, fatturazioneElettrPrivati, codiceFatturazioneElettrPrivati, splitPayment, userArea, profiloUserArea, card, dataRegistrazionecard, consenso1, consenso2, gruppoDiContatti, ignoraErroreDuplicato}, Me.InsertContattoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the untyped completion argument into the InsertContattoCompleted event, the
        ''' only channel through which callers see the result of InsertContattoAsync.
        ''' </summary>
        Private Sub OnInsertContattoOperationCompleted(ByVal arg As Object)
            ' InsertContattoCompletedEvent is the event's hidden backing field; the check avoids
            ' building event arguments when nothing is listening.
            If (Not (Me.InsertContattoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through unchanged, so a subscriber sees a failed
                ' insert, such as a fault returned by the service, as a non-Nothing Error rather
                ' than as an exception thrown on its own thread.
                RaiseEvent InsertContattoCompleted(Me, New InsertContattoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
