''' <summary>
''' Shows the Pontos table from a typed dataset in a grid, lets the user narrow rows by the ponto
''' column through a text box, and saves edits back to the database. The filter and the grid share
''' one binding source, so rows edited while filtered are still saved when the dataset is updated.
''' Each save commits the pending edit with Validate and EndEdit before UpdateAll.
''' </summary>
Public Class Editar

    ''' <summary>
    ''' The toolbar save does the same commit and update as Button1, but without the confirmation
    ''' prompt or the Try block.
    ''' </summary>
    Private Sub PontosBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles PontosBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.PontosBindingSource1.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.WelreVelv2DataSet)

    End Sub

    Private Sub Editar_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        MonoEmptyLists.Follow(Me)
        Me.PontosTableAdapter1.Fill(Me.WelreVelv2DataSet.Pontos)

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            If MsgBox("Tem certeza que deseja alterar o conteúdo?", MsgBoxStyle.YesNo, "ATENÇÃO") = MsgBoxResult.Yes Then
                ' Validate and EndEdit push the current cell and row edit into the dataset;
                ' skipping them would leave the last edit out of UpdateAll.
                Me.Validate()
                Me.PontosBindingSource1.EndEdit()
                Me.TableAdapterManager1.UpdateAll(Me.WelreVelv2DataSet)

                ' Refilling after the update reloads the table, so the grid shows what the
                ' database now holds.
                Me.PontosTableAdapter1.Fill(Me.WelreVelv2DataSet.Pontos)
            End If
        Catch ex As Exception
            ' Chr(13) & Chr(10) puts the exception text on its own line.
            MsgBox("Não foi possível salvar as alterações." & Chr(13) & Chr(10) & ex.Message, MsgBoxStyle.Critical, "ERRO")
        End Try
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub


    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        MsgBox("Aqui você pode EDITAR o conteúdo de Banco de Dados." & Chr(13) & Chr(10) & Chr(13) & Chr(10) & _
        "* Você pode EDITAR" & Chr(13) & Chr(10) & _
        "   - Nome em chinês" & Chr(13) & Chr(10) & _
         "   - A função" & Chr(13) & Chr(10) & _
        "   - A localização" & Chr(13) & Chr(10) & _
        "   - O método" & Chr(13) & Chr(10) & _
            "   - A observação" & Chr(13) & Chr(10) & _
             "      OBS: Vale lembrar que os dados serão alterados permanentemente." & Chr(13) & Chr(10) & _
        "              Portanto, confira todos os dados antes de salvar." & Chr(13) & Chr(10) & _
         Chr(13) & Chr(10) & _
        "* PROCEDIMENTOS" & Chr(13) & Chr(10) & _
          "1- Altere conteúdo dos campos de acordo com a necessidade" & Chr(13) & Chr(10) & _
           "2- Salve", MsgBoxStyle.OkOnly, "Ajuda")
    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        ' Every keystroke re-runs the filter, so the grid narrows as the user types.
        carregaDadosPONTOS(TextBox1.Text)
    End Sub
    Private Sub carregaDadosPONTOS(ByVal Nome As String)
        PontosBindingSource1.DataSource = Me.WelreVelv2DataSet.Pontos
        ' Single quotes are doubled so a typed quote cannot end the filter string, and brackets
        ' and wildcards are enclosed in brackets so they match literally. Empty text
        ' gives '%%', which matches every row.
        PontosBindingSource1.Filter = "ponto LIKE'%" & ImprimirCadastro.EscapeLikeValue(Nome) & "%'"
        PontosDataGridView.DataSource = PontosBindingSource1

    End Sub
End Class
