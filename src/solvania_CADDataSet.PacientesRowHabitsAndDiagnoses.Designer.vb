Partial Public Class solvania_CADDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PacientesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ETILISMO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePacientes.ETILISMOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ETILISMO' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes.ETILISMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Obs_Etil() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes.Obs_EtilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obs_Etil' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes.Obs_EtilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DROGAS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePacientes.DROGASColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DROGAS' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes.DROGASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Obs_Droga() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes.Obs_DrogaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obs_Droga' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes.Obs_DrogaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _DOENÇAS___FAMILIARES() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes._DOENÇAS___FAMILIARESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOENÇAS / FAMILIARES' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes._DOENÇAS___FAMILIARESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ATIV_FÍSICA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes.ATIV_FÍSICAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATIV FÍSICA' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes.ATIV_FÍSICAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QUALIDADE_SONO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes.QUALIDADE_SONOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QUALIDADE SONO' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes.QUALIDADE_SONOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ACOMP_MÉDICO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes.ACOMP_MÉDICOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACOMP MÉDICO' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes.ACOMP_MÉDICOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HISTÓRICO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes.HISTÓRICOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HISTÓRICO' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes.HISTÓRICOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOCALIZAÇÃO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes.LOCALIZAÇÃOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCALIZAÇÃO' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes.LOCALIZAÇÃOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IRRADIAÇÕES() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes.IRRADIAÇÕESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IRRADIAÇÕES' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes.IRRADIAÇÕESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CARACTERÍSTICA_DOR() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes.CARACTERÍSTICA_DORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CARACTERÍSTICA DOR' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes.CARACTERÍSTICA_DORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FREQUÊNCIA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes.FREQUÊNCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FREQUÊNCIA' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes.FREQUÊNCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SINTOMA_ASSOC() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes.SINTOMA_ASSOCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SINTOMA ASSOC' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes.SINTOMA_ASSOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FATOR_PIORA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes.FATOR_PIORAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FATOR PIORA' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes.FATOR_PIORAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FATOR_MELHORA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes.FATOR_MELHORAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FATOR MELHORA' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes.FATOR_MELHORAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _TRAT___MED_ANTERIOR() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes._TRAT___MED_ANTERIORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRAT / MED ANTERIOR' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes._TRAT___MED_ANTERIORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _TRAT___MED_ATUAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes._TRAT___MED_ATUALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRAT / MED ATUAL' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes._TRAT___MED_ATUALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EXAMES_REALIZADOS() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes.EXAMES_REALIZADOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXAMES REALIZADOS' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes.EXAMES_REALIZADOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Imagem_de_EXAMES() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablePacientes.Imagem_de_EXAMESColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imagem de EXAMES' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes.Imagem_de_EXAMESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ImagemExame_01_coment_() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes._ImagemExame_01_coment_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImagemExame-01(coment)' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes._ImagemExame_01_coment_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Imagem_de_EXAMES_02() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablePacientes._Imagem_de_EXAMES_02Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imagem de EXAMES-02' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes._Imagem_de_EXAMES_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ImagemExame_02_coment_() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes._ImagemExame_02_coment_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImagemExame-02(coment)' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes._ImagemExame_02_coment_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Imagem_de_EXAMES_03() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablePacientes._Imagem_de_EXAMES_03Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imagem de EXAMES-03' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes._Imagem_de_EXAMES_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ImagemExame_03_coment_() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes._ImagemExame_03_coment_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImagemExame-03(coment)' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes._ImagemExame_03_coment_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Imagem_de_EXAMES_04() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablePacientes._Imagem_de_EXAMES_04Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imagem de EXAMES-04' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes._Imagem_de_EXAMES_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ImagemExame_04_coment_() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes._ImagemExame_04_coment_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImagemExame-04(coment)' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes._ImagemExame_04_coment_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GRAU_DE_DOR() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes.GRAU_DE_DORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRAU DE DOR' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes.GRAU_DE_DORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FIGURA_POSTURAL() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablePacientes.FIGURA_POSTURALColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIGURA POSTURAL' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes.FIGURA_POSTURALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVAL_POSTURAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes.AVAL_POSTURALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AVAL POSTURAL' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes.AVAL_POSTURALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FIGURA_DOR() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablePacientes.FIGURA_DORColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIGURA DOR' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes.FIGURA_DORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _HIPÓTESE_DIAG___1ª_QUEIXA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes._HIPÓTESE_DIAG___1ª_QUEIXAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HIPÓTESE DIAG - 1ª QUEIXA' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes._HIPÓTESE_DIAG___1ª_QUEIXAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _HIPÓTESE_DIAG___2ª_QUEIXA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes._HIPÓTESE_DIAG___2ª_QUEIXAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HIPÓTESE DIAG - 2ª QUEIXA' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes._HIPÓTESE_DIAG___2ª_QUEIXAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _HIPÓTESE_DIAG___3ª_QUEIXA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes._HIPÓTESE_DIAG___3ª_QUEIXAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HIPÓTESE DIAG - 3ª QUEIXA' in table 'Pacientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes._HIPÓTESE_DIAG___3ª_QUEIXAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _HIPÓTESE_DIAG___4ª_QUEIXA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes._HIPÓTESE_DIAG___4ª_QUEIXAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HIPÓTESE DIAG - 4ª QUEIXA' in table 'Pacientes' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes._HIPÓTESE_DIAG___4ª_QUEIXAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _HIPÓTESE_DIAG___5ª_QUEIXA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePacientes._HIPÓTESE_DIAG___5ª_QUEIXAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HIPÓTESE DIAG - 5ª QUEIXA' in table 'Pacientes' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePacientes._HIPÓTESE_DIAG___5ª_QUEIXAColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
