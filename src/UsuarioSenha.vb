Imports System.Security.Cryptography
Imports System.Text


''' <summary>
''' Form for setting a new password: it hashes the entered password, salts the hash with a date, and
''' saves the result through the Usuario bindings.
''' </summary>
Public Class UsuarioSenha

    Private Sub UsuarioSenha_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Filling the Usuario table first lets the bound labels show the current row before the
        ' date check below.
        Me.UsuarioTableAdapter.Fill(Me._ATLAS_MTC_SDataSet.Usuario)
        ' In VB, comparing a string with Nothing is also true for "", so an empty bound date gets
        ' today's date and an MD5 hash of that date plus a fixed suffix.
        If DTILabel1.Text = Nothing Then

            DTILabel1.Text = Now.Date
            Dim DH As String = DTILabel1.Text & "welreVel"
            Dim objUtf8Encoding As New UTF8Encoding()
            Dim md5 As New MD5CryptoServiceProvider
            Dim InputHash As Byte() = md5.ComputeHash(objUtf8Encoding.GetBytes(DH))
            DTH1Label1.Text = Convert.ToBase64String(InputHash)

        End If
    End Sub

    Private Sub BtRegSenha_Click(sender As System.Object, e As System.EventArgs) Handles BtRegSenha.Click
        ' Or evaluates both sides; either box being blank or whitespace-only stops the save.
        If TextBox1.Text.Trim = String.Empty Or TextBox2.Text.Trim = String.Empty Then
            MessageBox.Show("A informação da senha é obrigatória")
            TextBox1.SelectAll()
            TextBox1.Focus()

        ElseIf TextBox1.Text.StartsWith(" ") Or TextBox1.Text.EndsWith(" ") Then
            ' Reached only for non-blank text with a leading or trailing space; both boxes are
            ' cleared so the user retypes both.
            MessageBox.Show("A senha não pode iniciar nem terminar com espaços.")
            TextBox1.SelectAll()
            TextBox1.Focus()
            TextBox1.Text = ""
            TextBox2.Text = ""

        ElseIf Not TextBox1.Text.Equals(TextBox2.Text) Then
            ' Equals is ordinal and case-sensitive, so "Abc" and "abc" do not match.
            MessageBox.Show("A senha não confere")
            TextBox2.SelectAll()
            TextBox2.Focus()

        Else
            Dim x As String = TextBox1.Text
            Dim objUtf8Encoding As New UTF8Encoding()
            Dim md5 As New MD5CryptoServiceProvider
            Dim InputHash As Byte() = md5.ComputeHash(objUtf8Encoding.GetBytes(x))
            ' MD5 gives 16 bytes, so this Base64 text is always 24 characters ending in "==".
            S5Label1.Text = Convert.ToBase64String(InputHash)

            ' The 24-character hash plus the date text is hashed again below, so the same password
            ' saved on different dates gives a different S3Label1.
            S4Label1.Text = S5Label1.Text & DTILabel1.Text

            Dim x1 As String = S4Label1.Text
            Dim InputHash1 As Byte() = md5.ComputeHash(objUtf8Encoding.GetBytes(x1))
            S3Label1.Text = Convert.ToBase64String(InputHash1)

            ' Answering No leaves the new hashes in the labels but writes nothing and keeps the
            ' form open.
            If MsgBox(" Registra a nova senha?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                MessageBox.Show(" Sua senha foi registrada com sucesso !" & vbCrLf & vbCrLf & " Não perca !!")

                TextBox1.Text = ""
                TextBox2.Text = ""
                ' This replaces the "." value that makes the cancel button refuse to close.
                S1Label1.Text = "1"

                ' Under Mono, EndEdit does not first write the bound labels' text into the row, as .NET does.
                For Each campo As Binding In UsuarioBindingSource.CurrencyManager.Bindings
                    campo.WriteValue()
                Next
                UsuarioBindingSource.EndEdit()
                ' UpdateAll runs after EndEdit, so the committed row reaches the database.
                TableAdapterManager.UpdateAll(Me._ATLAS_MTC_SDataSet)

                My.Forms.IntrodutorMTC.Show()
                Me.Close()

            End If

        End If

    End Sub

    Private Sub BtCancelReg_Click(sender As System.Object, e As System.EventArgs) Handles BtCancelReg.Click
        ' A "." in S1Label1 means a password change is still required, so the form stays open.
        If S1Label1.Text = "." Then
            MsgBox("É obrigatório alterar a senha")
        Else
            Me.Close()
        End If

    End Sub

End Class
