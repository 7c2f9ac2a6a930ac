Imports System.Drawing.Printing
Public Class Bloco_NOTAS

    ''' <summary>
    ''' One PageSettings object is shared by page setup, print and preview, so margins chosen in
    ''' setup apply to both.
    ''' </summary>
    Dim PrintPageSettings As New PageSettings

    Private StringToPrint As String
    Dim PrintFont As New Font("Arial", 10)

    Private Sub Guardar_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' Each entry is "* " plus the upper-cased disease, a blank line, the treatment, a dashed
        ' line and a blank line. For example, "flu" becomes "* FLU".
        If (RichTextBoxNOTA.Text = "") Then
            RichTextBoxNOTA.Text = "* " + lbDoença.Text.ToUpper + vbCrLf + vbCrLf + TextBoxTratamento.Text + vbCrLf + "---------------------------------------------------" + vbCrLf + vbCrLf
        Else
            RichTextBoxNOTA.Text = RichTextBoxNOTA.Text + "* " + lbDoença.Text.ToUpper + vbCrLf + vbCrLf + TextBoxTratamento.Text + vbCrLf + "---------------------------------------------------" + vbCrLf + vbCrLf
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Busca_Pontos.Show()
        ' TopMost keeps the search window above this form while more diseases are picked.
        Busca_Pontos.TopMost = True
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        'OPEN
        OpenFileDialog1.FileName = ""

        OpenFileDialog1.Filter = "Text files (*.txt)|*.txt"
        OpenFileDialog1.ShowDialog()
        ' FileName was cleared just before, so Cancel leaves it empty and nothing is loaded.
        If (OpenFileDialog1.FileName <> "") Then
            Dim FILE_NAME As String = OpenFileDialog1.FileName
            Try
                Dim streamReader As System.IO.FileStream = _
                        New System.IO.FileStream(FILE_NAME, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                ' Loading as plain text replaces the whole note rather than appending to it.
                RichTextBoxNOTA.LoadFile(streamReader, _
                   RichTextBoxStreamType.PlainText)
                streamReader.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        End If

    End Sub


    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Try
            'Set Document for printing
            PrintDocument1.DefaultPageSettings = PrintPageSettings
            ' Mono's print and preview dialogs leave their own controller on the document.
            PrintDocument1.PrintController = New StandardPrintController
            ' The text is copied again on each print because PrintPage consumes it.
            StringToPrint = RichTextBoxNOTA.Text
            'Set Document for printing
            PrintDialog1.Document = PrintDocument1

            Dim result As DialogResult = PrintDialog1.ShowDialog()
            'If OK button is selected then start printing
            If (result = DialogResult.OK) Then
                PrintDocument1.Print()
            End If
            'Exception handling
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim CharsFitted As Integer
        Dim LinesFilled As Integer
        'Formating Document used for alignment of text during print
        Dim PrintFormat As StringFormat = New StringFormat()
        'Provides area or space required by Document to print
        Dim PrintArea As RectangleF = New RectangleF(e.MarginBounds.Left, e.MarginBounds.Top, e.MarginBounds.Width, e.MarginBounds.Height)
        'Determine the area or space for each page
        Dim PrintSize As SizeF = New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - PrintFont.GetHeight(e.Graphics))
        'Breaks lines at word boundaries
        PrintFormat.Trimming = StringTrimming.Word

        ' The height passed in is one font line shorter than the margin area, so the measured
        ' lines leave room and the last line is not clipped. CharsFitted is then 0 for an empty
        ' note, and the page ends at once.
        e.Graphics.MeasureString(StringToPrint, PrintFont, PrintSize, PrintFormat, CharsFitted, LinesFilled)


        Dim PrintText As String = StringToPrint.Substring(0, CharsFitted)
        'Text that fits on this page is printed
        e.Graphics.DrawString(PrintText, PrintFont, Brushes.Black, PrintArea, PrintFormat)
        'If the text exceeds one page, the remaining characters are kept in StringToPrint so that they are printed on the next page
        If (CharsFitted < StringToPrint.Length) Then
            ' Only the unprinted remainder is kept, so each page starts where the previous one
            ' stopped.
            StringToPrint = StringToPrint.Substring(CharsFitted)
            'Printing occurs in series other wise same selected region will be printed in each page
            e.HasMorePages = True
        Else
            e.HasMorePages = False

            ' The preview renders pages by consuming StringToPrint, so it is refilled after the
            ' last page; otherwise printing again from the preview window would start with an
            ' empty string.
            StringToPrint = RichTextBoxNOTA.Text

        End If

    End Sub


    Private Sub btnSetup_Click(sender As Object, e As EventArgs) Handles btnSetup.Click
        Try
            'Set page settings constraints
            PageSetupDialog1.PageSettings = PrintPageSettings
            PageSetupDialog1.ShowDialog()
            'Exception handling
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnPreview_Click(sender As Object, e As EventArgs) Handles btnPreview.Click
        Try
            'Set document for printing
            PrintDocument1.DefaultPageSettings = PrintPageSettings
            PrintDocument1.PrintController = New StandardPrintController
            StringToPrint = RichTextBoxNOTA.Text
            'Select document to be previewed
            PrintPreviewDialog1.Document = PrintDocument1
            'PrintPreview Dialog gets on top of the form
            PrintPreviewDialog1.TopMost = True
            'Preview document (print view)
            PrintPreviewDialog1.ShowDialog()
            'Exception handling
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnSalvar_Click(sender As Object, e As EventArgs) Handles btnSalvar.Click
        'SAVE
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.Filter = "Text files (*.txt)|*.txt"
        SaveFileDialog1.ShowDialog()
        If (SaveFileDialog1.FileName <> "") Then
            ' Output mode creates or truncates the file. File number 1 is closed right after
            ' writing, so both save paths can reuse it.
            FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)
            PrintLine(1, RichTextBoxNOTA.Text)
            FileClose(1)
        End If
    End Sub

    ''' <summary>
    ''' The form stays open only when the user chooses to save and then cancels the save dialog.
    ''' </summary>
    Private Sub btnVoltar_Click(sender As Object, e As EventArgs) Handles btnVoltar.Click
        If (RichTextBoxNOTA.Text <> "") Then
            If (MsgBox("Salvar antes de sair?", MsgBoxStyle.YesNo, "ATENÇÃO") = vbYes) Then
                SaveFileDialog1.FileName = ""
                SaveFileDialog1.Filter = "Text files (*.txt)|*.txt"
                SaveFileDialog1.ShowDialog()
                If (SaveFileDialog1.FileName <> "") Then
                    FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)
                    PrintLine(1, RichTextBoxNOTA.Text)
                    FileClose(1)

                    Me.Close()
                End If
            Else
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        MsgBox("Aqui você pode CRIAR, EDITAR, SALVAR ou IMPRIMIR um caderno de notas" + vbCrLf + vbCrLf + "* ADICIONAR" + vbCrLf + " Clique no botão para adicionar no Bloco de Notas" + vbCrLf + "    OBS: Você pode editar o conteúdo do Bloco de Notas." + vbCrLf + vbCrLf + "* ADICIONAR MAIS" + vbCrLf + "1- Ao apertar o botão ADICIONAR MAIS, você retornará para a tela de BUSCAS " + vbCrLf + "2- Escolha mais doenças que deseja adicionar no bloco de notas" + vbCrLf + "3- Retorne para o Bloco de Notas" + vbCrLf + "4- Aperte no botão ADICIONAR para incluir mais doenças no Bloco", MsgBoxStyle.OkOnly, "Ajuda")
    End Sub
End Class
