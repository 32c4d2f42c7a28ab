' Copies data from a local archive to the remote service reached through bmanservice: price lists,
' optional field names, VAT codes, articles with stock and size/colour variants, and contacts.
' State is shared through module fields. leggi_impostazioni reads the INI file and builds the
' connection strings, and apri_db_danea_new opens con_danea_new (Firebird) or con_danea (OleDb)
' according to versionedanea. leggi_danea and the stock helpers then query whichever connection is
' open. Each import walks one table, makes one service call per row, appends rejections and
' exceptions to errori_log, advances Form1.ProgressBar1 and moves on, so one bad row never stops
' the rest.
Imports Newtonsoft.Json
Module Procedure

    ''' <summary>
    ''' Service proxy used by every import method. It is called without a null check, so it must be
    ''' assigned before any import runs.
    ''' </summary>
    Public bmanservice As it.bman.cloud1.bManApi
    Public con_danea As OleDb.OleDbConnection
    Public con_danea_new As FirebirdSql.Data.FirebirdClient.FbConnection
    ''' <summary>
    ''' Accumulates one line per rejected or failed row across all imports. Each line names the item
    ''' and either the service's reply value or the exception message, and ends with vbNewLine.
    ''' </summary>
    Public errori_log As String
    ''' <summary>
    ''' Deposit names compared with Form1.cmb.Text when building the warehouse filter. Only the
    ''' first i_bman entries are scanned.
    ''' </summary>
    Public vet_bman() As String
    Public vet(,) As Integer
    ''' <summary>
    ''' Indexed by deposit position in Form1.cmb and then by slot. Each cell is a warehouse code,
    ''' and empty cells are skipped when the filter is built.
    ''' </summary>
    Public vet_mag(,) As String
    ''' <summary>
    ''' Connection string read only by apri_db for the separate con connection.
    ''' </summary>
    Public str_conn As String
    Public con As OleDb.OleDbConnection
    Public str_conn_danea_new As String = ""
    Public str_conn_danea_access As String = ""

    Private Declare Auto Function GetPrivateProfileString Lib "kernel32.dll" (ByVal lpApplicationName As String,
            ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String,
            ByVal nSize As Integer, ByVal lpFileName As String) As Integer

    Private Declare Auto Function WritePrivateProfileString Lib "kernel32.dll" (ByVal lpApplicationName As String,
        ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer

    Public percorsodanea As String = ""
    Public versionedanea As String = ""
    Public versioneAnagrafica As String = ""
    Public chiaveapi As String = ""
    ''' <summary>
    ''' Inserted before and after every table and column name in the Firebird queries. leggi_danea
    ''' strips it again for the Access path.
    ''' </summary>
    Public dpa As String = ""
    ''' <summary>
    ''' Used as the title of the connection error message box.
    ''' </summary>
    Public software_house As String = "DaneaToBman"

    ''' <summary>
    ''' Number of valid entries in vet_bman. The filter loops run from 0 to i_bman - 1.
    ''' </summary>
    Public i_bman As Integer = 0
    ''' <summary>
    ''' Reads one key through the Windows profile API into a 255-space buffer and returns only the
    ''' characters the API reports as copied. A missing file, section or key yields lpDefault, or an
    ''' empty string when that is empty too.
    ''' </summary>
    Public Function IniRead(Filename As String, Section As String, Key As String, Optional lpDefault As String = "", Optional bRaiseError As Boolean = False) As String
        'Lettura valore da file INI
        Dim sKey As String
        ' The buffer length caps the value. The API copies at most nSize - 1 characters, so longer
        ' values come back cut to 254.
        sKey = New String(" ", 255) 'Pulizia stringa output da possibili precedenti valori
        Dim Charcount As Integer = GetPrivateProfileString(Section, Key, lpDefault, sKey, sKey.Length, Filename)
        ' A count of zero cannot be told apart from a key that exists but holds an empty value, so
        ' with bRaiseError set an empty value also throws.
        If Charcount = 0 Then
            If bRaiseError Then
                Dim sMsg As String
                If Not IO.File.Exists(Filename) Then
                    sMsg = "Impossibile aprire il file INI" & Filename
                Else
                    sMsg = "La sezione o la chiave sono errate oppure l’accesso al file non è consentito"
                End If
                Throw New Exception(sMsg)
            End If
        End If
        ' Charcount excludes the terminating null, so the substring drops the unused padding
        ' spaces.
        Return sKey.Substring(0, Charcount)
    End Function

    ''' <summary>
    ''' Writes one key, creating the section or file as the API allows. Returns False when the API
    ''' returns zero, and throws instead only if bRaiseError is set.
    ''' </summary>
    Public Function IniWrite(Filename As String, Section As String, Key As String, Value As String, Optional bRaiseError As Boolean = False) As Boolean
        'Scrittura valore da file INI
        Dim i As Integer = WritePrivateProfileString(Section, Key, Value, Filename)
        If i = 0 And bRaiseError Then
            Dim sMsg As String
            If Not IO.File.Exists(Filename) Then
                sMsg = "Impossibile aprire il file INI" & Filename
            Else
                sMsg = "Accesso al file non consentito"
            End If
            Throw New Exception(sMsg)
        End If
        Return IIf(i = 0, False, True)
    End Function

    Public Sub leggi_impostazioni()
        ' Reads the settings file as Form1_Load does, then builds the connection strings from
        ' Percorso: Firebird for archives from 2017.36 (empty for the others, so that the size and
        ' colour barcodes are read through OleDb), OleDb for the older Access ones.
        If System.IO.File.Exists("C:\DaneaToBman\Impostazioni.ini") Then
            ' When the INI file is missing, these fields keep their earlier values (initially
            ' empty), and the connection strings below are still built from them.
            percorsodanea = IniRead("C:\DaneaToBman\Impostazioni.ini", "Impostazioni", "Percorso", "", False)
            versionedanea = IniRead("C:\DaneaToBman\Impostazioni.ini", "Impostazioni", "Versione", "", False)
            chiaveapi = IniRead("C:\DaneaToBman\Impostazioni.ini", "Impostazioni", "ChiaveAPI", "", False)
            versioneAnagrafica = IniRead("C:\DaneaToBman\Impostazioni.ini", "Impostazioni", "VersioneAnagrafica", "", False)
            ' The "V3" default applies only when the file exists and the key is absent or empty.
            ' It decides which InsertAnagrafica overload importa_articoliV3 uses.
            If versioneAnagrafica = "" Then versioneAnagrafica = "V3"
        End If

        str_conn_danea_new = If(versionedanea <> "V", "User=SYSDBA;Password=masterkey;Database=" & percorsodanea & ";DataSource=localhost;Port=3050;Dialect=3;Charset=UTF8;ServerType=0", "")
        str_conn_danea_access = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & percorsodanea
    End Sub

    ''' <summary>
    ''' Opens the archive connection chosen by versionedanea and stores it in con_danea_new or
    ''' con_danea, which the rest of the module reads. Returns an empty string on success and the
    ''' exception message on failure, so callers test for "".
    ''' </summary>
    Public Function apri_db_danea_new(Optional messaggio As Integer = 0,
                                      Optional new_str_conn_mexal As String = "") As String

        Try

            If versionedanea <> "V" Then

                ' The override string applies only to the Firebird branch. The OleDb branch always
                ' uses str_conn_danea_access.
                If new_str_conn_mexal = "" Then
                    new_str_conn_mexal = str_conn_danea_new
                End If

                con_danea_new = New FirebirdSql.Data.FirebirdClient.FbConnection(new_str_conn_mexal)
                con_danea_new.Open()
                apri_db_danea_new = ""

            Else
                con_danea = New OleDb.OleDbConnection(str_conn_danea_access)
                con_danea.Open()
                apri_db_danea_new = ""
            End If

        Catch ex As Exception
            apri_db_danea_new = ex.Message
            ' Only a messaggio of 0 shows the box. Any other value lets the caller handle the
            ' returned text silently.
            If messaggio = 0 Then
                MsgBox("ERRORE NELLA CONNESSIONE AL DATABASE FIREBIRD!" & vbNewLine & "Stringa di connessione: " & str_conn_danea_new & vbNewLine & "Dettagli Errore: " & apri_db_danea_new, MsgBoxStyle.Critical, software_house)
            End If
        End Try

    End Function
    ''' <summary>
    ''' Opens con from str_conn and returns "" or the error text, like apri_db_danea_new, but never
    ''' shows a message.
    ''' </summary>
    Public Function apri_db(Optional messaggio As Integer = 0) As String

        Try
            con = New OleDb.OleDbConnection(str_conn)
            con.Open()
            apri_db = ""
        Catch ex As Exception
            apri_db = ex.Message

        End Try

    End Function
    ''' <summary>
    ''' Closes the connection matching versionedanea, so versionedanea must not change between
    ''' opening and closing.
    ''' </summary>
    Public Sub chiudi_db_new()

        ' Resume Next turns a connection that was never opened (still Nothing) or is already
        ' closed into a silent no-op.
        On Error Resume Next
        If versionedanea <> "V" Then
            con_danea_new.Close()
        Else
            con_danea.Close()
        End If

    End Sub

    ''' <summary>
    ''' OleDb overload: any query error propagates to the caller as an exception.
    ''' </summary>
    Public Function crea_table(ByVal sql As String, ByVal con As OleDb.OleDbConnection) As DataTable
        Dim table As New DataTable
        Dim da As New OleDb.OleDbDataAdapter(sql, con)
        da.Fill(table)
        crea_table = table
    End Function

    ''' <summary>
    ''' Firebird overload: a failing query returns an empty table and puts the message in errore.
    ''' Callers that omit errore therefore see a failed query as zero rows, and their loops simply
    ''' do nothing.
    ''' </summary>
    Public Function crea_table(ByVal sql As String, ByVal con_ As FirebirdSql.Data.FirebirdClient.FbConnection, Optional ByRef errore As String = "") As DataTable
        Try
            Dim table As New DataTable
            Dim da As New FirebirdSql.Data.FirebirdClient.FbDataAdapter(sql, con_)
            da.Fill(table)
            Return table
        Catch ex As Exception
            Dim table As New DataTable
            crea_table = table
            errore = ex.Message
            Exit Function
        End Try
    End Function

    ''' <summary>
    ''' Normalises a field value for comparison and concatenation: DBNull becomes "", and anything
    ''' else is converted to text and trimmed. For example, "  ABC " gives "ABC".
    ''' </summary>
    Public Function isn(ByVal str As Object) As String
        If IsDBNull(str) Then
            str = ""
        Else
            str = Trim(CStr(str))
        End If
        isn = str
    End Function

    ''' <summary>
    ''' Doubles single quotes so a value can sit inside a quoted SQL literal: "D'Ass" becomes
    ''' "D''Ass".
    ''' </summary>
    Public Function Radd(ByVal stringa As String) As String
        Return Replace(stringa, "'", "''")
    End Function

    ''' <summary>
    ''' Encodes the image in the given format into memory and returns the bytes as a Base64 string.
    ''' importa_articoliV3 uses it to send article images as JPEG.
    ''' </summary>
    Function ImageToBase64(image As System.Drawing.Image, ByVal format As System.Drawing.Imaging.ImageFormat) As String
        Using ms As System.IO.MemoryStream = New System.IO.MemoryStream()
            image.Save(ms, format)
            Dim imageBytes As Byte() = ms.ToArray()
            Dim base64String As String = Convert.ToBase64String(imageBytes)
            Return base64String

        End Using
    End Function

    ''' <summary>
    ''' The stream is not disposed because an image built with Image.FromStream keeps reading from
    ''' its stream for as long as the image lives.
    ''' </summary>
    Function Base64ToImage(ByVal base64String As String) As Image
        Dim bytes As Byte() = Convert.FromBase64String(base64String)
        Dim ms As New System.IO.MemoryStream(bytes, 0, bytes.Length)
        ms.Write(bytes, 0, bytes.Length)
        Dim returnImage As Image = Image.FromStream(ms, True)
        Return returnImage
    End Function


    ''' <summary>
    ''' giacenza receives the article's stock: loaded less unloaded over all its movements that the
    ''' warehouse filter keeps.
    ''' </summary>
    Public Sub crea_vettori_settori(ByVal idart As Integer, ByRef seriali() As String, Optional ByRef giacenza As Integer = 0)
        Dim dati As DataTable
        Dim qt_caricata, qt_scaricata, qt As Integer
        Dim add_mag As String = ""
        ' The warehouse filter applies only when the second entry of cmb_mag_danea is selected.
        ' Row k of vet_mag lists the warehouses of the k-th deposit in Form1.cmb, as frm_mag
        ' stores them, so the selected deposit's row is read when vet_bman holds it. The
        ' non-empty ones are ORed.
        ' For example, "A" and "B" give " AND (Magazz='A' OR Magazz='B')". With no non-empty
        ' entries, no filter is added.
        If Form1.cmb_mag_danea.SelectedIndex = 1 Then
            For i = 0 To i_bman - 1
                If Form1.cmb.Text = isn(vet_bman(i)) Then
                    For j = 0 To UBound(vet_mag, 2)
                        If isn(vet_mag(Form1.cmb.SelectedIndex, j)) <> "" Then
                            If add_mag = "" Then
                                add_mag = " AND (Magazz='" & Radd(isn(vet_mag(Form1.cmb.SelectedIndex, j))) & "'"
                            Else
                                add_mag = add_mag & " OR Magazz='" & Radd(isn(vet_mag(Form1.cmb.SelectedIndex, j))) & "'"
                            End If
                        End If
                    Next
                    If add_mag <> "" Then add_mag = add_mag & ")"
                End If
            Next
        End If
        ' Groups the article's movements by Lotto, so each row carries one lot's total loaded and
        ' unloaded quantities. On Firebird, the Magazz names inside the filter are quoted with dpa
        ' as well.
        If versionedanea <> "V" Then
            dati = crea_table("SELECT " & dpa & "Lotto" & dpa & ",SUM(" & dpa & "QtaCaricata" & dpa & "),SUM(" & dpa & "QtaScaricata" & dpa & ") FROM " & dpa & "TMovMagazz" & dpa & " WHERE " & dpa & "IDArticolo" & dpa & "=" & idart & Replace(add_mag, "Magazz=", dpa & "Magazz" & dpa & "=") & " GROUP BY " & dpa & "Lotto" & dpa & " ORDER BY " & dpa & "Lotto" & dpa, con_danea_new)
        Else
            dati = crea_table("SELECT Lotto,SUM(QtaCaricata),SUM(QtaScaricata) FROM TMovMagazz WHERE IDArticolo=" & idart & add_mag & " GROUP BY Lotto ORDER BY Lotto", con_danea)
        End If

        Dim indice As Integer = 0
        giacenza = 0
        For i = 0 To dati.Rows.Count - 1
            ' Int floors fractional sums, so loaded 10.5 and unloaded 3 give 10 - 3 = 7. A NULL
            ' sum counts as 0.
            If IsNumeric(dati.Rows(i)(1)) Then qt_caricata = Int(dati.Rows(i)(1)) Else qt_caricata = 0
            If IsNumeric(dati.Rows(i)(2)) Then qt_scaricata = Int(dati.Rows(i)(2)) Else qt_scaricata = 0
            qt = qt_caricata - qt_scaricata
            giacenza = giacenza + qt
            ' Every lot counts toward giacenza, but only lots with a positive balance and a
            ' non-empty name become serials. For lots A (5 in, 2 out) and B (1 in, 4 out),
            ' giacenza is 0 and seriali is {"A"}.
            If qt > 0 And isn(dati.Rows(i)(0)) <> "" Then
                ' seriali grows one slot at a time from index 0. When no lot qualifies, it is left
                ' as the caller passed it, which is the empty array in importa_articoliV3.
                ReDim Preserve seriali(indice)
                seriali(indice) = isn(dati.Rows(i)(0))
                indice = indice + 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Builds the size and colour data for the plain InsertAnagrafica overload as JSON text. The
    ''' outputs are the size list, the colour list, and four matrices indexed first by colour and
    ''' then by size: barcodes, stock, reorder-below level and reorder quantity. Unlike the list
    ''' version, stock here ignores the warehouse filter.
    ''' </summary>
    Public Sub crea_vettori_taglie_colori(ByVal codart As String, ByVal idart As Integer, ByRef arrTaglie As String, ByRef arrColori As String, ByRef sottoscortaTc As String, ByRef riordinoTc As String, ByRef qtTcS As String, ByRef codiciTCs As String)
        Dim dati As DataTable

        If versionedanea <> "V" Then
            dati = crea_table("SELECT " & dpa & "Taglia" & dpa & " FROM " & dpa & "TArticoliTaglie" & dpa & " WHERE " & dpa & "IDArticolo" & dpa & "=" & idart & " ORDER BY " & dpa & "Ordinam" & dpa, con_danea_new)
        Else
            dati = crea_table("SELECT Taglia FROM TArticoliTaglie WHERE IDArticolo=" & idart & " ORDER BY Ordinam", con_danea)
        End If
        ' With no rows, the bound is -1 and the array is empty, so every inner matrix row is empty
        ' too. With no colours, all four matrices serialise as "[]".
        Dim arrTaglieT(dati.Rows.Count - 1) As String
        For i As Integer = 0 To arrTaglieT.Length - 1
            arrTaglieT(i) = isn(dati.Rows(i)("Taglia"))
        Next

        If versionedanea <> "V" Then
            dati = crea_table("SELECT * FROM " & dpa & "TArticoliColori" & dpa & " WHERE " & dpa & "IDArticolo" & dpa & "=" & idart & " ORDER BY " & dpa & "Colore" & dpa, con_danea_new)
        Else
            dati = crea_table("SELECT * FROM TArticoliColori WHERE IDArticolo=" & idart & " ORDER BY Colore", con_danea)
        End If

        Dim arrColoriT(dati.Rows.Count - 1) As String

        For i As Integer = 0 To arrColoriT.Length - 1
            arrColoriT(i) = isn(dati.Rows(i)("Colore"))
        Next

        ' One inner array per colour, each as long as the size list. Sizes follow Ordinam and
        ' colours follow the alphabetical ORDER BY Colore, and both orders must stay aligned with
        ' arrTaglie and arrColori.
        Dim arrCodBarre(arrColoriT.Length - 1)() As String

        Dim arrSottoscortaTc(arrColoriT.Length - 1)() As String
        Dim arrRiordinoTc(arrColoriT.Length - 1)() As String
        Dim arrQt(arrColoriT.Length - 1)() As String

        For x As Integer = 0 To arrColoriT.Length - 1

            Dim arrtaglieSingolo(arrTaglieT.Length - 1) As String
            arrCodBarre(x) = arrtaglieSingolo

            Dim arrSottoscortaTCSingolo(arrTaglieT.Length - 1) As String
            arrSottoscortaTc(x) = arrSottoscortaTCSingolo

            Dim arrRiordinoTCSingolo(arrTaglieT.Length - 1) As String
            arrRiordinoTc(x) = arrRiordinoTCSingolo

            Dim arrQtaTCSingolo(arrTaglieT.Length - 1) As String
            arrQt(x) = arrQtaTCSingolo

            For y As Integer = 0 To arrTaglieT.Length - 1

                If versionedanea <> "V" Then
                    ' Stock for one combination comes from movements whose Lotto is "size/colour".
                    ' For example, size "M" and colour "Rosso" match Lotto "M/Rosso".
                    dati = crea_table("SELECT SUM(" & dpa & "QtaCaricata" & dpa & "),SUM(" & dpa & "QtaScaricata" & dpa & ") FROM " & dpa & "TMovMagazz" & dpa & " WHERE " & dpa & "IDArticolo" & dpa & "=" & idart & " AND " & dpa & "Lotto" & dpa & "='" & Radd(arrTaglieT(y)) & "/" & Radd(arrColoriT(x)) & "' GROUP BY " & dpa & "Lotto" & dpa & " ORDER BY " & dpa & "Lotto" & dpa, con_danea_new)
                Else
                    dati = crea_table("SELECT SUM(QtaCaricata),SUM(QtaScaricata) FROM TMovMagazz WHERE IDArticolo=" & idart & " AND Lotto='" & Radd(arrTaglieT(y)) & "/" & Radd(arrColoriT(x)) & "' GROUP BY Lotto ORDER BY Lotto", con_danea)
                End If
                ' The matrices are String arrays, so numbers are stored as text and serialise as
                ' strings such as "0" or "3", not as JSON numbers.
                If dati.Rows.Count = 0 Then
                    arrQt(x)(y) = 0
                Else
                    Dim query_qt_caricata As Integer = 0
                    Dim query_qt_scaricata As Integer = 0
                    If IsNumeric(dati.Rows(0)(0)) Then query_qt_caricata = dati.Rows(0)(0)
                    If IsNumeric(dati.Rows(0)(1)) Then query_qt_scaricata = dati.Rows(0)(1)
                    arrQt(x)(y) = query_qt_caricata - query_qt_scaricata
                End If

                If str_conn_danea_new <> "" Then
                    dati = crea_table("SELECT " & dpa & "CodBarre" & dpa & " FROM " & dpa & "TArticoliTaglieColori" & dpa & " WHERE " & dpa & "IDArticolo" & dpa & "=" & idart & " AND " & dpa & "Colore" & dpa & "='" & Radd(arrColoriT(x)) & "' AND " & dpa & "Taglia" & dpa & "='" & Radd(arrTaglieT(y)) & "'", con_danea_new)
                Else
                    dati = crea_table("SELECT CodBarre FROM TArticoliTaglieColori WHERE IDArticolo=" & idart & " AND Colore='" & Radd(arrColoriT(x)) & "' AND Taglia='" & Radd(arrTaglieT(y)) & "'", con_danea)
                End If

                If dati.Rows.Count = 0 OrElse IsDBNull(dati.Rows(0)(0)) Then
                    ' With no barcode row, or a NULL barcode, the code is built from the article
                    ' code, the size and the first four characters of the colour. For example,
                    ' "ABC", "M" and "Rosso" give "ABC/M/Ross".
                    arrCodBarre(x)(y) = codart & "/" & arrTaglieT(y) & "/" & Mid(arrColoriT(x), 1, 4)
                Else
                    arrCodBarre(x)(y) = dati.Rows(0)(0)
                End If
                ' The reorder-below and reorder matrices are always filled with "0", because no
                ' such values are read from the archive.
                arrSottoscortaTc(x)(y) = 0
                arrRiordinoTc(x)(y) = 0
            Next
        Next

        ' For sizes S and M and colours Blu and Rosso, qtTcS is [[qBluS,qBluM],[qRossoS,qRossoM]],
        ' with the colour on the outer level.
        arrTaglie = JsonConvert.SerializeObject(arrTaglieT)
        arrColori = JsonConvert.SerializeObject(arrColoriT)
        sottoscortaTc = JsonConvert.SerializeObject(arrSottoscortaTc)
        riordinoTc = JsonConvert.SerializeObject(arrRiordinoTc)
        qtTcS = JsonConvert.SerializeObject(arrQt)
        codiciTCs = JsonConvert.SerializeObject(arrCodBarre)

    End Sub

    ''' <summary>
    ''' Builds the variant list for the V3 InsertAnagrafica overload. It makes one strVarianti per
    ''' colour and size pair, in colour-major order, so 2 colours and 3 sizes give 6 entries. Its
    ''' stock, unlike crea_vettori_taglie_colori, honours the same warehouse filter as
    ''' crea_vettori_settori.
    ''' </summary>
    Public Sub crea_lista_varianti_taglie_colori(ByVal codart As String, ByVal idart As Integer, ByRef lista_varianti As String)
        Dim dati As DataTable

        Dim add_mag As String = ""
        If Form1.cmb_mag_danea.SelectedIndex = 1 Then
            For i = 0 To i_bman - 1
                If Form1.cmb.Text = isn(vet_bman(i)) Then
                    For j = 0 To UBound(vet_mag, 2)
                        If isn(vet_mag(Form1.cmb.SelectedIndex, j)) <> "" Then
                            If add_mag = "" Then
                                add_mag = " AND (Magazz='" & Radd(isn(vet_mag(Form1.cmb.SelectedIndex, j))) & "'"
                            Else
                                add_mag = add_mag & " OR Magazz='" & Radd(isn(vet_mag(Form1.cmb.SelectedIndex, j))) & "'"
                            End If
                        End If
                    Next
                    If add_mag <> "" Then add_mag = add_mag & ")"
                End If
            Next
        End If


        ' A single strVarianti instance is reused for every pair. This works only because each
        ' pair is serialised before the next overwrites its fields.
        Dim strvarianti As New Procedure.strVarianti

        Dim lista_varianti_multi() As String

        Dim indice_lista As Integer = 0

        If versionedanea <> "V" Then
            dati = crea_table("SELECT " & dpa & "Taglia" & dpa & " FROM " & dpa & "TArticoliTaglie" & dpa & " WHERE " & dpa & "IDArticolo" & dpa & "=" & idart & " ORDER BY " & dpa & "Ordinam" & dpa, con_danea_new)
        Else
            dati = crea_table("SELECT Taglia FROM TArticoliTaglie WHERE IDArticolo=" & idart & " ORDER BY Ordinam", con_danea)
        End If

        Dim arrTaglieT(dati.Rows.Count - 1) As String
        For i As Integer = 0 To arrTaglieT.Length - 1
            arrTaglieT(i) = isn(dati.Rows(i)("Taglia"))
        Next

        If versionedanea <> "V" Then
            dati = crea_table("SELECT * FROM " & dpa & "TArticoliColori" & dpa & " WHERE " & dpa & "IDArticolo" & dpa & "=" & idart & " ORDER BY " & dpa & "Colore" & dpa, con_danea_new)
        Else
            dati = crea_table("SELECT * FROM TArticoliColori WHERE IDArticolo=" & idart & " ORDER BY Colore", con_danea)
        End If

        Dim arrColoriT(dati.Rows.Count - 1) As String

        For i As Integer = 0 To arrColoriT.Length - 1
            arrColoriT(i) = isn(dati.Rows(i)("Colore"))
        Next

        For x As Integer = 0 To arrColoriT.Length - 1
            For y As Integer = 0 To arrTaglieT.Length - 1

                If versionedanea <> "V" Then
                    ' The warehouse filter is appended after the Lotto match, and on Firebird the
                    ' Magazz names inside it are quoted with dpa.
                    dati = crea_table("SELECT SUM(" & dpa & "QtaCaricata" & dpa & "),SUM(" & dpa & "QtaScaricata" & dpa & ") FROM " & dpa & "TMovMagazz" & dpa & " WHERE " & dpa & "IDArticolo" & dpa & "=" & idart & " AND " & dpa & "Lotto" & dpa & "='" & Radd(arrTaglieT(y)) & "/" & Radd(arrColoriT(x)) & "'" & Replace(add_mag, "Magazz=", dpa & "Magazz" & dpa & "=") & " GROUP BY " & dpa & "Lotto" & dpa & " ORDER BY " & dpa & "Lotto" & dpa, con_danea_new)
                Else
                    dati = crea_table("SELECT SUM(QtaCaricata),SUM(QtaScaricata) FROM TMovMagazz WHERE IDArticolo=" & idart & " AND Lotto='" & Radd(arrTaglieT(y)) & "/" & Radd(arrColoriT(x)) & "'" & add_mag & " GROUP BY Lotto ORDER BY Lotto", con_danea)
                End If

                ' The difference of two Integer sums, held as Double to match strVarianti.qt. A
                ' missing movement row gives 0.
                Dim query_qt As Double
                If dati.Rows.Count = 0 Then
                    query_qt = 0
                Else
                    Dim query_qt_caricata As Integer = 0
                    Dim query_qt_scaricata As Integer = 0
                    If IsNumeric(dati.Rows(0)(0)) Then query_qt_caricata = dati.Rows(0)(0)
                    If IsNumeric(dati.Rows(0)(1)) Then query_qt_scaricata = dati.Rows(0)(1)
                    query_qt = query_qt_caricata - query_qt_scaricata
                End If

                If str_conn_danea_new <> "" Then
                    dati = crea_table("SELECT " & dpa & "CodBarre" & dpa & " FROM " & dpa & "TArticoliTaglieColori" & dpa & " WHERE " & dpa & "IDArticolo" & dpa & "=" & idart & " AND " & dpa & "Colore" & dpa & "='" & Radd(arrColoriT(x)) & "' AND " & dpa & "Taglia" & dpa & "='" & Radd(arrTaglieT(y)) & "'", con_danea_new)
                Else
                    dati = crea_table("SELECT CodBarre FROM TArticoliTaglieColori WHERE IDArticolo=" & idart & " AND Colore='" & Radd(arrColoriT(x)) & "' AND Taglia='" & Radd(arrTaglieT(y)) & "'", con_danea)
                End If

                Dim codice_ean As String
                If dati.Rows.Count = 0 OrElse IsDBNull(dati.Rows(0)(0)) Then
                    codice_ean = codart & "/" & arrTaglieT(y) & "/" & Mid(arrColoriT(x), 1, 4)
                Else
                    codice_ean = dati.Rows(0)(0)
                End If

                ' Fields not set here (the price, dimension, tipoCodiceFE and attributo
                ' properties) are serialised with their defaults: null for strings and 0 for
                ' numbers.
                strvarianti.IDAnagraficaVariante = 0
                strvarianti.codice = codice_ean
                strvarianti.qt = query_qt
                strvarianti.sottoscorta = 0
                strvarianti.riordino = 0
                ' Two entries, Taglia then Colore. Each is a ClsItem serialised on its own, so the
                ' outer array holds JSON strings rather than objects.
                Dim strJson(1) As String

                Dim objItem As New ClsItem
                objItem.strVariante = "Taglia"
                objItem.strVarianteValore = arrTaglieT(y)
                strJson(0) = JsonConvert.SerializeObject(objItem)

                objItem.strVariante = "Colore"
                objItem.strVarianteValore = arrColoriT(x)
                strJson(1) = JsonConvert.SerializeObject(objItem)

                ' The value list is JSON text stored in a string property, so it ends up encoded a
                ' second time when strvarianti is serialised.
                strvarianti.lista_valori_varianti = JsonConvert.SerializeObject(strJson)

                ' Each variant is stored as its own JSON string, so lista_varianti is an array of
                ' strings, each holding a serialised strVarianti.
                ReDim Preserve lista_varianti_multi(indice_lista)
                lista_varianti_multi(indice_lista) = JsonConvert.SerializeObject(strvarianti)
                indice_lista = indice_lista + 1
            Next
        Next

        ' When there are no pairs, lista_varianti_multi is still Nothing and serialises as "null".
        ' An empty string is returned only if serialisation throws.
        Try
            lista_varianti = Newtonsoft.Json.JsonConvert.SerializeObject(lista_varianti_multi)
        Catch ex As Exception
            lista_varianti = ""
        End Try

    End Sub

    ''' <summary>
    ''' Runs a query on the archive that apri_db_danea_new opened: with the names in dpa quoting on
    ''' Firebird, without it on the older Access archives.
    ''' </summary>
    Public Function leggi_danea(ByVal sql As String) As DataTable
        ' On Firebird, a failing query returns an empty table through crea_table. On Access, it
        ' throws to the caller.
        If versionedanea <> "V" Then
            Return crea_table(sql, con_danea_new)
        Else
            Return crea_table(Replace(sql, dpa, ""), con_danea)
        End If
    End Function

    ''' <summary>
    ''' The Danea article fields sent in Bman's opzionale1..N, each as column and name: the
    ''' description first, then the other article fields, then the extra fields by the names the
    ''' archive gives them. importa_campi and importa_articoliV3 both follow this order.
    ''' </summary>
    Public Function campi_opzionali() As List(Of String())
        ' Each pair is the TArticoli column that importa_articoliV3 reads, followed by the label
        ' that importa_campi sends. The list position is the opzionale slot, starting at 0.
        Dim campi As New List(Of String()) From {New String() {"Descrizione", "Descrizione"}, New String() {"Produttore", "Produttore"}, New String() {"UM", "Unità di misura"}, New String() {"Note", "Note"}}
        Dim dati As DataTable = leggi_danea("SELECT " & dpa & "NumCampo" & dpa & "," & dpa & "NomeCampo" & dpa & " FROM " & dpa & "TCampiExtra" & dpa & " ORDER BY " & dpa & "NumCampo" & dpa)
        For i As Integer = 0 To dati.Rows.Count - 1
            ' Extra fields with an empty name are skipped. A field with NumCampo 2 named
            ' "Stagione" becomes {"Extra2", "Stagione"}, so column Extra2 must exist in TArticoli.
            If isn(dati.Rows(i)(1)) <> "" Then campi.Add(New String() {"Extra" & dati.Rows(i)(0), isn(dati.Rows(i)(1))})
        Next
        Return campi
    End Function

    ''' <summary>
    ''' Sends each price list name in NumListino order, passing franchising unchanged. Any reply
    ''' below 1 counts as a rejection.
    ''' </summary>
    Public Sub importa_listini(ByVal franchising As Boolean)
        Dim dati As DataTable = leggi_danea("SELECT " & dpa & "NomeListino" & dpa & " FROM " & dpa & "TListini" & dpa & " ORDER BY " & dpa & "NumListino" & dpa)
        Form1.ProgressBar1.Maximum = dati.Rows.Count
        For i As Integer = 0 To dati.Rows.Count - 1
            Dim nome As String = isn(dati.Rows(i)(0))
            Try
                Dim risposta As Integer = bmanservice.InsertListinoSconto(chiaveapi, nome, franchising)
                If risposta < 1 Then errori_log = errori_log & "Listino '" & nome & "': rifiutato da Bman (risposta " & risposta & ")" & vbNewLine
            Catch ex As Exception
                errori_log = errori_log & "Listino '" & nome & "': " & ex.Message & vbNewLine
            End Try
            Form1.ProgressBar1.Value = i + 1
        Next
    End Sub

    ''' <summary>
    ''' Tells the service which of the 25 optional slots are used and their labels, in one call.
    ''' </summary>
    Public Sub importa_campi()
        Dim campi As List(Of String()) = campi_opzionali()
        ' Both arrays have 25 slots (0 to 24), so any fields past the 25th in campi_opzionali are
        ' dropped. With 4 fixed fields and 3 extras, slots 0 to 6 are true and slots 7 to 24 are
        ' false with empty names.
        Dim campiUtilizzati(24) As Boolean
        Dim nomiCampi(24) As String
        For i As Integer = 0 To 24
            campiUtilizzati(i) = i < campi.Count
            nomiCampi(i) = If(i < campi.Count, campi(i)(1), "")
        Next
        Form1.ProgressBar1.Maximum = 1
        Try
            Dim risposta As Object = bmanservice.RenameCampiOpzionali(chiaveapi, campiUtilizzati, nomiCampi, 0)
            If risposta < 1 Then errori_log = errori_log & "Campi opzionali: rifiutati da Bman (risposta " & risposta & ")" & vbNewLine
        Catch ex As Exception
            errori_log = errori_log & "Campi opzionali: " & ex.Message & vbNewLine
        End Try
        Form1.ProgressBar1.Value = 1
    End Sub

    ''' <summary>
    ''' Sends every VAT code with its rate, short and long description, and deductible percentage,
    ''' ordered by CodIva.
    ''' </summary>
    Public Sub importa_iva()
        Dim dati As DataTable = leggi_danea("SELECT " & dpa & "CodIva" & dpa & "," & dpa & "Aliquota" & dpa & "," & dpa & "Descrizione" & dpa & "," & dpa & "DescrizioneEstesa" & dpa & "," & dpa & "PercDetraibile" & dpa & " FROM " & dpa & "TCodIva" & dpa & " ORDER BY " & dpa & "CodIva" & dpa)
        Form1.ProgressBar1.Maximum = dati.Rows.Count
        For i As Integer = 0 To dati.Rows.Count - 1
            Dim codice As String = isn(dati.Rows(i)("CodIva"))
            Try
                ' A non-numeric or NULL Aliquota or PercDetraibile is sent as 0. IIf evaluates
                ' both branches, which is harmless here because neither has side effects.
                Dim risposta As Object = bmanservice.InsertUpdateIva(chiaveapi, codice, IIf(IsNumeric(dati.Rows(i)("Aliquota")), dati.Rows(i)("Aliquota"), 0), isn(dati.Rows(i)("Descrizione")), isn(dati.Rows(i)("DescrizioneEstesa")), IIf(IsNumeric(dati.Rows(i)("PercDetraibile")), dati.Rows(i)("PercDetraibile"), 0), 0, False)
                If risposta < 1 Then errori_log = errori_log & "Aliquota IVA '" & codice & "': rifiutata da Bman (risposta " & risposta & ")" & vbNewLine
            Catch ex As Exception
                errori_log = errori_log & "Aliquota IVA '" & codice & "': " & ex.Message & vbNewLine
            End Try
            Form1.ProgressBar1.Value = i + 1
        Next
    End Sub

    ''' <summary>
    ''' One insert per article into the deposit chosen in Form1: the V3 overload with the variants
    ''' when VersioneAnagrafica is "V3", else the plain one with the size and colour matrices. The
    ''' stock is sent only when giacenza is set.
    ''' </summary>
    Public Sub importa_articoliV3(ByVal giacenza As Boolean)
        ' Form1.cmb_id is read at the same index as Form1.cmb, so the two lists must stay in
        ' parallel and a deposit must be selected.
        Dim deposito As String = Form1.cmb.Text
        Dim id_deposito As Integer = Form1.cmb_id.Items(Form1.cmb.SelectedIndex)
        Dim campi As List(Of String()) = campi_opzionali()
        Dim dati As DataTable = leggi_danea("SELECT * FROM " & dpa & "TArticoli" & dpa & " ORDER BY " & dpa & "IDArticolo" & dpa)
        Form1.ProgressBar1.Maximum = dati.Rows.Count
        For i As Integer = 0 To dati.Rows.Count - 1
            Dim articolo As DataRow = dati.Rows(i)
            Dim idart As Integer = articolo("IDArticolo")
            Dim codice As String = isn(articolo("CodArticolo"))
            Try
                Dim op(24) As String
                ' Slots beyond campi.Count stay Nothing. The fill stops at 25 to match the 25
                ' slots named by importa_campi.
                For c As Integer = 0 To Math.Min(campi.Count, 25) - 1
                    op(c) = isn(articolo(campi(c)(0)))
                Next

                Dim seriali() As String = New String() {}
                Dim qt As Integer = 0
                ' Gets the serial lots and total stock through the warehouse filter. qt is passed
                ' ByRef and receives the stock.
                crea_vettori_settori(idart, seriali, qt)
                ' Only the quantity is cleared. The serial lots are still sent when giacenza is
                ' False.
                If Not giacenza Then qt = 0

                ' A non-numeric or NULL price is sent as 0.
                Dim prza As Double = IIf(IsNumeric(articolo("Prezzo1")), articolo("Prezzo1"), 0)
                Dim przb As Double = IIf(IsNumeric(articolo("Prezzo2")), articolo("Prezzo2"), 0)
                Dim przc As Double = IIf(IsNumeric(articolo("Prezzo3")), articolo("Prezzo3"), 0)
                Dim categoria As String = isn(articolo("Categoria"))
                Dim sottocategoria As String = isn(articolo("Sottocategoria"))
                Dim iva As String = isn(articolo("CodIva"))

                Dim id_bman As Integer
                If versioneAnagrafica = "V3" Then
                    Dim strVarianti As String = ""
                    crea_lista_varianti_taglie_colori(codice, idart, strVarianti)
                    id_bman = bmanservice.InsertAnagrafica(chiaveapi, deposito, id_deposito, codice, 0, New String() {}, op(0), op(1), op(2), op(3), op(4), op(5), op(6), op(7), op(8), op(9), op(10), op(11), op(12), op(13), op(14), op(15), op(16), op(17), op(18), op(19), op(20), op(21), op(22), op(23), op(24), categoria, sottocategoria, "", "", "", "", "", "", "", "", "", 0, 0, 0, 0, 0, False, prza, przb, przc, iva, 0, "", "", qt, 0, 0, "", "", "", "", "", "", False, "", "", "", False, "", False, False, Now, seriali, "", "", strVarianti)
                Else
                    Dim arrTaglie As String = "", arrColori As String = "", sottoscortaTC As String = "", riordinoTC As String = "", qtTc As String = "", codiciTC As String = ""
                    crea_vettori_taglie_colori(codice, idart, arrTaglie, arrColori, sottoscortaTC, riordinoTC, qtTc, codiciTC)
                    id_bman = bmanservice.InsertAnagrafica(chiaveapi, deposito, id_deposito, codice, 0, New String() {}, op(0), op(1), op(2), op(3), op(4), op(5), op(6), op(7), op(8), op(9), op(10), op(11), op(12), op(13), op(14), op(15), op(16), op(17), op(18), op(19), op(20), op(21), op(22), op(23), op(24), categoria, sottocategoria, "", "", "", "", "", "", "", "", "", 0, 0, 0, 0, 0, False, prza, przb, przc, iva, 0, "", "", qt, 0, 0, arrTaglie, arrColori, codiciTC, qtTc, sottoscortaTC, riordinoTC, False, "", "", "", False, "", False, False, Now, seriali)
                End If

                ' A reply below 1 means the article was not created, so no image is sent for it.
                If id_bman < 1 Then
                    errori_log = errori_log & "Articolo '" & codice & "' (IDArticolo " & idart & "): rifiutato da Bman (risposta " & id_bman & ")" & vbNewLine
                ElseIf Form1.chkimmagini.Checked And Not IsDBNull(articolo("Immagine")) Then
                    ' The stored image bytes are decoded into an Image and re-encoded as JPEG
                    ' Base64 before upload, whatever format they were stored in.
                    Using immagine As Image = Image.FromStream(New System.IO.MemoryStream(CType(articolo("Immagine"), Byte())))
                        Dim risposta As Integer = bmanservice.InsertFotoAnagrafica(chiaveapi, id_bman, ImageToBase64(immagine, System.Drawing.Imaging.ImageFormat.Jpeg), True)
                        If risposta < 1 Then errori_log = errori_log & "Immagine articolo '" & codice & "': rifiutata da Bman (risposta " & risposta & ")" & vbNewLine
                    End Using
                End If
            Catch ex As Exception
                ' Any failure for one article, including a missing column named in
                ' campi_opzionali, is logged with its code and IDArticolo, and the loop continues
                ' with the next article.
                errori_log = errori_log & "Articolo '" & codice & "' (IDArticolo " & idart & "): " & ex.Message & vbNewLine
            End Try
            Form1.ProgressBar1.Value = i + 1
        Next
    End Sub

    ''' <summary>
    ''' Sends every record of TAnagrafica as a contact to the selected deposit, ordered by IDAnagr.
    ''' The mapped fields are name, VAT and tax codes, address, PEC, email, phone, mobile and notes.
    ''' </summary>
    Public Sub importa_contatti()
        Dim deposito As String = Form1.cmb.Text
        Dim id_deposito As Integer = Form1.cmb_id.Items(Form1.cmb.SelectedIndex)
        Dim dati As DataTable = leggi_danea("SELECT * FROM " & dpa & "TAnagrafica" & dpa & " ORDER BY " & dpa & "IDAnagr" & dpa)
        Form1.ProgressBar1.Maximum = dati.Rows.Count
        For i As Integer = 0 To dati.Rows.Count - 1
            Dim c As DataRow = dati.Rows(i)
            Dim nome As String = isn(c("Nome"))
            Try
                ' tipoContatto: 2 for a supplier, 1 for a customer.
                Dim risposta As Integer = bmanservice.InsertContatto(chiaveapi, deposito, id_deposito, IIf(isn(c("Tipo")) = "F", 2, 1), nome, "", "", "", isn(c("PartitaIva")), isn(c("CodFiscale")), "", "", isn(c("Indirizzo")), "", isn(c("Cap")), isn(c("Citta")), isn(c("Prov")), isn(c("Nazione")), isn(c("Pec")), isn(c("Email")), "", "", isn(c("Tel")), "", "", "", isn(c("Cell")), "", isn(c("Note")), "", "", "", "", "", "", "", "", False, "", False, "", False, False, "", "", "", False, False, "", False)
                If risposta < 1 Then errori_log = errori_log & "Contatto '" & nome & "' (IDAnagr " & isn(c("IDAnagr")) & "): rifiutato da Bman (risposta " & risposta & ")" & vbNewLine
            Catch ex As Exception
                errori_log = errori_log & "Contatto '" & nome & "' (IDAnagr " & isn(c("IDAnagr")) & "): " & ex.Message & vbNewLine
            End Try
            Form1.ProgressBar1.Value = i + 1
        Next
    End Sub

    ''' <summary>
    ''' Serialised by crea_lista_varianti_taglie_colori. The property names become the JSON keys
    ''' sent to the service, so renaming or removing one changes that payload.
    ''' </summary>
    Public Class strVarianti
        Public Property IDAnagraficaVariante As Integer
        Public Property codice As String
        Public Property tipoCodiceFE As String
        Public Property przA As String
        Public Property przB As String
        Public Property przC As String
        Public Property qt As Double
        Public Property altezza As Double
        Public Property larghezza As Double
        Public Property profondita As Double
        Public Property peso As Double
        Public Property attributo As String
        Public Property sottoscorta As Double
        Public Property riordino As Double
        Public Property lista_valori_varianti As String
    End Class

    ''' <summary>
    ''' One variant dimension and its value, such as "Taglia" and "M". It is serialised with keys
    ''' strVariante and strVarianteValore.
    ''' </summary>
    Public Class ClsItem
        Public Property strVariante As String
        Public Property strVarianteValore As String
    End Class


End Module
