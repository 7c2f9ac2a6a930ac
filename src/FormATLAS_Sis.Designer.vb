<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormATLAS_Sis
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormATLAS_Sis))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim FunçãoLabel1 As System.Windows.Forms.Label
        Dim LocalizaçãoLabel1 As System.Windows.Forms.Label
        Me.LocalizaçãoTextBoxPET = New System.Windows.Forms.TextBox()
        Me.PontosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MeridianoGERALBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WelreVelv2DataSet = New ATLAS.welreVelv2DataSet()
        Me.FunçãoTextBoxPET = New System.Windows.Forms.TextBox()
        Me.PanelHOMEM = New System.Windows.Forms.Panel()
        Me.NomeChinesLabel1 = New System.Windows.Forms.Label()
        Me.PontoLabel1 = New System.Windows.Forms.Label()
        Me.MeridianoLabel1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MeridianoGERALTableAdapter = New ATLAS.welreVelv2DataSetTableAdapters.MeridianoGERALTableAdapter()
        Me.TableAdapterManager = New ATLAS.welreVelv2DataSetTableAdapters.TableAdapterManager()
        Me.MeridianoGERALBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MeridianoGERALBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.PontosTableAdapter = New ATLAS.welreVelv2DataSetTableAdapters.PontosTableAdapter()
        Me.PontosDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.MeridianoGERALDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBoxHOMEM = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ObsTextBoxPET = New System.Windows.Forms.TextBox()
        Me.MetodoTextBoxPET = New System.Windows.Forms.TextBox()
        Me.PanelDOG = New System.Windows.Forms.Panel()
        Me.PictureBoxDOG = New System.Windows.Forms.PictureBox()
        Me.PanelCAT = New System.Windows.Forms.Panel()
        Me.PictureBoxCAT = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.FunçãoTextBoxHOMEM = New System.Windows.Forms.TextBox()
        Me.LocalizaçãoTextBoxHOMEM = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        FunçãoLabel1 = New System.Windows.Forms.Label()
        LocalizaçãoLabel1 = New System.Windows.Forms.Label()
        CType(Me.PontosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MeridianoGERALBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WelreVelv2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MeridianoGERALBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MeridianoGERALBindingNavigator.SuspendLayout()
        CType(Me.PontosDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.MeridianoGERALDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBoxHOMEM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDOG.SuspendLayout()
        CType(Me.PictureBoxDOG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelCAT.SuspendLayout()
        CType(Me.PictureBoxCAT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FunçãoLabel1
        '
        FunçãoLabel1.AutoSize = True
        FunçãoLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FunçãoLabel1.Location = New System.Drawing.Point(645, 75)
        FunçãoLabel1.Name = "FunçãoLabel"
        FunçãoLabel1.Size = New System.Drawing.Size(81, 24)
        FunçãoLabel1.TabIndex = 43
        FunçãoLabel1.Text = "Função"
        '
        'LocalizaçãoLabel1
        '
        LocalizaçãoLabel1.AutoSize = True
        LocalizaçãoLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LocalizaçãoLabel1.Location = New System.Drawing.Point(645, 212)
        LocalizaçãoLabel1.Name = "LocalizaçãoLabel"
        LocalizaçãoLabel1.Size = New System.Drawing.Size(120, 24)
        LocalizaçãoLabel1.TabIndex = 42
        LocalizaçãoLabel1.Text = "Localização"
        '
        'LocalizaçãoTextBoxPET
        '
        Me.LocalizaçãoTextBoxPET.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LocalizaçãoTextBoxPET.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PontosBindingSource, "LocalPET", True))
        Me.LocalizaçãoTextBoxPET.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalizaçãoTextBoxPET.Location = New System.Drawing.Point(639, 237)
        Me.LocalizaçãoTextBoxPET.Multiline = True
        Me.LocalizaçãoTextBoxPET.Name = "LocalizaçãoTextBoxPET"
        Me.LocalizaçãoTextBoxPET.ReadOnly = True
        Me.LocalizaçãoTextBoxPET.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.LocalizaçãoTextBoxPET.Size = New System.Drawing.Size(352, 95)
        Me.LocalizaçãoTextBoxPET.TabIndex = 48
        '
        'PontosBindingSource
        '
        Me.PontosBindingSource.DataMember = "MeridianoGERALPontos"
        Me.PontosBindingSource.DataSource = Me.MeridianoGERALBindingSource
        '
        'MeridianoGERALBindingSource
        '
        Me.MeridianoGERALBindingSource.DataMember = "MeridianoGERAL"
        Me.MeridianoGERALBindingSource.DataSource = Me.WelreVelv2DataSet
        '
        'WelreVelv2DataSet
        '
        Me.WelreVelv2DataSet.DataSetName = "welreVelv2DataSet"
        Me.WelreVelv2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FunçãoTextBoxPET
        '
        Me.FunçãoTextBoxPET.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FunçãoTextBoxPET.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PontosBindingSource, "FunçãoPET", True))
        Me.FunçãoTextBoxPET.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FunçãoTextBoxPET.Location = New System.Drawing.Point(639, 101)
        Me.FunçãoTextBoxPET.Multiline = True
        Me.FunçãoTextBoxPET.Name = "FunçãoTextBoxPET"
        Me.FunçãoTextBoxPET.ReadOnly = True
        Me.FunçãoTextBoxPET.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.FunçãoTextBoxPET.Size = New System.Drawing.Size(352, 95)
        Me.FunçãoTextBoxPET.TabIndex = 47
        '
        'PanelHOMEM
        '
        Me.PanelHOMEM.Location = New System.Drawing.Point(42, 444)
        Me.PanelHOMEM.Name = "PanelHOMEM"
        Me.PanelHOMEM.Size = New System.Drawing.Size(68, 162)
        Me.PanelHOMEM.TabIndex = 46
        '
        'NomeChinesLabel1
        '
        Me.NomeChinesLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.NomeChinesLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NomeChinesLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PontosBindingSource, "NomeChines", True))
        Me.NomeChinesLabel1.Font = New System.Drawing.Font("Century Gothic", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomeChinesLabel1.Location = New System.Drawing.Point(658, 8)
        Me.NomeChinesLabel1.Name = "NomeChinesLabel1"
        Me.NomeChinesLabel1.Size = New System.Drawing.Size(332, 46)
        Me.NomeChinesLabel1.TabIndex = 41
        Me.NomeChinesLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PontoLabel1
        '
        Me.PontoLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.PontoLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PontoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PontosBindingSource, "Ponto", True))
        Me.PontoLabel1.Font = New System.Drawing.Font("Century Gothic", 24.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PontoLabel1.Location = New System.Drawing.Point(537, 8)
        Me.PontoLabel1.Name = "PontoLabel1"
        Me.PontoLabel1.Size = New System.Drawing.Size(115, 46)
        Me.PontoLabel1.TabIndex = 40
        Me.PontoLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MeridianoLabel1
        '
        Me.MeridianoLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.MeridianoLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MeridianoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MeridianoGERALBindingSource, "Meridiano", True))
        Me.MeridianoLabel1.Font = New System.Drawing.Font("Century Gothic", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MeridianoLabel1.Location = New System.Drawing.Point(203, 8)
        Me.MeridianoLabel1.Name = "MeridianoLabel1"
        Me.MeridianoLabel1.Size = New System.Drawing.Size(328, 46)
        Me.MeridianoLabel1.TabIndex = 34
        Me.MeridianoLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = My.Resources.Resources._00_Legenda
        Me.PictureBox1.Location = New System.Drawing.Point(15, 506)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(405, 45)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 45
        Me.PictureBox1.TabStop = False
        '
        'MeridianoGERALTableAdapter
        '
        Me.MeridianoGERALTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BuscaTableAdapter = Nothing
        Me.TableAdapterManager.MeridianoGERALTableAdapter = Me.MeridianoGERALTableAdapter
        Me.TableAdapterManager.PontosTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ATLAS.welreVelv2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'MeridianoGERALBindingNavigator
        '
        Me.MeridianoGERALBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.MeridianoGERALBindingNavigator.BindingSource = Me.MeridianoGERALBindingSource
        Me.MeridianoGERALBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.MeridianoGERALBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.MeridianoGERALBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.MeridianoGERALBindingNavigatorSaveItem})
        Me.MeridianoGERALBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.MeridianoGERALBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.MeridianoGERALBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.MeridianoGERALBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.MeridianoGERALBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.MeridianoGERALBindingNavigator.Name = "MeridianoGERALBindingNavigator"
        Me.MeridianoGERALBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.MeridianoGERALBindingNavigator.Size = New System.Drawing.Size(1019, 25)
        Me.MeridianoGERALBindingNavigator.TabIndex = 49
        Me.MeridianoGERALBindingNavigator.Text = "BindingNavigator1"
        Me.MeridianoGERALBindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'MeridianoGERALBindingNavigatorSaveItem
        '
        Me.MeridianoGERALBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MeridianoGERALBindingNavigatorSaveItem.Image = CType(resources.GetObject("MeridianoGERALBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.MeridianoGERALBindingNavigatorSaveItem.Name = "MeridianoGERALBindingNavigatorSaveItem"
        Me.MeridianoGERALBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.MeridianoGERALBindingNavigatorSaveItem.Text = "Save Data"
        '
        'PontosTableAdapter
        '
        Me.PontosTableAdapter.ClearBeforeFill = True
        '
        'PontosDataGridView1
        '
        Me.PontosDataGridView1.AllowUserToAddRows = False
        Me.PontosDataGridView1.AllowUserToDeleteRows = False
        Me.PontosDataGridView1.AutoGenerateColumns = False
        Me.PontosDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PontosDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3})
        Me.PontosDataGridView1.DataSource = Me.PontosBindingSource
        Me.PontosDataGridView1.Location = New System.Drawing.Point(462, 62)
        Me.PontosDataGridView1.Name = "PontosDataGridView1"
        Me.PontosDataGridView1.ReadOnly = True
        Me.PontosDataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.PontosDataGridView1.Size = New System.Drawing.Size(166, 485)
        Me.PontosDataGridView1.TabIndex = 3
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Ponto"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn3.HeaderText = ""
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 10
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 125
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.PanelHOMEM)
        Me.Panel3.Location = New System.Drawing.Point(488, 58)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(15, 490)
        Me.Panel3.TabIndex = 51
        '
        'MeridianoGERALDataGridView1
        '
        Me.MeridianoGERALDataGridView1.AllowUserToAddRows = False
        Me.MeridianoGERALDataGridView1.AllowUserToDeleteRows = False
        Me.MeridianoGERALDataGridView1.AutoGenerateColumns = False
        Me.MeridianoGERALDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MeridianoGERALDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.MeridianoGERALDataGridView1.DataSource = Me.MeridianoGERALBindingSource
        Me.MeridianoGERALDataGridView1.Location = New System.Drawing.Point(407, 62)
        Me.MeridianoGERALDataGridView1.Name = "MeridianoGERALDataGridView1"
        Me.MeridianoGERALDataGridView1.ReadOnly = True
        Me.MeridianoGERALDataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MeridianoGERALDataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MeridianoGERALDataGridView1.Size = New System.Drawing.Size(82, 327)
        Me.MeridianoGERALDataGridView1.TabIndex = 53
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Nome"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn2.HeaderText = ""
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 40
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.PictureBoxHOMEM)
        Me.Panel2.Location = New System.Drawing.Point(9, 60)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(439, 435)
        Me.Panel2.TabIndex = 54
        '
        'PictureBoxHOMEM
        '
        Me.PictureBoxHOMEM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxHOMEM.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.PontosBindingSource, "FiguraPonto", True))
        Me.PictureBoxHOMEM.Location = New System.Drawing.Point(6, 3)
        Me.PictureBoxHOMEM.Name = "PictureBoxHOMEM"
        Me.PictureBoxHOMEM.Size = New System.Drawing.Size(405, 770)
        Me.PictureBoxHOMEM.TabIndex = 5
        Me.PictureBoxHOMEM.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.Location = New System.Drawing.Point(448, 57)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(185, 23)
        Me.Panel5.TabIndex = 55
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(452, 389)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(50, 163)
        Me.Panel4.TabIndex = 56
        '
        'ObsTextBoxPET
        '
        Me.ObsTextBoxPET.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ObsTextBoxPET.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PontosBindingSource, "ObsPET", True))
        Me.ObsTextBoxPET.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObsTextBoxPET.Location = New System.Drawing.Point(638, 481)
        Me.ObsTextBoxPET.Multiline = True
        Me.ObsTextBoxPET.Name = "ObsTextBoxPET"
        Me.ObsTextBoxPET.ReadOnly = True
        Me.ObsTextBoxPET.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ObsTextBoxPET.Size = New System.Drawing.Size(352, 63)
        Me.ObsTextBoxPET.TabIndex = 58
        '
        'MetodoTextBoxPET
        '
        Me.MetodoTextBoxPET.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MetodoTextBoxPET.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PontosBindingSource, "InserçãoPET", True))
        Me.MetodoTextBoxPET.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetodoTextBoxPET.Location = New System.Drawing.Point(638, 376)
        Me.MetodoTextBoxPET.Multiline = True
        Me.MetodoTextBoxPET.Name = "MetodoTextBoxPET"
        Me.MetodoTextBoxPET.ReadOnly = True
        Me.MetodoTextBoxPET.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MetodoTextBoxPET.Size = New System.Drawing.Size(352, 63)
        Me.MetodoTextBoxPET.TabIndex = 57
        '
        'PanelDOG
        '
        Me.PanelDOG.AutoScroll = True
        Me.PanelDOG.Controls.Add(Me.PictureBoxDOG)
        Me.PanelDOG.Location = New System.Drawing.Point(9, 60)
        Me.PanelDOG.Name = "PanelDOG"
        Me.PanelDOG.Size = New System.Drawing.Size(439, 435)
        Me.PanelDOG.TabIndex = 61
        '
        'PictureBoxDOG
        '
        Me.PictureBoxDOG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxDOG.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.PontosBindingSource, "FigDOG", True))
        Me.PictureBoxDOG.Location = New System.Drawing.Point(6, 3)
        Me.PictureBoxDOG.Name = "PictureBoxDOG"
        Me.PictureBoxDOG.Size = New System.Drawing.Size(405, 770)
        Me.PictureBoxDOG.TabIndex = 5
        Me.PictureBoxDOG.TabStop = False
        '
        'PanelCAT
        '
        Me.PanelCAT.AutoScroll = True
        Me.PanelCAT.Controls.Add(Me.PictureBoxCAT)
        Me.PanelCAT.Location = New System.Drawing.Point(9, 60)
        Me.PanelCAT.Name = "PanelCAT"
        Me.PanelCAT.Size = New System.Drawing.Size(439, 435)
        Me.PanelCAT.TabIndex = 62
        '
        'PictureBoxCAT
        '
        Me.PictureBoxCAT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxCAT.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.PontosBindingSource, "FigCAT", True))
        Me.PictureBoxCAT.Location = New System.Drawing.Point(6, 3)
        Me.PictureBoxCAT.Name = "PictureBoxCAT"
        Me.PictureBoxCAT.Size = New System.Drawing.Size(405, 770)
        Me.PictureBoxCAT.TabIndex = 5
        Me.PictureBoxCAT.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(188, 42)
        Me.GroupBox1.TabIndex = 63
        Me.GroupBox1.TabStop = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(59, 15)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(52, 17)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Gato"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(47, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Cão"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(117, 15)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(66, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Homem"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'FunçãoTextBoxHOMEM
        '
        Me.FunçãoTextBoxHOMEM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FunçãoTextBoxHOMEM.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PontosBindingSource, "Função", True))
        Me.FunçãoTextBoxHOMEM.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FunçãoTextBoxHOMEM.Location = New System.Drawing.Point(639, 101)
        Me.FunçãoTextBoxHOMEM.Multiline = True
        Me.FunçãoTextBoxHOMEM.Name = "FunçãoTextBoxHOMEM"
        Me.FunçãoTextBoxHOMEM.ReadOnly = True
        Me.FunçãoTextBoxHOMEM.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.FunçãoTextBoxHOMEM.Size = New System.Drawing.Size(352, 95)
        Me.FunçãoTextBoxHOMEM.TabIndex = 64
        '
        'LocalizaçãoTextBoxHOMEM
        '
        Me.LocalizaçãoTextBoxHOMEM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LocalizaçãoTextBoxHOMEM.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PontosBindingSource, "Localização", True))
        Me.LocalizaçãoTextBoxHOMEM.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalizaçãoTextBoxHOMEM.Location = New System.Drawing.Point(639, 237)
        Me.LocalizaçãoTextBoxHOMEM.Multiline = True
        Me.LocalizaçãoTextBoxHOMEM.Name = "LocalizaçãoTextBoxHOMEM"
        Me.LocalizaçãoTextBoxHOMEM.ReadOnly = True
        Me.LocalizaçãoTextBoxHOMEM.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.LocalizaçãoTextBoxHOMEM.Size = New System.Drawing.Size(352, 95)
        Me.LocalizaçãoTextBoxHOMEM.TabIndex = 65
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(645, 454)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 24)
        Me.Label1.TabIndex = 67
        Me.Label1.Text = "Obs"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(645, 349)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 24)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "Método"
        '
        'FormATLAS_Sis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1008, 571)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LocalizaçãoTextBoxHOMEM)
        Me.Controls.Add(Me.FunçãoTextBoxHOMEM)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PanelCAT)
        Me.Controls.Add(Me.PanelDOG)
        Me.Controls.Add(Me.ObsTextBoxPET)
        Me.Controls.Add(Me.MetodoTextBoxPET)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.MeridianoGERALDataGridView1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PontosDataGridView1)
        Me.Controls.Add(Me.MeridianoGERALBindingNavigator)
        Me.Controls.Add(Me.LocalizaçãoTextBoxPET)
        Me.Controls.Add(Me.FunçãoTextBoxPET)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(FunçãoLabel1)
        Me.Controls.Add(LocalizaçãoLabel1)
        Me.Controls.Add(Me.NomeChinesLabel1)
        Me.Controls.Add(Me.PontoLabel1)
        Me.Controls.Add(Me.MeridianoLabel1)
        Me.Location = New System.Drawing.Point(0, 170)
        Me.Name = "FormATLAS_Sis"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.PontosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MeridianoGERALBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WelreVelv2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MeridianoGERALBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MeridianoGERALBindingNavigator.ResumeLayout(False)
        Me.MeridianoGERALBindingNavigator.PerformLayout()
        CType(Me.PontosDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.MeridianoGERALDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBoxHOMEM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDOG.ResumeLayout(False)
        CType(Me.PictureBoxDOG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelCAT.ResumeLayout(False)
        CType(Me.PictureBoxCAT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LocalizaçãoTextBoxPET As System.Windows.Forms.TextBox
    Friend WithEvents FunçãoTextBoxPET As System.Windows.Forms.TextBox
    Friend WithEvents PanelHOMEM As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents NomeChinesLabel1 As System.Windows.Forms.Label
    Friend WithEvents PontoLabel1 As System.Windows.Forms.Label
    Friend WithEvents MeridianoLabel1 As System.Windows.Forms.Label
    Friend WithEvents WelreVelv2DataSet As ATLAS.welreVelv2DataSet
    Friend WithEvents MeridianoGERALBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MeridianoGERALTableAdapter As ATLAS.welreVelv2DataSetTableAdapters.MeridianoGERALTableAdapter
    Friend WithEvents TableAdapterManager As ATLAS.welreVelv2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents MeridianoGERALBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MeridianoGERALBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents PontosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PontosTableAdapter As ATLAS.welreVelv2DataSetTableAdapters.PontosTableAdapter
    Friend WithEvents PontosDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents MeridianoGERALDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxHOMEM As System.Windows.Forms.PictureBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents ObsTextBoxPET As System.Windows.Forms.TextBox
    Friend WithEvents MetodoTextBoxPET As System.Windows.Forms.TextBox
    Friend WithEvents PanelDOG As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxDOG As System.Windows.Forms.PictureBox
    Friend WithEvents PanelCAT As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxCAT As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FunçãoTextBoxHOMEM As System.Windows.Forms.TextBox
    Friend WithEvents LocalizaçãoTextBoxHOMEM As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
