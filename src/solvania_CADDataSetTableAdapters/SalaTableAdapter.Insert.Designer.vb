Option Strict Off
Option Explicit On

Namespace solvania_CADDataSetTableAdapters
    
    Partial Public Class SalaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Dia As Global.System.Nullable(Of Date), ByVal x0000 As Boolean, ByVal _00_30 As String, ByVal x0030 As Boolean, ByVal _01_00 As String, ByVal x0100 As Boolean, ByVal _01_30 As String, ByVal x0130 As Boolean, ByVal _02_00 As String, ByVal x0200 As Boolean, ByVal _02_30 As String, ByVal x0230 As Boolean, ByVal _03_00 As String, ByVal x0300 As Boolean, ByVal _03_30 As String, ByVal x0330 As Boolean, ByVal _04_00 As String, ByVal x0400 As Boolean, ByVal _04_30 As String, ByVal x0430 As Boolean, ByVal _05_00 As String, ByVal x0500 As Boolean, ByVal _05_30 As String, ByVal x0530 As Boolean, ByVal _06_00 As String, ByVal x0600 As Boolean, ByVal _06_30 As String, ByVal x0630 As Boolean, ByVal _07_00 As String, ByVal x0700 As Boolean, ByVal _07_30 As String, ByVal x0730 As Boolean, ByVal _08_00 As String, ByVal x0800 As Boolean, ByVal _08_30 As String, ByVal x0830 As Boolean, ByVal _09_00 As String, ByVal x0900 As Boolean, ByVal _09_30 As String, ByVal x0930 As Boolean, ByVal _10_00 As String, ByVal x1000 As Boolean, ByVal _10_30 As String, ByVal x1030 As Boolean, ByVal _11_00 As String, ByVal x1100 As Boolean, ByVal _11_30 As String, ByVal x1130 As Boolean, ByVal _12_00 As String, ByVal x1200 As Boolean, ByVal _12_30 As String, ByVal x1230 As Boolean, ByVal _13_00 As String, ByVal x1300 As Boolean, ByVal _13_30 As String, ByVal x1330 As Boolean, ByVal _14_00 As String, ByVal x1400 As Boolean, ByVal _14_30 As String, ByVal x1430 As Boolean, ByVal _15_00 As String, ByVal x1500 As Boolean, ByVal _15_30 As String, ByVal x1530 As Boolean, ByVal _16_00 As String, ByVal x1600 As Boolean, ByVal _16_30 As String, ByVal x1630 As Boolean, ByVal _17_00 As String, ByVal x1700 As Boolean, ByVal _17_30 As String, ByVal x1730 As Boolean, ByVal _18_00 As String, ByVal x1800 As Boolean, ByVal _18_30 As String, ByVal x1830 As Boolean, ByVal _19_00 As String, ByVal x1900 As Boolean, ByVal _19_30 As String, ByVal x1930 As Boolean, ByVal _20_00 As String, ByVal x2000 As Boolean, ByVal _20_30 As String, ByVal x2030 As Boolean, ByVal _21_00 As String, ByVal x2100 As Boolean, ByVal _21_30 As String, ByVal x2130 As Boolean, ByVal _22_00 As String, ByVal x2200 As Boolean, ByVal _22_30 As String, ByVal x2230 As Boolean, ByVal _23_00 As String, ByVal x2300 As Boolean, ByVal _23_30 As String, ByVal x2330 As Boolean) As Integer
            If (Dia.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Dia.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(x0000,Boolean)
            If (_00_30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(_00_30,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(x0030,Boolean)
            If (_01_00 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(_01_00,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(x0100,Boolean)
            If (_01_30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(_01_30,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(x0130,Boolean)
            If (_02_00 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(_02_00,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(x0200,Boolean)
            If (_02_30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(_02_30,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(x0230,Boolean)
            If (_03_00 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(_03_00,String)
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(x0300,Boolean)
            If (_03_30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(_03_30,String)
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(x0330,Boolean)
            If (_04_00 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(_04_00,String)
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(x0400,Boolean)
            If (_04_30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(_04_30,String)
            End If
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(x0430,Boolean)
            If (_05_00 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(_05_00,String)
            End If
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(x0500,Boolean)
            If (_05_30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(_05_30,String)
            End If
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(x0530,Boolean)
            If (_06_00 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(_06_00,String)
            End If
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(x0600,Boolean)
            If (_06_30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(_06_30,String)
            End If
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(x0630,Boolean)
            If (_07_00 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(_07_00,String)
            End If
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(x0700,Boolean)
            If (_07_30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(_07_30,String)
            End If
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(x0730,Boolean)
            If (_08_00 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(_08_00,String)
            End If
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(x0800,Boolean)
            If (_08_30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(_08_30,String)
            End If
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(x0830,Boolean)
            If (_09_00 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(_09_00,String)
            End If
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(x0900,Boolean)
            If (_09_30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(_09_30,String)
            End If
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(x0930,Boolean)
            If (_10_00 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(_10_00,String)
            End If
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(x1000,Boolean)
            If (_10_30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(_10_30,String)
            End If
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(x1030,Boolean)
            If (_11_00 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(_11_00,String)
            End If
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(x1100,Boolean)
            If (_11_30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(_11_30,String)
            End If
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(x1130,Boolean)
            If (_12_00 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(_12_00,String)
            End If
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(x1200,Boolean)
            If (_12_30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(_12_30,String)
            End If
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(x1230,Boolean)
            If (_13_00 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(_13_00,String)
            End If
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(x1300,Boolean)
            If (_13_30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(_13_30,String)
            End If
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(x1330,Boolean)
            If (_14_00 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(_14_00,String)
            End If
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(x1400,Boolean)
            If (_14_30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(_14_30,String)
            End If
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(x1430,Boolean)
            If (_15_00 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(_15_00,String)
            End If
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(x1500,Boolean)
            If (_15_30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(_15_30,String)
            End If
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(x1530,Boolean)
            If (_16_00 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(_16_00,String)
            End If
            Me.Adapter.InsertCommand.Parameters(65).Value = CType(x1600,Boolean)
            If (_16_30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(_16_30,String)
            End If
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(x1630,Boolean)
            If (_17_00 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(_17_00,String)
            End If
            Me.Adapter.InsertCommand.Parameters(69).Value = CType(x1700,Boolean)
            If (_17_30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(_17_30,String)
            End If
            Me.Adapter.InsertCommand.Parameters(71).Value = CType(x1730,Boolean)
            If (_18_00 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(_18_00,String)
            End If
            Me.Adapter.InsertCommand.Parameters(73).Value = CType(x1800,Boolean)
            If (_18_30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(_18_30,String)
            End If
            Me.Adapter.InsertCommand.Parameters(75).Value = CType(x1830,Boolean)
            If (_19_00 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(_19_00,String)
            End If
            Me.Adapter.InsertCommand.Parameters(77).Value = CType(x1900,Boolean)
            If (_19_30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(_19_30,String)
            End If
            Me.Adapter.InsertCommand.Parameters(79).Value = CType(x1930,Boolean)
            If (_20_00 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(_20_00,String)
            End If
            Me.Adapter.InsertCommand.Parameters(81).Value = CType(x2000,Boolean)
            If (_20_30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(_20_30,String)
            End If
            Me.Adapter.InsertCommand.Parameters(83).Value = CType(x2030,Boolean)
            If (_21_00 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(_21_00,String)
            End If
            Me.Adapter.InsertCommand.Parameters(85).Value = CType(x2100,Boolean)
            If (_21_30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(_21_30,String)
            End If
            Me.Adapter.InsertCommand.Parameters(87).Value = CType(x2130,Boolean)
            If (_22_00 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(_22_00,String)
            End If
            Me.Adapter.InsertCommand.Parameters(89).Value = CType(x2200,Boolean)
            If (_22_30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(_22_30,String)
            End If
            Me.Adapter.InsertCommand.Parameters(91).Value = CType(x2230,Boolean)
            If (_23_00 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(_23_00,String)
            End If
            Me.Adapter.InsertCommand.Parameters(93).Value = CType(x2300,Boolean)
            If (_23_30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(_23_30,String)
            End If
            Me.Adapter.InsertCommand.Parameters(95).Value = CType(x2330,Boolean)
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
