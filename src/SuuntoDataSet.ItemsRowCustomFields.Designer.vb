Option Strict Off
Option Explicit On

Partial Public Class SuuntoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ItemsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property i_custom18() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom18Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom18' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property i_custom19() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom19Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom19' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property i_custom20() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom20Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom20' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property i_custom21() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom21Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom21' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property i_custom22() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom22Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom22' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property i_custom23() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom23Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom23' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property i_custom24() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom24Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom24' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property i_custom25() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom25Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom25' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property i_custom26() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom26Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom26' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property i_custom27() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom27Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom27' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property i_custom28() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom28Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom28' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property i_custom29() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom29Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom29' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property i_custom30() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom30Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom30' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property i_custom31() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom31Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom31' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property i_custom32() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom32Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom32' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property i_custom33() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom33Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom33' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property i_custom34() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom34Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom34' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property i_custom35() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom35Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom35' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property i_custom36() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItems.i_custom36Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_custom36' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.i_custom36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_custom1() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom1' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_custom2() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom2' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_custom3() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom3' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_custom4() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom4' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_custom5() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom5' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_custom6() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom6' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_custom7() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom7' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_custom8() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom8' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_custom9() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom9' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_custom10() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom10' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_custom11() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom11' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_custom12() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom12' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_custom13() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom13' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_custom14() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom14' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_custom15() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom15' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_custom16() As String
            Get
                Try 
                    Return CType(Me(Me.tableItems.t_custom16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't_custom16' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.t_custom16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property d_custom1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItems.d_custom1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd_custom1' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.d_custom1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property d_custom2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItems.d_custom2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd_custom2' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.d_custom2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property d_custom3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItems.d_custom3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd_custom3' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.d_custom3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property d_custom4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItems.d_custom4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd_custom4' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.d_custom4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property d_custom5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItems.d_custom5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd_custom5' in table 'Items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItems.d_custom5Column) = value
            End Set
        End Property
        
    End Class
    
End Class
