Imports Newtonsoft.Json.Linq

''' <summary>
''' Each test starts Form1 through Attiva, ticks check boxes, presses Button1 through Esporta and
''' inspects the recorded JSON objects, each holding an operazione name and a valori object.
''' </summary>
Public Class EsportazioneTests

    ''' <summary>
    ''' Ticks the boxes given, presses Importa in Bman and answers Yes: returns what the Bman
    ''' stand-in accepted, and in testi what the dialogs showed.
    ''' </summary>
    Private Shared Function Esporta(principale As Form1, ByRef testi As List(Of String), ParamArray caselle() As CheckBox) As List(Of JObject)
        ' mostrati is assigned inside the lambda because Visual Basic does not allow a ByRef
        ' parameter such as testi to be used in a lambda; it is copied to testi afterwards.
        Dim mostrati As List(Of String) = Nothing
        Dim registrati As List(Of JObject) = Ambiente.Registrati(Sub() mostrati = Rispondendo(Sub()
                                                                                                  ' Boxes are ticked in the order given; with none
                                                                                                  ' given, Button1 is still pressed, and the
                                                                                                  ' no-selection test relies on this.
                                                                                                  For Each casella As CheckBox In caselle
                                                                                                      casella.Checked = True
                                                                                                  Next
                                                                                                  principale.Button1.PerformClick()
                                                                                              End Sub, DialogResult.Yes))
        testi = mostrati
        Return registrati
    End Function

    ''' <summary>
    ''' Starts Form1 with the chosen record version, V3 unless told otherwise, and raises Activated
    ''' so the deposits are loaded before an export.
    ''' </summary>
    Private Shared Function Attiva(Optional versioneAnagrafica As String = "V3") As Form1
        Dim principale As Form1 = Avvia(versioneAnagrafica:=versioneAnagrafica)
        SuUI(Sub() Solleva(principale, "Activated"))
        Return principale
    End Function

    ''' <summary>
    ''' Returns, in the order of nomi, the string of each named field under valori.
    ''' </summary>
    Private Shared Function Valori(record As JObject, ParamArray nomi() As String) As String()
        Return nomi.Select(Function(n) record("valori").Value(Of String)(n)).ToArray()
    End Function

    <Fact>
    Public Sub Esporta_i_listini()
        Dim principale As Form1 = Attiva()
        Dim testi As List(Of String) = Nothing
        Dim registrati As List(Of JObject) = Esporta(principale, testi, principale.chklistini)
        ' One record per price list, all with the same operation, in archive order, and
        ' franchising is sent as the text false for each.
        Assert.Equal({"InsertListinoSconto"}, registrati.Select(Function(r) r.Value(Of String)("operazione")).Distinct())
        Assert.Equal({"Listino pubblico", "Rivenditori", "Ingrosso"}, registrati.Select(Function(r) Valori(r, "descrizione")(0)))
        Assert.Equal({"false"}, registrati.Select(Function(r) Valori(r, "franchising")(0)).Distinct())
        Assert.Equal("Importazione eseguita!", testi.Last())
    End Sub

    <Fact>
    Public Sub Esporta_i_nomi_dei_campi_opzionali()
        Dim principale As Form1 = Attiva()
        Dim testi As List(Of String) = Nothing
        Dim registrato As JObject = Esporta(principale, testi, principale.chkcampi).Single()
        Assert.Equal("RenameCampiOpzionali", registrato.Value(Of String)("operazione"))
        Dim nomi As String() = registrato("valori")("nomiCampi").Values(Of String)().ToArray()
        Dim usati As String() = registrato("valori")("campiUtilizzati").Values(Of String)().ToArray()
        ' Here 25 names are sent; the seventh is empty and its flag in campiUtilizzati is false,
        ' while the six named ones are flagged true.
        Assert.Equal(25, nomi.Length)
        Assert.Equal({"Descrizione", "Produttore", "Unità di misura", "Note", "Materiale", "Stagione", ""}, nomi.Take(7))
        Assert.Equal({"true", "true", "true", "true", "true", "true", "false"}, usati.Take(7))
    End Sub

    <Fact>
    Public Sub Esporta_le_aliquote_iva()
        Dim principale As Form1 = Attiva()
        Dim testi As List(Of String) = Nothing
        Dim registrati As List(Of JObject) = Esporta(principale, testi, principale.chkiva)
        Assert.Equal({"InsertUpdateIva"}, registrati.Select(Function(r) r.Value(Of String)("operazione")).Distinct())
        ' Code 22 keeps 22 as its rate with 100 deductible, while code N4 carries rate 0 and
        ' deductible 0; three rates are sent in all.
        Assert.Equal({"22", "22", "Iva 22%", "Aliquota ordinaria 22%", "100"}, Valori(registrati.Single(Function(r) Valori(r, "codice")(0) = "22"), "codice", "aliquota", "descrBreve", "descrLunga", "percDetraibile"))
        Assert.Equal({"N4", "0", "0"}, Valori(registrati.Single(Function(r) Valori(r, "codice")(0) = "N4"), "codice", "aliquota", "percDetraibile"))
        Assert.Equal(3, registrati.Count)
    End Sub

    <Fact>
    Public Sub Esporta_gli_articoli_V3_con_varianti_giacenza_lotti_e_foto_e_segnala_il_rifiutato()
        Dim principale As Form1 = Attiva("V3")
        Dim testi As List(Of String) = Nothing
        Dim registrati As List(Of JObject) = Esporta(principale, testi, principale.chkarticoli, principale.chkgiacenza, principale.chkimmagini)

        ' Only InsertAnagraficaV3 records are articles; the same export also records the photo,
        ' and the article with IDArticolo 4 does not appear here but is reported in the messages.
        Dim articoli As List(Of JObject) = registrati.Where(Function(r) r.Value(Of String)("operazione") = "InsertAnagraficaV3").ToList()
        Assert.Equal({"MAG001", "PEN002", "LIB003"}, articoli.Select(Function(r) Valori(r, "codice")(0)))
        Dim maglietta As JObject = articoli(0)
        ' The first article goes to the selected deposit Sede with id 3, carrying optional fields,
        ' two categories, three prices, VAT code 22 and 18 units.
        Assert.Equal({"Sede", "3", "Maglietta cotone", "Tessiture Rossi", "Cotone", "Estate", "Abbigliamento", "T-shirt", "19.9", "15.5", "12", "22", "18"},
                     Valori(maglietta, "deposito", "IDDeposito", "opzionale1", "opzionale2", "opzionale5", "opzionale6", "strCategoria1", "strCategoria2", "prza", "przb", "przc", "iva", "qt"))
        ' The serials of the first article are its size/colour pairs, asserted in alphabetical
        ' order.
        Assert.Equal({"L/Rosso", "M/Blu", "M/Rosso", "S/Blu"}, maglietta("valori")("seriali").Values(Of String)())
        Assert.Equal("57", Valori(articoli(2), "qt")(0))

        ' strVarianti is JSON text holding an array; each element is read again from its text as
        ' an object, and there are six variants against four serials.
        Dim varianti As List(Of JObject) = JArray.Parse(Valori(maglietta, "strVarianti")(0)).Select(Function(v) JObject.Parse(v.ToString())).ToList()
        Assert.Equal(6, varianti.Count)
        ' The variant coded 8001234567890 has 7 units, and lista_valori_varianti, another JSON
        ' text, lists its pairs Taglia M and Colore Blu.
        Dim mBlu As JObject = varianti.Single(Function(v) v.Value(Of String)("codice") = "8001234567890")
        Assert.Equal(7, mBlu.Value(Of Double)("qt"))
        Assert.Equal({"Taglia=M", "Colore=Blu"}, JArray.Parse(mBlu.Value(Of String)("lista_valori_varianti")).Select(Function(x) JObject.Parse(x.ToString())).Select(Function(x) x.Value(Of String)("strVariante") & "=" & x.Value(Of String)("strVarianteValore")))

        Dim foto As JObject = registrati.Single(Function(r) r.Value(Of String)("operazione") = "InsertFotoAnagrafica")
        ' The photo is linked to the second article by its id, and its decoded bytes must begin
        ' with FF D8.
        Assert.Equal(articoli(1).Value(Of String)("id"), Valori(foto, "IDAnagrafica")(0))
        Assert.Equal({&HFF, &HD8}, Convert.FromBase64String(Valori(foto, "base64String")(0)).Take(2).Select(Function(b) CInt(b)))

        ' Skip(1) drops the first dialog text; the rest are the success message and the error
        ' list, whose line ends with vbNewLine and gives an empty description for IDArticolo 4.
        Assert.Equal({"Importazione eseguita!", "Articolo '' (IDArticolo 4): rifiutato da Bman (risposta 0)" & vbNewLine}, testi.Skip(1))
    End Sub

    <Fact>
    Public Sub Esporta_gli_articoli_V1_con_le_matrici_taglie_colori_e_senza_giacenza()
        Dim principale As Form1 = Attiva("V1")
        Dim testi As List(Of String) = Nothing
        ' V1 sends matrices indexed by colour then size: the Blu row and M column give 7 units and
        ' code 8001234567890, matching the V3 variant; cells without their own code carry
        ' code/size/colour, with Rosso shown as Ross, and qt is 0 because stock is not ticked.
        Dim registrati As List(Of JObject) = Esporta(principale, testi, principale.chkarticoli)
        Assert.Equal({"InsertAnagrafica"}, registrati.Select(Function(r) r.Value(Of String)("operazione")).Distinct())
        Assert.Equal({"MAG001", "[""S"",""M"",""L""]", "[""Blu"",""Rosso""]", "[[""5"",""7"",""0""],[""0"",""4"",""2""]]",
                      "[[""MAG001/S/Blu"",""8001234567890"",""MAG001/L/Blu""],[""8001234567883"",""MAG001/M/Ross"",""MAG001/L/Ross""]]", "0"},
                     Valori(registrati(0), "codice", "arrTaglie", "arrColori", "qtTc", "codiciTC", "qt"))
        ' An article without sizes or colours still sends both arrays, empty.
        Assert.Equal({"[]", "[]"}, Valori(registrati(1), "arrTaglie", "arrColori"))
    End Sub

    <Fact>
    Public Sub La_giacenza_conta_solo_i_magazzini_associati_al_deposito()
        Dim principale As Form1 = Attiva()
        ' Row 3 is the deposit "Outlet", row 1 the warehouse "Magazzino principale"; row 2, "Negozio
        ' centro", is ticked and then unticked.
        Associa(principale, 3, 1, 2, 2)
        ' Index 2 of cmb is Outlet, the deposit in row 3 of the association.
        SuUI(Sub() principale.cmb.SelectedIndex = 2)
        Dim testi As List(Of String) = Nothing
        Dim registrati As List(Of JObject) = Esporta(principale, testi, principale.chkarticoli)
        Assert.Equal({"Outlet", "9"}, Valori(registrati(0), "deposito", "IDDeposito"))
        ' Only the warehouse kept in the association counts: the first article drops from 18 to
        ' 12, and the second keeps only lot L2024A.
        Assert.Equal({"12", "15", "40"}, registrati.Select(Function(r) Valori(r, "qt")(0)))
        Assert.Equal({"L2024A"}, registrati(1)("valori")("seriali").Values(Of String)())
    End Sub

    <Fact>
    Public Sub Esporta_i_contatti()
        Dim principale As Form1 = Attiva()
        Dim testi As List(Of String) = Nothing
        Dim registrati As List(Of JObject) = Esporta(principale, testi, principale.chkcontatti)
        ' Contacts are sent with tipoContatto 1 for the first and 2 for the second, three records
        ' in all.
        Assert.Equal({"InsertContatto"}, registrati.Select(Function(r) r.Value(Of String)("operazione")).Distinct())
        Assert.Equal({"Sede", "1", "Rossi Mario S.r.l.", "01234567890", "Via Roma 1", "20121", "Milano", "MI", "info@rossi.example", "rossi@pec.example", "02 1234567", "333 1234567"},
                     Valori(registrati(0), "deposito", "tipoContatto", "ragioneSociale", "partitaIva", "indirizzo", "cap", "comune", "provincia", "email1", "pec", "telefono1", "cellulare"))
        Assert.Equal({"2", "Forniture Bianchi S.p.A."}, Valori(registrati(1), "tipoContatto", "ragioneSociale"))
        Assert.Equal(3, registrati.Count)
    End Sub

    <Fact>
    Public Sub Importa_in_Bman_dal_menu_mostra_e_svuota_gli_errori_come_il_pulsante()
        Dim principale As Form1 = Attiva("V1")
        ' The menu item yields the same texts as Button1, and errori_log is empty afterwards, so
        ' the collected errors are cleared once shown.
        Dim testi As List(Of String) = Rispondendo(Sub()
                                                       principale.chkarticoli.Checked = True
                                                       principale.ProcediConLesportazioneToolStripMenuItem.PerformClick()
                                                   End Sub, DialogResult.Yes)
        Assert.Equal({"Importazione eseguita!", "Articolo '' (IDArticolo 4): rifiutato da Bman (risposta 0)" & vbNewLine}, testi.Skip(1))
        Assert.Equal("", Procedure.errori_log)
    End Sub

    <Fact>
    Public Sub Senza_dati_scelti_o_senza_impostazioni_lesportazione_non_parte()
        Dim principale As Form1 = Attiva()
        Dim testi As List(Of String) = Nothing
        ' With no box ticked, nothing is recorded and the only dialog is the no-selection message.
        Assert.Empty(Esporta(principale, testi))
        Assert.Equal({"Non hai selezionato dati da esportare!"}, testi)
        ' Stock and images go only with the articles.
        Assert.Empty(Esporta(principale, testi, principale.chkgiacenza, principale.chkimmagini))
        Assert.Equal({"Non hai selezionato dati da esportare!"}, testi)

        ' With the key cleared, the settings message appears instead, even with a list box ticked,
        ' and nothing is recorded.
        SuUI(Sub() Procedure.chiaveapi = "")
        Assert.Empty(Esporta(principale, testi, principale.chklistini))
        Assert.Equal({"Scegli prima dalle impostazioni il percorso, la versione di Danea EasyFatt e la chiave API Bman!"}, testi)
    End Sub
End Class
