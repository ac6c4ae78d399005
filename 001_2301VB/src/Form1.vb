''' <summary>
''' Fills DataSet1's Clienti table through its table adapter when the form loads.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ClientiTableAdapter.Fill(Me.DataSet1.Clienti)

    End Sub
End Class
