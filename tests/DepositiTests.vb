''' <summary>
''' Checks how the API key read at start-up decides what Form1 loads when Activated is raised. An
''' accepted key fills cmb with the deposit names and cmb_id with their ids, selects the first entry
''' and enables both export commands. A rejected key leaves one status entry in cmb, shows one
''' message and disables both commands. After the key is corrected in the settings dialog, a new
''' Activated loads the deposits.
''' </summary>
Public Class DepositiTests

    <Fact>
    Public Sub Una_chiave_attiva_carica_i_depositi_e_seleziona_il_primo()
        Dim principale As Form1 = Avvia("chiave-attiva")
        Dim testi As List(Of String) = Rispondendo(Sub() Solleva(principale, "Activated"))
        SuUI(Sub()
                 Assert.Empty(testi)
                 Assert.Equal({"Sede", "Negozio", "Outlet"}, principale.cmb.Items.Cast(Of String)())
                 ' cmb_id holds each id at the same index as its name in cmb, so index 1 pairs
                 ' Negozio with 7.
                 Assert.Equal({"3", "7", "9"}, principale.cmb_id.Items.Cast(Of String)())
                 Assert.Equal(0, principale.cmb.SelectedIndex)
                 Assert.True(principale.Button1.Enabled)
                 Assert.True(principale.ProcediConLesportazioneToolStripMenuItem.Enabled)
             End Sub)
    End Sub

    <Theory>
    <InlineData("chiave-sconosciuta", "CHIAVE NON VALIDA", "Chave non corretta, controllare nelle impostazioni!")>
    <InlineData("chiave-scaduta", "DEMO SCADUTA", "Demo Bman scaduta")>
    Public Sub Una_chiave_rifiutata_blocca_lesportazione(chiave As String, voce As String, messaggio As String)
        Dim principale As Form1 = Avvia(chiave)
        Dim testi As List(Of String) = Rispondendo(Sub() Solleva(principale, "Activated"))
        SuUI(Sub()
                 Assert.Equal({messaggio}, testi)
                 ' The status entry replaces the deposit list entirely, so cmb holds exactly one
                 ' item.
                 Assert.Equal({voce}, principale.cmb.Items.Cast(Of String)())
                 Assert.False(principale.Button1.Enabled)
                 Assert.False(principale.ProcediConLesportazioneToolStripMenuItem.Enabled)
             End Sub)

        ' The key mended in the settings loads the deposits when the window is back.
        Rispondendo(Sub()
                        principale.ImpostazioniSoftwareToolStripMenuItem.PerformClick()
                        ' Activated is raised after the settings menu item so the form reads the
                        ' deposits again with the key just saved.
                        Solleva(principale, "Activated")
                    End Sub,
                    New Action(Of Form)(Sub(f)
                                            Dim impostazioni As frmimpostazioni = f
                                            impostazioni.chiaveapit.Text = "chiave-attiva"
                                            ' Button2 saves the typed key; the DialogResult.Yes
                                            ' given to Rispondendo answers the save confirmation,
                                            ' as the settings tests show.
                                            impostazioni.Button2.PerformClick()
                                            f.Close()
                                        End Sub), DialogResult.Yes)
        SuUI(Sub()
                 Assert.Equal({"Sede", "Negozio", "Outlet"}, principale.cmb.Items.Cast(Of String)())
                 Assert.True(principale.Button1.Enabled)
             End Sub)
    End Sub
End Class
