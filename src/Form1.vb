''' <summary>
''' Main window: loading connects to the database and fills three lists of lives, and
''' double-clicking any of them opens the selected live's file or link through Arquivo.Abrir.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failed connection only shows an error message, and the lists are still loaded
        ' afterwards.
        If Not OpenDB() Then
            MessageBox.Show("Não foi possível conectar ao banco de dados.", "PeldeNo", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        Arquivo.CarregarLista(ListView1)
        Arquivo.CarregarLista2(ListView2)
        Arquivo.CarregarLista3(ListView3)
    End Sub

    ''' <summary>
    ''' Opens the file or link of the double-clicked live (its sixth column, arquivo).
    ''' </summary>
    Private Sub ListView_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick, ListView2.DoubleClick, ListView3.DoubleClick
        Dim lista = CType(sender, ListView)
        ' A double-click with no item selected does nothing.
        If lista.SelectedItems.Count > 0 Then
            Arquivo.Abrir(lista.SelectedItems(0).SubItems(5).Text)
        End If
    End Sub

End Class
