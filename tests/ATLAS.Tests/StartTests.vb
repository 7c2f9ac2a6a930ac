''' <summary>
''' Starts the program as the Visual Basic application framework does and checks both the main
''' window and the screens reached from it. OnCreateMainForm and MainForm are not public, so
''' reflection calls the one and reads the other. The test expects MainForm to be the My.Forms
''' default IntrodutorMTC, with the treatment box and its label hidden at start. The second test
''' clicks each main-window button inside one Dialogs scope and expects its screen to be visible.
''' </summary>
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

    <Fact>
    Public Sub EveryScreenOpensFromTheMainWindow()
        Ui.Run(Sub()
                   Dim forms = ATLAS.My.MyProject.Forms
                   Dim main = forms.IntrodutorMTC
                   main.Show()
                   Dim screens As New Dictionary(Of Button, Func(Of Form)) From {
                       {main.btnPacientes, Function() forms.Paciente}, {main.btnAgenda, Function() forms.Agenda},
                       {main.btnAtlas, Function() forms.FormATLAS_Sis}, {main.btnBusca, Function() forms.Busca_Pontos},
                       {main.btnSenha, Function() forms.NovaSenhaMTC}, {main.btnEditor, Function() forms.SenhaEditor},
                       {main.btnAtivar, Function() forms.Emergencia}}
                   Using New Dialogs()
                       For Each screen In screens
                           screen.Key.PerformClick()
                           ' DoEvents runs pending messages, so a screen shown through the message
                           ' queue is up before it is checked.
                           Application.DoEvents()
                           ' The function reads the default instance only after the click, so it
                           ' is the form the button opened. The button's text is the failure
                           ' message.
                           Assert.True(screen.Value()().Visible, screen.Key.Text)
                       Next
                   End Using
               End Sub)
    End Sub
End Class
