<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Paciente
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim OBS_CadastroLabel As System.Windows.Forms.Label
        Dim CEPLabel As System.Windows.Forms.Label
        Dim BairroLabel As System.Windows.Forms.Label
        Dim CPFLabel As System.Windows.Forms.Label
        Dim RGLabel As System.Windows.Forms.Label
        Dim NASCLabel1 As System.Windows.Forms.Label
        Dim E_MAILLabel As System.Windows.Forms.Label
        Dim CELLabel As System.Windows.Forms.Label
        Dim FAXLabel As System.Windows.Forms.Label
        Dim TELLabel As System.Windows.Forms.Label
        Dim ESTADOLabel As System.Windows.Forms.Label
        Dim CIDADELabel As System.Windows.Forms.Label
        Dim ENDLabel As System.Windows.Forms.Label
        Dim NOMELabel As System.Windows.Forms.Label
        Dim IDADELabel As System.Windows.Forms.Label
        Dim PROFLabel As System.Windows.Forms.Label
        Dim OcupaLabel As System.Windows.Forms.Label
        Dim _5ª_QUEIXALabel As System.Windows.Forms.Label
        Dim _4ª_QUEIXALabel As System.Windows.Forms.Label
        Dim _3ª_QUEIXALabel As System.Windows.Forms.Label
        Dim _2ª_QUEIXALabel As System.Windows.Forms.Label
        Dim _1ª_QUEIXALabel As System.Windows.Forms.Label
        Dim ATIV_FÍSICALabel As System.Windows.Forms.Label
        Dim DROGASLabel As System.Windows.Forms.Label
        Dim ETILISMOLabel As System.Windows.Forms.Label
        Dim TABAGISMOLabel As System.Windows.Forms.Label
        Dim DEPRESSÃOLabel As System.Windows.Forms.Label
        Dim ANSIEDADELabel As System.Windows.Forms.Label
        Dim ESTRESSELabel As System.Windows.Forms.Label
        Dim TENSÃOLabel As System.Windows.Forms.Label
        Dim FREQUÊNCIALabel As System.Windows.Forms.Label
        Dim FATOR_MELHORALabel As System.Windows.Forms.Label
        Dim FATOR_PIORALabel As System.Windows.Forms.Label
        Dim CARACTERÍSTICA_DORLabel As System.Windows.Forms.Label
        Dim IRRADIAÇÕESLabel As System.Windows.Forms.Label
        Dim LOCALIZAÇÃOLabel As System.Windows.Forms.Label
        Dim HISTÓRICOLabel As System.Windows.Forms.Label
        Dim ACOMP_MÉDICOLabel As System.Windows.Forms.Label
        Dim DOENÇAS___FAMILIARESLabel As System.Windows.Forms.Label
        Dim Imagem_de_EXAMES_03Label As System.Windows.Forms.Label
        Dim Imagem_de_EXAMES_02Label As System.Windows.Forms.Label
        Dim Imagem_de_EXAMESLabel As System.Windows.Forms.Label
        Dim EXAMES_REALIZADOSLabel As System.Windows.Forms.Label
        Dim TRAT___MED_ATUALLabel As System.Windows.Forms.Label
        Dim TRAT___MED_ANTERIORLabel As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim SintomaHojeLabel As System.Windows.Forms.Label
        Dim Tratamento_ArticularLabel As System.Windows.Forms.Label
        Dim EVALabel As System.Windows.Forms.Label
        Dim OBSLabel As System.Windows.Forms.Label
        Dim EvoluçãoLabel As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Paciente))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.AddPACIENTE = New System.Windows.Forms.Button()
        Me.DelPACIENTE = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.FotoPictureBox = New System.Windows.Forms.PictureBox()
        Me.btnIniciar = New System.Windows.Forms.Button()
        Me.btnParar = New System.Windows.Forms.Button()
        Me.btnCaptura = New System.Windows.Forms.Button()
        Me.btnApagar = New System.Windows.Forms.Button()
        Me.PacientesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Solvania_CADDataSet = New ATLAS.solvania_CADDataSet()
        Me.NascimentoTextBox = New System.Windows.Forms.TextBox()
        Me.OBS_CadastroTextBox = New System.Windows.Forms.TextBox()
        Me.BairroTextBox = New System.Windows.Forms.TextBox()
        Me.RGTextBox = New System.Windows.Forms.TextBox()
        Me.E_MAILTextBox = New System.Windows.Forms.TextBox()
        Me.CELTextBox = New System.Windows.Forms.TextBox()
        Me.FAXTextBox = New System.Windows.Forms.TextBox()
        Me.TELTextBox = New System.Windows.Forms.TextBox()
        Me.ESTADOTextBox = New System.Windows.Forms.TextBox()
        Me.CIDADETextBox = New System.Windows.Forms.TextBox()
        Me.ENDTextBox = New System.Windows.Forms.TextBox()
        Me.NOMETextBox = New System.Windows.Forms.TextBox()
        Me.IDADETextBox = New System.Windows.Forms.TextBox()
        Me.PROFTextBox = New System.Windows.Forms.TextBox()
        Me.DATALabel2 = New System.Windows.Forms.Label()
        Me.NASCMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.CEPMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.CPFMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.QUEIXA4TextBox = New System.Windows.Forms.TextBox()
        Me.QUEIXA3TextBox = New System.Windows.Forms.TextBox()
        Me.QUEIXA2TextBox = New System.Windows.Forms.TextBox()
        Me.QUEIXA1TextBox = New System.Windows.Forms.TextBox()
        Me.OcupaTextBox = New System.Windows.Forms.TextBox()
        Me.Obs_DepressTextBox = New System.Windows.Forms.TextBox()
        Me.Obs_AnsiedTextBox = New System.Windows.Forms.TextBox()
        Me.Obs_EstresTextBox = New System.Windows.Forms.TextBox()
        Me.Obs_tensãoTextBox = New System.Windows.Forms.TextBox()
        Me.Obs_DrogaTextBox = New System.Windows.Forms.TextBox()
        Me.Obs_EtilTextBox = New System.Windows.Forms.TextBox()
        Me.Obs_TabagTextBox = New System.Windows.Forms.TextBox()
        Me._5ª_QUEIXATextBox = New System.Windows.Forms.TextBox()
        Me.ATIV_FÍSICATextBox = New System.Windows.Forms.TextBox()
        Me.DROGASCheckBox = New System.Windows.Forms.CheckBox()
        Me.ETILISMOCheckBox = New System.Windows.Forms.CheckBox()
        Me.TABAGISMOCheckBox = New System.Windows.Forms.CheckBox()
        Me.DEPRESSÃOCheckBox = New System.Windows.Forms.CheckBox()
        Me.ANSIEDADECheckBox = New System.Windows.Forms.CheckBox()
        Me.ESTRESSECheckBox = New System.Windows.Forms.CheckBox()
        Me.TENSÃOCheckBox = New System.Windows.Forms.CheckBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.FREQUÊNCIATextBox = New System.Windows.Forms.TextBox()
        Me.FATOR_MELHORATextBox = New System.Windows.Forms.TextBox()
        Me.FATOR_PIORATextBox = New System.Windows.Forms.TextBox()
        Me.CARACTERÍSTICA_DORTextBox = New System.Windows.Forms.TextBox()
        Me.IRRADIAÇÕESTextBox = New System.Windows.Forms.TextBox()
        Me.LOCALIZAÇÃOTextBox = New System.Windows.Forms.TextBox()
        Me.HISTÓRICOTextBox = New System.Windows.Forms.TextBox()
        Me.ACOMP_MÉDICOTextBox = New System.Windows.Forms.TextBox()
        Me.DOENÇAS___FAMILIARESTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.ImagemExame_03_coment_TextBox = New System.Windows.Forms.TextBox()
        Me.ImagemExame_02_coment_TextBox = New System.Windows.Forms.TextBox()
        Me.ImagemExame_01_coment_TextBox = New System.Windows.Forms.TextBox()
        Me.EXAMES_REALIZADOSTextBox = New System.Windows.Forms.TextBox()
        Me.TRAT___MED_ATUALTextBox = New System.Windows.Forms.TextBox()
        Me.TRAT___MED_ANTERIORTextBox = New System.Windows.Forms.TextBox()
        Me.Imagem_de_EXAMES_03PictureBox = New System.Windows.Forms.PictureBox()
        Me.Imagem_de_EXAMES_02PictureBox = New System.Windows.Forms.PictureBox()
        Me.Imagem_de_EXAMESPictureBox = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.DelATENDIMENTO = New System.Windows.Forms.Button()
        Me.AtendimentosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.CopyToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PasteToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.AtendimentosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Data_atendimentoLabel2 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.SintomaHojeTextBox = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TratRalizadoTextBox = New System.Windows.Forms.TextBox()
        Me.EVATextBox = New System.Windows.Forms.TextBox()
        Me.EvoluçãoTextBox = New System.Windows.Forms.TextBox()
        Me.OBSTextBox = New System.Windows.Forms.TextBox()
        Me.AtendimentosDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataAtendimentoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBoxBUSCA = New System.Windows.Forms.TextBox()
        Me.PacientesTableAdapter = New ATLAS.solvania_CADDataSetTableAdapters.PacientesTableAdapter()
        Me.TableAdapterManager = New ATLAS.solvania_CADDataSetTableAdapters.TableAdapterManager()
        Me.AtendimentosTableAdapter = New ATLAS.solvania_CADDataSetTableAdapters.AtendimentosTableAdapter()
        Me.PacientesDataGridView = New System.Windows.Forms.DataGridView()
        Me.NOMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        OBS_CadastroLabel = New System.Windows.Forms.Label()
        CEPLabel = New System.Windows.Forms.Label()
        BairroLabel = New System.Windows.Forms.Label()
        CPFLabel = New System.Windows.Forms.Label()
        RGLabel = New System.Windows.Forms.Label()
        NASCLabel1 = New System.Windows.Forms.Label()
        E_MAILLabel = New System.Windows.Forms.Label()
        CELLabel = New System.Windows.Forms.Label()
        FAXLabel = New System.Windows.Forms.Label()
        TELLabel = New System.Windows.Forms.Label()
        ESTADOLabel = New System.Windows.Forms.Label()
        CIDADELabel = New System.Windows.Forms.Label()
        ENDLabel = New System.Windows.Forms.Label()
        NOMELabel = New System.Windows.Forms.Label()
        IDADELabel = New System.Windows.Forms.Label()
        PROFLabel = New System.Windows.Forms.Label()
        OcupaLabel = New System.Windows.Forms.Label()
        _5ª_QUEIXALabel = New System.Windows.Forms.Label()
        _4ª_QUEIXALabel = New System.Windows.Forms.Label()
        _3ª_QUEIXALabel = New System.Windows.Forms.Label()
        _2ª_QUEIXALabel = New System.Windows.Forms.Label()
        _1ª_QUEIXALabel = New System.Windows.Forms.Label()
        ATIV_FÍSICALabel = New System.Windows.Forms.Label()
        DROGASLabel = New System.Windows.Forms.Label()
        ETILISMOLabel = New System.Windows.Forms.Label()
        TABAGISMOLabel = New System.Windows.Forms.Label()
        DEPRESSÃOLabel = New System.Windows.Forms.Label()
        ANSIEDADELabel = New System.Windows.Forms.Label()
        ESTRESSELabel = New System.Windows.Forms.Label()
        TENSÃOLabel = New System.Windows.Forms.Label()
        FREQUÊNCIALabel = New System.Windows.Forms.Label()
        FATOR_MELHORALabel = New System.Windows.Forms.Label()
        FATOR_PIORALabel = New System.Windows.Forms.Label()
        CARACTERÍSTICA_DORLabel = New System.Windows.Forms.Label()
        IRRADIAÇÕESLabel = New System.Windows.Forms.Label()
        LOCALIZAÇÃOLabel = New System.Windows.Forms.Label()
        HISTÓRICOLabel = New System.Windows.Forms.Label()
        ACOMP_MÉDICOLabel = New System.Windows.Forms.Label()
        DOENÇAS___FAMILIARESLabel = New System.Windows.Forms.Label()
        Imagem_de_EXAMES_03Label = New System.Windows.Forms.Label()
        Imagem_de_EXAMES_02Label = New System.Windows.Forms.Label()
        Imagem_de_EXAMESLabel = New System.Windows.Forms.Label()
        EXAMES_REALIZADOSLabel = New System.Windows.Forms.Label()
        TRAT___MED_ATUALLabel = New System.Windows.Forms.Label()
        TRAT___MED_ANTERIORLabel = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        SintomaHojeLabel = New System.Windows.Forms.Label()
        Tratamento_ArticularLabel = New System.Windows.Forms.Label()
        EVALabel = New System.Windows.Forms.Label()
        OBSLabel = New System.Windows.Forms.Label()
        EvoluçãoLabel = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.FotoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PacientesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Solvania_CADDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.Imagem_de_EXAMES_03PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Imagem_de_EXAMES_02PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Imagem_de_EXAMESPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.AtendimentosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AtendimentosBindingNavigator.SuspendLayout()
        CType(Me.AtendimentosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AtendimentosDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PacientesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'OBS_CadastroLabel
        OBS_CadastroLabel.AutoSize = True
        OBS_CadastroLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        OBS_CadastroLabel.ForeColor = System.Drawing.Color.Navy
        OBS_CadastroLabel.Location = New System.Drawing.Point(43, 382)
        OBS_CadastroLabel.Name = "OBS_CadastroLabel"
        OBS_CadastroLabel.Size = New System.Drawing.Size(35, 15)
        OBS_CadastroLabel.TabIndex = 50
        OBS_CadastroLabel.Text = "OBS"
        'CEPLabel
        CEPLabel.AutoSize = True
        CEPLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CEPLabel.ForeColor = System.Drawing.Color.Navy
        CEPLabel.Location = New System.Drawing.Point(461, 221)
        CEPLabel.Name = "CEPLabel"
        CEPLabel.Size = New System.Drawing.Size(34, 15)
        CEPLabel.TabIndex = 46
        CEPLabel.Text = "CEP"
        'BairroLabel
        BairroLabel.AutoSize = True
        BairroLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BairroLabel.ForeColor = System.Drawing.Color.Navy
        BairroLabel.Location = New System.Drawing.Point(45, 221)
        BairroLabel.Name = "BairroLabel"
        BairroLabel.Size = New System.Drawing.Size(58, 15)
        BairroLabel.TabIndex = 45
        BairroLabel.Text = "BAIRRO"
        'CPFLabel
        CPFLabel.AutoSize = True
        CPFLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CPFLabel.ForeColor = System.Drawing.Color.Navy
        CPFLabel.Location = New System.Drawing.Point(428, 317)
        CPFLabel.Name = "CPFLabel"
        CPFLabel.Size = New System.Drawing.Size(33, 15)
        CPFLabel.TabIndex = 44
        CPFLabel.Text = "CPF"
        'RGLabel
        RGLabel.AutoSize = True
        RGLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RGLabel.ForeColor = System.Drawing.Color.Navy
        RGLabel.Location = New System.Drawing.Point(300, 317)
        RGLabel.Name = "RGLabel"
        RGLabel.Size = New System.Drawing.Size(27, 15)
        RGLabel.TabIndex = 43
        RGLabel.Text = "RG"
        'NASCLabel1
        NASCLabel1.AutoSize = True
        NASCLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NASCLabel1.ForeColor = System.Drawing.Color.Navy
        NASCLabel1.Location = New System.Drawing.Point(45, 125)
        NASCLabel1.Name = "NASCLabel1"
        NASCLabel1.Size = New System.Drawing.Size(43, 15)
        NASCLabel1.TabIndex = 39
        NASCLabel1.Text = "NASC"
        'E_MAILLabel
        E_MAILLabel.AutoSize = True
        E_MAILLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        E_MAILLabel.ForeColor = System.Drawing.Color.Navy
        E_MAILLabel.Location = New System.Drawing.Point(44, 317)
        E_MAILLabel.Name = "E_MAILLabel"
        E_MAILLabel.Size = New System.Drawing.Size(53, 15)
        E_MAILLabel.TabIndex = 38
        E_MAILLabel.Text = "E-MAIL"
        'CELLabel
        CELLabel.AutoSize = True
        CELLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CELLabel.ForeColor = System.Drawing.Color.Navy
        CELLabel.Location = New System.Drawing.Point(305, 269)
        CELLabel.Name = "CELLabel"
        CELLabel.Size = New System.Drawing.Size(33, 15)
        CELLabel.TabIndex = 37
        CELLabel.Text = "CEL"
        'FAXLabel
        FAXLabel.AutoSize = True
        FAXLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FAXLabel.ForeColor = System.Drawing.Color.Navy
        FAXLabel.Location = New System.Drawing.Point(176, 269)
        FAXLabel.Name = "FAXLabel"
        FAXLabel.Size = New System.Drawing.Size(32, 15)
        FAXLabel.TabIndex = 36
        FAXLabel.Text = "FAX"
        'TELLabel
        TELLabel.AutoSize = True
        TELLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TELLabel.ForeColor = System.Drawing.Color.Navy
        TELLabel.Location = New System.Drawing.Point(45, 269)
        TELLabel.Name = "TELLabel"
        TELLabel.Size = New System.Drawing.Size(32, 15)
        TELLabel.TabIndex = 35
        TELLabel.Text = "TEL"
        'ESTADOLabel
        ESTADOLabel.AutoSize = True
        ESTADOLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ESTADOLabel.ForeColor = System.Drawing.Color.Navy
        ESTADOLabel.Location = New System.Drawing.Point(417, 221)
        ESTADOLabel.Name = "ESTADOLabel"
        ESTADOLabel.Size = New System.Drawing.Size(25, 15)
        ESTADOLabel.TabIndex = 34
        ESTADOLabel.Text = "UF"
        'CIDADELabel
        CIDADELabel.AutoSize = True
        CIDADELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CIDADELabel.ForeColor = System.Drawing.Color.Navy
        CIDADELabel.Location = New System.Drawing.Point(249, 221)
        CIDADELabel.Name = "CIDADELabel"
        CIDADELabel.Size = New System.Drawing.Size(57, 15)
        CIDADELabel.TabIndex = 33
        CIDADELabel.Text = "CIDADE"
        'ENDLabel
        ENDLabel.AutoSize = True
        ENDLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ENDLabel.ForeColor = System.Drawing.Color.Navy
        ENDLabel.Location = New System.Drawing.Point(45, 173)
        ENDLabel.Name = "ENDLabel"
        ENDLabel.Size = New System.Drawing.Size(36, 15)
        ENDLabel.TabIndex = 32
        ENDLabel.Text = "END"
        'NOMELabel
        NOMELabel.AutoSize = True
        NOMELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NOMELabel.ForeColor = System.Drawing.Color.Navy
        NOMELabel.Location = New System.Drawing.Point(44, 77)
        NOMELabel.Name = "NOMELabel"
        NOMELabel.Size = New System.Drawing.Size(48, 15)
        NOMELabel.TabIndex = 3
        NOMELabel.Text = "NOME"
        'IDADELabel
        IDADELabel.AutoSize = True
        IDADELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        IDADELabel.ForeColor = System.Drawing.Color.Navy
        IDADELabel.Location = New System.Drawing.Point(126, 125)
        IDADELabel.Name = "IDADELabel"
        IDADELabel.Size = New System.Drawing.Size(48, 15)
        IDADELabel.TabIndex = 5
        IDADELabel.Text = "IDADE"
        'PROFLabel
        PROFLabel.AutoSize = True
        PROFLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PROFLabel.ForeColor = System.Drawing.Color.Navy
        PROFLabel.Location = New System.Drawing.Point(300, 125)
        PROFLabel.Name = "PROFLabel"
        PROFLabel.Size = New System.Drawing.Size(84, 15)
        PROFLabel.TabIndex = 9
        PROFLabel.Text = "PROFISSÃO"
        'OcupaLabel
        OcupaLabel.AutoSize = True
        OcupaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        OcupaLabel.ForeColor = System.Drawing.Color.Navy
        OcupaLabel.Location = New System.Drawing.Point(65, 186)
        OcupaLabel.Name = "OcupaLabel"
        OcupaLabel.Size = New System.Drawing.Size(80, 15)
        OcupaLabel.TabIndex = 33
        OcupaLabel.Text = "OCUPAÇÃO"
        '_5ª_QUEIXALabel
        _5ª_QUEIXALabel.AutoSize = True
        _5ª_QUEIXALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _5ª_QUEIXALabel.ForeColor = System.Drawing.Color.Navy
        _5ª_QUEIXALabel.Location = New System.Drawing.Point(63, 152)
        _5ª_QUEIXALabel.Name = "_5ª_QUEIXALabel"
        _5ª_QUEIXALabel.Size = New System.Drawing.Size(74, 15)
        _5ª_QUEIXALabel.TabIndex = 26
        _5ª_QUEIXALabel.Text = "5ª QUEIXA"
        '_4ª_QUEIXALabel
        _4ª_QUEIXALabel.AutoSize = True
        _4ª_QUEIXALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _4ª_QUEIXALabel.ForeColor = System.Drawing.Color.Navy
        _4ª_QUEIXALabel.Location = New System.Drawing.Point(63, 123)
        _4ª_QUEIXALabel.Name = "_4ª_QUEIXALabel"
        _4ª_QUEIXALabel.Size = New System.Drawing.Size(74, 15)
        _4ª_QUEIXALabel.TabIndex = 24
        _4ª_QUEIXALabel.Text = "4ª QUEIXA"
        '_3ª_QUEIXALabel
        _3ª_QUEIXALabel.AutoSize = True
        _3ª_QUEIXALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _3ª_QUEIXALabel.ForeColor = System.Drawing.Color.Navy
        _3ª_QUEIXALabel.Location = New System.Drawing.Point(63, 94)
        _3ª_QUEIXALabel.Name = "_3ª_QUEIXALabel"
        _3ª_QUEIXALabel.Size = New System.Drawing.Size(74, 15)
        _3ª_QUEIXALabel.TabIndex = 22
        _3ª_QUEIXALabel.Text = "3ª QUEIXA"
        '_2ª_QUEIXALabel
        _2ª_QUEIXALabel.AutoSize = True
        _2ª_QUEIXALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _2ª_QUEIXALabel.ForeColor = System.Drawing.Color.Navy
        _2ª_QUEIXALabel.Location = New System.Drawing.Point(63, 65)
        _2ª_QUEIXALabel.Name = "_2ª_QUEIXALabel"
        _2ª_QUEIXALabel.Size = New System.Drawing.Size(74, 15)
        _2ª_QUEIXALabel.TabIndex = 20
        _2ª_QUEIXALabel.Text = "2ª QUEIXA"
        '_1ª_QUEIXALabel
        _1ª_QUEIXALabel.AutoSize = True
        _1ª_QUEIXALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _1ª_QUEIXALabel.ForeColor = System.Drawing.Color.Navy
        _1ª_QUEIXALabel.Location = New System.Drawing.Point(63, 37)
        _1ª_QUEIXALabel.Name = "_1ª_QUEIXALabel"
        _1ª_QUEIXALabel.Size = New System.Drawing.Size(74, 15)
        _1ª_QUEIXALabel.TabIndex = 18
        _1ª_QUEIXALabel.Text = "1ª QUEIXA"
        'ATIV_FÍSICALabel
        ATIV_FÍSICALabel.AutoSize = True
        ATIV_FÍSICALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ATIV_FÍSICALabel.ForeColor = System.Drawing.Color.Navy
        ATIV_FÍSICALabel.Location = New System.Drawing.Point(67, 274)
        ATIV_FÍSICALabel.Name = "ATIV_FÍSICALabel"
        ATIV_FÍSICALabel.Size = New System.Drawing.Size(126, 15)
        ATIV_FÍSICALabel.TabIndex = 16
        ATIV_FÍSICALabel.Text = "ATIVIDADE  FÍSICA"
        'DROGASLabel
        DROGASLabel.AutoSize = True
        DROGASLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DROGASLabel.ForeColor = System.Drawing.Color.Navy
        DROGASLabel.Location = New System.Drawing.Point(440, 413)
        DROGASLabel.Name = "DROGASLabel"
        DROGASLabel.Size = New System.Drawing.Size(64, 15)
        DROGASLabel.TabIndex = 12
        DROGASLabel.Text = "DROGAS"
        'ETILISMOLabel
        ETILISMOLabel.AutoSize = True
        ETILISMOLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ETILISMOLabel.ForeColor = System.Drawing.Color.Navy
        ETILISMOLabel.Location = New System.Drawing.Point(433, 386)
        ETILISMOLabel.Name = "ETILISMOLabel"
        ETILISMOLabel.Size = New System.Drawing.Size(71, 15)
        ETILISMOLabel.TabIndex = 10
        ETILISMOLabel.Text = "ETILISMO"
        'TABAGISMOLabel
        TABAGISMOLabel.AutoSize = True
        TABAGISMOLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TABAGISMOLabel.ForeColor = System.Drawing.Color.Navy
        TABAGISMOLabel.Location = New System.Drawing.Point(419, 358)
        TABAGISMOLabel.Name = "TABAGISMOLabel"
        TABAGISMOLabel.Size = New System.Drawing.Size(85, 15)
        TABAGISMOLabel.TabIndex = 8
        TABAGISMOLabel.Text = "TABAGISMO"
        'DEPRESSÃOLabel
        DEPRESSÃOLabel.AutoSize = True
        DEPRESSÃOLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DEPRESSÃOLabel.ForeColor = System.Drawing.Color.Navy
        DEPRESSÃOLabel.Location = New System.Drawing.Point(66, 437)
        DEPRESSÃOLabel.Name = "DEPRESSÃOLabel"
        DEPRESSÃOLabel.Size = New System.Drawing.Size(90, 15)
        DEPRESSÃOLabel.TabIndex = 6
        DEPRESSÃOLabel.Text = "DEPRESSÃO"
        'ANSIEDADELabel
        ANSIEDADELabel.AutoSize = True
        ANSIEDADELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ANSIEDADELabel.ForeColor = System.Drawing.Color.Navy
        ANSIEDADELabel.Location = New System.Drawing.Point(73, 411)
        ANSIEDADELabel.Name = "ANSIEDADELabel"
        ANSIEDADELabel.Size = New System.Drawing.Size(84, 15)
        ANSIEDADELabel.TabIndex = 4
        ANSIEDADELabel.Text = "ANSIEDADE"
        'ESTRESSELabel
        ESTRESSELabel.AutoSize = True
        ESTRESSELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ESTRESSELabel.ForeColor = System.Drawing.Color.Navy
        ESTRESSELabel.Location = New System.Drawing.Point(79, 385)
        ESTRESSELabel.Name = "ESTRESSELabel"
        ESTRESSELabel.Size = New System.Drawing.Size(79, 15)
        ESTRESSELabel.TabIndex = 2
        ESTRESSELabel.Text = "ESTRESSE"
        'TENSÃOLabel
        TENSÃOLabel.AutoSize = True
        TENSÃOLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TENSÃOLabel.ForeColor = System.Drawing.Color.Navy
        TENSÃOLabel.Location = New System.Drawing.Point(99, 357)
        TENSÃOLabel.Name = "TENSÃOLabel"
        TENSÃOLabel.Size = New System.Drawing.Size(61, 15)
        TENSÃOLabel.TabIndex = 0
        TENSÃOLabel.Text = "TENSÃO"
        'FREQUÊNCIALabel
        FREQUÊNCIALabel.AutoSize = True
        FREQUÊNCIALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FREQUÊNCIALabel.ForeColor = System.Drawing.Color.Navy
        FREQUÊNCIALabel.Location = New System.Drawing.Point(384, 241)
        FREQUÊNCIALabel.Name = "FREQUÊNCIALabel"
        FREQUÊNCIALabel.Size = New System.Drawing.Size(94, 15)
        FREQUÊNCIALabel.TabIndex = 23
        FREQUÊNCIALabel.Text = "FREQUÊNCIA"
        'FATOR_MELHORALabel
        FATOR_MELHORALabel.AutoSize = True
        FATOR_MELHORALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FATOR_MELHORALabel.ForeColor = System.Drawing.Color.Navy
        FATOR_MELHORALabel.Location = New System.Drawing.Point(386, 285)
        FATOR_MELHORALabel.Name = "FATOR_MELHORALabel"
        FATOR_MELHORALabel.Size = New System.Drawing.Size(122, 15)
        FATOR_MELHORALabel.TabIndex = 22
        FATOR_MELHORALabel.Text = "FATOR MELHORA"
        'FATOR_PIORALabel
        FATOR_PIORALabel.AutoSize = True
        FATOR_PIORALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FATOR_PIORALabel.ForeColor = System.Drawing.Color.Navy
        FATOR_PIORALabel.Location = New System.Drawing.Point(58, 286)
        FATOR_PIORALabel.Name = "FATOR_PIORALabel"
        FATOR_PIORALabel.Size = New System.Drawing.Size(96, 15)
        FATOR_PIORALabel.TabIndex = 21
        FATOR_PIORALabel.Text = "FATOR PIORA"
        'CARACTERÍSTICA_DORLabel
        CARACTERÍSTICA_DORLabel.AutoSize = True
        CARACTERÍSTICA_DORLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CARACTERÍSTICA_DORLabel.ForeColor = System.Drawing.Color.Navy
        CARACTERÍSTICA_DORLabel.Location = New System.Drawing.Point(59, 242)
        CARACTERÍSTICA_DORLabel.Name = "CARACTERÍSTICA_DORLabel"
        CARACTERÍSTICA_DORLabel.Size = New System.Drawing.Size(154, 15)
        CARACTERÍSTICA_DORLabel.TabIndex = 20
        CARACTERÍSTICA_DORLabel.Text = "CARACTERÍSTICA DOR"
        'IRRADIAÇÕESLabel
        IRRADIAÇÕESLabel.AutoSize = True
        IRRADIAÇÕESLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        IRRADIAÇÕESLabel.ForeColor = System.Drawing.Color.Navy
        IRRADIAÇÕESLabel.Location = New System.Drawing.Point(59, 330)
        IRRADIAÇÕESLabel.Name = "IRRADIAÇÕESLabel"
        IRRADIAÇÕESLabel.Size = New System.Drawing.Size(35, 15)
        IRRADIAÇÕESLabel.TabIndex = 18
        IRRADIAÇÕESLabel.Text = "OBS"
        'LOCALIZAÇÃOLabel
        LOCALIZAÇÃOLabel.AutoSize = True
        LOCALIZAÇÃOLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LOCALIZAÇÃOLabel.ForeColor = System.Drawing.Color.Navy
        LOCALIZAÇÃOLabel.Location = New System.Drawing.Point(59, 199)
        LOCALIZAÇÃOLabel.Name = "LOCALIZAÇÃOLabel"
        LOCALIZAÇÃOLabel.Size = New System.Drawing.Size(131, 15)
        LOCALIZAÇÃOLabel.TabIndex = 16
        LOCALIZAÇÃOLabel.Text = "LOCALIZAÇÃO DOR"
        'HISTÓRICOLabel
        HISTÓRICOLabel.AutoSize = True
        HISTÓRICOLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HISTÓRICOLabel.ForeColor = System.Drawing.Color.Navy
        HISTÓRICOLabel.Location = New System.Drawing.Point(59, 14)
        HISTÓRICOLabel.Name = "HISTÓRICOLabel"
        HISTÓRICOLabel.Size = New System.Drawing.Size(81, 15)
        HISTÓRICOLabel.TabIndex = 14
        HISTÓRICOLabel.Text = "HISTÓRICO"
        'ACOMP_MÉDICOLabel
        ACOMP_MÉDICOLabel.AutoSize = True
        ACOMP_MÉDICOLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ACOMP_MÉDICOLabel.ForeColor = System.Drawing.Color.Navy
        ACOMP_MÉDICOLabel.Location = New System.Drawing.Point(60, 93)
        ACOMP_MÉDICOLabel.Name = "ACOMP_MÉDICOLabel"
        ACOMP_MÉDICOLabel.Size = New System.Drawing.Size(113, 15)
        ACOMP_MÉDICOLabel.TabIndex = 12
        ACOMP_MÉDICOLabel.Text = "ACOMP MÉDICO"
        'DOENÇAS___FAMILIARESLabel
        DOENÇAS___FAMILIARESLabel.AutoSize = True
        DOENÇAS___FAMILIARESLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DOENÇAS___FAMILIARESLabel.ForeColor = System.Drawing.Color.Navy
        DOENÇAS___FAMILIARESLabel.Location = New System.Drawing.Point(60, 158)
        DOENÇAS___FAMILIARESLabel.Name = "DOENÇAS___FAMILIARESLabel"
        DOENÇAS___FAMILIARESLabel.Size = New System.Drawing.Size(164, 15)
        DOENÇAS___FAMILIARESLabel.TabIndex = 10
        DOENÇAS___FAMILIARESLabel.Text = "DOENÇAS / FAMILIARES"
        'Imagem_de_EXAMES_03Label
        Imagem_de_EXAMES_03Label.AutoSize = True
        Imagem_de_EXAMES_03Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Imagem_de_EXAMES_03Label.ForeColor = System.Drawing.Color.Navy
        Imagem_de_EXAMES_03Label.Location = New System.Drawing.Point(547, 166)
        Imagem_de_EXAMES_03Label.Name = "Imagem_de_EXAMES_03Label"
        Imagem_de_EXAMES_03Label.Size = New System.Drawing.Size(75, 15)
        Imagem_de_EXAMES_03Label.TabIndex = 10
        Imagem_de_EXAMES_03Label.Text = "EXAME - 3"
        'Imagem_de_EXAMES_02Label
        Imagem_de_EXAMES_02Label.AutoSize = True
        Imagem_de_EXAMES_02Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Imagem_de_EXAMES_02Label.ForeColor = System.Drawing.Color.Navy
        Imagem_de_EXAMES_02Label.Location = New System.Drawing.Point(330, 166)
        Imagem_de_EXAMES_02Label.Name = "Imagem_de_EXAMES_02Label"
        Imagem_de_EXAMES_02Label.Size = New System.Drawing.Size(75, 15)
        Imagem_de_EXAMES_02Label.TabIndex = 8
        Imagem_de_EXAMES_02Label.Text = "EXAME - 2"
        'Imagem_de_EXAMESLabel
        Imagem_de_EXAMESLabel.AutoSize = True
        Imagem_de_EXAMESLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Imagem_de_EXAMESLabel.ForeColor = System.Drawing.Color.Navy
        Imagem_de_EXAMESLabel.Location = New System.Drawing.Point(108, 167)
        Imagem_de_EXAMESLabel.Name = "Imagem_de_EXAMESLabel"
        Imagem_de_EXAMESLabel.Size = New System.Drawing.Size(75, 15)
        Imagem_de_EXAMESLabel.TabIndex = 7
        Imagem_de_EXAMESLabel.Text = "EXAME - 1"
        'EXAMES_REALIZADOSLabel
        EXAMES_REALIZADOSLabel.AutoSize = True
        EXAMES_REALIZADOSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EXAMES_REALIZADOSLabel.ForeColor = System.Drawing.Color.Navy
        EXAMES_REALIZADOSLabel.Location = New System.Drawing.Point(60, 400)
        EXAMES_REALIZADOSLabel.Name = "EXAMES_REALIZADOSLabel"
        EXAMES_REALIZADOSLabel.Size = New System.Drawing.Size(35, 15)
        EXAMES_REALIZADOSLabel.TabIndex = 6
        EXAMES_REALIZADOSLabel.Text = "OBS"
        'TRAT___MED_ATUALLabel
        TRAT___MED_ATUALLabel.AutoSize = True
        TRAT___MED_ATUALLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TRAT___MED_ATUALLabel.ForeColor = System.Drawing.Color.Navy
        TRAT___MED_ATUALLabel.Location = New System.Drawing.Point(61, 95)
        TRAT___MED_ATUALLabel.Name = "TRAT___MED_ATUALLabel"
        TRAT___MED_ATUALLabel.Size = New System.Drawing.Size(130, 15)
        TRAT___MED_ATUALLabel.TabIndex = 4
        TRAT___MED_ATUALLabel.Text = "TRAT / MED ATUAL"
        'TRAT___MED_ANTERIORLabel
        TRAT___MED_ANTERIORLabel.AutoSize = True
        TRAT___MED_ANTERIORLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TRAT___MED_ANTERIORLabel.ForeColor = System.Drawing.Color.Navy
        TRAT___MED_ANTERIORLabel.Location = New System.Drawing.Point(60, 32)
        TRAT___MED_ANTERIORLabel.Name = "TRAT___MED_ANTERIORLabel"
        TRAT___MED_ANTERIORLabel.Size = New System.Drawing.Size(157, 15)
        TRAT___MED_ANTERIORLabel.TabIndex = 2
        TRAT___MED_ANTERIORLabel.Text = "TRAT / MED ANTERIOR"
        'Label7
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.ForeColor = System.Drawing.Color.Navy
        Label7.Location = New System.Drawing.Point(13, 348)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(106, 15)
        Label7.TabIndex = 85
        Label7.Text = "Diag. Ocidental"
        'Label5
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.ForeColor = System.Drawing.Color.Navy
        Label5.Location = New System.Drawing.Point(13, 317)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(74, 15)
        Label5.TabIndex = 80
        Label5.Text = "Diag. MTC"
        'Label4
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.Color.Navy
        Label4.Location = New System.Drawing.Point(13, 286)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(43, 15)
        Label4.TabIndex = 79
        Label4.Text = "Pulso"
        'Label3
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.ForeColor = System.Drawing.Color.Navy
        Label3.Location = New System.Drawing.Point(13, 255)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(51, 15)
        Label3.TabIndex = 78
        Label3.Text = "Língua"
        'SintomaHojeLabel
        SintomaHojeLabel.AutoSize = True
        SintomaHojeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SintomaHojeLabel.ForeColor = System.Drawing.Color.Navy
        SintomaHojeLabel.Location = New System.Drawing.Point(263, 78)
        SintomaHojeLabel.Name = "SintomaHojeLabel"
        SintomaHojeLabel.Size = New System.Drawing.Size(121, 15)
        SintomaHojeLabel.TabIndex = 66
        SintomaHojeLabel.Text = "Sintomas de Hoje"
        'Tratamento_ArticularLabel
        Tratamento_ArticularLabel.AutoSize = True
        Tratamento_ArticularLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tratamento_ArticularLabel.ForeColor = System.Drawing.Color.Navy
        Tratamento_ArticularLabel.Location = New System.Drawing.Point(12, 395)
        Tratamento_ArticularLabel.Name = "Tratamento_ArticularLabel"
        Tratamento_ArticularLabel.Size = New System.Drawing.Size(80, 15)
        Tratamento_ArticularLabel.TabIndex = 30
        Tratamento_ArticularLabel.Text = "Tratamento"
        'EVALabel
        EVALabel.AutoSize = True
        EVALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EVALabel.ForeColor = System.Drawing.Color.Navy
        EVALabel.Location = New System.Drawing.Point(413, 78)
        EVALabel.Name = "EVALabel"
        EVALabel.Size = New System.Drawing.Size(32, 15)
        EVALabel.TabIndex = 15
        EVALabel.Text = "EVA"
        'OBSLabel
        OBSLabel.AutoSize = True
        OBSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        OBSLabel.ForeColor = System.Drawing.Color.Navy
        OBSLabel.Location = New System.Drawing.Point(263, 399)
        OBSLabel.Name = "OBSLabel"
        OBSLabel.Size = New System.Drawing.Size(35, 15)
        OBSLabel.TabIndex = 21
        OBSLabel.Text = "OBS"
        'EvoluçãoLabel
        EvoluçãoLabel.AutoSize = True
        EvoluçãoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EvoluçãoLabel.ForeColor = System.Drawing.Color.Navy
        EvoluçãoLabel.Location = New System.Drawing.Point(13, 78)
        EvoluçãoLabel.Name = "EvoluçãoLabel"
        EvoluçãoLabel.Size = New System.Drawing.Size(65, 15)
        EvoluçãoLabel.TabIndex = 19
        EvoluçãoLabel.Text = "Evolução"
        'Label17
        Label17.AutoSize = True
        Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.ForeColor = System.Drawing.Color.Navy
        Label17.Location = New System.Drawing.Point(608, 77)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(43, 15)
        Label17.TabIndex = 80
        Label17.Text = "FOTO"
        'Label1
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "NOME", True))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(314, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(600, 35)
        Me.Label1.TabIndex = 273
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'RadioButton1
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.Navy
        Me.RadioButton1.Location = New System.Drawing.Point(12, 14)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(62, 19)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.Text = "NOME"
        Me.RadioButton1.UseVisualStyleBackColor = True
        'RadioButton2
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.Color.Navy
        Me.RadioButton2.Location = New System.Drawing.Point(90, 14)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(75, 19)
        Me.RadioButton2.TabIndex = 2
        Me.RadioButton2.Text = "DOENÇA"
        Me.RadioButton2.UseVisualStyleBackColor = True
        'Button21
        Me.Button21.BackColor = System.Drawing.Color.Yellow
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.Black
        Me.Button21.Location = New System.Drawing.Point(202, 10)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(60, 25)
        Me.Button21.TabIndex = 3
        Me.Button21.Text = "Ajuda"
        Me.Button21.UseVisualStyleBackColor = False
        'TextBoxBUSCA
        Me.TextBoxBUSCA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBUSCA.Location = New System.Drawing.Point(12, 40)
        Me.TextBoxBUSCA.Name = "TextBoxBUSCA"
        Me.TextBoxBUSCA.Size = New System.Drawing.Size(250, 21)
        Me.TextBoxBUSCA.TabIndex = 4
        'PacientesDataGridView
        Me.PacientesDataGridView.AllowUserToAddRows = False
        Me.PacientesDataGridView.AllowUserToDeleteRows = False
        Me.PacientesDataGridView.AutoGenerateColumns = False
        Me.PacientesDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PacientesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PacientesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NOMEDataGridViewTextBoxColumn, Me.DATADataGridViewTextBoxColumn})
        Me.PacientesDataGridView.DataSource = Me.PacientesBindingSource
        Me.PacientesDataGridView.Location = New System.Drawing.Point(12, 67)
        Me.PacientesDataGridView.MultiSelect = False
        Me.PacientesDataGridView.Name = "PacientesDataGridView"
        Me.PacientesDataGridView.ReadOnly = True
        Me.PacientesDataGridView.RowHeadersVisible = False
        Me.PacientesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PacientesDataGridView.Size = New System.Drawing.Size(250, 390)
        Me.PacientesDataGridView.TabIndex = 5
        'NOMEDataGridViewTextBoxColumn
        Me.NOMEDataGridViewTextBoxColumn.DataPropertyName = "NOME"
        Me.NOMEDataGridViewTextBoxColumn.HeaderText = "NOME"
        Me.NOMEDataGridViewTextBoxColumn.Name = "NOMEDataGridViewTextBoxColumn"
        Me.NOMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.NOMEDataGridViewTextBoxColumn.Width = 150
        'DATADataGridViewTextBoxColumn
        Me.DATADataGridViewTextBoxColumn.DataPropertyName = "DATA"
        Me.DATADataGridViewTextBoxColumn.HeaderText = "DATA"
        Me.DATADataGridViewTextBoxColumn.Name = "DATADataGridViewTextBoxColumn"
        Me.DATADataGridViewTextBoxColumn.ReadOnly = True
        Me.DATADataGridViewTextBoxColumn.Width = 80
        'Button12
        Me.Button12.Image = My.Resources.Resources.Cima_1
        Me.Button12.Location = New System.Drawing.Point(12, 463)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(47, 44)
        Me.Button12.TabIndex = 6
        Me.Button12.UseVisualStyleBackColor = True
        'Button9
        Me.Button9.Image = My.Resources.Resources.AG00085_
        Me.Button9.Location = New System.Drawing.Point(59, 463)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(47, 44)
        Me.Button9.TabIndex = 7
        Me.Button9.UseVisualStyleBackColor = True
        'Button11
        Me.Button11.Image = My.Resources.Resources.AG00090_
        Me.Button11.Location = New System.Drawing.Point(106, 463)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(47, 44)
        Me.Button11.TabIndex = 8
        Me.Button11.UseVisualStyleBackColor = True
        'Button10
        Me.Button10.Image = My.Resources.Resources.Baixo_1
        Me.Button10.Location = New System.Drawing.Point(153, 463)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(47, 44)
        Me.Button10.TabIndex = 9
        Me.Button10.UseVisualStyleBackColor = True
        'AddPACIENTE
        Me.AddPACIENTE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AddPACIENTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddPACIENTE.ForeColor = System.Drawing.Color.White
        Me.AddPACIENTE.Location = New System.Drawing.Point(12, 513)
        Me.AddPACIENTE.Name = "AddPACIENTE"
        Me.AddPACIENTE.Size = New System.Drawing.Size(120, 39)
        Me.AddPACIENTE.TabIndex = 10
        Me.AddPACIENTE.Text = "NOVO paciente"
        Me.AddPACIENTE.UseVisualStyleBackColor = False
        'DelPACIENTE
        Me.DelPACIENTE.BackColor = System.Drawing.Color.Red
        Me.DelPACIENTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelPACIENTE.ForeColor = System.Drawing.Color.White
        Me.DelPACIENTE.Location = New System.Drawing.Point(142, 513)
        Me.DelPACIENTE.Name = "DelPACIENTE"
        Me.DelPACIENTE.Size = New System.Drawing.Size(120, 39)
        Me.DelPACIENTE.TabIndex = 11
        Me.DelPACIENTE.Text = "DELETAR paciente"
        Me.DelPACIENTE.UseVisualStyleBackColor = False
        'Button4
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(12, 558)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(120, 25)
        Me.Button4.TabIndex = 12
        Me.Button4.Text = "Atualizar"
        Me.Button4.UseVisualStyleBackColor = False
        'Button23
        Me.Button23.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(142, 558)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(120, 25)
        Me.Button23.TabIndex = 13
        Me.Button23.Text = "Mais recentes"
        Me.Button23.UseVisualStyleBackColor = False
        'Button3
        Me.Button3.BackColor = System.Drawing.Color.Blue
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(951, 18)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 28)
        Me.Button3.TabIndex = 271
        Me.Button3.Text = "Imprimir"
        Me.Button3.UseVisualStyleBackColor = False
        'TabControl1
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(288, 63)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(738, 501)
        Me.TabControl1.TabIndex = 270
        'TabPage1
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Label6)
        Me.TabPage1.Controls.Add(Label17)
        Me.TabPage1.Controls.Add(Me.FotoPictureBox)
        Me.TabPage1.Controls.Add(Me.btnIniciar)
        Me.TabPage1.Controls.Add(Me.btnParar)
        Me.TabPage1.Controls.Add(Me.btnCaptura)
        Me.TabPage1.Controls.Add(Me.btnApagar)
        Me.TabPage1.Controls.Add(Me.NascimentoTextBox)
        Me.TabPage1.Controls.Add(Me.OBS_CadastroTextBox)
        Me.TabPage1.Controls.Add(Me.BairroTextBox)
        Me.TabPage1.Controls.Add(Me.RGTextBox)
        Me.TabPage1.Controls.Add(Me.E_MAILTextBox)
        Me.TabPage1.Controls.Add(Me.CELTextBox)
        Me.TabPage1.Controls.Add(Me.FAXTextBox)
        Me.TabPage1.Controls.Add(Me.TELTextBox)
        Me.TabPage1.Controls.Add(Me.ESTADOTextBox)
        Me.TabPage1.Controls.Add(Me.CIDADETextBox)
        Me.TabPage1.Controls.Add(Me.ENDTextBox)
        Me.TabPage1.Controls.Add(Me.NOMETextBox)
        Me.TabPage1.Controls.Add(Me.IDADETextBox)
        Me.TabPage1.Controls.Add(Me.PROFTextBox)
        Me.TabPage1.Controls.Add(Me.DATALabel2)
        Me.TabPage1.Controls.Add(Me.NASCMaskedTextBox)
        Me.TabPage1.Controls.Add(OBS_CadastroLabel)
        Me.TabPage1.Controls.Add(CEPLabel)
        Me.TabPage1.Controls.Add(Me.CEPMaskedTextBox)
        Me.TabPage1.Controls.Add(BairroLabel)
        Me.TabPage1.Controls.Add(CPFLabel)
        Me.TabPage1.Controls.Add(Me.CPFMaskedTextBox)
        Me.TabPage1.Controls.Add(RGLabel)
        Me.TabPage1.Controls.Add(NASCLabel1)
        Me.TabPage1.Controls.Add(E_MAILLabel)
        Me.TabPage1.Controls.Add(CELLabel)
        Me.TabPage1.Controls.Add(FAXLabel)
        Me.TabPage1.Controls.Add(TELLabel)
        Me.TabPage1.Controls.Add(ESTADOLabel)
        Me.TabPage1.Controls.Add(CIDADELabel)
        Me.TabPage1.Controls.Add(ENDLabel)
        Me.TabPage1.Controls.Add(NOMELabel)
        Me.TabPage1.Controls.Add(IDADELabel)
        Me.TabPage1.Controls.Add(PROFLabel)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(730, 472)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Paciente"
        'FotoPictureBox
        Me.FotoPictureBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FotoPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FotoPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.PacientesBindingSource, "Foto", True))
        Me.FotoPictureBox.InitialImage = Nothing
        Me.FotoPictureBox.Location = New System.Drawing.Point(548, 105)
        Me.FotoPictureBox.Name = "FotoPictureBox"
        Me.FotoPictureBox.Size = New System.Drawing.Size(156, 131)
        Me.FotoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FotoPictureBox.TabIndex = 79
        Me.FotoPictureBox.TabStop = False
        'btnIniciar
        Me.btnIniciar.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnIniciar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIniciar.ForeColor = System.Drawing.Color.White
        Me.btnIniciar.Location = New System.Drawing.Point(548, 242)
        Me.btnIniciar.Name = "btnIniciar"
        Me.btnIniciar.Size = New System.Drawing.Size(76, 26)
        Me.btnIniciar.TabIndex = 80
        Me.btnIniciar.Text = "Iniciar"
        Me.btnIniciar.UseVisualStyleBackColor = False
        'btnParar
        Me.btnParar.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnParar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnParar.ForeColor = System.Drawing.Color.White
        Me.btnParar.Location = New System.Drawing.Point(628, 242)
        Me.btnParar.Name = "btnParar"
        Me.btnParar.Size = New System.Drawing.Size(76, 26)
        Me.btnParar.TabIndex = 81
        Me.btnParar.Text = "Parar"
        Me.btnParar.UseVisualStyleBackColor = False
        'btnCaptura
        Me.btnCaptura.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCaptura.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCaptura.ForeColor = System.Drawing.Color.White
        Me.btnCaptura.Location = New System.Drawing.Point(548, 272)
        Me.btnCaptura.Name = "btnCaptura"
        Me.btnCaptura.Size = New System.Drawing.Size(76, 26)
        Me.btnCaptura.TabIndex = 82
        Me.btnCaptura.Text = "Capturar"
        Me.btnCaptura.UseVisualStyleBackColor = False
        'btnApagar
        Me.btnApagar.BackColor = System.Drawing.Color.Red
        Me.btnApagar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnApagar.ForeColor = System.Drawing.Color.White
        Me.btnApagar.Location = New System.Drawing.Point(628, 272)
        Me.btnApagar.Name = "btnApagar"
        Me.btnApagar.Size = New System.Drawing.Size(76, 26)
        Me.btnApagar.TabIndex = 83
        Me.btnApagar.Text = "Apagar"
        Me.btnApagar.UseVisualStyleBackColor = False
        'PacientesBindingSource
        Me.PacientesBindingSource.DataMember = "Pacientes"
        Me.PacientesBindingSource.DataSource = Me.Solvania_CADDataSet
        'Solvania_CADDataSet
        Me.Solvania_CADDataSet.DataSetName = "solvania_CADDataSet"
        Me.Solvania_CADDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'NascimentoTextBox
        Me.NascimentoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "Nascimento", True))
        Me.NascimentoTextBox.Location = New System.Drawing.Point(42, 141)
        Me.NascimentoTextBox.Name = "NascimentoTextBox"
        Me.NascimentoTextBox.Size = New System.Drawing.Size(73, 21)
        Me.NascimentoTextBox.TabIndex = 4
        'OBS_CadastroTextBox
        Me.OBS_CadastroTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "OBS_Cadastro", True))
        Me.OBS_CadastroTextBox.Location = New System.Drawing.Point(40, 401)
        Me.OBS_CadastroTextBox.Multiline = True
        Me.OBS_CadastroTextBox.Name = "OBS_CadastroTextBox"
        Me.OBS_CadastroTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.OBS_CadastroTextBox.Size = New System.Drawing.Size(664, 56)
        Me.OBS_CadastroTextBox.TabIndex = 19
        'BairroTextBox
        Me.BairroTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "Bairro", True))
        Me.BairroTextBox.Location = New System.Drawing.Point(41, 237)
        Me.BairroTextBox.Name = "BairroTextBox"
        Me.BairroTextBox.Size = New System.Drawing.Size(192, 21)
        Me.BairroTextBox.TabIndex = 9
        'RGTextBox
        Me.RGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "RG", True))
        Me.RGTextBox.Location = New System.Drawing.Point(300, 333)
        Me.RGTextBox.Name = "RGTextBox"
        Me.RGTextBox.Size = New System.Drawing.Size(108, 21)
        Me.RGTextBox.TabIndex = 17
        'E_MAILTextBox
        Me.E_MAILTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "E-MAIL", True))
        Me.E_MAILTextBox.Location = New System.Drawing.Point(41, 333)
        Me.E_MAILTextBox.Name = "E_MAILTextBox"
        Me.E_MAILTextBox.Size = New System.Drawing.Size(235, 21)
        Me.E_MAILTextBox.TabIndex = 16
        'CELTextBox
        Me.CELTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "CEL", True))
        Me.CELTextBox.Location = New System.Drawing.Point(301, 285)
        Me.CELTextBox.Name = "CELTextBox"
        Me.CELTextBox.Size = New System.Drawing.Size(105, 21)
        Me.CELTextBox.TabIndex = 15
        'FAXTextBox
        Me.FAXTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "FAX", True))
        Me.FAXTextBox.Location = New System.Drawing.Point(172, 285)
        Me.FAXTextBox.Name = "FAXTextBox"
        Me.FAXTextBox.Size = New System.Drawing.Size(105, 21)
        Me.FAXTextBox.TabIndex = 14
        'TELTextBox
        Me.TELTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "TEL", True))
        Me.TELTextBox.Location = New System.Drawing.Point(41, 285)
        Me.TELTextBox.Name = "TELTextBox"
        Me.TELTextBox.Size = New System.Drawing.Size(105, 21)
        Me.TELTextBox.TabIndex = 13
        'ESTADOTextBox
        Me.ESTADOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "ESTADO", True))
        Me.ESTADOTextBox.Location = New System.Drawing.Point(409, 237)
        Me.ESTADOTextBox.Name = "ESTADOTextBox"
        Me.ESTADOTextBox.Size = New System.Drawing.Size(40, 21)
        Me.ESTADOTextBox.TabIndex = 11
        Me.ESTADOTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CIDADETextBox
        Me.CIDADETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "CIDADE", True))
        Me.CIDADETextBox.Location = New System.Drawing.Point(245, 237)
        Me.CIDADETextBox.Name = "CIDADETextBox"
        Me.CIDADETextBox.Size = New System.Drawing.Size(153, 21)
        Me.CIDADETextBox.TabIndex = 10
        'ENDTextBox
        Me.ENDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "END", True))
        Me.ENDTextBox.Location = New System.Drawing.Point(41, 189)
        Me.ENDTextBox.Name = "ENDTextBox"
        Me.ENDTextBox.Size = New System.Drawing.Size(488, 21)
        Me.ENDTextBox.TabIndex = 8
        'NOMETextBox
        Me.NOMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "NOME", True))
        Me.NOMETextBox.Location = New System.Drawing.Point(41, 93)
        Me.NOMETextBox.Name = "NOMETextBox"
        Me.NOMETextBox.Size = New System.Drawing.Size(416, 21)
        Me.NOMETextBox.TabIndex = 2
        'IDADETextBox
        Me.IDADETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "IDADE", True))
        Me.IDADETextBox.Location = New System.Drawing.Point(129, 141)
        Me.IDADETextBox.Name = "IDADETextBox"
        Me.IDADETextBox.Size = New System.Drawing.Size(40, 21)
        Me.IDADETextBox.TabIndex = 5
        Me.IDADETextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'PROFTextBox
        Me.PROFTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "PROF", True))
        Me.PROFTextBox.Location = New System.Drawing.Point(297, 141)
        Me.PROFTextBox.Name = "PROFTextBox"
        Me.PROFTextBox.Size = New System.Drawing.Size(232, 21)
        Me.PROFTextBox.TabIndex = 7
        'DATALabel2
        Me.DATALabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "DATA", True))
        Me.DATALabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DATALabel2.ForeColor = System.Drawing.Color.Navy
        Me.DATALabel2.Location = New System.Drawing.Point(38, 31)
        Me.DATALabel2.Name = "DATALabel2"
        Me.DATALabel2.Size = New System.Drawing.Size(127, 23)
        Me.DATALabel2.TabIndex = 51
        Me.DATALabel2.Text = "Label"
        Me.DATALabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'NASCMaskedTextBox
        Me.NASCMaskedTextBox.Location = New System.Drawing.Point(707, 6)
        Me.NASCMaskedTextBox.Mask = "00/00/0000"
        Me.NASCMaskedTextBox.Name = "NASCMaskedTextBox"
        Me.NASCMaskedTextBox.Size = New System.Drawing.Size(11, 21)
        Me.NASCMaskedTextBox.TabIndex = 74
        Me.NASCMaskedTextBox.ValidatingType = GetType(Date)
        Me.NASCMaskedTextBox.Visible = False
        'CEPMaskedTextBox
        Me.CEPMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "CEP", True))
        Me.CEPMaskedTextBox.Location = New System.Drawing.Point(457, 237)
        Me.CEPMaskedTextBox.Mask = "00000-000"
        Me.CEPMaskedTextBox.Name = "CEPMaskedTextBox"
        Me.CEPMaskedTextBox.Size = New System.Drawing.Size(72, 21)
        Me.CEPMaskedTextBox.TabIndex = 12
        Me.CEPMaskedTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CPFMaskedTextBox
        Me.CPFMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "CPF", True))
        Me.CPFMaskedTextBox.Location = New System.Drawing.Point(425, 333)
        Me.CPFMaskedTextBox.Mask = "000.000.000-00"
        Me.CPFMaskedTextBox.Name = "CPFMaskedTextBox"
        Me.CPFMaskedTextBox.Size = New System.Drawing.Size(104, 21)
        Me.CPFMaskedTextBox.TabIndex = 18
        Me.CPFMaskedTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TabPage7
        Me.TabPage7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage7.Controls.Add(Me.QUEIXA4TextBox)
        Me.TabPage7.Controls.Add(Me.QUEIXA3TextBox)
        Me.TabPage7.Controls.Add(Me.QUEIXA2TextBox)
        Me.TabPage7.Controls.Add(Me.QUEIXA1TextBox)
        Me.TabPage7.Controls.Add(Me.OcupaTextBox)
        Me.TabPage7.Controls.Add(Me.Obs_DepressTextBox)
        Me.TabPage7.Controls.Add(Me.Obs_AnsiedTextBox)
        Me.TabPage7.Controls.Add(Me.Obs_EstresTextBox)
        Me.TabPage7.Controls.Add(Me.Obs_tensãoTextBox)
        Me.TabPage7.Controls.Add(Me.Obs_DrogaTextBox)
        Me.TabPage7.Controls.Add(Me.Obs_EtilTextBox)
        Me.TabPage7.Controls.Add(Me.Obs_TabagTextBox)
        Me.TabPage7.Controls.Add(Me._5ª_QUEIXATextBox)
        Me.TabPage7.Controls.Add(Me.ATIV_FÍSICATextBox)
        Me.TabPage7.Controls.Add(OcupaLabel)
        Me.TabPage7.Controls.Add(_5ª_QUEIXALabel)
        Me.TabPage7.Controls.Add(_4ª_QUEIXALabel)
        Me.TabPage7.Controls.Add(_3ª_QUEIXALabel)
        Me.TabPage7.Controls.Add(_2ª_QUEIXALabel)
        Me.TabPage7.Controls.Add(_1ª_QUEIXALabel)
        Me.TabPage7.Controls.Add(ATIV_FÍSICALabel)
        Me.TabPage7.Controls.Add(DROGASLabel)
        Me.TabPage7.Controls.Add(Me.DROGASCheckBox)
        Me.TabPage7.Controls.Add(ETILISMOLabel)
        Me.TabPage7.Controls.Add(Me.ETILISMOCheckBox)
        Me.TabPage7.Controls.Add(TABAGISMOLabel)
        Me.TabPage7.Controls.Add(Me.TABAGISMOCheckBox)
        Me.TabPage7.Controls.Add(DEPRESSÃOLabel)
        Me.TabPage7.Controls.Add(Me.DEPRESSÃOCheckBox)
        Me.TabPage7.Controls.Add(ANSIEDADELabel)
        Me.TabPage7.Controls.Add(Me.ANSIEDADECheckBox)
        Me.TabPage7.Controls.Add(ESTRESSELabel)
        Me.TabPage7.Controls.Add(Me.ESTRESSECheckBox)
        Me.TabPage7.Controls.Add(TENSÃOLabel)
        Me.TabPage7.Controls.Add(Me.TENSÃOCheckBox)
        Me.TabPage7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(730, 472)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = " Perfil"
        'QUEIXA4TextBox
        Me.QUEIXA4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "QUEIXA4", True))
        Me.QUEIXA4TextBox.Location = New System.Drawing.Point(144, 120)
        Me.QUEIXA4TextBox.Name = "QUEIXA4TextBox"
        Me.QUEIXA4TextBox.Size = New System.Drawing.Size(536, 21)
        Me.QUEIXA4TextBox.TabIndex = 4
        'QUEIXA3TextBox
        Me.QUEIXA3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "QUEIXA3", True))
        Me.QUEIXA3TextBox.Location = New System.Drawing.Point(144, 91)
        Me.QUEIXA3TextBox.Name = "QUEIXA3TextBox"
        Me.QUEIXA3TextBox.Size = New System.Drawing.Size(536, 21)
        Me.QUEIXA3TextBox.TabIndex = 3
        'QUEIXA2TextBox
        Me.QUEIXA2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "QUEIXA2", True))
        Me.QUEIXA2TextBox.Location = New System.Drawing.Point(144, 64)
        Me.QUEIXA2TextBox.Name = "QUEIXA2TextBox"
        Me.QUEIXA2TextBox.Size = New System.Drawing.Size(536, 21)
        Me.QUEIXA2TextBox.TabIndex = 2
        'QUEIXA1TextBox
        Me.QUEIXA1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "QUEIXA1", True))
        Me.QUEIXA1TextBox.Location = New System.Drawing.Point(144, 34)
        Me.QUEIXA1TextBox.Name = "QUEIXA1TextBox"
        Me.QUEIXA1TextBox.Size = New System.Drawing.Size(536, 21)
        Me.QUEIXA1TextBox.TabIndex = 1
        'OcupaTextBox
        Me.OcupaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "Ocupa", True))
        Me.OcupaTextBox.Location = New System.Drawing.Point(63, 204)
        Me.OcupaTextBox.Multiline = True
        Me.OcupaTextBox.Name = "OcupaTextBox"
        Me.OcupaTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.OcupaTextBox.Size = New System.Drawing.Size(617, 55)
        Me.OcupaTextBox.TabIndex = 6
        'Obs_DepressTextBox
        Me.Obs_DepressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "Obs_Depress", True))
        Me.Obs_DepressTextBox.Location = New System.Drawing.Point(186, 436)
        Me.Obs_DepressTextBox.Multiline = True
        Me.Obs_DepressTextBox.Name = "Obs_DepressTextBox"
        Me.Obs_DepressTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Obs_DepressTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Obs_DepressTextBox.TabIndex = 15
        'Obs_AnsiedTextBox
        Me.Obs_AnsiedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "Obs_Ansied", True))
        Me.Obs_AnsiedTextBox.Location = New System.Drawing.Point(186, 410)
        Me.Obs_AnsiedTextBox.Multiline = True
        Me.Obs_AnsiedTextBox.Name = "Obs_AnsiedTextBox"
        Me.Obs_AnsiedTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Obs_AnsiedTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Obs_AnsiedTextBox.TabIndex = 13
        'Obs_EstresTextBox
        Me.Obs_EstresTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "Obs_Estres", True))
        Me.Obs_EstresTextBox.Location = New System.Drawing.Point(186, 382)
        Me.Obs_EstresTextBox.Multiline = True
        Me.Obs_EstresTextBox.Name = "Obs_EstresTextBox"
        Me.Obs_EstresTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Obs_EstresTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Obs_EstresTextBox.TabIndex = 11
        'Obs_tensãoTextBox
        Me.Obs_tensãoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "Obs_tensão", True))
        Me.Obs_tensãoTextBox.Location = New System.Drawing.Point(186, 355)
        Me.Obs_tensãoTextBox.Multiline = True
        Me.Obs_tensãoTextBox.Name = "Obs_tensãoTextBox"
        Me.Obs_tensãoTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Obs_tensãoTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Obs_tensãoTextBox.TabIndex = 9
        'Obs_DrogaTextBox
        Me.Obs_DrogaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "Obs_Droga", True))
        Me.Obs_DrogaTextBox.Location = New System.Drawing.Point(531, 411)
        Me.Obs_DrogaTextBox.Multiline = True
        Me.Obs_DrogaTextBox.Name = "Obs_DrogaTextBox"
        Me.Obs_DrogaTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Obs_DrogaTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Obs_DrogaTextBox.TabIndex = 21
        'Obs_EtilTextBox
        Me.Obs_EtilTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "Obs_Etil", True))
        Me.Obs_EtilTextBox.Location = New System.Drawing.Point(531, 383)
        Me.Obs_EtilTextBox.Multiline = True
        Me.Obs_EtilTextBox.Name = "Obs_EtilTextBox"
        Me.Obs_EtilTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Obs_EtilTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Obs_EtilTextBox.TabIndex = 19
        'Obs_TabagTextBox
        Me.Obs_TabagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "Obs_Tabag", True))
        Me.Obs_TabagTextBox.Location = New System.Drawing.Point(530, 355)
        Me.Obs_TabagTextBox.Multiline = True
        Me.Obs_TabagTextBox.Name = "Obs_TabagTextBox"
        Me.Obs_TabagTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Obs_TabagTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Obs_TabagTextBox.TabIndex = 17
        '_5ª_QUEIXATextBox
        Me._5ª_QUEIXATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "5ª QUEIXA", True))
        Me._5ª_QUEIXATextBox.Location = New System.Drawing.Point(143, 149)
        Me._5ª_QUEIXATextBox.Name = "_5ª_QUEIXATextBox"
        Me._5ª_QUEIXATextBox.Size = New System.Drawing.Size(536, 21)
        Me._5ª_QUEIXATextBox.TabIndex = 5
        'ATIV_FÍSICATextBox
        Me.ATIV_FÍSICATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "ATIV FÍSICA", True))
        Me.ATIV_FÍSICATextBox.Location = New System.Drawing.Point(64, 292)
        Me.ATIV_FÍSICATextBox.Multiline = True
        Me.ATIV_FÍSICATextBox.Name = "ATIV_FÍSICATextBox"
        Me.ATIV_FÍSICATextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ATIV_FÍSICATextBox.Size = New System.Drawing.Size(617, 36)
        Me.ATIV_FÍSICATextBox.TabIndex = 7
        'DROGASCheckBox
        Me.DROGASCheckBox.AutoSize = True
        Me.DROGASCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.PacientesBindingSource, "DROGAS", True))
        Me.DROGASCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DROGASCheckBox.Location = New System.Drawing.Point(509, 415)
        Me.DROGASCheckBox.Name = "DROGASCheckBox"
        Me.DROGASCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.DROGASCheckBox.TabIndex = 20
        Me.DROGASCheckBox.UseVisualStyleBackColor = True
        'ETILISMOCheckBox
        Me.ETILISMOCheckBox.AutoSize = True
        Me.ETILISMOCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.PacientesBindingSource, "ETILISMO", True))
        Me.ETILISMOCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ETILISMOCheckBox.Location = New System.Drawing.Point(509, 387)
        Me.ETILISMOCheckBox.Name = "ETILISMOCheckBox"
        Me.ETILISMOCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.ETILISMOCheckBox.TabIndex = 18
        Me.ETILISMOCheckBox.UseVisualStyleBackColor = True
        'TABAGISMOCheckBox
        Me.TABAGISMOCheckBox.AutoSize = True
        Me.TABAGISMOCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.PacientesBindingSource, "TABAGISMO", True))
        Me.TABAGISMOCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TABAGISMOCheckBox.Location = New System.Drawing.Point(509, 359)
        Me.TABAGISMOCheckBox.Name = "TABAGISMOCheckBox"
        Me.TABAGISMOCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.TABAGISMOCheckBox.TabIndex = 16
        Me.TABAGISMOCheckBox.UseVisualStyleBackColor = True
        'DEPRESSÃOCheckBox
        Me.DEPRESSÃOCheckBox.AutoSize = True
        Me.DEPRESSÃOCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.PacientesBindingSource, "DEPRESSÃO", True))
        Me.DEPRESSÃOCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DEPRESSÃOCheckBox.Location = New System.Drawing.Point(164, 438)
        Me.DEPRESSÃOCheckBox.Name = "DEPRESSÃOCheckBox"
        Me.DEPRESSÃOCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.DEPRESSÃOCheckBox.TabIndex = 14
        Me.DEPRESSÃOCheckBox.UseVisualStyleBackColor = True
        'ANSIEDADECheckBox
        Me.ANSIEDADECheckBox.AutoSize = True
        Me.ANSIEDADECheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.PacientesBindingSource, "ANSIEDADE", True))
        Me.ANSIEDADECheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ANSIEDADECheckBox.Location = New System.Drawing.Point(164, 412)
        Me.ANSIEDADECheckBox.Name = "ANSIEDADECheckBox"
        Me.ANSIEDADECheckBox.Size = New System.Drawing.Size(15, 14)
        Me.ANSIEDADECheckBox.TabIndex = 12
        Me.ANSIEDADECheckBox.UseVisualStyleBackColor = True
        'ESTRESSECheckBox
        Me.ESTRESSECheckBox.AutoSize = True
        Me.ESTRESSECheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.PacientesBindingSource, "ESTRESSE", True))
        Me.ESTRESSECheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESTRESSECheckBox.Location = New System.Drawing.Point(165, 385)
        Me.ESTRESSECheckBox.Name = "ESTRESSECheckBox"
        Me.ESTRESSECheckBox.Size = New System.Drawing.Size(15, 14)
        Me.ESTRESSECheckBox.TabIndex = 10
        Me.ESTRESSECheckBox.UseVisualStyleBackColor = True
        'TENSÃOCheckBox
        Me.TENSÃOCheckBox.AutoSize = True
        Me.TENSÃOCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.PacientesBindingSource, "TENSÃO", True))
        Me.TENSÃOCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TENSÃOCheckBox.Location = New System.Drawing.Point(165, 358)
        Me.TENSÃOCheckBox.Name = "TENSÃOCheckBox"
        Me.TENSÃOCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.TENSÃOCheckBox.TabIndex = 8
        Me.TENSÃOCheckBox.UseVisualStyleBackColor = True
        'TabPage4
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage4.Controls.Add(FREQUÊNCIALabel)
        Me.TabPage4.Controls.Add(Me.FREQUÊNCIATextBox)
        Me.TabPage4.Controls.Add(Me.FATOR_MELHORATextBox)
        Me.TabPage4.Controls.Add(Me.FATOR_PIORATextBox)
        Me.TabPage4.Controls.Add(Me.CARACTERÍSTICA_DORTextBox)
        Me.TabPage4.Controls.Add(Me.IRRADIAÇÕESTextBox)
        Me.TabPage4.Controls.Add(Me.LOCALIZAÇÃOTextBox)
        Me.TabPage4.Controls.Add(Me.HISTÓRICOTextBox)
        Me.TabPage4.Controls.Add(Me.ACOMP_MÉDICOTextBox)
        Me.TabPage4.Controls.Add(Me.DOENÇAS___FAMILIARESTextBox)
        Me.TabPage4.Controls.Add(FATOR_MELHORALabel)
        Me.TabPage4.Controls.Add(FATOR_PIORALabel)
        Me.TabPage4.Controls.Add(CARACTERÍSTICA_DORLabel)
        Me.TabPage4.Controls.Add(IRRADIAÇÕESLabel)
        Me.TabPage4.Controls.Add(LOCALIZAÇÃOLabel)
        Me.TabPage4.Controls.Add(HISTÓRICOLabel)
        Me.TabPage4.Controls.Add(ACOMP_MÉDICOLabel)
        Me.TabPage4.Controls.Add(DOENÇAS___FAMILIARESLabel)
        Me.TabPage4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(730, 472)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Histórico"
        'FREQUÊNCIATextBox
        Me.FREQUÊNCIATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "FREQUÊNCIA", True))
        Me.FREQUÊNCIATextBox.Location = New System.Drawing.Point(381, 258)
        Me.FREQUÊNCIATextBox.Multiline = True
        Me.FREQUÊNCIATextBox.Name = "FREQUÊNCIATextBox"
        Me.FREQUÊNCIATextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.FREQUÊNCIATextBox.Size = New System.Drawing.Size(289, 21)
        Me.FREQUÊNCIATextBox.TabIndex = 6
        'FATOR_MELHORATextBox
        Me.FATOR_MELHORATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "FATOR MELHORA", True))
        Me.FATOR_MELHORATextBox.Location = New System.Drawing.Point(383, 303)
        Me.FATOR_MELHORATextBox.Multiline = True
        Me.FATOR_MELHORATextBox.Name = "FATOR_MELHORATextBox"
        Me.FATOR_MELHORATextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.FATOR_MELHORATextBox.Size = New System.Drawing.Size(287, 21)
        Me.FATOR_MELHORATextBox.TabIndex = 8
        'FATOR_PIORATextBox
        Me.FATOR_PIORATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "FATOR PIORA", True))
        Me.FATOR_PIORATextBox.Location = New System.Drawing.Point(56, 303)
        Me.FATOR_PIORATextBox.Multiline = True
        Me.FATOR_PIORATextBox.Name = "FATOR_PIORATextBox"
        Me.FATOR_PIORATextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.FATOR_PIORATextBox.Size = New System.Drawing.Size(285, 21)
        Me.FATOR_PIORATextBox.TabIndex = 7
        'CARACTERÍSTICA_DORTextBox
        Me.CARACTERÍSTICA_DORTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "CARACTERÍSTICA DOR", True))
        Me.CARACTERÍSTICA_DORTextBox.Location = New System.Drawing.Point(56, 259)
        Me.CARACTERÍSTICA_DORTextBox.Multiline = True
        Me.CARACTERÍSTICA_DORTextBox.Name = "CARACTERÍSTICA_DORTextBox"
        Me.CARACTERÍSTICA_DORTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CARACTERÍSTICA_DORTextBox.Size = New System.Drawing.Size(288, 21)
        Me.CARACTERÍSTICA_DORTextBox.TabIndex = 5
        'IRRADIAÇÕESTextBox
        Me.IRRADIAÇÕESTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "IRRADIAÇÕES", True))
        Me.IRRADIAÇÕESTextBox.Location = New System.Drawing.Point(56, 347)
        Me.IRRADIAÇÕESTextBox.Multiline = True
        Me.IRRADIAÇÕESTextBox.Name = "IRRADIAÇÕESTextBox"
        Me.IRRADIAÇÕESTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.IRRADIAÇÕESTextBox.Size = New System.Drawing.Size(617, 114)
        Me.IRRADIAÇÕESTextBox.TabIndex = 9
        'LOCALIZAÇÃOTextBox
        Me.LOCALIZAÇÃOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "LOCALIZAÇÃO", True))
        Me.LOCALIZAÇÃOTextBox.Location = New System.Drawing.Point(56, 216)
        Me.LOCALIZAÇÃOTextBox.Name = "LOCALIZAÇÃOTextBox"
        Me.LOCALIZAÇÃOTextBox.Size = New System.Drawing.Size(617, 21)
        Me.LOCALIZAÇÃOTextBox.TabIndex = 4
        'HISTÓRICOTextBox
        Me.HISTÓRICOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "HISTÓRICO", True))
        Me.HISTÓRICOTextBox.Location = New System.Drawing.Point(56, 31)
        Me.HISTÓRICOTextBox.Multiline = True
        Me.HISTÓRICOTextBox.Name = "HISTÓRICOTextBox"
        Me.HISTÓRICOTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.HISTÓRICOTextBox.Size = New System.Drawing.Size(617, 55)
        Me.HISTÓRICOTextBox.TabIndex = 1
        'ACOMP_MÉDICOTextBox
        Me.ACOMP_MÉDICOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "ACOMP MÉDICO", True))
        Me.ACOMP_MÉDICOTextBox.Location = New System.Drawing.Point(56, 110)
        Me.ACOMP_MÉDICOTextBox.Multiline = True
        Me.ACOMP_MÉDICOTextBox.Name = "ACOMP_MÉDICOTextBox"
        Me.ACOMP_MÉDICOTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ACOMP_MÉDICOTextBox.Size = New System.Drawing.Size(617, 40)
        Me.ACOMP_MÉDICOTextBox.TabIndex = 2
        'DOENÇAS___FAMILIARESTextBox
        Me.DOENÇAS___FAMILIARESTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "DOENÇAS / FAMILIARES", True))
        Me.DOENÇAS___FAMILIARESTextBox.Location = New System.Drawing.Point(56, 175)
        Me.DOENÇAS___FAMILIARESTextBox.Multiline = True
        Me.DOENÇAS___FAMILIARESTextBox.Name = "DOENÇAS___FAMILIARESTextBox"
        Me.DOENÇAS___FAMILIARESTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DOENÇAS___FAMILIARESTextBox.Size = New System.Drawing.Size(617, 23)
        Me.DOENÇAS___FAMILIARESTextBox.TabIndex = 3
        'TabPage3
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.Button19)
        Me.TabPage3.Controls.Add(Me.Button16)
        Me.TabPage3.Controls.Add(Me.Button13)
        Me.TabPage3.Controls.Add(Me.ImagemExame_03_coment_TextBox)
        Me.TabPage3.Controls.Add(Me.ImagemExame_02_coment_TextBox)
        Me.TabPage3.Controls.Add(Me.ImagemExame_01_coment_TextBox)
        Me.TabPage3.Controls.Add(Me.EXAMES_REALIZADOSTextBox)
        Me.TabPage3.Controls.Add(Me.TRAT___MED_ATUALTextBox)
        Me.TabPage3.Controls.Add(Me.TRAT___MED_ANTERIORTextBox)
        Me.TabPage3.Controls.Add(Imagem_de_EXAMES_03Label)
        Me.TabPage3.Controls.Add(Imagem_de_EXAMES_02Label)
        Me.TabPage3.Controls.Add(Imagem_de_EXAMESLabel)
        Me.TabPage3.Controls.Add(EXAMES_REALIZADOSLabel)
        Me.TabPage3.Controls.Add(TRAT___MED_ATUALLabel)
        Me.TabPage3.Controls.Add(TRAT___MED_ANTERIORLabel)
        Me.TabPage3.Controls.Add(Me.Imagem_de_EXAMES_03PictureBox)
        Me.TabPage3.Controls.Add(Me.Imagem_de_EXAMES_02PictureBox)
        Me.TabPage3.Controls.Add(Me.Imagem_de_EXAMESPictureBox)
        Me.TabPage3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(730, 472)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Trat. Anterior"
        'Button13
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(61, 364)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(115, 34)
        Me.Button13.TabIndex = 3
        Me.Button13.Text = "ZOOM"
        Me.Button13.UseVisualStyleBackColor = False
        'Button16
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(284, 363)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(115, 34)
        Me.Button16.TabIndex = 7
        Me.Button16.Text = "ZOOM"
        Me.Button16.UseVisualStyleBackColor = False
        'Button19
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(505, 362)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(114, 34)
        Me.Button19.TabIndex = 11
        Me.Button19.Text = "ZOOM"
        Me.Button19.UseVisualStyleBackColor = False
        'ImagemExame_03_coment_TextBox
        Me.ImagemExame_03_coment_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "ImagemExame-03(coment)", True))
        Me.ImagemExame_03_coment_TextBox.Location = New System.Drawing.Point(500, 338)
        Me.ImagemExame_03_coment_TextBox.Name = "ImagemExame_03_coment_TextBox"
        Me.ImagemExame_03_coment_TextBox.Size = New System.Drawing.Size(175, 21)
        Me.ImagemExame_03_coment_TextBox.TabIndex = 12
        'ImagemExame_02_coment_TextBox
        Me.ImagemExame_02_coment_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "ImagemExame-02(coment)", True))
        Me.ImagemExame_02_coment_TextBox.Location = New System.Drawing.Point(280, 338)
        Me.ImagemExame_02_coment_TextBox.Name = "ImagemExame_02_coment_TextBox"
        Me.ImagemExame_02_coment_TextBox.Size = New System.Drawing.Size(175, 21)
        Me.ImagemExame_02_coment_TextBox.TabIndex = 8
        'ImagemExame_01_coment_TextBox
        Me.ImagemExame_01_coment_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "ImagemExame-01(coment)", True))
        Me.ImagemExame_01_coment_TextBox.Location = New System.Drawing.Point(56, 339)
        Me.ImagemExame_01_coment_TextBox.Name = "ImagemExame_01_coment_TextBox"
        Me.ImagemExame_01_coment_TextBox.Size = New System.Drawing.Size(175, 21)
        Me.ImagemExame_01_coment_TextBox.TabIndex = 4
        'EXAMES_REALIZADOSTextBox
        Me.EXAMES_REALIZADOSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "EXAMES REALIZADOS", True))
        Me.EXAMES_REALIZADOSTextBox.Location = New System.Drawing.Point(57, 417)
        Me.EXAMES_REALIZADOSTextBox.Multiline = True
        Me.EXAMES_REALIZADOSTextBox.Name = "EXAMES_REALIZADOSTextBox"
        Me.EXAMES_REALIZADOSTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EXAMES_REALIZADOSTextBox.Size = New System.Drawing.Size(617, 40)
        Me.EXAMES_REALIZADOSTextBox.TabIndex = 15
        'TRAT___MED_ATUALTextBox
        Me.TRAT___MED_ATUALTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "TRAT / MED ATUAL", True))
        Me.TRAT___MED_ATUALTextBox.Location = New System.Drawing.Point(57, 112)
        Me.TRAT___MED_ATUALTextBox.Multiline = True
        Me.TRAT___MED_ATUALTextBox.Name = "TRAT___MED_ATUALTextBox"
        Me.TRAT___MED_ATUALTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TRAT___MED_ATUALTextBox.Size = New System.Drawing.Size(617, 40)
        Me.TRAT___MED_ATUALTextBox.TabIndex = 2
        'TRAT___MED_ANTERIORTextBox
        Me.TRAT___MED_ANTERIORTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacientesBindingSource, "TRAT / MED ANTERIOR", True))
        Me.TRAT___MED_ANTERIORTextBox.Location = New System.Drawing.Point(57, 48)
        Me.TRAT___MED_ANTERIORTextBox.Multiline = True
        Me.TRAT___MED_ANTERIORTextBox.Name = "TRAT___MED_ANTERIORTextBox"
        Me.TRAT___MED_ANTERIORTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TRAT___MED_ANTERIORTextBox.Size = New System.Drawing.Size(617, 40)
        Me.TRAT___MED_ANTERIORTextBox.TabIndex = 1
        'Imagem_de_EXAMES_03PictureBox
        Me.Imagem_de_EXAMES_03PictureBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Imagem_de_EXAMES_03PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Imagem_de_EXAMES_03PictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.PacientesBindingSource, "Imagem de EXAMES-03", True))
        Me.Imagem_de_EXAMES_03PictureBox.Location = New System.Drawing.Point(500, 183)
        Me.Imagem_de_EXAMES_03PictureBox.Name = "Imagem_de_EXAMES_03PictureBox"
        Me.Imagem_de_EXAMES_03PictureBox.Size = New System.Drawing.Size(175, 140)
        Me.Imagem_de_EXAMES_03PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Imagem_de_EXAMES_03PictureBox.TabIndex = 11
        Me.Imagem_de_EXAMES_03PictureBox.TabStop = False
        'Imagem_de_EXAMES_02PictureBox
        Me.Imagem_de_EXAMES_02PictureBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Imagem_de_EXAMES_02PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Imagem_de_EXAMES_02PictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.PacientesBindingSource, "Imagem de EXAMES-02", True))
        Me.Imagem_de_EXAMES_02PictureBox.Location = New System.Drawing.Point(280, 183)
        Me.Imagem_de_EXAMES_02PictureBox.Name = "Imagem_de_EXAMES_02PictureBox"
        Me.Imagem_de_EXAMES_02PictureBox.Size = New System.Drawing.Size(175, 140)
        Me.Imagem_de_EXAMES_02PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Imagem_de_EXAMES_02PictureBox.TabIndex = 9
        Me.Imagem_de_EXAMES_02PictureBox.TabStop = False
        'Imagem_de_EXAMESPictureBox
        Me.Imagem_de_EXAMESPictureBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Imagem_de_EXAMESPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Imagem_de_EXAMESPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.PacientesBindingSource, "Imagem de EXAMES", True))
        Me.Imagem_de_EXAMESPictureBox.Location = New System.Drawing.Point(57, 184)
        Me.Imagem_de_EXAMESPictureBox.Name = "Imagem_de_EXAMESPictureBox"
        Me.Imagem_de_EXAMESPictureBox.Size = New System.Drawing.Size(175, 140)
        Me.Imagem_de_EXAMESPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Imagem_de_EXAMESPictureBox.TabIndex = 8
        Me.Imagem_de_EXAMESPictureBox.TabStop = False
        'TabPage2
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.AutoScrollMargin = New System.Drawing.Size(0, 50)
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.DelATENDIMENTO)
        Me.TabPage2.Controls.Add(Me.AtendimentosBindingNavigator)
        Me.TabPage2.Controls.Add(Label7)
        Me.TabPage2.Controls.Add(Me.TextBox6)
        Me.TabPage2.Controls.Add(Me.TextBox5)
        Me.TabPage2.Controls.Add(Label5)
        Me.TabPage2.Controls.Add(Label4)
        Me.TabPage2.Controls.Add(Label3)
        Me.TabPage2.Controls.Add(Me.TextBox3)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.Data_atendimentoLabel2)
        Me.TabPage2.Controls.Add(SintomaHojeLabel)
        Me.TabPage2.Controls.Add(Me.Panel6)
        Me.TabPage2.Controls.Add(Me.Panel5)
        Me.TabPage2.Controls.Add(Me.SintomaHojeTextBox)
        Me.TabPage2.Controls.Add(Me.Panel4)
        Me.TabPage2.Controls.Add(Me.TratRalizadoTextBox)
        Me.TabPage2.Controls.Add(Me.EVATextBox)
        Me.TabPage2.Controls.Add(Me.EvoluçãoTextBox)
        Me.TabPage2.Controls.Add(Me.OBSTextBox)
        Me.TabPage2.Controls.Add(Tratamento_ArticularLabel)
        Me.TabPage2.Controls.Add(EVALabel)
        Me.TabPage2.Controls.Add(Me.AtendimentosDataGridView)
        Me.TabPage2.Controls.Add(OBSLabel)
        Me.TabPage2.Controls.Add(EvoluçãoLabel)
        Me.TabPage2.Controls.Add(Me.Button8)
        Me.TabPage2.Controls.Add(Me.Button7)
        Me.TabPage2.Controls.Add(Me.Button6)
        Me.TabPage2.Controls.Add(Me.Button5)
        Me.TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(730, 472)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Atendimentos"
        'DelATENDIMENTO
        Me.DelATENDIMENTO.BackColor = System.Drawing.Color.Red
        Me.DelATENDIMENTO.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelATENDIMENTO.ForeColor = System.Drawing.Color.White
        Me.DelATENDIMENTO.Location = New System.Drawing.Point(609, 16)
        Me.DelATENDIMENTO.Name = "DelATENDIMENTO"
        Me.DelATENDIMENTO.Size = New System.Drawing.Size(90, 39)
        Me.DelATENDIMENTO.TabIndex = 271
        Me.DelATENDIMENTO.Text = "DELETAR atendimento"
        Me.DelATENDIMENTO.UseVisualStyleBackColor = False
        'AtendimentosBindingNavigator
        Me.AtendimentosBindingNavigator.AddNewItem = Nothing
        Me.AtendimentosBindingNavigator.CountItem = Me.BindingNavigatorCountItem1
        Me.AtendimentosBindingNavigator.DeleteItem = Nothing
        Me.AtendimentosBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.AtendimentosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.NewToolStripButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.PrintToolStripButton, Me.toolStripSeparator, Me.CutToolStripButton, Me.CopyToolStripButton, Me.PasteToolStripButton, Me.toolStripSeparator1, Me.HelpToolStripButton})
        Me.AtendimentosBindingNavigator.Location = New System.Drawing.Point(163, 48)
        Me.AtendimentosBindingNavigator.MoveFirstItem = Nothing
        Me.AtendimentosBindingNavigator.MoveLastItem = Nothing
        Me.AtendimentosBindingNavigator.MoveNextItem = Nothing
        Me.AtendimentosBindingNavigator.MovePreviousItem = Nothing
        Me.AtendimentosBindingNavigator.Name = "AtendimentosBindingNavigator"
        Me.AtendimentosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem1
        Me.AtendimentosBindingNavigator.Size = New System.Drawing.Size(307, 25)
        Me.AtendimentosBindingNavigator.TabIndex = 270
        Me.AtendimentosBindingNavigator.Text = "BindingNavigator1"
        Me.AtendimentosBindingNavigator.Visible = False
        'BindingNavigatorCountItem1
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem1.Text = "of {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "Total number of items"
        'BindingNavigatorSeparator3
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 25)
        'BindingNavigatorPositionItem1
        Me.BindingNavigatorPositionItem1.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorPositionItem1.ToolTipText = "Current position"
        'BindingNavigatorSeparator4
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 25)
        'NewToolStripButton
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.NewToolStripButton.Text = "&New"
        'OpenToolStripButton
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.OpenToolStripButton.Text = "&Open"
        'SaveToolStripButton
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton.Text = "&Save"
        'PrintToolStripButton
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintToolStripButton.Text = "&Print"
        'toolStripSeparator
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 25)
        'CutToolStripButton
        Me.CutToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CutToolStripButton.Image = CType(resources.GetObject("CutToolStripButton.Image"), System.Drawing.Image)
        Me.CutToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripButton.Name = "CutToolStripButton"
        Me.CutToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.CutToolStripButton.Text = "C&ut"
        'CopyToolStripButton
        Me.CopyToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CopyToolStripButton.Image = CType(resources.GetObject("CopyToolStripButton.Image"), System.Drawing.Image)
        Me.CopyToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripButton.Name = "CopyToolStripButton"
        Me.CopyToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.CopyToolStripButton.Text = "&Copy"
        'PasteToolStripButton
        Me.PasteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PasteToolStripButton.Image = CType(resources.GetObject("PasteToolStripButton.Image"), System.Drawing.Image)
        Me.PasteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolStripButton.Name = "PasteToolStripButton"
        Me.PasteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PasteToolStripButton.Text = "&Paste"
        'toolStripSeparator1
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        'HelpToolStripButton
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.HelpToolStripButton.Text = "He&lp"
        'TextBox6
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtendimentosBindingSource, "DiagOciden", True))
        Me.TextBox6.Location = New System.Drawing.Point(121, 345)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox6.Size = New System.Drawing.Size(380, 25)
        Me.TextBox6.TabIndex = 8
        'AtendimentosBindingSource
        Me.AtendimentosBindingSource.DataSource = Me.PacientesBindingSource
        Me.AtendimentosBindingSource.DataMember = "PacientesAtendimentos"
        'TextBox5
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtendimentosBindingSource, "Pulso", True))
        Me.TextBox5.Location = New System.Drawing.Point(70, 283)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox5.Size = New System.Drawing.Size(431, 25)
        Me.TextBox5.TabIndex = 6
        'TextBox3
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtendimentosBindingSource, "DiagMTC", True))
        Me.TextBox3.Location = New System.Drawing.Point(121, 314)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox3.Size = New System.Drawing.Size(380, 25)
        Me.TextBox3.TabIndex = 7
        'TextBox1
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtendimentosBindingSource, "Lingua", True))
        Me.TextBox1.Location = New System.Drawing.Point(70, 252)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(431, 25)
        Me.TextBox1.TabIndex = 5
        'Button1
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(182, 391)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(63, 23)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Tratar"
        Me.Button1.UseVisualStyleBackColor = False
        'Data_atendimentoLabel2
        Me.Data_atendimentoLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtendimentosBindingSource, "Data atendimento", True))
        Me.Data_atendimentoLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Data_atendimentoLabel2.ForeColor = System.Drawing.Color.Navy
        Me.Data_atendimentoLabel2.Location = New System.Drawing.Point(16, 16)
        Me.Data_atendimentoLabel2.Name = "Data_atendimentoLabel2"
        Me.Data_atendimentoLabel2.Size = New System.Drawing.Size(229, 30)
        Me.Data_atendimentoLabel2.TabIndex = 68
        Me.Data_atendimentoLabel2.Text = "Label"
        Me.Data_atendimentoLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Panel6
        Me.Panel6.Location = New System.Drawing.Point(507, 447)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(200, 19)
        Me.Panel6.TabIndex = 71
        'Panel5
        Me.Panel5.Location = New System.Drawing.Point(697, 120)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(12, 337)
        Me.Panel5.TabIndex = 70
        'SintomaHojeTextBox
        Me.SintomaHojeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtendimentosBindingSource, "SintomaHoje", True))
        Me.SintomaHojeTextBox.Location = New System.Drawing.Point(266, 100)
        Me.SintomaHojeTextBox.Multiline = True
        Me.SintomaHojeTextBox.Name = "SintomaHojeTextBox"
        Me.SintomaHojeTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SintomaHojeTextBox.Size = New System.Drawing.Size(235, 135)
        Me.SintomaHojeTextBox.TabIndex = 4
        'Panel4
        Me.Panel4.Location = New System.Drawing.Point(509, 120)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(40, 337)
        Me.Panel4.TabIndex = 69
        'TratRalizadoTextBox
        Me.TratRalizadoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtendimentosBindingSource, "TratRalizado", True))
        Me.TratRalizadoTextBox.Location = New System.Drawing.Point(10, 416)
        Me.TratRalizadoTextBox.Multiline = True
        Me.TratRalizadoTextBox.Name = "TratRalizadoTextBox"
        Me.TratRalizadoTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TratRalizadoTextBox.Size = New System.Drawing.Size(235, 160)
        Me.TratRalizadoTextBox.TabIndex = 9
        'EVATextBox
        Me.EVATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtendimentosBindingSource, "EVA", True))
        Me.EVATextBox.Location = New System.Drawing.Point(453, 76)
        Me.EVATextBox.Name = "EVATextBox"
        Me.EVATextBox.Size = New System.Drawing.Size(48, 21)
        Me.EVATextBox.TabIndex = 2
        Me.EVATextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'EvoluçãoTextBox
        Me.EvoluçãoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtendimentosBindingSource, "Evolução", True))
        Me.EvoluçãoTextBox.Location = New System.Drawing.Point(15, 100)
        Me.EvoluçãoTextBox.Multiline = True
        Me.EvoluçãoTextBox.Name = "EvoluçãoTextBox"
        Me.EvoluçãoTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EvoluçãoTextBox.Size = New System.Drawing.Size(235, 135)
        Me.EvoluçãoTextBox.TabIndex = 3
        'OBSTextBox
        Me.OBSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtendimentosBindingSource, "OBS", True))
        Me.OBSTextBox.Location = New System.Drawing.Point(263, 416)
        Me.OBSTextBox.Multiline = True
        Me.OBSTextBox.Name = "OBSTextBox"
        Me.OBSTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.OBSTextBox.Size = New System.Drawing.Size(235, 160)
        Me.OBSTextBox.TabIndex = 13
        'AtendimentosDataGridView
        Me.AtendimentosDataGridView.AllowUserToAddRows = False
        Me.AtendimentosDataGridView.AllowUserToDeleteRows = False
        Me.AtendimentosDataGridView.AutoGenerateColumns = False
        Me.AtendimentosDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AtendimentosDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AtendimentosDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataAtendimentoDataGridViewTextBoxColumn})
        Me.AtendimentosDataGridView.DataSource = Me.AtendimentosBindingSource
        Me.AtendimentosDataGridView.Location = New System.Drawing.Point(509, 120)
        Me.AtendimentosDataGridView.Name = "AtendimentosDataGridView"
        Me.AtendimentosDataGridView.ReadOnly = True
        Me.AtendimentosDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.AtendimentosDataGridView.Size = New System.Drawing.Size(190, 330)
        Me.AtendimentosDataGridView.TabIndex = 49
        'DataAtendimentoDataGridViewTextBoxColumn
        Me.DataAtendimentoDataGridViewTextBoxColumn.DataPropertyName = "Data atendimento"
        Me.DataAtendimentoDataGridViewTextBoxColumn.HeaderText = "Data atendimento"
        Me.DataAtendimentoDataGridViewTextBoxColumn.Name = "DataAtendimentoDataGridViewTextBoxColumn"
        Me.DataAtendimentoDataGridViewTextBoxColumn.ReadOnly = True
        Me.DataAtendimentoDataGridViewTextBoxColumn.Width = 145
        'Button8
        Me.Button8.Image = My.Resources.Resources.Cima_1
        Me.Button8.Location = New System.Drawing.Point(522, 74)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(47, 44)
        Me.Button8.TabIndex = 50
        Me.Button8.UseVisualStyleBackColor = True
        'Button7
        Me.Button7.Image = My.Resources.Resources.Baixo_1
        Me.Button7.Location = New System.Drawing.Point(663, 74)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(47, 44)
        Me.Button7.TabIndex = 53
        Me.Button7.UseVisualStyleBackColor = True
        'Button6
        Me.Button6.Image = My.Resources.Resources.AG00085_
        Me.Button6.Location = New System.Drawing.Point(569, 74)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(47, 44)
        Me.Button6.TabIndex = 51
        Me.Button6.UseVisualStyleBackColor = True
        'Button5
        Me.Button5.Image = My.Resources.Resources.AG00090_
        Me.Button5.Location = New System.Drawing.Point(616, 74)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(47, 44)
        Me.Button5.TabIndex = 52
        Me.Button5.UseVisualStyleBackColor = True
        'PacientesTableAdapter
        Me.PacientesTableAdapter.ClearBeforeFill = True
        'TableAdapterManager
        Me.TableAdapterManager.AtendimentosTableAdapter = Me.AtendimentosTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.DataTableAdapter = Nothing
        Me.TableAdapterManager.PacientesTableAdapter = Me.PacientesTableAdapter
        Me.TableAdapterManager.SalaTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ATLAS.solvania_CADDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        'AtendimentosTableAdapter
        Me.AtendimentosTableAdapter.ClearBeforeFill = True
        'OpenFileDialog1
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        'Label6
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.ForeColor = System.Drawing.Color.Navy
        Label6.Location = New System.Drawing.Point(39, 9)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(118, 15)
        Label6.TabIndex = 237
        Label6.Text = "Data do Cadastro"
        'Paciente
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1042, 592)
        Me.Controls.Add(Me.PacientesDataGridView)
        Me.Controls.Add(Me.TextBoxBUSCA)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.AddPACIENTE)
        Me.Controls.Add(Me.DelPACIENTE)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Paciente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pacientes"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.FotoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PacientesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Solvania_CADDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.Imagem_de_EXAMES_03PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Imagem_de_EXAMES_02PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Imagem_de_EXAMESPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.AtendimentosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AtendimentosBindingNavigator.ResumeLayout(False)
        Me.AtendimentosBindingNavigator.PerformLayout()
        CType(Me.AtendimentosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AtendimentosDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PacientesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents TextBoxBUSCA As System.Windows.Forms.TextBox
    Friend WithEvents DelPACIENTE As System.Windows.Forms.Button
    Friend WithEvents PacientesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents AddPACIENTE As System.Windows.Forms.Button
    Friend WithEvents Solvania_CADDataSet As ATLAS.solvania_CADDataSet
    Friend WithEvents PacientesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PacientesTableAdapter As ATLAS.solvania_CADDataSetTableAdapters.PacientesTableAdapter
    Friend WithEvents TableAdapterManager As ATLAS.solvania_CADDataSetTableAdapters.TableAdapterManager
    Friend WithEvents AtendimentosTableAdapter As ATLAS.solvania_CADDataSetTableAdapters.AtendimentosTableAdapter
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Data_atendimentoLabel2 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents SintomaHojeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TratRalizadoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EVATextBox As System.Windows.Forms.TextBox
    Friend WithEvents EvoluçãoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OBSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DelATENDIMENTO As System.Windows.Forms.Button
    Friend WithEvents AtendimentosDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents ImagemExame_03_coment_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ImagemExame_02_coment_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ImagemExame_01_coment_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents EXAMES_REALIZADOSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TRAT___MED_ATUALTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TRAT___MED_ANTERIORTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Imagem_de_EXAMES_03PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Imagem_de_EXAMES_02PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Imagem_de_EXAMESPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents FREQUÊNCIATextBox As System.Windows.Forms.TextBox
    Friend WithEvents FATOR_MELHORATextBox As System.Windows.Forms.TextBox
    Friend WithEvents FATOR_PIORATextBox As System.Windows.Forms.TextBox
    Friend WithEvents CARACTERÍSTICA_DORTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IRRADIAÇÕESTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LOCALIZAÇÃOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HISTÓRICOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ACOMP_MÉDICOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DOENÇAS___FAMILIARESTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents QUEIXA4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents QUEIXA3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents QUEIXA2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents QUEIXA1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents OcupaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Obs_DepressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Obs_AnsiedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Obs_EstresTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Obs_tensãoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Obs_DrogaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Obs_EtilTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Obs_TabagTextBox As System.Windows.Forms.TextBox
End Class
