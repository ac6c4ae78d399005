Namespace DataSet1TableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data of table Clienti.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class ClientiTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Created on first use by Adapter, so building a ClientiTableAdapter does not read the
        ''' connection string or open anything.
        ''' </summary>
        Private _adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Dim connection As New Global.Mono.Data.Sqlite.SqliteConnection(Global._22_01_VB.My.MySettings.Default.ContattiConnectionString)
            Me._adapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter("SELECT * FROM Clienti", connection)
            'Insert, update and delete commands with parameters, keyed on ID.
            Dim builder As New Global.Mono.Data.Sqlite.SqliteCommandBuilder(Me._adapter)
            ' OverwriteChanges makes the generated UPDATE and DELETE match on the key alone, so a
            ' row changed in the file since Fill is overwritten rather than raising a concurrency
            ' error.
            builder.ConflictOption = ConflictOption.OverwriteChanges
        End Sub

        Public Overridable Function Fill(ByVal dataTable As DataSet1.ClientiDataTable) As Integer
            ' Fill reads into an empty clone with the same schema, so if the adapter throws,
            ' dataTable is neither cleared nor half-filled.
            Dim read As DataSet1.ClientiDataTable = CType(dataTable.Clone, DataSet1.ClientiDataTable)
            ' count is the number of rows read from the file, not the table's final size: with
            ' ClearBeforeFill off, a table of 3 rows refilled from a file of 2 returns 2 and still
            ' holds 3.
            Dim count As Integer = Me.Adapter.Fill(read)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            dataTable.BeginLoadData
            For Each row As DataRow In read.Rows
                ' LoadDataRow matches on the primary key, overwriting an existing row or adding a
                ' new one, and with acceptChanges True leaves the row Unchanged so a later Update
                ' writes nothing for it.
                dataTable.LoadDataRow(row.ItemArray, true)
            Next
            'Mono's DataGridView rebuilds its rows only on PropertyDescriptorChanged, which a column rename raises.
            Dim name As String = dataTable.Columns(0).ColumnName
            dataTable.Columns(0).ColumnName = name & "_"
            dataTable.Columns(0).ColumnName = name
            dataTable.EndLoadData
            Return count
        End Function

        Public Overridable Function Update(ByVal dataTable As DataSet1.ClientiDataTable) As Integer
            ' Runs the builder's commands for each Added, Modified or Deleted row and returns the
            ' rows affected.
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace
