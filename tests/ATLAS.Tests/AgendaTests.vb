Imports System.Reflection
Imports ATLAS.solvania_CADDataSetTableAdapters

''' <summary>
''' Each test drives the Agenda form through its default instance and checks both the controls and
''' what the table adapters read back from the store.
''' </summary>
Public Class AgendaTests

    ''' <summary>Stores the day rows (the last one with a slot filled) through the program's adapters.</summary>
    Private Shared Sub AddDays(ByVal slot As String, ParamArray dias() As Date)
        ' Each date becomes a Data row holding the date and its weekday name. With a non-empty
        ' slot, one Sala row for the last date gets that text at 10:00. With no dates and a
        ' non-empty slot, dias.Last() throws InvalidOperationException.
        Dim ds As New ATLAS.solvania_CADDataSet
        For Each dia In dias
            ds.Data.AddDataRow(dia, WeekdayName(Weekday(dia)))
        Next
        ' The Sala row is tied to its day, so it is added only for a date that also got a Data row
        ' above.
        If slot <> "" Then
            Dim row = ds.Sala.NewSalaRow()
            row.Dia = dias.Last()
            row._10_00 = slot
            ds.Sala.AddSalaRow(row)
        End If
        ' InsertUpdateDelete makes the manager run all inserts before updates and deletes. Inserts
        ' go to parent tables before child ones, so the Data row exists when the Sala row that
        ' refers to it is stored.
        Call New TableAdapterManager With {.DataTableAdapter = New DataTableAdapter, .SalaTableAdapter = New SalaTableAdapter,
                                           .UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}.UpdateAll(ds)
    End Sub

    ''' <summary>Picks a date on the calendar as the user does.</summary>
    Private Shared Sub Choose(ByVal agenda As ATLAS.Agenda, ByVal dia As Date)
        ' SetDate alone moves the selection but raises DateChanged, not DateSelected; the control
        ' raises DateSelected only for a mouse selection.
        agenda.MonthCalendar1.SetDate(dia)
        ' OnDateSelected is protected, so it is found with the NonPublic and Instance flags and
        ' invoked for a one-day range, as a user's click would raise it.
        GetType(MonthCalendar).GetMethod("OnDateSelected", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(agenda.MonthCalendar1, {New DateRangeEventArgs(dia, dia)})
    End Sub

    <Fact>
    Public Sub OpensOnTodayOffersAddDiasWhichAddsTodayToTheAgenda()
        Ui.Run(Sub()
                   Dim agenda = ATLAS.My.MyProject.Forms.Agenda
                   Using d As New Dialogs()
                       ' With no Data row for today, showing the form yields exactly one message,
                       ' which holds today's date as CStr formats it in the current culture.
                       agenda.Show()
                       Assert.StartsWith("Não há agenda do dia de Hoje: " & CStr(Now.Date), d.Texts.Single())
                   End Using
                   ' The day label stays empty because no Data row for today exists yet.
                   Assert.Equal("", agenda.DiaLabel1.Text)
                   Dim add = ATLAS.My.MyProject.Forms.AddDias
                   Assert.True(add.Visible)
                   Assert.Equal(Now.Date, add.DiaDateTimePicker.Value.Date)
                   ' Button1 on AddDias stores the picked day, so the Agenda then shows today's
                   ' weekday name in the same WeekdayName form that AddDays writes.
                   add.Button1.PerformClick()
                   Assert.False(add.Visible)
                   Assert.Equal(WeekdayName(Weekday(Now.Date)), agenda.SemanaLabel1.Text)
                   Assert.NotEqual("", agenda.DiaLabel1.Text)
                   ' Single() requires exactly one Data row, so the test relies on the store
                   ' holding no day rows when it starts.
                   Dim days As New ATLAS.solvania_CADDataSet.DataDataTable
                   Call New DataTableAdapter().Fill(days)
                   Assert.Equal(Now.Date, days.Single().Dia)
               End Sub)
    End Sub

    <Fact>
    Public Sub SlotsAreSavedWithTheSaveItemAndOnCloseAndReadBack()
        Ui.Run(Sub()
                   ' Only today's Data row is seeded; no Sala row exists until the form saves one.
                   AddDays("", Now.Date)
                   Dim agenda = ATLAS.My.MyProject.Forms.Agenda
                   agenda.Show()
                   ' The box is focused before its text changes, as when typing. With data
                   ' binding's default OnValidation mode, the text reaches the bound row only when
                   ' the control is validated.
                   agenda._09_00TextBox.Focus()
                   agenda._09_00TextBox.Text = "Maria"
                   agenda.X0900CheckBox.CheckState = CheckState.Checked
                   agenda.DataBindingNavigatorSaveItem.PerformClick()
                   ' Single() shows that the save stored exactly one Sala row for the day, holding
                   ' both the name and the checked flag.
                   Dim stored = New SalaTableAdapter().GetData().Single()
                   Assert.Equal("Maria", stored._09_00)
                   Assert.True(stored.x0900)
                   ' The 14:30 slot is edited without pressing save, so its value can come back
                   ' only if closing the form stores it.
                   agenda._14_30TextBox.Focus()
                   agenda._14_30TextBox.Text = "João"
                   agenda.Close()
                   ' After Close disposes the default instance, My.Forms hands out a new Agenda,
                   ' which loads the slots again from the store.
                   agenda = ATLAS.My.MyProject.Forms.Agenda
                   agenda.Show()
                   Assert.Equal("Maria", agenda._09_00TextBox.Text)
                   Assert.True(agenda.X0900CheckBox.Checked)
                   Assert.Equal("João", agenda._14_30TextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ChoosingADateShowsItOffersToCreateItAndRefusesPastDates()
        Ui.Run(Sub()
                   ' Both days are stored, and only tomorrow gets a Sala row, with Ana at 10:00.
                   AddDays("Ana", Now.Date, Now.Date.AddDays(1))
                   Dim agenda = ATLAS.My.MyProject.Forms.Agenda
                   agenda.Show()
                   ' Tomorrow's row exists, so its slots load into the text boxes and Panel3 is
                   ' shown.
                   Choose(agenda, Now.Date.AddDays(1))
                   Assert.Equal("Ana", agenda._10_00TextBox.Text)
                   Assert.True(agenda.Panel3.Visible)
                   Using d As New Dialogs(DialogResult.Yes, DialogResult.OK)
                       ' The past date yields two message texts, with the refusal as the second,
                       ' and AddDias stays hidden.
                       Choose(agenda, Now.Date.AddDays(-1))
                       Assert.Equal("Não é possível criar agenda de datas passadas", d.Texts(1))
                   End Using
                   Assert.False(ATLAS.My.MyProject.Forms.AddDias.Visible)
                   Using d As New Dialogs(DialogResult.Yes)
                       ' Two days ahead has no row and is not in the past, so one message names
                       ' the date and AddDias opens preset to it.
                       Choose(agenda, Now.Date.AddDays(2))
                       Assert.StartsWith("Não há agenda do dia " & CStr(Now.Date.AddDays(2)), d.Texts.Single())
                   End Using
                   Assert.True(ATLAS.My.MyProject.Forms.AddDias.Visible)
                   Assert.Equal(Now.Date.AddDays(2), ATLAS.My.MyProject.Forms.AddDias.DiaDateTimePicker.Value.Date)
               End Sub)
    End Sub

    <Fact>
    Public Sub CheckBox1ShowsAndHidesTheNightSlots()
        Ui.Run(Sub()
                   AddDays("", Now.Date)
                   Dim agenda = ATLAS.My.MyProject.Forms.Agenda
                   agenda.Show()
                   ' The night slots start hidden, and CheckBox1 toggles the 03:00 box in both
                   ' directions.
                   Assert.False(agenda._03_00TextBox.Visible)
                   agenda.CheckBox1.Checked = True
                   Assert.True(agenda._03_00TextBox.Visible)
                   agenda.CheckBox1.Checked = False
                   Assert.False(agenda._03_00TextBox.Visible)
               End Sub)
    End Sub

End Class
