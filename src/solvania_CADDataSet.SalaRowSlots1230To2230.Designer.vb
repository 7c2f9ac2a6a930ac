Partial Public Class solvania_CADDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SalaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x1230() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x1230Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x1230' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x1230Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _13_00() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._13_00Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '13:00' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._13_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x1300() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x1300Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x1300' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x1300Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _13_30() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._13_30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '13:30' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._13_30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x1330() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x1330Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x1330' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x1330Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _14_00() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._14_00Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '14:00' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._14_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x1400() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x1400Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x1400' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x1400Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _14_30() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._14_30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '14:30' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._14_30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x1430() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x1430Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x1430' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x1430Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _15_00() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._15_00Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '15:00' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._15_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x1500() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x1500Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x1500' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x1500Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _15_30() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._15_30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '15:30' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._15_30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x1530() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x1530Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x1530' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x1530Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _16_00() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._16_00Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '16:00' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._16_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x1600() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x1600Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x1600' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x1600Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _16_30() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._16_30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '16:30' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._16_30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x1630() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x1630Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x1630' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x1630Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _17_00() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._17_00Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '17:00' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._17_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x1700() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x1700Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x1700' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x1700Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _17_30() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._17_30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '17:30' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._17_30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x1730() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x1730Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x1730' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x1730Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _18_00() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._18_00Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '18:00' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._18_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x1800() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x1800Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x1800' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x1800Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _18_30() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._18_30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '18:30' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._18_30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x1830() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x1830Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x1830' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x1830Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _19_00() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._19_00Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '19:00' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._19_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x1900() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x1900Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x1900' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x1900Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _19_30() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._19_30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '19:30' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._19_30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x1930() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x1930Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x1930' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x1930Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _20_00() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._20_00Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '20:00' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._20_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x2000() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x2000Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x2000' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x2000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _20_30() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._20_30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '20:30' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._20_30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x2030() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x2030Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x2030' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x2030Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _21_00() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._21_00Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '21:00' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._21_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x2100() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x2100Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x2100' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x2100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _21_30() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._21_30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '21:30' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._21_30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x2130() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x2130Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x2130' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x2130Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _22_00() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._22_00Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '22:00' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._22_00Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x2200() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x2200Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x2200' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x2200Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _22_30() As String
            Get
                Try 
                    Return CType(Me(Me.tableSala._22_30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '22:30' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala._22_30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x2230() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSala.x2230Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x2230' in table 'Sala' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSala.x2230Column) = value
            End Set
        End Property
        
    End Class
    
End Class
