Public Class StartTests
    <Fact>
    Public Sub MainWindowOpensWithTreatmentHidden()
        Ui.Run(Sub()
                   Dim app As New ATLAS.My.MyApplication
                   app.GetType().GetMethod("OnCreateMainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(app, Nothing)
                   Dim main = ATLAS.My.MyProject.Forms.IntrodutorMTC
                   Assert.Same(main, app.GetType().GetProperty("MainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(app))
                   main.Show()
                   Assert.False(main.TextBoxTratamento.Visible)
                   Assert.False(main.lbTrat.Visible)
                   Assert.True(main.TextBoxTratamento.ReadOnly)
               End Sub)
    End Sub
End Class
