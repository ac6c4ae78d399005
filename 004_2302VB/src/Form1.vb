Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is True, so each Fill replaces the rows instead of appending.
        Me.ClientiTableAdapter.Fill(Me.DataSet1.Clienti)

    End Sub

    Private Sub btnSalva_Click(sender As Object, e As EventArgs) Handles btnSalva.Click
        ' The grid keeps the current row's edit pending until the row is left; end it, or Update skips it.
        Me.ClientiBindingSource.EndEdit()
        ' An exception here skips the reload below, leaving the grid's edits in place.
        Me.ClientiTableAdapter.Update(Me.DataSet1.Clienti)

        'Ricarica con FILL la tabella per aggiornare i dati
        Me.ClientiTableAdapter.Fill(Me.DataSet1.Clienti)
    End Sub
End Class
