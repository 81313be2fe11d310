<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test data in the database that App.config names: the tests empty lives_a, lives_b and lives_c.
''' </summary>
Friend Module Banco

    ''' <summary>
    ''' This is the type of the rows that the lists show, and ListasTests checks that rows of
    ''' another type are left out.
    ''' </summary>
    Friend Const Programada = "2 -Executar Live Programada"
    ''' <summary>
    ''' Same settings with port 1 appended, where OpenDB is expected to fail.
    ''' </summary>
    Friend ReadOnly SemServidor As String = Global.PeldeNo.My.MySettings.Default.ConnectionString & ";port=1"

    Friend Sub Executar(sql As String, ParamArray valores() As Object)
        Using conexao As New MySqlConnection(Global.PeldeNo.My.MySettings.Default.ConnectionString)
            conexao.Open()
            Using comando As New MySqlCommand(sql, conexao)
                For i = 0 To valores.Length - 1
                    ' Each value binds to @p0, @p1 and so on by its position.
                    comando.Parameters.AddWithValue("@p" & i, valores(i))
                Next
                comando.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Friend Sub Limpar()
        ' A single command clears all three tables, so each test starts from empty tables.
        Executar("DELETE FROM lives_a; DELETE FROM lives_b; DELETE FROM lives_c")
    End Sub

    Friend Sub Inserir(tabela As String, item As Integer, streamer As String, arquivo As String, tipo As String)
        ' The table name is joined into the SQL text, and the values fill the columns in order:
        ' item, streamer, fixed title, date and time, then file and type.
        Executar("INSERT INTO " & tabela & " VALUES (@p0, @p1, 'Título', '2026-12-20', '21:00', @p2, @p3)", item, streamer, arquivo, tipo)
    End Sub

    ''' <summary>Runs acao with the ConnectionString setting changed to texto, then restores it.</summary>
    Friend Sub ComConexao(texto As String, acao As Action)
        Dim settings = Global.PeldeNo.My.MySettings.Default
        Dim original = settings.ConnectionString
        ' The indexer writes the setting, and Finally restores it even if acao throws, so later
        ' tests see the original string.
        settings("ConnectionString") = texto
        Try
            acao()
        Finally
            settings("ConnectionString") = original
        End Try
    End Sub

End Module
