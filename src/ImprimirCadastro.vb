' Lets the user search patients by name, shows the selected patient's fields as a formatted text
' block, and previews or prints that text. On load the Pacientes table is filled, and each
' keystroke in the search box filters the binding source and rebuilds RichTextBox1 from the bound
' text boxes. Preview and print both copy that text into StringToPrint. The PrintPage handler then
' uses it up page by page and restores it at the end, so the next run starts again from the full
' text.
Imports System.Drawing.Printing

Public Class ImprimirCadastro

    Private Sub PacientesBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles PacientesBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the edit in progress to the current row, so UpdateAll
        ' includes it when it writes the dataset's changes.
        Me.Validate()
        Me.PacientesBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Solvania_CADDataSet)

    End Sub

    Private Sub ImprimirCadastro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MonoEmptyLists.Follow(Me)
        ' The table must be filled before the search box filters it, since the filter only applies
        ' to rows already loaded.
        Me.PacientesTableAdapter.Fill(Me.Solvania_CADDataSet.Pacientes)


    End Sub


    Private Sub TextBoxBUSCA_TextChanged(sender As Object, e As EventArgs) Handles TextBoxBUSCA.TextChanged


        carregaDadosNOME(TextBoxBUSCA.Text)

        ' The text boxes show the current row of the filtered binding source, so the block
        ' reflects the first match. Chr(9) tabs place paired fields on one line.
        RichTextBox1.Text = "NOME: " + NOMETextBox.Text.ToUpper + vbCrLf + vbCrLf + "NASCIMENTO: " + NascimentoTextBox.Text + Chr(9) + Chr(9) + Chr(9) + "IDADE: " + IDADETextBox.Text + vbCrLf + "PROFISSÃO: " + PROFTextBox.Text + vbCrLf + "RG: " + RGTextBox.Text + Chr(9) + Chr(9) + Chr(9) + "CPF: " + CPFMaskedTextBox.Text + vbCrLf + "TEL: " + TELTextBox.Text + Chr(9) + Chr(9) + "FAX: " + FAXTextBox.Text + Chr(9) + Chr(9) + "CEL: " + CELTextBox.Text + vbCrLf + "E-MAIL: " + E_MAILTextBox.Text + vbCrLf + "END: " + ENDTextBox.Text + vbCrLf + "BAIRRO: " + BairroTextBox.Text + Chr(9) + Chr(9) + "CEP: " + CEPMaskedTextBox.Text + Chr(9) + Chr(9) + "CIDADE: " + CIDADETextBox.Text + Chr(9) + Chr(9) + Chr(9) + "ESTADO: " + ESTADOTextBox.Text + vbCrLf + "_________________________________________________________________________"

    End Sub


    Private Sub carregaDadosNOME(ByVal Nome As String)
        PacientesBindingSource.DataSource = Solvania_CADDataSet.Pacientes
        'Não esqueçam das aspas simples 
        PacientesBindingSource.Filter = "nome LIKE'%" & EscapeLikeValue(Nome) & "%'"
        PacientesDataGridView.DataSource = PacientesBindingSource
    End Sub

    ''' <summary>
    ''' Doubles single quotes and brackets the LIKE wildcard and bracket characters so they match
    ''' literally. For example, "O'Brien 50%" becomes "O''Brien 50[%]". Nothing becomes an empty
    ''' string, which the caller turns into '%%' and so matches every row.
    ''' </summary>
    Friend Shared Function EscapeLikeValue(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Dim sb As New System.Text.StringBuilder()
        For Each ch As Char In value
            Select Case ch
                Case "'"c
                    sb.Append("''")
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(ch).Append("]")
                Case Else
                    sb.Append(ch)
            End Select
        Next
        Return sb.ToString()
    End Function


#Region "Impressão Documentos"
    ''' <summary>
    ''' These page settings are shared by the setup dialog, preview and print, so setup changes
    ''' carry over to both outputs.
    ''' </summary>
    Dim PrintPageSettings As New System.Drawing.Printing.PageSettings
    Dim StringToPrint As String
    Dim PrintFont As New Font("Arial", 10)

    Private Sub btnSetup_Click(sender As Object, e As EventArgs) Handles btnSetup.Click
        Try
            'Open Page Setup Dialog
            PageSetupDialog1.PageSettings = PrintPageSettings
            PageSetupDialog1.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub btnPreview_Click(sender As Object, e As EventArgs) Handles btnPreview.Click
        Try
            'Set page settings for the document
            PrintDocument1.DefaultPageSettings = PrintPageSettings
            ' Mono's print and preview dialogs leave their own controller on the document.
            PrintDocument1.PrintController = New StandardPrintController
            'Get the string to print from the user text
            StringToPrint = RichTextBox1.Text
            'Setup Preview Dialog
            PrintPreviewDialog1.Document = PrintDocument1
            PrintPreviewDialog1.TopMost = True
            'Show the preview dialog
            PrintPreviewDialog1.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Try
            'Set page settings for the document
            PrintDocument1.DefaultPageSettings = PrintPageSettings
            PrintDocument1.PrintController = New StandardPrintController
            'Get the string to print from the user text
            StringToPrint = RichTextBox1.Text

            Dim result As DialogResult

            PrintDialog1.Document = PrintDocument1 'Supply your print document to the dialog then
            result = PrintDialog1.ShowDialog() 'show it as a dialog and set the result

            ' Printing happens only when the user confirms the dialog, and any other result does
            ' nothing.
            If result = DialogResult.OK Then 'If the user pushed print execute the document printing

                PrintDocument1.Print()


            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim sf As New StringFormat
        Dim rect As New RectangleF(e.MarginBounds.Left, e.MarginBounds.Top, e.MarginBounds.Width, e.MarginBounds.Height)
        ' The measuring box is one font line shorter than the margin area, so a line that would
        ' only partly fit is moved to the next page.
        Dim box As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - PrintFont.GetHeight(e.Graphics))
        Dim linesfilled As Integer
        Dim charsfit As Integer
        sf.Trimming = StringTrimming.Word
        ' charsfit receives how many characters of the remaining text fit in the box with word
        ' trimming.
        e.Graphics.MeasureString(StringToPrint, PrintFont, box, sf, charsfit, linesfilled)
        Dim stringToPrintNow As String = StringToPrint.Substring(0, charsfit)
        e.Graphics.DrawString(stringToPrintNow, PrintFont, Brushes.Black, rect, sf)
        ' For example, with 3000 characters left and 2200 fitting, this page draws 2200, keeps the
        ' last 800 and requests another page.
        If charsfit < StringToPrint.Length Then
            StringToPrint = StringToPrint.Substring(charsfit)
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            ' Restoring the full text lets a later preview or print start from the beginning,
            ' because the preview has already used up StringToPrint.
            StringToPrint = RichTextBox1.Text
        End If
    End Sub

#End Region

End Class
