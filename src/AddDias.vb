Public Class AddDias

    ''' <summary>
    ''' Starts on the date the agenda asked about, which Agenda keeps in its Label1.
    ''' </summary>
    Private Sub AddDias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DataTableAdapter.Fill(Me.Solvania_CADDataSet.Data)
        DiaDateTimePicker.Value = Agenda.Label1.Text
    End Sub

    ''' <summary>
    ''' Adds the chosen day with its weekday's name, unless it is already there, saves it and
    ''' refills the agenda's days so that the day shows there.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dia As Date = DiaDateTimePicker.Value.Date
        If Me.Solvania_CADDataSet.Data.FindByDia(dia) Is Nothing Then
            Me.Solvania_CADDataSet.Data.AddDataRow(dia, WeekdayName(Weekday(dia)))
            Me.TableAdapterManager.UpdateAll(Me.Solvania_CADDataSet)
        End If
        Agenda.DataTableAdapter.Fill(Agenda.Solvania_CADDataSet.Data)
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

End Class
