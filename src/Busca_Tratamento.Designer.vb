<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Busca_Tratamento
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
        Dim DoençaLabel As System.Windows.Forms.Label
        Dim SintomasLabel As System.Windows.Forms.Label
        Dim ProtocoloLabel As System.Windows.Forms.Label
        Me.TextBoxBUSCA = New System.Windows.Forms.TextBox()
        Me.BuscaDataGridView = New System.Windows.Forms.DataGridView()
        Me.DoençaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BuscaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WelreVelv2DataSet = New ATLAS.welreVelv2DataSet()
        Me.SintomasTextBox = New System.Windows.Forms.TextBox()
        Me.ProtocoloTextBox = New System.Windows.Forms.TextBox()
        Me.BuscaTableAdapter = New ATLAS.welreVelv2DataSetTableAdapters.BuscaTableAdapter()
        DoençaLabel = New System.Windows.Forms.Label()
        SintomasLabel = New System.Windows.Forms.Label()
        ProtocoloLabel = New System.Windows.Forms.Label()
        CType(Me.BuscaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuscaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WelreVelv2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DoençaLabel
        '
        DoençaLabel.AutoSize = True
        DoençaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DoençaLabel.ForeColor = System.Drawing.Color.Navy
        DoençaLabel.Location = New System.Drawing.Point(12, 12)
        DoençaLabel.Name = "DoençaLabel"
        DoençaLabel.Size = New System.Drawing.Size(64, 15)
        DoençaLabel.TabIndex = 0
        DoençaLabel.Text = "DOENÇA"
        '
        'SintomasLabel
        '
        SintomasLabel.AutoSize = True
        SintomasLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SintomasLabel.ForeColor = System.Drawing.Color.Navy
        SintomasLabel.Location = New System.Drawing.Point(290, 12)
        SintomasLabel.Name = "SintomasLabel"
        SintomasLabel.Size = New System.Drawing.Size(76, 15)
        SintomasLabel.TabIndex = 3
        SintomasLabel.Text = "SINTOMAS"
        '
        'ProtocoloLabel
        '
        ProtocoloLabel.AutoSize = True
        ProtocoloLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ProtocoloLabel.ForeColor = System.Drawing.Color.Navy
        ProtocoloLabel.Location = New System.Drawing.Point(290, 190)
        ProtocoloLabel.Name = "ProtocoloLabel"
        ProtocoloLabel.Size = New System.Drawing.Size(87, 15)
        ProtocoloLabel.TabIndex = 5
        ProtocoloLabel.Text = "PROTOCOLO"
        '
        'TextBoxBUSCA
        '
        Me.TextBoxBUSCA.Location = New System.Drawing.Point(15, 30)
        Me.TextBoxBUSCA.Name = "TextBoxBUSCA"
        Me.TextBoxBUSCA.Size = New System.Drawing.Size(257, 20)
        Me.TextBoxBUSCA.TabIndex = 1
        '
        'BuscaDataGridView
        '
        Me.BuscaDataGridView.AllowUserToAddRows = False
        Me.BuscaDataGridView.AllowUserToDeleteRows = False
        Me.BuscaDataGridView.AutoGenerateColumns = False
        Me.BuscaDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BuscaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BuscaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DoençaDataGridViewTextBoxColumn})
        Me.BuscaDataGridView.DataSource = Me.BuscaBindingSource
        Me.BuscaDataGridView.Location = New System.Drawing.Point(15, 60)
        Me.BuscaDataGridView.Name = "BuscaDataGridView"
        Me.BuscaDataGridView.ReadOnly = True
        Me.BuscaDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BuscaDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BuscaDataGridView.Size = New System.Drawing.Size(257, 340)
        Me.BuscaDataGridView.TabIndex = 2
        '
        'DoençaDataGridViewTextBoxColumn
        '
        Me.DoençaDataGridViewTextBoxColumn.DataPropertyName = "Doença"
        Me.DoençaDataGridViewTextBoxColumn.HeaderText = "Doença"
        Me.DoençaDataGridViewTextBoxColumn.Name = "DoençaDataGridViewTextBoxColumn"
        Me.DoençaDataGridViewTextBoxColumn.ReadOnly = True
        Me.DoençaDataGridViewTextBoxColumn.Width = 190
        '
        'BuscaBindingSource
        '
        Me.BuscaBindingSource.DataMember = "Busca"
        Me.BuscaBindingSource.DataSource = Me.WelreVelv2DataSet
        '
        'WelreVelv2DataSet
        '
        Me.WelreVelv2DataSet.DataSetName = "welreVelv2DataSet"
        Me.WelreVelv2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SintomasTextBox
        '
        Me.SintomasTextBox.BackColor = System.Drawing.Color.White
        Me.SintomasTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuscaBindingSource, "Sintomas", True))
        Me.SintomasTextBox.Location = New System.Drawing.Point(293, 30)
        Me.SintomasTextBox.Multiline = True
        Me.SintomasTextBox.Name = "SintomasTextBox"
        Me.SintomasTextBox.ReadOnly = True
        Me.SintomasTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SintomasTextBox.Size = New System.Drawing.Size(300, 150)
        Me.SintomasTextBox.TabIndex = 4
        '
        'ProtocoloTextBox
        '
        Me.ProtocoloTextBox.BackColor = System.Drawing.Color.White
        Me.ProtocoloTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuscaBindingSource, "Protocolo", True))
        Me.ProtocoloTextBox.Location = New System.Drawing.Point(293, 208)
        Me.ProtocoloTextBox.Multiline = True
        Me.ProtocoloTextBox.Name = "ProtocoloTextBox"
        Me.ProtocoloTextBox.ReadOnly = True
        Me.ProtocoloTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ProtocoloTextBox.Size = New System.Drawing.Size(300, 192)
        Me.ProtocoloTextBox.TabIndex = 6
        '
        'BuscaTableAdapter
        '
        Me.BuscaTableAdapter.ClearBeforeFill = True
        '
        'Busca_Tratamento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(608, 415)
        Me.Controls.Add(Me.ProtocoloTextBox)
        Me.Controls.Add(ProtocoloLabel)
        Me.Controls.Add(Me.SintomasTextBox)
        Me.Controls.Add(SintomasLabel)
        Me.Controls.Add(Me.BuscaDataGridView)
        Me.Controls.Add(Me.TextBoxBUSCA)
        Me.Controls.Add(DoençaLabel)
        Me.Name = "Busca_Tratamento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Busca Tratamento"
        Me.TopMost = True
        CType(Me.BuscaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuscaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WelreVelv2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxBUSCA As System.Windows.Forms.TextBox
    Friend WithEvents BuscaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DoençaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BuscaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WelreVelv2DataSet As ATLAS.welreVelv2DataSet
    Friend WithEvents SintomasTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProtocoloTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BuscaTableAdapter As ATLAS.welreVelv2DataSetTableAdapters.BuscaTableAdapter
End Class
