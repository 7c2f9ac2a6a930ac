<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UsuarioSenha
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
        Dim NomeUsuarioLabel As System.Windows.Forms.Label
        Dim DTILabel As System.Windows.Forms.Label
        Dim DTH1Label As System.Windows.Forms.Label
        Dim S5Label As System.Windows.Forms.Label
        Dim S4Label As System.Windows.Forms.Label
        Dim S3Label As System.Windows.Forms.Label
        Dim S1Label As System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BtCancelReg = New System.Windows.Forms.Button()
        Me.BtRegSenha = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.NomeUsuarioTextBox = New System.Windows.Forms.TextBox()
        Me.UsuarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._ATLAS_MTC_SDataSet = New ATLAS._ATLAS_MTC_SDataSet()
        Me.UsuarioTableAdapter = New ATLAS._ATLAS_MTC_SDataSetTableAdapters.UsuarioTableAdapter()
        Me.TableAdapterManager = New ATLAS._ATLAS_MTC_SDataSetTableAdapters.TableAdapterManager()
        Me.DTILabel1 = New System.Windows.Forms.Label()
        Me.DTH1Label1 = New System.Windows.Forms.Label()
        Me.S5Label1 = New System.Windows.Forms.Label()
        Me.S4Label1 = New System.Windows.Forms.Label()
        Me.S3Label1 = New System.Windows.Forms.Label()
        Me.S1Label1 = New System.Windows.Forms.Label()
        NomeUsuarioLabel = New System.Windows.Forms.Label()
        DTILabel = New System.Windows.Forms.Label()
        DTH1Label = New System.Windows.Forms.Label()
        S5Label = New System.Windows.Forms.Label()
        S4Label = New System.Windows.Forms.Label()
        S3Label = New System.Windows.Forms.Label()
        S1Label = New System.Windows.Forms.Label()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuarioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._ATLAS_MTC_SDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NomeUsuarioLabel
        '
        NomeUsuarioLabel.AutoSize = True
        NomeUsuarioLabel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NomeUsuarioLabel.Location = New System.Drawing.Point(218, 46)
        NomeUsuarioLabel.Name = "NomeUsuarioLabel"
        NomeUsuarioLabel.Size = New System.Drawing.Size(47, 19)
        NomeUsuarioLabel.TabIndex = 42
        NomeUsuarioLabel.Text = "Nome"
        '
        'DTILabel
        '
        DTILabel.AutoSize = True
        DTILabel.ForeColor = System.Drawing.Color.White
        DTILabel.Location = New System.Drawing.Point(12, 297)
        DTILabel.Name = "DTILabel"
        DTILabel.Size = New System.Drawing.Size(28, 13)
        DTILabel.TabIndex = 50
        DTILabel.Text = "DTI:"
        '
        'DTH1Label
        '
        DTH1Label.AutoSize = True
        DTH1Label.ForeColor = System.Drawing.Color.White
        DTH1Label.Location = New System.Drawing.Point(12, 310)
        DTH1Label.Name = "DTH1Label"
        DTH1Label.Size = New System.Drawing.Size(39, 13)
        DTH1Label.TabIndex = 51
        DTH1Label.Text = "DTH1:"
        '
        'S5Label
        '
        S5Label.AutoSize = True
        S5Label.ForeColor = System.Drawing.Color.White
        S5Label.Location = New System.Drawing.Point(17, 329)
        S5Label.Name = "S5Label"
        S5Label.Size = New System.Drawing.Size(23, 13)
        S5Label.TabIndex = 52
        S5Label.Text = "S5:"
        '
        'S4Label
        '
        S4Label.AutoSize = True
        S4Label.ForeColor = System.Drawing.Color.White
        S4Label.Location = New System.Drawing.Point(17, 342)
        S4Label.Name = "S4Label"
        S4Label.Size = New System.Drawing.Size(23, 13)
        S4Label.TabIndex = 53
        S4Label.Text = "S4:"
        '
        'S3Label
        '
        S3Label.AutoSize = True
        S3Label.ForeColor = System.Drawing.Color.White
        S3Label.Location = New System.Drawing.Point(181, 297)
        S3Label.Name = "S3Label"
        S3Label.Size = New System.Drawing.Size(23, 13)
        S3Label.TabIndex = 54
        S3Label.Text = "S3:"
        '
        'S1Label
        '
        S1Label.AutoSize = True
        S1Label.ForeColor = System.Drawing.Color.White
        S1Label.Location = New System.Drawing.Point(181, 310)
        S1Label.Name = "S1Label"
        S1Label.Size = New System.Drawing.Size(23, 13)
        S1Label.TabIndex = 55
        S1Label.Text = "S1:"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources._00_UsuarioSenha
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(203, 194)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 41
        Me.PictureBox2.TabStop = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(254, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(307, 24)
        Me.Label3.TabIndex = 50
        Me.Label3.Text = "CADASTRO de USUÁRIO e SENHA"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtCancelReg
        '
        Me.BtCancelReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtCancelReg.Location = New System.Drawing.Point(501, 144)
        Me.BtCancelReg.Name = "BtCancelReg"
        Me.BtCancelReg.Size = New System.Drawing.Size(80, 32)
        Me.BtCancelReg.TabIndex = 49
        Me.BtCancelReg.Text = "Sair"
        Me.BtCancelReg.UseVisualStyleBackColor = True
        '
        'BtRegSenha
        '
        Me.BtRegSenha.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtRegSenha.Location = New System.Drawing.Point(397, 144)
        Me.BtRegSenha.Name = "BtRegSenha"
        Me.BtRegSenha.Size = New System.Drawing.Size(80, 32)
        Me.BtRegSenha.TabIndex = 48
        Me.BtRegSenha.Text = "Registrar"
        Me.BtRegSenha.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(265, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 19)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "Confirma Senha"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(325, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 19)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "Senha"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(397, 112)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(184, 20)
        Me.TextBox2.TabIndex = 45
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(397, 80)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(184, 20)
        Me.TextBox1.TabIndex = 44
        '
        'NomeUsuarioTextBox
        '
        Me.NomeUsuarioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuarioBindingSource, "NomeUsuario", True))
        Me.NomeUsuarioTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomeUsuarioTextBox.Location = New System.Drawing.Point(271, 46)
        Me.NomeUsuarioTextBox.Name = "NomeUsuarioTextBox"
        Me.NomeUsuarioTextBox.Size = New System.Drawing.Size(312, 22)
        Me.NomeUsuarioTextBox.TabIndex = 43
        '
        'UsuarioBindingSource
        '
        Me.UsuarioBindingSource.DataMember = "Usuario"
        Me.UsuarioBindingSource.DataSource = Me._ATLAS_MTC_SDataSet
        '
        '_ATLAS_MTC_SDataSet
        '
        Me._ATLAS_MTC_SDataSet.DataSetName = "_ATLAS_MTC_SDataSet"
        Me._ATLAS_MTC_SDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UsuarioTableAdapter
        '
        Me.UsuarioTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = ATLAS._ATLAS_MTC_SDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UsuarioTableAdapter = Me.UsuarioTableAdapter
        '
        'DTILabel1
        '
        Me.DTILabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuarioBindingSource, "DTI", True))
        Me.DTILabel1.ForeColor = System.Drawing.Color.White
        Me.DTILabel1.Location = New System.Drawing.Point(46, 297)
        Me.DTILabel1.Name = "DTILabel1"
        Me.DTILabel1.Size = New System.Drawing.Size(10, 10)
        Me.DTILabel1.TabIndex = 51
        Me.DTILabel1.Text = "Label4"
        '
        'DTH1Label1
        '
        Me.DTH1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuarioBindingSource, "DTH1", True))
        Me.DTH1Label1.ForeColor = System.Drawing.Color.White
        Me.DTH1Label1.Location = New System.Drawing.Point(57, 310)
        Me.DTH1Label1.Name = "DTH1Label1"
        Me.DTH1Label1.Size = New System.Drawing.Size(10, 10)
        Me.DTH1Label1.TabIndex = 52
        Me.DTH1Label1.Text = "Label4"
        '
        'S5Label1
        '
        Me.S5Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuarioBindingSource, "S5", True))
        Me.S5Label1.ForeColor = System.Drawing.Color.White
        Me.S5Label1.Location = New System.Drawing.Point(46, 329)
        Me.S5Label1.Name = "S5Label1"
        Me.S5Label1.Size = New System.Drawing.Size(10, 10)
        Me.S5Label1.TabIndex = 53
        Me.S5Label1.Text = "Label4"
        '
        'S4Label1
        '
        Me.S4Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuarioBindingSource, "S4", True))
        Me.S4Label1.ForeColor = System.Drawing.Color.White
        Me.S4Label1.Location = New System.Drawing.Point(46, 342)
        Me.S4Label1.Name = "S4Label1"
        Me.S4Label1.Size = New System.Drawing.Size(10, 10)
        Me.S4Label1.TabIndex = 54
        Me.S4Label1.Text = "Label4"
        '
        'S3Label1
        '
        Me.S3Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuarioBindingSource, "S3", True))
        Me.S3Label1.ForeColor = System.Drawing.Color.White
        Me.S3Label1.Location = New System.Drawing.Point(210, 297)
        Me.S3Label1.Name = "S3Label1"
        Me.S3Label1.Size = New System.Drawing.Size(10, 10)
        Me.S3Label1.TabIndex = 55
        Me.S3Label1.Text = "Label4"
        '
        'S1Label1
        '
        Me.S1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuarioBindingSource, "S1", True))
        Me.S1Label1.ForeColor = System.Drawing.Color.White
        Me.S1Label1.Location = New System.Drawing.Point(210, 310)
        Me.S1Label1.Name = "S1Label1"
        Me.S1Label1.Size = New System.Drawing.Size(10, 10)
        Me.S1Label1.TabIndex = 56
        Me.S1Label1.Text = "Label4"
        '
        'UsuarioSenha
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(603, 194)
        Me.ControlBox = False
        Me.Controls.Add(S1Label)
        Me.Controls.Add(Me.S1Label1)
        Me.Controls.Add(S3Label)
        Me.Controls.Add(Me.S3Label1)
        Me.Controls.Add(S4Label)
        Me.Controls.Add(Me.S4Label1)
        Me.Controls.Add(S5Label)
        Me.Controls.Add(Me.S5Label1)
        Me.Controls.Add(DTH1Label)
        Me.Controls.Add(Me.DTH1Label1)
        Me.Controls.Add(DTILabel)
        Me.Controls.Add(Me.DTILabel1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BtCancelReg)
        Me.Controls.Add(Me.BtRegSenha)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(NomeUsuarioLabel)
        Me.Controls.Add(Me.NomeUsuarioTextBox)
        Me.Controls.Add(Me.PictureBox2)
        Me.Name = "UsuarioSenha"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UsuarioSenha"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._ATLAS_MTC_SDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BtCancelReg As System.Windows.Forms.Button
    Friend WithEvents BtRegSenha As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NomeUsuarioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _ATLAS_MTC_SDataSet As ATLAS._ATLAS_MTC_SDataSet
    Friend WithEvents UsuarioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsuarioTableAdapter As ATLAS._ATLAS_MTC_SDataSetTableAdapters.UsuarioTableAdapter
    Friend WithEvents TableAdapterManager As ATLAS._ATLAS_MTC_SDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DTILabel1 As System.Windows.Forms.Label
    Friend WithEvents DTH1Label1 As System.Windows.Forms.Label
    Friend WithEvents S5Label1 As System.Windows.Forms.Label
    Friend WithEvents S4Label1 As System.Windows.Forms.Label
    Friend WithEvents S3Label1 As System.Windows.Forms.Label
    Friend WithEvents S1Label1 As System.Windows.Forms.Label
End Class
