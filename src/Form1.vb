' Main window of an export tool. Load reads the settings file and creates the service client. Each
' activation, while the list is empty, asks the service for the warehouses and fills two parallel
' combo boxes, or disables the export controls on an error code. The export button checks settings
' and checkbox choices, opens the database, asks for confirmation, then runs each checked import
' in a fixed order. Module-level state such as chiaveapi, percorsodanea, bmanservice and
' errori_log links these steps.
Imports System.Web.Services
Imports System.Windows.Forms

Public Class Form1
    Private Sub Form1_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Activated fires each time the form regains focus. The empty-list check means the service
        ' is queried only until the list gets any item, including the error placeholders below,
        ' which closing the settings removes.
        If Procedure.chiaveapi <> "" And cmb.Items.Count = 0 Then
            'chiave api inserita, tento di leggere i magazzini
            cmb.Items.Clear()
            ' cmb_id holds each warehouse key and cmb its name at the same index, so a selection
            ' in cmb maps to its id by index.
            cmb_id.Items.Clear()

            ' The reply is "-2", "-1", or JSON text mapping integer ids to warehouse names.
            Dim lista As String = Procedure.bmanservice.getDepositi(Procedure.chiaveapi)
            If lista = "-2" Then
                'demo
                cmb.Items.Add("DEMO SCADUTA")
                Button1.Enabled = False
                ProcediConLesportazioneToolStripMenuItem.Enabled = False
                MsgBox("Demo Bman scaduta", vbExclamation, Procedure.software_house)
                ' Leaving with the placeholder as the only item stops later activations from
                ' querying again.
                Exit Sub
            ElseIf lista = "-1" Then
                'chiave non valida
                cmb.Items.Add("CHIAVE NON VALIDA")
                Button1.Enabled = False
                ProcediConLesportazioneToolStripMenuItem.Enabled = False
                MsgBox("Chave non corretta, controllare nelle impostazioni!", vbCritical, Procedure.software_house)
                Exit Sub
            Else
                Button1.Enabled = True
                ProcediConLesportazioneToolStripMenuItem.Enabled = True
                'parso e carico i depositi
                Dim dictionary As Dictionary(Of Integer, String)
                ' For example, {"3":"A","7":"B"} gives two entries, so the loop adds "3" and "7"
                ' to cmb_id and "A" and "B" to cmb.
                dictionary = Newtonsoft.Json.JsonConvert.DeserializeObject(Of Dictionary(Of Integer, String))(lista)
                For i As Integer = 0 To dictionary.Count - 1
                    cmb_id.Items.Add(dictionary.Keys(i).ToString)
                    cmb.Items.Add(dictionary(dictionary.Keys(i)))
                Next

                ' On an empty result nothing is selected, yet the export controls stay enabled.
                If dictionary.Count > 0 Then
                    cmb.SelectedIndex = 0
                End If
            End If
        End If
    End Sub

    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' End stops the whole application, so closing this form ends the program even if other
        ' forms are open.
        bmanservice = Nothing
        End
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dpa = Me.Tag
        errori_log = ""

        ' Load runs before the first Activated, so the client exists when the warehouse query
        ' runs.
        bmanservice = New it.bman.cloud1.bManApi()

        cmb_mag_danea.Visible = False

        ' Without the file, the settings fields are not assigned here.
        If System.IO.File.Exists("C:\DaneaToBman\Impostazioni.ini") Then
            'Leggo file di configurazione
            percorsodanea = IniRead("C:\DaneaToBman\Impostazioni.ini", "Impostazioni", "Percorso", "", False)
            versionedanea = IniRead("C:\DaneaToBman\Impostazioni.ini", "Impostazioni", "Versione", "", False)
            chiaveapi = IniRead("C:\DaneaToBman\Impostazioni.ini", "Impostazioni", "ChiaveAPI", "", False)
            versioneAnagrafica = IniRead("C:\DaneaToBman\Impostazioni.ini", "Impostazioni", "VersioneAnagrafica", "", False)

            ' An empty or absent VersioneAnagrafica entry falls back to "V3".
            If versioneAnagrafica = "" Then versioneAnagrafica = "V3"
        End If
    End Sub

    Private Sub UscitaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UscitaToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        controlla_importazione()

        ' Text left in errori_log after the run is shown in the log window, then cleared so the
        ' next run starts empty.
        If errori_log <> "" Then
            log_errori.RichTextBox1.Text = errori_log
            log_errori.ShowDialog()
            errori_log = ""
        End If
    End Sub
    Private Sub controlla_importazione()
        ' Both the path and the key must be set before any checkbox or database work.
        If percorsodanea <> "" And chiaveapi <> "" Then
            ' Giacenza and Immagini Articoli go only with the articles, so alone they export nothing.
            If chkarticoli.CheckState = CheckState.Unchecked And chkcampi.CheckState = CheckState.Unchecked And chkcontatti.CheckState = CheckState.Unchecked And chkiva.CheckState = CheckState.Unchecked And chklistini.CheckState = CheckState.Unchecked Then
                MsgBox("Non hai selezionato dati da esportare!", MsgBoxStyle.Exclamation, "Dati Bman")
            Else
                leggi_impostazioni()
                ' An empty return means the connection worked, and any other text is treated as
                ' failure.
                Dim s As String = apri_db_danea_new(1, "")
                If s <> "" Then
                    MsgBox("Connessione a Danea non riuscita. Chiudere il programma e riprovare.", vbExclamation, software_house)
                Else
                    importazione_dati()
                End If

            End If
        Else
            MsgBox("Scegli prima dalle impostazioni il percorso, la versione di Danea EasyFatt e la chiave API Bman!", vbExclamation)
        End If
    End Sub

    Private Sub importazione_dati()
        If MsgBox("ATTENZIONE: Chiudere Danea EasyFatt prima di avviare questa procedura!" & vbNewLine & "Avviare l'esportazione dati da Danea EasyFatt verso Bman? La procedura potrebbe richiedere qualche minuto." & vbNewLine & vbNewLine & "Proseguire?", vbYesNo, "DaneaToBman") = MsgBoxResult.Yes Then
            ' Settings are read again after confirmation, as well as before the connection.
            leggi_impostazioni()
            ProgressBar1.Visible = True

            ' Imports run in this order: price lists, fields, VAT, articles, contacts.
            If chklistini.Checked = True Then
                Call importa_listini(False)
            End If

            If chkcampi.Checked = True Then
                Call importa_campi()
            End If

            If chkiva.Checked = True Then
                Call importa_iva()
            End If

            If chkarticoli.Checked = True Then
                ' The stock checkbox is passed as a flag into the article import rather than run
                ' as its own step.
                Call importa_articoliV3(chkgiacenza.Checked)
            End If

            If chkcontatti.Checked = True Then
                Call importa_contatti()
            End If

            ProgressBar1.Visible = False
            MsgBox("Importazione eseguita!", vbInformation + vbOKOnly, software_house)

        End If

    End Sub

    Private Sub ProcediConLesportazioneToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProcediConLesportazioneToolStripMenuItem.Click
        Button1_Click(sender, e)

    End Sub

    Private Sub ImpostazioniSoftwareToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImpostazioniSoftwareToolStripMenuItem.Click
        frmimpostazioni.ShowDialog()
        ' If the key check disabled the button, emptying the list lets the next activation query
        ' again, for example with a key changed in the settings.
        If Not Button1.Enabled Then cmb.Items.Clear()
    End Sub

    Private Sub chkiva_CheckedChanged(sender As Object, e As EventArgs) Handles chkiva.CheckedChanged

    End Sub

    Private Sub chkimmagini_CheckedChanged(sender As Object, e As EventArgs) Handles chkimmagini.CheckedChanged

    End Sub

    Private Sub chkcontatti_CheckedChanged(sender As Object, e As EventArgs) Handles chkcontatti.CheckedChanged

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub chkarticoli_CheckedChanged(sender As Object, e As EventArgs) Handles chkarticoli.CheckedChanged

    End Sub

    Private Sub chkcampi_CheckedChanged(sender As Object, e As EventArgs) Handles chkcampi.CheckedChanged

    End Sub

    Private Sub chkgiacenza_CheckedChanged(sender As Object, e As EventArgs) Handles chkgiacenza.CheckedChanged
        ' The warehouse choice appears only while stock is checked, and is rebuilt with two fixed
        ' entries each time.
        If chkgiacenza.Checked = True Then
            cmb_mag_danea.Visible = True

            'carica lista mag danea
            cmb_mag_danea.Items.Clear()

            cmb_mag_danea.Items.Add("Tutti i mag")
            cmb_mag_danea.Items.Add("Associa")

            ' Setting index 0 raises SelectedIndexChanged, but only index 1 opens a dialog, so
            ' nothing opens here.
            cmb_mag_danea.SelectedIndex = 0
        Else
            cmb_mag_danea.Visible = False
        End If
    End Sub

    Private Sub cmb_mag_danea_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_mag_danea.SelectedIndexChanged
        ' The dialog opens only when the selection changes to index 1. Choosing that entry again
        ' while already selected raises no event.
        If cmb_mag_danea.SelectedIndex = 1 Then
            'associa
            frm_mag.ShowDialog()
        End If
    End Sub

End Class
