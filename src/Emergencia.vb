''' <summary>
''' Loads the Usuario table on startup and saves edits through the table adapter manager. It also
''' checks a typed code against a hash of the label text plus a fixed suffix; on a match it writes
''' fixed values into two text boxes, saves, and ends the program.
''' </summary>
Public Class Emergencia

    Private Sub UsuarioBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsuarioBindingNavigatorSaveItem.Click
        ' Validate commits the focused control's value before EndEdit pushes the row into the
        ' dataset.
        Me.Validate()
        Me.UsuarioBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._ATLAS_MTC_SDataSet)

    End Sub

    Private Sub Emergencia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.UsuarioTableAdapter.Fill(Me._ATLAS_MTC_SDataSet.Usuario)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim strThatCodeYouWantToCompare As String
        ' Changing the label text or the suffix changes the expected code.
        strThatCodeYouWantToCompare = DTULabel1.Text + "welreVel"
        Dim encoding As New System.Text.UTF8Encoding()
        Dim md5Hasher As New System.Security.Cryptography.MD5CryptoServiceProvider()
        Dim hashedBytes As Byte()

        ' MD5 gives 16 bytes, which Base64 turns into 24 characters; Equals is exact, so stray
        ' spaces fail.
        hashedBytes = md5Hasher.ComputeHash(encoding.GetBytes(strThatCodeYouWantToCompare))
        If Not TextBox1.Text.Equals(Convert.ToBase64String(hashedBytes)) Then
            ' Your code is bad!
            MessageBox.Show("Código de Manutenção não conferere. Verifique se não tem espaços em branco.")
            TextBox1.SelectAll()
            TextBox1.Focus()
        Else
            DVTextBox.Text = "OEPRO"
            DVHTextBox.Text = "GgXmUWO1Iilv6zSbHG9Nhw=="

            MessageBox.Show("Parabéns, agora seu programa funcionará normalmente! " + ControlChars.NewLine + ControlChars.NewLine +
                            "Guarde bem o seu N° de Série." + ControlChars.NewLine + ControlChars.NewLine +
                            "Se perder não poderá mais reinstalar o seu programa." + ControlChars.NewLine +
                            "E será cobrada uma taxa adicional para futuras reinstalações." + ControlChars.NewLine + ControlChars.NewLine +
                            "Não forneça seu N° de série a outra pessoa para não causar " + ControlChars.NewLine +
                            "cancelamento definitivo do seu cadastro." + ControlChars.NewLine + ControlChars.NewLine +
                            "O programa fechará automaticamente para fixar essa ativação.")
            ' Saving must happen before End, which stops the process at once.
            Me.UsuarioBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me._ATLAS_MTC_SDataSet)
            End

        End If

    End Sub
End Class
