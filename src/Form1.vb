Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not OpenDB() Then
            MessageBox.Show("Não foi possível conectar ao banco de dados.", "PeldeNo", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        Arquivo.CarregarLista(ListView1)
        Arquivo.CarregarLista2(ListView2)
        Arquivo.CarregarLista3(ListView3)
    End Sub

End Class
