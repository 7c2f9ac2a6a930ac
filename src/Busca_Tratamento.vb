''' <summary>
''' Treatment look-up that the patient forms open beside them: the diseases of the Busca table
''' narrow as the user types, and the chosen one's symptoms and protocol are shown read-only.
''' </summary>
Public Class Busca_Tratamento

    Private Sub Busca_Tratamento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MonoEmptyLists.Follow(Me)
        Me.BuscaTableAdapter.Fill(Me.WelreVelv2DataSet.Busca)
    End Sub

    Private Sub TextBoxBUSCA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxBUSCA.TextChanged
        ' The typed text is taken literally: a quote is doubled, and [ ] * % are wrapped in brackets.
        BuscaBindingSource.Filter = "[Doença] LIKE '%" + ImprimirCadastro.EscapeLikeValue(TextBoxBUSCA.Text) + "%'"
    End Sub

End Class
