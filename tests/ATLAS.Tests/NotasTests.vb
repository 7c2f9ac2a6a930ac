Imports ATLAS.welreVelv2DataSetTableAdapters
Imports System.Reflection

''' <summary>
''' The tests drive Busca_Pontos and Bloco_NOTAS: building a note from chosen diseases, saving and
''' reopening it through the file dialogs, and previewing and printing it.
''' </summary>
Public Class NotasTests
    ''' <summary>
    ''' This is the separator expected after each disease's treatment in the note.
    ''' </summary>
    Private Const Line As String = "---------------------------------------------------"

    <Fact>
    Public Sub ChosenDiseasesAreAddedToTheNotePadAndNoMatchHandsNone()
        Ui.Run(Sub()
                   Dim ds As New welreVelv2DataSet
                   ' Each Busca row gives a disease, its symptoms and its treatment points.
                   ds.Busca.AddBuscaRow("Gripe", "febre", "IG4, P7", Nothing, Nothing, Nothing)
                   ds.Busca.AddBuscaRow("Insônia", "dorme mal", "C7, VC", Nothing, Nothing, Nothing)
                   Call New TableAdapterManager With {.BuscaTableAdapter = New BuscaTableAdapter}.UpdateAll(ds)
                   Dim busca = ATLAS.My.MyProject.Forms.Busca_Pontos
                   busca.Show()
                   ' "ins" is expected to match only Insônia, so the filter ignores case and Gripe
                   ' drops out.
                   busca.TextBox1.Text = "ins"
                   Assert.Equal(1, busca.BuscaDataGridView.Rows.Count)
                   Assert.Equal("dorme mal", busca.SintomasTextBox.Text)
                   ' Button1 opens the notes form with the current disease.
                   busca.Button1.PerformClick()
                   Dim notas = ATLAS.My.MyProject.Forms.Bloco_NOTAS
                   Assert.True(notas.Visible)
                   Assert.Equal("Insônia", notas.lbDoença.Text)
                   ' btnAdd appends the upper-cased disease after "* ", then a blank line, its
                   ' treatment and the separator, followed by a blank line.
                   notas.btnAdd.PerformClick()
                   notas.Button1.PerformClick()
                   busca.TextBox1.Text = "gri"
                   busca.Button1.PerformClick()
                   notas.btnAdd.PerformClick()
                   ' Both entries appear in the order added, so the second add appends rather than
                   ' replaces.
                   Assert.Equal("* INSÔNIA" & vbCrLf & vbCrLf & "C7, VC" & vbCrLf & Line & vbCrLf & vbCrLf &
                                "* GRIPE" & vbCrLf & vbCrLf & "IG4, P7" & vbCrLf & Line & vbCrLf & vbCrLf, notas.RichTextBoxNOTA.Text)
                   busca.TextBox1.Text = "xyz"
                   busca.Button1.PerformClick()
                   ' With no matching disease, Button1 leaves the notes form's disease and
                   ' treatment fields empty.
                   Assert.Equal("", notas.lbDoença.Text)
                   Assert.Equal("", notas.TextBoxTratamento.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SavedNoteOpensAgain()
        Ui.Run(Sub()
                   Dim notas = ATLAS.My.MyProject.Forms.Bloco_NOTAS
                   notas.Show()
                   Dim file = IO.Path.Combine(Ui.DataFolder, "nota.txt")
                   Dim text = "* INSÔNIA" & vbCrLf & vbCrLf & "C7, VC" & vbCrLf & Line
                   notas.RichTextBoxNOTA.Text = text
                   ' Dialogs collects the messages while Choose answers the save dialog. Disposing
                   ' both at the end of the block stops the answering.
                   Using d As New Dialogs(), c = Choose(notas.SaveFileDialog1, file)
                       notas.btnSalvar.PerformClick()
                       ' The messages are only written to the test output; they are not asserted.
                       Console.WriteLine("SAVE MSG: " & String.Join("|", d.Texts))
                   End Using
                   ' The box is overwritten so that the final text can only come from the file.
                   notas.RichTextBoxNOTA.Text = "outra nota"
                   Using d As New Dialogs(), c = Choose(notas.OpenFileDialog1, file)
                       notas.Button2.PerformClick()
                       Console.WriteLine("OPEN MSG: " & String.Join("|", d.Texts))
                   End Using
                   ' PrintLine ends the file with a line break.
                   Assert.Equal(text, notas.RichTextBoxNOTA.Text.TrimEnd(ControlChars.Cr, ControlChars.Lf))
               End Sub)
    End Sub

    <Fact>
    Public Sub LongNoteIsPreviewedOverPagesAndPrintsAgainWhole()
        Ui.Run(Sub()
                   Dim notas = ATLAS.My.MyProject.Forms.Bloco_NOTAS
                   notas.Show()
                   ' The 200 lines are joined with CRLF, more than fit on one page.
                   notas.RichTextBoxNOTA.Text = String.Join(vbCrLf, Enumerable.Range(1, 200).Select(Function(i) "linha " & i))
                   Dim pages = 0, ticks = 0
                   ' Each PrintPage event counts a page, both in the preview and in the later
                   ' print.
                   AddHandler notas.PrintDocument1.PrintPage, Sub() pages += 1
                   Using d As New Dialogs(), closer As New Answer(Function()
                                                                      ticks += 1
                                                                      ' The step keeps waiting until the preview is
                                                                      ' visible and has drawn a page. If no page is
                                                                      ' counted after 100 ticks, about 3 seconds at 30 ms,
                                                                      ' it closes the preview anyway so the test cannot
                                                                      ' hang.
                                                                      If Not notas.PrintPreviewDialog1.Visible OrElse (pages = 0 AndAlso ticks < 100) Then Return False
                                                                      notas.PrintPreviewDialog1.Close()
                                                                      Return True
                                                                  End Function)
                       notas.btnPreview.PerformClick()
                       ' No message box appears while previewing.
                       Assert.Empty(d.Texts)
                   End Using
                   Dim previewed = pages
                   ' The 200 lines need more than one page but at most ten.
                   Assert.InRange(previewed, 2, 10)
                   ' Printing the same document again, as the preview's print button does.
                   pages = 0
                   ' PreviewPrintController renders pages in memory, so printing again needs no
                   ' printer. The same page count shows that the second run starts again from the
                   ' first line.
                   notas.PrintDocument1.PrintController = New Printing.PreviewPrintController()
                   notas.PrintDocument1.Print()
                   Assert.Equal(previewed, pages)
               End Sub)
    End Sub

    ''' <summary>Types the file name into the file dialog once it shows and presses its Save/Open button.</summary>
    Private Shared Function Choose(d As FileDialog, file As String) As Answer
        Dim all = BindingFlags.NonPublic Or BindingFlags.Instance
        ' Mono's dialog starts in the folder it used last, which may be gone; a user would start here.
        d.InitialDirectory = IO.Path.GetDirectoryName(file)
        Return New Answer(Function()
                              ' The dialog's window, its file name box and its button are read
                              ' from private fields, so this lookup depends on those exact field
                              ' names.
                              Dim form = CType(GetType(CommonDialog).GetField("form", all).GetValue(d), Form)
                              ' Until the window exists and is shown, the step reports not done
                              ' and runs again on the next tick.
                              If form Is Nothing OrElse Not form.Visible Then Return False
                              CType(GetType(FileDialog).GetField("fileNameComboBox", all).GetValue(d), ComboBox).Text = file
                              CType(GetType(FileDialog).GetField("openSaveButton", all).GetValue(d), Button).PerformClick()
                              ' The step is done only once the window has closed. If it stays
                              ' open, the name is typed and the button clicked again on the next
                              ' tick.
                              Return Not form.Visible
                          End Function)
    End Function

    ''' <summary>Runs a step from the message loop until it says it is done (answers modal dialogs).</summary>
    Private Class Answer
        Implements IDisposable
        ''' <summary>
        ''' This is a Windows Forms timer, so Tick runs on the message loop thread, including inside
        ''' a modal dialog's loop.
        ''' </summary>
        Private ReadOnly Clock As New Timer With {.Interval = 30}

        Public Sub New(done As Func(Of Boolean))
            AddHandler Clock.Tick, Sub()
                                       ' The clock stops while the step runs, so further ticks
                                       ' cannot re-enter a step that opens a nested message loop.
                                       ' It restarts only if the step is not done.
                                       Clock.Stop()
                                       If Not done() Then Clock.Start()
                                   End Sub
            Clock.Start()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Disposing stops the timer, so a step that is not yet done is dropped at the end of
            ' the Using block.
            Clock.Dispose()
        End Sub
    End Class
End Class
