''' <summary>
''' Lets the user tick, for each "Deposito" entry taken from Form1.cmb (grid flex_bman), a set of
''' Magazz rows read from TMagazz (grid flex). Ticks live in the shared two-dimensional arrays vet
''' (booleans) and vet_mag (names), indexed by the flex_bman row and the flex row. Load fills both
''' grids. It sizes the arrays only when i_bman is 0; otherwise it restores the left-grid ticks from
''' vet_bman. Clicking flex_bman shows that entry's saved ticks, and Save rebuilds vet_bman from the
''' left-grid ticks.
''' </summary>
Public Class frm_mag

    Private Sub frm_mag_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim DtDep As New DataTable()

        DtDep.Columns.Add("Deposito")
        Dim bc As DataColumn = New DataColumn("Sel")
        bc.DataType = System.Type.GetType("System.Boolean")
        bc.DefaultValue = False
        DtDep.Columns.Add(bc)

        ' One row is added per combo item, and each new row's Sel starts False through the column
        ' default.
        For i = 0 To Form1.cmb.Items.Count - 1

            DtDep.Rows.Add(Form1.cmb.Items(i))

        Next

        flex_bman.DataSource = DtDep

        'leggo il file delle impostazioni per il percorso del db danea
        Call leggi_impostazioni()

        'APRO IL DB DANEA IN VARIABILE GLOBALE
        Dim messaggiodanea As String = apri_db_danea_new(1, "")

        If messaggiodanea <> "" Then
            MsgBox("Connessione a Danea non riuscita. Chiudere il programma e riprovare.", MsgBoxStyle.Exclamation, software_house)
            Exit Sub
        End If


        'riempio il grid
        Dim dttab As DataTable
        ' When versionedanea is not "V", the column and table names are wrapped in dpa and the
        ' query runs on con_danea_new. Otherwise plain names run on con_danea. Both drop the
        ' all-entries row.
        If versionedanea <> "V" Then
            dttab = crea_table("SELECT " & dpa & "Magazz" & dpa & " FROM " & dpa & "TMagazz" & dpa & " WHERE " & dpa & "Magazz" & dpa & "<>'  -  Tutti  -'", con_danea_new, "")
        Else
            dttab = crea_table("SELECT Magazz FROM TMagazz WHERE Magazz<>'  -  Tutti  -'", con_danea)
        End If

        Dim bc2 As DataColumn = New DataColumn("Sel")
        bc2.DataType = System.Type.GetType("System.Boolean")
        bc2.DefaultValue = False
        dttab.Columns.Add(bc2)
        flex.DataSource = dttab

        'CARICO IL GRID DI DESTRA DI SELEZIONATI
        If i_bman = 0 Then

            'REDIMENSIONO LA MATRICE
            ReDim vet(Form1.cmb.Items.Count - 1, dttab.Rows.Count - 1)
            ' Grid row 0 is the header, so grid rows r and k map to array cell (r-1, k-1).
            ReDim vet_mag(Form1.cmb.Items.Count - 1, dttab.Rows.Count - 1)

        Else

            For i = 1 To flex_bman.Rows.Count - 1
                For z = 0 To i_bman - 1

                    If vet_bman(z) = flex_bman.Item(i, "Deposito") Then
                        flex_bman.Item(i, "Sel") = True
                        Exit For
                    End If

                Next
            Next

            ' After the restored ticks are applied, this call refreshes flex for the current left
            ' row.
            flex_bman_Click(sender, e)

        End If


    End Sub

    Private Sub flex_bman_Click(sender As Object, e As EventArgs) Handles flex_bman.Click
        For i = 1 To flex.Rows.Count - 1
            ' For example, with flex_bman on row 3, flex row 2 reads vet(2, 1).
            flex.Item(i, "Sel") = vet(flex_bman.Row - 1, i - 1)
        Next
    End Sub

    Private Sub flex_Click(sender As Object, e As EventArgs) Handles flex.Click

    End Sub

    Private Sub flex_CellChecked(sender As Object, e As C1.Win.C1FlexGrid.RowColEventArgs) Handles flex.CellChecked

        vet(flex_bman.Row - 1, e.Row - 1) = flex.Item(e.Row, "Sel")
        ' When a row is ticked, vet_mag stores its Magazz name; when it is unticked, it stores an
        ' empty string.
        vet_mag(flex_bman.Row - 1, e.Row - 1) = If(flex.Item(e.Row, "Sel"), flex.Item(e.Row, "Magazz"), "")

    End Sub

    Private Sub EsciToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EsciToolStripMenuItem.Click

        Me.Close()

    End Sub

    Private Sub SalvaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalvaToolStripMenuItem.Click

        'carico il vettore con i selezionati
        ReDim vet_bman(0)
        i_bman = 0
        For i = 1 To flex_bman.Rows.Count - 1

            ' If rows 2 and 5 are ticked, vet_bman holds their two Deposito values and i_bman ends
            ' at 2. If none are ticked, i_bman stays 0, so the next load re-sizes vet and vet_mag.
            If flex_bman.Rows(i).Item("Sel") = True Then

                ReDim Preserve vet_bman(i_bman)
                vet_bman(i_bman) = flex_bman.Item(i, "Deposito")
                i_bman = i_bman + 1

            End If
        Next

        Me.Close()

    End Sub
End Class
