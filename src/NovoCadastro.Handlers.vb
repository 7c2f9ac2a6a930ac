' Handles the events of a form that creates a patient record and its visits. Load adds an empty
' patient row. The first time the user enters the birth-date, age or profession box or the Perfil
' tab, that row is saved, AdicionouPaciente is cleared and LiberaAddAtendimento is set. Entering
' TabPage2 then adds one visit row, and entering the symptom box saves visits. Other buttons move
' through the visits, load or clear three bound exam images, and save everything before handing
' off to other forms.
Partial Public Class NovoCadastro
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The form opens on a new, empty patient record. AdicionouPaciente = 1 lets the first entry
    ''' into the birth-date, age or profession box, or into the Perfil tab, save it once.
    ''' </summary>
    Private Sub NovoCadastro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Under Mono a BindingSource drops a relation DataMember set while its parent is still
        ' initializing (InitializeComponent), so it is set again here, as the designer set it.
        Me.AtendimentosBindingSource.DataMember = "PacientesAtendimentos"
        ' Both tables are filled before AddNew so the new patient row sits alongside the rows
        ' already stored.
        Me.AtendimentosTableAdapter.Fill(Me.Solvania_CADDataSet.Atendimentos)
        Me.PacientesTableAdapter.Fill(Me.Solvania_CADDataSet.Pacientes)
        ' Mono's AddNew does not move to the new row.
        Me.PacientesBindingSource.Position = Me.PacientesBindingSource.IndexOf(Me.PacientesBindingSource.AddNew())
        AdicionouPaciente = 1
    End Sub

    ''' <summary>
    ''' EndEdit commits the bound fields to the new row and UpdateAll writes it to the database.
    ''' Refilling reloads both tables with the saved values. Clearing AdicionouPaciente makes this a
    ''' one-time save, and setting LiberaAddAtendimento allows the single visit insert in
    ''' TabPage2_Enter.
    ''' </summary>
    Private Sub NascimentoTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles NascimentoTextBox.Enter
        If AdicionouPaciente = 1 Then
            Me.PacientesBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Solvania_CADDataSet)
            Me.AtendimentosTableAdapter.Fill(Me.Solvania_CADDataSet.Atendimentos)
            Me.PacientesTableAdapter.Fill(Me.Solvania_CADDataSet.Pacientes)
            AdicionouPaciente = 0
            LiberaAddAtendimento = 1
        End If
    End Sub

    ''' <summary>
    ''' Same one-time save as NascimentoTextBox_Enter. Whichever of the four Enter handlers runs
    ''' first does the save, and the others then find the flag at 0.
    ''' </summary>
    Private Sub IDADETextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IDADETextBox.Enter
        If AdicionouPaciente = 1 Then
            Me.PacientesBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Solvania_CADDataSet)
            Me.AtendimentosTableAdapter.Fill(Me.Solvania_CADDataSet.Atendimentos)
            Me.PacientesTableAdapter.Fill(Me.Solvania_CADDataSet.Pacientes)
            AdicionouPaciente = 0
            LiberaAddAtendimento = 1
        End If
    End Sub

    ''' <summary>
    ''' Same one-time save as NascimentoTextBox_Enter, reached through the profession box.
    ''' </summary>
    Private Sub PROFTextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PROFTextBox.Enter
        If AdicionouPaciente = 1 Then
            Me.PacientesBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Solvania_CADDataSet)
            Me.AtendimentosTableAdapter.Fill(Me.Solvania_CADDataSet.Atendimentos)
            Me.PacientesTableAdapter.Fill(Me.Solvania_CADDataSet.Pacientes)
            AdicionouPaciente = 0
            LiberaAddAtendimento = 1
        End If
    End Sub

    ''' <summary>
    ''' Same one-time save as NascimentoTextBox_Enter, reached by entering the Perfil tab.
    ''' </summary>
    Private Sub TabPage7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7.Enter
        If AdicionouPaciente = 1 Then
            Me.PacientesBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Solvania_CADDataSet)
            Me.AtendimentosTableAdapter.Fill(Me.Solvania_CADDataSet.Atendimentos)
            Me.PacientesTableAdapter.Fill(Me.Solvania_CADDataSet.Pacientes)
            AdicionouPaciente = 0
            LiberaAddAtendimento = 1
        End If
    End Sub

    ''' <summary>
    ''' AtendimentosBindingSource is bound through the PacientesAtendimentos relation, so AddNew
    ''' creates the visit as a child of the current patient. Clearing LiberaAddAtendimento stops
    ''' re-entry into the tab from adding more visits. The flag is only set again by the one-time
    ''' save above.
    ''' </summary>
    Private Sub TabPage2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Enter
        If LiberaAddAtendimento = 1 Then
            Me.AtendimentosBindingSource.AddNew()
            ' The Date returned by Now is converted implicitly to the label's text.
            Data_atendimentoLabel2.Text = Now()
            ' Under Mono neither EndEdit nor this label (whose binding starts only once the tab's
            ' controls are shown, after this) carries the date into the visit, so it is set there.
            Me.AtendimentosBindingSource.Current("Data atendimento") = Now()
            LiberaAddAtendimento = 0
        End If
    End Sub


    ''' <summary>
    ''' Fills in the visit date display if it is still blank. The handler then commits and saves the
    ''' whole dataset each time the box is entered, and reloads only the visits table.
    ''' </summary>
    Private Sub SintomaHojeTextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SintomaHojeTextBox.Enter
        If Data_atendimentoLabel2.Text = "" Then
            Data_atendimentoLabel2.Text = Now()
        End If
        Me.AtendimentosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Solvania_CADDataSet)
        Me.AtendimentosTableAdapter.Fill(Me.Solvania_CADDataSet.Atendimentos)
    End Sub

    ''' <summary>
    ''' Shows the default instance of Busca_Tratamento without closing this form.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Busca_Tratamento.Show()
    End Sub

    ''' <summary>
    ''' Both sources are committed before UpdateAll, so pending patient and visit edits reach the
    ''' database before Close discards the form. The treatment text is copied into IntrodutorMTC
    ''' while this form's controls still exist.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.PacientesBindingSource.EndEdit()
        Me.AtendimentosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Solvania_CADDataSet)
        Paciente.Button23.PerformClick()
        FormATLAS_Sis.Show()
        IntrodutorMTC.TextBoxTratamento.Text = TratRalizadoTextBox.Text
        IntrodutorMTC.TextBoxTratamento.Visible = True
        IntrodutorMTC.lbTrat.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' MoveNext, MovePrevious, MoveLast and MoveFirst step only through the current patient's
    ''' visits. A move past either end leaves the position where it is.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.AtendimentosBindingSource.MoveNext()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.AtendimentosBindingSource.MovePrevious()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.AtendimentosBindingSource.MoveLast()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Me.AtendimentosBindingSource.MoveFirst()
    End Sub

    ''' <summary>
    ''' The filter offers two choices, .bmp and .jpg. The previous image is held until the new one
    ''' is assigned and only then disposed, so the picture box never shows a disposed image.
    ''' Image.FromFile keeps the chosen file open for as long as the image lives.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        OpenFileDialog1.Filter = "bitmaps(*.bmp)|*.bmp|(*.jpg)|*.jpg"
        If (OpenFileDialog1.ShowDialog() = DialogResult.OK) Then
            Dim imagemAnterior As Image = Imagem_de_EXAMESPictureBox.Image
            Imagem_de_EXAMESPictureBox.Image = Image.FromFile(OpenFileDialog1.FileName)
            If imagemAnterior IsNot Nothing Then imagemAnterior.Dispose()
            ' Under Mono EndEdit does not take the picture box's image into the patient row;
            ' WriteValue does.
            Imagem_de_EXAMESPictureBox.DataBindings("Image").WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Same load-and-write sequence as Button4, for the second exam picture box.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        OpenFileDialog1.Filter = "bitmaps(*.bmp)|*.bmp|(*.jpg)|*.jpg"
        If (OpenFileDialog1.ShowDialog() = DialogResult.OK) Then
            Dim imagemAnterior As Image = Imagem_de_EXAMES_02PictureBox.Image
            Imagem_de_EXAMES_02PictureBox.Image = Image.FromFile(OpenFileDialog1.FileName)
            If imagemAnterior IsNot Nothing Then imagemAnterior.Dispose()
            Imagem_de_EXAMES_02PictureBox.DataBindings("Image").WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Same load-and-write sequence as Button4, for the third exam picture box.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        OpenFileDialog1.Filter = "bitmaps(*.bmp)|*.bmp|(*.jpg)|*.jpg"
        If (OpenFileDialog1.ShowDialog() = DialogResult.OK) Then
            Dim imagemAnterior As Image = Imagem_de_EXAMES_03PictureBox.Image
            Imagem_de_EXAMES_03PictureBox.Image = Image.FromFile(OpenFileDialog1.FileName)
            If imagemAnterior IsNot Nothing Then imagemAnterior.Dispose()
            Imagem_de_EXAMES_03PictureBox.DataBindings("Image").WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Writing Nothing through the binding clears the image column in the current patient row. The
    ''' database changes only on a later UpdateAll.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        If MsgBox("Exclui o Exame?", MsgBoxStyle.YesNo, "ATENÇÃO") = MsgBoxResult.Yes Then
            Imagem_de_EXAMESPictureBox.Image = Nothing
            Imagem_de_EXAMESPictureBox.DataBindings("Image").WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Same confirmed clear as Button14, for the second exam image.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        If MsgBox("Exclui o Exame?", MsgBoxStyle.YesNo, "ATENÇÃO") = MsgBoxResult.Yes Then
            Imagem_de_EXAMES_02PictureBox.Image = Nothing
            Imagem_de_EXAMES_02PictureBox.DataBindings("Image").WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Same confirmed clear as Button14, for the third exam image.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        If MsgBox("Exclui o Exame?", MsgBoxStyle.YesNo, "ATENÇÃO") = MsgBoxResult.Yes Then
            Imagem_de_EXAMES_03PictureBox.Image = Nothing
            Imagem_de_EXAMES_03PictureBox.DataBindings("Image").WriteValue()
        End If
    End Sub
End Class
