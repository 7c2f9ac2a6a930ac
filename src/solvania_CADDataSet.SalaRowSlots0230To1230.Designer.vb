Option Strict Off
Option Explicit On

Partial Public Class solvania_CADDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SalaRow
        Inherits Global.System.Data.DataRow
        
        Private tableSala As SalaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _02_30() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._02_30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '02:30' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._02_30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x0230() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x0230Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x0230' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x0230Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _03_00() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._03_00Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '03:00' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._03_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x0300() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x0300Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x0300' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x0300Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _03_30() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._03_30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '03:30' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._03_30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x0330() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x0330Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x0330' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x0330Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _04_00() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._04_00Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '04:00' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._04_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x0400() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x0400Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x0400' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x0400Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _04_30() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._04_30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '04:30' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._04_30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x0430() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x0430Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x0430' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x0430Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _05_00() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._05_00Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '05:00' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._05_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x0500() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x0500Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x0500' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x0500Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _05_30() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._05_30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '05:30' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._05_30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x0530() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x0530Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x0530' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x0530Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _06_00() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._06_00Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '06:00' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._06_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x0600() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x0600Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x0600' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x0600Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _06_30() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._06_30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '06:30' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._06_30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x0630() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x0630Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x0630' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x0630Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _07_00() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._07_00Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '07:00' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._07_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x0700() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x0700Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x0700' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x0700Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _07_30() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._07_30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '07:30' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._07_30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x0730() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x0730Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x0730' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x0730Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _08_00() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._08_00Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '08:00' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._08_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x0800() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x0800Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x0800' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x0800Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _08_30() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._08_30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '08:30' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._08_30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x0830() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x0830Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x0830' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x0830Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _09_00() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._09_00Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '09:00' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._09_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x0900() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x0900Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x0900' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x0900Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _09_30() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._09_30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '09:30' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._09_30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x0930() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x0930Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x0930' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x0930Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _10_00() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._10_00Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '10:00' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._10_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x1000() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x1000Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x1000' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x1000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _10_30() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._10_30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '10:30' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._10_30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x1030() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x1030Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x1030' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x1030Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _11_00() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._11_00Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '11:00' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._11_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x1100() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x1100Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x1100' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x1100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _11_30() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._11_30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '11:30' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._11_30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x1130() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x1130Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x1130' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x1130Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _12_00() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._12_00Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '12:00' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._12_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x1200() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x1200Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x1200' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x1200Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _12_30() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._12_30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '12:30' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._12_30Column) = value
            End Set
        End Property
        
    End Class
    
End Class
