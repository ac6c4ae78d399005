Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ClientiTableAdapter.Fill(Me.DataSet1.Clienti)

    End Sub

    Private Sub SaveToolStripButton_Click(sender As Object, e As EventArgs) Handles SaveToolStripButton.Click
        ' Mono's Form.Validate is a stub; ValidateChildren writes the focused box's binding back.
        Me.ValidateChildren()
        ' Commits the current row's edit; without this, Update skips those changes.
        Me.BindingSource1.EndEdit()
        Me.ClientiTableAdapter.Update(Me.DataSet1.Clienti)
        ' ClearBeforeFill is True, so the reload replaces rows, not appends.
        Me.ClientiTableAdapter.Fill(Me.DataSet1.Clienti)

    End Sub

    ' Mono's BindingSource.AddNew does not move to the new record; show it, as Add does on .NET.
    Private Sub BindingSource1_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles BindingSource1.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(Me.BindingSource1(e.NewIndex), DataRowView).IsNew Then
            Me.BindingSource1.Position = e.NewIndex
        End If
    End Sub
End Class
