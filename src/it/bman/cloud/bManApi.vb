' Wraps a remote SOAP web service as a client proxy, exposing each operation as a blocking call,
' two asynchronous start methods and a completion event. A blocking call packs its arguments, in
' parameter order, into an object array and passes it to the inherited Invoke, which serializes
' the request, posts it to Url and returns the deserialized values with the result in slot zero.
' The asynchronous path sends the same array through InvokeAsync with a per-operation callback
' field that is created on first use. When the call ends, the matching On...OperationCompleted
' method wraps the outcome in a typed event argument and raises the event. The constructor reads
' the endpoint from application settings. The shadowed Url and UseDefaultCredentials properties
' then share one flag that decides whether default credentials are switched off when the endpoint
' moves away from a local development host.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace it.bman.cloud
    
    ''' <summary>
    ''' Derives from SoapHttpClientProtocol, which supplies the HTTP transport, SOAP serialization,
    ''' Invoke, InvokeAsync and CancelAsync. The binding attribute names the SOAP binding and the
    ''' XML namespace that qualifies every request and response element. DebuggerStepThrough makes
    ''' the debugger step over these members, so breakpoints must be set inside them explicitly.
    ''' Apart from the callback fields, the only state of its own is the credentials flag, so the
    ''' Url and credential settings of one instance apply to every operation called through it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="bManApiSoap", [Namespace]:="http://cloud.bman.it/")>  _
    Public Class bManApi
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Callback handed to InvokeAsync by the five-argument getAnagrafiche overload. It stays
        ''' Nothing until the first asynchronous call, then is reused for every later call, so each
        ''' start does not build a new delegate. Every SendOrPostCallback field below follows the
        ''' same pattern and must point at its own On...OperationCompleted method, or completions
        ''' would raise the wrong event.
        ''' </summary>
        Private getAnagraficheOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Kept separate from the field above because the four-argument overload has its own
        ''' message name, getAnagrafiche1, and raises its own completion event.
        ''' </summary>
        Private getAnagrafiche1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for getPrezzoDiVenditaIvatoAsync; its handler delivers a Double
        ''' result.
        ''' </summary>
        Private getPrezzoDiVenditaIvatoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDisponibilitaArticoloOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getClienteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCategorieOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAlberoCategorieOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for creaOrdineAsync; its handler delivers the Integer the service
        ''' returns for the order string.
        ''' </summary>
        Private creaOrdineOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getIDClienteDaCodiceFiscaleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getIDClienteDaIDOrdineOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDettagliCorriereOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSpesaCorriereOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getIvaArticoloOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getOrdiniOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getPrezziAnagraficaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getIvaPredefinitaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Used by the seventy-five-argument InsertAnagrafica overload, the one that also sends
        ''' strPrezzi and maps to the V2 wire operation.
        ''' </summary>
        Private InsertAnagraficaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Used by the seventy-four-argument InsertAnagrafica overload, which has the message name
        ''' InsertAnagrafica1; it is distinct from the field above so each overload raises its own
        ''' event.
        ''' </summary>
        Private InsertAnagrafica1OperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertContattoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for InsertUpdateIvaAsync, whose result is typed only as Object.
        ''' </summary>
        Private InsertUpdateIvaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertListinoScontoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RenameCampiOpzionaliOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertFotoAnagraficaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for getDepositiAsync, the only operation that sends nothing but
        ''' chiave.
        ''' </summary>
        Private getDepositiOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Set to True once a choice about UseDefaultCredentials counts as deliberate: the caller
        ''' assigned it through the shadowed property, or the constructor found a non-local
        ''' endpoint. While it stays False, the Url setter may turn default credentials off when the
        ''' endpoint leaves a local host. Once it is True, nothing in the class changes that setting
        ''' again. Only the constructor ever writes False.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Sets the endpoint and fixes the credential policy from it. The Url assignment must come
        ''' first because the local-host test reads it. A local endpoint gets default credentials,
        ''' recorded as an automatic choice. Any other endpoint leaves credentials as the base class
        ''' set them and marks the choice as deliberate.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Goes through the shadowed Url setter. A non-empty settings value that is not an
            ' absolute URI makes System.Uri throw in IsLocalFileSystemWebService on the next line,
            ' so construction fails.
            Me.Url = My.MySettings.Default.DaneaToBman_it_bman_cloud_bManApi
            ' Local means host name localhost with port 1024 or above. For example, localhost on
            ' port 8080 qualifies, while localhost on the default http port 80 does not.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Uses the shadowed setter, which as a side effect also sets
                ' useDefaultCredentialsSetExplicitly to True.
                Me.UseDefaultCredentials = true
                ' Must follow the line above. It undoes that side effect so the choice stays
                ' automatic, which lets a later move to a remote Url switch default credentials
                ' off again. Swapping the two lines would leave the flag True and pin default
                ' credentials on for good.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a remote endpoint the flag is True from the start, so later Url changes
                ' never alter UseDefaultCredentials unless the caller sets it again.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so credential handling can react when the endpoint changes. Shadows
        ''' hides rather than overrides. The logic therefore runs only when the property is reached
        ''' through a bManApi-typed reference; code holding the object as SoapHttpClientProtocol
        ''' writes the base Url directly and skips the credential check.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' Reads straight from the base, so both views of the property always return the
                ' same value; nothing is cached here.
                Return MyBase.Url
            End Get
            Set
                ' All three tests must hold: the current Url is local, the credential choice was
                ' automatic, and the new value is not local. Example: constructed on localhost
                ' port 8080 (default credentials on, flag False), then assigned a remote host. The
                ' tests pass and default credentials go off. If the caller had set
                ' UseDefaultCredentials, the flag would be True and nothing changes. AndAlso
                ' evaluates left to right, so value is parsed only when the first two tests pass.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays False. Going through the
                    ' shadowed setter would mark the choice as deliberate and stop any later
                    ' automatic change.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Stored only after the old value has been inspected, because the first test reads
                ' MyBase.Url. If parsing value above throws, Url keeps its previous value.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed for the same reason as Url. Any assignment through this class counts as the
        ''' caller's decision, even one that repeats the current value, and it disables the
        ''' automatic switch in the Url setter. Assigning through a base-typed reference bypasses
        ''' the flag.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Set after the base write. From here on, the Url setter leaves credentials alone
                ' for the life of the instance, because only the constructor ever clears this
                ' flag.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised once for each getAnagraficheAsync call when it finishes, whether it succeeded,
        ''' failed or was cancelled. The argument object is built from the call's results, error,
        ''' cancelled flag and userState. VB keeps the handler list in the hidden
        ''' getAnagraficheCompletedEvent field, which OngetAnagraficheOperationCompleted tests.
        ''' </summary>
        Public Event getAnagraficheCompleted As getAnagraficheCompletedEventHandler
        
        ''' <summary>
        ''' Belongs to the four-argument overload; a handler attached only to the event above never
        ''' sees its completions.
        ''' </summary>
        Public Event getAnagrafiche1Completed As getAnagrafiche1CompletedEventHandler
        
        Public Event getPrezzoDiVenditaIvatoCompleted As getPrezzoDiVenditaIvatoCompletedEventHandler
        
        Public Event getDisponibilitaArticoloCompleted As getDisponibilitaArticoloCompletedEventHandler
        
        Public Event getClienteCompleted As getClienteCompletedEventHandler
        
        Public Event getCategorieCompleted As getCategorieCompletedEventHandler
        
        Public Event getAlberoCategorieCompleted As getAlberoCategorieCompletedEventHandler
        
        ''' <summary>
        ''' Carries the Integer produced by creaOrdine once creaOrdineAsync completes.
        ''' </summary>
        Public Event creaOrdineCompleted As creaOrdineCompletedEventHandler
        
        Public Event getIDClienteDaCodiceFiscaleCompleted As getIDClienteDaCodiceFiscaleCompletedEventHandler
        
        Public Event getIDClienteDaIDOrdineCompleted As getIDClienteDaIDOrdineCompletedEventHandler
        
        Public Event getDettagliCorriereCompleted As getDettagliCorriereCompletedEventHandler
        
        Public Event getSpesaCorriereCompleted As getSpesaCorriereCompletedEventHandler
        
        Public Event getDocumentoCompleted As getDocumentoCompletedEventHandler
        
        Public Event getIvaArticoloCompleted As getIvaArticoloCompletedEventHandler
        
        Public Event getOrdiniCompleted As getOrdiniCompletedEventHandler
        
        Public Event getPrezziAnagraficaCompleted As getPrezziAnagraficaCompletedEventHandler
        
        Public Event getIvaPredefinitaCompleted As getIvaPredefinitaCompletedEventHandler
        
        ''' <summary>
        ''' Raised for the V2 overload, the one that sends strPrezzi.
        ''' </summary>
        Public Event InsertAnagraficaCompleted As InsertAnagraficaCompletedEventHandler
        
        ''' <summary>
        ''' Raised for the overload without strPrezzi, identified by message name InsertAnagrafica1.
        ''' </summary>
        Public Event InsertAnagrafica1Completed As InsertAnagrafica1CompletedEventHandler
        
        Public Event InsertContattoCompleted As InsertContattoCompletedEventHandler
        
        Public Event InsertUpdateIvaCompleted As InsertUpdateIvaCompletedEventHandler
        
        Public Event InsertListinoScontoCompleted As InsertListinoScontoCompletedEventHandler
        
        Public Event RenameCampiOpzionaliCompleted As RenameCampiOpzionaliCompletedEventHandler
        
        Public Event InsertFotoAnagraficaCompleted As InsertFotoAnagraficaCompletedEventHandler
        
        ''' <summary>
        ''' Raised when getDepositiAsync finishes; the same pattern holds for every event in this
        ''' list.
        ''' </summary>
        Public Event getDepositiCompleted As getDepositiCompletedEventHandler
        
        ''' <summary>
        ''' Blocking call for the paged form of getAnagrafiche. On the wire it is the
        ''' getAnagraficheV2 operation, in the SOAPAction header and in both element names, though
        ''' the .NET method keeps the shorter name. In document/literal wrapped style each argument
        ''' becomes a child element named after its parameter, so renaming a parameter changes the
        ''' XML the service receives. The return attribute tells the serializer which element holds
        ''' the string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getAnagraficheV2", RequestElementName:="getAnagraficheV2", RequestNamespace:="http://cloud.bman.it/", ResponseElementName:="getAnagraficheV2Response", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAnagrafiche(ByVal chiave As String, ByVal filtri As String, ByVal ordinamentoCampo As String, ByVal ordinamentoDirezione As Integer, ByVal nPagina As Integer) As <System.Xml.Serialization.XmlElementAttribute("getAnagraficheV2Result")> String
            ' Invoke finds this method's SOAP metadata under the name getAnagrafiche; this
            ' overload has no MessageName, so its own name is used. The call blocks until the
            ' response arrives, and Invoke pairs array items with parameters by position, so the
            ' order must match the signature. A SOAP fault is thrown as SoapException and a
            ' transport failure as WebException.
            Dim results() As Object = Me.Invoke("getAnagrafiche", New Object() {chiave, filtri, ordinamentoCampo, ordinamentoDirezione, nPagina})
            ' The response carries a single return value, so it sits in slot zero; CType only
            ' recovers the String from the object array.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards a Nothing userState. The completion event then
        ''' reports a UserState of Nothing; use the overload below to correlate or cancel a
        ''' particular request.
        ''' </summary>
        Public Overloads Sub getAnagraficheAsync(ByVal chiave As String, ByVal filtri As String, ByVal ordinamentoCampo As String, ByVal ordinamentoDirezione As Integer, ByVal nPagina As Integer)
            Me.getAnagraficheAsync(chiave, filtri, ordinamentoCampo, ordinamentoDirezione, nPagina, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking. InvokeAsync captures the caller's synchronization
        ''' context, so in a UI application the completion runs on the thread that started the call.
        ''' userState comes back unchanged in the event and is the key CancelAsync matches, so
        ''' concurrent calls should each get a distinct value.
        ''' </summary>
        Public Overloads Sub getAnagraficheAsync(ByVal chiave As String, ByVal filtri As String, ByVal ordinamentoCampo As String, ByVal ordinamentoDirezione As Integer, ByVal nPagina As Integer, ByVal userState As Object)
            ' First asynchronous call only; later calls find the field set and reuse the delegate.
            If (Me.getAnagraficheOperationCompleted Is Nothing) Then
                Me.getAnagraficheOperationCompleted = AddressOf Me.OngetAnagraficheOperationCompleted
            End If
            ' Uses the same name and argument order as the blocking call, so both paths send
            ' identical requests. Failures of the remote call are not thrown here; they arrive
            ' later through the event.
            Me.InvokeAsync("getAnagrafiche", New Object() {chiave, filtri, ordinamentoCampo, ordinamentoDirezione, nPagina}, Me.getAnagraficheOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes, on the captured context. With no handler attached the
        ''' outcome is discarded, error included.
        ''' </summary>
        Private Sub OngetAnagraficheOperationCompleted(ByVal arg As Object)
            ' Tests VB's hidden backing field for the event. Because the test happens at
            ' completion time, a handler attached after the call started but before it finished
            ' still receives the result.
            If (Not (Me.getAnagraficheCompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs here as a plain Object; the
                ' cast recovers its members.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies results, error, cancelled flag and userState into the operation's own
                ' argument type; Results is the same kind of object array the blocking Invoke
                ' returns.
                RaiseEvent getAnagraficheCompleted(Me, New getAnagraficheCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Older unpaged form. MessageName getAnagrafiche1 gives this overload its own identity for
        ''' Invoke, while its SOAPAction and element names use plain getAnagrafiche. The two
        ''' overloads therefore reach different service operations: passing nPagina selects V2, and
        ''' leaving it out selects this one.
        ''' </summary>
        <System.Web.Services.WebMethodAttribute(MessageName:="getAnagrafiche1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getAnagrafiche", RequestElementName:="getAnagrafiche", RequestNamespace:="http://cloud.bman.it/", ResponseElementName:="getAnagraficheResponse", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAnagrafiche(ByVal chiave As String, ByVal filtri As String, ByVal ordinamentoCampo As String, ByVal ordinamentoDirezione As Integer) As <System.Xml.Serialization.XmlElementAttribute("getAnagraficheResult")> String
            ' Must pass the message name getAnagrafiche1, not the method name. Passing
            ' getAnagrafiche would select the five-parameter overload's metadata, which does not
            ' match this four-item array.
            Dim results() As Object = Me.Invoke("getAnagrafiche1", New Object() {chiave, filtri, ordinamentoCampo, ordinamentoDirezione})
            ' Read from the getAnagraficheResult element named in the return attribute.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The asynchronous names follow the MessageName, which is why this pair is
        ''' getAnagrafiche1Async and not a further getAnagraficheAsync overload.
        ''' </summary>
        Public Overloads Sub getAnagrafiche1Async(ByVal chiave As String, ByVal filtri As String, ByVal ordinamentoCampo As String, ByVal ordinamentoDirezione As Integer)
            Me.getAnagrafiche1Async(chiave, filtri, ordinamentoCampo, ordinamentoDirezione, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy-callback and userState rules as getAnagraficheAsync, but it starts the
        ''' getAnagrafiche1 operation.
        ''' </summary>
        Public Overloads Sub getAnagrafiche1Async(ByVal chiave As String, ByVal filtri As String, ByVal ordinamentoCampo As String, ByVal ordinamentoDirezione As Integer, ByVal userState As Object)
            If (Me.getAnagrafiche1OperationCompleted Is Nothing) Then
                Me.getAnagrafiche1OperationCompleted = AddressOf Me.OngetAnagrafiche1OperationCompleted
            End If
            ' The four-item array keeps the order chiave, filtri, ordinamentoCampo,
            ' ordinamentoDirezione, matching the synchronous overload.
            Me.InvokeAsync("getAnagrafiche1", New Object() {chiave, filtri, ordinamentoCampo, ordinamentoDirezione}, Me.getAnagrafiche1OperationCompleted, userState)
        End Sub
        
        Private Sub OngetAnagrafiche1OperationCompleted(ByVal arg As Object)
            ' The test uses the getAnagrafiche1 event field; handlers of the paged overload are
            ' not consulted.
            If (Not (Me.getAnagrafiche1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome for subscribers of getAnagrafiche1Completed.
                RaiseEvent getAnagrafiche1Completed(Me, New getAnagrafiche1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No explicit element names here, so the request element takes the method name and the
        ''' result element defaults to the method name followed by Result. Every later operation in
        ''' the class uses this same default naming.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getPrezzoDiVenditaIvato", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getPrezzoDiVenditaIvato(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDCliente As Integer, ByVal IDListino As Integer, ByVal usaListinoCliente As Boolean) As Double
            ' Five values in parameter order. The Boolean usaListinoCliente is sent as an
            ' xs:boolean element, and IDListino is sent whatever that flag says; the client does
            ' not choose between them.
            Dim results() As Object = Me.Invoke("getPrezzoDiVenditaIvato", New Object() {chiave, IDAnagrafica, IDCliente, IDListino, usaListinoCliente})
            ' Unboxes the Double the serializer produced; no rounding or conversion happens on the
            ' client.
            Return CType(results(0),Double)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState, like every short asynchronous overload here.
        ''' </summary>
        Public Overloads Sub getPrezzoDiVenditaIvatoAsync(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDCliente As Integer, ByVal IDListino As Integer, ByVal usaListinoCliente As Boolean)
            Me.getPrezzoDiVenditaIvatoAsync(chiave, IDAnagrafica, IDCliente, IDListino, usaListinoCliente, Nothing)
        End Sub
        
        Public Overloads Sub getPrezzoDiVenditaIvatoAsync(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDCliente As Integer, ByVal IDListino As Integer, ByVal usaListinoCliente As Boolean, ByVal userState As Object)
            If (Me.getPrezzoDiVenditaIvatoOperationCompleted Is Nothing) Then
                Me.getPrezzoDiVenditaIvatoOperationCompleted = AddressOf Me.OngetPrezzoDiVenditaIvatoOperationCompleted
            End If
            ' The array must match getPrezzoDiVenditaIvato's order exactly; the three Integer
            ' values can be swapped without a compile error, and the service would then receive
            ' the wrong identifiers.
            Me.InvokeAsync("getPrezzoDiVenditaIvato", New Object() {chiave, IDAnagrafica, IDCliente, IDListino, usaListinoCliente}, Me.getPrezzoDiVenditaIvatoOperationCompleted, userState)
        End Sub
        
        Private Sub OngetPrezzoDiVenditaIvatoOperationCompleted(ByVal arg As Object)
            ' No subscriber means the Double result is not delivered anywhere.
            If (Not (Me.getPrezzoDiVenditaIvatoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getPrezzoDiVenditaIvatoCompleted(Me, New getPrezzoDiVenditaIvatoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two Integer identifiers followed by two strings, taglia and colore, are sent as separate
        ''' elements in that order; the Double result is returned unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getDisponibilitaArticolo", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getDisponibilitaArticolo(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDDeposito As Integer, ByVal taglia As String, ByVal colore As String) As Double
            ' Positional pairing again; taglia and colore are both strings, so exchanging them
            ' compiles and sends them under the wrong element names.
            Dim results() As Object = Me.Invoke("getDisponibilitaArticolo", New Object() {chiave, IDAnagrafica, IDDeposito, taglia, colore})
            Return CType(results(0),Double)
        End Function
        
        Public Overloads Sub getDisponibilitaArticoloAsync(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDDeposito As Integer, ByVal taglia As String, ByVal colore As String)
            Me.getDisponibilitaArticoloAsync(chiave, IDAnagrafica, IDDeposito, taglia, colore, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the availability query; the completion reaches getDisponibilitaArticoloCompleted
        ''' handlers with the Double in its results.
        ''' </summary>
        Public Overloads Sub getDisponibilitaArticoloAsync(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDDeposito As Integer, ByVal taglia As String, ByVal colore As String, ByVal userState As Object)
            If (Me.getDisponibilitaArticoloOperationCompleted Is Nothing) Then
                Me.getDisponibilitaArticoloOperationCompleted = AddressOf Me.OngetDisponibilitaArticoloOperationCompleted
            End If
            Me.InvokeAsync("getDisponibilitaArticolo", New Object() {chiave, IDAnagrafica, IDDeposito, taglia, colore}, Me.getDisponibilitaArticoloOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDisponibilitaArticoloOperationCompleted(ByVal arg As Object)
            ' Checked at completion, so late subscribers are still served.
            If (Not (Me.getDisponibilitaArticoloCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDisponibilitaArticoloCompleted(Me, New getDisponibilitaArticoloCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns whatever single string the service sends. Any structure inside that string is
        ''' left to the caller; nothing is parsed here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getCliente", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCliente(ByVal chiave As String, ByVal IDCliente As Integer) As String
            ' Only chiave and IDCliente are sent.
            Dim results() As Object = Me.Invoke("getCliente", New Object() {chiave, IDCliente})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getClienteAsync(ByVal chiave As String, ByVal IDCliente As Integer)
            Me.getClienteAsync(chiave, IDCliente, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern; the string result reaches getClienteCompleted handlers.
        ''' </summary>
        Public Overloads Sub getClienteAsync(ByVal chiave As String, ByVal IDCliente As Integer, ByVal userState As Object)
            If (Me.getClienteOperationCompleted Is Nothing) Then
                Me.getClienteOperationCompleted = AddressOf Me.OngetClienteOperationCompleted
            End If
            Me.InvokeAsync("getCliente", New Object() {chiave, IDCliente}, Me.getClienteOperationCompleted, userState)
        End Sub
        
        Private Sub OngetClienteOperationCompleted(ByVal arg As Object)
            ' Skips building the argument object when no handler is attached.
            If (Not (Me.getClienteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getClienteCompleted(Me, New getClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a parent identifier IDPadre and returns one string; any structure inside it is
        ''' decoded by the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getCategorie", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCategorie(ByVal chiave As String, ByVal IDPadre As Integer) As String
            ' Sends chiave and IDPadre in that order.
            Dim results() As Object = Me.Invoke("getCategorie", New Object() {chiave, IDPadre})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getCategorieAsync(ByVal chiave As String, ByVal IDPadre As Integer)
            Me.getCategorieAsync(chiave, IDPadre, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start for getCategorie, with its own lazily created callback.
        ''' </summary>
        Public Overloads Sub getCategorieAsync(ByVal chiave As String, ByVal IDPadre As Integer, ByVal userState As Object)
            If (Me.getCategorieOperationCompleted Is Nothing) Then
                Me.getCategorieOperationCompleted = AddressOf Me.OngetCategorieOperationCompleted
            End If
            Me.InvokeAsync("getCategorie", New Object() {chiave, IDPadre}, Me.getCategorieOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCategorieOperationCompleted(ByVal arg As Object)
            ' The completion is raised only if getCategorieCompleted has subscribers at this
            ' moment.
            If (Not (Me.getCategorieCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCategorieCompleted(Me, New getCategorieCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes one category identifier and returns one string; any tree shape inside it is
        ''' decoded by the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getAlberoCategorie", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAlberoCategorie(ByVal chiave As String, ByVal IDCategoria As Integer) As String
            ' Two arguments, chiave then IDCategoria.
            Dim results() As Object = Me.Invoke("getAlberoCategorie", New Object() {chiave, IDCategoria})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getAlberoCategorieAsync(ByVal chiave As String, ByVal IDCategoria As Integer)
            Me.getAlberoCategorieAsync(chiave, IDCategoria, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start for getAlberoCategorie; userState rules match getAnagraficheAsync.
        ''' </summary>
        Public Overloads Sub getAlberoCategorieAsync(ByVal chiave As String, ByVal IDCategoria As Integer, ByVal userState As Object)
            If (Me.getAlberoCategorieOperationCompleted Is Nothing) Then
                Me.getAlberoCategorieOperationCompleted = AddressOf Me.OngetAlberoCategorieOperationCompleted
            End If
            Me.InvokeAsync("getAlberoCategorie", New Object() {chiave, IDCategoria}, Me.getAlberoCategorieOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAlberoCategorieOperationCompleted(ByVal arg As Object)
            ' Checks the getAlberoCategorie handler list before building any event arguments.
            If (Not (Me.getAlberoCategorieCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAlberoCategorieCompleted(Me, New getAlberoCategorieCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The whole order travels as the single string argument stringa, so its format is set
        ''' entirely by the caller. The Integer result comes back untouched.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/creaOrdine", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function creaOrdine(ByVal chiave As String, ByVal stringa As String) As Integer
            ' Two items only, chiave then stringa; any change to the order content happens inside
            ' that string, not in this array.
            Dim results() As Object = Me.Invoke("creaOrdine", New Object() {chiave, stringa})
            ' Unboxes the Integer from slot zero.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub creaOrdineAsync(ByVal chiave As String, ByVal stringa As String)
            Me.creaOrdineAsync(chiave, stringa, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking order creation; the Integer arrives in the creaOrdineCompleted event rather
        ''' than as a return value.
        ''' </summary>
        Public Overloads Sub creaOrdineAsync(ByVal chiave As String, ByVal stringa As String, ByVal userState As Object)
            If (Me.creaOrdineOperationCompleted Is Nothing) Then
                Me.creaOrdineOperationCompleted = AddressOf Me.OncreaOrdineOperationCompleted
            End If
            Me.InvokeAsync("creaOrdine", New Object() {chiave, stringa}, Me.creaOrdineOperationCompleted, userState)
        End Sub
        
        Private Sub OncreaOrdineOperationCompleted(ByVal arg As Object)
            ' With no creaOrdineCompleted handler, the returned Integer is discarded.
            If (Not (Me.creaOrdineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent creaOrdineCompleted(Me, New creaOrdineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up a customer identifier from a codiceFiscale string and returns it as an Integer;
        ''' the string is sent exactly as given, with no trimming or case change here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getIDClienteDaCodiceFiscale", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getIDClienteDaCodiceFiscale(ByVal chiave As String, ByVal codiceFiscale As String) As Integer
            ' chiave then codiceFiscale.
            Dim results() As Object = Me.Invoke("getIDClienteDaCodiceFiscale", New Object() {chiave, codiceFiscale})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub getIDClienteDaCodiceFiscaleAsync(ByVal chiave As String, ByVal codiceFiscale As String)
            Me.getIDClienteDaCodiceFiscaleAsync(chiave, codiceFiscale, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start; the Integer arrives through getIDClienteDaCodiceFiscaleCompleted.
        ''' </summary>
        Public Overloads Sub getIDClienteDaCodiceFiscaleAsync(ByVal chiave As String, ByVal codiceFiscale As String, ByVal userState As Object)
            If (Me.getIDClienteDaCodiceFiscaleOperationCompleted Is Nothing) Then
                Me.getIDClienteDaCodiceFiscaleOperationCompleted = AddressOf Me.OngetIDClienteDaCodiceFiscaleOperationCompleted
            End If
            Me.InvokeAsync("getIDClienteDaCodiceFiscale", New Object() {chiave, codiceFiscale}, Me.getIDClienteDaCodiceFiscaleOperationCompleted, userState)
        End Sub
        
        Private Sub OngetIDClienteDaCodiceFiscaleOperationCompleted(ByVal arg As Object)
            ' Same completion gate as the other operations.
            If (Not (Me.getIDClienteDaCodiceFiscaleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getIDClienteDaCodiceFiscaleCompleted(Me, New getIDClienteDaCodiceFiscaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Maps an IDOrdine to an Integer; both values cross the wire as plain integers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getIDClienteDaIDOrdine", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getIDClienteDaIDOrdine(ByVal chiave As String, ByVal IDOrdine As Integer) As Integer
            ' Two Integer-typed positions follow chiave: only IDOrdine here.
            Dim results() As Object = Me.Invoke("getIDClienteDaIDOrdine", New Object() {chiave, IDOrdine})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub getIDClienteDaIDOrdineAsync(ByVal chiave As String, ByVal IDOrdine As Integer)
            Me.getIDClienteDaIDOrdineAsync(chiave, IDOrdine, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start for getIDClienteDaIDOrdine.
        ''' </summary>
        Public Overloads Sub getIDClienteDaIDOrdineAsync(ByVal chiave As String, ByVal IDOrdine As Integer, ByVal userState As Object)
            If (Me.getIDClienteDaIDOrdineOperationCompleted Is Nothing) Then
                Me.getIDClienteDaIDOrdineOperationCompleted = AddressOf Me.OngetIDClienteDaIDOrdineOperationCompleted
            End If
            Me.InvokeAsync("getIDClienteDaIDOrdine", New Object() {chiave, IDOrdine}, Me.getIDClienteDaIDOrdineOperationCompleted, userState)
        End Sub
        
        Private Sub OngetIDClienteDaIDOrdineOperationCompleted(ByVal arg As Object)
            ' Checks the matching event field before raising.
            If (Not (Me.getIDClienteDaIDOrdineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getIDClienteDaIDOrdineCompleted(Me, New getIDClienteDaIDOrdineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes IDCorriere and returns one string; any structure inside it is decoded by the
        ''' caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getDettagliCorriere", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getDettagliCorriere(ByVal chiave As String, ByVal IDCorriere As Integer) As String
            ' chiave then IDCorriere.
            Dim results() As Object = Me.Invoke("getDettagliCorriere", New Object() {chiave, IDCorriere})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getDettagliCorriereAsync(ByVal chiave As String, ByVal IDCorriere As Integer)
            Me.getDettagliCorriereAsync(chiave, IDCorriere, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start for getDettagliCorriere.
        ''' </summary>
        Public Overloads Sub getDettagliCorriereAsync(ByVal chiave As String, ByVal IDCorriere As Integer, ByVal userState As Object)
            If (Me.getDettagliCorriereOperationCompleted Is Nothing) Then
                Me.getDettagliCorriereOperationCompleted = AddressOf Me.OngetDettagliCorriereOperationCompleted
            End If
            Me.InvokeAsync("getDettagliCorriere", New Object() {chiave, IDCorriere}, Me.getDettagliCorriereOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDettagliCorriereOperationCompleted(ByVal arg As Object)
            ' Raised only when handlers exist for getDettagliCorriereCompleted.
            If (Not (Me.getDettagliCorriereCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDettagliCorriereCompleted(Me, New getDettagliCorriereCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends an Integer, a string and two Double values, totNettoOrdine and totPesoOrdine, and
        ''' returns a string rather than a number, so the caller must convert the string if it needs
        ''' a numeric value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getSpesaCorriere", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getSpesaCorriere(ByVal chiave As String, ByVal IDCorriere As Integer, ByVal strNazione As String, ByVal totNettoOrdine As Double, ByVal totPesoOrdine As Double) As String
            ' The two Double arguments can be swapped without a compiler complaint; keep
            ' totNettoOrdine before totPesoOrdine to match the parameter list.
            Dim results() As Object = Me.Invoke("getSpesaCorriere", New Object() {chiave, IDCorriere, strNazione, totNettoOrdine, totPesoOrdine})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getSpesaCorriereAsync(ByVal chiave As String, ByVal IDCorriere As Integer, ByVal strNazione As String, ByVal totNettoOrdine As Double, ByVal totPesoOrdine As Double)
            Me.getSpesaCorriereAsync(chiave, IDCorriere, strNazione, totNettoOrdine, totPesoOrdine, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start for getSpesaCorriere; same five values plus userState.
        ''' </summary>
        Public Overloads Sub getSpesaCorriereAsync(ByVal chiave As String, ByVal IDCorriere As Integer, ByVal strNazione As String, ByVal totNettoOrdine As Double, ByVal totPesoOrdine As Double, ByVal userState As Object)
            If (Me.getSpesaCorriereOperationCompleted Is Nothing) Then
                Me.getSpesaCorriereOperationCompleted = AddressOf Me.OngetSpesaCorriereOperationCompleted
            End If
            Me.InvokeAsync("getSpesaCorriere", New Object() {chiave, IDCorriere, strNazione, totNettoOrdine, totPesoOrdine}, Me.getSpesaCorriereOperationCompleted, userState)
        End Sub
        
        Private Sub OngetSpesaCorriereOperationCompleted(ByVal arg As Object)
            ' Same completion gate as the other operations.
            If (Not (Me.getSpesaCorriereCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getSpesaCorriereCompleted(Me, New getSpesaCorriereCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches one string for IDDocumento; nothing is parsed here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getDocumento", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getDocumento(ByVal chiave As String, ByVal IDDocumento As Integer) As String
            ' chiave then IDDocumento.
            Dim results() As Object = Me.Invoke("getDocumento", New Object() {chiave, IDDocumento})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getDocumentoAsync(ByVal chiave As String, ByVal IDDocumento As Integer)
            Me.getDocumentoAsync(chiave, IDDocumento, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start for getDocumento.
        ''' </summary>
        Public Overloads Sub getDocumentoAsync(ByVal chiave As String, ByVal IDDocumento As Integer, ByVal userState As Object)
            If (Me.getDocumentoOperationCompleted Is Nothing) Then
                Me.getDocumentoOperationCompleted = AddressOf Me.OngetDocumentoOperationCompleted
            End If
            Me.InvokeAsync("getDocumento", New Object() {chiave, IDDocumento}, Me.getDocumentoOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentoOperationCompleted(ByVal arg As Object)
            ' Raised only for current subscribers of getDocumentoCompleted.
            If (Not (Me.getDocumentoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentoCompleted(Me, New getDocumentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a Double from IDAnagrafica and IDCliente.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getIvaArticolo", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getIvaArticolo(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDCliente As Integer) As Double
            ' Three items; the two Integer identifiers must stay in this order.
            Dim results() As Object = Me.Invoke("getIvaArticolo", New Object() {chiave, IDAnagrafica, IDCliente})
            Return CType(results(0),Double)
        End Function
        
        Public Overloads Sub getIvaArticoloAsync(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDCliente As Integer)
            Me.getIvaArticoloAsync(chiave, IDAnagrafica, IDCliente, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start for getIvaArticolo.
        ''' </summary>
        Public Overloads Sub getIvaArticoloAsync(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDCliente As Integer, ByVal userState As Object)
            If (Me.getIvaArticoloOperationCompleted Is Nothing) Then
                Me.getIvaArticoloOperationCompleted = AddressOf Me.OngetIvaArticoloOperationCompleted
            End If
            Me.InvokeAsync("getIvaArticolo", New Object() {chiave, IDAnagrafica, IDCliente}, Me.getIvaArticoloOperationCompleted, userState)
        End Sub
        
        Private Sub OngetIvaArticoloOperationCompleted(ByVal arg As Object)
            ' The Double result is dropped when no handler is attached.
            If (Not (Me.getIvaArticoloCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getIvaArticoloCompleted(Me, New getIvaArticoloCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends filter text, a campoDescrizione string and the Boolean soloIntestazione, and
        ''' returns one string whose content and size depend on those arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getOrdini", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getOrdini(ByVal chiave As String, ByVal filtri As String, ByVal campoDescrizione As String, ByVal soloIntestazione As Boolean) As String
            ' Two strings come first after chiave; keeping filtri before campoDescrizione matters
            ' because both are strings.
            Dim results() As Object = Me.Invoke("getOrdini", New Object() {chiave, filtri, campoDescrizione, soloIntestazione})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getOrdiniAsync(ByVal chiave As String, ByVal filtri As String, ByVal campoDescrizione As String, ByVal soloIntestazione As Boolean)
            Me.getOrdiniAsync(chiave, filtri, campoDescrizione, soloIntestazione, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start for getOrdini.
        ''' </summary>
        Public Overloads Sub getOrdiniAsync(ByVal chiave As String, ByVal filtri As String, ByVal campoDescrizione As String, ByVal soloIntestazione As Boolean, ByVal userState As Object)
            If (Me.getOrdiniOperationCompleted Is Nothing) Then
                Me.getOrdiniOperationCompleted = AddressOf Me.OngetOrdiniOperationCompleted
            End If
            Me.InvokeAsync("getOrdini", New Object() {chiave, filtri, campoDescrizione, soloIntestazione}, Me.getOrdiniOperationCompleted, userState)
        End Sub
        
        Private Sub OngetOrdiniOperationCompleted(ByVal arg As Object)
            ' Checks the getOrdini handler list first.
            If (Not (Me.getOrdiniCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getOrdiniCompleted(Me, New getOrdiniCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same five inputs as getPrezzoDiVenditaIvato, but the result comes back as a string
        ''' rather than a Double.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getPrezziAnagrafica", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getPrezziAnagrafica(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDCliente As Integer, ByVal IDListino As Integer, ByVal usaListinoCliente As Boolean) As String
            ' The order matches getPrezzoDiVenditaIvato's array, so the two calls receive the same
            ' identifiers.
            Dim results() As Object = Me.Invoke("getPrezziAnagrafica", New Object() {chiave, IDAnagrafica, IDCliente, IDListino, usaListinoCliente})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getPrezziAnagraficaAsync(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDCliente As Integer, ByVal IDListino As Integer, ByVal usaListinoCliente As Boolean)
            Me.getPrezziAnagraficaAsync(chiave, IDAnagrafica, IDCliente, IDListino, usaListinoCliente, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start for getPrezziAnagrafica.
        ''' </summary>
        Public Overloads Sub getPrezziAnagraficaAsync(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDCliente As Integer, ByVal IDListino As Integer, ByVal usaListinoCliente As Boolean, ByVal userState As Object)
            If (Me.getPrezziAnagraficaOperationCompleted Is Nothing) Then
                Me.getPrezziAnagraficaOperationCompleted = AddressOf Me.OngetPrezziAnagraficaOperationCompleted
            End If
            Me.InvokeAsync("getPrezziAnagrafica", New Object() {chiave, IDAnagrafica, IDCliente, IDListino, usaListinoCliente}, Me.getPrezziAnagraficaOperationCompleted, userState)
        End Sub
        
        Private Sub OngetPrezziAnagraficaOperationCompleted(ByVal arg As Object)
            ' Same completion gate.
            If (Not (Me.getPrezziAnagraficaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getPrezziAnagraficaCompleted(Me, New getPrezziAnagraficaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a Double for one customer identifier.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getIvaPredefinita", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getIvaPredefinita(ByVal chiave As String, ByVal IDCliente As Integer) As Double
            ' chiave then IDCliente.
            Dim results() As Object = Me.Invoke("getIvaPredefinita", New Object() {chiave, IDCliente})
            Return CType(results(0),Double)
        End Function
        
        Public Overloads Sub getIvaPredefinitaAsync(ByVal chiave As String, ByVal IDCliente As Integer)
            Me.getIvaPredefinitaAsync(chiave, IDCliente, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start for getIvaPredefinita.
        ''' </summary>
        Public Overloads Sub getIvaPredefinitaAsync(ByVal chiave As String, ByVal IDCliente As Integer, ByVal userState As Object)
            If (Me.getIvaPredefinitaOperationCompleted Is Nothing) Then
                Me.getIvaPredefinitaOperationCompleted = AddressOf Me.OngetIvaPredefinitaOperationCompleted
            End If
            Me.InvokeAsync("getIvaPredefinita", New Object() {chiave, IDCliente}, Me.getIvaPredefinitaOperationCompleted, userState)
        End Sub
        
        Private Sub OngetIvaPredefinitaOperationCompleted(ByVal arg As Object)
            ' Raised only when handlers exist.
            If (Not (Me.getIvaPredefinitaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getIvaPredefinitaCompleted(Me, New getIvaPredefinitaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Largest operation: 75 parameters, sent as the InsertAnagraficaV2 wire operation,
        ''' returning the Integer from InsertAnagraficaV2Result. It differs from the next overload
        ''' only by the trailing strPrezzi string, which is how callers select V2. codiciAggiuntivi
        ''' and seriali are arrays and serialize as nested element lists; bmanShopDataInserimento is
        ''' a Date and is written as xs:dateTime.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/InsertAnagraficaV2", RequestElementName:="InsertAnagraficaV2", RequestNamespace:="http://cloud.bman.it/", ResponseElementName:="InsertAnagraficaV2Response", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertAnagrafica(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal codice As String, ByVal tipoArt As Integer, ByVal codiciAggiuntivi() As String, ByVal opzionale1 As String, ByVal opzionale2 As String, ByVal opzionale3 As String, ByVal opzionale4 As String, ByVal opzionale5 As String, ByVal opzionale6 As String, ByVal opzionale7 As String, ByVal opzionale8 As String, ByVal opzionale9 As String, ByVal opzionale10 As String, ByVal opzionale11 As String, ByVal opzionale12 As String, ByVal opzionale13 As String, ByVal opzionale14 As String, ByVal opzionale15 As String, ByVal opzionale16 As String, ByVal opzionale17 As String, ByVal opzionale18 As String, ByVal opzionale19 As String, ByVal opzionale20 As String, ByVal opzionale21 As String, ByVal opzionale22 As String, ByVal opzionale23 As String, ByVal opzionale24 As String, ByVal opzionale25 As String, ByVal strCategoria1 As String, ByVal strCategoria2 As String, ByVal strCategoria3 As String, ByVal strCategoria4 As String, ByVal strCategoria5 As String, ByVal strCategoria6 As String, ByVal strCategoria7 As String, ByVal strCategoria8 As String, ByVal strCategoria9 As String, ByVal strCategoria10 As String, ByVal attributo As String, ByVal altezza As Double, ByVal larghezza As Double, ByVal profondita As Double, ByVal peso As Double, ByVal durata As Integer, ByVal rinnovo As Boolean, ByVal prza As Double, ByVal przb As Double, ByVal przc As Double, ByVal iva As String, ByVal punti As Double, ByVal categoriaSconto As String, ByVal categoriaProvv As String, ByVal qt As Double, ByVal sottoscorta As Double, ByVal riordino As Double, ByVal arrTaglie As String, ByVal arrColori As String, ByVal codiciTC As String, ByVal qtTc As String, ByVal sottoscortaTC As String, ByVal riordinoTC As String, ByVal venditaTouch As Boolean, ByVal raggruppamentoTouch As String, ByVal contoAcquisto As String, ByVal contoVendita As String, ByVal ecommerce As Boolean, ByVal descrizioneHtml As String, ByVal bmanShop As Boolean, ByVal bmanShopInEvidenza As Boolean, ByVal bmanShopDataInserimento As Date, ByVal seriali() As String, ByVal strPrezzi As String) As <System.Xml.Serialization.XmlElementAttribute("InsertAnagraficaV2Result")> Integer
            ' The array must mirror the parameter list item for item. With dozens of adjacent
            ' strings, a transposed pair compiles and runs but places values under the wrong
            ' element names. No MessageName is set, so Invoke looks this overload up as
            ' InsertAnagrafica.
            Dim results() As Object = Me.Invoke("InsertAnagrafica", New Object() {chiave, deposito, IDDeposito, codice, tipoArt, codiciAggiuntivi, opzionale1, opzionale2, opzionale3, opzionale4, opzionale5, opzionale6, opzionale7, opzionale8, opzionale9, opzionale10, opzionale11, opzionale12, opzionale13, opzionale14, opzionale15, opzionale16, opzionale17, opzionale18, opzionale19, opzionale20, opzionale21, opzionale22, opzionale23, opzionale24, opzionale25, strCategoria1, strCategoria2, strCategoria3, strCategoria4, strCategoria5, strCategoria6, strCategoria7, strCategoria8, strCategoria9, strCategoria10, attributo, altezza, larghezza, profondita, peso, durata, rinnovo, prza, przb, przc, iva, punti, categoriaSconto, categoriaProvv, qt, sottoscorta, riordino, arrTaglie, arrColori, codiciTC, qtTc, sottoscortaTC, riordinoTC, venditaTouch, raggruppamentoTouch, contoAcquisto, contoVendita, ecommerce, descrizioneHtml, bmanShop, bmanShopInEvidenza, bmanShopDataInserimento, seriali, strPrezzi})
            ' Unboxes the Integer read from InsertAnagraficaV2Result.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards all 75 values plus a Nothing userState to the full overload.
        ''' </summary>
        Public Overloads Sub InsertAnagraficaAsync(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal codice As String, ByVal tipoArt As Integer, ByVal codiciAggiuntivi() As String, ByVal opzionale1 As String, ByVal opzionale2 As String, ByVal opzionale3 As String, ByVal opzionale4 As String, ByVal opzionale5 As String, ByVal opzionale6 As String, ByVal opzionale7 As String, ByVal opzionale8 As String, ByVal opzionale9 As String, ByVal opzionale10 As String, ByVal opzionale11 As String, ByVal opzionale12 As String, ByVal opzionale13 As String, ByVal opzionale14 As String, ByVal opzionale15 As String, ByVal opzionale16 As String, ByVal opzionale17 As String, ByVal opzionale18 As String, ByVal opzionale19 As String, ByVal opzionale20 As String, ByVal opzionale21 As String, ByVal opzionale22 As String, ByVal opzionale23 As String, ByVal opzionale24 As String, ByVal opzionale25 As String, ByVal strCategoria1 As String, ByVal strCategoria2 As String, ByVal strCategoria3 As String, ByVal strCategoria4 As String, ByVal strCategoria5 As String, ByVal strCategoria6 As String, ByVal strCategoria7 As String, ByVal strCategoria8 As String, ByVal strCategoria9 As String, ByVal strCategoria10 As String, ByVal attributo As String, ByVal altezza As Double, ByVal larghezza As Double, ByVal profondita As Double, ByVal peso As Double, ByVal durata As Integer, ByVal rinnovo As Boolean, ByVal prza As Double, ByVal przb As Double, ByVal przc As Double, ByVal iva As String, ByVal punti As Double, ByVal categoriaSconto As String, ByVal categoriaProvv As String, ByVal qt As Double, ByVal sottoscorta As Double, ByVal riordino As Double, ByVal arrTaglie As String, ByVal arrColori As String, ByVal codiciTC As String, ByVal qtTc As String, ByVal sottoscortaTC As String, ByVal riordinoTC As String, ByVal venditaTouch As Boolean, ByVal raggruppamentoTouch As String, ByVal contoAcquisto As String, ByVal contoVendita As String, ByVal ecommerce As Boolean, ByVal descrizioneHtml As String, ByVal bmanShop As Boolean, ByVal bmanShopInEvidenza As Boolean, ByVal bmanShopDataInserimento As Date, ByVal seriali() As String, ByVal strPrezzi As String)
            Me.InsertAnagraficaAsync(chiave, deposito, IDDeposito, codice, tipoArt, codiciAggiuntivi, opzionale1, opzionale2, opzionale3, opzionale4, opzionale5, opzionale6, opzionale7, opzionale8, opzionale9, opzionale10, opzionale11, opzionale12, opzionale13, opzionale14, opzionale15, opzionale16, opzionale17, opzionale18, opzionale19, opzionale20, opzionale21, opzionale22, opzionale23, opzionale24, opzionale25, strCategoria1, strCategoria2, strCategoria3, strCategoria4, strCategoria5, strCategoria6, strCategoria7, strCategoria8, strCategoria9, strCategoria10, attributo, altezza, larghezza, profondita, peso, durata, rinnovo, prza, przb, przc, iva, punti, categoriaSconto, categoriaProvv, qt, sottoscorta, riordino, arrTaglie, arrColori, codiciTC, qtTc, sottoscortaTC, riordinoTC, venditaTouch, raggruppamentoTouch, contoAcquisto, contoVendita, ecommerce, descrizioneHtml, bmanShop, bmanShopInEvidenza, bmanShopDataInserimento, seriali, strPrezzi, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start for the V2 insert. The array built below must stay identical to the
        ''' one in the blocking overload, or the two paths would send different requests.
        ''' </summary>
        Public Overloads Sub InsertAnagraficaAsync(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal codice As String, ByVal tipoArt As Integer, ByVal codiciAggiuntivi() As String, ByVal opzionale1 As String, ByVal opzionale2 As String, ByVal opzionale3 As String, ByVal opzionale4 As String, ByVal opzionale5 As String, ByVal opzionale6 As String, ByVal opzionale7 As String, ByVal opzionale8 As String, ByVal opzionale9 As String, ByVal opzionale10 As String, ByVal opzionale11 As String, ByVal opzionale12 As String, ByVal opzionale13 As String, ByVal opzionale14 As String, ByVal opzionale15 As String, ByVal opzionale16 As String, ByVal opzionale17 As String, ByVal opzionale18 As String, ByVal opzionale19 As String, ByVal opzionale20 As String, ByVal opzionale21 As String, ByVal opzionale22 As String, ByVal opzionale23 As String, ByVal opzionale24 As String, ByVal opzionale25 As String, ByVal strCategoria1 As String, ByVal strCategoria2 As String, ByVal strCategoria3 As String, ByVal strCategoria4 As String, ByVal strCategoria5 As String, ByVal strCategoria6 As String, ByVal strCategoria7 As String, ByVal strCategoria8 As String, ByVal strCategoria9 As String, ByVal strCategoria10 As String, ByVal attributo As String, ByVal altezza As Double, ByVal larghezza As Double, ByVal profondita As Double, ByVal peso As Double, ByVal durata As Integer, ByVal rinnovo As Boolean, ByVal prza As Double, ByVal przb As Double, ByVal przc As Double, ByVal iva As String, ByVal punti As Double, ByVal categoriaSconto As String, ByVal categoriaProvv As String, ByVal qt As Double, ByVal sottoscorta As Double, ByVal riordino As Double, ByVal arrTaglie As String, ByVal arrColori As String, ByVal codiciTC As String, ByVal qtTc As String, ByVal sottoscortaTC As String, ByVal riordinoTC As String, ByVal venditaTouch As Boolean, ByVal raggruppamentoTouch As String, ByVal contoAcquisto As String, ByVal contoVendita As String, ByVal ecommerce As Boolean, ByVal descrizioneHtml As String, ByVal bmanShop As Boolean, ByVal bmanShopInEvidenza As Boolean, ByVal bmanShopDataInserimento As Date, ByVal seriali() As String, ByVal strPrezzi As String, ByVal userState As Object)
            If (Me.InsertAnagraficaOperationCompleted Is Nothing) Then
                Me.InsertAnagraficaOperationCompleted = AddressOf Me.OnInsertAnagraficaOperationCompleted
            End If
            ' Uses the name InsertAnagrafica, so it reaches the same V2 metadata as the blocking
            ' call.
            Me.InvokeAsync("InsertAnagrafica", New Object() {chiave, deposito, IDDeposito, codice, tipoArt, codiciAggiuntivi, opzionale1, opzionale2, opzionale3, opzionale4, opzionale5, opzionale6, opzionale7, opzionale8, opzionale9, opzionale10, opzionale11, opzionale12, opzionale13, opzionale14, opzionale15, opzionale16, opzionale17, opzionale18, opzionale19, opzionale20, opzionale21, opzionale22, opzionale23, opzionale24, opzionale25, strCategoria1, strCategoria2, strCategoria3, strCategoria4, strCategoria5, strCategoria6, strCategoria7, strCategoria8, strCategoria9, strCategoria10, attributo, altezza, larghezza, profondita, peso, durata, rinnovo, prza, przb, przc, iva, punti, categoriaSconto, categoriaProvv, qt, sottoscorta, riordino, arrTaglie, arrColori, codiciTC, qtTc, sottoscortaTC, riordinoTC, venditaTouch, raggruppamentoTouch, contoAcquisto, contoVendita, ecommerce, descrizioneHtml, bmanShop, bmanShopInEvidenza, bmanShopDataInserimento, seriali, strPrezzi}, Me.InsertAnagraficaOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertAnagraficaOperationCompleted(ByVal arg As Object)
            ' The Integer result is discarded when no InsertAnagraficaCompleted handler is
            ' attached.
            If (Not (Me.InsertAnagraficaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsertAnagraficaCompleted(Me, New InsertAnagraficaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same .NET name, told apart by MessageName InsertAnagrafica1 and by the missing
        ''' strPrezzi. It maps to the plain InsertAnagrafica wire operation with
        ''' InsertAnagraficaResult as the result element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/InsertAnagrafica", RequestElementName:="InsertAnagrafica", RequestNamespace:="http://cloud.bman.it/", ResponseElementName:="InsertAnagraficaResponse", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.WebMethodAttribute(MessageName:="InsertAnagrafica1")>  _
        Public Function InsertAnagrafica(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal codice As String, ByVal tipoArt As Integer, ByVal codiciAggiuntivi() As String, ByVal opzionale1 As String, ByVal opzionale2 As String, ByVal opzionale3 As String, ByVal opzionale4 As String, ByVal opzionale5 As String, ByVal opzionale6 As String, ByVal opzionale7 As String, ByVal opzionale8 As String, ByVal opzionale9 As String, ByVal opzionale10 As String, ByVal opzionale11 As String, ByVal opzionale12 As String, ByVal opzionale13 As String, ByVal opzionale14 As String, ByVal opzionale15 As String, ByVal opzionale16 As String, ByVal opzionale17 As String, ByVal opzionale18 As String, ByVal opzionale19 As String, ByVal opzionale20 As String, ByVal opzionale21 As String, ByVal opzionale22 As String, ByVal opzionale23 As String, ByVal opzionale24 As String, ByVal opzionale25 As String, ByVal strCategoria1 As String, ByVal strCategoria2 As String, ByVal strCategoria3 As String, ByVal strCategoria4 As String, ByVal strCategoria5 As String, ByVal strCategoria6 As String, ByVal strCategoria7 As String, ByVal strCategoria8 As String, ByVal strCategoria9 As String, ByVal strCategoria10 As String, ByVal attributo As String, ByVal altezza As Double, ByVal larghezza As Double, ByVal profondita As Double, ByVal peso As Double, ByVal durata As Integer, ByVal rinnovo As Boolean, ByVal prza As Double, ByVal przb As Double, ByVal przc As Double, ByVal iva As String, ByVal punti As Double, ByVal categoriaSconto As String, ByVal categoriaProvv As String, ByVal qt As Double, ByVal sottoscorta As Double, ByVal riordino As Double, ByVal arrTaglie As String, ByVal arrColori As String, ByVal codiciTC As String, ByVal qtTc As String, ByVal sottoscortaTC As String, ByVal riordinoTC As String, ByVal venditaTouch As Boolean, ByVal raggruppamentoTouch As String, ByVal contoAcquisto As String, ByVal contoVendita As String, ByVal ecommerce As Boolean, ByVal descrizioneHtml As String, ByVal bmanShop As Boolean, ByVal bmanShopInEvidenza As Boolean, ByVal bmanShopDataInserimento As Date, ByVal seriali() As String) As <System.Xml.Serialization.XmlElementAttribute("InsertAnagraficaResult")> Integer
            ' Must use InsertAnagrafica1. The plain name would resolve to the V2 overload, whose
            ' metadata expects 75 values against these 74.
            Dim results() As Object = Me.Invoke("InsertAnagrafica1", New Object() {chiave, deposito, IDDeposito, codice, tipoArt, codiciAggiuntivi, opzionale1, opzionale2, opzionale3, opzionale4, opzionale5, opzionale6, opzionale7, opzionale8, opzionale9, opzionale10, opzionale11, opzionale12, opzionale13, opzionale14, opzionale15, opzionale16, opzionale17, opzionale18, opzionale19, opzionale20, opzionale21, opzionale22, opzionale23, opzionale24, opzionale25, strCategoria1, strCategoria2, strCategoria3, strCategoria4, strCategoria5, strCategoria6, strCategoria7, strCategoria8, strCategoria9, strCategoria10, attributo, altezza, larghezza, profondita, peso, durata, rinnovo, prza, przb, przc, iva, punti, categoriaSconto, categoriaProvv, qt, sottoscorta, riordino, arrTaglie, arrColori, codiciTC, qtTc, sottoscortaTC, riordinoTC, venditaTouch, raggruppamentoTouch, contoAcquisto, contoVendita, ecommerce, descrizioneHtml, bmanShop, bmanShopInEvidenza, bmanShopDataInserimento, seriali})
            ' Unboxes the Integer read from InsertAnagraficaResult.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub InsertAnagrafica1Async(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal codice As String, ByVal tipoArt As Integer, ByVal codiciAggiuntivi() As String, ByVal opzionale1 As String, ByVal opzionale2 As String, ByVal opzionale3 As String, ByVal opzionale4 As String, ByVal opzionale5 As String, ByVal opzionale6 As String, ByVal opzionale7 As String, ByVal opzionale8 As String, ByVal opzionale9 As String, ByVal opzionale10 As String, ByVal opzionale11 As String, ByVal opzionale12 As String, ByVal opzionale13 As String, ByVal opzionale14 As String, ByVal opzionale15 As String, ByVal opzionale16 As String, ByVal opzionale17 As String, ByVal opzionale18 As String, ByVal opzionale19 As String, ByVal opzionale20 As String, ByVal opzionale21 As String, ByVal opzionale22 As String, ByVal opzionale23 As String, ByVal opzionale24 As String, ByVal opzionale25 As String, ByVal strCategoria1 As String, ByVal strCategoria2 As String, ByVal strCategoria3 As String, ByVal strCategoria4 As String, ByVal strCategoria5 As String, ByVal strCategoria6 As String, ByVal strCategoria7 As String, ByVal strCategoria8 As String, ByVal strCategoria9 As String, ByVal strCategoria10 As String, ByVal attributo As String, ByVal altezza As Double, ByVal larghezza As Double, ByVal profondita As Double, ByVal peso As Double, ByVal durata As Integer, ByVal rinnovo As Boolean, ByVal prza As Double, ByVal przb As Double, ByVal przc As Double, ByVal iva As String, ByVal punti As Double, ByVal categoriaSconto As String, ByVal categoriaProvv As String, ByVal qt As Double, ByVal sottoscorta As Double, ByVal riordino As Double, ByVal arrTaglie As String, ByVal arrColori As String, ByVal codiciTC As String, ByVal qtTc As String, ByVal sottoscortaTC As String, ByVal riordinoTC As String, ByVal venditaTouch As Boolean, ByVal raggruppamentoTouch As String, ByVal contoAcquisto As String, ByVal contoVendita As String, ByVal ecommerce As Boolean, ByVal descrizioneHtml As String, ByVal bmanShop As Boolean, ByVal bmanShopInEvidenza As Boolean, ByVal bmanShopDataInserimento As Date, ByVal seriali() As String)
            ' Forwards the 74 values and a Nothing userState.
            Me.InsertAnagrafica1Async(chiave, deposito, IDDeposito, codice, tipoArt, codiciAggiuntivi, opzionale1, opzionale2, opzionale3, opzionale4, opzionale5, opzionale6, opzionale7, opzionale8, opzionale9, opzionale10, opzionale11, opzionale12, opzionale13, opzionale14, opzionale15, opzionale16, opzionale17, opzionale18, opzionale19, opzionale20, opzionale21, opzionale22, opzionale23, opzionale24, opzionale25, strCategoria1, strCategoria2, strCategoria3, strCategoria4, strCategoria5, strCategoria6, strCategoria7, strCategoria8, strCategoria9, strCategoria10, attributo, altezza, larghezza, profondita, peso, durata, rinnovo, prza, przb, przc, iva, punti, categoriaSconto, categoriaProvv, qt, sottoscorta, riordino, arrTaglie, arrColori, codiciTC, qtTc, sottoscortaTC, riordinoTC, venditaTouch, raggruppamentoTouch, contoAcquisto, contoVendita, ecommerce, descrizioneHtml, bmanShop, bmanShopInEvidenza, bmanShopDataInserimento, seriali, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start for the older insert; its completion goes to
        ''' InsertAnagrafica1Completed, not InsertAnagraficaCompleted.
        ''' </summary>
        Public Overloads Sub InsertAnagrafica1Async(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal codice As String, ByVal tipoArt As Integer, ByVal codiciAggiuntivi() As String, ByVal opzionale1 As String, ByVal opzionale2 As String, ByVal opzionale3 As String, ByVal opzionale4 As String, ByVal opzionale5 As String, ByVal opzionale6 As String, ByVal opzionale7 As String, ByVal opzionale8 As String, ByVal opzionale9 As String, ByVal opzionale10 As String, ByVal opzionale11 As String, ByVal opzionale12 As String, ByVal opzionale13 As String, ByVal opzionale14 As String, ByVal opzionale15 As String, ByVal opzionale16 As String, ByVal opzionale17 As String, ByVal opzionale18 As String, ByVal opzionale19 As String, ByVal opzionale20 As String, ByVal opzionale21 As String, ByVal opzionale22 As String, ByVal opzionale23 As String, ByVal opzionale24 As String, ByVal opzionale25 As String, ByVal strCategoria1 As String, ByVal strCategoria2 As String, ByVal strCategoria3 As String, ByVal strCategoria4 As String, ByVal strCategoria5 As String, ByVal strCategoria6 As String, ByVal strCategoria7 As String, ByVal strCategoria8 As String, ByVal strCategoria9 As String, ByVal strCategoria10 As String, ByVal attributo As String, ByVal altezza As Double, ByVal larghezza As Double, ByVal profondita As Double, ByVal peso As Double, ByVal durata As Integer, ByVal rinnovo As Boolean, ByVal prza As Double, ByVal przb As Double, ByVal przc As Double, ByVal iva As String, ByVal punti As Double, ByVal categoriaSconto As String, ByVal categoriaProvv As String, ByVal qt As Double, ByVal sottoscorta As Double, ByVal riordino As Double, ByVal arrTaglie As String, ByVal arrColori As String, ByVal codiciTC As String, ByVal qtTc As String, ByVal sottoscortaTC As String, ByVal riordinoTC As String, ByVal venditaTouch As Boolean, ByVal raggruppamentoTouch As String, ByVal contoAcquisto As String, ByVal contoVendita As String, ByVal ecommerce As Boolean, ByVal descrizioneHtml As String, ByVal bmanShop As Boolean, ByVal bmanShopInEvidenza As Boolean, ByVal bmanShopDataInserimento As Date, ByVal seriali() As String, ByVal userState As Object)
            If (Me.InsertAnagrafica1OperationCompleted Is Nothing) Then
                Me.InsertAnagrafica1OperationCompleted = AddressOf Me.OnInsertAnagrafica1OperationCompleted
            End If
            ' Same 74-item array as the blocking overload, under the InsertAnagrafica1 name.
            Me.InvokeAsync("InsertAnagrafica1", New Object() {chiave, deposito, IDDeposito, codice, tipoArt, codiciAggiuntivi, opzionale1, opzionale2, opzionale3, opzionale4, opzionale5, opzionale6, opzionale7, opzionale8, opzionale9, opzionale10, opzionale11, opzionale12, opzionale13, opzionale14, opzionale15, opzionale16, opzionale17, opzionale18, opzionale19, opzionale20, opzionale21, opzionale22, opzionale23, opzionale24, opzionale25, strCategoria1, strCategoria2, strCategoria3, strCategoria4, strCategoria5, strCategoria6, strCategoria7, strCategoria8, strCategoria9, strCategoria10, attributo, altezza, larghezza, profondita, peso, durata, rinnovo, prza, przb, przc, iva, punti, categoriaSconto, categoriaProvv, qt, sottoscorta, riordino, arrTaglie, arrColori, codiciTC, qtTc, sottoscortaTC, riordinoTC, venditaTouch, raggruppamentoTouch, contoAcquisto, contoVendita, ecommerce, descrizioneHtml, bmanShop, bmanShopInEvidenza, bmanShopDataInserimento, seriali}, Me.InsertAnagrafica1OperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertAnagrafica1OperationCompleted(ByVal arg As Object)
            ' Checks the InsertAnagrafica1 handler list.
            If (Not (Me.InsertAnagrafica1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsertAnagrafica1Completed(Me, New InsertAnagrafica1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fifty parameters describing one contact, returning an Integer. dataNascita and
        ''' dataRegistrazioneCard are strings, so whatever text the caller supplies is sent without
        ''' date formatting. The final Boolean ignoraErroreDuplicato is sent like any other value;
        ''' no duplicate check happens on the client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/InsertContatto", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertContatto(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal tipoContatto As Integer, ByVal ragioneSociale As String, ByVal nome As String, ByVal cognome As String, ByVal prefissoPartitaIva As String, ByVal partitaIva As String, ByVal codiceFiscale As String, ByVal dataNascita As String, ByVal sesso As String, ByVal indirizzo As String, ByVal civico As String, ByVal cap As String, ByVal comune As String, ByVal provincia As String, ByVal nazione As String, ByVal pec As String, ByVal email1 As String, ByVal email2 As String, ByVal prefisso1 As String, ByVal telefono1 As String, ByVal prefisso2 As String, ByVal telefono2 As String, ByVal prefissoCell As String, ByVal cellulare As String, ByVal url As String, ByVal note As String, ByVal banca As String, ByVal iban As String, ByVal bicswift As String, ByVal listinoSconto As String, ByVal gruppoScadenza As String, ByVal ivaPredefinita As String, ByVal ritenutaPredefinita As String, ByVal contoPredefinito As String, ByVal pubblicaAmministrazione As Boolean, ByVal indicePA As String, ByVal fatturazioneElettrPrivati As Boolean, ByVal codiceFatturazioneElettrPrivati As String, ByVal splitPayment As Boolean, ByVal userArea As Boolean, ByVal profiloUserArea As String, ByVal card As String, ByVal dataRegistrazioneCard As String, ByVal consenso1 As Boolean, ByVal consenso2 As Boolean, ByVal gruppoDiContatti As String, ByVal ignoraErroreDuplicato As Boolean) As Integer
            ' Inside this method, url refers to the parameter, not the Url property. VB names are
            ' case-insensitive and the parameter hides the member, so code added here that needs
            ' the endpoint must write Me.Url.
            Dim results() As Object = Me.Invoke("InsertContatto", New Object() {chiave, deposito, IDDeposito, tipoContatto, ragioneSociale, nome, cognome, prefissoPartitaIva, partitaIva, codiceFiscale, dataNascita, sesso, indirizzo, civico, cap, comune, provincia, nazione, pec, email1, email2, prefisso1, telefono1, prefisso2, telefono2, prefissoCell, cellulare, url, note, banca, iban, bicswift, listinoSconto, gruppoScadenza, ivaPredefinita, ritenutaPredefinita, contoPredefinito, pubblicaAmministrazione, indicePA, fatturazioneElettrPrivati, codiceFatturazioneElettrPrivati, splitPayment, userArea, profiloUserArea, card, dataRegistrazioneCard, consenso1, consenso2, gruppoDiContatti, ignoraErroreDuplicato})
            ' Unboxes the Integer from slot zero.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub InsertContattoAsync(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal tipoContatto As Integer, ByVal ragioneSociale As String, ByVal nome As String, ByVal cognome As String, ByVal prefissoPartitaIva As String, ByVal partitaIva As String, ByVal codiceFiscale As String, ByVal dataNascita As String, ByVal sesso As String, ByVal indirizzo As String, ByVal civico As String, ByVal cap As String, ByVal comune As String, ByVal provincia As String, ByVal nazione As String, ByVal pec As String, ByVal email1 As String, ByVal email2 As String, ByVal prefisso1 As String, ByVal telefono1 As String, ByVal prefisso2 As String, ByVal telefono2 As String, ByVal prefissoCell As String, ByVal cellulare As String, ByVal url As String, ByVal note As String, ByVal banca As String, ByVal iban As String, ByVal bicswift As String, ByVal listinoSconto As String, ByVal gruppoScadenza As String, ByVal ivaPredefinita As String, ByVal ritenutaPredefinita As String, ByVal contoPredefinito As String, ByVal pubblicaAmministrazione As Boolean, ByVal indicePA As String, ByVal fatturazioneElettrPrivati As Boolean, ByVal codiceFatturazioneElettrPrivati As String, ByVal splitPayment As Boolean, ByVal userArea As Boolean, ByVal profiloUserArea As String, ByVal card As String, ByVal dataRegistrazioneCard As String, ByVal consenso1 As Boolean, ByVal consenso2 As Boolean, ByVal gruppoDiContatti As String, ByVal ignoraErroreDuplicato As Boolean)
            ' Forwards all fifty values with a Nothing userState.
            Me.InsertContattoAsync(chiave, deposito, IDDeposito, tipoContatto, ragioneSociale, nome, cognome, prefissoPartitaIva, partitaIva, codiceFiscale, dataNascita, sesso, indirizzo, civico, cap, comune, provincia, nazione, pec, email1, email2, prefisso1, telefono1, prefisso2, telefono2, prefissoCell, cellulare, url, note, banca, iban, bicswift, listinoSconto, gruppoScadenza, ivaPredefinita, ritenutaPredefinita, contoPredefinito, pubblicaAmministrazione, indicePA, fatturazioneElettrPrivati, codiceFatturazioneElettrPrivati, splitPayment, userArea, profiloUserArea, card, dataRegistrazioneCard, consenso1, consenso2, gruppoDiContatti, ignoraErroreDuplicato, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start for InsertContatto; the same url-parameter shadowing applies here.
        ''' </summary>
        Public Overloads Sub InsertContattoAsync(ByVal chiave As String, ByVal deposito As String, ByVal IDDeposito As Integer, ByVal tipoContatto As Integer, ByVal ragioneSociale As String, ByVal nome As String, ByVal cognome As String, ByVal prefissoPartitaIva As String, ByVal partitaIva As String, ByVal codiceFiscale As String, ByVal dataNascita As String, ByVal sesso As String, ByVal indirizzo As String, ByVal civico As String, ByVal cap As String, ByVal comune As String, ByVal provincia As String, ByVal nazione As String, ByVal pec As String, ByVal email1 As String, ByVal email2 As String, ByVal prefisso1 As String, ByVal telefono1 As String, ByVal prefisso2 As String, ByVal telefono2 As String, ByVal prefissoCell As String, ByVal cellulare As String, ByVal url As String, ByVal note As String, ByVal banca As String, ByVal iban As String, ByVal bicswift As String, ByVal listinoSconto As String, ByVal gruppoScadenza As String, ByVal ivaPredefinita As String, ByVal ritenutaPredefinita As String, ByVal contoPredefinito As String, ByVal pubblicaAmministrazione As Boolean, ByVal indicePA As String, ByVal fatturazioneElettrPrivati As Boolean, ByVal codiceFatturazioneElettrPrivati As String, ByVal splitPayment As Boolean, ByVal userArea As Boolean, ByVal profiloUserArea As String, ByVal card As String, ByVal dataRegistrazioneCard As String, ByVal consenso1 As Boolean, ByVal consenso2 As Boolean, ByVal gruppoDiContatti As String, ByVal ignoraErroreDuplicato As Boolean, ByVal userState As Object)
            If (Me.InsertContattoOperationCompleted Is Nothing) Then
                Me.InsertContattoOperationCompleted = AddressOf Me.OnInsertContattoOperationCompleted
            End If
            ' The array must stay identical to the one in the blocking call.
            Me.InvokeAsync("InsertContatto", New Object() {chiave, deposito, IDDeposito, tipoContatto, ragioneSociale, nome, cognome, prefissoPartitaIva, partitaIva, codiceFiscale, dataNascita, sesso, indirizzo, civico, cap, comune, provincia, nazione, pec, email1, email2, prefisso1, telefono1, prefisso2, telefono2, prefissoCell, cellulare, url, note, banca, iban, bicswift, listinoSconto, gruppoScadenza, ivaPredefinita, ritenutaPredefinita, contoPredefinito, pubblicaAmministrazione, indicePA, fatturazioneElettrPrivati, codiceFatturazioneElettrPrivati, splitPayment, userArea, profiloUserArea, card, dataRegistrazioneCard, consenso1, consenso2, gruppoDiContatti, ignoraErroreDuplicato}, Me.InsertContattoOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertContattoOperationCompleted(ByVal arg As Object)
            ' Same completion gate.
            If (Not (Me.InsertContattoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsertContattoCompleted(Me, New InsertContattoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Declared to return Object, so the caller gets whatever the serializer builds for an
        ''' untyped result and must check its runtime type before using it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/InsertUpdateIva", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertUpdateIva(ByVal chiave As String, ByVal codice As String, ByVal aliquota As Double, ByVal descrBreve As String, ByVal descrLunga As String, ByVal percDetraibile As Double, ByVal reparto As Integer, ByVal predefinita As Boolean) As Object
            ' Eight items; aliquota and percDetraibile are both Double, so their order must match
            ' the signature.
            Dim results() As Object = Me.Invoke("InsertUpdateIva", New Object() {chiave, codice, aliquota, descrBreve, descrLunga, percDetraibile, reparto, predefinita})
            ' The cast to Object changes nothing; slot zero is passed back as is.
            Return CType(results(0),Object)
        End Function
        
        Public Overloads Sub InsertUpdateIvaAsync(ByVal chiave As String, ByVal codice As String, ByVal aliquota As Double, ByVal descrBreve As String, ByVal descrLunga As String, ByVal percDetraibile As Double, ByVal reparto As Integer, ByVal predefinita As Boolean)
            Me.InsertUpdateIvaAsync(chiave, codice, aliquota, descrBreve, descrLunga, percDetraibile, reparto, predefinita, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start for InsertUpdateIva.
        ''' </summary>
        Public Overloads Sub InsertUpdateIvaAsync(ByVal chiave As String, ByVal codice As String, ByVal aliquota As Double, ByVal descrBreve As String, ByVal descrLunga As String, ByVal percDetraibile As Double, ByVal reparto As Integer, ByVal predefinita As Boolean, ByVal userState As Object)
            If (Me.InsertUpdateIvaOperationCompleted Is Nothing) Then
                Me.InsertUpdateIvaOperationCompleted = AddressOf Me.OnInsertUpdateIvaOperationCompleted
            End If
            Me.InvokeAsync("InsertUpdateIva", New Object() {chiave, codice, aliquota, descrBreve, descrLunga, percDetraibile, reparto, predefinita}, Me.InsertUpdateIvaOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertUpdateIvaOperationCompleted(ByVal arg As Object)
            ' Same completion gate.
            If (Not (Me.InsertUpdateIvaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsertUpdateIvaCompleted(Me, New InsertUpdateIvaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a description and a Boolean franchising flag and returns an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/InsertListinoSconto", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertListinoSconto(ByVal chiave As String, ByVal descrizione As String, ByVal franchising As Boolean) As Integer
            ' Three items in parameter order.
            Dim results() As Object = Me.Invoke("InsertListinoSconto", New Object() {chiave, descrizione, franchising})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub InsertListinoScontoAsync(ByVal chiave As String, ByVal descrizione As String, ByVal franchising As Boolean)
            Me.InsertListinoScontoAsync(chiave, descrizione, franchising, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start for InsertListinoSconto.
        ''' </summary>
        Public Overloads Sub InsertListinoScontoAsync(ByVal chiave As String, ByVal descrizione As String, ByVal franchising As Boolean, ByVal userState As Object)
            If (Me.InsertListinoScontoOperationCompleted Is Nothing) Then
                Me.InsertListinoScontoOperationCompleted = AddressOf Me.OnInsertListinoScontoOperationCompleted
            End If
            Me.InvokeAsync("InsertListinoSconto", New Object() {chiave, descrizione, franchising}, Me.InsertListinoScontoOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertListinoScontoOperationCompleted(ByVal arg As Object)
            ' Raised only for existing subscribers.
            If (Not (Me.InsertListinoScontoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsertListinoScontoCompleted(Me, New InsertListinoScontoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends two parallel arrays, one Boolean and one string, plus tipoArticoli, and returns an
        ''' untyped Object. The arrays are serialized independently, and nothing here checks that
        ''' their lengths agree.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/RenameCampiOpzionali", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RenameCampiOpzionali(ByVal chiave As String, ByVal campiUtilizzati() As Boolean, ByVal nomiCampi() As String, ByVal tipoArticoli As Integer) As Object
            ' Arrays are placed in the object array as references and are serialized when the
            ' request is written, so changing their contents during the blocking call is not seen
            ' by this method.
            Dim results() As Object = Me.Invoke("RenameCampiOpzionali", New Object() {chiave, campiUtilizzati, nomiCampi, tipoArticoli})
            Return CType(results(0),Object)
        End Function
        
        Public Overloads Sub RenameCampiOpzionaliAsync(ByVal chiave As String, ByVal campiUtilizzati() As Boolean, ByVal nomiCampi() As String, ByVal tipoArticoli As Integer)
            Me.RenameCampiOpzionaliAsync(chiave, campiUtilizzati, nomiCampi, tipoArticoli, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start for RenameCampiOpzionali. The arrays are read when the request is
        ''' written, so changing them before the call completes can alter what is sent.
        ''' </summary>
        Public Overloads Sub RenameCampiOpzionaliAsync(ByVal chiave As String, ByVal campiUtilizzati() As Boolean, ByVal nomiCampi() As String, ByVal tipoArticoli As Integer, ByVal userState As Object)
            If (Me.RenameCampiOpzionaliOperationCompleted Is Nothing) Then
                Me.RenameCampiOpzionaliOperationCompleted = AddressOf Me.OnRenameCampiOpzionaliOperationCompleted
            End If
            Me.InvokeAsync("RenameCampiOpzionali", New Object() {chiave, campiUtilizzati, nomiCampi, tipoArticoli}, Me.RenameCampiOpzionaliOperationCompleted, userState)
        End Sub
        
        Private Sub OnRenameCampiOpzionaliOperationCompleted(ByVal arg As Object)
            ' Same completion gate.
            If (Not (Me.RenameCampiOpzionaliCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RenameCampiOpzionaliCompleted(Me, New RenameCampiOpzionaliCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' base64String is sent as an ordinary string element; no encoding is done here, so the
        ''' caller passes text already encoded. predefinita is sent as a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/InsertFotoAnagrafica", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertFotoAnagrafica(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal base64String As String, ByVal predefinita As Boolean) As Integer
            ' Four items; a large image string makes this request as large as that text.
            Dim results() As Object = Me.Invoke("InsertFotoAnagrafica", New Object() {chiave, IDAnagrafica, base64String, predefinita})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub InsertFotoAnagraficaAsync(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal base64String As String, ByVal predefinita As Boolean)
            Me.InsertFotoAnagraficaAsync(chiave, IDAnagrafica, base64String, predefinita, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start for the photo upload, which keeps a large request off the calling
        ''' thread.
        ''' </summary>
        Public Overloads Sub InsertFotoAnagraficaAsync(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal base64String As String, ByVal predefinita As Boolean, ByVal userState As Object)
            If (Me.InsertFotoAnagraficaOperationCompleted Is Nothing) Then
                Me.InsertFotoAnagraficaOperationCompleted = AddressOf Me.OnInsertFotoAnagraficaOperationCompleted
            End If
            Me.InvokeAsync("InsertFotoAnagrafica", New Object() {chiave, IDAnagrafica, base64String, predefinita}, Me.InsertFotoAnagraficaOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertFotoAnagraficaOperationCompleted(ByVal arg As Object)
            ' Same completion gate.
            If (Not (Me.InsertFotoAnagraficaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsertFotoAnagraficaCompleted(Me, New InsertFotoAnagraficaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation whose sole argument is chiave; it returns one string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getDepositi", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getDepositi(ByVal chiave As String) As String
            ' A one-item array.
            Dim results() As Object = Me.Invoke("getDepositi", New Object() {chiave})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getDepositiAsync(ByVal chiave As String)
            Me.getDepositiAsync(chiave, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start for getDepositi.
        ''' </summary>
        Public Overloads Sub getDepositiAsync(ByVal chiave As String, ByVal userState As Object)
            If (Me.getDepositiOperationCompleted Is Nothing) Then
                Me.getDepositiOperationCompleted = AddressOf Me.OngetDepositiOperationCompleted
            End If
            Me.InvokeAsync("getDepositi", New Object() {chiave}, Me.getDepositiOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDepositiOperationCompleted(ByVal arg As Object)
            ' Same completion gate as every other operation.
            If (Not (Me.getDepositiCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDepositiCompleted(Me, New getDepositiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Exposes the base CancelAsync under this type and adds nothing. It cancels the pending
        ''' call started with the given userState. That operation's completion event is still
        ''' raised, with its cancelled flag set, so handlers should check the flag before reading
        ''' results.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL points at a local development server: host name localhost,
        ''' compared case-insensitively, with a port of at least 1024. A URL without an explicit
        ''' port gets its scheme's default, so localhost over plain http resolves to port 80 and is
        ''' not local.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing, and the String.Empty instance compared by reference, count as not local and
            ' are never parsed.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' Any other value must be an absolute URI. System.Uri throws for a relative or
            ' malformed string, and the exception reaches whichever caller, the constructor or the
            ' Url setter, passed it in.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Example: localhost on port 8080 gives 8080 >= 1024 and a host match, so the result
            ' is True. LOCALHOST on port 5000 also matches because case is ignored. localhost on
            ' port 443 fails the port test.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Any other host, including a numeric loopback address or a machine name, is reported
            ' as not local, because the test compares the host text, not the address it resolves
            ' to.
            Return false
        End Function
    End Class
    
End Namespace
