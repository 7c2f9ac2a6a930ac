Option Strict Off
Option Explicit On

Partial Public Class solvania_CADDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SalaDataTable
        Inherits Global.System.Data.TypedTableBase(Of SalaRow)
        
        Private columnCódigo As Global.System.Data.DataColumn
        
        Private columnDia As Global.System.Data.DataColumn
        
        Private columnx0000 As Global.System.Data.DataColumn
        
        Private _column00_30 As Global.System.Data.DataColumn
        
        Private columnx0030 As Global.System.Data.DataColumn
        
        Private _column01_00 As Global.System.Data.DataColumn
        
        Private columnx0100 As Global.System.Data.DataColumn
        
        Private _column01_30 As Global.System.Data.DataColumn
        
        Private columnx0130 As Global.System.Data.DataColumn
        
        Private _column02_00 As Global.System.Data.DataColumn
        
        Private columnx0200 As Global.System.Data.DataColumn
        
        Private _column02_30 As Global.System.Data.DataColumn
        
        Private columnx0230 As Global.System.Data.DataColumn
        
        Private _column03_00 As Global.System.Data.DataColumn
        
        Private columnx0300 As Global.System.Data.DataColumn
        
        Private _column03_30 As Global.System.Data.DataColumn
        
        Private columnx0330 As Global.System.Data.DataColumn
        
        Private _column04_00 As Global.System.Data.DataColumn
        
        Private columnx0400 As Global.System.Data.DataColumn
        
        Private _column04_30 As Global.System.Data.DataColumn
        
        Private columnx0430 As Global.System.Data.DataColumn
        
        Private _column05_00 As Global.System.Data.DataColumn
        
        Private columnx0500 As Global.System.Data.DataColumn
        
        Private _column05_30 As Global.System.Data.DataColumn
        
        Private columnx0530 As Global.System.Data.DataColumn
        
        Private _column06_00 As Global.System.Data.DataColumn
        
        Private columnx0600 As Global.System.Data.DataColumn
        
        Private _column06_30 As Global.System.Data.DataColumn
        
        Private columnx0630 As Global.System.Data.DataColumn
        
        Private _column07_00 As Global.System.Data.DataColumn
        
        Private columnx0700 As Global.System.Data.DataColumn
        
        Private _column07_30 As Global.System.Data.DataColumn
        
        Private columnx0730 As Global.System.Data.DataColumn
        
        Private _column08_00 As Global.System.Data.DataColumn
        
        Private columnx0800 As Global.System.Data.DataColumn
        
        Private _column08_30 As Global.System.Data.DataColumn
        
        Private columnx0830 As Global.System.Data.DataColumn
        
        Private _column09_00 As Global.System.Data.DataColumn
        
        Private columnx0900 As Global.System.Data.DataColumn
        
        Private _column09_30 As Global.System.Data.DataColumn
        
        Private columnx0930 As Global.System.Data.DataColumn
        
        Private _column10_00 As Global.System.Data.DataColumn
        
        Private columnx1000 As Global.System.Data.DataColumn
        
        Private _column10_30 As Global.System.Data.DataColumn
        
        Private columnx1030 As Global.System.Data.DataColumn
        
        Private _column11_00 As Global.System.Data.DataColumn
        
        Private columnx1100 As Global.System.Data.DataColumn
        
        Private _column11_30 As Global.System.Data.DataColumn
        
        Private columnx1130 As Global.System.Data.DataColumn
        
        Private _column12_00 As Global.System.Data.DataColumn
        
        Private columnx1200 As Global.System.Data.DataColumn
        
        Private _column12_30 As Global.System.Data.DataColumn
        
        Private columnx1230 As Global.System.Data.DataColumn
        
        Private _column13_00 As Global.System.Data.DataColumn
        
        Private columnx1300 As Global.System.Data.DataColumn
        
        Private _column13_30 As Global.System.Data.DataColumn
        
        Private columnx1330 As Global.System.Data.DataColumn
        
        Private _column14_00 As Global.System.Data.DataColumn
        
        Private columnx1400 As Global.System.Data.DataColumn
        
        Private _column14_30 As Global.System.Data.DataColumn
        
        Private columnx1430 As Global.System.Data.DataColumn
        
        Private _column15_00 As Global.System.Data.DataColumn
        
        Private columnx1500 As Global.System.Data.DataColumn
        
        Private _column15_30 As Global.System.Data.DataColumn
        
        Private columnx1530 As Global.System.Data.DataColumn
        
        Private _column16_00 As Global.System.Data.DataColumn
        
        Private columnx1600 As Global.System.Data.DataColumn
        
        Private _column16_30 As Global.System.Data.DataColumn
        
        Private columnx1630 As Global.System.Data.DataColumn
        
        Private _column17_00 As Global.System.Data.DataColumn
        
        Private columnx1700 As Global.System.Data.DataColumn
        
        Private _column17_30 As Global.System.Data.DataColumn
        
        Private columnx1730 As Global.System.Data.DataColumn
        
        Private _column18_00 As Global.System.Data.DataColumn
        
        Private columnx1800 As Global.System.Data.DataColumn
        
        Private _column18_30 As Global.System.Data.DataColumn
        
        Private columnx1830 As Global.System.Data.DataColumn
        
        Private _column19_00 As Global.System.Data.DataColumn
        
        Private columnx1900 As Global.System.Data.DataColumn
        
        Private _column19_30 As Global.System.Data.DataColumn
        
        Private columnx1930 As Global.System.Data.DataColumn
        
        Private _column20_00 As Global.System.Data.DataColumn
        
        Private columnx2000 As Global.System.Data.DataColumn
        
        Private _column20_30 As Global.System.Data.DataColumn
        
        Private columnx2030 As Global.System.Data.DataColumn
        
        Private _column21_00 As Global.System.Data.DataColumn
        
        Private columnx2100 As Global.System.Data.DataColumn
        
        Private _column21_30 As Global.System.Data.DataColumn
        
        Private columnx2130 As Global.System.Data.DataColumn
        
        Private _column22_00 As Global.System.Data.DataColumn
        
        Private columnx2200 As Global.System.Data.DataColumn
        
        Private _column22_30 As Global.System.Data.DataColumn
        
        Private columnx2230 As Global.System.Data.DataColumn
        
        Private _column23_00 As Global.System.Data.DataColumn
        
        Private columnx2300 As Global.System.Data.DataColumn
        
        Private _column23_30 As Global.System.Data.DataColumn
        
        Private columnx2330 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property x1630Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx1630
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _17_00Column() As Global.System.Data.DataColumn
            Get
                Return Me._column17_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property x1700Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx1700
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _17_30Column() As Global.System.Data.DataColumn
            Get
                Return Me._column17_30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property x1730Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx1730
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _18_00Column() As Global.System.Data.DataColumn
            Get
                Return Me._column18_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property x1800Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx1800
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _18_30Column() As Global.System.Data.DataColumn
            Get
                Return Me._column18_30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property x1830Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx1830
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _19_00Column() As Global.System.Data.DataColumn
            Get
                Return Me._column19_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property x1900Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx1900
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _19_30Column() As Global.System.Data.DataColumn
            Get
                Return Me._column19_30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property x1930Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx1930
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _20_00Column() As Global.System.Data.DataColumn
            Get
                Return Me._column20_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property x2000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx2000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _20_30Column() As Global.System.Data.DataColumn
            Get
                Return Me._column20_30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property x2030Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx2030
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _21_00Column() As Global.System.Data.DataColumn
            Get
                Return Me._column21_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property x2100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx2100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _21_30Column() As Global.System.Data.DataColumn
            Get
                Return Me._column21_30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property x2130Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx2130
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _22_00Column() As Global.System.Data.DataColumn
            Get
                Return Me._column22_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property x2200Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx2200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _22_30Column() As Global.System.Data.DataColumn
            Get
                Return Me._column22_30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property x2230Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx2230
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _23_00Column() As Global.System.Data.DataColumn
            Get
                Return Me._column23_00
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property x2300Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx2300
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _23_30Column() As Global.System.Data.DataColumn
            Get
                Return Me._column23_30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property x2330Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnx2330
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SalaRow
            Get
                Return CType(Me.Rows(index),SalaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SalaRowChanging As SalaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SalaRowChanged As SalaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SalaRowDeleting As SalaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SalaRowDeleted As SalaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSalaRow(ByVal row As SalaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSalaRow( _
                    ByVal parentDataRowByDataSala As DataRow,  _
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
                    ByVal x2330 As Boolean) As SalaRow
            Dim rowSalaRow As SalaRow = CType(Me.NewRow,SalaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, x0000, _00_30, x0030, _01_00, x0100, _01_30, x0130, _02_00, x0200, _02_30, x0230, _03_00, x0300, _03_30, x0330, _04_00, x0400, _04_30, x0430, _05_00, x0500, _05_30, x0530, _06_00, x0600, _06_30, x0630, _07_00, x0700, _07_30, x0730, _08_00, x0800, _08_30, x0830, _09_00, x0900, _09_30, x0930, _10_00, x1000, _10_30, x1030, _11_00, x1100, _11_30, x1130, _12_00, x1200, _12_30, x1230, _13_00, x1300, _13_30, x1330, _14_00, x1400, _14_30, x1430, _15_00, x1500, _15_30, x1530, _16_00, x1600, _16_30, x1630, _17_00, x1700, _17_30, x1730, _18_00, x1800, _18_30, x1830, _19_00, x1900, _19_30, x1930, _20_00, x2000, _20_30, x2030, _21_00, x2100, _21_30, x2130, _22_00, x2200, _22_30, x2230, _23_00, x2300, _23_30, x2330}
            If (Not (parentDataRowByDataSala) Is Nothing) Then
                columnValuesArray(1) = parentDataRowByDataSala(1)
            End If
            rowSalaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSalaRow)
            Return rowSalaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCódigo(ByVal Código As Integer) As SalaRow
            Return CType(Me.Rows.Find(New Object() {Código}),SalaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SalaDataTable = CType(MyBase.Clone,SalaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SalaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCódigo = MyBase.Columns("Código")
            Me.columnDia = MyBase.Columns("Dia")
            Me.columnx0000 = MyBase.Columns("x0000")
            Me._column00_30 = MyBase.Columns("00:30")
            Me.columnx0030 = MyBase.Columns("x0030")
            Me._column01_00 = MyBase.Columns("01:00")
            Me.columnx0100 = MyBase.Columns("x0100")
            Me._column01_30 = MyBase.Columns("01:30")
            Me.columnx0130 = MyBase.Columns("x0130")
            Me._column02_00 = MyBase.Columns("02:00")
            Me.columnx0200 = MyBase.Columns("x0200")
            Me._column02_30 = MyBase.Columns("02:30")
            Me.columnx0230 = MyBase.Columns("x0230")
            Me._column03_00 = MyBase.Columns("03:00")
            Me.columnx0300 = MyBase.Columns("x0300")
            Me._column03_30 = MyBase.Columns("03:30")
            Me.columnx0330 = MyBase.Columns("x0330")
            Me._column04_00 = MyBase.Columns("04:00")
            Me.columnx0400 = MyBase.Columns("x0400")
            Me._column04_30 = MyBase.Columns("04:30")
            Me.columnx0430 = MyBase.Columns("x0430")
            Me._column05_00 = MyBase.Columns("05:00")
            Me.columnx0500 = MyBase.Columns("x0500")
            Me._column05_30 = MyBase.Columns("05:30")
            Me.columnx0530 = MyBase.Columns("x0530")
            Me._column06_00 = MyBase.Columns("06:00")
            Me.columnx0600 = MyBase.Columns("x0600")
            Me._column06_30 = MyBase.Columns("06:30")
            Me.columnx0630 = MyBase.Columns("x0630")
            Me._column07_00 = MyBase.Columns("07:00")
            Me.columnx0700 = MyBase.Columns("x0700")
            Me._column07_30 = MyBase.Columns("07:30")
            Me.columnx0730 = MyBase.Columns("x0730")
            Me._column08_00 = MyBase.Columns("08:00")
            Me.columnx0800 = MyBase.Columns("x0800")
            Me._column08_30 = MyBase.Columns("08:30")
            Me.columnx0830 = MyBase.Columns("x0830")
            Me._column09_00 = MyBase.Columns("09:00")
            Me.columnx0900 = MyBase.Columns("x0900")
            Me._column09_30 = MyBase.Columns("09:30")
            Me.columnx0930 = MyBase.Columns("x0930")
            Me._column10_00 = MyBase.Columns("10:00")
            Me.columnx1000 = MyBase.Columns("x1000")
            Me._column10_30 = MyBase.Columns("10:30")
            Me.columnx1030 = MyBase.Columns("x1030")
            Me._column11_00 = MyBase.Columns("11:00")
            Me.columnx1100 = MyBase.Columns("x1100")
            Me._column11_30 = MyBase.Columns("11:30")
            Me.columnx1130 = MyBase.Columns("x1130")
            Me._column12_00 = MyBase.Columns("12:00")
            Me.columnx1200 = MyBase.Columns("x1200")
            Me._column12_30 = MyBase.Columns("12:30")
            Me.columnx1230 = MyBase.Columns("x1230")
            Me._column13_00 = MyBase.Columns("13:00")
            Me.columnx1300 = MyBase.Columns("x1300")
            Me._column13_30 = MyBase.Columns("13:30")
            Me.columnx1330 = MyBase.Columns("x1330")
            Me._column14_00 = MyBase.Columns("14:00")
            Me.columnx1400 = MyBase.Columns("x1400")
            Me._column14_30 = MyBase.Columns("14:30")
            Me.columnx1430 = MyBase.Columns("x1430")
            Me._column15_00 = MyBase.Columns("15:00")
            Me.columnx1500 = MyBase.Columns("x1500")
            Me._column15_30 = MyBase.Columns("15:30")
            Me.columnx1530 = MyBase.Columns("x1530")
            Me._column16_00 = MyBase.Columns("16:00")
            Me.columnx1600 = MyBase.Columns("x1600")
            Me._column16_30 = MyBase.Columns("16:30")
            Me.columnx1630 = MyBase.Columns("x1630")
            Me._column17_00 = MyBase.Columns("17:00")
            Me.columnx1700 = MyBase.Columns("x1700")
            Me._column17_30 = MyBase.Columns("17:30")
            Me.columnx1730 = MyBase.Columns("x1730")
            Me._column18_00 = MyBase.Columns("18:00")
            Me.columnx1800 = MyBase.Columns("x1800")
            Me._column18_30 = MyBase.Columns("18:30")
            Me.columnx1830 = MyBase.Columns("x1830")
            Me._column19_00 = MyBase.Columns("19:00")
            Me.columnx1900 = MyBase.Columns("x1900")
            Me._column19_30 = MyBase.Columns("19:30")
            Me.columnx1930 = MyBase.Columns("x1930")
            Me._column20_00 = MyBase.Columns("20:00")
            Me.columnx2000 = MyBase.Columns("x2000")
            Me._column20_30 = MyBase.Columns("20:30")
            Me.columnx2030 = MyBase.Columns("x2030")
            Me._column21_00 = MyBase.Columns("21:00")
            Me.columnx2100 = MyBase.Columns("x2100")
            Me._column21_30 = MyBase.Columns("21:30")
            Me.columnx2130 = MyBase.Columns("x2130")
            Me._column22_00 = MyBase.Columns("22:00")
            Me.columnx2200 = MyBase.Columns("x2200")
            Me._column22_30 = MyBase.Columns("22:30")
            Me.columnx2230 = MyBase.Columns("x2230")
            Me._column23_00 = MyBase.Columns("23:00")
            Me.columnx2300 = MyBase.Columns("x2300")
            Me._column23_30 = MyBase.Columns("23:30")
            Me.columnx2330 = MyBase.Columns("x2330")
        End Sub
        
    End Class
    
End Class
