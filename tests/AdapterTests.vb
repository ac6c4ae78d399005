<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class AdapterTests

    Private ReadOnly ds As New DataSet1()
    Private ReadOnly ta As New DataSet1TableAdapters.ClientiTableAdapter()

    ''' <summary>
    ''' Db.Nuovo sets the process-wide working directory, which is why the assembly attribute runs
    ''' these tests one at a time; each test gets its own instance and fresh file.
    ''' </summary>
    Public Sub New()
        Db.Nuovo()
        ta.Fill(ds.Clienti)
    End Sub

    Private Function Ids() As Integer()
        Return ds.Clienti.Select(Function(r) r.ID).ToArray()
    End Function

    <Fact>
    Sub FillClearsTheTableOnlyWhenClearBeforeFill()
        Db.Esegui("DELETE FROM Clienti WHERE ID = @p0", 2)
        ta.ClearBeforeFill = False
        ' Row 2 is gone from the file but stays in the table, since nothing cleared it.
        Assert.Equal(2, ta.Fill(ds.Clienti))
        Assert.Equal({1, 2, 3}, Ids())
        ta.ClearBeforeFill = True
        Assert.Equal(2, ta.Fill(ds.Clienti))
        Assert.Equal({1, 3}, Ids())
        Assert.Equal("Verdi", ds.Clienti.FindByID(3).Cognome)
    End Sub

    <Fact>
    Sub UpdateWritesAddedChangedAndDeletedRows()
        ds.Clienti.FindByID(1).Cognome = "Rossini"
        ds.Clienti.FindByID(2).Delete()
        Dim nuovo = ds.Clienti.NewClientiRow()
        nuovo.ID = 4
        nuovo.Cognome = "Neri"
        ds.Clienti.AddClientiRow(nuovo)
        ' One changed, one deleted and one added row make three statements.
        Assert.Equal(3, ta.Update(ds.Clienti))
        Assert.Equal({"1 Rossini", "3 Verdi", "4 Neri"}, Db.Righe())
    End Sub

    <Fact>
    Sub ExtendedRowsFollowTheRelationBothWays()
        Dim esteso = ds._Clienti___estesi.New_Clienti___estesiRow()
        esteso.Archivia_come = "Verdi Anna"
        esteso.ClientiRow = ds.Clienti.FindByID(3)
        ds._Clienti___estesi.Add_Clienti___estesiRow(esteso)
        Assert.Equal({esteso}, ds.Clienti.FindByID(3)._GetClienti___estesiRows())
        Assert.Empty(ds.Clienti.FindByID(1)._GetClienti___estesiRows())
        ' The relation works both ways: the parent lists the child, and the child's ClientiRow
        ' returns the same parent object.
        Assert.Same(ds.Clienti.FindByID(3), esteso.ClientiRow)
    End Sub
End Class
