Namespace solvania_CADDataSetTableAdapters
    
    Partial Public Class SalaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Dia As Global.System.Nullable(Of Date),  _
                    ByVal x0000 As Boolean,  _
                    ByVal _00_30 As String,  _
                    ByVal x0030 As Boolean,  _
                    ByVal _01_00 As String,  _
                    ByVal x0100 As Boolean,  _
                    ByVal _01_30 As String,  _
                    ByVal x0130 As Boolean,  _
                    ByVal _02_00 As String,  _
                    ByVal x0200 As Boolean,  _
                    ByVal _02_30 As String,  _
                    ByVal x0230 As Boolean,  _
                    ByVal _03_00 As String,  _
                    ByVal x0300 As Boolean,  _
                    ByVal _03_30 As String,  _
                    ByVal x0330 As Boolean,  _
                    ByVal _04_00 As String,  _
                    ByVal x0400 As Boolean,  _
                    ByVal _04_30 As String,  _
                    ByVal x0430 As Boolean,  _
                    ByVal _05_00 As String,  _
                    ByVal x0500 As Boolean,  _
                    ByVal _05_30 As String,  _
                    ByVal x0530 As Boolean,  _
                    ByVal _06_00 As String,  _
                    ByVal x0600 As Boolean,  _
                    ByVal _06_30 As String,  _
                    ByVal x0630 As Boolean,  _
                    ByVal _07_00 As String,  _
                    ByVal x0700 As Boolean,  _
                    ByVal _07_30 As String,  _
                    ByVal x0730 As Boolean,  _
                    ByVal _08_00 As String,  _
                    ByVal x0800 As Boolean,  _
                    ByVal _08_30 As String,  _
                    ByVal x0830 As Boolean,  _
                    ByVal _09_00 As String,  _
                    ByVal x0900 As Boolean,  _
                    ByVal _09_30 As String,  _
                    ByVal x0930 As Boolean,  _
                    ByVal _10_00 As String,  _
                    ByVal x1000 As Boolean,  _
                    ByVal _10_30 As String,  _
                    ByVal x1030 As Boolean,  _
                    ByVal _11_00 As String,  _
                    ByVal x1100 As Boolean,  _
                    ByVal _11_30 As String,  _
                    ByVal x1130 As Boolean,  _
                    ByVal _12_00 As String,  _
                    ByVal x1200 As Boolean,  _
                    ByVal _12_30 As String,  _
                    ByVal x1230 As Boolean,  _
                    ByVal _13_00 As String,  _
                    ByVal x1300 As Boolean,  _
                    ByVal _13_30 As String,  _
                    ByVal x1330 As Boolean,  _
                    ByVal _14_00 As String,  _
                    ByVal x1400 As Boolean,  _
                    ByVal _14_30 As String,  _
                    ByVal x1430 As Boolean,  _
                    ByVal _15_00 As String,  _
                    ByVal x1500 As Boolean,  _
                    ByVal _15_30 As String,  _
                    ByVal x1530 As Boolean,  _
                    ByVal _16_00 As String,  _
                    ByVal x1600 As Boolean,  _
                    ByVal _16_30 As String,  _
                    ByVal x1630 As Boolean,  _
                    ByVal _17_00 As String,  _
                    ByVal x1700 As Boolean,  _
                    ByVal _17_30 As String,  _
                    ByVal x1730 As Boolean,  _
                    ByVal _18_00 As String,  _
                    ByVal x1800 As Boolean,  _
                    ByVal _18_30 As String,  _
                    ByVal x1830 As Boolean,  _
                    ByVal _19_00 As String,  _
                    ByVal x1900 As Boolean,  _
                    ByVal _19_30 As String,  _
                    ByVal x1930 As Boolean,  _
                    ByVal _20_00 As String,  _
                    ByVal x2000 As Boolean,  _
                    ByVal _20_30 As String,  _
                    ByVal x2030 As Boolean,  _
                    ByVal _21_00 As String,  _
                    ByVal x2100 As Boolean,  _
                    ByVal _21_30 As String,  _
                    ByVal x2130 As Boolean,  _
                    ByVal _22_00 As String,  _
                    ByVal x2200 As Boolean,  _
                    ByVal _22_30 As String,  _
                    ByVal x2230 As Boolean,  _
                    ByVal _23_00 As String,  _
                    ByVal x2300 As Boolean,  _
                    ByVal _23_30 As String,  _
                    ByVal x2330 As Boolean,  _
                    ByVal Original_Código As Integer,  _
                    ByVal Original_Dia As Global.System.Nullable(Of Date),  _
                    ByVal Original_x0000 As Boolean,  _
                    ByVal _Original_00_30 As String,  _
                    ByVal Original_x0030 As Boolean,  _
                    ByVal _Original_01_00 As String,  _
                    ByVal Original_x0100 As Boolean,  _
                    ByVal _Original_01_30 As String,  _
                    ByVal Original_x0130 As Boolean,  _
                    ByVal _Original_02_00 As String,  _
                    ByVal Original_x0200 As Boolean,  _
                    ByVal _Original_02_30 As String,  _
                    ByVal Original_x0230 As Boolean,  _
                    ByVal _Original_03_00 As String,  _
                    ByVal Original_x0300 As Boolean,  _
                    ByVal _Original_03_30 As String,  _
                    ByVal Original_x0330 As Boolean,  _
                    ByVal _Original_04_00 As String,  _
                    ByVal Original_x0400 As Boolean,  _
                    ByVal _Original_04_30 As String,  _
                    ByVal Original_x0430 As Boolean,  _
                    ByVal _Original_05_00 As String,  _
                    ByVal Original_x0500 As Boolean,  _
                    ByVal _Original_05_30 As String,  _
                    ByVal Original_x0530 As Boolean,  _
                    ByVal _Original_06_00 As String,  _
                    ByVal Original_x0600 As Boolean,  _
                    ByVal _Original_06_30 As String,  _
                    ByVal Original_x0630 As Boolean,  _
                    ByVal _Original_07_00 As String,  _
                    ByVal Original_x0700 As Boolean,  _
                    ByVal _Original_07_30 As String,  _
                    ByVal Original_x0730 As Boolean,  _
                    ByVal _Original_08_00 As String,  _
                    ByVal Original_x0800 As Boolean,  _
                    ByVal _Original_08_30 As String,  _
                    ByVal Original_x0830 As Boolean,  _
                    ByVal _Original_09_00 As String,  _
                    ByVal Original_x0900 As Boolean,  _
                    ByVal _Original_09_30 As String,  _
                    ByVal Original_x0930 As Boolean,  _
                    ByVal _Original_10_00 As String,  _
                    ByVal Original_x1000 As Boolean,  _
                    ByVal _Original_10_30 As String,  _
                    ByVal Original_x1030 As Boolean,  _
                    ByVal _Original_11_00 As String,  _
                    ByVal Original_x1100 As Boolean,  _
                    ByVal _Original_11_30 As String,  _
                    ByVal Original_x1130 As Boolean,  _
                    ByVal _Original_12_00 As String,  _
                    ByVal Original_x1200 As Boolean,  _
                    ByVal _Original_12_30 As String,  _
                    ByVal Original_x1230 As Boolean,  _
                    ByVal _Original_13_00 As String,  _
                    ByVal Original_x1300 As Boolean,  _
                    ByVal _Original_13_30 As String,  _
                    ByVal Original_x1330 As Boolean,  _
                    ByVal _Original_14_00 As String,  _
                    ByVal Original_x1400 As Boolean,  _
                    ByVal _Original_14_30 As String,  _
                    ByVal Original_x1430 As Boolean,  _
                    ByVal _Original_15_00 As String,  _
                    ByVal Original_x1500 As Boolean,  _
                    ByVal _Original_15_30 As String,  _
                    ByVal Original_x1530 As Boolean,  _
                    ByVal _Original_16_00 As String,  _
                    ByVal Original_x1600 As Boolean,  _
                    ByVal _Original_16_30 As String,  _
                    ByVal Original_x1630 As Boolean,  _
                    ByVal _Original_17_00 As String,  _
                    ByVal Original_x1700 As Boolean,  _
                    ByVal _Original_17_30 As String,  _
                    ByVal Original_x1730 As Boolean,  _
                    ByVal _Original_18_00 As String,  _
                    ByVal Original_x1800 As Boolean,  _
                    ByVal _Original_18_30 As String,  _
                    ByVal Original_x1830 As Boolean,  _
                    ByVal _Original_19_00 As String,  _
                    ByVal Original_x1900 As Boolean,  _
                    ByVal _Original_19_30 As String,  _
                    ByVal Original_x1930 As Boolean,  _
                    ByVal _Original_20_00 As String,  _
                    ByVal Original_x2000 As Boolean,  _
                    ByVal _Original_20_30 As String,  _
                    ByVal Original_x2030 As Boolean,  _
                    ByVal _Original_21_00 As String,  _
                    ByVal Original_x2100 As Boolean,  _
                    ByVal _Original_21_30 As String,  _
                    ByVal Original_x2130 As Boolean,  _
                    ByVal _Original_22_00 As String,  _
                    ByVal Original_x2200 As Boolean,  _
                    ByVal _Original_22_30 As String,  _
                    ByVal Original_x2230 As Boolean,  _
                    ByVal _Original_23_00 As String,  _
                    ByVal Original_x2300 As Boolean,  _
                    ByVal _Original_23_30 As String,  _
                    ByVal Original_x2330 As Boolean) As Integer
            If (Dia.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Dia.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(x0000,Boolean)
            If (_00_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(_00_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(x0030,Boolean)
            If (_01_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(_01_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(x0100,Boolean)
            If (_01_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(_01_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(x0130,Boolean)
            If (_02_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(_02_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(x0200,Boolean)
            If (_02_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(_02_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(x0230,Boolean)
            If (_03_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(_03_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(x0300,Boolean)
            If (_03_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(_03_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(x0330,Boolean)
            If (_04_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(_04_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(x0400,Boolean)
            If (_04_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(_04_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(x0430,Boolean)
            If (_05_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(_05_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(x0500,Boolean)
            If (_05_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(_05_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(x0530,Boolean)
            If (_06_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(_06_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(x0600,Boolean)
            If (_06_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(_06_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(x0630,Boolean)
            If (_07_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(_07_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(x0700,Boolean)
            If (_07_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(_07_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(x0730,Boolean)
            If (_08_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(_08_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(x0800,Boolean)
            If (_08_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(_08_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(x0830,Boolean)
            If (_09_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(_09_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(x0900,Boolean)
            If (_09_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(_09_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(x0930,Boolean)
            If (_10_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(_10_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(x1000,Boolean)
            If (_10_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(_10_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(x1030,Boolean)
            If (_11_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(_11_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(x1100,Boolean)
            If (_11_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(_11_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(x1130,Boolean)
            If (_12_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(_12_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(x1200,Boolean)
            If (_12_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(_12_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(x1230,Boolean)
            If (_13_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(_13_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(x1300,Boolean)
            If (_13_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(_13_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(x1330,Boolean)
            If (_14_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(_14_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(x1400,Boolean)
            If (_14_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(_14_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(x1430,Boolean)
            If (_15_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(_15_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(x1500,Boolean)
            If (_15_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(_15_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(x1530,Boolean)
            If (_16_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(_16_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(x1600,Boolean)
            If (_16_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(_16_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(x1630,Boolean)
            If (_17_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(_17_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(x1700,Boolean)
            If (_17_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(_17_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(x1730,Boolean)
            If (_18_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(_18_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(x1800,Boolean)
            If (_18_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(_18_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(x1830,Boolean)
            If (_19_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(_19_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(x1900,Boolean)
            If (_19_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(_19_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(x1930,Boolean)
            If (_20_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(_20_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(x2000,Boolean)
            If (_20_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(_20_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(x2030,Boolean)
            If (_21_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(_21_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(x2100,Boolean)
            If (_21_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(_21_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(x2130,Boolean)
            If (_22_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(_22_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(x2200,Boolean)
            If (_22_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(_22_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(x2230,Boolean)
            If (_23_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(_23_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(x2300,Boolean)
            If (_23_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(_23_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(x2330,Boolean)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_Código,Integer)
            If (Original_Dia.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_Dia.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_x0000,Boolean)
            If (_Original_00_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(_Original_00_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_x0030,Boolean)
            If (_Original_01_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(_Original_01_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_x0100,Boolean)
            If (_Original_01_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(_Original_01_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_x0130,Boolean)
            If (_Original_02_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(_Original_02_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_x0200,Boolean)
            If (_Original_02_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(_Original_02_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_x0230,Boolean)
            If (_Original_03_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(_Original_03_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_x0300,Boolean)
            If (_Original_03_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(_Original_03_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_x0330,Boolean)
            If (_Original_04_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(_Original_04_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_x0400,Boolean)
            If (_Original_04_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(_Original_04_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_x0430,Boolean)
            If (_Original_05_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(_Original_05_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_x0500,Boolean)
            If (_Original_05_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(_Original_05_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_x0530,Boolean)
            If (_Original_06_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(_Original_06_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_x0600,Boolean)
            If (_Original_06_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(_Original_06_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_x0630,Boolean)
            If (_Original_07_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(_Original_07_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_x0700,Boolean)
            If (_Original_07_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(_Original_07_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_x0730,Boolean)
            If (_Original_08_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(_Original_08_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_x0800,Boolean)
            If (_Original_08_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(_Original_08_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_x0830,Boolean)
            If (_Original_09_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(_Original_09_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_x0900,Boolean)
            If (_Original_09_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(_Original_09_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_x0930,Boolean)
            If (_Original_10_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(_Original_10_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_x1000,Boolean)
            If (_Original_10_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(_Original_10_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_x1030,Boolean)
            If (_Original_11_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(_Original_11_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_x1100,Boolean)
            If (_Original_11_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(_Original_11_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_x1130,Boolean)
            If (_Original_12_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(_Original_12_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_x1200,Boolean)
            If (_Original_12_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(_Original_12_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_x1230,Boolean)
            If (_Original_13_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(_Original_13_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(203).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_x1300,Boolean)
            If (_Original_13_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(_Original_13_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_x1330,Boolean)
            If (_Original_14_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(_Original_14_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(211).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_x1400,Boolean)
            If (_Original_14_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(_Original_14_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(215).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_x1430,Boolean)
            If (_Original_15_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(_Original_15_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(219).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_x1500,Boolean)
            If (_Original_15_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(_Original_15_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(223).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_x1530,Boolean)
            If (_Original_16_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(_Original_16_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(227).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_x1600,Boolean)
            If (_Original_16_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(_Original_16_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(231).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_x1630,Boolean)
            If (_Original_17_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(_Original_17_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(235).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_x1700,Boolean)
            If (_Original_17_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(_Original_17_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(239).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_x1730,Boolean)
            If (_Original_18_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(_Original_18_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(243).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_x1800,Boolean)
            If (_Original_18_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(_Original_18_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(247).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_x1830,Boolean)
            If (_Original_19_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(_Original_19_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(251).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(252).Value = CType(Original_x1900,Boolean)
            If (_Original_19_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(_Original_19_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(255).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(256).Value = CType(Original_x1930,Boolean)
            If (_Original_20_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(_Original_20_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(259).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(260).Value = CType(Original_x2000,Boolean)
            If (_Original_20_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(_Original_20_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(263).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(264).Value = CType(Original_x2030,Boolean)
            If (_Original_21_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(_Original_21_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(267).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(268).Value = CType(Original_x2100,Boolean)
            If (_Original_21_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(_Original_21_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(271).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(272).Value = CType(Original_x2130,Boolean)
            If (_Original_22_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(_Original_22_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(275).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(276).Value = CType(Original_x2200,Boolean)
            If (_Original_22_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(_Original_22_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(279).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(280).Value = CType(Original_x2230,Boolean)
            If (_Original_23_00 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(282).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(_Original_23_00,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(283).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(284).Value = CType(Original_x2300,Boolean)
            If (_Original_23_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(286).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(286).Value = CType(_Original_23_30,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(287).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(288).Value = CType(Original_x2330,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
