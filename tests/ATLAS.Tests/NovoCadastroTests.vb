Public Class NovoCadastroTests
    <Fact>
    Public Sub BuscaTratamentoShowsTheProtocolOfTheDiseaseTyped()
        Ui.Run(Sub()
                   Dim ds As New ATLAS.welreVelv2DataSet
                   ds.Busca.AddBuscaRow("Enxaqueca", "Dor de cabeça", "VB20, IG4", Nothing, Nothing, Nothing)
                   ds.Busca.AddBuscaRow("Lombalgia", "Dor lombar", "B23, B40", Nothing, Nothing, Nothing)
                   Call New ATLAS.welreVelv2DataSetTableAdapters.BuscaTableAdapter().Update(ds.Busca.Select())
                   Dim busca = ATLAS.My.MyProject.Forms.Busca_Tratamento
                   busca.Show()
                   busca.TextBoxBUSCA.Text = "LOMB"
                   Assert.Equal("B23, B40", busca.ProtocoloTextBox.Text)
                   Assert.Equal("Dor lombar", busca.SintomasTextBox.Text)
                   Assert.True(busca.ProtocoloTextBox.ReadOnly AndAlso busca.SintomasTextBox.ReadOnly AndAlso busca.TopMost)
                   busca.TextBoxBUSCA.Text = "d'a [50%]*"
                   Assert.Equal(0, busca.BuscaBindingSource.Count)
               End Sub)
    End Sub
End Class
