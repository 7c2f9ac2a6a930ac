Imports System.Security.Cryptography
Imports System.Text


Public Class SenhaEditor

    ''' <summary>
    ''' Checks the typed password in two stages: its MD5 digest as Base64 must equal S5Label1, and a
    ''' second digest must equal S3Label1. Only when both match is Editar shown and this form
    ''' closed.
    ''' </summary>
    Private Sub BtSenhaOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtSenhaOK.Click
        Dim Senha4 As String = TextBox1.Text

        Dim UTF8Pass As UTF8Encoding = New UTF8Encoding

        Dim providerPass As New MD5CryptoServiceProvider

        Dim SenhaasVetor4 As Byte() = UTF8Pass.GetBytes(Senha4)
        Dim SenhaConvertida4 As Byte() = providerPass.ComputeHash(SenhaasVetor4)
        Label2.Text = Convert.ToBase64String(SenhaConvertida4)

        ' The second digest is taken over the first digest's Base64 text with DTILabel1's text
        ' appended, so it depends on both the password and that label.
        Label3.Text = Label2.Text + DTILabel1.Text

        Dim SenhaConcatenada1 As String = Label3.Text
        Dim SenhaasVetorConcatenada1 As Byte() = UTF8Pass.GetBytes(SenhaConcatenada1)
        Dim SenhaConvertidaConcatenada1 As Byte() = providerPass.ComputeHash(SenhaasVetorConcatenada1)
        Label4.Text = Convert.ToBase64String(SenhaConvertidaConcatenada1)

        ' On either mismatch the text is selected and focused so the user can retype straight
        ' away.
        If Not Label2.Text.Equals(S5Label1.Text) Then
            MessageBox.Show("Senha não confere")
            TextBox1.SelectAll()
            TextBox1.Focus()
        Else
            If Not Label4.Text.Equals(S3Label1.Text) Then
                MessageBox.Show("Senha não confere")
                TextBox1.SelectAll()
                TextBox1.Focus()
            Else
                Editar.Show()
                Me.Close()
            End If
        End If
    End Sub


    Private Sub SenhaEditor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the Usuario table into the dataset when the form opens.
        Me.UsuarioTableAdapter.Fill(Me._ATLAS_MTC_SDataSet.Usuario)

    End Sub

    Private Sub UsuarioBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsuarioBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.UsuarioBindingSource.EndEdit()
        ' Writes pending changes in the dataset back through the table adapter manager. EndEdit
        ' first pushes any current edit into the dataset so it is included.
        Me.TableAdapterManager.UpdateAll(Me._ATLAS_MTC_SDataSet)

    End Sub
End Class
