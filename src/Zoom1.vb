Public Class Zoom1

    'mostra ampliada a imagem de exame 1 do paciente
    Private Sub Zoom1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PictureBox1.Image = Paciente.Imagem_de_EXAMESPictureBox.Image
    End Sub

End Class
