Public Class IntrodutorMTC

    Private Sub btnAtlas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAtlas.Click
        FormATLAS_Sis.Show()
    End Sub

End Class
