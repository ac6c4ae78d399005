Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ClientiTableAdapter.Fill(Me.DataSet1.Clienti)

    End Sub

    Private Sub SaveToolStripButton_Click(sender As Object, e As EventArgs) Handles SaveToolStripButton.Click
        Me.Validate()
        ' Commits the current row's edit; without this, Update skips those changes.
        Me.BindingSource1.EndEdit()
        Me.ClientiTableAdapter.Update(Me.DataSet1.Clienti)
        ' ClearBeforeFill is True, so the reload replaces rows, not appends.
        Me.ClientiTableAdapter.Fill(Me.DataSet1.Clienti)

    End Sub
End Class
