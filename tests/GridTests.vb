' 001 and 004: Form1 as each program creates it, shown, with its grid of Clienti.
Public Class GridTests

    Public Sub New()
        Db.Nuovo()
    End Sub

    Private Shared Function Griglia(f As Form) As DataGridView
        Return CType(f.Controls("DataGridView1"), DataGridView)
    End Function

    Private Shared Function Righe(grid As DataGridView) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) $"{r.Cells(0).Value} {r.Cells(2).Value}").ToArray()
    End Function

    ' Types into a cell as a user does: enter the cell, edit, commit.
    Private Shared Sub Scrivi(g As DataGridView, riga As Integer, colonna As Integer, testo As String)
        g.CurrentCell = g(colonna, riga)
        g.BeginEdit(True)
        g.EditingControl.Text = testo
        g.EndEdit()
    End Sub

    <Fact>
    Sub Load001ListsTheClients()
        Using f As New _23_01_VB.Form1()
            f.Show()
            Assert.Equal({"1 Rossi", "2 Bianchi", "3 Verdi"}, Righe(Griglia(f)))
            Assert.Equal("Milano", Griglia(f).Rows(1).Cells(11).Value)
        End Using
    End Sub

    <Fact>
    Sub Salva004WritesEditsAddsAndDeletesAndReloads()
        Using f As New _23_02_VB.Form1()
            f.Show()
            Dim g = Griglia(f), bs = CType(g.DataSource, BindingSource), salva = CType(f.Controls("btnSalva"), Button)
            ' A cell committed, the cursor still on its row when Salva is pressed.
            Scrivi(g, 0, 2, "Rossini")
            salva.PerformClick()
            Assert.Equal({"1 Rossini", "2 Bianchi", "3 Verdi"}, Db.Righe())
            ' Row 2 selected and deleted, as Mono's grid does on the Delete key.
            g.CurrentCell = g(0, 1)
            bs.RemoveCurrent()
            ' Mono's grid loses a row typed into its new row (see README): add it through the grid's BindingSource.
            Dim nuovo = CType(bs.AddNew(), DataRowView)
            nuovo("ID") = 4
            nuovo("Cognome") = "Neri"
            nuovo.EndEdit()
            salva.PerformClick()
            Assert.Equal({"1 Rossini", "3 Verdi", "4 Neri"}, Db.Righe())
            Assert.Equal({"1 Rossini", "3 Verdi", "4 Neri"}, Righe(g))
        End Using
    End Sub

    <Fact>
    Sub Salva004RefusesANewRowWithoutID()
        Using f As New _23_02_VB.Form1()
            f.Show()
            Dim nuovo = CType(CType(Griglia(f).DataSource, BindingSource).AddNew(), DataRowView)
            nuovo("Cognome") = "Neri"
            Assert.Throws(Of NoNullAllowedException)(Sub() nuovo.EndEdit())
            CType(f.Controls("btnSalva"), Button).PerformClick()
            Assert.Equal({"1 Rossi", "2 Bianchi", "3 Verdi"}, Db.Righe())
        End Using
    End Sub
End Class
