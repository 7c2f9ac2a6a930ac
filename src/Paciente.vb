Imports System.Runtime.InteropServices
Imports Microsoft.Win32

Partial Public Class Paciente
    Inherits System.Windows.Forms.Form

    Friend WithEvents PasteToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataAtendimentoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DATADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NOMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel

    'Pacientes Atendimento
    Private Sub Paciente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MonoEmptyLists.Follow(Me)
        'Carrega dados para o form Paciente
        Me.AtendimentosTableAdapter.Fill(Me.Solvania_CADDataSet.Atendimentos)
        Me.PacientesTableAdapter.Fill(Me.Solvania_CADDataSet.Pacientes)

        ''inicializando variável
        AdicionouPaciente = 0

        LiberaAddAtendimento = 0

        '''Inicializando variáveis de FOTO
        btnIniciar.Enabled = True
        btnParar.Enabled = False
        btnCaptura.Enabled = False

        AddFoto = 0

        'verifica e permite exclusão de foto
        If FotoPictureBox.Image Is Nothing Then

            btnApagar.Enabled = False

        Else

            btnApagar.Enabled = True

        End If

    End Sub

    'botão fechar janela e salvar dados
    Private Sub Paciente_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        'Desabilitar preview visualização da camera
        fechaJanelaVisualizacao()

        ''Salva dados das tabelas quando
        Try
            ' Both sources must end their edits before UpdateAll, or pending changes in the
            ' current patient and visit rows are not written.
            PacientesBindingSource.EndEdit()
            AtendimentosBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Solvania_CADDataSet)
        Catch ex As Exception
            MsgBox("Não foi possível salvar os dados: " & ex.Message, , "ATENÇÃO")
        End Try

    End Sub

    ' botao para abrir a ficha de cadstro
    Private Sub AddPACIENTE_Click(sender As Object, e As EventArgs) Handles AddPACIENTE.Click
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        TextBoxBUSCA.Text = ""
        ' Both options are unchecked, so the TextChanged caused by clearing the box changes no
        ' filter. This direct call resets the filter to '%%', showing every name.
        carregaDadosNOME(TextBoxBUSCA.Text)
        NovoCadastro.Show()
    End Sub

    ' botão para atualizar listagem
    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        AtendimentosTableAdapter.Fill(Solvania_CADDataSet.Atendimentos)
        PacientesTableAdapter.Fill(Solvania_CADDataSet.Pacientes)
        ' Highest patient code first. The two Fills reload both tables from the database and drop
        ' any unsaved changes in them. Mono's BindingSource.Sort reads only the first word of a column
        ' name, so the sort is given to the list's DataView.
        CType(PacientesBindingSource.List, DataView).Sort = "[Código do Paciente] DESC"
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        AtendimentosTableAdapter.Fill(Solvania_CADDataSet.Atendimentos)
        PacientesTableAdapter.Fill(Solvania_CADDataSet.Pacientes)
    End Sub

    'excluir pacientes
    Private Sub DelPACIENTE_Click(sender As Object, e As EventArgs) Handles DelPACIENTE.Click
        If _
            MsgBox _
                ("Somente é possível eliminar ficha do PACIENTE sem registros de ATENDIMENTOS." & vbNewLine & vbNewLine & " Exclui a ficha deste Paciente?", _
                 MsgBoxStyle.YesNo, "ATENÇÃO") = MsgBoxResult.Yes Then
            ' This only marks the row deleted in the DataSet. The database delete is sent by
            ' UpdateAll, on close or after a photo capture.
            If PacientesBindingSource.Current IsNot Nothing Then PacientesBindingSource.RemoveCurrent()

        End If

    End Sub

    'buscas por nome e consultas
    Private Sub carregaDadosNOME(ByVal Nome As String)
        ' Mono keeps a position past the end of a list that a filter shortens, and its grid then
        ' keeps the old rows; from the first row the list is redrawn.
        PacientesBindingSource.Position = 0
        PacientesBindingSource.DataSource = Solvania_CADDataSet.Pacientes
        ' Apostrophes are doubled to escape them inside the filter literal: D'Ávila becomes
        ' 'D''Ávila', and [ ] * % are wrapped in brackets. The % on both sides makes the search
        ' match any part of the name.
        PacientesBindingSource.Filter = "nome LIKE'%" & ImprimirCadastro.EscapeLikeValue(Nome) & "%'"
        PacientesDataGridView.DataSource = PacientesBindingSource

    End Sub

    'buscas por doenças
    Private Sub carregaDadosQUEIXA(ByVal Queixa As String)
        PacientesBindingSource.Position = 0
        PacientesBindingSource.DataSource = Solvania_CADDataSet.Pacientes
        ' Same escaping and substring match as the name search, applied to QUEIXA1.
        PacientesBindingSource.Filter = "QUEIXA1 LIKE'%" & ImprimirCadastro.EscapeLikeValue(Queixa) & "%'"

        PacientesDataGridView.DataSource = PacientesBindingSource
    End Sub

    'listagem da busca automática
    Private Sub TextBoxBUSCA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxBUSCA.TextChanged
        ' With neither option checked, typing leaves the current filter as it is.
        If RadioButton1.Checked = True Then
            carregaDadosNOME(TextBoxBUSCA.Text)

        ElseIf RadioButton2.Checked = True Then
            carregaDadosQUEIXA(TextBoxBUSCA.Text)
        End If

    End Sub

    'ajuda.  Ajudas
    Private Sub Button21_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        MsgBox("* Para BUSCA escolha uma das opções: NOME ou DOENÇA" _
            & vbCrLf & vbCrLf & "NOME" & vbCrLf & "1- Digite Nome de um paciente" _
            & vbCrLf & vbCrLf & "DOENÇA" & vbCrLf & "1- Digite nome de uma Doença" _
            & vbCrLf & "2- Clique na ficha PERFIL para visualizar o resultado" _
            & vbCrLf & vbCrLf & "* Para EDITAR cadastro ou ABRIR uma nova ficha" _
            & vbCrLf & "1- Clique duas vezes sobre o nome dentro da lista", , "Ajuda")

    End Sub


    'Imprimir cadastro 
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        ImprimirCadastro.Show()
        ' The print screen gets the current Label1 text through its search box.
        ImprimirCadastro.TextBoxBUSCA.Text = Label1.Text

    End Sub

    'Atalhos Zooms
    Private Sub Button13_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button13.Click
        Zoom1.Show()

    End Sub

    Private Sub Button16_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button16.Click

        Zoom2.Show()
    End Sub

    Private Sub Button19_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button19.Click

        Zoom3.Show()
    End Sub

    'controle dos atendimentos sentido para baixo
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.AtendimentosBindingSource.MoveNext()

    End Sub

    'controle dos atendimentos sentido para cima
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.AtendimentosBindingSource.MovePrevious()
    End Sub

    'controle dos atendimentos sentido o ultimo
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.AtendimentosBindingSource.MoveLast()
    End Sub

    'controle dos atendimentos sentido o primeiro
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Me.AtendimentosBindingSource.MoveFirst()
    End Sub


    'Controle de pacientes sentido para cima
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.PacientesBindingSource.MovePrevious()
    End Sub

    'Controle de pacientes sentido para baixo
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click

        Me.PacientesBindingSource.MoveNext()
    End Sub

    'Controle de pacientes sentido para o primeiro
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Me.PacientesBindingSource.MoveFirst()
    End Sub

    'Controle de pacientes sentido para o ultimo
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.PacientesBindingSource.MoveLast()
    End Sub

    ''''''''''''''''''''''''''
    ' botão EXPERIMENTAL PARA USAR CÂMERA   
    Const WM_CAP_DRIVER_CONNECT = 1034
    ''' <summary>
    ''' These are WM_USER (1024) plus offsets. For example 1034 = 1024 + 10 is the driver connect
    ''' message.
    ''' </summary>
    Const WM_CAP_DRIVER_DISCONNECT = 1035
    Const WM_CAP_EDIT_COPY = 1054
    Const WM_CAP_SET_PREVIEWRATE = 1076
    Const WM_CAP_SET_PREVIEW = 1074
    Const WM_CAP_SET_SCALE = 1077

    ''' <summary>
    ''' iDevice is never assigned in this class, so capture driver index 0 is always used.
    ''' </summary>
    Dim iDevice As Integer
    ''' <summary>
    ''' Handle of the live capture window. It is shared by preview, capture, stop and form closing.
    ''' </summary>
    Dim hHwnd As Integer
    Dim AddFoto As String
    Dim AdicionouPaciente As String
    Dim LiberaAddAtendimento As String


    'Carrega e inicia janela de visualização para capturar foto
    Private Sub btnIniciar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIniciar.Click
        ' With no photo, the preview opens straight away. With a photo, the user must confirm the
        ' replacement first.
        If Me.FotoPictureBox.Image Is Nothing Then

            abreJanelaVisualizacao()

        ElseIf MsgBox("Deseja alterar foto do paciente?", MsgBoxStyle.YesNo, "ATENÇÃO") = MsgBoxResult.Yes Then
            ' Clearing the clipboard and then reading it sets the picture to Nothing. This blanks
            ' the old photo so the preview shows in an empty box. Anything the user had copied is
            ' lost.
            System.Windows.Forms.Clipboard.Clear()
            FotoPictureBox.Image = System.Windows.Forms.Clipboard.GetImage

            abreJanelaVisualizacao()

        End If

    End Sub

    'abre janela de visualização
    Private Sub abreJanelaVisualizacao()
        ' Window styles WS_VISIBLE (&H10000000) and WS_CHILD (&H40000000) create the capture
        ' window as a visible child of the photo box, so the preview is drawn inside it. 640x480
        ' is only the starting size; SetWindowPos below fits it to the box.
        hHwnd = capCreateCaptureWindowA(iDevice, &H10000000 Or &H40000000, 0, 0, 640, 480, FotoPictureBox.Handle.ToInt32, 0)

        ' SendMessage returns nonzero only when the driver connects. On failure the window is
        ' destroyed at once and the buttons keep their state, so Start can be pressed again.
        If SendMessage(hHwnd, WM_CAP_DRIVER_CONNECT, iDevice, 0) Then
            SendMessage(hHwnd, WM_CAP_SET_SCALE, True, 0)
            ' The preview rate is in milliseconds per frame: 66 ms gives about 1000 / 66 = 15
            ' frames per second.
            SendMessage(hHwnd, WM_CAP_SET_PREVIEWRATE, 66, 0)
            SendMessage(hHwnd, WM_CAP_SET_PREVIEW, True, 0)
            ' &H2 is SWP_NOMOVE and &H4 is SWP_NOZORDER, so only the size changes and the
            ' insert-after value 1 has no effect.
            SetWindowPos(hHwnd, 1, 0, 0, FotoPictureBox.Width, FotoPictureBox.Height, &H2 Or &H4)

            btnIniciar.Enabled = False
            btnParar.Enabled = True
            btnCaptura.Enabled = True

            btnApagar.Enabled = False
        Else
            DestroyWindow(hHwnd)

        End If
    End Sub

    'Para janela de visualização da camera
    Private Sub btnParar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnParar.Click

        'Desabilita processo de visualização da WebCam

        fechaJanelaVisualizacao()


        ''Limpa área de transferência e Foto na tela para abrir preview se desejar
        Clipboard.Clear()
        'Carrega imagem (Foto) do AREA DE TRANSFERÊNCIA no PictureBox
        FotoPictureBox.Image = Clipboard.GetImage



        ' The picture is now empty, so the next Start opens the preview without asking.
        btnIniciar.Enabled = True
        btnParar.Enabled = False
        btnCaptura.Enabled = False


    End Sub

    'fecha/ para janela de visualização e mostra foto gravada
    Private Sub fechaJanelaVisualizacao()
        'Para janela de visualização da camera
        SendMessage(hHwnd, WM_CAP_DRIVER_DISCONNECT, iDevice, 0)
        DestroyWindow(hHwnd)

    End Sub


    Private Sub btnCaptura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCaptura.Click


        'Altera status dos botões


        btnIniciar.Enabled = True
        btnParar.Enabled = False
        btnCaptura.Enabled = False
        btnApagar.Enabled = True

        ''Passa conteúdo foto para área de transferência
        Clipboard.Clear()
        'Limpa área de transferência
        SendMessage(hHwnd, WM_CAP_EDIT_COPY, 0, 0)
        'cOPIA iMAGEM
        'Desabilita processo de visualização da WebCam

        'Para janela de visualização da camera
        SendMessage(hHwnd, WM_CAP_DRIVER_DISCONNECT, iDevice, 0)
        DestroyWindow(hHwnd)

        'Carrega imagem (Foto) do AREA DE TRANSFERÊNCIA no PictureBox
        FotoPictureBox.Image = Clipboard.GetImage
        ' Mono's EndEdit does not read the bound controls, so the picture is handed to the row here.
        FotoPictureBox.DataBindings("Image").WriteValue()

        'Salva dados das tabelas quando
        PacientesBindingSource.EndEdit()



        Me.TableAdapterManager.UpdateAll(Me.Solvania_CADDataSet)

    End Sub

    Private Sub btnApagar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApagar.Click

        If MsgBox("Deseja apagar foto do paciente?", MsgBoxStyle.YesNo, "ATENÇÃO") = MsgBoxResult.Yes Then
            ' Same clipboard trick: Clear then GetImage leaves the photo empty. The database changes
            ' only when it is later saved.
            Clipboard.Clear()
            FotoPictureBox.Image = Clipboard.GetImage
            FotoPictureBox.DataBindings("Image").WriteValue()

            btnParar.Enabled = False
            btnCaptura.Enabled = False
            btnApagar.Enabled = False


        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        FormATLAS_Sis.Show()
        ' carrega Campo tratamento com sub centínula 
        IntrodutorMTC.TextBoxTratamento.Text = TratRalizadoTextBox.Text
        IntrodutorMTC.TextBoxTratamento.Visible = True
        IntrodutorMTC.lbTrat.Visible = True

    End Sub

    Private Sub DelATENDIMENTO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelATENDIMENTO.Click

        Try
            If MsgBox("Exclui este atendimento?", MsgBoxStyle.YesNo, "ATENÇÃO") = MsgBoxResult.Yes Then

                ' RemoveCurrent throws when the list is empty, which is what the Catch message
                ' reports. The database delete waits for UpdateAll.
                Me.AtendimentosBindingSource.RemoveCurrent()

            End If

        Catch ex As Exception
            MsgBox("Não há registro para ser eliminado", , "ATENÇÃO")

        End Try


    End Sub

    Private Sub PacientesDataGridView_DoubleClick(sender As Object, e As System.EventArgs) Handles PacientesDataGridView.DoubleClick


        ' The edit screen gets the Label1 text through its search box before it is shown.
        EditaCadastro.TextBoxBUSCA.Text = Label1.Text
        EditaCadastro.Show()


    End Sub

End Class
