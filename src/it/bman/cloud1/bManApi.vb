' Defines a SOAP client for a remote web service on top of SoapHttpClientProtocol, which does the
' HTTP transport and XML serialization. The constructor reads the endpoint URL from application
' settings and chooses a credential default from it. The shadowing Url and UseDefaultCredentials
' properties share the private useDefaultCredentialsSetExplicitly flag, so a default picked for a
' local endpoint is undone when the client moves to a non-local one, unless the caller chose
' credentials. Per-operation callback fields and completion events give each remote operation its
' own asynchronous completion path.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace it.bman.cloud1
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="bManApiSoap", [Namespace]:="http://cloud.bman.it/")>  _
    Partial Public Class bManApi
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these fields holds a SendOrPostCallback, the one-argument delegate form that
        ''' SynchronizationContext.Post accepts, so each remote operation has its own slot for
        ''' completion work.
        ''' </summary>
        Private getAnagraficheOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAnagrafiche1OperationCompleted As System.Threading.SendOrPostCallback
        
        Private getPrezzoDiVenditaIvatoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDisponibilitaArticoloOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDisponibilitaArticolo1OperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDisponibilitaArticoloDepositiOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDisponibilitaArticoloDepositi1OperationCompleted As System.Threading.SendOrPostCallback
        
        Private movimentaArticoliOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getClientiOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getClienteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCategorieOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAlberoCategorieOperationCompleted As System.Threading.SendOrPostCallback
        
        Private creaOrdineOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getIDClienteDaCodiceFiscaleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getIDClienteDaIDOrdineOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDettagliCorriereOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSpesaCorriereOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentiOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private applicaCouponAordineOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getIvaArticoloOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getOrdiniOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getPrezziAnagraficaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getPrezziAnagrafica1OperationCompleted As System.Threading.SendOrPostCallback
        
        Private getIvaPredefinitaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertAnagraficaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertAnagrafica1OperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertAnagrafica2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertAnagrafica3OperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertAnagrafica4OperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertContattoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertContatto1OperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertContatto2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateContattoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateContatto1OperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertUpdateIvaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertListinoScontoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RenameCampiOpzionaliOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertFotoAnagraficaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDepositiOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getNomeCampoOpzionaleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deleteSedeAlternativaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDescrizioneAttributoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getImpostazioniSemplisioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether the credential setting came from the caller (True) or from the
        ''' constructor's local-endpoint default (False); the Url setter reads it to decide whether
        ''' it may reset credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' This assignment goes through the shadowing Url property, so its setter logic runs
            ' here while useDefaultCredentialsSetExplicitly still holds its default of False.
            Me.Url = My.MySettings.Default.DaneaToBman_it_bman_cloud1_bManApi
            ' For a local endpoint, default credentials are switched on but marked as not
            ' explicit. Writing MyBase via the shadowing property would set the flag to True, so
            ' it is cleared again right after.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint, the constructor makes no credential change but still
                ' marks the setting as explicit. A later Url change will then never reset
                ' UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base Url rather than overriding it. Code that sets Url through a
        ''' SoapHttpClientProtocol reference skips this setter and its credential reset.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Credentials are reset only if all three checks hold: the current URL is local,
                ' the flag shows the default was automatic, and the new URL is not local. Example:
                ' built with a local URL, UseDefaultCredentials is True and the flag is False;
                ' setting a remote URL turns credentials off. If the caller had set
                ' UseDefaultCredentials to True first, the flag is True and credentials stay on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base URL is changed only after the check, because the test must look at the
                ' old URL in MyBase.Url before it is replaced.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like Url, this hides the base member, so only writes through this class type mark the
        ''' setting as explicit.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any write counts as explicit, including writing False or the same value, and
                ' this stops the Url setter from changing credentials later.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each operation has its own event with a handler type named after it, so subscribers
        ''' attach to one operation's completion instead of a shared event.
        ''' </summary>
        Public Event getAnagraficheCompleted As getAnagraficheCompletedEventHandler
        
        Public Event getAnagrafiche1Completed As getAnagrafiche1CompletedEventHandler
        
        Public Event getPrezzoDiVenditaIvatoCompleted As getPrezzoDiVenditaIvatoCompletedEventHandler
        
        Public Event getDisponibilitaArticoloCompleted As getDisponibilitaArticoloCompletedEventHandler
        
        Public Event getDisponibilitaArticolo1Completed As getDisponibilitaArticolo1CompletedEventHandler
        
        Public Event getDisponibilitaArticoloDepositiCompleted As getDisponibilitaArticoloDepositiCompletedEventHandler
        
        Public Event getDisponibilitaArticoloDepositi1Completed As getDisponibilitaArticoloDepositi1CompletedEventHandler
        
        Public Event movimentaArticoliCompleted As movimentaArticoliCompletedEventHandler
        
        Public Event getClientiCompleted As getClientiCompletedEventHandler
        
        Public Event getClienteCompleted As getClienteCompletedEventHandler
        
    End Class
    
End Namespace
