''' <summary>
''' Checks opening the archive through Procedure and associating warehouses with a deposit on Form1.
''' The first test opens the default archive and expects an empty result. It then starts a form on a
''' path that does not exist, expects the returned text to name that file, and records the dialogs
''' that the list, export, stock and warehouse controls produce there. The second test associates
''' warehouses with a deposit through Associa and reads serials and stock via crea_vettori_settori
''' for two deposits. It then reopens the association window and checks that the saved ticks come
''' back.
''' </summary>
Public Class ArchivioTests

    <Fact>
    Public Sub Larchivio_si_apre_e_un_percorso_sbagliato_da_lerrore()
        Avvia()
        SuUI(Sub()
                 Procedure.leggi_impostazioni()
                 ' An empty return from apri_db_danea_new means the archive opened; the second
                 ' block shows that on failure the returned text contains the file name instead.
                 Assert.Equal("", Procedure.apri_db_danea_new(1, ""))
                 Procedure.chiudi_db_new()
             End Sub)

        Dim principale As Form1 = Avvia(percorso:="/var/lib/firebird/3.0/data/non_esiste.eft")
        SuUI(Sub()
                 Procedure.leggi_impostazioni()
                 Assert.Contains("non_esiste.eft", Procedure.apri_db_danea_new(1, ""))
             End Sub)
        ' The captured texts follow the order the actions ran: two identical connection failures,
        ' then the association text reached by choosing entry 1 of cmb_mag_danea.
        Dim testi As List(Of String) = Rispondendo(Sub()
                                                       Solleva(principale, "Activated")
                                                       principale.chklistini.Checked = True
                                                       principale.Button1.PerformClick()
                                                       principale.chkgiacenza.Checked = True
                                                       principale.cmb_mag_danea.SelectedIndex = 1
                                                   End Sub)
        Assert.Equal({"Connessione a Danea non riuscita. Chiudere il programma e riprovare.",
                      "Connessione a Danea non riuscita. Chiudere il programma e riprovare.",
                      "Associazione Magazzini"}, testi)
    End Sub

    <Fact>
    Public Sub I_magazzini_associati_a_un_deposito_filtrano_lotti_e_giacenza()
        Dim principale As Form1 = Avvia()
        SuUI(Sub() Solleva(principale, "Activated"))
        ' Row 2 is the deposit "Negozio", rows 2 and 3 the warehouses "Negozio centro" and "Deposito esterno".
        Assert.Equal({"Associazione Magazzini"}, Associa(principale, 2, 2, 3))

        Dim riaperto As New List(Of String)
        SuUI(Sub()
                 principale.cmb.SelectedIndex = 1
                 Dim seriali() As String = {}
                 Dim giacenza As Integer
                 ' crea_vettori_settori fills seriali and giacenza by reference; with the second
                 ' deposit selected, only the associated warehouses count: one lot, L2024B, and 8
                 ' units.
                 Procedure.crea_vettori_settori(2, seriali, giacenza)
                 Assert.Equal({"L2024B"}, seriali)
                 Assert.Equal(8, giacenza)

                 ' Index 0 has no association made in this test, and both lots come back with 23
                 ' units, so 15 of them lie outside the warehouses associated with the second
                 ' deposit.
                 principale.cmb.SelectedIndex = 0
                 Procedure.crea_vettori_settori(2, seriali, giacenza)
                 Assert.Equal({"L2024A", "L2024B"}, seriali)
                 Assert.Equal(23, giacenza)
             End Sub)

        ' Reopened, the deposit's ticks come back; Esci leaves them as saved.
        Rispondendo(Sub()
                        ' Moving cmb_mag_danea away and back to 1 reopens the association window,
                        ' which the handler below receives as frm_mag.
                        principale.cmb_mag_danea.SelectedIndex = 0
                        principale.cmb_mag_danea.SelectedIndex = 1
                    End Sub,
                    New Action(Of Form)(Sub(f)
                                            Dim associazione As frm_mag = f
                                            ' Sel is read for rows 1 to 3 of flex_bman first,
                                            ' showing the deposit in row 2 ticked; after grid row
                                            ' index 1 is selected and Click is raised, flex shows
                                            ' warehouses 2 and 3 ticked.
                                            riaperto.Add(String.Join(",", Enumerable.Range(1, 3).Select(Function(r) associazione.flex_bman.Item(r, "Sel"))))
                                            CType(associazione.flex_bman.Controls(0), DataGridView).CurrentCell = CType(associazione.flex_bman.Controls(0), DataGridView).Rows(1).Cells(0)
                                            Solleva(associazione.flex_bman, "Click")
                                            riaperto.Add(String.Join(",", Enumerable.Range(1, 3).Select(Function(r) associazione.flex.Item(r, "Sel"))))
                                            associazione.EsciToolStripMenuItem.PerformClick()
                                        End Sub))
        Assert.Equal({"False,True,False", "False,True,True"}, riaperto)
        SuUI(Sub()
                 ' After the window closes through Esci, the second deposit still yields only
                 ' L2024B; this overload is called without the stock argument.
                 principale.cmb.SelectedIndex = 1
                 Dim seriali() As String = {}
                 Procedure.crea_vettori_settori(2, seriali)
                 Assert.Equal({"L2024B"}, seriali)
             End Sub)
    End Sub
End Class
