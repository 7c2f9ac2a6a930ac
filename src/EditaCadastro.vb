' Edits one patient's record and visits on a single shared dataset. On load it fills the patients
' and visits tables, filters the patient grid by the name already typed in TextBoxBUSCA, and binds
' it. Buttons step through visits, load or clear up to three exam pictures, or add a visit.
' Picture changes are written straight into the bound row with WriteValue. Both save buttons end
' pending edits on the two binding sources before UpdateAll, so the last typed values reach the
' database, then trigger Button4 on the Paciente form and close.
Partial Public Class EditaCadastro
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn6 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn7 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn3 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn4 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn5 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn6 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn7 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Binding source for the visits table; the four navigation buttons and the new-visit handler
    ''' all move or read its current position.
    ''' </summary>
    Friend WithEvents AtendimentosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataAtendimentoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FotoPictureBox As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Shared by the three picture buttons; each one resets Filter before ShowDialog, so the
    ''' choices offered never depend on which button ran last.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DelATENDIMENTO As System.Windows.Forms.Button
    Friend WithEvents NovoATENDIMENTO As System.Windows.Forms.Button

    ''' <summary>
    ''' Follow runs before any table is filled, and both tables are filled before the filter is
    ''' applied, so the binding source has rows to filter. The search text must already be set in
    ''' TextBoxBUSCA before the form loads, since it is read only here.
    ''' </summary>
    Private Sub EditaCadastro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MonoEmptyLists.Follow(Me)
        Me.AtendimentosTableAdapter.Fill(Me.Solvania_CADDataSet.Atendimentos)
        Me.PacientesTableAdapter.Fill(Me.Solvania_CADDataSet.Pacientes)
        carregaDadosNOME(TextBoxBUSCA.Text)
        Label1.Text = TextBoxBUSCA.Text
    End Sub


    ''' <summary>
    ''' Each call rebinds the binding source to the whole Pacientes table and replaces the filter,
    ''' so a new search starts from every patient rather than narrowing the previous result.
    ''' Example: Nome "Ana" gives the filter nome LIKE'%Ana%', which also matches "Mariana".
    ''' </summary>
    Private Sub carregaDadosNOME(ByVal Nome As String)
        PacientesBindingSource.DataSource = Me.Solvania_CADDataSet.Pacientes()
        ' Single quotes are doubled so a name containing an apostrophe still forms a valid filter
        ' expression, and [ ] * % are wrapped in brackets. An empty search gives LIKE '%%', which
        ' matches every patient with a name.
        PacientesBindingSource.Filter = "nome LIKE'%" + ImprimirCadastro.EscapeLikeValue(Nome) + "%'"
        PacientesDataGridView.DataSource = PacientesBindingSource
    End Sub

    ''' <summary>
    ''' Saves and closes. EndEdit commits the values still held by the bound controls into the
    ''' current rows; without it the field being edited would be left out of UpdateAll. If UpdateAll
    ''' throws, the lines after it are skipped, so Paciente is not refreshed and this form stays
    ''' open.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.PacientesBindingSource.EndEdit()
        Me.AtendimentosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Solvania_CADDataSet)
        Paciente.Button4.PerformClick()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without calling UpdateAll, so changes made on this form are not written to the
    ''' database here.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens Busca_Tratamento without a dialog, so this form stays open and usable behind it.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Busca_Tratamento.Show()
    End Sub

    ''' <summary>
    ''' Same save sequence as Button9, then opens FormATLAS_Sis and copies this visit's treatment
    ''' text into IntrodutorMTC and makes that box and its label visible. The copy happens before
    ''' Close, while TratRalizadoTextBox still holds the value.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.PacientesBindingSource.EndEdit()
        Me.AtendimentosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Solvania_CADDataSet)
        Paciente.Button4.PerformClick()
        FormATLAS_Sis.Show()
        IntrodutorMTC.TextBoxTratamento.Text = TratRalizadoTextBox.Text
        IntrodutorMTC.TextBoxTratamento.Visible = True
        IntrodutorMTC.lbTrat.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Buttons 5 to 8 step through visits. BindingSource clamps its position, so MoveNext on the
    ''' last visit or MovePrevious on the first leaves the current row unchanged.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.AtendimentosBindingSource.MoveNext()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.AtendimentosBindingSource.MovePrevious()
    End Sub

    ''' <summary>
    ''' Jumps to the last visit in the binding source's current order.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.AtendimentosBindingSource.MoveLast()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Me.AtendimentosBindingSource.MoveFirst()
    End Sub

    ''' <summary>
    ''' Loads the first exam picture from a file and writes it into the current row.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Each description|pattern pair is one choice in the dialog, so the user picks either
        ' bitmaps or JPEG files, not both at once.
        OpenFileDialog1.Filter = "bitmaps(*.bmp)|*.bmp|(*.jpg)|*.jpg"

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' The old image is kept so it can be disposed after the new one is shown, which frees
            ' it and releases any file it had open. Disposing only after the swap means the
            ' picture box never holds a disposed image.
            Dim imagemAnterior As Image = Me.Imagem_de_EXAMESPictureBox.Image
            ' Image.FromFile keeps the chosen file open for as long as this image is alive, so the
            ' file stays locked while it is shown.
            ' Mono's EndEdit does not read the bound controls, so the picture is handed to the row here.
            Me.Imagem_de_EXAMESPictureBox.Image = Image.FromFile(OpenFileDialog1.FileName)
            If imagemAnterior IsNot Nothing Then imagemAnterior.Dispose()
            Me.Imagem_de_EXAMESPictureBox.DataBindings("Image").WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Same steps as Button4 for the second exam picture.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        OpenFileDialog1.Filter = "bitmaps(*.bmp)|*.bmp|(*.jpg)|*.jpg"

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' The old image is disposed only after the replacement is assigned, as in Button4.
            Dim imagemAnterior As Image = Me.Imagem_de_EXAMES_02PictureBox.Image
            Me.Imagem_de_EXAMES_02PictureBox.Image = Image.FromFile(OpenFileDialog1.FileName)
            If imagemAnterior IsNot Nothing Then imagemAnterior.Dispose()
            Me.Imagem_de_EXAMES_02PictureBox.DataBindings("Image").WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Same steps as Button4 for the third exam picture.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        OpenFileDialog1.Filter = "bitmaps(*.bmp)|*.bmp|(*.jpg)|*.jpg"

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Dim imagemAnterior As Image = Me.Imagem_de_EXAMES_03PictureBox.Image
            Me.Imagem_de_EXAMES_03PictureBox.Image = Image.FromFile(OpenFileDialog1.FileName)
            If imagemAnterior IsNot Nothing Then imagemAnterior.Dispose()
            Me.Imagem_de_EXAMES_03PictureBox.DataBindings("Image").WriteValue()
        End If
    End Sub


    ''' <summary>
    ''' Clears the first exam picture only after the user answers Yes. WriteValue clears the bound
    ''' column in the current row. The database changes only when a save button runs UpdateAll.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        If MsgBox("Exclui o Exame?", MsgBoxStyle.YesNo, "ATENÇÃO") = MsgBoxResult.Yes Then
            Me.Imagem_de_EXAMESPictureBox.Image = Nothing
            Me.Imagem_de_EXAMESPictureBox.DataBindings("Image").WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Clears the second exam picture after confirmation, as in Button14.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        If MsgBox("Exclui o Exame?", MsgBoxStyle.YesNo, "ATENÇÃO") = MsgBoxResult.Yes Then
            Me.Imagem_de_EXAMES_02PictureBox.Image = Nothing
            Me.Imagem_de_EXAMES_02PictureBox.DataBindings("Image").WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Clears the third exam picture after confirmation, as in Button14.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        If MsgBox("Exclui o Exame?", MsgBoxStyle.YesNo, "ATENÇÃO") = MsgBoxResult.Yes Then
            Me.Imagem_de_EXAMES_03PictureBox.Image = Nothing
            Me.Imagem_de_EXAMES_03PictureBox.DataBindings("Image").WriteValue()
        End If
    End Sub


    ''' <summary>
    ''' Creates a visit and stores it at once, so it exists in the database before the user edits
    ''' it.
    ''' </summary>
    Private Sub NovoATENDIMENTO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NovoATENDIMENTO.Click
        ' Mono's AddNew does not move to the new row.
        Me.AtendimentosBindingSource.Position = Me.AtendimentosBindingSource.IndexOf(Me.AtendimentosBindingSource.AddNew())
        ' Shows the time of creation as text. The row itself gets a date value on the next lines.
        Me.Data_atendimentoLabel2.Text = CStr(Now)
        ' Under Mono the label does not carry the date into the visit, so it is set there.
        Me.AtendimentosBindingSource.Current("Data atendimento") = Now()
        ' EndEdit ends the add-new state of the row. Without it the row stays pending and
        ' UpdateAll would not insert it.
        Me.AtendimentosBindingSource.EndEdit()
        ' UpdateAll also writes any other pending changes to patients or visits, not only the new
        ' row.
        Me.TableAdapterManager.UpdateAll(Me.Solvania_CADDataSet)
        ' Refilling reloads the visits from the database, so the table shows the rows as stored
        ' after the insert. It also moves back to the first visit, so the new one, stored last, is
        ' made current again.
        Me.AtendimentosTableAdapter.Fill(Me.Solvania_CADDataSet.Atendimentos)
        Me.AtendimentosBindingSource.MoveLast()
    End Sub

End Class
