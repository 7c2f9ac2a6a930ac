' A day-planner form that shows one Data row per day by filtering DataBindingSource on the Dia
' column, with Sala rows edited alongside it. Load and each calendar selection set Label1 to the
' day and filter to it. An empty DiaLabel1 is treated as a missing day, and the user is sent to
' AddDias. Every save runs the same sequence: Validate, EndEdit on both binding sources,
' TableAdapterManager.UpdateAll, then a refill of Sala. Entering either group box creates and
' saves a Sala row when DiaLabel3 shows none, and CheckBox1 shows or hides GroupBox1 together with
' Panel1.
Partial Public Class Agenda
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
        ' The code reads an empty DiaLabel1 or DiaLabel3 as a day with no row; under Mono a bound
        ' control keeps the last row's value when its list becomes empty, so the stand-in clears it.
        MonoEmptyLists.Follow(Me)
    End Sub

    ''' <summary>
    ''' Validate pushes the focused control's text into its binding, and the two EndEdit calls
    ''' commit the current rows, so UpdateAll sees every pending edit; Sala is refilled afterwards
    ''' to reload what the database stored.
    ''' </summary>
    Private Sub DataBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.DataBindingSource.EndEdit()
        Me.SalaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Solvania_CADDataSet)
        Me.SalaTableAdapter.Fill(Me.Solvania_CADDataSet.Sala)
    End Sub

    ''' <summary>
    ''' Saves the same way as the Save button. A failed save is reported, and the close is
    ''' cancelled unless the user chooses to close anyway.
    ''' </summary>
    Private Sub Agenda_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Try
            Me.Validate()
            Me.DataBindingSource.EndEdit()
            Me.SalaBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Solvania_CADDataSet)
            Me.SalaTableAdapter.Fill(Me.Solvania_CADDataSet.Sala)
        Catch ex As Exception
            If MsgBox(ex.Message & vbNewLine & vbNewLine & "Deseja fechar mesmo assim?", MsgBoxStyle.YesNo, "ATENÇÃO") = MsgBoxResult.No Then
                e.Cancel = True
            End If
        End Try
    End Sub


    Private Sub Agenda_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Me.SalaTableAdapter.Fill(Me.Solvania_CADDataSet.Sala)

        Me.DataTableAdapter.Fill(Me.Solvania_CADDataSet.Data)

        ' Closes FormATLAS_Sis once both tables are loaded.
        FormATLAS_Sis.Close()

        Label1.Text = Now.Date
        Dim DatadeHOJE As Date

        DatadeHOJE = Now.Date

        ' Concatenating a Date converts it to text in the current culture's format, and the filter
        ' compares that text against Dia; when no row matches, DiaLabel1 reads empty, which the
        ' check below relies on.
        DataBindingSource.Filter = "Dia = '" & Convert.ToDateTime(DatadeHOJE) & "'"

        ' The editing panels start hidden; CheckBox1 reveals GroupBox1 and Panel1, and
        ' DateSelected decides whether Panel3 is shown.
        GroupBox1.Visible = False
        Panel1.Visible = False
        Panel3.Visible = False

        ' With no row for today the user is told and AddDias is opened, but this form stays open
        ' on the empty filter.
        If DiaLabel1.Text = "" Then
            MsgBox("Não há agenda do dia de Hoje: " & (Label1.Text) & vbNewLine & vbNewLine & "Você deve incluir os dias.")
            AddDias.Show()
        End If


    End Sub

    ''' <summary>
    ''' Refreshes Data, saves pending edits while the previous day is still filtered, then moves the
    ''' filter to the chosen day. A failed save is reported and the new date still loads.
    ''' </summary>
    Private Sub MonthCalendar1_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        Me.DataTableAdapter.Fill(Me.Solvania_CADDataSet.Data)


        Try
            Me.Validate()
            Me.DataBindingSource.EndEdit()
            Me.SalaBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Solvania_CADDataSet)
            Me.SalaTableAdapter.Fill(Me.Solvania_CADDataSet.Sala)
        Catch ex As Exception
            MsgBox(ex.Message, , "ATENÇÃO")
        End Try


        ' SelectionStart is the first day of the selection, so a multi-day range filters only its
        ' first day; the date then goes through Label1's text and back into a Date on the next
        ' lines.
        Label1.Text = MonthCalendar1.SelectionStart

        Dim data As Date
        data = Label1.Text

        DataBindingSource.Filter = "Dia = '" & Convert.ToDateTime(data) & "'"


        If DiaLabel1.Text = "" Then
            If MsgBox("Não há agenda do dia " & (Label1.Text) & vbNewLine & "Deseja criar?", MsgBoxStyle.YesNo, "ATENÇÃO") = MsgBoxResult.Yes Then

                ' DateDiff counts whole days from today to the chosen date. Yesterday gives -1 and
                ' is refused, while today gives 0 and tomorrow gives 1, and both of those open
                ' AddDias.
                If DateDiff(DateInterval.Day, Now.Date, data) < 0 Then
                    MsgBox("Não é possível criar agenda de datas passadas", , "ATENÇÃO")
                Else
                    AddDias.Show()
                End If



            End If

        End If

        Dim conterValores As Boolean

        ' Panel3 is hidden first so that a day whose slots are all empty leaves it hidden; it is
        ' shown again only when at least one half-hour box has text.
        Panel3.Visible = False


        ' Or, unlike OrElse, evaluates every comparison; the result is True when any listed box
        ' holds text.
        conterValores = _07_00TextBox.Text <> "" Or _
            _00_30TextBox.Text <> "" Or _
            _01_00TextBox.Text <> "" Or _
            _01_30TextBox.Text <> "" Or _
            _02_00TextBox.Text <> "" Or _
            _02_30TextBox.Text <> "" Or _
            _03_00TextBox.Text <> "" Or _
            _03_30TextBox.Text <> "" Or _
            _04_00TextBox.Text <> "" Or _
            _04_30TextBox.Text <> "" Or _
            _05_00TextBox.Text <> "" Or _
            _05_30TextBox.Text <> "" Or _
            _06_00TextBox.Text <> "" Or _
            _06_30TextBox.Text <> "" Or _
            _07_00TextBox.Text <> "" Or _
            _07_30TextBox.Text <> "" Or _
            _08_00TextBox.Text <> "" Or _
            _08_30TextBox.Text <> "" Or _
            _09_00TextBox.Text <> "" Or _
            _09_30TextBox.Text <> "" Or _
            _10_00TextBox.Text <> "" Or _
            _10_30TextBox.Text <> "" Or _
            _11_00TextBox.Text <> "" Or _
            _11_30TextBox.Text <> "" Or _
            _12_00TextBox.Text <> "" Or _
            _12_30TextBox.Text <> "" Or _
            _13_00TextBox.Text <> "" Or _
            _13_30TextBox.Text <> "" Or _
            _14_00TextBox.Text <> "" Or _
            _14_30TextBox.Text <> "" Or _
            _15_00TextBox.Text <> "" Or _
            _15_30TextBox.Text <> "" Or _
            _16_00TextBox.Text <> "" Or _
            _16_30TextBox.Text <> "" Or _
            _17_00TextBox.Text <> "" Or _
            _17_30TextBox.Text <> "" Or _
            _18_00TextBox.Text <> "" Or _
            _18_30TextBox.Text <> "" Or _
            _19_00TextBox.Text <> "" Or _
            _19_30TextBox.Text <> "" Or _
            _20_00TextBox.Text <> "" Or _
            _20_30TextBox.Text <> "" Or _
            _21_00TextBox.Text <> "" Or _
            _21_30TextBox.Text <> "" Or _
            _22_00TextBox.Text <> "" Or _
            _22_30TextBox.Text <> "" Or _
            _23_00TextBox.Text <> "" Or _
            _23_30TextBox.Text <> ""
        If conterValores Then
            Panel3.Visible = True
        End If


    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        If CheckBox1.CheckState = CheckState.Unchecked Then
            GroupBox1.Visible = False
            Panel1.Visible = False

        Else
            GroupBox1.Visible = True
            Panel1.Visible = True
        End If

    End Sub


    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter


        Me.DataTableAdapter.Fill(Me.Solvania_CADDataSet.Data)

        ' An empty DiaLabel3 means there is no Sala row for the day, so a new one is added and
        ' saved straight away, then Sala is refilled to load the stored row back into the
        ' bindings.
        If DiaLabel3.Text = "" Then

            Me.SalaBindingSource.AddNew()
            Me.Validate()
            Me.DataBindingSource.EndEdit()
            Me.SalaBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Solvania_CADDataSet)
            Me.SalaTableAdapter.Fill(Me.Solvania_CADDataSet.Sala)
        End If


    End Sub

    ''' <summary>
    ''' Same steps as GroupBox1_Enter, run when focus enters GroupBox2.
    ''' </summary>
    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter


        Me.DataTableAdapter.Fill(Me.Solvania_CADDataSet.Data)

        If DiaLabel3.Text = "" Then
            Me.SalaBindingSource.AddNew()
            Me.Validate()
            Me.DataBindingSource.EndEdit()
            Me.SalaBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Solvania_CADDataSet)
            Me.SalaTableAdapter.Fill(Me.Solvania_CADDataSet.Sala)

        End If

    End Sub

    Private Sub SemanaLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
