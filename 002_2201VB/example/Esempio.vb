' Fills Clienti from Contatti.db, adds a "Clienti - estesi" row for the first client, if any, and prints
' each client with the "Archivia come" and "Contatto" of its extended rows, through the relation.
Module Esempio

    Sub Main()
        Dim ds As New DataSet1()
        Dim ta As New DataSet1TableAdapters.ClientiTableAdapter()
        ta.Fill(ds.Clienti)

        If ds.Clienti.Count > 0 Then
            Dim esteso = ds._Clienti___estesi.New_Clienti___estesiRow()
            esteso.Archivia_come = "Esempio"
            esteso.Contatto = "Contatto di esempio"
            esteso.ClientiRow = ds.Clienti(0)
            ds._Clienti___estesi.Add_Clienti___estesiRow(esteso)
        End If

        For Each cliente In ds.Clienti
            Console.WriteLine($"{cliente.ID} {cliente(ds.Clienti.CognomeColumn)} {cliente(ds.Clienti.NomeColumn)}")
            For Each riga In cliente._GetClienti___estesiRows()
                Console.WriteLine($"    Archivia come: {riga.Archivia_come}, Contatto: {riga.Contatto}")
            Next
        Next
    End Sub
End Module
