''' <summary>
''' Checks that double-clicking a live in each of the three lists runs its file, and that opening a
''' missing path throws.
''' </summary>
Public Class AbrirTests

    <Fact>
    Public Sub DoubleClick_RunsTheFileOfTheLiveInEachList()
        Limpar()
        Dim marcas As New List(Of String)
        For Each tabela In {"lives_a", "lives_b", "lives_c"}
            Dim marca = Path.Combine(Path.GetTempPath(), "peldeno-" & Guid.NewGuid().ToString("N"))
            ' Each script creates its marker file, so the marker's existence proves that this
            ' exact path was run.
            File.WriteAllText(marca & ".sh", "#!/bin/sh" & vbLf & "touch '" & marca & "'" & vbLf)
            Process.Start("chmod", "+x " & marca & ".sh").WaitForExit()
            Inserir(tabela, 1, "Ana", marca & ".sh", Programada)
            marcas.Add(marca)
        Next

        ' OnDoubleClick is protected on Control, so reflection raises the list's DoubleClick
        ' without a mouse.
        Dim onDoubleClick = GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance)
        Using form As New Form1()
            form.Show()
            For Each lista In {form.ListView1, form.ListView2, form.ListView3}
                lista.Items(0).Selected = True
                onDoubleClick.Invoke(lista, {EventArgs.Empty})
            Next
        End Using

        ' The scripts may finish after the handler returns, so the test polls every 100 ms for up
        ' to ten seconds before asserting.
        Dim limite = DateTime.Now.AddSeconds(10)
        While Not marcas.All(AddressOf File.Exists) AndAlso DateTime.Now < limite
            Threading.Thread.Sleep(100)
        End While
        Assert.All(marcas, Sub(marca) Assert.True(File.Exists(marca), marca))
    End Sub

    <Fact>
    Public Sub Abrir_PathThatDoesNotExistThrowsToTheCaller()
        Assert.ThrowsAny(Of Exception)(Sub() Arquivo.Abrir("/nao/existe/peldeno-live"))
    End Sub

End Class
