' Stand-in for the Bman cloud service, which can't be reached from here: a SOAP 1.1 server on
' 127.0.0.1 that answers the operations DaneaToBman calls through it.bman.cloud1.bManApi.
' Use: mono BmanServer.exe <port> <accounts file> <records file>
' The accounts file maps each API key to its state ("attivo" or "demo scaduta") and its deposits
' (id: name). Each record accepted goes to the records file as one JSON line: the operation, the
' id given and every value received.
Imports System.Net
Imports System.Xml.Linq
Imports Newtonsoft.Json.Linq

Module Server

    Private ReadOnly soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly xsi As XNamespace = "http://www.w3.org/2001/XMLSchema-instance"
    Private ReadOnly bman As XNamespace = "http://cloud.bman.it/"
    Private conti As JObject
    Private registro As String
    Private ultimo_id As Integer
    Private ReadOnly articoli As New HashSet(Of Integer)

    Sub Main(args As String())
        conti = JObject.Parse(IO.File.ReadAllText(args(1)))
        registro = args(2)
        ' Ids go on from the records a previous run left.
        If IO.File.Exists(registro) Then
            For Each riga As String In IO.File.ReadAllLines(registro)
                registra_id(JObject.Parse(riga))
            Next
        End If

        Dim ascolto As New HttpListener()
        ascolto.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        ascolto.Start()
        Console.WriteLine("Bman stand-in listening on http://127.0.0.1:" & args(0) & "/")
        Do
            Dim contesto As HttpListenerContext = ascolto.GetContext()
            Dim risposta As XElement
            Try
                Dim richiesta As XElement = XDocument.Load(contesto.Request.InputStream).Root.Element(soap + "Body").Elements().First()
                Dim operazione As String = richiesta.Name.LocalName
                Dim valore As String = rispondi(operazione, richiesta)
                Dim risultato As New XElement(bman + (operazione & "Result"), valore)
                If operazione <> "getDepositi" Then risultato.Add(New XAttribute(xsi + "type", "xsd:int"))
                risposta = New XElement(bman + (operazione & "Response"), risultato)
            Catch ex As Exception
                contesto.Response.StatusCode = 500
                risposta = New XElement(soap + "Fault", New XElement("faultcode", "soap:Server"), New XElement("faultstring", ex.Message))
            End Try
            Dim busta As New XElement(soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", soap), New XAttribute(XNamespace.Xmlns + "xsi", xsi),
                                      New XAttribute(XNamespace.Xmlns + "xsd", "http://www.w3.org/2001/XMLSchema"), New XElement(soap + "Body", risposta))
            Dim corpo As Byte() = Text.Encoding.UTF8.GetBytes(busta.ToString(SaveOptions.DisableFormatting))
            contesto.Response.ContentType = "text/xml; charset=utf-8"
            contesto.Response.ContentLength64 = corpo.Length
            contesto.Response.OutputStream.Write(corpo, 0, corpo.Length)
            contesto.Response.Close()
        Loop
    End Sub

    ''' <summary>
    ''' The answer to one request: -1 for an unknown key (getDepositi: -2 for an expired demo, else
    ''' the deposits as JSON), 0 for a record that lacks what it needs, else the id given to it.
    ''' </summary>
    Private Function rispondi(operazione As String, richiesta As XElement) As String
        Dim valori As New JObject()
        For Each campo As XElement In richiesta.Elements()
            If campo.HasElements Then
                valori(campo.Name.LocalName) = New JArray(campo.Elements().Select(Function(x) x.Value))
            Else
                valori(campo.Name.LocalName) = campo.Value
            End If
        Next

        Dim conto As JObject = conti(valori.Value(Of String)("chiave"))
        Dim attivo As Boolean = conto IsNot Nothing AndAlso conto.Value(Of String)("stato") = "attivo"
        If operazione = "getDepositi" Then
            If conto Is Nothing Then Return "-1"
            If Not attivo Then Return "-2"
            Return conto("depositi").ToString(Newtonsoft.Json.Formatting.None)
        End If
        If Not attivo Then Return "-1"

        Dim completo As Boolean
        Select Case operazione
            Case "InsertListinoSconto"
                completo = pieno(valori, "descrizione")
            Case "RenameCampiOpzionali"
                completo = valori("nomiCampi") IsNot Nothing AndAlso valori("nomiCampi").Any(Function(x) x.ToString() <> "")
            Case "InsertUpdateIva"
                completo = pieno(valori, "codice")
            Case "InsertAnagrafica", "InsertAnagraficaV2", "InsertAnagraficaV3", "InsertAnagraficaV4", "InsertAnagraficaV5"
                completo = pieno(valori, "codice")
            Case "InsertContatto", "InsertContattoV2", "InsertContattoV3"
                completo = pieno(valori, "ragioneSociale") Or pieno(valori, "nome") Or pieno(valori, "cognome")
            Case "InsertFotoAnagrafica"
                completo = articoli.Contains(valori.Value(Of Integer)("IDAnagrafica")) AndAlso immagine(valori.Value(Of String)("base64String"))
            Case Else
                Throw New NotSupportedException("Operazione non gestita: " & operazione)
        End Select
        If Not completo Then Return "0"

        Dim record As New JObject(New JProperty("operazione", operazione), New JProperty("id", ultimo_id + 1), New JProperty("valori", valori))
        IO.File.AppendAllText(registro, record.ToString(Newtonsoft.Json.Formatting.None) & vbLf)
        registra_id(record)
        Return ultimo_id.ToString()
    End Function

    Private Sub registra_id(record As JObject)
        ultimo_id = Math.Max(ultimo_id, record.Value(Of Integer)("id"))
        If record.Value(Of String)("operazione").StartsWith("InsertAnagrafica") Then articoli.Add(record.Value(Of Integer)("id"))
    End Sub

    Private Function pieno(valori As JObject, nome As String) As Boolean
        Return valori.Value(Of String)(nome) IsNot Nothing AndAlso valori.Value(Of String)(nome).Trim() <> ""
    End Function

    Private Function immagine(base64 As String) As Boolean
        Try
            Using flusso As New IO.MemoryStream(Convert.FromBase64String(base64)), foto As Drawing.Image = Drawing.Image.FromStream(flusso)
                Return foto.Width > 0
            End Using
        Catch
            Return False
        End Try
    End Function
End Module
