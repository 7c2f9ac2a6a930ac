Public Class Zoom3

    'mostra ampliada a imagem de exame 3 do paciente
    Private Sub Zoom3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PictureBox1.Image = Paciente.Imagem_de_EXAMES_03PictureBox.Image
    End Sub

End Class
