Public Class Zoom2

    'mostra ampliada a imagem de exame 2 do paciente
    Private Sub Zoom2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PictureBox1.Image = Paciente.Imagem_de_EXAMES_02PictureBox.Image
    End Sub

End Class
