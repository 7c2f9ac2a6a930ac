Option Strict Off
Option Explicit On

Namespace solvania_CADDataSetTableAdapters
    
    Partial Public Class PacientesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal NOME As String, ByVal Foto() As Byte, ByVal DATA As Global.System.Nullable(Of Date), ByVal NASC As Global.System.Nullable(Of Date), ByVal IDADE As String, ByVal Sexo As String, ByVal EST_CIVIL As String, ByVal PROF As String, ByVal RG As String, ByVal CPF As String, ByVal TEL As String, ByVal Bairro As String, ByVal FAX As String, ByVal CEL As String, ByVal _E_MAIL As String, ByVal _END As String, ByVal CEP As String, ByVal CIDADE As String, ByVal ESTADO As String, ByVal OBS_Cadastro As String, ByVal QUEIXA1 As String, ByVal QUEIXA2 As String, ByVal QUEIXA3 As String, ByVal QUEIXA4 As String, ByVal _5ª_QUEIXA As String, ByVal Ocupa As String, ByVal TENSÃO As Boolean, ByVal Obs_tensão As String, ByVal Obs_Estres As String, ByVal ESTRESSE As Boolean, ByVal ANSIEDADE As Boolean, ByVal Obs_Ansied As String, ByVal DEPRESSÃO As Boolean, ByVal Obs_Depress As String, ByVal TABAGISMO As Boolean, ByVal Obs_Tabag As String, ByVal ETILISMO As Boolean, ByVal Obs_Etil As String, ByVal DROGAS As Boolean, ByVal Obs_Droga As String, ByVal _DOENÇAS___FAMILIARES As String, ByVal ATIV_FÍSICA As String, ByVal QUALIDADE_SONO As String, ByVal ACOMP_MÉDICO As String, ByVal HISTÓRICO As String, ByVal LOCALIZAÇÃO As String, ByVal IRRADIAÇÕES As String, ByVal CARACTERÍSTICA_DOR As String, ByVal FREQUÊNCIA As String, ByVal SINTOMA_ASSOC As String, ByVal FATOR_PIORA As String, ByVal FATOR_MELHORA As String, ByVal _TRAT___MED_ANTERIOR As String, ByVal _TRAT___MED_ATUAL As String, ByVal EXAMES_REALIZADOS As String, ByVal Imagem_de_EXAMES() As Byte, ByVal _ImagemExame_01_coment_ As String, ByVal _Imagem_de_EXAMES_02() As Byte, ByVal _ImagemExame_02_coment_ As String, ByVal _Imagem_de_EXAMES_03() As Byte, ByVal _ImagemExame_03_coment_ As String, ByVal _Imagem_de_EXAMES_04() As Byte, ByVal _ImagemExame_04_coment_ As String, ByVal GRAU_DE_DOR As String, ByVal FIGURA_POSTURAL() As Byte, ByVal AVAL_POSTURAL As String, ByVal FIGURA_DOR() As Byte, ByVal _HIPÓTESE_DIAG___1ª_QUEIXA As String, ByVal _HIPÓTESE_DIAG___2ª_QUEIXA As String, ByVal _HIPÓTESE_DIAG___3ª_QUEIXA As String, ByVal _HIPÓTESE_DIAG___4ª_QUEIXA As String, ByVal _HIPÓTESE_DIAG___5ª_QUEIXA As String, ByVal Nascimento As String) As Integer
            If (NOME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(NOME,String)
            End If
            If (Foto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Foto,Byte())
            End If
            If (DATA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(DATA.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (NASC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(NASC.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (IDADE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(IDADE,String)
            End If
            If (Sexo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Sexo,String)
            End If
            If (EST_CIVIL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(EST_CIVIL,String)
            End If
            If (PROF Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(PROF,String)
            End If
            If (RG Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(RG,String)
            End If
            If (CPF Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CPF,String)
            End If
            If (TEL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(TEL,String)
            End If
            If (Bairro Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Bairro,String)
            End If
            If (FAX Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(FAX,String)
            End If
            If (CEL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(CEL,String)
            End If
            If (_E_MAIL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(_E_MAIL,String)
            End If
            If (_END Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(_END,String)
            End If
            If (CEP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(CEP,String)
            End If
            If (CIDADE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(CIDADE,String)
            End If
            If (ESTADO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(ESTADO,String)
            End If
            If (OBS_Cadastro Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(OBS_Cadastro,String)
            End If
            If (QUEIXA1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(QUEIXA1,String)
            End If
            If (QUEIXA2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(QUEIXA2,String)
            End If
            If (QUEIXA3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(QUEIXA3,String)
            End If
            If (QUEIXA4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(QUEIXA4,String)
            End If
            If (_5ª_QUEIXA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(_5ª_QUEIXA,String)
            End If
            If (Ocupa Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Ocupa,String)
            End If
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(TENSÃO,Boolean)
            If (Obs_tensão Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Obs_tensão,String)
            End If
            If (Obs_Estres Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Obs_Estres,String)
            End If
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(ESTRESSE,Boolean)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(ANSIEDADE,Boolean)
            If (Obs_Ansied Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Obs_Ansied,String)
            End If
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(DEPRESSÃO,Boolean)
            If (Obs_Depress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Obs_Depress,String)
            End If
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(TABAGISMO,Boolean)
            If (Obs_Tabag Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Obs_Tabag,String)
            End If
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(ETILISMO,Boolean)
            If (Obs_Etil Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Obs_Etil,String)
            End If
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(DROGAS,Boolean)
            If (Obs_Droga Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Obs_Droga,String)
            End If
            If (_DOENÇAS___FAMILIARES Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(_DOENÇAS___FAMILIARES,String)
            End If
            If (ATIV_FÍSICA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(ATIV_FÍSICA,String)
            End If
            If (QUALIDADE_SONO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(QUALIDADE_SONO,String)
            End If
            If (ACOMP_MÉDICO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(ACOMP_MÉDICO,String)
            End If
            If (HISTÓRICO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(HISTÓRICO,String)
            End If
            If (LOCALIZAÇÃO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(LOCALIZAÇÃO,String)
            End If
            If (IRRADIAÇÕES Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(IRRADIAÇÕES,String)
            End If
            If (CARACTERÍSTICA_DOR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(CARACTERÍSTICA_DOR,String)
            End If
            If (FREQUÊNCIA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(FREQUÊNCIA,String)
            End If
            If (SINTOMA_ASSOC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(SINTOMA_ASSOC,String)
            End If
            If (FATOR_PIORA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(FATOR_PIORA,String)
            End If
            If (FATOR_MELHORA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(FATOR_MELHORA,String)
            End If
            If (_TRAT___MED_ANTERIOR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(_TRAT___MED_ANTERIOR,String)
            End If
            If (_TRAT___MED_ATUAL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(_TRAT___MED_ATUAL,String)
            End If
            If (EXAMES_REALIZADOS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(EXAMES_REALIZADOS,String)
            End If
            If (Imagem_de_EXAMES Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Imagem_de_EXAMES,Byte())
            End If
            If (_ImagemExame_01_coment_ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(_ImagemExame_01_coment_,String)
            End If
            If (_Imagem_de_EXAMES_02 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(_Imagem_de_EXAMES_02,Byte())
            End If
            If (_ImagemExame_02_coment_ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(_ImagemExame_02_coment_,String)
            End If
            If (_Imagem_de_EXAMES_03 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(_Imagem_de_EXAMES_03,Byte())
            End If
            If (_ImagemExame_03_coment_ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(_ImagemExame_03_coment_,String)
            End If
            If (_Imagem_de_EXAMES_04 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(_Imagem_de_EXAMES_04,Byte())
            End If
            If (_ImagemExame_04_coment_ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(_ImagemExame_04_coment_,String)
            End If
            If (GRAU_DE_DOR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(GRAU_DE_DOR,String)
            End If
            If (FIGURA_POSTURAL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(FIGURA_POSTURAL,Byte())
            End If
            If (AVAL_POSTURAL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(AVAL_POSTURAL,String)
            End If
            If (FIGURA_DOR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(FIGURA_DOR,Byte())
            End If
            If (_HIPÓTESE_DIAG___1ª_QUEIXA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(_HIPÓTESE_DIAG___1ª_QUEIXA,String)
            End If
            If (_HIPÓTESE_DIAG___2ª_QUEIXA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(_HIPÓTESE_DIAG___2ª_QUEIXA,String)
            End If
            If (_HIPÓTESE_DIAG___3ª_QUEIXA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(_HIPÓTESE_DIAG___3ª_QUEIXA,String)
            End If
            If (_HIPÓTESE_DIAG___4ª_QUEIXA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(_HIPÓTESE_DIAG___4ª_QUEIXA,String)
            End If
            If (_HIPÓTESE_DIAG___5ª_QUEIXA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(_HIPÓTESE_DIAG___5ª_QUEIXA,String)
            End If
            If (Nascimento Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(Nascimento,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
