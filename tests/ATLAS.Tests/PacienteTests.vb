Imports System.IO
Imports System.Reflection
Imports ATLAS.solvania_CADDataSetTableAdapters

''' <summary>
''' Tests for the Paciente form. Each test first seeds patients and visits by writing them through
''' the generated table adapters, then opens the form's default instance. It drives the form's
''' controls directly and checks the grid, the bound controls, the messages collected by Dialogs,
''' and the rows read back from the database by fresh adapter queries. Seeding normally comes before
''' Open, because a patient added afterwards is listed only once Button23 reloads the list. Patient
''' names double as lookup keys in every helper, so each test uses distinct names.
''' </summary>
Public Class PacienteTests

    ' A patient stored through the program's adapter; returns its code.
    Private Shared Function AddPatient(ByVal nome As String, ByVal queixa As String, Optional ByVal exame As Byte() = Nothing) As Integer
        Dim t As New solvania_CADDataSet.PacientesDataTable
        Dim r = t.NewPacientesRow()
        r.NOME = nome
        r.QUEIXA1 = queixa
        r.DATA = Today
        ' When no image is given the exam column is left unset.
        If exame IsNot Nothing Then r.Imagem_de_EXAMES = exame
        t.AddPacientesRow(r)
        Dim a As New PacientesTableAdapter
        a.Update(t)
        ' The code is found by reloading the whole table and matching on NOME, so First throws if
        ' no stored patient has that name and returns the first match if two do.
        Return a.GetData().First(Function(x) x.NOME = nome).Código_do_Paciente
    End Function

    Private Shared Sub AddVisit(ByVal paciente As Integer, Optional ByVal sintoma As String = Nothing)
        Dim t As New solvania_CADDataSet.AtendimentosDataTable
        Dim r = t.NewAtendimentosRow()
        r.Data_atendimento = Today
        If sintoma IsNot Nothing Then r.SintomaHoje = sintoma
        ' The foreign key to the patient is set through the column's literal name.
        r("Cód Relaciona com Paciente") = paciente
        t.AddAtendimentosRow(r)
        ' Select() with no filter returns every row of the table, so the single added row is
        ' inserted.
        Call New AtendimentosTableAdapter().Update(t.Select())
    End Sub

    Private Shared Function Stored(ByVal nome As String) As solvania_CADDataSet.PacientesRow
        ' Returns Nothing when no stored row has the name; the delete tests rely on this to show a
        ' row is gone.
        Return New PacientesTableAdapter().GetData().FirstOrDefault(Function(x) x.NOME = nome)
    End Function

    Private Shared Function Visits() As solvania_CADDataSet.AtendimentosDataTable
        Dim t As New solvania_CADDataSet.AtendimentosDataTable
        ' A fresh table is filled on each call, so counts reflect the database at that moment.
        Call New AtendimentosTableAdapter().Fill(t)
        Return t
    End Function

    ' Opens EditaCadastro as a double-click in Paciente's list does.
    Private Shared Function Edit(ByVal f As Paciente) As EditaCadastro
        ' OnDoubleClick is protected, so reflection calls it to raise the grid's DoubleClick
        ' handlers without mouse input; they act on whatever row the binding source currently
        ' points at.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.PacientesDataGridView, {EventArgs.Empty})
        ' This assumes the handler shows the default EditaCadastro instance rather than a new one.
        Return ATLAS.My.MyProject.Forms.EditaCadastro
    End Function

    Private Shared Function Listed(ByVal f As Paciente) As String()
        ' The first cell of each grid row is read as the patient's name.
        Return f.PacientesDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
    End Function

    ' Opens Paciente as the program does, on the given patient.
    Private Shared Function Open(ByVal nome As String) As Paciente
        Dim f = ATLAS.My.MyProject.Forms.Paciente
        f.Show()
        ' Moving the binding source's position makes the detail controls show that patient.
        f.PacientesBindingSource.Position = f.PacientesBindingSource.Find("NOME", nome)
        Return f
    End Function

    <Fact>
    Public Sub SearchByNameAndByComplaintNarrowsTheList()
        Ui.Run(Sub()
                   AddPatient("Ana Souza", "dor de cabeça")
                   AddPatient("Bruno Lima", "dor d'alma")
                   AddPatient("Carla Dias", "insônia [leve]")
                   Dim f = Open("Ana Souza")
                   ' Before any search text is entered, all three seeded patients are listed.
                   Assert.Equal(3, Listed(f).Length)
                   ' With RadioButton1 checked the search matches names, and "lim" finds "Lima"
                   ' regardless of case.
                   f.RadioButton1.Checked = True
                   f.TextBoxBUSCA.Text = "lim"
                   Assert.Equal({"Bruno Lima"}, Listed(f))
                   ' With RadioButton2 checked the search matches complaints, and the quote and
                   ' brackets below must match literally.
                   f.RadioButton2.Checked = True
                   f.TextBoxBUSCA.Text = "d'al"
                   Assert.Equal({"Bruno Lima"}, Listed(f))
                   f.TextBoxBUSCA.Text = "dor"
                   ' "dor" appears in both Ana's and Bruno's complaints.
                   Assert.Equal(2, Listed(f).Length)
                   f.TextBoxBUSCA.Text = "[leve]"
                   Assert.Equal({"Carla Dias"}, Listed(f))
                   ' Deleting when the search found no patient deletes nothing.
                   f.TextBoxBUSCA.Text = "febre"
                   ' Dialogs answers Yes to the delete confirmation.
                   Using New Dialogs(DialogResult.Yes)
                       f.DelPACIENTE.PerformClick()
                   End Using
                   Assert.Empty(Listed(f))
               End Sub)
    End Sub

    <Fact>
    Public Sub RefreshListsTheNewestPatientFirst()
        Ui.Run(Sub()
                   AddPatient("Ana Souza", "")
                   Dim f = Open("Ana Souza")
                   AddPatient("Bruno Lima", "")
                   ' After the reload, Bruno, added later, comes before Ana.
                   f.Button23.PerformClick()
                   Assert.Equal({"Bruno Lima", "Ana Souza"}, Listed(f))
               End Sub)
    End Sub

    <Fact>
    Public Sub DeletedPatientIsWrittenWhenTheFormClosesUnlessItHasVisits()
        Ui.Run(Sub()
                   ' Ana's visit is what later makes her deletion fail when it is written.
                   AddVisit(AddPatient("Ana Souza", ""))
                   AddPatient("Bruno Lima", "")
                   AddPatient("Carla Dias", "")
                   Dim f = Open("Carla Dias")
                   ' Carla, the newest, is first in the list.
                   Assert.Equal(0, f.PacientesBindingSource.Position)
                   ' The row that takes the deleted one's place is shown, as the grid highlights it.
                   For Each nome In {"Bruno Lima", "Ana Souza"}
                       Using New Dialogs(DialogResult.Yes)
                           f.DelPACIENTE.PerformClick()
                       End Using
                       Assert.Equal(nome, f.Label1.Text)
                       Assert.Equal(nome, f.PacientesDataGridView.CurrentRow.Cells(0).Value)
                   Next
                   ' The deletions so far live only in the form's data until Close writes them.
                   Assert.NotNull(Stored("Carla Dias"))
                   f.Close()
                   Assert.Null(Stored("Carla Dias"))
                   Assert.Null(Stored("Bruno Lima"))
                   f = Open("Ana Souza")
                   ' Ana still has a visit, so writing her deletion on Close fails; the second
                   ' collected text is that error, coming after the confirmation.
                   Using d As New Dialogs(DialogResult.Yes)
                       f.DelPACIENTE.PerformClick()
                       f.Close()
                       Assert.StartsWith("Não foi possível salvar os dados: ", d.Texts(1))
                   End Using
                   Assert.NotNull(Stored("Ana Souza"))
                   ' The failed write leaves Ana's visit in place.
                   Assert.Equal(1, Visits().Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub DeletingAVisitWhereThereIsNoneSaysSo()
        Ui.Run(Sub()
                   AddVisit(AddPatient("Ana Souza", ""))
                   AddPatient("Bruno Lima", "")
                   Dim f = Open("Bruno Lima")
                   ' Bruno has no visits, so the visit tab has nothing to delete.
                   f.TabControl1.SelectedTab = f.TabPage2
                   Using d As New Dialogs(DialogResult.Yes)
                       f.DelATENDIMENTO.PerformClick()
                       ' The confirmation is still asked before the notice that nothing can be
                       ' deleted.
                       Assert.Equal({"Exclui este atendimento?", "Não há registro para ser eliminado"}, d.Texts)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub CapturedPhotoIsStoredInThePatientsFoto()
        Ui.Run(Sub()
                   AddPatient("Ana Souza", "")
                   Dim f = Open("Ana Souza")
                   ' With no photo yet, the erase button stays disabled.
                   Assert.False(f.btnApagar.Enabled)
                   f.btnIniciar.PerformClick()
                   Assert.True(f.btnCaptura.Enabled)
                   f.btnCaptura.PerformClick()
                   Assert.True(f.btnApagar.Enabled)
                   ' The stored Foto bytes decode as a 640 by 480 image.
                   Using photo = Image.FromStream(New MemoryStream(Stored("Ana Souza").Foto))
                       Assert.Equal(New Size(640, 480), photo.Size)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub Zoom1ShowsExamImage1()
        Ui.Run(Sub()
                   Dim png As New MemoryStream
                   ' A 30 by 20 PNG made in memory serves as the exam image.
                   Using b As New Bitmap(30, 20)
                       b.Save(png, Imaging.ImageFormat.Png)
                   End Using
                   AddPatient("Ana Souza", "", png.ToArray())
                   Dim f = Open("Ana Souza")
                   f.TabControl1.SelectedTab = f.TabPage3
                   f.Button13.PerformClick()
                   Assert.True(ATLAS.My.MyProject.Forms.Zoom1.Visible)
                   ' Matching the seeded size shows that Zoom1 received this patient's exam image.
                   Assert.Equal(New Size(30, 20), ATLAS.My.MyProject.Forms.Zoom1.PictureBox1.Image.Size)
               End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickOpensEditaCadastroWhoseNewVisitAndOkAreSaved()
        Ui.Run(Sub()
                   AddPatient("Ana Souza", "")
                   AddVisit(AddPatient("Bruno Lima", ""), "b1")
                   Dim f = Open("Bruno Lima")
                   Dim e = Edit(f)
                   Assert.True(e.Visible)
                   Assert.Equal("Bruno Lima", e.NOMETextBox.Text)
                   e.TabControl1.SelectedTab = e.TabPage2
                   e.NovoATENDIMENTO.PerformClick()
                   ' The new visit is the only one with no SintomaHoje, since Bruno's earlier
                   ' visit holds "b1" and Ana has none.
                   Dim visita = Visits().Single(Function(v) v.IsSintomaHojeNull())
                   Assert.Equal(Stored("Bruno Lima").Código_do_Paciente, visita.Cód_Relaciona_com_Paciente)
                   ' Only the date part is compared, because Data_atendimento may carry a time of
                   ' day.
                   Assert.Equal(Today, visita.Data_atendimento.Date)
                   ' What is typed next goes into the new visit, not into the one before it.
                   e.SintomaHojeTextBox.Focus()
                   e.SintomaHojeTextBox.Text = "b2"
                   e.TabControl1.SelectedTab = e.TabPage1
                   e.PROFTextBox.Focus()
                   e.PROFTextBox.Text = "Pintor"
                   ' Focus moves to Button9 before the click so that the text boxes lose focus and
                   ' validate, which commits their edits to the bound rows.
                   e.Button9.Focus()
                   e.Button9.PerformClick()
                   Assert.Equal("Pintor", Stored("Bruno Lima").PROF)
                   ' The Paciente form reflects the profession saved from EditaCadastro.
                   Assert.Equal("Pintor", f.PROFTextBox.Text)
                   ' Both visits are stored, with "b2" in the new visit rather than overwriting
                   ' "b1".
                   Assert.Equal({"b1", "b2"}, Visits().Select(Function(v) v.SintomaHoje).OrderBy(Function(x) x))
               End Sub)
    End Sub

    <Fact>
    Public Sub MovingFromALaterVisitToAPatientWithFewerOrNoVisitsShowsTheirs()
        Ui.Run(Sub()
                   AddPatient("Caio Reis", "")
                   AddVisit(AddPatient("Bia Lopes", ""), "b1")
                   Dim ana = AddPatient("Ana Souza", "")
                   ' Ana, added last, is listed first and has three visits.
                   AddVisit(ana, "a1") : AddVisit(ana, "a2") : AddVisit(ana, "a3")
                   Dim f = Open("Ana Souza")
                   f.TabControl1.SelectedTab = f.TabPage2
                   f.Button7.PerformClick()
                   ' After Button7 the visit shown is a3, the third of Ana's.
                   Assert.Equal("a3", f.SintomaHojeTextBox.Text)
                   f.Button11.PerformClick()
                   ' Button11 moves to Bia, who has one visit, so b1 is shown even though the
                   ' previous visit index was higher.
                   Assert.Equal("b1", f.SintomaHojeTextBox.Text)
                   f.Button11.PerformClick()
                   ' Caio has no visits, so the symptom box is cleared rather than keeping Bia's
                   ' text.
                   Assert.Equal("", f.SintomaHojeTextBox.Text)
               End Sub)
    End Sub

End Class
