''' <summary>
''' Loads the Usuario table into the dataset, saves binding-navigator edits, and checks a typed
''' password before opening UsuarioSenha. The check needs two matches: the MD5 Base64 of the text
''' against S5Label1, then the MD5 Base64 of that hash plus DTILabel1 against S3Label1.
''' </summary>
Public Class NovaSenhaMTC

    Private Sub UsuarioBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsuarioBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.UsuarioBindingSource.EndEdit()
        ' Validate and EndEdit run first so that pending control edits reach the dataset before
        ' UpdateAll writes them.
        Me.TableAdapterManager.UpdateAll(Me._ATLAS_MTC_SDataSet)

    End Sub

    Private Sub NovaSenhaMTC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UsuarioTableAdapter.Fill(Me._ATLAS_MTC_SDataSet.Usuario)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim PassIN As String = TextBox1.Text
        Dim ByteSourceText As Byte() = System.Text.Encoding.UTF8.GetBytes(PassIN)
        Dim Md5Provider As New System.Security.Cryptography.MD5CryptoServiceProvider
        Dim ByteHash As Byte() = Md5Provider.ComputeHash(ByteSourceText)
        Label2.Text = Convert.ToBase64String(ByteHash)
        ' The second hash takes as input the first Base64 hash with DTILabel1's text appended.
        Label3.Text = Label2.Text + DTILabel1.Text
        Dim PassIN1 As String = Label3.Text
        Dim ByteSourceText1 As Byte() = System.Text.Encoding.UTF8.GetBytes(PassIN1)
        Dim ByteHash1 As Byte() = Md5Provider.ComputeHash(ByteSourceText1)
        Label4.Text = Convert.ToBase64String(ByteHash1)

        ' Either mismatch gives the same message and reselects the typed text.
        If Label2.Text.Equals(S5Label1.Text) = False Then
            MessageBox.Show("Senha não confere")
            TextBox1.SelectAll()
            TextBox1.Focus()

        ElseIf Label4.Text.Equals(S3Label1.Text) = False Then
            MessageBox.Show("Senha não confere")
            TextBox1.SelectAll()
            TextBox1.Focus()
        Else
            UsuarioSenha.Show()
            Me.Close()

        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
