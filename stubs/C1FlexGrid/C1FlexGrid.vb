' Stand-in for the commercial grid C1.Win.C1FlexGrid, which no registry here serves: only the
' members that frm_mag uses, on top of a DataGridView. Row 0 is the header row, so data row i of
' the bound DataTable is grid row i.
Namespace C1.Win.C1FlexGrid

    Public Class RowColEventArgs
        Inherits EventArgs

        Public ReadOnly Row As Integer

        Public Sub New(row As Integer)
            Me.Row = row
        End Sub
    End Class

    Public Class C1FlexGrid
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly griglia As New DataGridView()
        Private tabella As DataTable

        ''' <summary>
        ''' Stored only: C1FlexGrid applies these strings as column and style settings, but this
        ''' stub applies neither.
        ''' </summary>
        Public Property ColumnInfo As String
        Public Property StyleInfo As String
        Public ReadOnly Property Rows As GridRows

        Public Event CellChecked(sender As Object, e As RowColEventArgs)

        Public Sub New()
            Rows = New GridRows(Me)
            griglia.Dock = DockStyle.Fill
            griglia.AllowUserToAddRows = False
            griglia.AllowUserToDeleteRows = False
            griglia.RowHeadersVisible = False
            Controls.Add(griglia)
            AddHandler griglia.CellClick, Sub(s, e) OnClick(EventArgs.Empty)
            ' A tick by the user is stored at once, then CellChecked reports its row.
            AddHandler griglia.CellContentClick, Sub(s, e) If TypeOf griglia.CurrentCell Is DataGridViewCheckBoxCell Then griglia.CommitEdit(DataGridViewDataErrorContexts.Commit)
            AddHandler griglia.CellValueChanged, AddressOf griglia_CellValueChanged
            AddHandler griglia.DataBindingComplete, Sub(s, e)
                                                        For Each c As DataGridViewColumn In griglia.Columns
                                                            c.SortMode = DataGridViewColumnSortMode.NotSortable
                                                        Next
                                                    End Sub
        End Sub

        ''' <summary>
        ''' Takes only a DataTable, and any other source fails on the cast, whereas C1FlexGrid also
        ''' binds views and lists.
        ''' </summary>
        Public Property DataSource As Object
            Get
                Return tabella
            End Get
            Set(value As Object)
                tabella = value
                griglia.DataSource = tabella
            End Set
        End Property

        ''' <summary>The current row, counted from the header row; the first data row when none is chosen.</summary>
        Public ReadOnly Property Row As Integer
            Get
                If griglia.CurrentCell IsNot Nothing Then Return griglia.CurrentCell.RowIndex + 1
                Return If(Rows.Count > 1, 1, -1)
            End Get
        End Property

        ''' <summary>
        ''' Row 0 reads table row -1 and throws, whereas in C1FlexGrid row 0 gives the column's
        ''' caption.
        ''' </summary>
        Default Public Property Item(riga As Integer, colonna As String) As Object
            Get
                Return tabella.Rows(riga - 1)(colonna)
            End Get
            Set(value As Object)
                tabella.Rows(riga - 1)(colonna) = value
            End Set
        End Property

        Private Sub griglia_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs)
            If e.RowIndex >= 0 AndAlso TypeOf griglia.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then RaiseEvent CellChecked(Me, New RowColEventArgs(e.RowIndex + 1))
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Class GridRows
            Private ReadOnly griglia As C1FlexGrid
            Private contoSenzaDati As Integer = 1

            Friend Sub New(griglia As C1FlexGrid)
                Me.griglia = griglia
            End Sub

            ''' <summary>The header row and one row per data row; without data, the count the designer sets.</summary>
            Public Property Count As Integer
                Get
                    If griglia.tabella Is Nothing Then Return contoSenzaDati
                    Return griglia.tabella.Rows.Count + 1
                End Get
                Set(value As Integer)
                    ' Only the count reported while nothing is bound; unlike C1FlexGrid, setting
                    ' it adds or removes no rows.
                    contoSenzaDati = value
                End Set
            End Property

            Public Property DefaultSize As Integer
                Get
                    Return griglia.griglia.RowTemplate.Height
                End Get
                Set(value As Integer)
                    griglia.griglia.RowTemplate.Height = value
                End Set
            End Property

            Default Public ReadOnly Property Item(riga As Integer) As GridRow
                Get
                    Return New GridRow(griglia, riga)
                End Get
            End Property
        End Class

        Public Class GridRow
            Private ReadOnly griglia As C1FlexGrid
            Private ReadOnly riga As Integer

            Friend Sub New(griglia As C1FlexGrid, riga As Integer)
                Me.griglia = griglia
                Me.riga = riga
            End Sub

            Default Public Property Item(colonna As String) As Object
                Get
                    Return griglia(riga, colonna)
                End Get
                Set(value As Object)
                    griglia(riga, colonna) = value
                End Set
            End Property
        End Class
    End Class
End Namespace
