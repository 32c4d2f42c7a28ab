Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace it.bman.cloud1
    
    Partial Public Class bManApi
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/InsertListinoSconto", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertListinoSconto(ByVal chiave As String, ByVal descrizione As String, ByVal franchising As Boolean) As Integer
            ' Invoke finds the attributed proxy method by this exact name. Renaming the function
            ' without changing the string breaks the call. The array values are written into the
            ' wrapped request by position, so they must follow the function's parameter order.
            Dim results() As Object = Me.Invoke("InsertListinoSconto", New Object() {chiave, descrizione, franchising})
            ' The response carries a single return value in results(0). With Option Strict Off,
            ' CType turns a Nothing there into 0, so a missing value reads as 0 instead of raising
            ' an error.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InsertListinoScontoAsync(ByVal chiave As String, ByVal descrizione As String, ByVal franchising As Boolean)
            ' Passes Nothing as userState, so only one call started through this overload can be
            ' pending at a time.
            Me.InsertListinoScontoAsync(chiave, descrizione, franchising, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InsertListinoScontoAsync(ByVal chiave As String, ByVal descrizione As String, ByVal franchising As Boolean, ByVal userState As Object)
            ' The callback delegate is built on the first asynchronous call and reused for every
            ' later call on this instance.
            If (Me.InsertListinoScontoOperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this proxy instance. Every InsertListinoSconto
                ' completion on the instance therefore reaches
                ' OnInsertListinoScontoOperationCompleted, whichever of the two overloads started
                ' the call.
                Me.InsertListinoScontoOperationCompleted = AddressOf Me.OnInsertListinoScontoOperationCompleted
            End If
            ' InvokeAsync tracks each pending call by its userState. A second overlapping call
            ' with the same state makes the second call throw, and that includes two calls made
            ' through the overload that passes Nothing. Give each concurrent request its own state
            ' object.
            Me.InvokeAsync("InsertListinoSconto", New Object() {chiave, descrizione, franchising}, Me.InsertListinoScontoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The delegate is handed only to InvokeAsync, which passes InvokeCompletedEventArgs. Any
        ''' other argument would fail in the CType.
        ''' </summary>
        Private Sub OnInsertListinoScontoOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the response is dropped and any error it carries is never
            ' surfaced.
            If (Not (Me.InsertListinoScontoCompletedEvent) Is Nothing) Then
                ' invokeArgs.Results is passed on unread. A failed or cancelled call therefore
                ' reaches handlers without throwing here, and any throw waits until a handler
                ' reads Result on the typed arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised through the synchronization context captured when the call
                ' started. A call started from the form therefore runs its handlers on the UI
                ' thread. Reading Result throws when Error is set or the call was cancelled, so
                ' handlers check Error and Cancelled first.
                RaiseEvent InsertListinoScontoCompleted(Me, New InsertListinoScontoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/RenameCampiOpzionali", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RenameCampiOpzionali(ByVal chiave As String, ByVal campiUtilizzati() As Boolean, ByVal nomiCampi() As String, ByVal tipoArticoli As Integer) As Object
            ' The two arrays travel as separate elements. Nothing here relates their lengths to
            ' each other or to tipoArticoli.
            Dim results() As Object = Me.Invoke("RenameCampiOpzionali", New Object() {chiave, campiUtilizzati, nomiCampi, tipoArticoli})
            ' The value is returned without a cast, so the caller gets whatever object the
            ' response deserialized to and must check its type before using it.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RenameCampiOpzionaliAsync(ByVal chiave As String, ByVal campiUtilizzati() As Boolean, ByVal nomiCampi() As String, ByVal tipoArticoli As Integer)
            ' Passes Nothing as userState, with the same one-pending-call limit as the other
            ' single-state overloads.
            Me.RenameCampiOpzionaliAsync(chiave, campiUtilizzati, nomiCampi, tipoArticoli, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RenameCampiOpzionaliAsync(ByVal chiave As String, ByVal campiUtilizzati() As Boolean, ByVal nomiCampi() As String, ByVal tipoArticoli As Integer, ByVal userState As Object)
            ' Built once and shared by every call to this operation on the instance.
            If (Me.RenameCampiOpzionaliOperationCompleted Is Nothing) Then
                ' The AddressOf target takes a plain Object. That is why the completion handler
                ' below has to cast its argument back to InvokeCompletedEventArgs before reading
                ' it.
                Me.RenameCampiOpzionaliOperationCompleted = AddressOf Me.OnRenameCampiOpzionaliOperationCompleted
            End If
            ' The operation name must match the synchronous RenameCampiOpzionali exactly.
            ' InvokeAsync looks up that attributed method to learn how to build the request,
            ' because the asynchronous overloads carry no SOAP attribute of their own.
            Me.InvokeAsync("RenameCampiOpzionali", New Object() {chiave, campiUtilizzati, nomiCampi, tipoArticoli}, Me.RenameCampiOpzionaliOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs for every completion, including failed and cancelled ones. Those states travel in
        ''' Error and Cancelled, not as thrown exceptions.
        ''' </summary>
        Private Sub OnRenameCampiOpzionaliOperationCompleted(ByVal arg As Object)
            ' RenameCampiOpzionaliCompletedEvent is the hidden delegate field that Visual Basic
            ' declares for the RenameCampiOpzionaliCompleted event, and it is Nothing while no
            ' handler is attached. RaiseEvent would do nothing in that case anyway, so this test
            ' only saves the cast and the allocation of the event arguments.
            If (Not (Me.RenameCampiOpzionaliCompletedEvent) Is Nothing) Then
                ' Error, Cancelled and UserState are copied from these arguments into the typed
                ' arguments below. UserState is the same object the caller passed to
                ' RenameCampiOpzionaliAsync, which lets a handler tell overlapping calls apart.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments keep the whole Results array. Their Result property returns
                ' results(0) without a cast, so handlers get the same loosely typed value as
                ' callers of the synchronous RenameCampiOpzionali.
                RaiseEvent RenameCampiOpzionaliCompleted(Me, New RenameCampiOpzionaliCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/InsertFotoAnagrafica", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertFotoAnagrafica(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal base64String As String, ByVal predefinita As Boolean) As Integer
            ' base64String is sent as given. Turning the image bytes into Base64 text is left to
            ' the caller.
            Dim results() As Object = Me.Invoke("InsertFotoAnagrafica", New Object() {chiave, IDAnagrafica, base64String, predefinita})
            ' As with the other Integer results, a Nothing in results(0) becomes 0 here.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InsertFotoAnagraficaAsync(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal base64String As String, ByVal predefinita As Boolean)
            ' Passes Nothing as userState. Overlapping photo uploads need the overload that takes
            ' a distinct state.
            Me.InsertFotoAnagraficaAsync(chiave, IDAnagrafica, base64String, predefinita, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InsertFotoAnagraficaAsync(ByVal chiave As String, ByVal IDAnagrafica As Integer, ByVal base64String As String, ByVal predefinita As Boolean, ByVal userState As Object)
            ' Built on the first upload and reused for later ones.
            If (Me.InsertFotoAnagraficaOperationCompleted Is Nothing) Then
                Me.InsertFotoAnagraficaOperationCompleted = AddressOf Me.OnInsertFotoAnagraficaOperationCompleted
            End If
            ' The Base64 text is part of the request body, so request size grows with the image,
            ' about four characters for every three bytes.
            Me.InvokeAsync("InsertFotoAnagrafica", New Object() {chiave, IDAnagrafica, base64String, predefinita}, Me.InsertFotoAnagraficaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the completion callback for InsertFotoAnagraficaAsync. It receives successful,
        ''' failed and cancelled uploads in the same way, and passes them on only when
        ''' InsertFotoAnagraficaCompleted has a subscriber.
        ''' </summary>
        Private Sub OnInsertFotoAnagraficaOperationCompleted(ByVal arg As Object)
            ' With no subscriber, both the Integer returned for the upload and any error it raised
            ' are discarded. An asynchronous upload started without a handler gives no sign that
            ' it failed.
            If (Not (Me.InsertFotoAnagraficaCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync, which passes this argument type to every
                ' callback it is given.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the service's Integer through e.Result. That read first rethrows
                ' the error of a failed upload, and a missing value arrives there as 0.
                RaiseEvent InsertFotoAnagraficaCompleted(Me, New InsertFotoAnagraficaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getDepositi", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getDepositi(ByVal chiave As String) As String
            ' Only chiave is sent. The whole answer comes back as the single value in results(0).
            Dim results() As Object = Me.Invoke("getDepositi", New Object() {chiave})
            ' A Nothing result stays Nothing after CType to String, so callers parsing the text
            ' must handle it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDepositiAsync(ByVal chiave As String)
            ' This overload passes a Nothing userState. A second getDepositiAsync through it while
            ' the first is still pending throws, under the same rule as InsertListinoScontoAsync.
            Me.getDepositiAsync(chiave, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDepositiAsync(ByVal chiave As String, ByVal userState As Object)
            ' The field stays Nothing until the first asynchronous getDepositi call. After that
            ' the same delegate is reused, so later calls allocate no new callback.
            If (Me.getDepositiOperationCompleted Is Nothing) Then
                ' The delegate points at OngetDepositiOperationCompleted on this instance. The
                ' event it raises is therefore the one attached to this proxy, not to any other.
                Me.getDepositiOperationCompleted = AddressOf Me.OngetDepositiOperationCompleted
            End If
            ' Completion arrives through OngetDepositiOperationCompleted and is raised only if a
            ' handler is attached.
            Me.InvokeAsync("getDepositi", New Object() {chiave}, Me.getDepositiOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards getDepositi completions to the getDepositiCompleted event. The raw results are
        ''' wrapped in getDepositiCompletedEventArgs so that handlers get a String Result.
        ''' </summary>
        Private Sub OngetDepositiOperationCompleted(ByVal arg As Object)
            ' With no handler attached the completion ends here, and both the returned string and
            ' any error are dropped.
            If (Not (Me.getDepositiCompletedEvent) Is Nothing) Then
                ' The base class always calls this delegate with InvokeCompletedEventArgs, which
                ' carries Results, Error, Cancelled and the caller's UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The arguments pass through unchanged. Reading e.Result rethrows a stored error,
                ' while e.Error and e.Cancelled can be checked without any exception.
                RaiseEvent getDepositiCompleted(Me, New getDepositiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getNomeCampoOpzionale", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getNomeCampoOpzionale(ByVal chiave As String, ByVal idxCampo As Integer, ByVal tipoArticolo As Integer) As String
            ' idxCampo and tipoArticolo are sent as plain integers. Nothing here checks their
            ' range.
            Dim results() As Object = Me.Invoke("getNomeCampoOpzionale", New Object() {chiave, idxCampo, tipoArticolo})
            ' Returns Nothing rather than an empty string when the response value is Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getNomeCampoOpzionaleAsync(ByVal chiave As String, ByVal idxCampo As Integer, ByVal tipoArticolo As Integer)
            ' This overload passes Nothing as userState. Callers who fetch several field names at
            ' once need the four-argument overload with a distinct state for each request.
            Me.getNomeCampoOpzionaleAsync(chiave, idxCampo, tipoArticolo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getNomeCampoOpzionaleAsync(ByVal chiave As String, ByVal idxCampo As Integer, ByVal tipoArticolo As Integer, ByVal userState As Object)
            ' The delegate is created lazily on the first asynchronous getNomeCampoOpzionale call
            ' and kept in the field for every later one.
            If (Me.getNomeCampoOpzionaleOperationCompleted Is Nothing) Then
                ' The callback is tied to this instance, so its completion raises
                ' getNomeCampoOpzionaleCompleted on the proxy that started the call.
                Me.getNomeCampoOpzionaleOperationCompleted = AddressOf Me.OngetNomeCampoOpzionaleOperationCompleted
            End If
            ' The three values are wrapped in the same order as the synchronous method's
            ' parameters. A handler can match each reply to its idxCampo only through the
            ' userState it supplied.
            Me.InvokeAsync("getNomeCampoOpzionale", New Object() {chiave, idxCampo, tipoArticolo}, Me.getNomeCampoOpzionaleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the untyped completion of getNomeCampoOpzionale into
        ''' getNomeCampoOpzionaleCompleted, whose arguments expose the field name as a String.
        ''' </summary>
        Private Sub OngetNomeCampoOpzionaleOperationCompleted(ByVal arg As Object)
            ' The event is raised only if at least one handler is attached. Otherwise the
            ' looked-up name and any fault are lost.
            If (Not (Me.getNomeCampoOpzionaleCompletedEvent) Is Nothing) Then
                ' Results, Error, Cancelled and UserState are read from this object and nowhere
                ' else.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler sees the same Nothing-stays-Nothing behaviour for the name as
                ' callers of the synchronous getNomeCampoOpzionale.
                RaiseEvent getNomeCampoOpzionaleCompleted(Me, New getNomeCampoOpzionaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/deleteSedeAlternativa", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function deleteSedeAlternativa(ByVal chiave As String, ByVal IDSede As Integer) As Integer
            ' IDSede is sent as given, and a value of 0 or below is not rejected here.
            Dim results() As Object = Me.Invoke("deleteSedeAlternativa", New Object() {chiave, IDSede})
            ' Under CType a Nothing result becomes 0, which cannot be told apart from a real 0
            ' returned by the service.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub deleteSedeAlternativaAsync(ByVal chiave As String, ByVal IDSede As Integer)
            ' This overload passes Nothing as the state. Two pending deletions started through it
            ' would collide, so overlapping deletions need their own state objects.
            Me.deleteSedeAlternativaAsync(chiave, IDSede, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub deleteSedeAlternativaAsync(ByVal chiave As String, ByVal IDSede As Integer, ByVal userState As Object)
            ' The field caches the completion delegate for deleteSedeAlternativa. It is filled
            ' once and then shared by every asynchronous deletion on this instance.
            If (Me.deleteSedeAlternativaOperationCompleted Is Nothing) Then
                ' The callback is bound to this proxy, so completions are reported only to
                ' handlers attached to this proxy's deleteSedeAlternativaCompleted event.
                Me.deleteSedeAlternativaOperationCompleted = AddressOf Me.OndeleteSedeAlternativaOperationCompleted
            End If
            ' IDSede is boxed into the parameter array as it is, with no range check, the same as
            ' in the synchronous path.
            Me.InvokeAsync("deleteSedeAlternativa", New Object() {chiave, IDSede}, Me.deleteSedeAlternativaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives every deleteSedeAlternativa completion and republishes it as a typed event with
        ''' an Integer Result.
        ''' </summary>
        Private Sub OndeleteSedeAlternativaOperationCompleted(ByVal arg As Object)
            ' The null check on the event's backing field skips all further work when nobody
            ' listens.
            If (Not (Me.deleteSedeAlternativaCompletedEvent) Is Nothing) Then
                ' InvokeAsync is the only source of this argument in this class, which is why the
                ' plain cast is enough.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler should test e.Error and e.Cancelled before e.Result. Result then gives
                ' the service's Integer, or 0 when the value was absent.
                RaiseEvent deleteSedeAlternativaCompleted(Me, New deleteSedeAlternativaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getDescrizioneAttributo", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getDescrizioneAttributo(ByVal chiave As String, ByVal IDAttributo As Integer) As String
            ' Sends chiave and IDAttributo in that order. The attribute description is the single
            ' value returned in results(0).
            Dim results() As Object = Me.Invoke("getDescrizioneAttributo", New Object() {chiave, IDAttributo})
            ' A Nothing result stays Nothing here, and callers must test it before using string
            ' methods.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDescrizioneAttributoAsync(ByVal chiave As String, ByVal IDAttributo As Integer)
            ' This overload uses a Nothing userState, with the same one-pending-call limit
            ' described for InsertListinoScontoAsync.
            Me.getDescrizioneAttributoAsync(chiave, IDAttributo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDescrizioneAttributoAsync(ByVal chiave As String, ByVal IDAttributo As Integer, ByVal userState As Object)
            ' The completion delegate is created only once per instance. This keeps repeated
            ' attribute lookups from allocating a new callback each time.
            If (Me.getDescrizioneAttributoOperationCompleted Is Nothing) Then
                ' The callback is tied to this proxy's OngetDescrizioneAttributoOperationCompleted
                ' method.
                Me.getDescrizioneAttributoOperationCompleted = AddressOf Me.OngetDescrizioneAttributoOperationCompleted
            End If
            ' The userState given here comes back as e.UserState in the completion event, and it
            ' is also the key that CancelAsync uses for this call.
            Me.InvokeAsync("getDescrizioneAttributo", New Object() {chiave, IDAttributo}, Me.getDescrizioneAttributoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the completion of getDescrizioneAttributo to getDescrizioneAttributoCompleted,
        ''' wrapping the results so Result reads as a String.
        ''' </summary>
        Private Sub OngetDescrizioneAttributoOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the description and any error are dropped without
            ' notice.
            If (Not (Me.getDescrizioneAttributoCompletedEvent) Is Nothing) Then
                ' The plain cast relies on the argument type that InvokeAsync provides.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Result on these arguments rethrows a stored error before returning the
                ' description, which may be Nothing.
                RaiseEvent getDescrizioneAttributoCompleted(Me, New getDescrizioneAttributoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://cloud.bman.it/getImpostazioniSemplisio", RequestNamespace:="http://cloud.bman.it/", ResponseNamespace:="http://cloud.bman.it/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getImpostazioniSemplisio(ByVal chiave As String) As String
            ' Only chiave goes into the request, and the settings come back as the first response
            ' value.
            Dim results() As Object = Me.Invoke("getImpostazioniSemplisio", New Object() {chiave})
            ' The settings arrive as one string, left unparsed at this level.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getImpostazioniSemplisioAsync(ByVal chiave As String)
            ' This overload passes a Nothing userState, so a second pending settings request made
            ' through it throws.
            Me.getImpostazioniSemplisioAsync(chiave, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getImpostazioniSemplisioAsync(ByVal chiave As String, ByVal userState As Object)
            ' The completion delegate for getImpostazioniSemplisio is created on the first
            ' asynchronous call and reused afterwards.
            If (Me.getImpostazioniSemplisioOperationCompleted Is Nothing) Then
                ' Completion returns to this instance through
                ' OngetImpostazioniSemplisioOperationCompleted.
                Me.getImpostazioniSemplisioOperationCompleted = AddressOf Me.OngetImpostazioniSemplisioOperationCompleted
            End If
            ' Shares the same userState rule as every other asynchronous call on this instance.
            Me.InvokeAsync("getImpostazioniSemplisio", New Object() {chiave}, Me.getImpostazioniSemplisioOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Republishes getImpostazioniSemplisio completions as getImpostazioniSemplisioCompleted,
        ''' with the settings string available through Result.
        ''' </summary>
        Private Sub OngetImpostazioniSemplisioOperationCompleted(ByVal arg As Object)
            ' The settings string and any failure are dropped when no handler is attached.
            If (Not (Me.getImpostazioniSemplisioCompletedEvent) Is Nothing) Then
                ' The argument comes from InvokeAsync, so casting it to InvokeCompletedEventArgs
                ' matches what the base class passes.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers get the unparsed settings string. It is Nothing when the response
                ' carried no value, and reading Result after a failure throws instead.
                RaiseEvent getImpostazioniSemplisioCompleted(Me, New getImpostazioniSemplisioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Makes the base class's protected CancelAsync public. It cancels only the pending
            ' call started with this same userState. That call's Completed event still fires, with
            ' Cancelled set to True.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for the host name localhost, in any letter case, on a port of 1024 or
        ''' higher. For example, localhost on port 8080 gives True, and localhost with no port (80
        ''' for http) gives False. A numeric loopback address never matches, because only the host
        ''' text is compared.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' OrElse stops at the first test that is true, so a Nothing url never reaches the
            ' second comparison or the Uri constructor.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' Nothing and empty input both count as not local, and no Uri is built for them.
                Return false
            End If
            ' A non-empty string that is not an absolute URI makes the Uri constructor throw
            ' UriFormatException. Only Nothing and the empty string return False without an
            ' exception.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' The port check comes first. Below 1024 the result is False whatever the host is.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' For example, an http address with host LOCALHOST and port 5000 has Port 5000 and
                ' Host localhost, so both tests pass and the result is True.
                Return true
            End If
            ' Addresses that land here include localhost with no explicit port (80 for http, 443
            ' for https), any other host on any port, and file URIs, whose Port is -1.
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getAnagraficheCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response values exactly as the proxy received them. Outside this class they
        ''' can be read only through Result, and only its first element.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the array exactly as received. Result reads only index 0, and any later elements
        ''' are ignored.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor stores exception, cancelled and userState. These back the
            ' Error, Cancelled and UserState properties and the test made by
            ' RaiseExceptionIfNecessary.
            MyBase.New(exception, cancelled, userState)
            ' The reference is stored, not copied. Nothing is checked, so a Nothing or empty array
            ' would throw only when Result is read after a successful call.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws InvalidOperationException when the call was cancelled, and
                ' TargetInvocationException wrapping Error when it failed. Result is readable only
                ' after a call that succeeded.
                Me.RaiseExceptionIfNecessary
                ' CType of Nothing to String gives Nothing, so an absent value reaches the caller
                ' as Nothing, not as an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getAnagrafiche1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response values for this operation. Only element 0 is ever read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Being Friend, this constructor can be called only from this assembly. Handlers receive
        ''' these arguments but cannot create them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes error, cancellation and caller state to AsyncCompletedEventArgs, which
            ' exposes them read-only.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array reference as given, without checking its length.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' When both an error and a cancellation are recorded, the error is thrown first,
                ' wrapped in TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' Same behaviour as the Result above: it throws on error or cancellation, and a
                ' Nothing value passes through as Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getPrezzoDiVenditaIvatoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The single Double result sits in element 0, boxed as an Object until Result converts it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Receives the values the proxy's completion handler collected from the asynchronous call,
        ''' together with its outcome flags.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The stored exception is returned unchanged by Error, so a handler can inspect it
            ' without reading Result.
            MyBase.New(exception, cancelled, userState)
            ' The array is kept as given, and a later change to the same array would show through
            ' Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Double
            Get
                ' After this line the call is known to have succeeded, and only then is results(0)
                ' touched.
                Me.RaiseExceptionIfNecessary
                ' A Nothing result converts to 0.0 under CType, which looks the same as a real
                ' zero.
                Return CType(Me.results(0),Double)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDisponibilitaArticoloCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the response array for this operation, whose value Result converts to Double.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only the proxy in this assembly creates these arguments, passing
        ''' InvokeCompletedEventArgs data through unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, Cancelled and UserState come from the base class and can be read freely. Only
            ' Result guards against a failed call.
            MyBase.New(exception, cancelled, userState)
            ' No copy is made and no length is checked here.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Double
            Get
                ' Stops the read for cancelled or failed calls before the array is indexed, so a
                ' Nothing array from a failed call is never dereferenced.
                Me.RaiseExceptionIfNecessary
                ' A Nothing result reads as 0.0, the same as a genuine zero value.
                Return CType(Me.results(0),Double)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDisponibilitaArticolo1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The response values of this operation. Element 0 holds the Double that Result returns.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend keeps construction inside this assembly, and the parameters match the
        ''' InvokeCompletedEventArgs members one for one.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the exception object itself, not a copy of its message.
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference for the later read in Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Double
            Get
                ' For a cancelled call this throws InvalidOperationException, so a handler that
                ' ignores Cancelled would fail here instead of reading 0.0.
                Me.RaiseExceptionIfNecessary
                ' The same conversion applies here, with Nothing read as 0.0 after the error and
                ' cancellation checks.
                Return CType(Me.results(0),Double)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDisponibilitaArticoloDepositiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response values. The Double that Result returns is element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Takes the same four values as every other completion argument type here, so handlers can
        ''' treat Error, Cancelled and UserState the same way for all of them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' userState is the object the caller passed when starting the call, returned as
            ' UserState for matching replies to requests.
            MyBase.New(exception, cancelled, userState)
            ' The array is assigned without validation, and indexing it is deferred to Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Double
            Get
                ' Guards the Double read below. Nothing in the array is touched unless the call
                ' succeeded.
                Me.RaiseExceptionIfNecessary
                ' Reading this before checking Error raises the wrapped exception rather than
                ' returning 0.0.
                Return CType(Me.results(0),Double)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDisponibilitaArticoloDepositi1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The response array, read only through index 0 by Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor does no work beyond storing its arguments, so creating these arguments
        ''' cannot fail.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Hands the outcome to the base class, whose RaiseExceptionIfNecessary reads it back
            ' in Result.
            MyBase.New(exception, cancelled, userState)
            ' A Nothing array would be accepted here and would surface only as a
            ' NullReferenceException from Result after a successful call.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Double
            Get
                ' Runs before every read of Result, so each access repeats the error and
                ' cancellation test, and reading Result twice after a failure throws twice.
                Me.RaiseExceptionIfNecessary
                ' Converts to Double with the same rule, so Nothing becomes 0.0.
                Return CType(Me.results(0),Double)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class movimentaArticoliCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the response values. Result converts element 0 to Integer.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Called only from inside this assembly with data taken from InvokeCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The error and cancellation flags go to the base class, which exposes them without
            ' throwing.
            MyBase.New(exception, cancelled, userState)
            ' The reference is kept as is, and length and content are checked only implicitly when
            ' Result indexes it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' A failed call surfaces as TargetInvocationException, and the exception from the
                ' service is its InnerException, the same object as Error.
                Me.RaiseExceptionIfNecessary
                ' A Nothing result converts to 0 under CType, so an absent value and a real 0 look
                ' the same.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getClientiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response values, whose first element Result returns as a String.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend construction keeps these arguments tied to the proxy's completion path.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome flags used by RaiseExceptionIfNecessary and by the public Error
            ' and Cancelled properties.
            MyBase.New(exception, cancelled, userState)
            ' The array reference is kept without copying or checking.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Guards the read below. A cancelled call throws InvalidOperationException and a
                ' failed one TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' The text is returned unparsed, and Nothing stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getClienteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The response array. Result reads only its first element.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Created only within this assembly, from the values the proxy gathered at completion.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, Cancelled and UserState are set once here and read-only afterwards.
            MyBase.New(exception, cancelled, userState)
            ' The array is stored as given, and no length check takes place.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws for failed or cancelled calls before the array is read.
                Me.RaiseExceptionIfNecessary
                ' A Nothing in element 0 stays Nothing as a String, so an absent value cannot be
                ' told apart from a Nothing sent by the service.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getCategorieCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response values, with the String result in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend restricts who can build these arguments, and handlers only read them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the exception, the cancellation flag and the caller's state.
            MyBase.New(exception, cancelled, userState)
            ' Stores the reference, so the Result read below uses this same array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Each read of Result repeats this test, so checking Error once and then reading
                ' Result stays consistent.
                Me.RaiseExceptionIfNecessary
                ' Returns the text unparsed. A Nothing value reaches the handler as Nothing, not
                ' as an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getAlberoCategorieCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The response array. Only element 0 is exposed, through Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built by the proxy's completion handler inside this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Outcome data goes to AsyncCompletedEventArgs, which makes it available without
            ' exceptions.
            MyBase.New(exception, cancelled, userState)
            ' The array is kept unvalidated, and a short array fails only when Result indexes it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Blocks the read for cancelled or failed calls.
                Me.RaiseExceptionIfNecessary
                ' The String comes back as sent, with no trimming or parsing, and Nothing stays
                ' Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class creaOrdineCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response values. Result converts element 0 to Integer.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly creates these arguments, from the asynchronous call's
        ''' completion data.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores Error, Cancelled and UserState for handlers to read directly.
            MyBase.New(exception, cancelled, userState)
            ' The array is assigned by reference without checks.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' A handler must look at Error or Cancelled before Result, or it gets an exception
                ' in place of the Integer.
                Me.RaiseExceptionIfNecessary
                ' Same Integer rule: Nothing reads as 0 once the error and cancellation checks
                ' pass.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getIDClienteDaCodiceFiscaleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The response array, whose first element Result converts to Integer.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend construction keeps creation inside this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the call's outcome for Error, Cancelled and UserState.
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference, and indexing waits until Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Throws before the conversion below if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' A Nothing result reads as 0, which callers may mistake for a real ID of 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getIDClienteDaIDOrdineCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response values, with the Integer in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Created only by the proxy from InvokeCompletedEventArgs data.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the outcome, and RaiseExceptionIfNecessary reads it back.
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference unchanged.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Only a call that succeeded gets past this line to the Integer conversion.
                Me.RaiseExceptionIfNecessary
                ' Converts with the same rule, so a Nothing result reads as 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDettagliCorriereCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The response array. Result exposes element 0 as a String.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend keeps construction inside this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, Cancelled and UserState are held by the base class.
            MyBase.New(exception, cancelled, userState)
            ' The array is stored without a length check.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws first when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns the text as received, and a Nothing value stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getSpesaCorriereCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response values, with the String result in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built only by the proxy at completion time.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the outcome and the caller's state.
            MyBase.New(exception, cancelled, userState)
            ' Stores the reference for the later read in Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Guards the read below against failed and cancelled calls.
                Me.RaiseExceptionIfNecessary
                ' The value arrives as text, and any numeric use needs the caller's own parsing,
                ' since no conversion happens here.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDocumentiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The response array, read through index 0 only.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend construction keeps these arguments tied to the proxy.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the outcome to the base class.
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference, with no copy taken.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws for cancelled or failed calls before any text is returned.
                Me.RaiseExceptionIfNecessary
                ' Returned as raw text. Any parsing is left to the handler.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDocumentoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response values. Result reads element 0 as a String.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly creates these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps Error, Cancelled and UserState.
            MyBase.New(exception, cancelled, userState)
            ' The array is stored as given.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws first when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns the raw text, and a Nothing value stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub getAnagraficheCompletedEventHandler(ByVal sender As Object, ByVal e As getAnagraficheCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub getAnagrafiche1CompletedEventHandler(ByVal sender As Object, ByVal e As getAnagrafiche1CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub getPrezzoDiVenditaIvatoCompletedEventHandler(ByVal sender As Object, ByVal e As getPrezzoDiVenditaIvatoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub getDisponibilitaArticoloCompletedEventHandler(ByVal sender As Object, ByVal e As getDisponibilitaArticoloCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub getDisponibilitaArticolo1CompletedEventHandler(ByVal sender As Object, ByVal e As getDisponibilitaArticolo1CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub getDisponibilitaArticoloDepositiCompletedEventHandler(ByVal sender As Object, ByVal e As getDisponibilitaArticoloDepositiCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub getDisponibilitaArticoloDepositi1CompletedEventHandler(ByVal sender As Object, ByVal e As getDisponibilitaArticoloDepositi1CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub movimentaArticoliCompletedEventHandler(ByVal sender As Object, ByVal e As movimentaArticoliCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub getClientiCompletedEventHandler(ByVal sender As Object, ByVal e As getClientiCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub getClienteCompletedEventHandler(ByVal sender As Object, ByVal e As getClienteCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub getCategorieCompletedEventHandler(ByVal sender As Object, ByVal e As getCategorieCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub getAlberoCategorieCompletedEventHandler(ByVal sender As Object, ByVal e As getAlberoCategorieCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub creaOrdineCompletedEventHandler(ByVal sender As Object, ByVal e As creaOrdineCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub getIDClienteDaCodiceFiscaleCompletedEventHandler(ByVal sender As Object, ByVal e As getIDClienteDaCodiceFiscaleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub getIDClienteDaIDOrdineCompletedEventHandler(ByVal sender As Object, ByVal e As getIDClienteDaIDOrdineCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub getDettagliCorriereCompletedEventHandler(ByVal sender As Object, ByVal e As getDettagliCorriereCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub getSpesaCorriereCompletedEventHandler(ByVal sender As Object, ByVal e As getSpesaCorriereCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub getDocumentiCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentiCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub getDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub applicaCouponAordineCompletedEventHandler(ByVal sender As Object, ByVal e As applicaCouponAordineCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class applicaCouponAordineCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response values, with the String result in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend restricts construction to this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome for Error, Cancelled and UserState.
            MyBase.New(exception, cancelled, userState)
            ' The array reference is kept without checks.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Guards the String read below.
                Me.RaiseExceptionIfNecessary
                ' The reply is passed on as text, and any meaning in it is left to the handler.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub getIvaArticoloCompletedEventHandler(ByVal sender As Object, ByVal e As getIvaArticoloCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getIvaArticoloCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The response array, whose element 0 Result converts to Double.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Created only by the proxy from completion data.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class holds the outcome flags and the caller's state.
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference, and indexing waits until Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Double
            Get
                ' A failed call throws here, so a handler never gets 0.0 in place of an error.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to 0.0 under Option Strict Off, the same as a real
                ' zero.
                Return CType(Me.results(0),Double)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub getOrdiniCompletedEventHandler(ByVal sender As Object, ByVal e As getOrdiniCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getOrdiniCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response values, with the String result in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend construction keeps creation inside this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the outcome to AsyncCompletedEventArgs.
            MyBase.New(exception, cancelled, userState)
            ' The array is kept as given.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws for failed or cancelled calls.
                Me.RaiseExceptionIfNecessary
                ' Returns the text unparsed, and Nothing stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub getPrezziAnagraficaCompletedEventHandler(ByVal sender As Object, ByVal e As getPrezziAnagraficaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getPrezziAnagraficaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The response array. Result exposes its first element.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only the proxy in this assembly builds these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores Error, Cancelled and UserState in the base class.
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference without a length check.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Guards the read below.
                Me.RaiseExceptionIfNecessary
                ' The String is returned exactly as received.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub getPrezziAnagrafica1CompletedEventHandler(ByVal sender As Object, ByVal e As getPrezziAnagrafica1CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getPrezziAnagrafica1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response values, with the String result in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend restricts construction to this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the outcome of the call.
            MyBase.New(exception, cancelled, userState)
            ' The array is stored as given.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws before reading when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Nothing stays Nothing, and any other value is returned as received.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub getIvaPredefinitaCompletedEventHandler(ByVal sender As Object, ByVal e As getIvaPredefinitaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getIvaPredefinitaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The response array, whose first element Result converts to Double.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Created only inside this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the exception, the cancellation flag and the caller's state.
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference, without checks.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Double
            Get
                ' Only a successful call reaches the conversion below.
                Me.RaiseExceptionIfNecessary
                ' A Nothing value becomes 0.0 here, so a handler cannot tell it from a genuine
                ' zero.
                Return CType(Me.results(0),Double)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub InsertAnagraficaCompletedEventHandler(ByVal sender As Object, ByVal e As InsertAnagraficaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InsertAnagraficaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response values. Result converts element 0 to Integer.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend keeps construction inside this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, Cancelled and UserState are held by the base class.
            MyBase.New(exception, cancelled, userState)
            ' The array is kept by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Throws for failed or cancelled calls before the conversion.
                Me.RaiseExceptionIfNecessary
                ' A Nothing value reads as 0 after conversion.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub InsertAnagrafica1CompletedEventHandler(ByVal sender As Object, ByVal e As InsertAnagrafica1CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InsertAnagrafica1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The response array, with the Integer in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built only by the proxy at completion time.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the outcome to the base class.
            MyBase.New(exception, cancelled, userState)
            ' Stored without copying or validation.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Guards the Integer read below.
                Me.RaiseExceptionIfNecessary
                ' Converts element 0 to Integer, and Nothing becomes 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub InsertAnagrafica2CompletedEventHandler(ByVal sender As Object, ByVal e As InsertAnagrafica2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InsertAnagrafica2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response values, read through index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly constructs these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the outcome flags.
            MyBase.New(exception, cancelled, userState)
            ' The array reference is stored as is.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Throws first when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' The Integer conversion gives 0 for a Nothing value.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub InsertAnagrafica3CompletedEventHandler(ByVal sender As Object, ByVal e As InsertAnagrafica3CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InsertAnagrafica3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The response array, whose element 0 Result converts to Integer.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend restricts creation to this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores Error, Cancelled and UserState.
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference without a length check.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Only a successful call passes this line.
                Me.RaiseExceptionIfNecessary
                ' Returns the converted Integer, and a Nothing value becomes 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub InsertAnagrafica4CompletedEventHandler(ByVal sender As Object, ByVal e As InsertAnagrafica4CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InsertAnagrafica4CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response values, with the Integer in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built only by the proxy from completion data.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores the outcome.
            MyBase.New(exception, cancelled, userState)
            ' Stored as given.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Guards the conversion below.
                Me.RaiseExceptionIfNecessary
                ' A Nothing value reads as 0 here.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub InsertContattoCompletedEventHandler(ByVal sender As Object, ByVal e As InsertContattoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InsertContattoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The response array, read through index 0 only.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend keeps construction within this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the error, the cancellation flag and the caller's state to the base class.
            MyBase.New(exception, cancelled, userState)
            ' The array is kept by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Throws for failed or cancelled calls.
                Me.RaiseExceptionIfNecessary
                ' Converts element 0 to Integer, so Nothing reads as 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub InsertListinoScontoCompletedEventHandler(ByVal sender As Object, ByVal e As InsertListinoScontoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InsertListinoScontoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values returned by InsertListinoSconto, with its Integer in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Created by OnInsertListinoScontoOperationCompleted from the InvokeCompletedEventArgs it
        ''' receives.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, Cancelled and UserState come straight from that completion.
            MyBase.New(exception, cancelled, userState)
            ' The Results array is kept by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' A handler reading Result after a failed InsertListinoSconto gets the exception
                ' here.
                Me.RaiseExceptionIfNecessary
                ' Matches the synchronous InsertListinoSconto, where a Nothing value also reads as
                ' 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub RenameCampiOpzionaliCompletedEventHandler(ByVal sender As Object, ByVal e As RenameCampiOpzionaliCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RenameCampiOpzionaliCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values returned by RenameCampiOpzionali.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Created by OnRenameCampiOpzionaliOperationCompleted from the completion data.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            ' The array is kept as given.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                ' Throws for failed or cancelled calls before the value is returned.
                Me.RaiseExceptionIfNecessary
                ' No conversion is applied, so the handler gets whatever object element 0 holds,
                ' possibly Nothing, and must test its type itself.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub InsertFotoAnagraficaCompletedEventHandler(ByVal sender As Object, ByVal e As InsertFotoAnagraficaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InsertFotoAnagraficaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values returned by InsertFotoAnagrafica.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Created by OnInsertFotoAnagraficaOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the upload's error, cancellation flag and state.
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' A failed or cancelled upload throws here.
                Me.RaiseExceptionIfNecessary
                ' Converts element 0 to Integer, as the synchronous InsertFotoAnagrafica does.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub getDepositiCompletedEventHandler(ByVal sender As Object, ByVal e As getDepositiCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDepositiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values returned by getDepositi.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Created by OngetDepositiOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the outcome to the base class.
            MyBase.New(exception, cancelled, userState)
            ' The array is kept by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws for failed or cancelled calls.
                Me.RaiseExceptionIfNecessary
                ' Returns the same String the synchronous getDepositi would return, including
                ' Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub getNomeCampoOpzionaleCompletedEventHandler(ByVal sender As Object, ByVal e As getNomeCampoOpzionaleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getNomeCampoOpzionaleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values returned by getNomeCampoOpzionale.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Created by OngetNomeCampoOpzionaleOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores Error, Cancelled and UserState.
            MyBase.New(exception, cancelled, userState)
            ' Stored as given.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Guards the read below.
                Me.RaiseExceptionIfNecessary
                ' Returns the field name, or Nothing when none came back.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub deleteSedeAlternativaCompletedEventHandler(ByVal sender As Object, ByVal e As deleteSedeAlternativaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class deleteSedeAlternativaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values returned by deleteSedeAlternativa.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Created by OndeleteSedeAlternativaOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the outcome of the deletion.
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' A failed deletion throws here, not at the time it is reported.
                Me.RaiseExceptionIfNecessary
                ' A Nothing value reads as 0, the same as in the synchronous
                ' deleteSedeAlternativa.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub getDescrizioneAttributoCompletedEventHandler(ByVal sender As Object, ByVal e As getDescrizioneAttributoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDescrizioneAttributoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values returned by getDescrizioneAttributo.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Created by OngetDescrizioneAttributoOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome flags.
            MyBase.New(exception, cancelled, userState)
            ' The array reference is kept.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws for failed or cancelled calls.
                Me.RaiseExceptionIfNecessary
                ' Returns the description as received, possibly Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub getImpostazioniSemplisioCompletedEventHandler(ByVal sender As Object, ByVal e As getImpostazioniSemplisioCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getImpostazioniSemplisioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values returned by getImpostazioniSemplisio.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Created by OngetImpostazioniSemplisioOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the outcome to the base class.
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Guards the settings read below.
                Me.RaiseExceptionIfNecessary
                ' Returns the unparsed settings string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub InsertContatto1CompletedEventHandler(ByVal sender As Object, ByVal e As InsertContatto1CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InsertContatto1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response values, with the Integer in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend keeps construction within this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores the outcome.
            MyBase.New(exception, cancelled, userState)
            ' Kept as given.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Throws for failed or cancelled calls.
                Me.RaiseExceptionIfNecessary
                ' Nothing converts to 0 here.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub InsertContatto2CompletedEventHandler(ByVal sender As Object, ByVal e As InsertContatto2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InsertContatto2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The response array, read through index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built only inside this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores Error, Cancelled and UserState.
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Guards the conversion below.
                Me.RaiseExceptionIfNecessary
                ' Converts element 0 to Integer.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub UpdateContattoCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateContattoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateContattoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response values, with the Integer result in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend restricts construction to this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the outcome to the base class.
            MyBase.New(exception, cancelled, userState)
            ' The array is kept without checks.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Throws first when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' A Nothing value becomes 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub UpdateContatto1CompletedEventHandler(ByVal sender As Object, ByVal e As UpdateContatto1CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateContatto1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The response array, read through index 0 only.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Created only by code in this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the outcome flags.
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Guards the Integer read below.
                Me.RaiseExceptionIfNecessary
                ' Converts element 0 to Integer, so Nothing reads as 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub InsertUpdateIvaCompletedEventHandler(ByVal sender As Object, ByVal e As InsertUpdateIvaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InsertUpdateIvaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response values. Result returns element 0 without conversion.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend keeps construction inside this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores Error, Cancelled and UserState.
            MyBase.New(exception, cancelled, userState)
            ' The array is kept as given.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                ' Throws for failed or cancelled calls before the value is returned.
                Me.RaiseExceptionIfNecessary
                ' Returns the element uncast, so the handler receives whatever object it holds,
                ' including Nothing, and must check its type before use.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
End Namespace
