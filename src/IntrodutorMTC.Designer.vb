<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IntrodutorMTC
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
        Me.btnAtlas = New System.Windows.Forms.Button
        Me.btnSenha = New System.Windows.Forms.Button
        Me.btnEditor = New System.Windows.Forms.Button
        Me.btnAtivar = New System.Windows.Forms.Button
        Me.btnPacientes = New System.Windows.Forms.Button
        Me.btnAgenda = New System.Windows.Forms.Button
        Me.btnBusca = New System.Windows.Forms.Button
        Me.lbTrat = New System.Windows.Forms.Label
        Me.TextBoxTratamento = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'btnAtlas
        '
        Me.btnAtlas.Location = New System.Drawing.Point(292, 20)
        Me.btnAtlas.Name = "btnAtlas"
        Me.btnAtlas.Size = New System.Drawing.Size(130, 40)
        Me.btnAtlas.TabIndex = 2
        Me.btnAtlas.Text = "Atlas"
        Me.btnAtlas.UseVisualStyleBackColor = True
        '
        'btnSenha
        '
        Me.btnSenha.Location = New System.Drawing.Point(12, 70)
        Me.btnSenha.Name = "btnSenha"
        Me.btnSenha.Size = New System.Drawing.Size(130, 40)
        Me.btnSenha.TabIndex = 4
        Me.btnSenha.Text = "Alterar senha"
        Me.btnSenha.UseVisualStyleBackColor = True
        '
        'btnEditor
        '
        Me.btnEditor.Location = New System.Drawing.Point(152, 70)
        Me.btnEditor.Name = "btnEditor"
        Me.btnEditor.Size = New System.Drawing.Size(130, 40)
        Me.btnEditor.TabIndex = 5
        Me.btnEditor.Text = "Editor"
        Me.btnEditor.UseVisualStyleBackColor = True
        '
        'btnAtivar
        '
        Me.btnAtivar.Location = New System.Drawing.Point(292, 70)
        Me.btnAtivar.Name = "btnAtivar"
        Me.btnAtivar.Size = New System.Drawing.Size(130, 40)
        Me.btnAtivar.TabIndex = 6
        Me.btnAtivar.Text = "Ativar"
        Me.btnAtivar.UseVisualStyleBackColor = True
        '
        'btnPacientes
        '
        Me.btnPacientes.Location = New System.Drawing.Point(12, 20)
        Me.btnPacientes.Name = "btnPacientes"
        Me.btnPacientes.Size = New System.Drawing.Size(130, 40)
        Me.btnPacientes.TabIndex = 0
        Me.btnPacientes.Text = "Pacientes"
        Me.btnPacientes.UseVisualStyleBackColor = True
        '
        'btnAgenda
        '
        Me.btnAgenda.Location = New System.Drawing.Point(152, 20)
        Me.btnAgenda.Name = "btnAgenda"
        Me.btnAgenda.Size = New System.Drawing.Size(130, 40)
        Me.btnAgenda.TabIndex = 1
        Me.btnAgenda.Text = "Agenda"
        Me.btnAgenda.UseVisualStyleBackColor = True
        '
        'btnBusca
        '
        Me.btnBusca.Location = New System.Drawing.Point(432, 20)
        Me.btnBusca.Name = "btnBusca"
        Me.btnBusca.Size = New System.Drawing.Size(130, 40)
        Me.btnBusca.TabIndex = 3
        Me.btnBusca.Text = "Busca"
        Me.btnBusca.UseVisualStyleBackColor = True
        '
        'lbTrat
        '
        Me.lbTrat.AutoSize = True
        Me.lbTrat.Location = New System.Drawing.Point(600, 8)
        Me.lbTrat.Name = "lbTrat"
        Me.lbTrat.Size = New System.Drawing.Size(63, 13)
        Me.lbTrat.TabIndex = 20
        Me.lbTrat.Text = "Tratamento"
        Me.lbTrat.Visible = False
        '
        'TextBoxTratamento
        '
        Me.TextBoxTratamento.BackColor = System.Drawing.Color.White
        Me.TextBoxTratamento.Location = New System.Drawing.Point(600, 26)
        Me.TextBoxTratamento.Multiline = True
        Me.TextBoxTratamento.Name = "TextBoxTratamento"
        Me.TextBoxTratamento.ReadOnly = True
        Me.TextBoxTratamento.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxTratamento.Size = New System.Drawing.Size(392, 100)
        Me.TextBoxTratamento.TabIndex = 21
        Me.TextBoxTratamento.Visible = False
        '
        'IntrodutorMTC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1002, 136)
        Me.Controls.Add(Me.TextBoxTratamento)
        Me.Controls.Add(Me.lbTrat)
        Me.Controls.Add(Me.btnBusca)
        Me.Controls.Add(Me.btnAgenda)
        Me.Controls.Add(Me.btnPacientes)
        Me.Controls.Add(Me.btnAtivar)
        Me.Controls.Add(Me.btnEditor)
        Me.Controls.Add(Me.btnSenha)
        Me.Controls.Add(Me.btnAtlas)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "IntrodutorMTC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Text = "ATLAS MTC"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbTrat As System.Windows.Forms.Label
    Friend WithEvents TextBoxTratamento As System.Windows.Forms.TextBox
    Friend WithEvents btnBusca As System.Windows.Forms.Button
    Friend WithEvents btnAgenda As System.Windows.Forms.Button
    Friend WithEvents btnPacientes As System.Windows.Forms.Button
    Friend WithEvents btnAtivar As System.Windows.Forms.Button
    Friend WithEvents btnEditor As System.Windows.Forms.Button
    Friend WithEvents btnSenha As System.Windows.Forms.Button
    Friend WithEvents btnAtlas As System.Windows.Forms.Button
End Class
