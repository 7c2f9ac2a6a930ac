Imports ATLAS.solvania_CADDataSetTableAdapters

''' <summary>
''' Each test saves patients, visits or agenda days through solvania_CADDataSet's adapters and reads
''' them back, or checks the ImprimirCadastro form's summary text.
''' </summary>
Public Class CadastroTests
    Private Shared Function Manager() As TableAdapterManager
        ' One manager holds all four adapters. InsertUpdateDelete runs every insert first, then
        ' updates, then deletes, with parents inserted before children and children deleted before
        ' parents.
        Return New TableAdapterManager With {.PacientesTableAdapter = New PacientesTableAdapter, .AtendimentosTableAdapter = New AtendimentosTableAdapter,
                                             .DataTableAdapter = New DataTableAdapter, .SalaTableAdapter = New SalaTableAdapter,
                                             .UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
    End Function

    Private Shared Function Filled() As solvania_CADDataSet
        ' All four tables are reloaded into a new dataset, so each read-back check sees the stored
        ' rows with their database keys.
        Dim ds As New solvania_CADDataSet
        Dim m = Manager()
        m.AtendimentosTableAdapter.Fill(ds.Atendimentos)
        m.PacientesTableAdapter.Fill(ds.Pacientes)
        m.SalaTableAdapter.Fill(ds.Sala)
        m.DataTableAdapter.Fill(ds.Data)
        Return ds
    End Function

    <Fact>
    Public Sub PrintRecordShowsTheSearchedPatientsSummary()
        Ui.Run(Sub()
                   Dim ds As New solvania_CADDataSet
                   Dim ana = ds.Pacientes.NewPacientesRow()
                   ana.NOME = "Ana Lima" : ana.CIDADE = "Natal" : ana.Nascimento = "01/02/1980"
                   ds.Pacientes.AddPacientesRow(ana)
                   Dim bia = ds.Pacientes.NewPacientesRow()
                   bia.NOME = "Beatriz Souza" : bia.CIDADE = "Recife" : bia.Nascimento = "03/04/1990" : bia.PROF = "Professora"
                   ds.Pacientes.AddPacientesRow(bia)
                   ' Update(ds) on the patients adapter writes only the Pacientes table, here as
                   ' two inserts.
                   Call New PacientesTableAdapter().Update(ds)

                   Dim form = ATLAS.My.MyProject.Forms.ImprimirCadastro
                   form.Show()
                   ' The lower-case search "beatriz" is expected to find Beatriz Souza, so the
                   ' match ignores case.
                   form.TextBoxBUSCA.Text = "beatriz"
                   Dim text = form.RichTextBox1.Text
                   ' Carriage returns are removed so the expected text matches whether lines end
                   ' in CRLF or LF. The name is expected in upper case.
                   Assert.StartsWith("NOME: BEATRIZ SOUZA" & vbLf & vbLf & "NASCIMENTO: 03/04/1990", text.Replace(vbCr, ""))
                   Assert.Contains("PROFISSÃO: Professora", text)
                   Assert.Contains("CIDADE: Recife", text)
                   ' Ana's city is absent, so the summary holds only the matched patient.
                   Assert.DoesNotContain("Natal", text)
                   ' The patient grid, whose Foto column is empty, is drawn.
                   Using screen As New Bitmap(form.PacientesDataGridView.Width, form.PacientesDataGridView.Height)
                       ' No assertion follows, so this step passes as long as drawing does not
                       ' throw.
                       form.PacientesDataGridView.DrawToBitmap(screen, New Rectangle(Point.Empty, screen.Size))
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub PatientAndVisitsRoundTripAndAreDeletedTogether()
        Ui.Run(Sub()
                   ' The bytes include 0 and 255, so a round trip that altered or cut the binary
                   ' data would fail the later comparison.
                   Dim photo As Byte() = {1, 2, 3, 0, 255}
                   Dim ds As New solvania_CADDataSet
                   Dim p = ds.Pacientes.NewPacientesRow()
                   p.NOME = "Carla Dias" : p.NASC = #5/6/1975# : p.TENSÃO = True : p.DROGAS = False : p.Foto = photo : p._DOENÇAS___FAMILIARES = "Diabetes"
                   ds.Pacientes.AddPacientesRow(p)
                   ' One inserted patient row gives a count of 1.
                   Assert.Equal(1, Manager().UpdateAll(ds))

                   ' As the patient forms do: the visits are added to the patient read back with its key.
                   ds = Filled()
                   p = ds.Pacientes(0)
                   ' Passing p as the parent row sets each visit's foreign key from the patient
                   ' key that was read back.
                   ds.Atendimentos.AddAtendimentosRow(#3/1/2024#, "7", "Melhor", "Dor", "VB40", Nothing, p, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
                   ds.Atendimentos.AddAtendimentosRow(#3/8/2024 10:30:00 AM#, "4", Nothing, Nothing, Nothing, Nothing, p, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
                   p.CIDADE = "Olinda"
                   ' Two visit inserts plus the CIDADE update on p give 3.
                   Assert.Equal(3, Manager().UpdateAll(ds))

                   ds = Filled()
                   p = ds.Pacientes.Single()
                   Assert.Equal("Carla Dias", p.NOME)
                   Assert.Equal("Olinda", p.CIDADE)
                   Assert.Equal("Diabetes", p._DOENÇAS___FAMILIARES)
                   Assert.Equal(#5/6/1975#, p.NASC)
                   Assert.True(p.TENSÃO)
                   Assert.False(p.DROGAS)
                   Assert.Equal(photo, p.Foto)
                   ' DATA and E_MAIL were never set, so they are stored as null.
                   Assert.True(p.IsDATANull())
                   Assert.True(p.Is_E_MAILNull())
                   ' Ordering by Data_atendimento puts the earlier visit first, giving EVA "7" and
                   ' then "4".
                   Dim visits = p.GetAtendimentosRows().OrderBy(Function(a) a.Data_atendimento).ToArray()
                   Assert.Equal({"7", "4"}, visits.Select(Function(a) a.EVA))
                   Assert.Equal(#3/8/2024 10:30:00 AM#, visits(1).Data_atendimento)
                   Assert.Equal("VB40", visits(0).TratRalizado)
                   Assert.True(visits(1).IsEvoluçãoNull())

                   ' The visits are deleted before their patient, and the manager deletes child
                   ' rows before the parent, giving 3 deleted rows.
                   visits(0).Delete()
                   visits(1).Delete()
                   p.Delete()
                   Assert.Equal(3, Manager().UpdateAll(ds))
                   ds = Filled()
                   ' Both tables read back empty, which shows the patient and its visits were
                   ' removed together.
                   Assert.Equal(0, ds.Pacientes.Count)
                   Assert.Equal(0, ds.Atendimentos.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub AgendaSlotsAreSavedUnderTheirDayAndChanged()
        Ui.Run(Sub()
                   Dim ds As New solvania_CADDataSet
                   ' Dia is the key of Data, as FindByDia below relies on.
                   Dim day = ds.Data.AddDataRow(#7/15/2024#, "segunda-feira")
                   Dim slots = ds.Sala.NewSalaRow()
                   ' Assigning DataRow copies the day's key into the slot row, which links it to
                   ' its Data row.
                   slots.DataRow = day
                   slots._09_00 = "Ana" : slots.x0900 = True : slots.x0930 = False
                   ds.Sala.AddSalaRow(slots)
                   ' One Data insert and one Sala insert give 2.
                   Assert.Equal(2, Manager().UpdateAll(ds))

                   ds = Filled()
                   ' FindByDia looks up the day by its key, and GetSalaRows follows the relation
                   ' to its single slot row.
                   slots = ds.Data.FindByDia(#7/15/2024#).GetSalaRows().Single()
                   slots._09_00 = "Ana Lima"
                   slots.x0900 = False
                   slots._14_30 = "Bia"
                   slots.x2330 = True
                   ' Four columns change, but they all belong to one row, so UpdateAll counts a
                   ' single row update.
                   Assert.Equal(1, Manager().UpdateAll(ds))

                   slots = Filled().Sala.Single()
                   Assert.Equal(#7/15/2024#, slots.Dia)
                   ' DataRow follows the relation back to the day, which keeps its weekday text.
                   Assert.Equal("segunda-feira", slots.DataRow.Semana)
                   Assert.Equal("Ana Lima", slots._09_00)
                   Assert.False(slots.x0900)
                   Assert.Equal("Bia", slots._14_30)
                   Assert.True(slots.x2330)
                   ' The 10:00 slot was never set, so it reads back as null.
                   Assert.True(slots.Is_10_00Null())
               End Sub)
    End Sub
End Class
