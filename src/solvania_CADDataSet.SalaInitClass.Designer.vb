Partial Public Class solvania_CADDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SalaDataTable
        Inherits Global.System.Data.TypedTableBase(Of SalaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCódigo = New Global.System.Data.DataColumn("Código", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCódigo)
            Me.columnDia = New Global.System.Data.DataColumn("Dia", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDia)
            Me.columnx0000 = New Global.System.Data.DataColumn("x0000", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx0000)
            Me._column00_30 = New Global.System.Data.DataColumn("00:30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column00_30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column00_30")
            Me._column00_30.ExtendedProperties.Add("Generator_UserColumnName", "00:30")
            MyBase.Columns.Add(Me._column00_30)
            Me.columnx0030 = New Global.System.Data.DataColumn("x0030", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx0030)
            Me._column01_00 = New Global.System.Data.DataColumn("01:00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column01_00.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column01_00")
            Me._column01_00.ExtendedProperties.Add("Generator_UserColumnName", "01:00")
            MyBase.Columns.Add(Me._column01_00)
            Me.columnx0100 = New Global.System.Data.DataColumn("x0100", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx0100)
            Me._column01_30 = New Global.System.Data.DataColumn("01:30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column01_30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column01_30")
            Me._column01_30.ExtendedProperties.Add("Generator_UserColumnName", "01:30")
            MyBase.Columns.Add(Me._column01_30)
            Me.columnx0130 = New Global.System.Data.DataColumn("x0130", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx0130)
            Me._column02_00 = New Global.System.Data.DataColumn("02:00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column02_00.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column02_00")
            Me._column02_00.ExtendedProperties.Add("Generator_UserColumnName", "02:00")
            MyBase.Columns.Add(Me._column02_00)
            Me.columnx0200 = New Global.System.Data.DataColumn("x0200", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx0200)
            Me._column02_30 = New Global.System.Data.DataColumn("02:30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column02_30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column02_30")
            Me._column02_30.ExtendedProperties.Add("Generator_UserColumnName", "02:30")
            MyBase.Columns.Add(Me._column02_30)
            Me.columnx0230 = New Global.System.Data.DataColumn("x0230", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx0230)
            Me._column03_00 = New Global.System.Data.DataColumn("03:00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column03_00.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column03_00")
            Me._column03_00.ExtendedProperties.Add("Generator_UserColumnName", "03:00")
            MyBase.Columns.Add(Me._column03_00)
            Me.columnx0300 = New Global.System.Data.DataColumn("x0300", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx0300)
            Me._column03_30 = New Global.System.Data.DataColumn("03:30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column03_30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column03_30")
            Me._column03_30.ExtendedProperties.Add("Generator_UserColumnName", "03:30")
            MyBase.Columns.Add(Me._column03_30)
            Me.columnx0330 = New Global.System.Data.DataColumn("x0330", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx0330)
            Me._column04_00 = New Global.System.Data.DataColumn("04:00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column04_00.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column04_00")
            Me._column04_00.ExtendedProperties.Add("Generator_UserColumnName", "04:00")
            MyBase.Columns.Add(Me._column04_00)
            Me.columnx0400 = New Global.System.Data.DataColumn("x0400", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx0400)
            Me._column04_30 = New Global.System.Data.DataColumn("04:30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column04_30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column04_30")
            Me._column04_30.ExtendedProperties.Add("Generator_UserColumnName", "04:30")
            MyBase.Columns.Add(Me._column04_30)
            Me.columnx0430 = New Global.System.Data.DataColumn("x0430", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx0430)
            Me._column05_00 = New Global.System.Data.DataColumn("05:00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column05_00.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column05_00")
            Me._column05_00.ExtendedProperties.Add("Generator_UserColumnName", "05:00")
            MyBase.Columns.Add(Me._column05_00)
            Me.columnx0500 = New Global.System.Data.DataColumn("x0500", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx0500)
            Me._column05_30 = New Global.System.Data.DataColumn("05:30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column05_30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column05_30")
            Me._column05_30.ExtendedProperties.Add("Generator_UserColumnName", "05:30")
            MyBase.Columns.Add(Me._column05_30)
            Me.columnx0530 = New Global.System.Data.DataColumn("x0530", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx0530)
            Me._column06_00 = New Global.System.Data.DataColumn("06:00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column06_00.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column06_00")
            Me._column06_00.ExtendedProperties.Add("Generator_UserColumnName", "06:00")
            MyBase.Columns.Add(Me._column06_00)
            Me.columnx0600 = New Global.System.Data.DataColumn("x0600", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx0600)
            Me._column06_30 = New Global.System.Data.DataColumn("06:30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column06_30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column06_30")
            Me._column06_30.ExtendedProperties.Add("Generator_UserColumnName", "06:30")
            MyBase.Columns.Add(Me._column06_30)
            Me.columnx0630 = New Global.System.Data.DataColumn("x0630", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx0630)
            Me._column07_00 = New Global.System.Data.DataColumn("07:00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column07_00.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column07_00")
            Me._column07_00.ExtendedProperties.Add("Generator_UserColumnName", "07:00")
            MyBase.Columns.Add(Me._column07_00)
            Me.columnx0700 = New Global.System.Data.DataColumn("x0700", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx0700)
            Me._column07_30 = New Global.System.Data.DataColumn("07:30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column07_30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column07_30")
            Me._column07_30.ExtendedProperties.Add("Generator_UserColumnName", "07:30")
            MyBase.Columns.Add(Me._column07_30)
            Me.columnx0730 = New Global.System.Data.DataColumn("x0730", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx0730)
            Me._column08_00 = New Global.System.Data.DataColumn("08:00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column08_00.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column08_00")
            Me._column08_00.ExtendedProperties.Add("Generator_UserColumnName", "08:00")
            MyBase.Columns.Add(Me._column08_00)
            Me.columnx0800 = New Global.System.Data.DataColumn("x0800", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx0800)
            Me._column08_30 = New Global.System.Data.DataColumn("08:30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column08_30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column08_30")
            Me._column08_30.ExtendedProperties.Add("Generator_UserColumnName", "08:30")
            MyBase.Columns.Add(Me._column08_30)
            Me.columnx0830 = New Global.System.Data.DataColumn("x0830", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx0830)
            Me._column09_00 = New Global.System.Data.DataColumn("09:00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column09_00.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column09_00")
            Me._column09_00.ExtendedProperties.Add("Generator_UserColumnName", "09:00")
            MyBase.Columns.Add(Me._column09_00)
            Me.columnx0900 = New Global.System.Data.DataColumn("x0900", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx0900)
            Me._column09_30 = New Global.System.Data.DataColumn("09:30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column09_30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column09_30")
            Me._column09_30.ExtendedProperties.Add("Generator_UserColumnName", "09:30")
            MyBase.Columns.Add(Me._column09_30)
            Me.columnx0930 = New Global.System.Data.DataColumn("x0930", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx0930)
            Me._column10_00 = New Global.System.Data.DataColumn("10:00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column10_00.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column10_00")
            Me._column10_00.ExtendedProperties.Add("Generator_UserColumnName", "10:00")
            MyBase.Columns.Add(Me._column10_00)
            Me.columnx1000 = New Global.System.Data.DataColumn("x1000", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx1000)
            Me._column10_30 = New Global.System.Data.DataColumn("10:30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column10_30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column10_30")
            Me._column10_30.ExtendedProperties.Add("Generator_UserColumnName", "10:30")
            MyBase.Columns.Add(Me._column10_30)
            Me.columnx1030 = New Global.System.Data.DataColumn("x1030", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx1030)
            Me._column11_00 = New Global.System.Data.DataColumn("11:00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column11_00.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column11_00")
            Me._column11_00.ExtendedProperties.Add("Generator_UserColumnName", "11:00")
            MyBase.Columns.Add(Me._column11_00)
            Me.columnx1100 = New Global.System.Data.DataColumn("x1100", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx1100)
            Me._column11_30 = New Global.System.Data.DataColumn("11:30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column11_30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column11_30")
            Me._column11_30.ExtendedProperties.Add("Generator_UserColumnName", "11:30")
            MyBase.Columns.Add(Me._column11_30)
            Me.columnx1130 = New Global.System.Data.DataColumn("x1130", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx1130)
            Me._column12_00 = New Global.System.Data.DataColumn("12:00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column12_00.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column12_00")
            Me._column12_00.ExtendedProperties.Add("Generator_UserColumnName", "12:00")
            MyBase.Columns.Add(Me._column12_00)
            Me.columnx1200 = New Global.System.Data.DataColumn("x1200", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx1200)
            Me._column12_30 = New Global.System.Data.DataColumn("12:30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column12_30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column12_30")
            Me._column12_30.ExtendedProperties.Add("Generator_UserColumnName", "12:30")
            MyBase.Columns.Add(Me._column12_30)
            Me.columnx1230 = New Global.System.Data.DataColumn("x1230", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx1230)
            Me._column13_00 = New Global.System.Data.DataColumn("13:00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column13_00.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column13_00")
            Me._column13_00.ExtendedProperties.Add("Generator_UserColumnName", "13:00")
            MyBase.Columns.Add(Me._column13_00)
            Me.columnx1300 = New Global.System.Data.DataColumn("x1300", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx1300)
            Me._column13_30 = New Global.System.Data.DataColumn("13:30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column13_30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column13_30")
            Me._column13_30.ExtendedProperties.Add("Generator_UserColumnName", "13:30")
            MyBase.Columns.Add(Me._column13_30)
            Me.columnx1330 = New Global.System.Data.DataColumn("x1330", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx1330)
            Me._column14_00 = New Global.System.Data.DataColumn("14:00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column14_00.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column14_00")
            Me._column14_00.ExtendedProperties.Add("Generator_UserColumnName", "14:00")
            MyBase.Columns.Add(Me._column14_00)
            Me.columnx1400 = New Global.System.Data.DataColumn("x1400", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx1400)
            Me._column14_30 = New Global.System.Data.DataColumn("14:30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column14_30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column14_30")
            Me._column14_30.ExtendedProperties.Add("Generator_UserColumnName", "14:30")
            MyBase.Columns.Add(Me._column14_30)
            Me.columnx1430 = New Global.System.Data.DataColumn("x1430", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx1430)
            Me._column15_00 = New Global.System.Data.DataColumn("15:00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column15_00.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column15_00")
            Me._column15_00.ExtendedProperties.Add("Generator_UserColumnName", "15:00")
            MyBase.Columns.Add(Me._column15_00)
            Me.columnx1500 = New Global.System.Data.DataColumn("x1500", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx1500)
            Me._column15_30 = New Global.System.Data.DataColumn("15:30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column15_30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column15_30")
            Me._column15_30.ExtendedProperties.Add("Generator_UserColumnName", "15:30")
            MyBase.Columns.Add(Me._column15_30)
            Me.columnx1530 = New Global.System.Data.DataColumn("x1530", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx1530)
            Me._column16_00 = New Global.System.Data.DataColumn("16:00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column16_00.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column16_00")
            Me._column16_00.ExtendedProperties.Add("Generator_UserColumnName", "16:00")
            MyBase.Columns.Add(Me._column16_00)
            Me.columnx1600 = New Global.System.Data.DataColumn("x1600", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx1600)
            Me._column16_30 = New Global.System.Data.DataColumn("16:30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column16_30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column16_30")
            Me._column16_30.ExtendedProperties.Add("Generator_UserColumnName", "16:30")
            MyBase.Columns.Add(Me._column16_30)
            Me.columnx1630 = New Global.System.Data.DataColumn("x1630", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx1630)
            Me._column17_00 = New Global.System.Data.DataColumn("17:00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column17_00.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column17_00")
            Me._column17_00.ExtendedProperties.Add("Generator_UserColumnName", "17:00")
            MyBase.Columns.Add(Me._column17_00)
            Me.columnx1700 = New Global.System.Data.DataColumn("x1700", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx1700)
            Me._column17_30 = New Global.System.Data.DataColumn("17:30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column17_30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column17_30")
            Me._column17_30.ExtendedProperties.Add("Generator_UserColumnName", "17:30")
            MyBase.Columns.Add(Me._column17_30)
            Me.columnx1730 = New Global.System.Data.DataColumn("x1730", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx1730)
            Me._column18_00 = New Global.System.Data.DataColumn("18:00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column18_00.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column18_00")
            Me._column18_00.ExtendedProperties.Add("Generator_UserColumnName", "18:00")
            MyBase.Columns.Add(Me._column18_00)
            Me.columnx1800 = New Global.System.Data.DataColumn("x1800", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx1800)
            Me._column18_30 = New Global.System.Data.DataColumn("18:30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column18_30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column18_30")
            Me._column18_30.ExtendedProperties.Add("Generator_UserColumnName", "18:30")
            MyBase.Columns.Add(Me._column18_30)
            Me.columnx1830 = New Global.System.Data.DataColumn("x1830", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx1830)
            Me._column19_00 = New Global.System.Data.DataColumn("19:00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column19_00.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column19_00")
            Me._column19_00.ExtendedProperties.Add("Generator_UserColumnName", "19:00")
            MyBase.Columns.Add(Me._column19_00)
            Me.columnx1900 = New Global.System.Data.DataColumn("x1900", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx1900)
            Me._column19_30 = New Global.System.Data.DataColumn("19:30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column19_30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column19_30")
            Me._column19_30.ExtendedProperties.Add("Generator_UserColumnName", "19:30")
            MyBase.Columns.Add(Me._column19_30)
            Me.columnx1930 = New Global.System.Data.DataColumn("x1930", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx1930)
            Me._column20_00 = New Global.System.Data.DataColumn("20:00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column20_00.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column20_00")
            Me._column20_00.ExtendedProperties.Add("Generator_UserColumnName", "20:00")
            MyBase.Columns.Add(Me._column20_00)
            Me.columnx2000 = New Global.System.Data.DataColumn("x2000", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx2000)
            Me._column20_30 = New Global.System.Data.DataColumn("20:30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column20_30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column20_30")
            Me._column20_30.ExtendedProperties.Add("Generator_UserColumnName", "20:30")
            MyBase.Columns.Add(Me._column20_30)
            Me.columnx2030 = New Global.System.Data.DataColumn("x2030", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx2030)
            Me._column21_00 = New Global.System.Data.DataColumn("21:00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column21_00.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column21_00")
            Me._column21_00.ExtendedProperties.Add("Generator_UserColumnName", "21:00")
            MyBase.Columns.Add(Me._column21_00)
            Me.columnx2100 = New Global.System.Data.DataColumn("x2100", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx2100)
            Me._column21_30 = New Global.System.Data.DataColumn("21:30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column21_30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column21_30")
            Me._column21_30.ExtendedProperties.Add("Generator_UserColumnName", "21:30")
            MyBase.Columns.Add(Me._column21_30)
            Me.columnx2130 = New Global.System.Data.DataColumn("x2130", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx2130)
            Me._column22_00 = New Global.System.Data.DataColumn("22:00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column22_00.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column22_00")
            Me._column22_00.ExtendedProperties.Add("Generator_UserColumnName", "22:00")
            MyBase.Columns.Add(Me._column22_00)
            Me.columnx2200 = New Global.System.Data.DataColumn("x2200", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx2200)
            Me._column22_30 = New Global.System.Data.DataColumn("22:30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column22_30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column22_30")
            Me._column22_30.ExtendedProperties.Add("Generator_UserColumnName", "22:30")
            MyBase.Columns.Add(Me._column22_30)
            Me.columnx2230 = New Global.System.Data.DataColumn("x2230", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx2230)
            Me._column23_00 = New Global.System.Data.DataColumn("23:00", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column23_00.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column23_00")
            Me._column23_00.ExtendedProperties.Add("Generator_UserColumnName", "23:00")
            MyBase.Columns.Add(Me._column23_00)
            Me.columnx2300 = New Global.System.Data.DataColumn("x2300", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx2300)
            Me._column23_30 = New Global.System.Data.DataColumn("23:30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column23_30.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column23_30")
            Me._column23_30.ExtendedProperties.Add("Generator_UserColumnName", "23:30")
            MyBase.Columns.Add(Me._column23_30)
            Me.columnx2330 = New Global.System.Data.DataColumn("x2330", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx2330)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCódigo}, true))
            Me.columnCódigo.AutoIncrement = true
            Me.columnCódigo.AutoIncrementSeed = -1
            Me.columnCódigo.AutoIncrementStep = -1
            Me.columnCódigo.AllowDBNull = false
            Me.columnCódigo.Unique = true
            Me._column00_30.MaxLength = 150
            Me._column01_00.MaxLength = 150
            Me._column01_30.MaxLength = 150
            Me._column02_00.MaxLength = 150
            Me._column02_30.MaxLength = 150
            Me._column03_00.MaxLength = 150
            Me._column03_30.MaxLength = 150
            Me._column04_00.MaxLength = 150
            Me._column04_30.MaxLength = 150
            Me._column05_00.MaxLength = 150
            Me._column05_30.MaxLength = 150
            Me._column06_00.MaxLength = 150
            Me._column06_30.MaxLength = 150
            Me._column07_00.MaxLength = 150
            Me._column07_30.MaxLength = 150
            Me._column08_00.MaxLength = 150
            Me._column08_30.MaxLength = 150
            Me._column09_00.MaxLength = 150
            Me._column09_30.MaxLength = 150
            Me._column10_00.MaxLength = 150
            Me._column10_30.MaxLength = 150
            Me._column11_00.MaxLength = 150
            Me._column11_30.MaxLength = 150
            Me._column12_00.MaxLength = 150
            Me._column12_30.MaxLength = 150
            Me._column13_00.MaxLength = 150
            Me._column13_30.MaxLength = 150
            Me._column14_00.MaxLength = 150
            Me._column14_30.MaxLength = 150
            Me._column15_00.MaxLength = 150
            Me._column15_30.MaxLength = 150
            Me._column16_00.MaxLength = 150
            Me._column16_30.MaxLength = 150
            Me._column17_00.MaxLength = 150
            Me._column17_30.MaxLength = 150
            Me._column18_00.MaxLength = 150
            Me._column18_30.MaxLength = 150
            Me._column19_00.MaxLength = 150
            Me._column19_30.MaxLength = 150
            Me._column20_00.MaxLength = 150
            Me._column20_30.MaxLength = 150
            Me._column21_00.MaxLength = 150
            Me._column21_30.MaxLength = 150
            Me._column22_00.MaxLength = 150
            Me._column22_30.MaxLength = 150
            Me._column23_00.MaxLength = 150
            Me._column23_30.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSalaRow() As SalaRow
            Return CType(Me.NewRow,SalaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SalaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SalaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SalaRowChanged(Me, New SalaRowChangeEvent(CType(e.Row,SalaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SalaRowChanging(Me, New SalaRowChangeEvent(CType(e.Row,SalaRow), e.Action))
        End Sub
        
    End Class
    
End Class
