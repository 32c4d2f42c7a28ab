''' <summary>
''' Settings form that stores the path of an EasyFatt .eft archive, an old/new version flag, an API
''' key and an anagrafica version in a fixed INI file. On load it fills the controls from that file
''' if the file exists. Saving rewrites the file and copies the same values into shared variables
''' declared outside this class. Button3 is enabled only while daneanuovo is checked, and it
''' launches two installers one after the other.
''' </summary>
Public Class frmimpostazioni

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        With Me.OpenFileDialog1
            .Title = "Scegli Archivio Danea EasyFatt"
            .Multiselect = False
            .InitialDirectory = "C:\"
            ' Only .eft files are offered, and with Multiselect off FileName holds a single path.
            .Filter = "File Danea (eft)|*.eft"
            ' Cancel leaves FileName as it was, the designer's "OpenFileDialog1" the first time.
            If (.ShowDialog() <> DialogResult.OK Or .FileName = "") Then
            Else
                Me.percorso.Text = .FileName
            End If
        End With

    End Sub

    Private Sub frmimpostazioni_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'Libera Memoria
        Me.Dispose(True)
    End Sub

    Private Sub frmimpostazioni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Trova e Carica Impostazioni esistenti
        If (System.IO.File.Exists("C:\DaneaToBman\Impostazioni.ini") = True) Then

            ' IniRead is given "" as the default, so a missing key leaves the field empty rather
            ' than failing.
            Me.percorso.Text = IniRead("C:\DaneaToBman\Impostazioni.ini", "Impostazioni", "Percorso", "", False)
            Dim vers As String = IniRead("C:\DaneaToBman\Impostazioni.ini", "Impostazioni", "Versione", "", False)
            ' Only the exact value "N" selects daneanuovo; an empty or unknown value falls back to
            ' daneavecchio.
            If vers = "N" Then
                Me.daneanuovo.Checked = True
            Else
                Me.daneavecchio.Checked = True
            End If
            Me.chiaveapit.Text = IniRead("C:\DaneaToBman\Impostazioni.ini", "Impostazioni", "ChiaveAPI", "", False)

            Dim versAnag As String = IniRead("C:\DaneaToBman\Impostazioni.ini", "Impostazioni", "VersioneAnagrafica", "", False)
            ' Only the exact text "V3" selects the second combo item; anything else, including "",
            ' selects item 0 and sets the shared value to "".
            If versAnag <> "V3" Then
                versioneAnagrafica = ""
                cmb_versANA.SelectedIndex = 0
            Else
                versioneAnagrafica = versAnag
                cmb_versANA.SelectedIndex = 1
            End If

        End If
        ' This runs even with no INI file, so Button3 then follows daneanuovo's designer default.
        Me.Button3.Enabled = Me.daneanuovo.Checked

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If MsgBox("Salvare le impostazioni?", MsgBoxStyle.YesNo, "Impostazioni") = MsgBoxResult.Yes Then

            If Not System.IO.Directory.Exists("C:\DaneaToBman\") = True Then
                'C\Cartella non esiste
                System.IO.Directory.CreateDirectory("C:\DaneaToBman\")

            End If
            ' Deleting the file first leaves only the four keys written below, with no older
            ' entries left over.
            If System.IO.File.Exists("C:\DaneaToBman\Impostazioni.ini") Then
                System.IO.File.Delete("C:\DaneaToBman\Impostazioni.ini")
            End If
            IniWrite("C:\DaneaToBman\Impostazioni.ini", "Impostazioni", "Percorso", Me.percorso.Text, False)
            ' Writes "N" or "V", and the load reads anything but "N" as the old version.
            IniWrite("C:\DaneaToBman\Impostazioni.ini", "Impostazioni", "Versione", IIf(Me.daneanuovo.Checked = True, "N", "V"), False)
            IniWrite("C:\DaneaToBman\Impostazioni.ini", "Impostazioni", "ChiaveAPI", Me.chiaveapit.Text, False)
            ' The combo's display text is stored, so index 1 is restored on reload only if that
            ' item's text is exactly "V3".
            IniWrite("C:\DaneaToBman\Impostazioni.ini", "Impostazioni", "VersioneAnagrafica", Me.cmb_versANA.Text, False)

            ' The shared values change only after the INI write succeeds; an exception above
            ' leaves them as they were.
            versioneAnagrafica = Me.cmb_versANA.Text

            'Variabili

            percorsodanea = Me.percorso.Text
            versionedanea = IIf(Me.daneanuovo.Checked = True, "N", "V")
            chiaveapi = Me.chiaveapit.Text

            MsgBox("Impostazioni correttamente salvate!", MsgBoxStyle.Information, "DaneaToBman")

        End If

    End Sub

    Private Sub daneanuovo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles daneanuovo.CheckedChanged
        Me.Button3.Enabled = Me.daneanuovo.Checked
    End Sub

    Private Sub daneanuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles daneanuovo.Click

    End Sub

    Private Sub lbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lbl_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Try
            ' WaitForExit makes the client package install only after the server installer closes.
            ' A launch failure is shown and the next installer still runs.
            Dim InstProces As Process = Process.Start(Application.StartupPath & "\Firebird-2.5.7.27050_0_Win32.exe")
            InstProces.WaitForExit()
        Catch ex As Exception
            MsgBox("Installazione di Firebird non riuscita: " & ex.Message, MsgBoxStyle.Exclamation, software_house)

        End Try
        Try
            ' The .msi is opened through its file association, and the wait covers that launched
            ' process.
            Dim InstProces As Process = Process.Start(Application.StartupPath & "\FirebirdSql.Data.FirebirdClient-5.5.0.0.msi")
            InstProces.WaitForExit()
        Catch ex As Exception
            MsgBox("Installazione del driver Firebird non riuscita: " & ex.Message, MsgBoxStyle.Exclamation, software_house)

        End Try

    End Sub

End Class
