''' <summary>
''' Checks how the three lists load: which rows they show and in what order, that a failing query
''' leaves a list untouched, and what OpenDB returns with and without a reachable server.
''' </summary>
Public Class ListasTests

    <Fact>
    Public Sub Load_FillsEachListWithItsScheduledLivesInItemOrder()
        Limpar()
        For Each tabela In {"lives_a", "lives_b", "lives_c"}
            ' Rows go in as 3, 2, 1 with item 2 of another type, so the expected 1, 3 proves both
            ' the type filter and the ascending sort, and the streamer is the table name so that
            ' each list shows which table it read.
            Inserir(tabela, 3, tabela, "/tmp/tres", Programada)
            Inserir(tabela, 2, tabela, "/tmp/dois", "1 -Live Manual")
            Inserir(tabela, 1, tabela, "/tmp/um", Programada)
        Next

        Using form As New Form1()
            form.Show()
            Dim listas = {form.ListView1, form.ListView2, form.ListView3}
            Dim tabelas = {"lives_a", "lives_b", "lives_c"}
            For i = 0 To 2
                Dim itens = listas(i).Items.Cast(Of ListViewItem)().ToList()
                Assert.Equal({"1", "3"}, itens.Select(Function(item) item.Text))
                Dim celulas = itens(0).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text).ToList()
                Assert.Equal(7, celulas.Count)
                Assert.Equal({tabelas(i), "Título"}, celulas.GetRange(1, 2))
                ' Cell 3, the date, is not compared.
                Assert.Equal({"21:00", "/tmp/um", Programada}, celulas.GetRange(4, 3))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CarregarLista_QueryThatFailsKeepsTheItems()
        Dim lista As New ListView()
        lista.Items.Add("antigo")
        ' Renaming the table makes the query fail, and Finally renames it back even if
        ' CarregarLista throws.
        Executar("RENAME TABLE lives_a TO lives_a_fora")
        Try
            Arquivo.CarregarLista(lista)
        Finally
            Executar("RENAME TABLE lives_a_fora TO lives_a")
        End Try
        Assert.Equal("antigo", lista.Items.Cast(Of ListViewItem)().Single().Text)
    End Sub

    <Fact>
    Public Sub OpenDB_TrueWithTheServerFalseWhereNothingListens()
        ' The shared connection is closed first, so each OpenDB call has to open it anew.
        Global.PeldeNo.Connection.Conn.Close()
        Assert.True(OpenDB())
        Global.PeldeNo.Connection.Conn.Close()
        ComConexao(SemServidor, Sub() Assert.False(OpenDB()))
    End Sub

End Class
