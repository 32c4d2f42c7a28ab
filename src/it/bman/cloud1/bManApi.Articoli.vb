' Exposes the remote service's article, stock and price operations as typed methods on a SOAP
' client proxy. Each operation has a blocking method that passes its arguments to Invoke and casts
' the first returned object to the declared type. Most operations also have a pair of Async
' overloads that call InvokeAsync with a lazily cached SendOrPostCallback. That callback unpacks
' InvokeCompletedEventArgs and raises a typed Completed event only when a handler is attached.
' Overloads that share a Visual Basic name are told apart on the wire by MessageName, so the
' string given to Invoke or InvokeAsync must be that message name, not the SOAP action.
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
        ''' Visual Basic gives every event a hidden backing field named after it with an Event
        ''' suffix. The completion handlers below test fields of that form for Nothing before they
        ''' raise an event.
        ''' </summary>
        Public Event InsertListinoScontoCompleted As InsertListinoScontoCompletedEventHandler
        
        Public Event RenameCampiOpzionaliCompleted As RenameCampiOpzionaliCompletedEventHandler
        
        Public Event InsertFotoAnagraficaCompleted As InsertFotoAnagraficaCompletedEventHandler
        
        Public Event getDepositiCompleted As getDepositiCompletedEventHandler
        
        Public Event getNomeCampoOpzionaleCompleted As getNomeCampoOpzionaleCompletedEventHandler
        
        Public Event deleteSedeAlternativaCompleted As deleteSedeAlternativaCompletedEventHandler
        
        Public Event getDescrizioneAttributoCompleted As getDescrizioneAttributoCompletedEventHandler
        
        Public Event getImpostazioniSemplisioCompleted As getImpostazioniSemplisioCompletedEventHandler
        
        ''' <summary>
        ''' This overload sends the getAnagraficheV2 action inside a getAnagraficheV2 wrapper and
        ''' reads the reply from getAnagraficheV2Result. It has no WebMethodAttribute, so its
        ''' message name stays "getAnagrafiche". That is why Invoke below uses "getAnagrafiche"
        ''' while the older four-argument action is reached through "getAnagrafiche1". Swapping the
        ''' two strings would serialize each call with the other overload's attributes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getAnagraficheV2", RequestElementName:="getAnagraficheV2", RequestNamespace:="http://cloud.bman.it/", ResponseElementName:="getAnagraficheV2Response", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAnagrafiche(ByVal chiave As String, ByVal filtri As String, ByVal ordinamentoCampo As String, ByVal ordinamentoDirezione As Integer, ByVal nPagina As Integer) As <System.Xml.Serialization.XmlElementAttribute("getAnagraficheV2Result")> String
            ' Invoke matches the array to the method's parameters by position, so the order must
            ' follow the signature. In the Wrapped style each value becomes a child element named
            ' after its parameter, so renaming a parameter changes the XML sent. A SOAP fault from
            ' the server surfaces here as an exception.
            Dim results() As Object = Me.Invoke("getAnagrafiche", New Object() {chiave, filtri, ordinamentoCampo, ordinamentoDirezione, nPagina})
            ' The return value sits at index 0 of the results array. With Option Strict Off, CType
            ' falls back to runtime conversion rather than a checked cast.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This convenience overload passes Nothing as the user state. Completions of concurrent
        ''' calls made through it can only be told apart by their results.
        ''' </summary>
        Public Overloads Sub getAnagraficheAsync(ByVal chiave As String, ByVal filtri As String, ByVal ordinamentoCampo As String, ByVal ordinamentoDirezione As Integer, ByVal nPagina As Integer)
            Me.getAnagraficheAsync(chiave, filtri, ordinamentoCampo, ordinamentoDirezione, nPagina, Nothing)
        End Sub
        
        Public Overloads Sub getAnagraficheAsync(ByVal chiave As String, ByVal filtri As String, ByVal ordinamentoCampo As String, ByVal ordinamentoDirezione As Integer, ByVal nPagina As Integer, ByVal userState As Object)
            ' The callback delegate is created on first use and then reused by every later call on
            ' this proxy instance, so repeated calls do not allocate new delegates.
            If (Me.getAnagraficheOperationCompleted Is Nothing) Then
                Me.getAnagraficheOperationCompleted = AddressOf Me.OngetAnagraficheOperationCompleted
            End If
            ' The call returns at once while the request is serialized and sent in the background.
            ' Completion is posted back through the synchronization context that was current when
            ' this method ran, so a UI thread receives the event on itself.
            Me.InvokeAsync("getAnagrafiche", New Object() {chiave, filtri, ordinamentoCampo, ordinamentoDirezione, nPagina}, Me.getAnagraficheOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The argument always arrives as the InvokeCompletedEventArgs built by InvokeAsync. Its
        ''' Results, Error, Cancelled and UserState are copied into the typed event args unchanged,
        ''' so callers must check Error before they use the result.
        ''' </summary>
        Private Sub OngetAnagraficheOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the completion is dropped without notice, including any
            ' error from the server.
            If (Not (Me.getAnagraficheCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAnagraficheCompleted(Me, New getAnagraficheCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This overload keeps the older getAnagrafiche action and element names. MessageName
        ''' "getAnagrafiche1" is the key under which Invoke and InvokeAsync locate it, and the Async
        ''' methods below carry the same suffix.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getAnagrafiche", RequestElementName:="getAnagrafiche", RequestNamespace:="http://cloud.bman.it/", ResponseElementName:="getAnagraficheResponse", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), System.Web.Services.WebMethodAttribute(MessageName:="getAnagrafiche1")>  _
        Public Function getAnagrafiche(ByVal chiave As String, ByVal filtri As String, ByVal ordinamentoCampo As String, ByVal ordinamentoDirezione As Integer) As <System.Xml.Serialization.XmlElementAttribute("getAnagraficheResult")> String
            ' The array omits nPagina and ends at ordinamentoDirezione, matching this overload's
            ' four parameters.
            Dim results() As Object = Me.Invoke("getAnagrafiche1", New Object() {chiave, filtri, ordinamentoCampo, ordinamentoDirezione})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The user state passed here is Nothing, as in the other convenience overloads.
        ''' </summary>
        Public Overloads Sub getAnagrafiche1Async(ByVal chiave As String, ByVal filtri As String, ByVal ordinamentoCampo As String, ByVal ordinamentoDirezione As Integer)
            Me.getAnagrafiche1Async(chiave, filtri, ordinamentoCampo, ordinamentoDirezione, Nothing)
        End Sub
        
        Public Overloads Sub getAnagrafiche1Async(ByVal chiave As String, ByVal filtri As String, ByVal ordinamentoCampo As String, ByVal ordinamentoDirezione As Integer, ByVal userState As Object)
            ' This overload has its own cached callback, separate from the V2 overload's, so the
            ' two operations raise different events.
            If (Me.getAnagrafiche1OperationCompleted Is Nothing) Then
                Me.getAnagrafiche1OperationCompleted = AddressOf Me.OngetAnagrafiche1OperationCompleted
            End If
            Me.InvokeAsync("getAnagrafiche1", New Object() {chiave, filtri, ordinamentoCampo, ordinamentoDirezione}, Me.getAnagrafiche1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The handler raises getAnagrafiche1Completed, so subscribers to getAnagraficheCompleted
        ''' are not notified of calls to the older action.
        ''' </summary>
        Private Sub OngetAnagrafiche1OperationCompleted(ByVal arg As Object)
            If (Not (Me.getAnagrafiche1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAnagrafiche1Completed(Me, New getAnagrafiche1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No RequestElementName is given, so the wrapper element defaults to the method name and
        ''' the reply element defaults to getPrezzoDiVenditaIvatoResult. The integer ids and the
        ''' boolean are sent as their XML Schema forms.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getPrezzoDiVenditaIvato", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getPrezzoDiVenditaIvato(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDCliente As Integer, ByVal IDListino As Integer, ByVal usaListinoCliente As Boolean) As Double
            Dim results() As Object = Me.Invoke("getPrezzoDiVenditaIvato", New Object() {chiave, IDAnagrafica, IDCliente, IDListino, usaListinoCliente})
            ' The reply is converted to Double. Any failure to convert throws here on the calling
            ' thread.
            Return CType(results(0),Double)
        End Function
        
        Public Overloads Sub getPrezzoDiVenditaIvatoAsync(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDCliente As Integer, ByVal IDListino As Integer, ByVal usaListinoCliente As Boolean)
            Me.getPrezzoDiVenditaIvatoAsync(chiave, IDAnagrafica, IDCliente, IDListino, usaListinoCliente, Nothing)
        End Sub
        
        ''' <summary>
        ''' The arguments are forwarded in the same order as the blocking call, and that order must
        ''' stay in step with the parameter list.
        ''' </summary>
        Public Overloads Sub getPrezzoDiVenditaIvatoAsync(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDCliente As Integer, ByVal IDListino As Integer, ByVal usaListinoCliente As Boolean, ByVal userState As Object)
            If (Me.getPrezzoDiVenditaIvatoOperationCompleted Is Nothing) Then
                Me.getPrezzoDiVenditaIvatoOperationCompleted = AddressOf Me.OngetPrezzoDiVenditaIvatoOperationCompleted
            End If
            Me.InvokeAsync("getPrezzoDiVenditaIvato", New Object() {chiave, IDAnagrafica, IDCliente, IDListino, usaListinoCliente}, Me.getPrezzoDiVenditaIvatoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The handler raises the typed event with the raw results array, leaving the result to be
        ''' read from the event args.
        ''' </summary>
        Private Sub OngetPrezzoDiVenditaIvatoOperationCompleted(ByVal arg As Object)
            If (Not (Me.getPrezzoDiVenditaIvatoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getPrezzoDiVenditaIvatoCompleted(Me, New getPrezzoDiVenditaIvatoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The version without varianti keeps the plain operation name. Its V2 counterpart below is
        ''' the one reached through the suffixed message name getDisponibilitaArticolo1, the reverse
        ''' of the getAnagrafiche pair, where the V2 action holds the plain name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getDisponibilitaArticolo", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getDisponibilitaArticolo(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDDeposito As Integer, ByVal taglia As String, ByVal colore As String) As Double
            ' taglia and colore go out as strings exactly as given, and the proxy does no
            ' validation on them.
            Dim results() As Object = Me.Invoke("getDisponibilitaArticolo", New Object() {chiave, IDAnagrafica, IDDeposito, taglia, colore})
            Return CType(results(0),Double)
        End Function
        
        Public Overloads Sub getDisponibilitaArticoloAsync(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDDeposito As Integer, ByVal taglia As String, ByVal colore As String)
            Me.getDisponibilitaArticoloAsync(chiave, IDAnagrafica, IDDeposito, taglia, colore, Nothing)
        End Sub
        
        ''' <summary>
        ''' This overload uses the message name getDisponibilitaArticolo, so it starts the older
        ''' action, not the V2 action that takes varianti.
        ''' </summary>
        Public Overloads Sub getDisponibilitaArticoloAsync(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDDeposito As Integer, ByVal taglia As String, ByVal colore As String, ByVal userState As Object)
            If (Me.getDisponibilitaArticoloOperationCompleted Is Nothing) Then
                Me.getDisponibilitaArticoloOperationCompleted = AddressOf Me.OngetDisponibilitaArticoloOperationCompleted
            End If
            Me.InvokeAsync("getDisponibilitaArticolo", New Object() {chiave, IDAnagrafica, IDDeposito, taglia, colore}, Me.getDisponibilitaArticoloOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDisponibilitaArticoloOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDisponibilitaArticoloCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDisponibilitaArticoloCompleted(Me, New getDisponibilitaArticoloCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' MessageName getDisponibilitaArticolo1 is what ties the six-argument overload to the V2
        ''' action. The XmlElementAttribute on the return type points reading at
        ''' getDisponibilitaArticoloV2Result instead of the default element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getDisponibilitaArticoloV2", RequestElementName:="getDisponibilitaArticoloV2", RequestNamespace:="http://cloud.bman.it/", ResponseElementName:="getDisponibilitaArticoloV2Response", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), System.Web.Services.WebMethodAttribute(MessageName:="getDisponibilitaArticolo1")>  _
        Public Function getDisponibilitaArticolo(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDDeposito As Integer, ByVal taglia As String, ByVal colore As String, ByVal varianti As String) As <System.Xml.Serialization.XmlElementAttribute("getDisponibilitaArticoloV2Result")> Double
            ' varianti is appended last, after colore, matching its position in the signature.
            Dim results() As Object = Me.Invoke("getDisponibilitaArticolo1", New Object() {chiave, IDAnagrafica, IDDeposito, taglia, colore, varianti})
            Return CType(results(0),Double)
        End Function
        
        Public Overloads Sub getDisponibilitaArticolo1Async(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDDeposito As Integer, ByVal taglia As String, ByVal colore As String, ByVal varianti As String)
            Me.getDisponibilitaArticolo1Async(chiave, IDAnagrafica, IDDeposito, taglia, colore, varianti, Nothing)
        End Sub
        
        ''' <summary>
        ''' The suffixed message name passed below must match the MessageName in the attribute on
        ''' the blocking method, or InvokeAsync cannot find the method.
        ''' </summary>
        Public Overloads Sub getDisponibilitaArticolo1Async(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDDeposito As Integer, ByVal taglia As String, ByVal colore As String, ByVal varianti As String, ByVal userState As Object)
            If (Me.getDisponibilitaArticolo1OperationCompleted Is Nothing) Then
                Me.getDisponibilitaArticolo1OperationCompleted = AddressOf Me.OngetDisponibilitaArticolo1OperationCompleted
            End If
            Me.InvokeAsync("getDisponibilitaArticolo1", New Object() {chiave, IDAnagrafica, IDDeposito, taglia, colore, varianti}, Me.getDisponibilitaArticolo1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler is registered only by the varianti overloads, so its event reports V2
        ''' availability calls alone.
        ''' </summary>
        Private Sub OngetDisponibilitaArticolo1OperationCompleted(ByVal arg As Object)
            If (Not (Me.getDisponibilitaArticolo1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDisponibilitaArticolo1Completed(Me, New getDisponibilitaArticolo1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deposits are passed as a single string here, unlike the Integer IDDeposito of
        ''' getDisponibilitaArticolo. The proxy sends the string exactly as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getDisponibilitaArticoloDepositi", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getDisponibilitaArticoloDepositi(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDDepositi As String, ByVal taglia As String, ByVal colore As String) As Double
            Dim results() As Object = Me.Invoke("getDisponibilitaArticoloDepositi", New Object() {chiave, IDAnagrafica, IDDepositi, taglia, colore})
            Return CType(results(0),Double)
        End Function
        
        Public Overloads Sub getDisponibilitaArticoloDepositiAsync(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDDepositi As String, ByVal taglia As String, ByVal colore As String)
            Me.getDisponibilitaArticoloDepositiAsync(chiave, IDAnagrafica, IDDepositi, taglia, colore, Nothing)
        End Sub
        
        ''' <summary>
        ''' The asynchronous form takes the same string of deposits and forwards it unchanged with
        ''' the other arguments.
        ''' </summary>
        Public Overloads Sub getDisponibilitaArticoloDepositiAsync(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDDepositi As String, ByVal taglia As String, ByVal colore As String, ByVal userState As Object)
            If (Me.getDisponibilitaArticoloDepositiOperationCompleted Is Nothing) Then
                Me.getDisponibilitaArticoloDepositiOperationCompleted = AddressOf Me.OngetDisponibilitaArticoloDepositiOperationCompleted
            End If
            Me.InvokeAsync("getDisponibilitaArticoloDepositi", New Object() {chiave, IDAnagrafica, IDDepositi, taglia, colore}, Me.getDisponibilitaArticoloDepositiOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The result reaches subscribers only through getDisponibilitaArticoloDepositiCompleted,
        ''' raised on the context captured at call time.
        ''' </summary>
        Private Sub OngetDisponibilitaArticoloDepositiOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDisponibilitaArticoloDepositiCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDisponibilitaArticoloDepositiCompleted(Me, New getDisponibilitaArticoloDepositiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' MessageName getDisponibilitaArticoloDepositi1 separates this overload from the
        ''' five-argument one. It sends the getDisponibilitaArticoloDepositiV2 wrapper and reads the
        ''' result element named in the return attribute.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getDisponibilitaArticoloDepositiV2", RequestElementName:="getDisponibilitaArticoloDepositiV2", RequestNamespace:="http://cloud.bman.it/", ResponseElementName:="getDisponibilitaArticoloDepositiV2Response", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), System.Web.Services.WebMethodAttribute(MessageName:="getDisponibilitaArticoloDepositi1")>  _
        Public Function getDisponibilitaArticoloDepositi(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal IDDepositi As String, ByVal taglia As String, ByVal colore As String, ByVal varianti As String) As <System.Xml.Serialization.XmlElementAttribute("getDisponibilitaArticoloDepositiV2Result")> Double
            ' The message name here must stay equal to the MessageName on this method, or Invoke
            ' resolves the call to the wrong attribute set. The reply at index 0 is converted to
            ' Double like the other availability calls.
            Dim results() As Object = Me.Invoke("getDisponibilitaArticoloDepositi1", New Object() {chiave, IDAnagrafica, IDDepositi, taglia, colore, varianti})
            Return CType(results(0),Double)
        End Function
        
    End Class
    
End Namespace
