Option Strict Off
Option Explicit On

Partial Public Class solvania_CADDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PacientesDataTable
        Inherits Global.System.Data.TypedTableBase(Of PacientesRow)
        
        Private columnCódigo_do_Paciente As Global.System.Data.DataColumn
        
        Private columnNOME As Global.System.Data.DataColumn
        
        Private columnFoto As Global.System.Data.DataColumn
        
        Private columnDATA As Global.System.Data.DataColumn
        
        Private columnNASC As Global.System.Data.DataColumn
        
        Private columnIDADE As Global.System.Data.DataColumn
        
        Private columnSexo As Global.System.Data.DataColumn
        
        Private columnEST_CIVIL As Global.System.Data.DataColumn
        
        Private columnPROF As Global.System.Data.DataColumn
        
        Private columnRG As Global.System.Data.DataColumn
        
        Private columnCPF As Global.System.Data.DataColumn
        
        Private columnTEL As Global.System.Data.DataColumn
        
        Private columnBairro As Global.System.Data.DataColumn
        
        Private columnFAX As Global.System.Data.DataColumn
        
        Private columnCEL As Global.System.Data.DataColumn
        
        Private _columnE_MAIL As Global.System.Data.DataColumn
        
        Private columnEND As Global.System.Data.DataColumn
        
        Private columnCEP As Global.System.Data.DataColumn
        
        Private columnCIDADE As Global.System.Data.DataColumn
        
        Private columnESTADO As Global.System.Data.DataColumn
        
        Private columnOBS_Cadastro As Global.System.Data.DataColumn
        
        Private columnQUEIXA1 As Global.System.Data.DataColumn
        
        Private columnQUEIXA2 As Global.System.Data.DataColumn
        
        Private columnQUEIXA3 As Global.System.Data.DataColumn
        
        Private columnQUEIXA4 As Global.System.Data.DataColumn
        
        Private column5ª_QUEIXA As Global.System.Data.DataColumn
        
        Private columnOcupa As Global.System.Data.DataColumn
        
        Private columnTENSÃO As Global.System.Data.DataColumn
        
        Private columnObs_tensão As Global.System.Data.DataColumn
        
        Private columnObs_Estres As Global.System.Data.DataColumn
        
        Private columnESTRESSE As Global.System.Data.DataColumn
        
        Private columnANSIEDADE As Global.System.Data.DataColumn
        
        Private columnObs_Ansied As Global.System.Data.DataColumn
        
        Private columnDEPRESSÃO As Global.System.Data.DataColumn
        
        Private columnObs_Depress As Global.System.Data.DataColumn
        
        Private columnTABAGISMO As Global.System.Data.DataColumn
        
        Private columnObs_Tabag As Global.System.Data.DataColumn
        
        Private columnETILISMO As Global.System.Data.DataColumn
        
        Private columnObs_Etil As Global.System.Data.DataColumn
        
        Private columnDROGAS As Global.System.Data.DataColumn
        
        Private columnObs_Droga As Global.System.Data.DataColumn
        
        Private _columnDOENÇAS___FAMILIARES As Global.System.Data.DataColumn
        
        Private columnATIV_FÍSICA As Global.System.Data.DataColumn
        
        Private columnQUALIDADE_SONO As Global.System.Data.DataColumn
        
        Private columnACOMP_MÉDICO As Global.System.Data.DataColumn
        
        Private columnHISTÓRICO As Global.System.Data.DataColumn
        
        Private columnLOCALIZAÇÃO As Global.System.Data.DataColumn
        
        Private columnIRRADIAÇÕES As Global.System.Data.DataColumn
        
        Private columnCARACTERÍSTICA_DOR As Global.System.Data.DataColumn
        
        Private columnFREQUÊNCIA As Global.System.Data.DataColumn
        
        Private columnSINTOMA_ASSOC As Global.System.Data.DataColumn
        
        Private columnFATOR_PIORA As Global.System.Data.DataColumn
        
        Private columnFATOR_MELHORA As Global.System.Data.DataColumn
        
        Private _columnTRAT___MED_ANTERIOR As Global.System.Data.DataColumn
        
        Private _columnTRAT___MED_ATUAL As Global.System.Data.DataColumn
        
        Private columnEXAMES_REALIZADOS As Global.System.Data.DataColumn
        
        Private columnImagem_de_EXAMES As Global.System.Data.DataColumn
        
        Private _columnImagemExame_01_coment_ As Global.System.Data.DataColumn
        
        Private _columnImagem_de_EXAMES_02 As Global.System.Data.DataColumn
        
        Private _columnImagemExame_02_coment_ As Global.System.Data.DataColumn
        
        Private _columnImagem_de_EXAMES_03 As Global.System.Data.DataColumn
        
        Private _columnImagemExame_03_coment_ As Global.System.Data.DataColumn
        
        Private _columnImagem_de_EXAMES_04 As Global.System.Data.DataColumn
        
        Private _columnImagemExame_04_coment_ As Global.System.Data.DataColumn
        
        Private columnGRAU_DE_DOR As Global.System.Data.DataColumn
        
        Private columnFIGURA_POSTURAL As Global.System.Data.DataColumn
        
        Private columnAVAL_POSTURAL As Global.System.Data.DataColumn
        
        Private columnFIGURA_DOR As Global.System.Data.DataColumn
        
        Private _columnHIPÓTESE_DIAG___1ª_QUEIXA As Global.System.Data.DataColumn
        
        Private _columnHIPÓTESE_DIAG___2ª_QUEIXA As Global.System.Data.DataColumn
        
        Private _columnHIPÓTESE_DIAG___3ª_QUEIXA As Global.System.Data.DataColumn
        
        Private _columnHIPÓTESE_DIAG___4ª_QUEIXA As Global.System.Data.DataColumn
        
        Private _columnHIPÓTESE_DIAG___5ª_QUEIXA As Global.System.Data.DataColumn
        
        Private columnNascimento As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _TRAT___MED_ANTERIORColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnTRAT___MED_ANTERIOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _TRAT___MED_ATUALColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnTRAT___MED_ATUAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EXAMES_REALIZADOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXAMES_REALIZADOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Imagem_de_EXAMESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImagem_de_EXAMES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _ImagemExame_01_coment_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnImagemExame_01_coment_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Imagem_de_EXAMES_02Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnImagem_de_EXAMES_02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _ImagemExame_02_coment_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnImagemExame_02_coment_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Imagem_de_EXAMES_03Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnImagem_de_EXAMES_03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _ImagemExame_03_coment_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnImagemExame_03_coment_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Imagem_de_EXAMES_04Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnImagem_de_EXAMES_04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _ImagemExame_04_coment_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnImagemExame_04_coment_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GRAU_DE_DORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRAU_DE_DOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FIGURA_POSTURALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIGURA_POSTURAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AVAL_POSTURALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAVAL_POSTURAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FIGURA_DORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIGURA_DOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _HIPÓTESE_DIAG___1ª_QUEIXAColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnHIPÓTESE_DIAG___1ª_QUEIXA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _HIPÓTESE_DIAG___2ª_QUEIXAColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnHIPÓTESE_DIAG___2ª_QUEIXA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _HIPÓTESE_DIAG___3ª_QUEIXAColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnHIPÓTESE_DIAG___3ª_QUEIXA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _HIPÓTESE_DIAG___4ª_QUEIXAColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnHIPÓTESE_DIAG___4ª_QUEIXA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _HIPÓTESE_DIAG___5ª_QUEIXAColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnHIPÓTESE_DIAG___5ª_QUEIXA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NascimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNascimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PacientesRow
            Get
                Return CType(Me.Rows(index),PacientesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PacientesRowChanging As PacientesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PacientesRowChanged As PacientesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PacientesRowDeleting As PacientesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PacientesRowDeleted As PacientesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPacientesRow(ByVal row As PacientesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPacientesRow( _
                    ByVal NOME As String,  _
                    ByVal Foto() As Byte,  _
                    ByVal DATA As Date,  _
                    ByVal NASC As Date,  _
                    ByVal IDADE As String,  _
                    ByVal Sexo As String,  _
                    ByVal EST_CIVIL As String,  _
                    ByVal PROF As String,  _
                    ByVal RG As String,  _
                    ByVal CPF As String,  _
                    ByVal TEL As String,  _
                    ByVal Bairro As String,  _
                    ByVal FAX As String,  _
                    ByVal CEL As String,  _
                    ByVal _E_MAIL As String,  _
                    ByVal _END As String,  _
                    ByVal CEP As String,  _
                    ByVal CIDADE As String,  _
                    ByVal ESTADO As String,  _
                    ByVal OBS_Cadastro As String,  _
                    ByVal QUEIXA1 As String,  _
                    ByVal QUEIXA2 As String,  _
                    ByVal QUEIXA3 As String,  _
                    ByVal QUEIXA4 As String,  _
                    ByVal _5ª_QUEIXA As String,  _
                    ByVal Ocupa As String,  _
                    ByVal TENSÃO As Boolean,  _
                    ByVal Obs_tensão As String,  _
                    ByVal Obs_Estres As String,  _
                    ByVal ESTRESSE As Boolean,  _
                    ByVal ANSIEDADE As Boolean,  _
                    ByVal Obs_Ansied As String,  _
                    ByVal DEPRESSÃO As Boolean,  _
                    ByVal Obs_Depress As String,  _
                    ByVal TABAGISMO As Boolean,  _
                    ByVal Obs_Tabag As String,  _
                    ByVal ETILISMO As Boolean,  _
                    ByVal Obs_Etil As String,  _
                    ByVal DROGAS As Boolean,  _
                    ByVal Obs_Droga As String,  _
                    ByVal _DOENÇAS___FAMILIARES As String,  _
                    ByVal ATIV_FÍSICA As String,  _
                    ByVal QUALIDADE_SONO As String,  _
                    ByVal ACOMP_MÉDICO As String,  _
                    ByVal HISTÓRICO As String,  _
                    ByVal LOCALIZAÇÃO As String,  _
                    ByVal IRRADIAÇÕES As String,  _
                    ByVal CARACTERÍSTICA_DOR As String,  _
                    ByVal FREQUÊNCIA As String,  _
                    ByVal SINTOMA_ASSOC As String,  _
                    ByVal FATOR_PIORA As String,  _
                    ByVal FATOR_MELHORA As String,  _
                    ByVal _TRAT___MED_ANTERIOR As String,  _
                    ByVal _TRAT___MED_ATUAL As String,  _
                    ByVal EXAMES_REALIZADOS As String,  _
                    ByVal Imagem_de_EXAMES() As Byte,  _
                    ByVal _ImagemExame_01_coment_ As String,  _
                    ByVal _Imagem_de_EXAMES_02() As Byte,  _
                    ByVal _ImagemExame_02_coment_ As String,  _
                    ByVal _Imagem_de_EXAMES_03() As Byte,  _
                    ByVal _ImagemExame_03_coment_ As String,  _
                    ByVal _Imagem_de_EXAMES_04() As Byte,  _
                    ByVal _ImagemExame_04_coment_ As String,  _
                    ByVal GRAU_DE_DOR As String,  _
                    ByVal FIGURA_POSTURAL() As Byte,  _
                    ByVal AVAL_POSTURAL As String,  _
                    ByVal FIGURA_DOR() As Byte,  _
                    ByVal _HIPÓTESE_DIAG___1ª_QUEIXA As String,  _
                    ByVal _HIPÓTESE_DIAG___2ª_QUEIXA As String,  _
                    ByVal _HIPÓTESE_DIAG___3ª_QUEIXA As String,  _
                    ByVal _HIPÓTESE_DIAG___4ª_QUEIXA As String,  _
                    ByVal _HIPÓTESE_DIAG___5ª_QUEIXA As String,  _
                    ByVal Nascimento As String) As PacientesRow
            Dim rowPacientesRow As PacientesRow = CType(Me.NewRow,PacientesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NOME, Foto, DATA, NASC, IDADE, Sexo, EST_CIVIL, PROF, RG, CPF, TEL, Bairro, FAX, CEL, _E_MAIL, _END, CEP, CIDADE, ESTADO, OBS_Cadastro, QUEIXA1, QUEIXA2, QUEIXA3, QUEIXA4, _5ª_QUEIXA, Ocupa, TENSÃO, Obs_tensão, Obs_Estres, ESTRESSE, ANSIEDADE, Obs_Ansied, DEPRESSÃO, Obs_Depress, TABAGISMO, Obs_Tabag, ETILISMO, Obs_Etil, DROGAS, Obs_Droga, _DOENÇAS___FAMILIARES, ATIV_FÍSICA, QUALIDADE_SONO, ACOMP_MÉDICO, HISTÓRICO, LOCALIZAÇÃO, IRRADIAÇÕES, CARACTERÍSTICA_DOR, FREQUÊNCIA, SINTOMA_ASSOC, FATOR_PIORA, FATOR_MELHORA, _TRAT___MED_ANTERIOR, _TRAT___MED_ATUAL, EXAMES_REALIZADOS, Imagem_de_EXAMES, _ImagemExame_01_coment_, _Imagem_de_EXAMES_02, _ImagemExame_02_coment_, _Imagem_de_EXAMES_03, _ImagemExame_03_coment_, _Imagem_de_EXAMES_04, _ImagemExame_04_coment_, GRAU_DE_DOR, FIGURA_POSTURAL, AVAL_POSTURAL, FIGURA_DOR, _HIPÓTESE_DIAG___1ª_QUEIXA, _HIPÓTESE_DIAG___2ª_QUEIXA, _HIPÓTESE_DIAG___3ª_QUEIXA, _HIPÓTESE_DIAG___4ª_QUEIXA, _HIPÓTESE_DIAG___5ª_QUEIXA, Nascimento}
            rowPacientesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPacientesRow)
            Return rowPacientesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCódigo_do_Paciente(ByVal Código_do_Paciente As Integer) As PacientesRow
            Return CType(Me.Rows.Find(New Object() {Código_do_Paciente}),PacientesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PacientesDataTable = CType(MyBase.Clone,PacientesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PacientesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCódigo_do_Paciente = MyBase.Columns("Código do Paciente")
            Me.columnNOME = MyBase.Columns("NOME")
            Me.columnFoto = MyBase.Columns("Foto")
            Me.columnDATA = MyBase.Columns("DATA")
            Me.columnNASC = MyBase.Columns("NASC")
            Me.columnIDADE = MyBase.Columns("IDADE")
            Me.columnSexo = MyBase.Columns("Sexo")
            Me.columnEST_CIVIL = MyBase.Columns("EST CIVIL")
            Me.columnPROF = MyBase.Columns("PROF")
            Me.columnRG = MyBase.Columns("RG")
            Me.columnCPF = MyBase.Columns("CPF")
            Me.columnTEL = MyBase.Columns("TEL")
            Me.columnBairro = MyBase.Columns("Bairro")
            Me.columnFAX = MyBase.Columns("FAX")
            Me.columnCEL = MyBase.Columns("CEL")
            Me._columnE_MAIL = MyBase.Columns("E-MAIL")
            Me.columnEND = MyBase.Columns("END")
            Me.columnCEP = MyBase.Columns("CEP")
            Me.columnCIDADE = MyBase.Columns("CIDADE")
            Me.columnESTADO = MyBase.Columns("ESTADO")
            Me.columnOBS_Cadastro = MyBase.Columns("OBS_Cadastro")
            Me.columnQUEIXA1 = MyBase.Columns("QUEIXA1")
            Me.columnQUEIXA2 = MyBase.Columns("QUEIXA2")
            Me.columnQUEIXA3 = MyBase.Columns("QUEIXA3")
            Me.columnQUEIXA4 = MyBase.Columns("QUEIXA4")
            Me.column5ª_QUEIXA = MyBase.Columns("5ª QUEIXA")
            Me.columnOcupa = MyBase.Columns("Ocupa")
            Me.columnTENSÃO = MyBase.Columns("TENSÃO")
            Me.columnObs_tensão = MyBase.Columns("Obs_tensão")
            Me.columnObs_Estres = MyBase.Columns("Obs_Estres")
            Me.columnESTRESSE = MyBase.Columns("ESTRESSE")
            Me.columnANSIEDADE = MyBase.Columns("ANSIEDADE")
            Me.columnObs_Ansied = MyBase.Columns("Obs_Ansied")
            Me.columnDEPRESSÃO = MyBase.Columns("DEPRESSÃO")
            Me.columnObs_Depress = MyBase.Columns("Obs_Depress")
            Me.columnTABAGISMO = MyBase.Columns("TABAGISMO")
            Me.columnObs_Tabag = MyBase.Columns("Obs_Tabag")
            Me.columnETILISMO = MyBase.Columns("ETILISMO")
            Me.columnObs_Etil = MyBase.Columns("Obs_Etil")
            Me.columnDROGAS = MyBase.Columns("DROGAS")
            Me.columnObs_Droga = MyBase.Columns("Obs_Droga")
            Me._columnDOENÇAS___FAMILIARES = MyBase.Columns("DOENÇAS / FAMILIARES")
            Me.columnATIV_FÍSICA = MyBase.Columns("ATIV FÍSICA")
            Me.columnQUALIDADE_SONO = MyBase.Columns("QUALIDADE SONO")
            Me.columnACOMP_MÉDICO = MyBase.Columns("ACOMP MÉDICO")
            Me.columnHISTÓRICO = MyBase.Columns("HISTÓRICO")
            Me.columnLOCALIZAÇÃO = MyBase.Columns("LOCALIZAÇÃO")
            Me.columnIRRADIAÇÕES = MyBase.Columns("IRRADIAÇÕES")
            Me.columnCARACTERÍSTICA_DOR = MyBase.Columns("CARACTERÍSTICA DOR")
            Me.columnFREQUÊNCIA = MyBase.Columns("FREQUÊNCIA")
            Me.columnSINTOMA_ASSOC = MyBase.Columns("SINTOMA ASSOC")
            Me.columnFATOR_PIORA = MyBase.Columns("FATOR PIORA")
            Me.columnFATOR_MELHORA = MyBase.Columns("FATOR MELHORA")
            Me._columnTRAT___MED_ANTERIOR = MyBase.Columns("TRAT / MED ANTERIOR")
            Me._columnTRAT___MED_ATUAL = MyBase.Columns("TRAT / MED ATUAL")
            Me.columnEXAMES_REALIZADOS = MyBase.Columns("EXAMES REALIZADOS")
            Me.columnImagem_de_EXAMES = MyBase.Columns("Imagem de EXAMES")
            Me._columnImagemExame_01_coment_ = MyBase.Columns("ImagemExame-01(coment)")
            Me._columnImagem_de_EXAMES_02 = MyBase.Columns("Imagem de EXAMES-02")
            Me._columnImagemExame_02_coment_ = MyBase.Columns("ImagemExame-02(coment)")
            Me._columnImagem_de_EXAMES_03 = MyBase.Columns("Imagem de EXAMES-03")
            Me._columnImagemExame_03_coment_ = MyBase.Columns("ImagemExame-03(coment)")
            Me._columnImagem_de_EXAMES_04 = MyBase.Columns("Imagem de EXAMES-04")
            Me._columnImagemExame_04_coment_ = MyBase.Columns("ImagemExame-04(coment)")
            Me.columnGRAU_DE_DOR = MyBase.Columns("GRAU DE DOR")
            Me.columnFIGURA_POSTURAL = MyBase.Columns("FIGURA POSTURAL")
            Me.columnAVAL_POSTURAL = MyBase.Columns("AVAL POSTURAL")
            Me.columnFIGURA_DOR = MyBase.Columns("FIGURA DOR")
            Me._columnHIPÓTESE_DIAG___1ª_QUEIXA = MyBase.Columns("HIPÓTESE DIAG - 1ª QUEIXA")
            Me._columnHIPÓTESE_DIAG___2ª_QUEIXA = MyBase.Columns("HIPÓTESE DIAG - 2ª QUEIXA")
            Me._columnHIPÓTESE_DIAG___3ª_QUEIXA = MyBase.Columns("HIPÓTESE DIAG - 3ª QUEIXA")
            Me._columnHIPÓTESE_DIAG___4ª_QUEIXA = MyBase.Columns("HIPÓTESE DIAG - 4ª QUEIXA")
            Me._columnHIPÓTESE_DIAG___5ª_QUEIXA = MyBase.Columns("HIPÓTESE DIAG - 5ª QUEIXA")
            Me.columnNascimento = MyBase.Columns("Nascimento")
        End Sub
        
    End Class
    
End Class
