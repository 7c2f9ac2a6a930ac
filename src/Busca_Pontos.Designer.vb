<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Busca_Pontos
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
        Dim SintomasLabel As System.Windows.Forms.Label
        Dim ProtocoloLabel As System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.BuscaDataGridView = New System.Windows.Forms.DataGridView()
        Me.DoençaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DoençaTextBox = New System.Windows.Forms.TextBox()
        Me.SintomasTextBox = New System.Windows.Forms.TextBox()
        Me.ProtocoloTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.WelreVelv2DataSet = New ATLAS.welreVelv2DataSet()
        Me.BuscaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BuscaTableAdapter = New ATLAS.welreVelv2DataSetTableAdapters.BuscaTableAdapter()
        SintomasLabel = New System.Windows.Forms.Label()
        ProtocoloLabel = New System.Windows.Forms.Label()
        CType(Me.BuscaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WelreVelv2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuscaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SintomasLabel
        '
        SintomasLabel.AutoSize = True
        SintomasLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SintomasLabel.Location = New System.Drawing.Point(12, 240)
        SintomasLabel.Name = "SintomasLabel"
        SintomasLabel.Size = New System.Drawing.Size(69, 16)
        SintomasLabel.TabIndex = 4
        SintomasLabel.Text = "Sintomas"
        '
        'ProtocoloLabel
        '
        ProtocoloLabel.AutoSize = True
        ProtocoloLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ProtocoloLabel.Location = New System.Drawing.Point(12, 354)
        ProtocoloLabel.Name = "ProtocoloLabel"
        ProtocoloLabel.Size = New System.Drawing.Size(74, 16)
        ProtocoloLabel.TabIndex = 6
        ProtocoloLabel.Text = "Protocolo"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Red
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(12, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 27)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "BUSCAR"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(92, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(288, 26)
        Me.TextBox1.TabIndex = 1
        '
        'BuscaDataGridView
        '
        Me.BuscaDataGridView.AllowUserToAddRows = False
        Me.BuscaDataGridView.AllowUserToDeleteRows = False
        Me.BuscaDataGridView.AutoGenerateColumns = False
        Me.BuscaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BuscaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DoençaDataGridViewTextBoxColumn})
        Me.BuscaDataGridView.DataSource = Me.BuscaBindingSource
        Me.BuscaDataGridView.Location = New System.Drawing.Point(12, 48)
        Me.BuscaDataGridView.MultiSelect = False
        Me.BuscaDataGridView.Name = "BuscaDataGridView"
        Me.BuscaDataGridView.ReadOnly = True
        Me.BuscaDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BuscaDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BuscaDataGridView.Size = New System.Drawing.Size(368, 150)
        Me.BuscaDataGridView.TabIndex = 2
        '
        'DoençaDataGridViewTextBoxColumn
        '
        Me.DoençaDataGridViewTextBoxColumn.DataPropertyName = "Doença"
        Me.DoençaDataGridViewTextBoxColumn.HeaderText = "Doença"
        Me.DoençaDataGridViewTextBoxColumn.Name = "DoençaDataGridViewTextBoxColumn"
        Me.DoençaDataGridViewTextBoxColumn.ReadOnly = True
        Me.DoençaDataGridViewTextBoxColumn.Width = 320
        '
        'DoençaTextBox
        '
        Me.DoençaTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DoençaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuscaBindingSource, "Doença", True))
        Me.DoençaTextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoençaTextBox.Location = New System.Drawing.Point(12, 206)
        Me.DoençaTextBox.Name = "DoençaTextBox"
        Me.DoençaTextBox.ReadOnly = True
        Me.DoençaTextBox.Size = New System.Drawing.Size(368, 26)
        Me.DoençaTextBox.TabIndex = 3
        '
        'SintomasTextBox
        '
        Me.SintomasTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SintomasTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuscaBindingSource, "Sintomas", True))
        Me.SintomasTextBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SintomasTextBox.Location = New System.Drawing.Point(12, 259)
        Me.SintomasTextBox.Multiline = True
        Me.SintomasTextBox.Name = "SintomasTextBox"
        Me.SintomasTextBox.ReadOnly = True
        Me.SintomasTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SintomasTextBox.Size = New System.Drawing.Size(368, 90)
        Me.SintomasTextBox.TabIndex = 5
        '
        'ProtocoloTextBox
        '
        Me.ProtocoloTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProtocoloTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuscaBindingSource, "Protocolo", True))
        Me.ProtocoloTextBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtocoloTextBox.Location = New System.Drawing.Point(12, 373)
        Me.ProtocoloTextBox.Multiline = True
        Me.ProtocoloTextBox.Name = "ProtocoloTextBox"
        Me.ProtocoloTextBox.ReadOnly = True
        Me.ProtocoloTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ProtocoloTextBox.Size = New System.Drawing.Size(368, 90)
        Me.ProtocoloTextBox.TabIndex = 7
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(12, 473)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(199, 28)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Bloco de notas"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'WelreVelv2DataSet
        '
        Me.WelreVelv2DataSet.DataSetName = "welreVelv2DataSet"
        Me.WelreVelv2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BuscaBindingSource
        '
        Me.BuscaBindingSource.DataMember = "Busca"
        Me.BuscaBindingSource.DataSource = Me.WelreVelv2DataSet
        '
        'BuscaTableAdapter
        '
        Me.BuscaTableAdapter.ClearBeforeFill = True
        '
        'Busca_Pontos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(392, 512)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(ProtocoloLabel)
        Me.Controls.Add(Me.ProtocoloTextBox)
        Me.Controls.Add(SintomasLabel)
        Me.Controls.Add(Me.SintomasTextBox)
        Me.Controls.Add(Me.DoençaTextBox)
        Me.Controls.Add(Me.BuscaDataGridView)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label3)
        Me.Location = New System.Drawing.Point(0, 170)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Busca_Pontos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Busca"
        CType(Me.BuscaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WelreVelv2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuscaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents BuscaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DoençaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DoençaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SintomasTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProtocoloTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents WelreVelv2DataSet As ATLAS.welreVelv2DataSet
    Friend WithEvents BuscaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BuscaTableAdapter As ATLAS.welreVelv2DataSetTableAdapters.BuscaTableAdapter
End Class
