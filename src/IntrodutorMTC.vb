''' <summary>
''' Serves as a menu: each button handler calls Show on another form's default instance, so a form
''' already open is shown again and one that was closed comes back as a fresh instance. No state is
''' kept here; the treatment box and its label are filled and revealed by NovoCadastro's save
''' button.
''' </summary>
Public Class IntrodutorMTC

    Private Sub btnAtlas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAtlas.Click
        FormATLAS_Sis.Show()
    End Sub

    Private Sub btnSenha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSenha.Click
        NovaSenhaMTC.Show()
    End Sub

    Private Sub btnEditor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditor.Click
        SenhaEditor.Show()
    End Sub

    Private Sub btnAtivar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAtivar.Click
        Emergencia.Show()
    End Sub

    Private Sub btnPacientes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPacientes.Click
        Paciente.Show()
    End Sub

    Private Sub btnAgenda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgenda.Click
        Agenda.Show()
    End Sub

    Private Sub btnBusca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBusca.Click
        Busca_Pontos.Show()
    End Sub

End Class
