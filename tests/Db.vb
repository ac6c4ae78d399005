' A fresh Contatti.db made from the shipped schema, in a folder of its own that becomes
' the working directory, where the programs' connection string finds it.
Module Db

    Sub Nuovo()
        Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Esegui(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Contatti.sql")))
        For Each c In {"1|Rossi|Mario|Roma", "2|Bianchi|Luca|Milano", "3|Verdi|Anna|Torino"}
            Dim v = c.Split("|"c)
            Esegui("INSERT INTO Clienti (ID, Cognome, Nome, Città) VALUES (@p0, @p1, @p2, @p3)", v(0), v(1), v(2), v(3))
        Next
    End Sub

    Sub Esegui(sql As String, ParamArray valori As Object())
        Using cn As New SqliteConnection("Data Source=Contatti.db"), cmd As New SqliteCommand(sql, cn)
            For i = 0 To valori.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, valori(i))
            Next
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' "ID Cognome" of each row in the file, by ID.
    Function Righe() As String()
        Dim t As New DataTable()
        Using a As New SqliteDataAdapter("SELECT ID, Cognome FROM Clienti ORDER BY ID", "Data Source=Contatti.db")
            a.Fill(t)
        End Using
        Return t.Rows.Cast(Of DataRow)().Select(Function(r) String.Join(" ", r.ItemArray)).ToArray()
    End Function
End Module
