Imports MySql.Data.MySqlClient

''' <summary>
''' Fills list views from the three live tables and opens files or links. All members are shared.
''' </summary>
Public NotInheritable Class Arquivo

    ''' <summary>
    ''' Each call returns a new, unopened connection that the caller must open and dispose.
    ''' </summary>
    Private Shared Function ObterConexao() As MySqlConnection
        Return New MySqlConnection(My.Settings.ConnectionString)
    End Function

    ''' <summary>
    ''' Replaces the items of ListView1 with the scheduled lives from lives_a, in item order. Clear
    ''' runs only after the reader opens, so a failed connection or query keeps the old items.
    ''' </summary>
    Public Shared Sub CarregarLista(ListView1 As ListView)

        Try
            Using connection = ObterConexao()
                connection.Open()
                Dim commandText = "SELECT * FROM lives_a WHERE Tipo = '2 -Executar Live Programada' ORDER BY item"

                Using command = New MySqlCommand(commandText, connection)
                    Using reader = command.ExecuteReader()
                        'Limpa o ListView:
                        ListView1.Items.Clear()

                        'Loop para ler a consulta
                        While reader.Read
                            With ListView1.Items.Add(reader(0)) 'Adiciona o valor da primeira coluna do 'MySqlDataReader'.
                                ' Columns 1 to 6 become subitems, so the table needs at least
                                ' seven columns. With fewer, the read throws and the list keeps
                                ' only the rows added so far.
                                For x As Integer = 1 To 6
                                    .SubItems.Add(reader(x)) 'Adiciona os valores do 'MySqlDataReader'.
                                Next

                            End With
                        End While

                    End Using
                End Using

            End Using
        Catch ex As Exception

        End Try

    End Sub




    ''' <summary>
    ''' Same load as CarregarLista, from lives_b.
    ''' </summary>
    Public Shared Sub CarregarLista2(ListView2 As ListView)
        Try
            Using connection = ObterConexao()
                connection.Open()
                Dim commandText = "SELECT * FROM lives_b WHERE Tipo = '2 -Executar Live Programada' ORDER BY item"

                Using command = New MySqlCommand(commandText, connection)
                    Using reader = command.ExecuteReader()
                        'Limpa o ListView:
                        ListView2.Items.Clear()

                        'Loop para ler a consulta
                        While reader.Read
                            With ListView2.Items.Add(reader(0)) 'Adiciona o valor da primeira coluna do 'MySqlDataReader'.
                                For x As Integer = 1 To 6
                                    .SubItems.Add(reader(x)) 'Adiciona os valores do 'MySqlDataReader'.
                                Next
                            End With
                        End While

                    End Using
                End Using

            End Using
        Catch ex As Exception

        End Try


    End Sub


    ''' <summary>
    ''' Same load as CarregarLista, from lives_c.
    ''' </summary>
    Public Shared Sub CarregarLista3(ListView3 As ListView)
        Try
            Using connection = ObterConexao()
                connection.Open()
                Dim commandText = "SELECT * FROM lives_c WHERE Tipo = '2 -Executar Live Programada' ORDER BY item"

                Using command = New MySqlCommand(commandText, connection)
                    Using reader = command.ExecuteReader()
                        'Limpa o ListView:
                        ListView3.Items.Clear()

                        'Loop para ler a consulta
                        While reader.Read
                            With ListView3.Items.Add(reader(0)) 'Adiciona o valor da primeira coluna do 'MySqlDataReader'.
                                For x As Integer = 1 To 6
                                    .SubItems.Add(reader(x)) 'Adiciona os valores do 'MySqlDataReader'.
                                Next
                            End With
                        End While

                    End Using
                End Using

            End Using
        Catch ex As Exception

        End Try


    End Sub


    ''' <summary>
    ''' Abrir o arquivo informado.
    ''' </summary>
    Public Shared Sub Abrir(arquivo As String)

        ' On .NET Framework UseShellExecute defaults to True, so a path or link opens with its
        ' default program. Errors from Process.Start reach the caller.
        Dim psi As New ProcessStartInfo
        psi.FileName = arquivo
        Process.Start(psi)

    End Sub

End Class
