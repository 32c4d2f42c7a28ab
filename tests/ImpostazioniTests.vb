''' <summary>
''' Checks that the settings dialog writes the file only after a Yes. The saved values return both
''' in the dialog and in Procedure's shared fields when a new Form1 is shown. Further tests cover
''' how IniRead and IniWrite handle missing entries. Dialogo shows the default frmimpostazioni, and
''' each test begins with NuovaCartella.
''' </summary>
Public Class ImpostazioniTests

    ''' <summary>
    ''' Uses the My.Forms default instance, which is built anew on next access after it has been
    ''' closed and disposed, so each call gives a dialog that loads the current file.
    ''' </summary>
    Private Shared Function Dialogo() As frmimpostazioni
        Dim f As frmimpostazioni = Global.DaneaToBman.My.MyProject.Forms.frmimpostazioni
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub Le_impostazioni_salvate_tornano_nel_dialogo_e_allavvio()
        Dim testi As List(Of String) = Rispondendo(Sub()
                                                       NuovaCartella()
                                                       Dim f As frmimpostazioni = Dialogo()
                                                       ' The path contains an accented letter, so reading
                                                       ' it back also checks that non-ASCII text survives
                                                       ' the file.
                                                       f.percorso.Text = "/archivi/ditta è.eft"
                                                       f.daneanuovo.Checked = True
                                                       f.chiaveapit.Text = "chiave-attiva"
                                                       ' Index 1 of cmb_versANA is V3, as read back below.
                                                       f.cmb_versANA.SelectedIndex = 1
                                                       f.Button2.PerformClick()
                                                       f.Close()
                                                   End Sub, DialogResult.Yes)
        Assert.Equal({"Salvare le impostazioni?", "Impostazioni correttamente salvate!"}, testi)

        SuUI(Sub()
                 Dim f As frmimpostazioni = Dialogo()
                 Assert.Equal("/archivi/ditta è.eft", f.percorso.Text)
                 Assert.True(f.daneanuovo.Checked)
                 Assert.Equal("chiave-attiva", f.chiaveapit.Text)
                 Assert.Equal("V3", f.cmb_versANA.Text)
                 f.Close()

                 ' The shared fields are cleared and a fresh Form1 is shown, so the asserted
                 ' values can only come from reading the file; the daneanuovo tick becomes
                 ' versionedanea N.
                 Procedure.chiaveapi = ""
                 Procedure.percorsodanea = ""
                 Global.DaneaToBman.My.MyProject.Forms.Form1.Dispose()
                 Global.DaneaToBman.My.MyProject.Forms.Form1.Show()
                 Assert.Equal("/archivi/ditta è.eft", Procedure.percorsodanea)
                 Assert.Equal("N", Procedure.versionedanea)
                 Assert.Equal("chiave-attiva", Procedure.chiaveapi)
                 Assert.Equal("V3", Procedure.versioneAnagrafica)
             End Sub)

        ' Seleziona, then closing the file dialog without a choice, keeps the path.
        testi = Rispondendo(Sub()
                                Dim f As frmimpostazioni = Dialogo()
                                ' The only captured text is the file chooser's title, so closing
                                ' it without a choice raises no message.
                                f.Button1.PerformClick()
                                Assert.Equal("/archivi/ditta è.eft", f.percorso.Text)
                                f.Close()
                            End Sub)
        Assert.Equal({"Scegli Archivio Danea EasyFatt"}, testi)
    End Sub

    <Fact>
    Public Sub Rispondere_No_lascia_il_file_comera()
        Rispondendo(Sub()
                        NuovaCartella()
                        Dim f As frmimpostazioni = Dialogo()
                        f.chiaveapit.Text = "prima"
                        f.Button2.PerformClick()
                        f.Close()
                    End Sub, DialogResult.Yes)
        ' The file text after the first save is kept for comparison with what follows a No.
        Dim prima As String = IO.File.ReadAllText(FileImpostazioni)

        Rispondendo(Sub()
                        Dim f As frmimpostazioni = Dialogo()
                        f.chiaveapit.Text = "dopo"
                        f.Button2.PerformClick()
                        f.Close()
                    End Sub, DialogResult.No)
        Assert.Equal(prima, IO.File.ReadAllText(FileImpostazioni))
        ' No also leaves chiaveapi at its earlier value, so the field changes only together with
        ' the file.
        Assert.Equal("prima", Procedure.chiaveapi)
    End Sub

    <Fact>
    Public Sub Una_chiave_mancante_da_il_default_e_la_versione_anagrafica_ricade_su_V3()
        SuUI(Sub()
                 NuovaCartella()
                 IO.Directory.CreateDirectory("C:\DaneaToBman\")
                 ' Only ChiaveAPI is written; IniRead gives the supplied default for an absent key
                 ' and an empty result when the section differs and no default is given.
                 Procedure.IniWrite(FileImpostazioni, "Impostazioni", "ChiaveAPI", "chiave-attiva")
                 Assert.Equal("nessuna", Procedure.IniRead(FileImpostazioni, "Impostazioni", "Percorso", "nessuna"))
                 Assert.Equal("", Procedure.IniRead(FileImpostazioni, "Altra", "ChiaveAPI"))

                 ' V1 is set beforehand so the assertion shows start-up resetting
                 ' versioneAnagrafica to V3 when the file has no entry for it.
                 Procedure.versioneAnagrafica = "V1"
                 Global.DaneaToBman.My.MyProject.Forms.Form1.Dispose()
                 Global.DaneaToBman.My.MyProject.Forms.Form1.Show()
                 Assert.Equal("V3", Procedure.versioneAnagrafica)
                 Assert.Equal("chiave-attiva", Procedure.chiaveapi)
             End Sub)
    End Sub
End Class
