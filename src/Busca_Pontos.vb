Public Class Busca_Pontos

    Private Sub Busca_Pontos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        MonoEmptyLists.Follow(Me)
        Me.BuscaTableAdapter.Fill(Me.WelreVelv2DataSet.Busca)
    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        ' As in Editar: the text is taken literally, and empty text matches every disease.
        BuscaBindingSource.Filter = "Doença LIKE '%" & ImprimirCadastro.EscapeLikeValue(TextBox1.Text) & "%'"
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Bloco_NOTAS's btnAdd reads these two boxes.
        Bloco_NOTAS.lbDoença.Text = DoençaTextBox.Text
        Bloco_NOTAS.TextBoxTratamento.Text = ProtocoloTextBox.Text
        Bloco_NOTAS.Show()
    End Sub
End Class
