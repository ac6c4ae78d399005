<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataSet1 = New _22_01_VB.DataSet1()
        Me.ClientiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClientiTableAdapter = New _22_01_VB.DataSet1TableAdapters.ClientiTableAdapter()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SocietàDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CognomeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IndirizzoDiPostaElettronicaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PosizioneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelefonouffDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelefonoDomicilioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelCellulareDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IndirizzoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CittàDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatoProvinciaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CAPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaeseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaginaWebDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AllegatiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.SocietàDataGridViewTextBoxColumn, Me.CognomeDataGridViewTextBoxColumn, Me.NomeDataGridViewTextBoxColumn, Me.IndirizzoDiPostaElettronicaDataGridViewTextBoxColumn, Me.PosizioneDataGridViewTextBoxColumn, Me.TelefonouffDataGridViewTextBoxColumn, Me.TelefonoDomicilioDataGridViewTextBoxColumn, Me.TelCellulareDataGridViewTextBoxColumn, Me.FaxDataGridViewTextBoxColumn, Me.IndirizzoDataGridViewTextBoxColumn, Me.CittàDataGridViewTextBoxColumn, Me.StatoProvinciaDataGridViewTextBoxColumn, Me.CAPDataGridViewTextBoxColumn, Me.PaeseDataGridViewTextBoxColumn, Me.PaginaWebDataGridViewTextBoxColumn, Me.NoteDataGridViewTextBoxColumn, Me.AllegatiDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.ClientiBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(545, 293)
        Me.DataGridView1.TabIndex = 0
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClientiBindingSource
        '
        Me.ClientiBindingSource.DataMember = "Clienti"
        Me.ClientiBindingSource.DataSource = Me.DataSet1
        '
        'ClientiTableAdapter
        '
        Me.ClientiTableAdapter.ClearBeforeFill = True
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        '
        'SocietàDataGridViewTextBoxColumn
        '
        Me.SocietàDataGridViewTextBoxColumn.DataPropertyName = "Società"
        Me.SocietàDataGridViewTextBoxColumn.HeaderText = "Società"
        Me.SocietàDataGridViewTextBoxColumn.Name = "SocietàDataGridViewTextBoxColumn"
        '
        'CognomeDataGridViewTextBoxColumn
        '
        Me.CognomeDataGridViewTextBoxColumn.DataPropertyName = "Cognome"
        Me.CognomeDataGridViewTextBoxColumn.HeaderText = "Cognome"
        Me.CognomeDataGridViewTextBoxColumn.Name = "CognomeDataGridViewTextBoxColumn"
        '
        'NomeDataGridViewTextBoxColumn
        '
        Me.NomeDataGridViewTextBoxColumn.DataPropertyName = "Nome"
        Me.NomeDataGridViewTextBoxColumn.HeaderText = "Nome"
        Me.NomeDataGridViewTextBoxColumn.Name = "NomeDataGridViewTextBoxColumn"
        '
        'IndirizzoDiPostaElettronicaDataGridViewTextBoxColumn
        '
        Me.IndirizzoDiPostaElettronicaDataGridViewTextBoxColumn.DataPropertyName = "Indirizzo di posta elettronica"
        Me.IndirizzoDiPostaElettronicaDataGridViewTextBoxColumn.HeaderText = "Indirizzo di posta elettronica"
        Me.IndirizzoDiPostaElettronicaDataGridViewTextBoxColumn.Name = "IndirizzoDiPostaElettronicaDataGridViewTextBoxColumn"
        '
        'PosizioneDataGridViewTextBoxColumn
        '
        Me.PosizioneDataGridViewTextBoxColumn.DataPropertyName = "Posizione"
        Me.PosizioneDataGridViewTextBoxColumn.HeaderText = "Posizione"
        Me.PosizioneDataGridViewTextBoxColumn.Name = "PosizioneDataGridViewTextBoxColumn"
        '
        'TelefonouffDataGridViewTextBoxColumn
        '
        Me.TelefonouffDataGridViewTextBoxColumn.DataPropertyName = "Telefono (uff)"
        Me.TelefonouffDataGridViewTextBoxColumn.HeaderText = "Telefono (uff)"
        Me.TelefonouffDataGridViewTextBoxColumn.Name = "TelefonouffDataGridViewTextBoxColumn"
        '
        'TelefonoDomicilioDataGridViewTextBoxColumn
        '
        Me.TelefonoDomicilioDataGridViewTextBoxColumn.DataPropertyName = "Telefono domicilio"
        Me.TelefonoDomicilioDataGridViewTextBoxColumn.HeaderText = "Telefono domicilio"
        Me.TelefonoDomicilioDataGridViewTextBoxColumn.Name = "TelefonoDomicilioDataGridViewTextBoxColumn"
        '
        'TelCellulareDataGridViewTextBoxColumn
        '
        Me.TelCellulareDataGridViewTextBoxColumn.DataPropertyName = "Tel cellulare"
        Me.TelCellulareDataGridViewTextBoxColumn.HeaderText = "Tel cellulare"
        Me.TelCellulareDataGridViewTextBoxColumn.Name = "TelCellulareDataGridViewTextBoxColumn"
        '
        'FaxDataGridViewTextBoxColumn
        '
        Me.FaxDataGridViewTextBoxColumn.DataPropertyName = "Fax"
        Me.FaxDataGridViewTextBoxColumn.HeaderText = "Fax"
        Me.FaxDataGridViewTextBoxColumn.Name = "FaxDataGridViewTextBoxColumn"
        '
        'IndirizzoDataGridViewTextBoxColumn
        '
        Me.IndirizzoDataGridViewTextBoxColumn.DataPropertyName = "Indirizzo"
        Me.IndirizzoDataGridViewTextBoxColumn.HeaderText = "Indirizzo"
        Me.IndirizzoDataGridViewTextBoxColumn.Name = "IndirizzoDataGridViewTextBoxColumn"
        '
        'CittàDataGridViewTextBoxColumn
        '
        Me.CittàDataGridViewTextBoxColumn.DataPropertyName = "Città"
        Me.CittàDataGridViewTextBoxColumn.HeaderText = "Città"
        Me.CittàDataGridViewTextBoxColumn.Name = "CittàDataGridViewTextBoxColumn"
        '
        'StatoProvinciaDataGridViewTextBoxColumn
        '
        Me.StatoProvinciaDataGridViewTextBoxColumn.DataPropertyName = "Stato/Provincia"
        Me.StatoProvinciaDataGridViewTextBoxColumn.HeaderText = "Stato/Provincia"
        Me.StatoProvinciaDataGridViewTextBoxColumn.Name = "StatoProvinciaDataGridViewTextBoxColumn"
        '
        'CAPDataGridViewTextBoxColumn
        '
        Me.CAPDataGridViewTextBoxColumn.DataPropertyName = "CAP"
        Me.CAPDataGridViewTextBoxColumn.HeaderText = "CAP"
        Me.CAPDataGridViewTextBoxColumn.Name = "CAPDataGridViewTextBoxColumn"
        '
        'PaeseDataGridViewTextBoxColumn
        '
        Me.PaeseDataGridViewTextBoxColumn.DataPropertyName = "Paese"
        Me.PaeseDataGridViewTextBoxColumn.HeaderText = "Paese"
        Me.PaeseDataGridViewTextBoxColumn.Name = "PaeseDataGridViewTextBoxColumn"
        '
        'PaginaWebDataGridViewTextBoxColumn
        '
        Me.PaginaWebDataGridViewTextBoxColumn.DataPropertyName = "Pagina Web"
        Me.PaginaWebDataGridViewTextBoxColumn.HeaderText = "Pagina Web"
        Me.PaginaWebDataGridViewTextBoxColumn.Name = "PaginaWebDataGridViewTextBoxColumn"
        '
        'NoteDataGridViewTextBoxColumn
        '
        Me.NoteDataGridViewTextBoxColumn.DataPropertyName = "Note"
        Me.NoteDataGridViewTextBoxColumn.HeaderText = "Note"
        Me.NoteDataGridViewTextBoxColumn.Name = "NoteDataGridViewTextBoxColumn"
        '
        'AllegatiDataGridViewTextBoxColumn
        '
        Me.AllegatiDataGridViewTextBoxColumn.DataPropertyName = "Allegati"
        Me.AllegatiDataGridViewTextBoxColumn.HeaderText = "Allegati"
        Me.AllegatiDataGridViewTextBoxColumn.Name = "AllegatiDataGridViewTextBoxColumn"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(544, 293)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents DataSet1 As _22_01_VB.DataSet1
    Friend WithEvents ClientiBindingSource As BindingSource
    Friend WithEvents ClientiTableAdapter As _22_01_VB.DataSet1TableAdapters.ClientiTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SocietàDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CognomeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NomeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents IndirizzoDiPostaElettronicaDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PosizioneDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TelefonouffDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TelefonoDomicilioDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TelCellulareDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FaxDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents IndirizzoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CittàDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents StatoProvinciaDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CAPDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PaeseDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PaginaWebDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NoteDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AllegatiDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
