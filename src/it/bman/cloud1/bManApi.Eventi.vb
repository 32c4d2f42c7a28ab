' Declares one public completion event per operation of a SOAP-over-HTTP web-service client built
' on SoapHttpClientProtocol, each typed by its own handler delegate. Because the class is partial,
' these declarations merge with the rest of bManApi when compiled. Only code inside that class can
' raise the events, while callers attach handlers with AddHandler or WithEvents.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace it.bman.cloud1
    
    Partial Public Class bManApi
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Public Event getCategorieCompleted As getCategorieCompletedEventHandler
        
        Public Event getAlberoCategorieCompleted As getAlberoCategorieCompletedEventHandler
        
        Public Event creaOrdineCompleted As creaOrdineCompletedEventHandler
        
        Public Event getIDClienteDaCodiceFiscaleCompleted As getIDClienteDaCodiceFiscaleCompletedEventHandler
        
        Public Event getIDClienteDaIDOrdineCompleted As getIDClienteDaIDOrdineCompletedEventHandler
        
        Public Event getDettagliCorriereCompleted As getDettagliCorriereCompletedEventHandler
        
        Public Event getSpesaCorriereCompleted As getSpesaCorriereCompletedEventHandler
        
        Public Event getDocumentiCompleted As getDocumentiCompletedEventHandler
        
        Public Event getDocumentoCompleted As getDocumentoCompletedEventHandler
        
        Public Event applicaCouponAordineCompleted As applicaCouponAordineCompletedEventHandler
        
        Public Event getIvaArticoloCompleted As getIvaArticoloCompletedEventHandler
        
        Public Event getOrdiniCompleted As getOrdiniCompletedEventHandler
        
        Public Event getPrezziAnagraficaCompleted As getPrezziAnagraficaCompletedEventHandler
        
        ''' <summary>
        ''' This is a separate event from getPrezziAnagraficaCompleted with its own delegate type,
        ''' so a handler attached to one is not called for the other.
        ''' </summary>
        Public Event getPrezziAnagrafica1Completed As getPrezziAnagrafica1CompletedEventHandler
        
        Public Event getIvaPredefinitaCompleted As getIvaPredefinitaCompletedEventHandler
        
        Public Event InsertAnagraficaCompleted As InsertAnagraficaCompletedEventHandler
        
        ''' <summary>
        ''' InsertAnagrafica through InsertAnagrafica4 are five distinct events, and a handler must
        ''' be attached to each one it should hear.
        ''' </summary>
        Public Event InsertAnagrafica1Completed As InsertAnagrafica1CompletedEventHandler
        
        Public Event InsertAnagrafica2Completed As InsertAnagrafica2CompletedEventHandler
        
        Public Event InsertAnagrafica3Completed As InsertAnagrafica3CompletedEventHandler
        
        Public Event InsertAnagrafica4Completed As InsertAnagrafica4CompletedEventHandler
        
        ''' <summary>
        ''' When an event is raised, its handlers run in the order they were added.
        ''' </summary>
        Public Event InsertContattoCompleted As InsertContattoCompletedEventHandler
        
    End Class
    
End Namespace
