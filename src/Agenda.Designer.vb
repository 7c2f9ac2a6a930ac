<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Agenda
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
        Dim DiaLabel As System.Windows.Forms.Label
        Dim SemanaLabel As System.Windows.Forms.Label
        Dim DiaLabel2 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Agenda))
        Me.SemanaLabel1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.X2330CheckBox = New System.Windows.Forms.CheckBox()
        Me.X2030CheckBox = New System.Windows.Forms.CheckBox()
        Me._07_00TextBox = New System.Windows.Forms.TextBox()
        Me._23_30TextBox = New System.Windows.Forms.TextBox()
        Me.X2300CheckBox = New System.Windows.Forms.CheckBox()
        Me.X0700CheckBox = New System.Windows.Forms.CheckBox()
        Me._20_30TextBox = New System.Windows.Forms.TextBox()
        Me._23_00TextBox = New System.Windows.Forms.TextBox()
        Me._07_30TextBox = New System.Windows.Forms.TextBox()
        Me.X2230CheckBox = New System.Windows.Forms.CheckBox()
        Me.X2000CheckBox = New System.Windows.Forms.CheckBox()
        Me._22_30TextBox = New System.Windows.Forms.TextBox()
        Me.X2200CheckBox = New System.Windows.Forms.CheckBox()
        Me._20_00TextBox = New System.Windows.Forms.TextBox()
        Me.X0730CheckBox = New System.Windows.Forms.CheckBox()
        Me._22_00TextBox = New System.Windows.Forms.TextBox()
        Me._08_00TextBox = New System.Windows.Forms.TextBox()
        Me.X2130CheckBox = New System.Windows.Forms.CheckBox()
        Me.X1930CheckBox = New System.Windows.Forms.CheckBox()
        Me._21_30TextBox = New System.Windows.Forms.TextBox()
        Me.X2100CheckBox = New System.Windows.Forms.CheckBox()
        Me.X0800CheckBox = New System.Windows.Forms.CheckBox()
        Me._21_00TextBox = New System.Windows.Forms.TextBox()
        Me._19_30TextBox = New System.Windows.Forms.TextBox()
        Me._08_30TextBox = New System.Windows.Forms.TextBox()
        Me.X1900CheckBox = New System.Windows.Forms.CheckBox()
        Me._19_00TextBox = New System.Windows.Forms.TextBox()
        Me.X0830CheckBox = New System.Windows.Forms.CheckBox()
        Me._09_00TextBox = New System.Windows.Forms.TextBox()
        Me.X1830CheckBox = New System.Windows.Forms.CheckBox()
        Me.X0900CheckBox = New System.Windows.Forms.CheckBox()
        Me._18_30TextBox = New System.Windows.Forms.TextBox()
        Me._09_30TextBox = New System.Windows.Forms.TextBox()
        Me.X1800CheckBox = New System.Windows.Forms.CheckBox()
        Me.X0930CheckBox = New System.Windows.Forms.CheckBox()
        Me._18_00TextBox = New System.Windows.Forms.TextBox()
        Me._10_00TextBox = New System.Windows.Forms.TextBox()
        Me.X1730CheckBox = New System.Windows.Forms.CheckBox()
        Me.X1000CheckBox = New System.Windows.Forms.CheckBox()
        Me._17_30TextBox = New System.Windows.Forms.TextBox()
        Me._10_30TextBox = New System.Windows.Forms.TextBox()
        Me.X1700CheckBox = New System.Windows.Forms.CheckBox()
        Me.X1030CheckBox = New System.Windows.Forms.CheckBox()
        Me._17_00TextBox = New System.Windows.Forms.TextBox()
        Me._11_00TextBox = New System.Windows.Forms.TextBox()
        Me.X1630CheckBox = New System.Windows.Forms.CheckBox()
        Me.X1100CheckBox = New System.Windows.Forms.CheckBox()
        Me._16_30TextBox = New System.Windows.Forms.TextBox()
        Me._11_30TextBox = New System.Windows.Forms.TextBox()
        Me.X1600CheckBox = New System.Windows.Forms.CheckBox()
        Me.X1130CheckBox = New System.Windows.Forms.CheckBox()
        Me._16_00TextBox = New System.Windows.Forms.TextBox()
        Me._12_00TextBox = New System.Windows.Forms.TextBox()
        Me.X1530CheckBox = New System.Windows.Forms.CheckBox()
        Me.X1200CheckBox = New System.Windows.Forms.CheckBox()
        Me._15_30TextBox = New System.Windows.Forms.TextBox()
        Me._12_30TextBox = New System.Windows.Forms.TextBox()
        Me.X1500CheckBox = New System.Windows.Forms.CheckBox()
        Me.X1230CheckBox = New System.Windows.Forms.CheckBox()
        Me._15_00TextBox = New System.Windows.Forms.TextBox()
        Me._13_00TextBox = New System.Windows.Forms.TextBox()
        Me.X1430CheckBox = New System.Windows.Forms.CheckBox()
        Me.X1300CheckBox = New System.Windows.Forms.CheckBox()
        Me._14_30TextBox = New System.Windows.Forms.TextBox()
        Me._13_30TextBox = New System.Windows.Forms.TextBox()
        Me.X1400CheckBox = New System.Windows.Forms.CheckBox()
        Me._14_00TextBox = New System.Windows.Forms.TextBox()
        Me.X1330CheckBox = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me._03_30TextBox = New System.Windows.Forms.TextBox()
        Me.X0330CheckBox = New System.Windows.Forms.CheckBox()
        Me._04_00TextBox = New System.Windows.Forms.TextBox()
        Me.X0400CheckBox = New System.Windows.Forms.CheckBox()
        Me.X0100CheckBox = New System.Windows.Forms.CheckBox()
        Me.X0630CheckBox = New System.Windows.Forms.CheckBox()
        Me.X0030CheckBox = New System.Windows.Forms.CheckBox()
        Me._06_30TextBox = New System.Windows.Forms.TextBox()
        Me.X0200CheckBox = New System.Windows.Forms.CheckBox()
        Me.X0600CheckBox = New System.Windows.Forms.CheckBox()
        Me.X0130CheckBox = New System.Windows.Forms.CheckBox()
        Me._06_00TextBox = New System.Windows.Forms.TextBox()
        Me.X0530CheckBox = New System.Windows.Forms.CheckBox()
        Me._00_30TextBox = New System.Windows.Forms.TextBox()
        Me._03_00TextBox = New System.Windows.Forms.TextBox()
        Me._05_30TextBox = New System.Windows.Forms.TextBox()
        Me.X0500CheckBox = New System.Windows.Forms.CheckBox()
        Me._01_00TextBox = New System.Windows.Forms.TextBox()
        Me.X0230CheckBox = New System.Windows.Forms.CheckBox()
        Me._05_00TextBox = New System.Windows.Forms.TextBox()
        Me._01_30TextBox = New System.Windows.Forms.TextBox()
        Me.X0430CheckBox = New System.Windows.Forms.CheckBox()
        Me._02_30TextBox = New System.Windows.Forms.TextBox()
        Me._04_30TextBox = New System.Windows.Forms.TextBox()
        Me._02_00TextBox = New System.Windows.Forms.TextBox()
        Me.X0300CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DiaLabel3 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.DiaLabel1 = New System.Windows.Forms.Label()
        Me.Solvania_CADDataSet = New ATLAS.solvania_CADDataSet()
        Me.DataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataTableAdapter = New ATLAS.solvania_CADDataSetTableAdapters.DataTableAdapter()
        Me.TableAdapterManager = New ATLAS.solvania_CADDataSetTableAdapters.TableAdapterManager()
        Me.DataBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.DataBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.SalaTableAdapter = New ATLAS.solvania_CADDataSetTableAdapters.SalaTableAdapter()
        Me.SalaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        DiaLabel = New System.Windows.Forms.Label()
        SemanaLabel = New System.Windows.Forms.Label()
        DiaLabel2 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Me.Panel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Solvania_CADDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataBindingNavigator.SuspendLayout()
        CType(Me.SalaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DiaLabel
        '
        DiaLabel.AutoSize = True
        DiaLabel.Location = New System.Drawing.Point(9, 238)
        DiaLabel.Name = "DiaLabel"
        DiaLabel.Size = New System.Drawing.Size(26, 13)
        DiaLabel.TabIndex = 5
        DiaLabel.Text = "Dia:"
        '
        'SemanaLabel
        '
        SemanaLabel.AutoSize = True
        SemanaLabel.Location = New System.Drawing.Point(9, 261)
        SemanaLabel.Name = "SemanaLabel"
        SemanaLabel.Size = New System.Drawing.Size(46, 13)
        SemanaLabel.TabIndex = 6
        SemanaLabel.Text = "Semana:"
        '
        'DiaLabel2
        '
        DiaLabel2.AutoSize = True
        DiaLabel2.Location = New System.Drawing.Point(9, 284)
        DiaLabel2.Name = "DiaLabel2"
        DiaLabel2.Size = New System.Drawing.Size(31, 13)
        DiaLabel2.TabIndex = 7
        DiaLabel2.Text = "Sala:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.ForeColor = System.Drawing.Color.White
        Label2.Location = New System.Drawing.Point(6, 7)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(148, 13)
        Label2.TabIndex = 0
        Label2.Text = "Dia com horários marcados"
        '
        'SemanaLabel1
        '
        Me.SemanaLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataBindingSource, "Semana", True))
        Me.SemanaLabel1.Location = New System.Drawing.Point(70, 261)
        Me.SemanaLabel1.Name = "SemanaLabel1"
        Me.SemanaLabel1.Size = New System.Drawing.Size(166, 20)
        Me.SemanaLabel1.TabIndex = 8
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Orange
        Me.Panel3.Controls.Add(Label2)
        Me.Panel3.Location = New System.Drawing.Point(9, 330)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(227, 28)
        Me.Panel3.TabIndex = 9
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me._23_30TextBox)
        Me.GroupBox2.Controls.Add(Me.X2330CheckBox)
        Me.GroupBox2.Controls.Add(Me._23_00TextBox)
        Me.GroupBox2.Controls.Add(Me.X2300CheckBox)
        Me.GroupBox2.Controls.Add(Me._22_30TextBox)
        Me.GroupBox2.Controls.Add(Me.X2230CheckBox)
        Me.GroupBox2.Controls.Add(Me._22_00TextBox)
        Me.GroupBox2.Controls.Add(Me.X2200CheckBox)
        Me.GroupBox2.Controls.Add(Me._21_30TextBox)
        Me.GroupBox2.Controls.Add(Me.X2130CheckBox)
        Me.GroupBox2.Controls.Add(Me._21_00TextBox)
        Me.GroupBox2.Controls.Add(Me.X2100CheckBox)
        Me.GroupBox2.Controls.Add(Me._20_30TextBox)
        Me.GroupBox2.Controls.Add(Me.X2030CheckBox)
        Me.GroupBox2.Controls.Add(Me._20_00TextBox)
        Me.GroupBox2.Controls.Add(Me.X2000CheckBox)
        Me.GroupBox2.Controls.Add(Me._19_30TextBox)
        Me.GroupBox2.Controls.Add(Me.X1930CheckBox)
        Me.GroupBox2.Controls.Add(Me._19_00TextBox)
        Me.GroupBox2.Controls.Add(Me.X1900CheckBox)
        Me.GroupBox2.Controls.Add(Me._18_30TextBox)
        Me.GroupBox2.Controls.Add(Me.X1830CheckBox)
        Me.GroupBox2.Controls.Add(Me._18_00TextBox)
        Me.GroupBox2.Controls.Add(Me.X1800CheckBox)
        Me.GroupBox2.Controls.Add(Me._17_30TextBox)
        Me.GroupBox2.Controls.Add(Me.X1730CheckBox)
        Me.GroupBox2.Controls.Add(Me._17_00TextBox)
        Me.GroupBox2.Controls.Add(Me.X1700CheckBox)
        Me.GroupBox2.Controls.Add(Me._16_30TextBox)
        Me.GroupBox2.Controls.Add(Me.X1630CheckBox)
        Me.GroupBox2.Controls.Add(Me._16_00TextBox)
        Me.GroupBox2.Controls.Add(Me.X1600CheckBox)
        Me.GroupBox2.Controls.Add(Me._15_30TextBox)
        Me.GroupBox2.Controls.Add(Me.X1530CheckBox)
        Me.GroupBox2.Controls.Add(Me._15_00TextBox)
        Me.GroupBox2.Controls.Add(Me.X1500CheckBox)
        Me.GroupBox2.Controls.Add(Me._14_30TextBox)
        Me.GroupBox2.Controls.Add(Me.X1430CheckBox)
        Me.GroupBox2.Controls.Add(Me._14_00TextBox)
        Me.GroupBox2.Controls.Add(Me.X1400CheckBox)
        Me.GroupBox2.Controls.Add(Me._13_30TextBox)
        Me.GroupBox2.Controls.Add(Me.X1330CheckBox)
        Me.GroupBox2.Controls.Add(Me._13_00TextBox)
        Me.GroupBox2.Controls.Add(Me.X1300CheckBox)
        Me.GroupBox2.Controls.Add(Me._12_30TextBox)
        Me.GroupBox2.Controls.Add(Me.X1230CheckBox)
        Me.GroupBox2.Controls.Add(Me._12_00TextBox)
        Me.GroupBox2.Controls.Add(Me.X1200CheckBox)
        Me.GroupBox2.Controls.Add(Me._11_30TextBox)
        Me.GroupBox2.Controls.Add(Me.X1130CheckBox)
        Me.GroupBox2.Controls.Add(Me._11_00TextBox)
        Me.GroupBox2.Controls.Add(Me.X1100CheckBox)
        Me.GroupBox2.Controls.Add(Me._10_30TextBox)
        Me.GroupBox2.Controls.Add(Me.X1030CheckBox)
        Me.GroupBox2.Controls.Add(Me._10_00TextBox)
        Me.GroupBox2.Controls.Add(Me.X1000CheckBox)
        Me.GroupBox2.Controls.Add(Me._09_30TextBox)
        Me.GroupBox2.Controls.Add(Me.X0930CheckBox)
        Me.GroupBox2.Controls.Add(Me._09_00TextBox)
        Me.GroupBox2.Controls.Add(Me.X0900CheckBox)
        Me.GroupBox2.Controls.Add(Me._08_30TextBox)
        Me.GroupBox2.Controls.Add(Me.X0830CheckBox)
        Me.GroupBox2.Controls.Add(Me._08_00TextBox)
        Me.GroupBox2.Controls.Add(Me.X0800CheckBox)
        Me.GroupBox2.Controls.Add(Me._07_30TextBox)
        Me.GroupBox2.Controls.Add(Me.X0730CheckBox)
        Me.GroupBox2.Controls.Add(Me._07_00TextBox)
        Me.GroupBox2.Controls.Add(Me.X0700CheckBox)
        Me.GroupBox2.Location = New System.Drawing.Point(245, 30)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(755, 535)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Horários"
        '
        'X0700CheckBox
        '
        Me.X0700CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x0700", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X0700CheckBox.Location = New System.Drawing.Point(10, 20)
        Me.X0700CheckBox.Name = "X0700CheckBox"
        Me.X0700CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X0700CheckBox.TabIndex = 0
        Me.X0700CheckBox.Text = "07:00"
        Me.X0700CheckBox.UseVisualStyleBackColor = True
        '
        '_07_00TextBox
        '
        Me._07_00TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "07:00", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._07_00TextBox.Location = New System.Drawing.Point(70, 20)
        Me._07_00TextBox.Name = "_07_00TextBox"
        Me._07_00TextBox.Size = New System.Drawing.Size(290, 20)
        Me._07_00TextBox.TabIndex = 1
        '
        'X0730CheckBox
        '
        Me.X0730CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x0730", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X0730CheckBox.Location = New System.Drawing.Point(10, 50)
        Me.X0730CheckBox.Name = "X0730CheckBox"
        Me.X0730CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X0730CheckBox.TabIndex = 2
        Me.X0730CheckBox.Text = "07:30"
        Me.X0730CheckBox.UseVisualStyleBackColor = True
        '
        '_07_30TextBox
        '
        Me._07_30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "07:30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._07_30TextBox.Location = New System.Drawing.Point(70, 50)
        Me._07_30TextBox.Name = "_07_30TextBox"
        Me._07_30TextBox.Size = New System.Drawing.Size(290, 20)
        Me._07_30TextBox.TabIndex = 3
        '
        'X0800CheckBox
        '
        Me.X0800CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x0800", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X0800CheckBox.Location = New System.Drawing.Point(10, 80)
        Me.X0800CheckBox.Name = "X0800CheckBox"
        Me.X0800CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X0800CheckBox.TabIndex = 4
        Me.X0800CheckBox.Text = "08:00"
        Me.X0800CheckBox.UseVisualStyleBackColor = True
        '
        '_08_00TextBox
        '
        Me._08_00TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "08:00", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._08_00TextBox.Location = New System.Drawing.Point(70, 80)
        Me._08_00TextBox.Name = "_08_00TextBox"
        Me._08_00TextBox.Size = New System.Drawing.Size(290, 20)
        Me._08_00TextBox.TabIndex = 5
        '
        'X0830CheckBox
        '
        Me.X0830CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x0830", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X0830CheckBox.Location = New System.Drawing.Point(10, 110)
        Me.X0830CheckBox.Name = "X0830CheckBox"
        Me.X0830CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X0830CheckBox.TabIndex = 6
        Me.X0830CheckBox.Text = "08:30"
        Me.X0830CheckBox.UseVisualStyleBackColor = True
        '
        '_08_30TextBox
        '
        Me._08_30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "08:30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._08_30TextBox.Location = New System.Drawing.Point(70, 110)
        Me._08_30TextBox.Name = "_08_30TextBox"
        Me._08_30TextBox.Size = New System.Drawing.Size(290, 20)
        Me._08_30TextBox.TabIndex = 7
        '
        'X0900CheckBox
        '
        Me.X0900CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x0900", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X0900CheckBox.Location = New System.Drawing.Point(10, 140)
        Me.X0900CheckBox.Name = "X0900CheckBox"
        Me.X0900CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X0900CheckBox.TabIndex = 8
        Me.X0900CheckBox.Text = "09:00"
        Me.X0900CheckBox.UseVisualStyleBackColor = True
        '
        '_09_00TextBox
        '
        Me._09_00TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "09:00", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._09_00TextBox.Location = New System.Drawing.Point(70, 140)
        Me._09_00TextBox.Name = "_09_00TextBox"
        Me._09_00TextBox.Size = New System.Drawing.Size(290, 20)
        Me._09_00TextBox.TabIndex = 9
        '
        'X0930CheckBox
        '
        Me.X0930CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x0930", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X0930CheckBox.Location = New System.Drawing.Point(10, 170)
        Me.X0930CheckBox.Name = "X0930CheckBox"
        Me.X0930CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X0930CheckBox.TabIndex = 10
        Me.X0930CheckBox.Text = "09:30"
        Me.X0930CheckBox.UseVisualStyleBackColor = True
        '
        '_09_30TextBox
        '
        Me._09_30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "09:30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._09_30TextBox.Location = New System.Drawing.Point(70, 170)
        Me._09_30TextBox.Name = "_09_30TextBox"
        Me._09_30TextBox.Size = New System.Drawing.Size(290, 20)
        Me._09_30TextBox.TabIndex = 11
        '
        'X1000CheckBox
        '
        Me.X1000CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x1000", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X1000CheckBox.Location = New System.Drawing.Point(10, 200)
        Me.X1000CheckBox.Name = "X1000CheckBox"
        Me.X1000CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X1000CheckBox.TabIndex = 12
        Me.X1000CheckBox.Text = "10:00"
        Me.X1000CheckBox.UseVisualStyleBackColor = True
        '
        '_10_00TextBox
        '
        Me._10_00TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "10:00", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._10_00TextBox.Location = New System.Drawing.Point(70, 200)
        Me._10_00TextBox.Name = "_10_00TextBox"
        Me._10_00TextBox.Size = New System.Drawing.Size(290, 20)
        Me._10_00TextBox.TabIndex = 13
        '
        'X1030CheckBox
        '
        Me.X1030CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x1030", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X1030CheckBox.Location = New System.Drawing.Point(10, 230)
        Me.X1030CheckBox.Name = "X1030CheckBox"
        Me.X1030CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X1030CheckBox.TabIndex = 14
        Me.X1030CheckBox.Text = "10:30"
        Me.X1030CheckBox.UseVisualStyleBackColor = True
        '
        '_10_30TextBox
        '
        Me._10_30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "10:30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._10_30TextBox.Location = New System.Drawing.Point(70, 230)
        Me._10_30TextBox.Name = "_10_30TextBox"
        Me._10_30TextBox.Size = New System.Drawing.Size(290, 20)
        Me._10_30TextBox.TabIndex = 15
        '
        'X1100CheckBox
        '
        Me.X1100CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x1100", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X1100CheckBox.Location = New System.Drawing.Point(10, 260)
        Me.X1100CheckBox.Name = "X1100CheckBox"
        Me.X1100CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X1100CheckBox.TabIndex = 16
        Me.X1100CheckBox.Text = "11:00"
        Me.X1100CheckBox.UseVisualStyleBackColor = True
        '
        '_11_00TextBox
        '
        Me._11_00TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "11:00", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._11_00TextBox.Location = New System.Drawing.Point(70, 260)
        Me._11_00TextBox.Name = "_11_00TextBox"
        Me._11_00TextBox.Size = New System.Drawing.Size(290, 20)
        Me._11_00TextBox.TabIndex = 17
        '
        'X1130CheckBox
        '
        Me.X1130CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x1130", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X1130CheckBox.Location = New System.Drawing.Point(10, 290)
        Me.X1130CheckBox.Name = "X1130CheckBox"
        Me.X1130CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X1130CheckBox.TabIndex = 18
        Me.X1130CheckBox.Text = "11:30"
        Me.X1130CheckBox.UseVisualStyleBackColor = True
        '
        '_11_30TextBox
        '
        Me._11_30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "11:30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._11_30TextBox.Location = New System.Drawing.Point(70, 290)
        Me._11_30TextBox.Name = "_11_30TextBox"
        Me._11_30TextBox.Size = New System.Drawing.Size(290, 20)
        Me._11_30TextBox.TabIndex = 19
        '
        'X1200CheckBox
        '
        Me.X1200CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x1200", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X1200CheckBox.Location = New System.Drawing.Point(10, 320)
        Me.X1200CheckBox.Name = "X1200CheckBox"
        Me.X1200CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X1200CheckBox.TabIndex = 20
        Me.X1200CheckBox.Text = "12:00"
        Me.X1200CheckBox.UseVisualStyleBackColor = True
        '
        '_12_00TextBox
        '
        Me._12_00TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "12:00", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._12_00TextBox.Location = New System.Drawing.Point(70, 320)
        Me._12_00TextBox.Name = "_12_00TextBox"
        Me._12_00TextBox.Size = New System.Drawing.Size(290, 20)
        Me._12_00TextBox.TabIndex = 21
        '
        'X1230CheckBox
        '
        Me.X1230CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x1230", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X1230CheckBox.Location = New System.Drawing.Point(10, 350)
        Me.X1230CheckBox.Name = "X1230CheckBox"
        Me.X1230CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X1230CheckBox.TabIndex = 22
        Me.X1230CheckBox.Text = "12:30"
        Me.X1230CheckBox.UseVisualStyleBackColor = True
        '
        '_12_30TextBox
        '
        Me._12_30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "12:30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._12_30TextBox.Location = New System.Drawing.Point(70, 350)
        Me._12_30TextBox.Name = "_12_30TextBox"
        Me._12_30TextBox.Size = New System.Drawing.Size(290, 20)
        Me._12_30TextBox.TabIndex = 23
        '
        'X1300CheckBox
        '
        Me.X1300CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x1300", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X1300CheckBox.Location = New System.Drawing.Point(10, 380)
        Me.X1300CheckBox.Name = "X1300CheckBox"
        Me.X1300CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X1300CheckBox.TabIndex = 24
        Me.X1300CheckBox.Text = "13:00"
        Me.X1300CheckBox.UseVisualStyleBackColor = True
        '
        '_13_00TextBox
        '
        Me._13_00TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "13:00", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._13_00TextBox.Location = New System.Drawing.Point(70, 380)
        Me._13_00TextBox.Name = "_13_00TextBox"
        Me._13_00TextBox.Size = New System.Drawing.Size(290, 20)
        Me._13_00TextBox.TabIndex = 25
        '
        'X1330CheckBox
        '
        Me.X1330CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x1330", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X1330CheckBox.Location = New System.Drawing.Point(10, 410)
        Me.X1330CheckBox.Name = "X1330CheckBox"
        Me.X1330CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X1330CheckBox.TabIndex = 26
        Me.X1330CheckBox.Text = "13:30"
        Me.X1330CheckBox.UseVisualStyleBackColor = True
        '
        '_13_30TextBox
        '
        Me._13_30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "13:30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._13_30TextBox.Location = New System.Drawing.Point(70, 410)
        Me._13_30TextBox.Name = "_13_30TextBox"
        Me._13_30TextBox.Size = New System.Drawing.Size(290, 20)
        Me._13_30TextBox.TabIndex = 27
        '
        'X1400CheckBox
        '
        Me.X1400CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x1400", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X1400CheckBox.Location = New System.Drawing.Point(10, 440)
        Me.X1400CheckBox.Name = "X1400CheckBox"
        Me.X1400CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X1400CheckBox.TabIndex = 28
        Me.X1400CheckBox.Text = "14:00"
        Me.X1400CheckBox.UseVisualStyleBackColor = True
        '
        '_14_00TextBox
        '
        Me._14_00TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "14:00", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._14_00TextBox.Location = New System.Drawing.Point(70, 440)
        Me._14_00TextBox.Name = "_14_00TextBox"
        Me._14_00TextBox.Size = New System.Drawing.Size(290, 20)
        Me._14_00TextBox.TabIndex = 29
        '
        'X1430CheckBox
        '
        Me.X1430CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x1430", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X1430CheckBox.Location = New System.Drawing.Point(10, 470)
        Me.X1430CheckBox.Name = "X1430CheckBox"
        Me.X1430CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X1430CheckBox.TabIndex = 30
        Me.X1430CheckBox.Text = "14:30"
        Me.X1430CheckBox.UseVisualStyleBackColor = True
        '
        '_14_30TextBox
        '
        Me._14_30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "14:30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._14_30TextBox.Location = New System.Drawing.Point(70, 470)
        Me._14_30TextBox.Name = "_14_30TextBox"
        Me._14_30TextBox.Size = New System.Drawing.Size(290, 20)
        Me._14_30TextBox.TabIndex = 31
        '
        'X1500CheckBox
        '
        Me.X1500CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x1500", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X1500CheckBox.Location = New System.Drawing.Point(10, 500)
        Me.X1500CheckBox.Name = "X1500CheckBox"
        Me.X1500CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X1500CheckBox.TabIndex = 32
        Me.X1500CheckBox.Text = "15:00"
        Me.X1500CheckBox.UseVisualStyleBackColor = True
        '
        '_15_00TextBox
        '
        Me._15_00TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "15:00", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._15_00TextBox.Location = New System.Drawing.Point(70, 500)
        Me._15_00TextBox.Name = "_15_00TextBox"
        Me._15_00TextBox.Size = New System.Drawing.Size(290, 20)
        Me._15_00TextBox.TabIndex = 33
        '
        'X1530CheckBox
        '
        Me.X1530CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x1530", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X1530CheckBox.Location = New System.Drawing.Point(385, 20)
        Me.X1530CheckBox.Name = "X1530CheckBox"
        Me.X1530CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X1530CheckBox.TabIndex = 34
        Me.X1530CheckBox.Text = "15:30"
        Me.X1530CheckBox.UseVisualStyleBackColor = True
        '
        '_15_30TextBox
        '
        Me._15_30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "15:30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._15_30TextBox.Location = New System.Drawing.Point(445, 20)
        Me._15_30TextBox.Name = "_15_30TextBox"
        Me._15_30TextBox.Size = New System.Drawing.Size(290, 20)
        Me._15_30TextBox.TabIndex = 35
        '
        'X1600CheckBox
        '
        Me.X1600CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x1600", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X1600CheckBox.Location = New System.Drawing.Point(385, 50)
        Me.X1600CheckBox.Name = "X1600CheckBox"
        Me.X1600CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X1600CheckBox.TabIndex = 36
        Me.X1600CheckBox.Text = "16:00"
        Me.X1600CheckBox.UseVisualStyleBackColor = True
        '
        '_16_00TextBox
        '
        Me._16_00TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "16:00", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._16_00TextBox.Location = New System.Drawing.Point(445, 50)
        Me._16_00TextBox.Name = "_16_00TextBox"
        Me._16_00TextBox.Size = New System.Drawing.Size(290, 20)
        Me._16_00TextBox.TabIndex = 37
        '
        'X1630CheckBox
        '
        Me.X1630CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x1630", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X1630CheckBox.Location = New System.Drawing.Point(385, 80)
        Me.X1630CheckBox.Name = "X1630CheckBox"
        Me.X1630CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X1630CheckBox.TabIndex = 38
        Me.X1630CheckBox.Text = "16:30"
        Me.X1630CheckBox.UseVisualStyleBackColor = True
        '
        '_16_30TextBox
        '
        Me._16_30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "16:30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._16_30TextBox.Location = New System.Drawing.Point(445, 80)
        Me._16_30TextBox.Name = "_16_30TextBox"
        Me._16_30TextBox.Size = New System.Drawing.Size(290, 20)
        Me._16_30TextBox.TabIndex = 39
        '
        'X1700CheckBox
        '
        Me.X1700CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x1700", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X1700CheckBox.Location = New System.Drawing.Point(385, 110)
        Me.X1700CheckBox.Name = "X1700CheckBox"
        Me.X1700CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X1700CheckBox.TabIndex = 40
        Me.X1700CheckBox.Text = "17:00"
        Me.X1700CheckBox.UseVisualStyleBackColor = True
        '
        '_17_00TextBox
        '
        Me._17_00TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "17:00", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._17_00TextBox.Location = New System.Drawing.Point(445, 110)
        Me._17_00TextBox.Name = "_17_00TextBox"
        Me._17_00TextBox.Size = New System.Drawing.Size(290, 20)
        Me._17_00TextBox.TabIndex = 41
        '
        'X1730CheckBox
        '
        Me.X1730CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x1730", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X1730CheckBox.Location = New System.Drawing.Point(385, 140)
        Me.X1730CheckBox.Name = "X1730CheckBox"
        Me.X1730CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X1730CheckBox.TabIndex = 42
        Me.X1730CheckBox.Text = "17:30"
        Me.X1730CheckBox.UseVisualStyleBackColor = True
        '
        '_17_30TextBox
        '
        Me._17_30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "17:30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._17_30TextBox.Location = New System.Drawing.Point(445, 140)
        Me._17_30TextBox.Name = "_17_30TextBox"
        Me._17_30TextBox.Size = New System.Drawing.Size(290, 20)
        Me._17_30TextBox.TabIndex = 43
        '
        'X1800CheckBox
        '
        Me.X1800CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x1800", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X1800CheckBox.Location = New System.Drawing.Point(385, 170)
        Me.X1800CheckBox.Name = "X1800CheckBox"
        Me.X1800CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X1800CheckBox.TabIndex = 44
        Me.X1800CheckBox.Text = "18:00"
        Me.X1800CheckBox.UseVisualStyleBackColor = True
        '
        '_18_00TextBox
        '
        Me._18_00TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "18:00", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._18_00TextBox.Location = New System.Drawing.Point(445, 170)
        Me._18_00TextBox.Name = "_18_00TextBox"
        Me._18_00TextBox.Size = New System.Drawing.Size(290, 20)
        Me._18_00TextBox.TabIndex = 45
        '
        'X1830CheckBox
        '
        Me.X1830CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x1830", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X1830CheckBox.Location = New System.Drawing.Point(385, 200)
        Me.X1830CheckBox.Name = "X1830CheckBox"
        Me.X1830CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X1830CheckBox.TabIndex = 46
        Me.X1830CheckBox.Text = "18:30"
        Me.X1830CheckBox.UseVisualStyleBackColor = True
        '
        '_18_30TextBox
        '
        Me._18_30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "18:30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._18_30TextBox.Location = New System.Drawing.Point(445, 200)
        Me._18_30TextBox.Name = "_18_30TextBox"
        Me._18_30TextBox.Size = New System.Drawing.Size(290, 20)
        Me._18_30TextBox.TabIndex = 47
        '
        'X1900CheckBox
        '
        Me.X1900CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x1900", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X1900CheckBox.Location = New System.Drawing.Point(385, 230)
        Me.X1900CheckBox.Name = "X1900CheckBox"
        Me.X1900CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X1900CheckBox.TabIndex = 48
        Me.X1900CheckBox.Text = "19:00"
        Me.X1900CheckBox.UseVisualStyleBackColor = True
        '
        '_19_00TextBox
        '
        Me._19_00TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "19:00", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._19_00TextBox.Location = New System.Drawing.Point(445, 230)
        Me._19_00TextBox.Name = "_19_00TextBox"
        Me._19_00TextBox.Size = New System.Drawing.Size(290, 20)
        Me._19_00TextBox.TabIndex = 49
        '
        'X1930CheckBox
        '
        Me.X1930CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x1930", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X1930CheckBox.Location = New System.Drawing.Point(385, 260)
        Me.X1930CheckBox.Name = "X1930CheckBox"
        Me.X1930CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X1930CheckBox.TabIndex = 50
        Me.X1930CheckBox.Text = "19:30"
        Me.X1930CheckBox.UseVisualStyleBackColor = True
        '
        '_19_30TextBox
        '
        Me._19_30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "19:30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._19_30TextBox.Location = New System.Drawing.Point(445, 260)
        Me._19_30TextBox.Name = "_19_30TextBox"
        Me._19_30TextBox.Size = New System.Drawing.Size(290, 20)
        Me._19_30TextBox.TabIndex = 51
        '
        'X2000CheckBox
        '
        Me.X2000CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x2000", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X2000CheckBox.Location = New System.Drawing.Point(385, 290)
        Me.X2000CheckBox.Name = "X2000CheckBox"
        Me.X2000CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X2000CheckBox.TabIndex = 52
        Me.X2000CheckBox.Text = "20:00"
        Me.X2000CheckBox.UseVisualStyleBackColor = True
        '
        '_20_00TextBox
        '
        Me._20_00TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "20:00", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._20_00TextBox.Location = New System.Drawing.Point(445, 290)
        Me._20_00TextBox.Name = "_20_00TextBox"
        Me._20_00TextBox.Size = New System.Drawing.Size(290, 20)
        Me._20_00TextBox.TabIndex = 53
        '
        'X2030CheckBox
        '
        Me.X2030CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x2030", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X2030CheckBox.Location = New System.Drawing.Point(385, 320)
        Me.X2030CheckBox.Name = "X2030CheckBox"
        Me.X2030CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X2030CheckBox.TabIndex = 54
        Me.X2030CheckBox.Text = "20:30"
        Me.X2030CheckBox.UseVisualStyleBackColor = True
        '
        '_20_30TextBox
        '
        Me._20_30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "20:30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._20_30TextBox.Location = New System.Drawing.Point(445, 320)
        Me._20_30TextBox.Name = "_20_30TextBox"
        Me._20_30TextBox.Size = New System.Drawing.Size(290, 20)
        Me._20_30TextBox.TabIndex = 55
        '
        'X2100CheckBox
        '
        Me.X2100CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x2100", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X2100CheckBox.Location = New System.Drawing.Point(385, 350)
        Me.X2100CheckBox.Name = "X2100CheckBox"
        Me.X2100CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X2100CheckBox.TabIndex = 56
        Me.X2100CheckBox.Text = "21:00"
        Me.X2100CheckBox.UseVisualStyleBackColor = True
        '
        '_21_00TextBox
        '
        Me._21_00TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "21:00", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._21_00TextBox.Location = New System.Drawing.Point(445, 350)
        Me._21_00TextBox.Name = "_21_00TextBox"
        Me._21_00TextBox.Size = New System.Drawing.Size(290, 20)
        Me._21_00TextBox.TabIndex = 57
        '
        'X2130CheckBox
        '
        Me.X2130CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x2130", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X2130CheckBox.Location = New System.Drawing.Point(385, 380)
        Me.X2130CheckBox.Name = "X2130CheckBox"
        Me.X2130CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X2130CheckBox.TabIndex = 58
        Me.X2130CheckBox.Text = "21:30"
        Me.X2130CheckBox.UseVisualStyleBackColor = True
        '
        '_21_30TextBox
        '
        Me._21_30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "21:30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._21_30TextBox.Location = New System.Drawing.Point(445, 380)
        Me._21_30TextBox.Name = "_21_30TextBox"
        Me._21_30TextBox.Size = New System.Drawing.Size(290, 20)
        Me._21_30TextBox.TabIndex = 59
        '
        'X2200CheckBox
        '
        Me.X2200CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x2200", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X2200CheckBox.Location = New System.Drawing.Point(385, 410)
        Me.X2200CheckBox.Name = "X2200CheckBox"
        Me.X2200CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X2200CheckBox.TabIndex = 60
        Me.X2200CheckBox.Text = "22:00"
        Me.X2200CheckBox.UseVisualStyleBackColor = True
        '
        '_22_00TextBox
        '
        Me._22_00TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "22:00", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._22_00TextBox.Location = New System.Drawing.Point(445, 410)
        Me._22_00TextBox.Name = "_22_00TextBox"
        Me._22_00TextBox.Size = New System.Drawing.Size(290, 20)
        Me._22_00TextBox.TabIndex = 61
        '
        'X2230CheckBox
        '
        Me.X2230CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x2230", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X2230CheckBox.Location = New System.Drawing.Point(385, 440)
        Me.X2230CheckBox.Name = "X2230CheckBox"
        Me.X2230CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X2230CheckBox.TabIndex = 62
        Me.X2230CheckBox.Text = "22:30"
        Me.X2230CheckBox.UseVisualStyleBackColor = True
        '
        '_22_30TextBox
        '
        Me._22_30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "22:30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._22_30TextBox.Location = New System.Drawing.Point(445, 440)
        Me._22_30TextBox.Name = "_22_30TextBox"
        Me._22_30TextBox.Size = New System.Drawing.Size(290, 20)
        Me._22_30TextBox.TabIndex = 63
        '
        'X2300CheckBox
        '
        Me.X2300CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x2300", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X2300CheckBox.Location = New System.Drawing.Point(385, 470)
        Me.X2300CheckBox.Name = "X2300CheckBox"
        Me.X2300CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X2300CheckBox.TabIndex = 64
        Me.X2300CheckBox.Text = "23:00"
        Me.X2300CheckBox.UseVisualStyleBackColor = True
        '
        '_23_00TextBox
        '
        Me._23_00TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "23:00", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._23_00TextBox.Location = New System.Drawing.Point(445, 470)
        Me._23_00TextBox.Name = "_23_00TextBox"
        Me._23_00TextBox.Size = New System.Drawing.Size(290, 20)
        Me._23_00TextBox.TabIndex = 65
        '
        'X2330CheckBox
        '
        Me.X2330CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x2330", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X2330CheckBox.Location = New System.Drawing.Point(385, 500)
        Me.X2330CheckBox.Name = "X2330CheckBox"
        Me.X2330CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X2330CheckBox.TabIndex = 66
        Me.X2330CheckBox.Text = "23:30"
        Me.X2330CheckBox.UseVisualStyleBackColor = True
        '
        '_23_30TextBox
        '
        Me._23_30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "23:30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._23_30TextBox.Location = New System.Drawing.Point(445, 500)
        Me._23_30TextBox.Name = "_23_30TextBox"
        Me._23_30TextBox.Size = New System.Drawing.Size(290, 20)
        Me._23_30TextBox.TabIndex = 67
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me._06_30TextBox)
        Me.Panel1.Controls.Add(Me.X0630CheckBox)
        Me.Panel1.Controls.Add(Me._06_00TextBox)
        Me.Panel1.Controls.Add(Me.X0600CheckBox)
        Me.Panel1.Controls.Add(Me._05_30TextBox)
        Me.Panel1.Controls.Add(Me.X0530CheckBox)
        Me.Panel1.Controls.Add(Me._05_00TextBox)
        Me.Panel1.Controls.Add(Me.X0500CheckBox)
        Me.Panel1.Controls.Add(Me._04_30TextBox)
        Me.Panel1.Controls.Add(Me.X0430CheckBox)
        Me.Panel1.Controls.Add(Me._04_00TextBox)
        Me.Panel1.Controls.Add(Me.X0400CheckBox)
        Me.Panel1.Controls.Add(Me._03_30TextBox)
        Me.Panel1.Controls.Add(Me.X0330CheckBox)
        Me.Panel1.Controls.Add(Me._03_00TextBox)
        Me.Panel1.Controls.Add(Me.X0300CheckBox)
        Me.Panel1.Controls.Add(Me._02_30TextBox)
        Me.Panel1.Controls.Add(Me.X0230CheckBox)
        Me.Panel1.Controls.Add(Me._02_00TextBox)
        Me.Panel1.Controls.Add(Me.X0200CheckBox)
        Me.Panel1.Controls.Add(Me._01_30TextBox)
        Me.Panel1.Controls.Add(Me.X0130CheckBox)
        Me.Panel1.Controls.Add(Me._01_00TextBox)
        Me.Panel1.Controls.Add(Me.X0100CheckBox)
        Me.Panel1.Controls.Add(Me._00_30TextBox)
        Me.Panel1.Controls.Add(Me.X0030CheckBox)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(221, 181)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 364)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(227, 200)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Madrugada"
        '
        'X0030CheckBox
        '
        Me.X0030CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x0030", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X0030CheckBox.Location = New System.Drawing.Point(3, 3)
        Me.X0030CheckBox.Name = "X0030CheckBox"
        Me.X0030CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X0030CheckBox.TabIndex = 0
        Me.X0030CheckBox.Text = "00:30"
        Me.X0030CheckBox.UseVisualStyleBackColor = True
        '
        '_00_30TextBox
        '
        Me._00_30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "00:30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._00_30TextBox.Location = New System.Drawing.Point(63, 3)
        Me._00_30TextBox.Name = "_00_30TextBox"
        Me._00_30TextBox.Size = New System.Drawing.Size(135, 20)
        Me._00_30TextBox.TabIndex = 1
        '
        'X0100CheckBox
        '
        Me.X0100CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x0100", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X0100CheckBox.Location = New System.Drawing.Point(3, 29)
        Me.X0100CheckBox.Name = "X0100CheckBox"
        Me.X0100CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X0100CheckBox.TabIndex = 2
        Me.X0100CheckBox.Text = "01:00"
        Me.X0100CheckBox.UseVisualStyleBackColor = True
        '
        '_01_00TextBox
        '
        Me._01_00TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "01:00", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._01_00TextBox.Location = New System.Drawing.Point(63, 29)
        Me._01_00TextBox.Name = "_01_00TextBox"
        Me._01_00TextBox.Size = New System.Drawing.Size(135, 20)
        Me._01_00TextBox.TabIndex = 3
        '
        'X0130CheckBox
        '
        Me.X0130CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x0130", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X0130CheckBox.Location = New System.Drawing.Point(3, 55)
        Me.X0130CheckBox.Name = "X0130CheckBox"
        Me.X0130CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X0130CheckBox.TabIndex = 4
        Me.X0130CheckBox.Text = "01:30"
        Me.X0130CheckBox.UseVisualStyleBackColor = True
        '
        '_01_30TextBox
        '
        Me._01_30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "01:30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._01_30TextBox.Location = New System.Drawing.Point(63, 55)
        Me._01_30TextBox.Name = "_01_30TextBox"
        Me._01_30TextBox.Size = New System.Drawing.Size(135, 20)
        Me._01_30TextBox.TabIndex = 5
        '
        'X0200CheckBox
        '
        Me.X0200CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x0200", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X0200CheckBox.Location = New System.Drawing.Point(3, 81)
        Me.X0200CheckBox.Name = "X0200CheckBox"
        Me.X0200CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X0200CheckBox.TabIndex = 6
        Me.X0200CheckBox.Text = "02:00"
        Me.X0200CheckBox.UseVisualStyleBackColor = True
        '
        '_02_00TextBox
        '
        Me._02_00TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "02:00", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._02_00TextBox.Location = New System.Drawing.Point(63, 81)
        Me._02_00TextBox.Name = "_02_00TextBox"
        Me._02_00TextBox.Size = New System.Drawing.Size(135, 20)
        Me._02_00TextBox.TabIndex = 7
        '
        'X0230CheckBox
        '
        Me.X0230CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x0230", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X0230CheckBox.Location = New System.Drawing.Point(3, 107)
        Me.X0230CheckBox.Name = "X0230CheckBox"
        Me.X0230CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X0230CheckBox.TabIndex = 8
        Me.X0230CheckBox.Text = "02:30"
        Me.X0230CheckBox.UseVisualStyleBackColor = True
        '
        '_02_30TextBox
        '
        Me._02_30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "02:30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._02_30TextBox.Location = New System.Drawing.Point(63, 107)
        Me._02_30TextBox.Name = "_02_30TextBox"
        Me._02_30TextBox.Size = New System.Drawing.Size(135, 20)
        Me._02_30TextBox.TabIndex = 9
        '
        'X0300CheckBox
        '
        Me.X0300CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x0300", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X0300CheckBox.Location = New System.Drawing.Point(3, 133)
        Me.X0300CheckBox.Name = "X0300CheckBox"
        Me.X0300CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X0300CheckBox.TabIndex = 10
        Me.X0300CheckBox.Text = "03:00"
        Me.X0300CheckBox.UseVisualStyleBackColor = True
        '
        '_03_00TextBox
        '
        Me._03_00TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "03:00", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._03_00TextBox.Location = New System.Drawing.Point(63, 133)
        Me._03_00TextBox.Name = "_03_00TextBox"
        Me._03_00TextBox.Size = New System.Drawing.Size(135, 20)
        Me._03_00TextBox.TabIndex = 11
        '
        'X0330CheckBox
        '
        Me.X0330CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x0330", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X0330CheckBox.Location = New System.Drawing.Point(3, 159)
        Me.X0330CheckBox.Name = "X0330CheckBox"
        Me.X0330CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X0330CheckBox.TabIndex = 12
        Me.X0330CheckBox.Text = "03:30"
        Me.X0330CheckBox.UseVisualStyleBackColor = True
        '
        '_03_30TextBox
        '
        Me._03_30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "03:30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._03_30TextBox.Location = New System.Drawing.Point(63, 159)
        Me._03_30TextBox.Name = "_03_30TextBox"
        Me._03_30TextBox.Size = New System.Drawing.Size(135, 20)
        Me._03_30TextBox.TabIndex = 13
        '
        'X0400CheckBox
        '
        Me.X0400CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x0400", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X0400CheckBox.Location = New System.Drawing.Point(3, 185)
        Me.X0400CheckBox.Name = "X0400CheckBox"
        Me.X0400CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X0400CheckBox.TabIndex = 14
        Me.X0400CheckBox.Text = "04:00"
        Me.X0400CheckBox.UseVisualStyleBackColor = True
        '
        '_04_00TextBox
        '
        Me._04_00TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "04:00", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._04_00TextBox.Location = New System.Drawing.Point(63, 185)
        Me._04_00TextBox.Name = "_04_00TextBox"
        Me._04_00TextBox.Size = New System.Drawing.Size(135, 20)
        Me._04_00TextBox.TabIndex = 15
        '
        'X0430CheckBox
        '
        Me.X0430CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x0430", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X0430CheckBox.Location = New System.Drawing.Point(3, 211)
        Me.X0430CheckBox.Name = "X0430CheckBox"
        Me.X0430CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X0430CheckBox.TabIndex = 16
        Me.X0430CheckBox.Text = "04:30"
        Me.X0430CheckBox.UseVisualStyleBackColor = True
        '
        '_04_30TextBox
        '
        Me._04_30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "04:30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._04_30TextBox.Location = New System.Drawing.Point(63, 211)
        Me._04_30TextBox.Name = "_04_30TextBox"
        Me._04_30TextBox.Size = New System.Drawing.Size(135, 20)
        Me._04_30TextBox.TabIndex = 17
        '
        'X0500CheckBox
        '
        Me.X0500CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x0500", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X0500CheckBox.Location = New System.Drawing.Point(3, 237)
        Me.X0500CheckBox.Name = "X0500CheckBox"
        Me.X0500CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X0500CheckBox.TabIndex = 18
        Me.X0500CheckBox.Text = "05:00"
        Me.X0500CheckBox.UseVisualStyleBackColor = True
        '
        '_05_00TextBox
        '
        Me._05_00TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "05:00", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._05_00TextBox.Location = New System.Drawing.Point(63, 237)
        Me._05_00TextBox.Name = "_05_00TextBox"
        Me._05_00TextBox.Size = New System.Drawing.Size(135, 20)
        Me._05_00TextBox.TabIndex = 19
        '
        'X0530CheckBox
        '
        Me.X0530CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x0530", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X0530CheckBox.Location = New System.Drawing.Point(3, 263)
        Me.X0530CheckBox.Name = "X0530CheckBox"
        Me.X0530CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X0530CheckBox.TabIndex = 20
        Me.X0530CheckBox.Text = "05:30"
        Me.X0530CheckBox.UseVisualStyleBackColor = True
        '
        '_05_30TextBox
        '
        Me._05_30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "05:30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._05_30TextBox.Location = New System.Drawing.Point(63, 263)
        Me._05_30TextBox.Name = "_05_30TextBox"
        Me._05_30TextBox.Size = New System.Drawing.Size(135, 20)
        Me._05_30TextBox.TabIndex = 21
        '
        'X0600CheckBox
        '
        Me.X0600CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x0600", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X0600CheckBox.Location = New System.Drawing.Point(3, 289)
        Me.X0600CheckBox.Name = "X0600CheckBox"
        Me.X0600CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X0600CheckBox.TabIndex = 22
        Me.X0600CheckBox.Text = "06:00"
        Me.X0600CheckBox.UseVisualStyleBackColor = True
        '
        '_06_00TextBox
        '
        Me._06_00TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "06:00", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._06_00TextBox.Location = New System.Drawing.Point(63, 289)
        Me._06_00TextBox.Name = "_06_00TextBox"
        Me._06_00TextBox.Size = New System.Drawing.Size(135, 20)
        Me._06_00TextBox.TabIndex = 23
        '
        'X0630CheckBox
        '
        Me.X0630CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalaBindingSource, "x0630", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.X0630CheckBox.Location = New System.Drawing.Point(3, 315)
        Me.X0630CheckBox.Name = "X0630CheckBox"
        Me.X0630CheckBox.Size = New System.Drawing.Size(58, 20)
        Me.X0630CheckBox.TabIndex = 24
        Me.X0630CheckBox.Text = "06:30"
        Me.X0630CheckBox.UseVisualStyleBackColor = True
        '
        '_06_30TextBox
        '
        Me._06_30TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "06:30", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me._06_30TextBox.Location = New System.Drawing.Point(63, 315)
        Me._06_30TextBox.Name = "_06_30TextBox"
        Me._06_30TextBox.Size = New System.Drawing.Size(135, 20)
        Me._06_30TextBox.TabIndex = 25
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 205)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(227, 26)
        Me.Label1.TabIndex = 10
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DiaLabel3
        '
        Me.DiaLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalaBindingSource, "Dia", True))
        Me.DiaLabel3.Location = New System.Drawing.Point(70, 284)
        Me.DiaLabel3.Name = "DiaLabel3"
        Me.DiaLabel3.Size = New System.Drawing.Size(166, 20)
        Me.DiaLabel3.TabIndex = 11
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(9, 307)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(156, 17)
        Me.CheckBox1.TabIndex = 2
        Me.CheckBox1.Text = "Madrugada (00:30 - 06:30)"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthCalendar1.Location = New System.Drawing.Point(9, 34)
        Me.MonthCalendar1.MaxSelectionCount = 1
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 1
        '
        'DiaLabel1
        '
        Me.DiaLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataBindingSource, "Dia", True))
        Me.DiaLabel1.Location = New System.Drawing.Point(70, 238)
        Me.DiaLabel1.Name = "DiaLabel1"
        Me.DiaLabel1.Size = New System.Drawing.Size(166, 20)
        Me.DiaLabel1.TabIndex = 12
        '
        'Solvania_CADDataSet
        '
        Me.Solvania_CADDataSet.DataSetName = "solvania_CADDataSet"
        Me.Solvania_CADDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataBindingSource
        '
        Me.DataBindingSource.DataMember = "Data"
        Me.DataBindingSource.DataSource = Me.Solvania_CADDataSet
        '
        'DataTableAdapter
        '
        Me.DataTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AtendimentosTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.DataTableAdapter = Me.DataTableAdapter
        Me.TableAdapterManager.PacientesTableAdapter = Nothing
        Me.TableAdapterManager.SalaTableAdapter = Me.SalaTableAdapter
        Me.TableAdapterManager.UpdateOrder = ATLAS.solvania_CADDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DataBindingNavigator
        '
        Me.DataBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.DataBindingNavigator.BindingSource = Me.DataBindingSource
        Me.DataBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.DataBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.DataBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.DataBindingNavigatorSaveItem})
        Me.DataBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.DataBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.DataBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.DataBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.DataBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.DataBindingNavigator.Name = "DataBindingNavigator"
        Me.DataBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.DataBindingNavigator.Size = New System.Drawing.Size(1008, 25)
        Me.DataBindingNavigator.TabIndex = 0
        Me.DataBindingNavigator.Text = "BindingNavigator1"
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
        'DataBindingNavigatorSaveItem
        '
        Me.DataBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DataBindingNavigatorSaveItem.Image = CType(resources.GetObject("DataBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.DataBindingNavigatorSaveItem.Name = "DataBindingNavigatorSaveItem"
        Me.DataBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.DataBindingNavigatorSaveItem.Text = "Save Data"
        '
        'SalaTableAdapter
        '
        Me.SalaTableAdapter.ClearBeforeFill = True
        '
        'SalaBindingSource
        '
        Me.SalaBindingSource.DataSource = Me.DataBindingSource
        Me.SalaBindingSource.DataMember = "DataSala"
        '
        'Agenda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1008, 571)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.DiaLabel3)
        Me.Controls.Add(DiaLabel2)
        Me.Controls.Add(Me.SemanaLabel1)
        Me.Controls.Add(SemanaLabel)
        Me.Controls.Add(Me.DiaLabel1)
        Me.Controls.Add(DiaLabel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MonthCalendar1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.DataBindingNavigator)
        Me.Location = New System.Drawing.Point(0, 170)
        Me.MaximizeBox = False
        Me.Name = "Agenda"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Agenda"
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Solvania_CADDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataBindingNavigator.ResumeLayout(False)
        Me.DataBindingNavigator.PerformLayout()
        CType(Me.SalaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents SemanaLabel1 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents X2330CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents X2030CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _07_00TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _23_30TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X2300CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents X0700CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _20_30TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _23_00TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _07_30TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X2230CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents X2000CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _22_30TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X2200CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _20_00TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X0730CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _22_00TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _08_00TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X2130CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents X1930CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _21_30TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X2100CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents X0800CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _21_00TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _19_30TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _08_30TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X1900CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _19_00TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X0830CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _09_00TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X1830CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents X0900CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _18_30TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _09_30TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X1800CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents X0930CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _18_00TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _10_00TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X1730CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents X1000CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _17_30TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _10_30TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X1700CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents X1030CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _17_00TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _11_00TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X1630CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents X1100CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _16_30TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _11_30TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X1600CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents X1130CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _16_00TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _12_00TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X1530CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents X1200CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _15_30TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _12_30TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X1500CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents X1230CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _15_00TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _13_00TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X1430CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents X1300CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _14_30TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _13_30TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X1400CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _14_00TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X1330CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents _03_30TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X0330CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _04_00TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X0400CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents X0100CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents X0630CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents X0030CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _06_30TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X0200CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents X0600CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents X0130CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _06_00TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X0530CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _00_30TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _03_00TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _05_30TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X0500CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _01_00TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X0230CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _05_00TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _01_30TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X0430CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _02_30TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _04_30TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _02_00TextBox As System.Windows.Forms.TextBox
    Friend WithEvents X0300CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DiaLabel3 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents DiaLabel1 As System.Windows.Forms.Label
    Friend WithEvents Solvania_CADDataSet As ATLAS.solvania_CADDataSet
    Friend WithEvents DataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTableAdapter As ATLAS.solvania_CADDataSetTableAdapters.DataTableAdapter
    Friend WithEvents TableAdapterManager As ATLAS.solvania_CADDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DataBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents DataBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents SalaTableAdapter As ATLAS.solvania_CADDataSetTableAdapters.SalaTableAdapter
    Friend WithEvents DataDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SalaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn6 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn7 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn8 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn9 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn10 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn11 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn12 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn13 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn14 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn15 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn16 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn17 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn18 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn19 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn20 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn21 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn22 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn23 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn24 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn25 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn26 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn27 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn28 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn29 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn30 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn31 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn32 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn33 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn34 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn35 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn36 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn37 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn38 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn39 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn40 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn41 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn42 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn43 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn44 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn45 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn46 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn47 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn48 As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
