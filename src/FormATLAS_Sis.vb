''' <summary>
''' Loads the Pontos and MeridianoGERAL tables into the shared WelreVelv2DataSet and shows them in
''' two grids, with the Pontos grid following the MeridianoGERAL relation so it lists the child rows
''' of the current parent row. The navigator's save button writes edits from that same dataset back
''' through the TableAdapterManager. Three radio buttons choose which group of pictures, panels and
''' text boxes is visible. Load fills the data, rebinds the child grid and sets the RadioButton2
''' layout.
''' </summary>
Public Class FormATLAS_Sis

    Private Sub MeridianoGERALBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MeridianoGERALBindingNavigatorSaveItem.Click
        ' Validate commits the value still being typed in the focused control, and EndEdit then
        ' pushes the current row into the dataset. Without both steps, UpdateAll would not see the
        ' edit in progress and would skip it.
        Me.Validate()
        Me.MeridianoGERALBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.WelreVelv2DataSet)

    End Sub

    Private Sub ATLAS_pontos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MonoEmptyLists.Follow(Me)
        ' Under Mono a grid draws no text in a row lower than its font, so the rows are made to fit.
        Me.MeridianoGERALDataGridView1.RowTemplate.Height = 27
        Me.PontosDataGridView1.RowTemplate.Height = 27
        ' Both tables are filled into the same dataset before the relation binding below is set
        ' again, so the child grid binds to tables that already hold rows.
        Me.PontosTableAdapter.Fill(Me.WelreVelv2DataSet.Pontos)
        Me.MeridianoGERALTableAdapter.Fill(Me.WelreVelv2DataSet.MeridianoGERAL)
        ' Under Mono, too: a BindingSource drops a relation DataMember set while its parent is still
        ' initializing (InitializeComponent), and a grid maps its columns only when it is bound, so
        ' both are set again here, as the designer set them.
        Me.PontosBindingSource.DataMember = "MeridianoGERALPontos"
        ' Clearing the source first makes the next assignment a real change, so the grid binds
        ' again and maps its columns. Assigning the same source again on its own may not cause a
        ' rebind.
        Me.PontosDataGridView1.DataSource = Nothing
        Me.PontosDataGridView1.DataSource = Me.PontosBindingSource
        ' The layout lines after this repeat the RadioButton2 handler, because CheckedChanged is
        ' not raised if the button is already checked.
        Me.RadioButton2.Checked = True
        Me.PictureBoxDOG.Visible = True
        Me.PanelDOG.Visible = True
        Me.FunçãoTextBoxPET.Visible = True
        Me.LocalizaçãoTextBoxPET.Visible = True
        Me.MetodoTextBoxPET.Visible = True
        Me.ObsTextBoxPET.Visible = True
        Me.Label1.Visible = True
        Me.Label2.Visible = True
        Me.PictureBoxCAT.Visible = False
        Me.PanelCAT.Visible = False
        Me.PictureBoxHOMEM.Visible = False
        Me.PanelHOMEM.Visible = False
        Me.FunçãoTextBoxHOMEM.Visible = False
        Me.LocalizaçãoTextBoxHOMEM.Visible = False
    End Sub
    ''' <summary>
    ''' Each layout handler sets the visibility of the dog, cat and HOMEM controls explicitly, so
    ''' the result does not depend on which layout was showing before.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Me.PictureBoxDOG.Visible = True
        Me.PanelDOG.Visible = True
        Me.FunçãoTextBoxPET.Visible = True
        Me.LocalizaçãoTextBoxPET.Visible = True
        Me.MetodoTextBoxPET.Visible = True
        Me.ObsTextBoxPET.Visible = True
        Me.Label1.Visible = True
        Me.Label2.Visible = True
        Me.PictureBoxCAT.Visible = False
        Me.PanelCAT.Visible = False
        Me.PictureBoxHOMEM.Visible = False
        Me.PanelHOMEM.Visible = False
        Me.FunçãoTextBoxHOMEM.Visible = False
        Me.LocalizaçãoTextBoxHOMEM.Visible = False
    End Sub

    ''' <summary>
    ''' The cat layout swaps only the picture and panel. It keeps the PET text boxes and both labels
    ''' that the dog layout also shows.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        Me.PictureBoxDOG.Visible = False
        Me.PanelDOG.Visible = False
        Me.PictureBoxCAT.Visible = True
        Me.PanelCAT.Visible = True
        Me.FunçãoTextBoxPET.Visible = True
        Me.LocalizaçãoTextBoxPET.Visible = True
        Me.MetodoTextBoxPET.Visible = True
        Me.ObsTextBoxPET.Visible = True
        Me.Label1.Visible = True
        Me.Label2.Visible = True
        Me.PictureBoxHOMEM.Visible = False
        Me.PanelHOMEM.Visible = False
        Me.FunçãoTextBoxHOMEM.Visible = False
        Me.LocalizaçãoTextBoxHOMEM.Visible = False
    End Sub

    ''' <summary>
    ''' The HOMEM layout hides every PET field and both labels and shows its own two text boxes. It
    ''' has no Metodo or Obs counterpart.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Me.PictureBoxDOG.Visible = False
        Me.PanelDOG.Visible = False
        Me.PictureBoxCAT.Visible = False
        Me.PanelCAT.Visible = False
        Me.FunçãoTextBoxPET.Visible = False
        Me.LocalizaçãoTextBoxPET.Visible = False
        Me.MetodoTextBoxPET.Visible = False
        Me.ObsTextBoxPET.Visible = False
        Me.Label1.Visible = False
        Me.Label2.Visible = False
        Me.PictureBoxHOMEM.Visible = True
        Me.PanelHOMEM.Visible = True
        Me.FunçãoTextBoxHOMEM.Visible = True
        Me.LocalizaçãoTextBoxHOMEM.Visible = True
    End Sub

    Private Sub FunçãoTextBoxPET_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FunçãoTextBoxPET.TextChanged

    End Sub

    Private Sub LocalizaçãoTextBoxPET_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocalizaçãoTextBoxPET.TextChanged

    End Sub

    Private Sub FunçãoTextBoxHOMEM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FunçãoTextBoxHOMEM.TextChanged

    End Sub

    Private Sub LocalizaçãoTextBoxHOMEM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocalizaçãoTextBoxHOMEM.TextChanged

    End Sub

    Private Sub MetodoTextBoxPET_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetodoTextBoxPET.TextChanged

    End Sub

    Private Sub ObsTextBoxPET_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObsTextBoxPET.TextChanged

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub
End Class
