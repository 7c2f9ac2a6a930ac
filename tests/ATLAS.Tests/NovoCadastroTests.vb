Imports ATLAS.solvania_CADDataSetTableAdapters

Public Class NovoCadastroTests
    ''' <summary>Opens NovoCadastro as Paciente's AddPACIENTE does, over a database that already holds
    ''' one patient, and types a name as a user would: into the name box, then on to the next box.</summary>
    Private Shared Function NewPatient(nome As String) As ATLAS.NovoCadastro
        ' The dataset is new, so the added row is row 0. Update stores it as a patient named
        ' "Antigo" before the form opens. Saved later returns this row beside the new one, which
        ' lets a test tell one save of Maria from none or from two.
        Dim ds As New ATLAS.solvania_CADDataSet
        ds.Pacientes.AddPacientesRow(ds.Pacientes.NewPacientesRow())
        ds.Pacientes(0).NOME = "Antigo"
        Call New PacientesTableAdapter().Update(ds)
        ' These are My.Forms default instances, created per test thread. The NovoCadastro read
        ' after the click is therefore the one that AddPACIENTE opened, not a separate copy.
        Dim lista = ATLAS.My.MyProject.Forms.Paciente
        lista.Show()
        lista.AddPACIENTE.PerformClick()
        Dim novo = ATLAS.My.MyProject.Forms.NovoCadastro
        ' Focus goes to the name box before its text is set, and the tests then move focus to
        ' other boxes. This keeps the order that a user's typing produces, so whatever the form
        ' does when focus changes runs as it would for a user.
        novo.NOMETextBox.Focus()
        novo.NOMETextBox.Text = nome
        Return novo
    End Function

    ''' <summary>
    ''' Both tables are read back through new adapters into a new dataset. Assertions therefore see
    ''' what reached the database, not rows still held in the form's own bindings.
    ''' </summary>
    Private Shared Function Saved() As ATLAS.solvania_CADDataSet
        Dim ds As New ATLAS.solvania_CADDataSet
        Call New PacientesTableAdapter().Fill(ds.Pacientes)
        Call New AtendimentosTableAdapter().Fill(ds.Atendimentos)
        Return ds
    End Function

    <Fact>
    Public Sub NameAndBirthDateBoxSaveTheNewPatientOnce()
        Ui.Run(Sub()
                   Dim novo = NewPatient("Maria")
                   ' Focus passes through the birth date and age boxes, then tab 7 is selected.
                   ' After all these moves exactly one stored Maria is expected, so none of these
                   ' steps may insert her a second time.
                   novo.NascimentoTextBox.Focus()
                   novo.IDADETextBox.Focus()
                   novo.TabControl1.SelectedTab = novo.TabPage7
                   ' Sorting the names makes the comparison independent of the order the adapter
                   ' returns rows in.
                   Assert.Equal({"Antigo", "Maria"}, Saved().Pacientes.Select(Function(p) p.NOME).OrderBy(Function(n) n))
               End Sub)
    End Sub

    <Fact>
    Public Sub AtendimentosTabAddsOneDatedVisitSavedOnTheSymptomBox()
        Ui.Run(Sub()
                   Dim novo = NewPatient("Maria")
                   novo.NascimentoTextBox.Focus()
                   ' Leaving TabPage2 and coming back must not create a visit. The Atendimentos
                   ' table is expected to stay empty until the symptom box gets focus.
                   novo.TabControl1.SelectedTab = novo.TabPage2
                   novo.TabControl1.SelectedTab = novo.TabPage1
                   novo.TabControl1.SelectedTab = novo.TabPage2
                   Assert.Empty(Saved().Atendimentos)
                   novo.SintomaHojeTextBox.Focus()
                   Dim ds = Saved()
                   Dim visita = Assert.Single(ds.Atendimentos)
                   ' Only the date part is compared, since Data_atendimento can carry a time of
                   ' day.
                   Assert.Equal(Date.Today, visita.Data_atendimento.Date)
                   ' The visit is tied to its patient through Cód_Relaciona_com_Paciente, which
                   ' must equal the code the database gave Maria.
                   Assert.Equal("Maria", ds.Pacientes.FindByCódigo_do_Paciente(visita.Cód_Relaciona_com_Paciente).NOME)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExamImageChosenFromABmpFileIsSavedWithThePatient()
        Ui.Run(Sub()
                   ' A 4×3 BMP is written into an "exames" folder under this test's data folder.
                   ' Finding that exact size in the stored image later shows it was this file's
                   ' image that was saved.
                   Dim arquivo = IO.Path.Combine(IO.Directory.CreateDirectory(IO.Path.Combine(Ui.DataFolder, "exames")).FullName, "exame.bmp")
                   Using imagem As New Bitmap(4, 3)
                       imagem.Save(arquivo, Imaging.ImageFormat.Bmp)
                   End Using
                   Dim novo = NewPatient("Maria")
                   novo.NascimentoTextBox.Focus()
                   novo.TabControl1.SelectedTab = novo.TabPage3
                   ' The file dialog is answered as a user would: the file name typed, then Open. Mono's dialog
                   ' starts in the folder it used last, which may be gone; a user would start here.
                   novo.OpenFileDialog1.InitialDirectory = Ui.DataFolder
                   ' The modal file dialog runs its own message loop on this thread, and this
                   ' timer ticks inside it. Every 30 ms, each visible form with an AcceptButton
                   ' has its controls walked breadth-first. The file path goes into each editable
                   ' combo box, then the accept button is pressed. Using disposes the timer once
                   ' Button4's click returns.
                   Using clock As New Timer With {.Interval = 30, .Enabled = True}
                       AddHandler clock.Tick, Sub()
                                                  For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible AndAlso x.AcceptButton IsNot Nothing).ToList()
                                                      Dim pending As New List(Of Control) From {f}
                                                      Do While pending.Count > 0
                                                          Dim c = pending(0)
                                                          pending.RemoveAt(0)
                                                          ' Only DropDown-style combo boxes take typed text,
                                                          ' so list-only combo boxes on the dialog are left
                                                          ' alone.
                                                          If TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then c.Text = arquivo
                                                          pending.AddRange(c.Controls.Cast(Of Control)())
                                                      Loop
                                                      CType(f.AcceptButton, Button).PerformClick()
                                                  Next
                                              End Sub
                       novo.Button4.PerformClick()
                   End Using
                   novo.TabControl1.SelectedTab = novo.TabPage2
                   ' The image must be in the stored row only after switching to TabPage2 and
                   ' pressing Button1, so the read-back comes after these two steps.
                   novo.Button1.PerformClick()
                   Dim maria = Saved().Pacientes.Single(Function(p) p.NOME = "Maria")
                   Using salva As New Bitmap(New IO.MemoryStream(maria.Imagem_de_EXAMES))
                       Assert.Equal(New Size(4, 3), salva.Size)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub TratarSavesAndShowsTheVisitTreatmentOnTheMainWindow()
        Ui.Run(Sub()
                   ' The main window is shown first because the treatment text is asserted on this
                   ' same default instance.
                   Dim principal = ATLAS.My.MyProject.Forms.IntrodutorMTC
                   principal.Show()
                   Dim novo = NewPatient("Maria")
                   novo.NascimentoTextBox.Focus()
                   novo.TabControl1.SelectedTab = novo.TabPage2
                   ' Focus, text, then focus on Button1 before clicking, in the order a user would
                   ' do it, so any handler on leaving the box runs before the click.
                   novo.TratRalizadoTextBox.Focus()
                   novo.TratRalizadoTextBox.Text = "VB20, IG4"
                   novo.Button1.Focus()
                   novo.Button1.PerformClick()
                   ' One click of Button1 is expected to do several things: copy the treatment to
                   ' the main window with its label shown, show FormATLAS_Sis, hide NovoCadastro,
                   ' store one dated visit, and put Maria's name in Paciente's Label1.
                   Assert.Equal("VB20, IG4", principal.TextBoxTratamento.Text)
                   Assert.True(principal.TextBoxTratamento.Visible AndAlso principal.lbTrat.Visible)
                   Assert.True(ATLAS.My.MyProject.Forms.FormATLAS_Sis.Visible)
                   Assert.False(novo.Visible)
                   Dim visita = Assert.Single(Saved().Atendimentos)
                   Assert.Equal("VB20, IG4", visita.TratRalizado)
                   Assert.Equal(Date.Today, visita.Data_atendimento.Date)
                   Assert.Equal("Maria", ATLAS.My.MyProject.Forms.Paciente.Label1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub BuscaTratamentoShowsTheProtocolOfTheDiseaseTyped()
        Ui.Run(Sub()
                   Dim ds As New ATLAS.welreVelv2DataSet
                   ds.Busca.AddBuscaRow("Enxaqueca", "Dor de cabeça", "VB20, IG4", Nothing, Nothing, Nothing)
                   ds.Busca.AddBuscaRow("Lombalgia", "Dor lombar", "B23, B40", Nothing, Nothing, Nothing)
                   ' Update receives the added rows as an array from Select(). This inserts both
                   ' protocols into the test database before the search form loads them.
                   Call New ATLAS.welreVelv2DataSetTableAdapters.BuscaTableAdapter().Update(ds.Busca.Select())
                   Dim busca = ATLAS.My.MyProject.Forms.Busca_Tratamento
                   busca.Show()
                   ' "LOMB" in upper case is expected to find Lombalgia only. The one match fills
                   ' both read-only boxes with its protocol and symptoms.
                   busca.TextBoxBUSCA.Text = "LOMB"
                   Assert.Equal("B23, B40", busca.ProtocoloTextBox.Text)
                   Assert.Equal("Dor lombar", busca.SintomasTextBox.Text)
                   Assert.True(busca.ProtocoloTextBox.ReadOnly AndAlso busca.SintomasTextBox.ReadOnly AndAlso busca.TopMost)
                   ' This text holds a quote, brackets, a percent sign and an asterisk. It must
                   ' leave the list empty without raising an error.
                   busca.TextBoxBUSCA.Text = "d'a [50%]*"
                   Assert.Equal(0, busca.BuscaBindingSource.Count)
               End Sub)
    End Sub
End Class
