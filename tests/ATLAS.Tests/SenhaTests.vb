Imports System.Security.Cryptography
Imports System.Text

Public Class SenhaTests
    ''' <summary>The Usuario row as the database holds it now.</summary>
    Private Shared Function Usuario() As DataRow
        ' Fills a new dataset on every call, so the row returned reflects what the forms wrote.
        ' Rows(0) assumes the table holds at least one row.
        Dim data As New ATLAS._ATLAS_MTC_SDataSet
        Dim adapter As New ATLAS._ATLAS_MTC_SDataSetTableAdapters.UsuarioTableAdapter
        adapter.Fill(data.Usuario)
        Return data.Usuario.Rows(0)
    End Function

    Private Shared Function IsOpen(form As Form) As Boolean
        ' A form counts as open only while it is listed in Application.OpenForms.
        Return Application.OpenForms.Cast(Of Form)().Contains(form)
    End Function

    Private Shared Function Hash(text As String) As String
        ' Base64 text of the MD5 of the UTF-8 bytes. The test uses it to recompute the values the
        ' form stores.
        Return Convert.ToBase64String(New MD5CryptoServiceProvider().ComputeHash(Encoding.UTF8.GetBytes(text)))
    End Function

    <Fact>
    Public Sub EmptyFirstPasswordOpensUsuarioSenha()
        Ui.Run(Sub()
                   Dim nova = ATLAS.My.MyProject.Forms.NovaSenhaMTC
                   nova.Show()
                   Using d As New Dialogs()
                       nova.Button1.PerformClick()
                       ' An empty first password shows no message. The form closes and sends the
                       ' user to UsuarioSenha to register one.
                       Assert.Empty(d.Texts)
                   End Using
                   Assert.False(IsOpen(nova))
                   Assert.True(IsOpen(ATLAS.My.MyProject.Forms.UsuarioSenha))
               End Sub)
    End Sub

    <Fact>
    Public Sub RegisteredPasswordIsStoredAndThenRequired()
        Ui.Run(Sub()
                   Dim senha = ATLAS.My.MyProject.Forms.UsuarioSenha
                   senha.Show()
                   senha.TextBox1.Text = "x"
                   senha.TextBox2.Text = "x"
                   Using d As New Dialogs(DialogResult.Yes)
                       senha.BtRegSenha.PerformClick()
                   End Using
                   Assert.False(IsOpen(senha))
                   Assert.True(IsOpen(ATLAS.My.MyProject.Forms.IntrodutorMTC))
                   Dim row = Usuario()
                   ' After registering "x", S1 is "1", DTI is today's date as text, and S5 is
                   ' Hash("x"). S3 hashes that hash followed by the same date text, i.e.
                   ' Hash(Hash("x") & CStr(Now.Date)). So S3 changes from one day to the next and
                   ' depends on how the culture writes dates.
                   Assert.Equal({"1", CStr(Now.Date), Hash("x"), Hash(Hash("x") & CStr(Now.Date))}, {row("S1"), row("DTI"), row("S5"), row("S3")})

                   Dim nova = ATLAS.My.MyProject.Forms.NovaSenhaMTC
                   nova.Show()
                   Using d As New Dialogs()
                       nova.TextBox1.Text = "y"
                       nova.Button1.PerformClick()
                       Assert.True(IsOpen(nova))
                       nova.TextBox1.Text = "x"
                       nova.Button1.PerformClick()
                       ' Only the wrong "y" produces "Senha não confere" and keeps the form open.
                       ' The registered "x" shows nothing, closes NovaSenhaMTC and opens
                       ' UsuarioSenha.
                       Assert.Equal({"Senha não confere"}, d.Texts)
                   End Using
                   Assert.False(IsOpen(nova))
                   Assert.True(IsOpen(ATLAS.My.MyProject.Forms.UsuarioSenha))
               End Sub)
    End Sub

    <Fact>
    Public Sub SenhaEditorOpensEditarOnlyOnTheRightPassword()
        Ui.Run(Sub()
                   Dim senha = ATLAS.My.MyProject.Forms.SenhaEditor
                   senha.Show()
                   Using d As New Dialogs()
                       senha.TextBox1.Text = "errada"
                       senha.BtSenhaOK.PerformClick()
                       Assert.True(IsOpen(senha))
                       senha.TextBox1.Text = ""
                       senha.BtSenhaOK.PerformClick()
                       ' "errada" is refused with one message and the form stays open. In this
                       ' fresh database the empty text is accepted and opens Editar.
                       Assert.Equal({"Senha não confere"}, d.Texts)
                   End Using
                   Assert.False(IsOpen(senha))
                   Assert.True(IsOpen(ATLAS.My.MyProject.Forms.Editar))
               End Sub)
    End Sub

    <Fact>
    Public Sub EditarFiltersPointsAndSavesAConfirmedEdit()
        Ui.Run(Sub()
                   Dim pontos As New ATLAS.welreVelv2DataSetTableAdapters.PontosTableAdapter
                   For Each ponto In {"P1", "P7", "IG4"}
                       ' "antiga" is passed in the argument position that the test later reads
                       ' back as FunçãoPET for each point.
                       pontos.Insert(ponto, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "antiga", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
                   Next
                   Dim editar = ATLAS.My.MyProject.Forms.Editar
                   editar.Show()
                   ' Brackets are taken as plain text, so "[P1]" matches none of the points.
                   editar.TextBox1.Text = "[P1]"
                   Assert.Empty(editar.PontosDataGridView.Rows.Cast(Of DataGridViewRow)())
                   editar.TextBox1.Text = "P"
                   ' "P" keeps P1 and P7 and drops IG4, in stored order.
                   Assert.Equal({"P1", "P7"}, editar.PontosDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)))

                   ' As a user does: pick P7, type into the PET function box, then press Salvar (the box loses focus).
                   editar.PontosDataGridView.CurrentCell = editar.PontosDataGridView.Rows(1).Cells(0)
                   ' Moving ActiveControl into the box and then to Button1 gives the focus changes
                   ' a user's click would, so the edit reaches the bound row before Salvar.
                   editar.ActiveControl = editar.FunçãoTextBox
                   editar.FunçãoTextBox.Text = "nova"
                   editar.ActiveControl = editar.Button1
                   ' No comes first: the stored value must stay "antiga". The edit is still
                   ' pending, so the Yes that follows must then store "nova".
                   For Each resposta In {DialogResult.No, DialogResult.Yes}
                       Using d As New Dialogs(resposta)
                           editar.Button1.PerformClick()
                       End Using
                       Dim lidos As New ATLAS.welreVelv2DataSet
                       pontos.Fill(lidos.Pontos)
                       Assert.Equal(If(resposta = DialogResult.Yes, "nova", "antiga"), lidos.Pontos.Single(Function(p) p.Ponto = "P7").FunçãoPET)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub EmergenciaRefusesAWrongMaintenanceCode()
        Ui.Run(Sub()
                   Dim emergencia = ATLAS.My.MyProject.Forms.Emergencia
                   emergencia.Show()
                   emergencia.TextBox1.Text = "errado"
                   Using d As New Dialogs()
                       emergencia.Button1.PerformClick()
                       Assert.Equal({"Código de Manutenção não conferere. Verifique se não tem espaços em branco."}, d.Texts)
                   End Using
                   Assert.True(IsOpen(emergencia))
                   Dim row = Usuario()
                   ' A refused code leaves DV and DVH as the fresh database holds them.
                   Assert.Equal({"", ""}, {row("DV"), row("DVH")})
               End Sub)
    End Sub

    <Fact>
    Public Sub UsuarioSenhaRefusesBadPasswordsAndCancelBeforeTheFirst()
        Ui.Run(Sub()
                   Dim senha = ATLAS.My.MyProject.Forms.UsuarioSenha
                   senha.Show()
                   Using d As New Dialogs()
                       ' Empty, leading space, trailing space and mismatched pairs each give their
                       ' own message, in this order. Cancel before any password exists adds one
                       ' more message and leaves the form open with S1 unchanged.
                       For Each pair In {({"", ""}), ({" x", " x"}), ({"x ", "x "}), ({"x", "y"})}
                           senha.TextBox1.Text = pair(0)
                           senha.TextBox2.Text = pair(1)
                           senha.BtRegSenha.PerformClick()
                       Next
                       senha.BtCancelReg.PerformClick()
                       Assert.Equal({"A informação da senha é obrigatória",
                                     "A senha não pode iniciar nem terminar com espaços.",
                                     "A senha não pode iniciar nem terminar com espaços.",
                                     "A senha não confere",
                                     "É obrigatório alterar a senha"}, d.Texts)
                   End Using
                   Assert.True(IsOpen(senha))
                   Assert.Equal(".", Usuario()("S1"))
               End Sub)
    End Sub
End Class
