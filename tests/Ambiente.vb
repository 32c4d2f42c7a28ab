' Helpers of the tests: one UI thread for all that touches the forms, dialogs answered by the
' test itself, a fresh folder for the settings file, the Bman stand-in on the port of the service
' setting, and the sample archive.
Imports System.Threading
Imports Newtonsoft.Json.Linq

Public Module Ambiente

    Public Const Archivio As String = "/var/lib/firebird/3.0/data/danea_esempio.eft"
    Public Const FileImpostazioni As String = "C:\DaneaToBman\Impostazioni.ini"

    Private ReadOnly coda As New Concurrent.BlockingCollection(Of Action)
    Private ui As Thread
    Private server As Process
    Private registro As String

    ''' <summary>Runs azione on the one UI thread, within two minutes, and rethrows what it throws.</summary>
    Public Sub SuUI(azione As Action)
        If ui Is Nothing Then
            ui = New Thread(Sub()
                                For Each a As Action In coda.GetConsumingEnumerable()
                                    a()
                                Next
                            End Sub) With {.IsBackground = True}
            ui.SetApartmentState(ApartmentState.STA)
            ui.Start()
        End If
        Dim errore As Exception = Nothing
        Dim fatto As New ManualResetEventSlim()
        coda.Add(Sub()
                     Try
                         azione()
                     Catch ex As Exception
                         errore = ex
                     End Try
                     fatto.Set()
                 End Sub)
        If Not fatto.Wait(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("UI thread busy")
        If errore IsNot Nothing Then Throw New Exception(errore.ToString(), errore)
    End Sub

    ''' <summary>
    ''' Runs azione (on the UI thread) and hands each dialog that opens meanwhile the next answer:
    ''' a DialogResult for a message box, an Action(Of Form) for another dialog. Without one, a
    ''' message box gets OK and a dialog is closed. Returns the texts shown: a message box's
    ''' message, the error log's content, another dialog's title.
    ''' </summary>
    Public Function Rispondendo(azione As Action, ParamArray risposte() As Object) As List(Of String)
        Dim testi As New List(Of String)
        Dim visti As New HashSet(Of Form)
        Dim prossima As Integer = 0
        Dim timer As New Windows.Forms.Timer With {.Interval = 150}
        AddHandler timer.Tick,
            Sub()
                timer.Stop()
                ' The newest dialog is the one on top: a message box from a dialog's Load comes first.
                Dim f As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso x.Visible AndAlso Not visti.Contains(x))
                If f IsNot Nothing Then
                    visti.Add(f)
                    Dim risposta As Object = If(prossima < risposte.Length, risposte(prossima), Nothing)
                    prossima += 1
                    Dim campo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    If campo IsNot Nothing Then
                        testi.Add(campo.GetValue(f))
                        f.DialogResult = If(risposta, DialogResult.OK)
                    Else
                        testi.Add(If(TypeOf f Is log_errori, CType(f, log_errori).RichTextBox1.Text, f.Text))
                        ' The answer runs after this tick, so that a dialog it opens gets the next answer.
                        If risposta Is Nothing Then f.Close() Else f.BeginInvoke(risposta, f)
                    End If
                End If
                timer.Start()
            End Sub
        SuUI(Sub()
                 timer.Start()
                 Try
                     azione()
                 Finally
                     timer.Dispose()
                 End Try
             End Sub)
        Return testi
    End Function

    ''' <summary>Raises a control's event as the user's action would, e.g. Click or Activated.</summary>
    Public Sub Solleva(controllo As Control, evento As String)
        controllo.GetType().GetMethod("On" & evento, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {GetType(EventArgs)}, Nothing).Invoke(controllo, {EventArgs.Empty})
    End Sub

    ''' <summary>A new, empty working folder, where the program's settings file lands.</summary>
    Public Sub NuovaCartella()
        Dim cartella As String = IO.Path.Combine(IO.Path.GetTempPath(), "daneatobman-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(cartella)
        Environment.CurrentDirectory = cartella
    End Sub

    ''' <summary>
    ''' Writes the settings file as the settings dialog does, resets the program's shared state and
    ''' shows a new main form, which loads the settings and is handed back.
    ''' </summary>
    Public Function Avvia(Optional chiave As String = "chiave-attiva", Optional percorso As String = Archivio, Optional versioneAnagrafica As String = "V3") As Form1
        AvviaServer()
        NuovaCartella()
        IO.Directory.CreateDirectory("C:\DaneaToBman\")
        Procedure.IniWrite(FileImpostazioni, "Impostazioni", "Percorso", percorso)
        Procedure.IniWrite(FileImpostazioni, "Impostazioni", "Versione", "N")
        Procedure.IniWrite(FileImpostazioni, "Impostazioni", "ChiaveAPI", chiave)
        Procedure.IniWrite(FileImpostazioni, "Impostazioni", "VersioneAnagrafica", versioneAnagrafica)
        Dim principale As Form1 = Nothing
        SuUI(Sub()
                 Global.DaneaToBman.My.MyProject.Forms.Form1.Dispose()
                 Procedure.chiaveapi = ""
                 Procedure.i_bman = 0
                 principale = Global.DaneaToBman.My.MyProject.Forms.Form1
                 principale.Show()
             End Sub)
        Return principale
    End Function

    ''' <summary>The project's folder, the one that holds stubs/.</summary>
    Public Function Radice() As String
        Dim cartella As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until IO.Directory.Exists(IO.Path.Combine(cartella, "stubs"))
            cartella = IO.Path.GetDirectoryName(cartella.TrimEnd("/"c))
        Loop
        Return cartella
    End Function

    ''' <summary>Starts the Bman stand-in once, on the port of the service setting.</summary>
    Public Sub AvviaServer()
        If server IsNot Nothing Then Exit Sub
        Dim radice As String = Ambiente.Radice()
        registro = IO.Path.GetTempFileName()
        Dim porta As Integer = New Uri(New it.bman.cloud1.bManApi().Url).Port
        server = Process.Start(New ProcessStartInfo("mono", String.Join(" ", IO.Path.Combine(radice, "stubs/BmanServer/bin/Debug/net48/BmanServer.exe"), porta, IO.Path.Combine(radice, "stubs/BmanServer/conti.json"), registro)) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        server.StandardOutput.ReadLine()
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() server.Kill()
    End Sub

    ''' <summary>The records the Bman stand-in accepts while azione runs.</summary>
    Public Function Registrati(azione As Action) As List(Of JObject)
        Dim prima As Integer = IO.File.ReadAllLines(registro).Length
        azione()
        Return IO.File.ReadAllLines(registro).Skip(prima).Select(Function(r) JObject.Parse(r)).ToList()
    End Function

    ''' <summary>Ticks or unticks a row's Sel box in one of frm_mag's grids, as the user's click stores it.</summary>
    Public Sub Spunta(griglia As C1.Win.C1FlexGrid.C1FlexGrid, riga As Integer)
        Dim tabella As DataGridView = griglia.Controls(0)
        tabella.CurrentCell = tabella.Rows(riga - 1).Cells("Sel")
        tabella.CurrentCell.Value = Not CBool(tabella.CurrentCell.Value)
    End Sub

    ''' <summary>
    ''' In frm_mag, opened as the user opens it (Giacenza ticked, "Associa" chosen), ticks the Bman
    ''' deposit of a grid row, selects it, ticks the Danea warehouses of the grid rows given (a row
    ''' given twice is ticked, then unticked) and saves. Returns what the dialogs showed.
    ''' </summary>
    Public Function Associa(principale As Form1, deposito As Integer, ParamArray magazzini() As Integer) As List(Of String)
        Return Rispondendo(Sub()
                               principale.chkgiacenza.Checked = True
                               principale.cmb_mag_danea.SelectedIndex = 1
                           End Sub,
                           New Action(Of Form)(Sub(f)
                                                   Dim associazione As frm_mag = f
                                                   Spunta(associazione.flex_bman, deposito)
                                                   Solleva(associazione.flex_bman, "Click")
                                                   For Each m As Integer In magazzini
                                                       Spunta(associazione.flex, m)
                                                   Next
                                                   associazione.SalvaToolStripMenuItem.PerformClick()
                                               End Sub))
    End Function
End Module
