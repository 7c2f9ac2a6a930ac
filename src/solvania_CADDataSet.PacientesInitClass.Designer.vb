Partial Public Class solvania_CADDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PacientesDataTable
        Inherits Global.System.Data.TypedTableBase(Of PacientesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCódigo_do_Paciente = New Global.System.Data.DataColumn("Código do Paciente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCódigo_do_Paciente)
            Me.columnNOME = New Global.System.Data.DataColumn("NOME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOME)
            Me.columnFoto = New Global.System.Data.DataColumn("Foto", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoto)
            Me.columnDATA = New Global.System.Data.DataColumn("DATA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATA)
            Me.columnNASC = New Global.System.Data.DataColumn("NASC", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNASC)
            Me.columnIDADE = New Global.System.Data.DataColumn("IDADE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDADE)
            Me.columnSexo = New Global.System.Data.DataColumn("Sexo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSexo)
            Me.columnEST_CIVIL = New Global.System.Data.DataColumn("EST CIVIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEST_CIVIL)
            Me.columnPROF = New Global.System.Data.DataColumn("PROF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROF)
            Me.columnRG = New Global.System.Data.DataColumn("RG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRG)
            Me.columnCPF = New Global.System.Data.DataColumn("CPF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPF)
            Me.columnTEL = New Global.System.Data.DataColumn("TEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEL)
            Me.columnBairro = New Global.System.Data.DataColumn("Bairro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBairro)
            Me.columnFAX = New Global.System.Data.DataColumn("FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX)
            Me.columnCEL = New Global.System.Data.DataColumn("CEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCEL)
            Me._columnE_MAIL = New Global.System.Data.DataColumn("E-MAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnE_MAIL.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnE_MAIL")
            Me._columnE_MAIL.ExtendedProperties.Add("Generator_UserColumnName", "E-MAIL")
            MyBase.Columns.Add(Me._columnE_MAIL)
            Me.columnEND = New Global.System.Data.DataColumn("END", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnEND.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ENDColumn")
            Me.columnEND.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnEND")
            Me.columnEND.ExtendedProperties.Add("Generator_UserColumnName", "END")
            MyBase.Columns.Add(Me.columnEND)
            Me.columnCEP = New Global.System.Data.DataColumn("CEP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCEP)
            Me.columnCIDADE = New Global.System.Data.DataColumn("CIDADE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIDADE)
            Me.columnESTADO = New Global.System.Data.DataColumn("ESTADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESTADO)
            Me.columnOBS_Cadastro = New Global.System.Data.DataColumn("OBS_Cadastro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBS_Cadastro)
            Me.columnQUEIXA1 = New Global.System.Data.DataColumn("QUEIXA1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUEIXA1)
            Me.columnQUEIXA2 = New Global.System.Data.DataColumn("QUEIXA2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUEIXA2)
            Me.columnQUEIXA3 = New Global.System.Data.DataColumn("QUEIXA3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUEIXA3)
            Me.columnQUEIXA4 = New Global.System.Data.DataColumn("QUEIXA4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUEIXA4)
            Me.column5ª_QUEIXA = New Global.System.Data.DataColumn("5ª QUEIXA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column5ª_QUEIXA.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column5ª_QUEIXA")
            Me.column5ª_QUEIXA.ExtendedProperties.Add("Generator_UserColumnName", "5ª QUEIXA")
            MyBase.Columns.Add(Me.column5ª_QUEIXA)
            Me.columnOcupa = New Global.System.Data.DataColumn("Ocupa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOcupa)
            Me.columnTENSÃO = New Global.System.Data.DataColumn("TENSÃO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTENSÃO)
            Me.columnObs_tensão = New Global.System.Data.DataColumn("Obs_tensão", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObs_tensão)
            Me.columnObs_Estres = New Global.System.Data.DataColumn("Obs_Estres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObs_Estres)
            Me.columnESTRESSE = New Global.System.Data.DataColumn("ESTRESSE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESTRESSE)
            Me.columnANSIEDADE = New Global.System.Data.DataColumn("ANSIEDADE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnANSIEDADE)
            Me.columnObs_Ansied = New Global.System.Data.DataColumn("Obs_Ansied", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObs_Ansied)
            Me.columnDEPRESSÃO = New Global.System.Data.DataColumn("DEPRESSÃO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPRESSÃO)
            Me.columnObs_Depress = New Global.System.Data.DataColumn("Obs_Depress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObs_Depress)
            Me.columnTABAGISMO = New Global.System.Data.DataColumn("TABAGISMO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTABAGISMO)
            Me.columnObs_Tabag = New Global.System.Data.DataColumn("Obs_Tabag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObs_Tabag)
            Me.columnETILISMO = New Global.System.Data.DataColumn("ETILISMO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETILISMO)
            Me.columnObs_Etil = New Global.System.Data.DataColumn("Obs_Etil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObs_Etil)
            Me.columnDROGAS = New Global.System.Data.DataColumn("DROGAS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDROGAS)
            Me.columnObs_Droga = New Global.System.Data.DataColumn("Obs_Droga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObs_Droga)
            Me._columnDOENÇAS___FAMILIARES = New Global.System.Data.DataColumn("DOENÇAS / FAMILIARES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnDOENÇAS___FAMILIARES.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnDOENÇAS___FAMILIARES")
            Me._columnDOENÇAS___FAMILIARES.ExtendedProperties.Add("Generator_UserColumnName", "DOENÇAS / FAMILIARES")
            MyBase.Columns.Add(Me._columnDOENÇAS___FAMILIARES)
            Me.columnATIV_FÍSICA = New Global.System.Data.DataColumn("ATIV FÍSICA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATIV_FÍSICA)
            Me.columnQUALIDADE_SONO = New Global.System.Data.DataColumn("QUALIDADE SONO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUALIDADE_SONO)
            Me.columnACOMP_MÉDICO = New Global.System.Data.DataColumn("ACOMP MÉDICO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACOMP_MÉDICO)
            Me.columnHISTÓRICO = New Global.System.Data.DataColumn("HISTÓRICO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHISTÓRICO)
            Me.columnLOCALIZAÇÃO = New Global.System.Data.DataColumn("LOCALIZAÇÃO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCALIZAÇÃO)
            Me.columnIRRADIAÇÕES = New Global.System.Data.DataColumn("IRRADIAÇÕES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIRRADIAÇÕES)
            Me.columnCARACTERÍSTICA_DOR = New Global.System.Data.DataColumn("CARACTERÍSTICA DOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARACTERÍSTICA_DOR)
            Me.columnFREQUÊNCIA = New Global.System.Data.DataColumn("FREQUÊNCIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFREQUÊNCIA)
            Me.columnSINTOMA_ASSOC = New Global.System.Data.DataColumn("SINTOMA ASSOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSINTOMA_ASSOC)
            Me.columnFATOR_PIORA = New Global.System.Data.DataColumn("FATOR PIORA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFATOR_PIORA)
            Me.columnFATOR_MELHORA = New Global.System.Data.DataColumn("FATOR MELHORA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFATOR_MELHORA)
            Me._columnTRAT___MED_ANTERIOR = New Global.System.Data.DataColumn("TRAT / MED ANTERIOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnTRAT___MED_ANTERIOR.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnTRAT___MED_ANTERIOR")
            Me._columnTRAT___MED_ANTERIOR.ExtendedProperties.Add("Generator_UserColumnName", "TRAT / MED ANTERIOR")
            MyBase.Columns.Add(Me._columnTRAT___MED_ANTERIOR)
            Me._columnTRAT___MED_ATUAL = New Global.System.Data.DataColumn("TRAT / MED ATUAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnTRAT___MED_ATUAL.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnTRAT___MED_ATUAL")
            Me._columnTRAT___MED_ATUAL.ExtendedProperties.Add("Generator_UserColumnName", "TRAT / MED ATUAL")
            MyBase.Columns.Add(Me._columnTRAT___MED_ATUAL)
            Me.columnEXAMES_REALIZADOS = New Global.System.Data.DataColumn("EXAMES REALIZADOS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXAMES_REALIZADOS)
            Me.columnImagem_de_EXAMES = New Global.System.Data.DataColumn("Imagem de EXAMES", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImagem_de_EXAMES)
            Me._columnImagemExame_01_coment_ = New Global.System.Data.DataColumn("ImagemExame-01(coment)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnImagemExame_01_coment_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnImagemExame_01_coment_")
            Me._columnImagemExame_01_coment_.ExtendedProperties.Add("Generator_UserColumnName", "ImagemExame-01(coment)")
            MyBase.Columns.Add(Me._columnImagemExame_01_coment_)
            Me._columnImagem_de_EXAMES_02 = New Global.System.Data.DataColumn("Imagem de EXAMES-02", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            Me._columnImagem_de_EXAMES_02.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnImagem_de_EXAMES_02")
            Me._columnImagem_de_EXAMES_02.ExtendedProperties.Add("Generator_UserColumnName", "Imagem de EXAMES-02")
            MyBase.Columns.Add(Me._columnImagem_de_EXAMES_02)
            Me._columnImagemExame_02_coment_ = New Global.System.Data.DataColumn("ImagemExame-02(coment)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnImagemExame_02_coment_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnImagemExame_02_coment_")
            Me._columnImagemExame_02_coment_.ExtendedProperties.Add("Generator_UserColumnName", "ImagemExame-02(coment)")
            MyBase.Columns.Add(Me._columnImagemExame_02_coment_)
            Me._columnImagem_de_EXAMES_03 = New Global.System.Data.DataColumn("Imagem de EXAMES-03", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            Me._columnImagem_de_EXAMES_03.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnImagem_de_EXAMES_03")
            Me._columnImagem_de_EXAMES_03.ExtendedProperties.Add("Generator_UserColumnName", "Imagem de EXAMES-03")
            MyBase.Columns.Add(Me._columnImagem_de_EXAMES_03)
            Me._columnImagemExame_03_coment_ = New Global.System.Data.DataColumn("ImagemExame-03(coment)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnImagemExame_03_coment_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnImagemExame_03_coment_")
            Me._columnImagemExame_03_coment_.ExtendedProperties.Add("Generator_UserColumnName", "ImagemExame-03(coment)")
            MyBase.Columns.Add(Me._columnImagemExame_03_coment_)
            Me._columnImagem_de_EXAMES_04 = New Global.System.Data.DataColumn("Imagem de EXAMES-04", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            Me._columnImagem_de_EXAMES_04.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnImagem_de_EXAMES_04")
            Me._columnImagem_de_EXAMES_04.ExtendedProperties.Add("Generator_UserColumnName", "Imagem de EXAMES-04")
            MyBase.Columns.Add(Me._columnImagem_de_EXAMES_04)
            Me._columnImagemExame_04_coment_ = New Global.System.Data.DataColumn("ImagemExame-04(coment)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnImagemExame_04_coment_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnImagemExame_04_coment_")
            Me._columnImagemExame_04_coment_.ExtendedProperties.Add("Generator_UserColumnName", "ImagemExame-04(coment)")
            MyBase.Columns.Add(Me._columnImagemExame_04_coment_)
            Me.columnGRAU_DE_DOR = New Global.System.Data.DataColumn("GRAU DE DOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRAU_DE_DOR)
            Me.columnFIGURA_POSTURAL = New Global.System.Data.DataColumn("FIGURA POSTURAL", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIGURA_POSTURAL)
            Me.columnAVAL_POSTURAL = New Global.System.Data.DataColumn("AVAL POSTURAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVAL_POSTURAL)
            Me.columnFIGURA_DOR = New Global.System.Data.DataColumn("FIGURA DOR", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIGURA_DOR)
            Me._columnHIPÓTESE_DIAG___1ª_QUEIXA = New Global.System.Data.DataColumn("HIPÓTESE DIAG - 1ª QUEIXA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnHIPÓTESE_DIAG___1ª_QUEIXA.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnHIPÓTESE_DIAG___1ª_QUEIXA")
            Me._columnHIPÓTESE_DIAG___1ª_QUEIXA.ExtendedProperties.Add("Generator_UserColumnName", "HIPÓTESE DIAG - 1ª QUEIXA")
            MyBase.Columns.Add(Me._columnHIPÓTESE_DIAG___1ª_QUEIXA)
            Me._columnHIPÓTESE_DIAG___2ª_QUEIXA = New Global.System.Data.DataColumn("HIPÓTESE DIAG - 2ª QUEIXA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnHIPÓTESE_DIAG___2ª_QUEIXA.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnHIPÓTESE_DIAG___2ª_QUEIXA")
            Me._columnHIPÓTESE_DIAG___2ª_QUEIXA.ExtendedProperties.Add("Generator_UserColumnName", "HIPÓTESE DIAG - 2ª QUEIXA")
            MyBase.Columns.Add(Me._columnHIPÓTESE_DIAG___2ª_QUEIXA)
            Me._columnHIPÓTESE_DIAG___3ª_QUEIXA = New Global.System.Data.DataColumn("HIPÓTESE DIAG - 3ª QUEIXA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnHIPÓTESE_DIAG___3ª_QUEIXA.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnHIPÓTESE_DIAG___3ª_QUEIXA")
            Me._columnHIPÓTESE_DIAG___3ª_QUEIXA.ExtendedProperties.Add("Generator_UserColumnName", "HIPÓTESE DIAG - 3ª QUEIXA")
            MyBase.Columns.Add(Me._columnHIPÓTESE_DIAG___3ª_QUEIXA)
            Me._columnHIPÓTESE_DIAG___4ª_QUEIXA = New Global.System.Data.DataColumn("HIPÓTESE DIAG - 4ª QUEIXA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnHIPÓTESE_DIAG___4ª_QUEIXA.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnHIPÓTESE_DIAG___4ª_QUEIXA")
            Me._columnHIPÓTESE_DIAG___4ª_QUEIXA.ExtendedProperties.Add("Generator_UserColumnName", "HIPÓTESE DIAG - 4ª QUEIXA")
            MyBase.Columns.Add(Me._columnHIPÓTESE_DIAG___4ª_QUEIXA)
            Me._columnHIPÓTESE_DIAG___5ª_QUEIXA = New Global.System.Data.DataColumn("HIPÓTESE DIAG - 5ª QUEIXA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnHIPÓTESE_DIAG___5ª_QUEIXA.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnHIPÓTESE_DIAG___5ª_QUEIXA")
            Me._columnHIPÓTESE_DIAG___5ª_QUEIXA.ExtendedProperties.Add("Generator_UserColumnName", "HIPÓTESE DIAG - 5ª QUEIXA")
            MyBase.Columns.Add(Me._columnHIPÓTESE_DIAG___5ª_QUEIXA)
            Me.columnNascimento = New Global.System.Data.DataColumn("Nascimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNascimento)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCódigo_do_Paciente}, true))
            Me.columnCódigo_do_Paciente.AutoIncrement = true
            Me.columnCódigo_do_Paciente.AutoIncrementSeed = -1
            Me.columnCódigo_do_Paciente.AutoIncrementStep = -1
            Me.columnCódigo_do_Paciente.AllowDBNull = false
            Me.columnCódigo_do_Paciente.Unique = true
            Me.columnNOME.MaxLength = 60
            Me.columnIDADE.MaxLength = 50
            Me.columnSexo.MaxLength = 20
            Me.columnEST_CIVIL.MaxLength = 50
            Me.columnPROF.MaxLength = 50
            Me.columnRG.MaxLength = 50
            Me.columnCPF.MaxLength = 50
            Me.columnTEL.MaxLength = 50
            Me.columnBairro.MaxLength = 255
            Me.columnFAX.MaxLength = 50
            Me.columnCEL.MaxLength = 55
            Me._columnE_MAIL.MaxLength = 55
            Me.columnEND.MaxLength = 70
            Me.columnCEP.MaxLength = 20
            Me.columnCIDADE.MaxLength = 50
            Me.columnESTADO.MaxLength = 50
            Me.columnOBS_Cadastro.MaxLength = 536870910
            Me.columnQUEIXA1.MaxLength = 100
            Me.columnQUEIXA2.MaxLength = 100
            Me.columnQUEIXA3.MaxLength = 100
            Me.columnQUEIXA4.MaxLength = 100
            Me.column5ª_QUEIXA.MaxLength = 100
            Me.columnOcupa.MaxLength = 255
            Me.columnObs_tensão.MaxLength = 255
            Me.columnObs_Estres.MaxLength = 255
            Me.columnObs_Ansied.MaxLength = 255
            Me.columnObs_Depress.MaxLength = 255
            Me.columnObs_Tabag.MaxLength = 255
            Me.columnObs_Etil.MaxLength = 255
            Me.columnObs_Droga.MaxLength = 255
            Me._columnDOENÇAS___FAMILIARES.MaxLength = 536870910
            Me.columnATIV_FÍSICA.MaxLength = 255
            Me.columnQUALIDADE_SONO.MaxLength = 255
            Me.columnACOMP_MÉDICO.MaxLength = 536870910
            Me.columnHISTÓRICO.MaxLength = 536870910
            Me.columnLOCALIZAÇÃO.MaxLength = 255
            Me.columnIRRADIAÇÕES.MaxLength = 536870910
            Me.columnCARACTERÍSTICA_DOR.MaxLength = 255
            Me.columnFREQUÊNCIA.MaxLength = 255
            Me.columnSINTOMA_ASSOC.MaxLength = 255
            Me.columnFATOR_PIORA.MaxLength = 255
            Me.columnFATOR_MELHORA.MaxLength = 255
            Me._columnTRAT___MED_ANTERIOR.MaxLength = 255
            Me._columnTRAT___MED_ATUAL.MaxLength = 255
            Me.columnEXAMES_REALIZADOS.MaxLength = 255
            Me._columnImagemExame_01_coment_.MaxLength = 60
            Me._columnImagemExame_02_coment_.MaxLength = 60
            Me._columnImagemExame_03_coment_.MaxLength = 60
            Me._columnImagemExame_04_coment_.MaxLength = 60
            Me.columnGRAU_DE_DOR.MaxLength = 60
            Me.columnAVAL_POSTURAL.MaxLength = 536870910
            Me._columnHIPÓTESE_DIAG___1ª_QUEIXA.MaxLength = 255
            Me._columnHIPÓTESE_DIAG___2ª_QUEIXA.MaxLength = 255
            Me._columnHIPÓTESE_DIAG___3ª_QUEIXA.MaxLength = 255
            Me._columnHIPÓTESE_DIAG___4ª_QUEIXA.MaxLength = 255
            Me._columnHIPÓTESE_DIAG___5ª_QUEIXA.MaxLength = 255
            Me.columnNascimento.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPacientesRow() As PacientesRow
            Return CType(Me.NewRow,PacientesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PacientesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PacientesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PacientesRowChanged(Me, New PacientesRowChangeEvent(CType(e.Row,PacientesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PacientesRowChanging(Me, New PacientesRowChangeEvent(CType(e.Row,PacientesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PacientesRowDeleted(Me, New PacientesRowChangeEvent(CType(e.Row,PacientesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PacientesRowDeleting(Me, New PacientesRowChangeEvent(CType(e.Row,PacientesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePacientesRow(ByVal row As PacientesRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
