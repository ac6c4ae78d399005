' 003: the record form, with its navigator and the toolbar's Save.
Public Class RecordTests
    Implements IDisposable

    ''' <summary>
    ''' VB runs this initializer before the constructor body, so the form exists before Db.Nuovo
    ''' moves the working directory; it is shown only after the fresh file is in place.
    ''' </summary>
    Private ReadOnly f As New _23_03_VB.Form1()
    Private ReadOnly nav As BindingNavigator

    Public Sub New()
        Db.Nuovo()
        f.Show()
        ' Controls(name) searches only the form's own controls and returns Nothing for an unknown
        ' name, so a renamed navigator fails later in Premi, not here.
        nav = CType(f.Controls("BindingNavigator1"), BindingNavigator)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Dispose()
    End Sub

    Private Sub Premi(nome As String)
        ' PerformClick runs the same handlers a user's click would, including the navigator's own
        ' move, add and delete actions.
        nav.Items(nome).PerformClick()
    End Sub

    ' Types a Cognome and stays in the box.
    Private Sub Scrivi(testo As String)
        ' The box keeps focus, so no focus change pushes the text into the row;
        ' SaveWritesAnEditedTextBox thus checks that Save itself commits the edit.
        f.Controls("TextBox1").Focus()
        f.Controls("TextBox1").Text = testo
    End Sub

    ' Cognome and Città shown, and the navigator's position.
    Private Function Scheda() As String
        ' For the first client this gives "Rossi Roma 1 of 3"; on a newly added row both boxes are
        ' empty, giving "  4 of 4".
        Return $"{f.Controls("TextBox1").Text} {f.Controls("TextBox4").Text} {nav.PositionItem.Text} {nav.CountItem.Text}"
    End Function

    <Fact>
    Sub LoadShowsTheFirstClientAndTheNavigatorBrowses()
        Assert.Equal("Rossi Roma 1 of 3", Scheda())
        Premi("BindingNavigatorMoveNextItem")
        Assert.Equal("Bianchi Milano 2 of 3", Scheda())
        Premi("BindingNavigatorMoveLastItem")
        Assert.Equal("Verdi Torino 3 of 3", Scheda())
        Premi("BindingNavigatorMovePreviousItem")
        Assert.Equal("Bianchi Milano 2 of 3", Scheda())
        Premi("BindingNavigatorMoveFirstItem")
        Assert.Equal("Rossi Roma 1 of 3", Scheda())
    End Sub

    <Fact>
    Sub SaveWritesAnEditedTextBox()
        Premi("BindingNavigatorMoveNextItem")
        Scrivi("Bianchini")
        Premi("SaveToolStripButton")
        Assert.Equal({"1 Rossi", "2 Bianchini", "3 Verdi"}, Db.Righe())
        Premi("BindingNavigatorMoveNextItem")
        Assert.Equal("Bianchini Milano 2 of 3", Scheda())
    End Sub

    <Fact>
    Sub SaveRemovesTheDeletedClient()
        Premi("BindingNavigatorMoveNextItem")
        Premi("BindingNavigatorDeleteItem")
        Premi("SaveToolStripButton")
        Assert.Equal({"1 Rossi", "3 Verdi"}, Db.Righe())
        Assert.Equal("Rossi Roma 1 of 2", Scheda())
    End Sub

    <Fact>
    Sub SaveRefusesANewClientWithoutID()
        Premi("BindingNavigatorAddNewItem")
        Assert.Equal("  4 of 4", Scheda())
        Scrivi("Neri")
        ' The new row has no ID, so committing it throws and the file keeps its three rows.
        Assert.Throws(Of NoNullAllowedException)(Sub() Premi("SaveToolStripButton"))
        Assert.Equal({"1 Rossi", "2 Bianchi", "3 Verdi"}, Db.Righe())
    End Sub
End Class
