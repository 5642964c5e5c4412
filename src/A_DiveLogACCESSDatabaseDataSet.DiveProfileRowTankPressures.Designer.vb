Option Strict Off
Option Explicit On

Partial Public Class A_DiveLogACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiveProfileRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileH2LoadingValueTables() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileH2LoadingValueTablesColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileH2LoadingValueTables' in table 'DiveProfile' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileH2LoadingValueTablesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileO2LoadingValueTables() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileO2LoadingValueTablesColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileO2LoadingValueTables' in table 'DiveProfile' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileO2LoadingValueTablesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileTotalDivedHours() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileTotalDivedHoursColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileTotalDivedHours' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileTotalDivedHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileTotalDivedMinutes() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileTotalDivedMinutesColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileTotalDivedMinutes' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileTotalDivedMinutesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxDiveDepth01() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.MaxDiveDepth01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxDiveDepth01' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.MaxDiveDepth01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxDiveDepth02() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.MaxDiveDepth02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxDiveDepth02' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.MaxDiveDepth02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxDiveDepth03() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.MaxDiveDepth03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxDiveDepth03' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.MaxDiveDepth03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileText001() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileText001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileText001' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileText001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileText002() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileText002Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileText002' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileText002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileNumberSingle001() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileNumberSingle001Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileNumberSingle001' in table 'DiveProfile' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileNumberSingle001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileNumberSingle002() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileNumberSingle002Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileNumberSingle002' in table 'DiveProfile' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileNumberSingle002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileDate001() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileDate001Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileDate001' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileDate001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileDate002() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileDate002Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileDate002' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileDate002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileYesNo001() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileYesNo001Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileYesNo001' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileYesNo001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileYesNo002() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileYesNo002Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileYesNo002' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileYesNo002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileMainFO2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileMainFO2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileMainFO2' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileMainFO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileMainSP() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileMainSPColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileMainSP' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileMainSPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileMainEP() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileMainEPColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileMainEP' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileMainEPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileMainUP() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileMainUPColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileMainUP' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileMainUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfilePonyFO2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfilePonyFO2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfilePonyFO2' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfilePonyFO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfilePonySP() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfilePonySPColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfilePonySP' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfilePonySPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfilePonyEP() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfilePonyEPColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfilePonyEP' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfilePonyEPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfilePonyUP() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfilePonyUPColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfilePonyUP' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfilePonyUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileDC1FO2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileDC1FO2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileDC1FO2' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileDC1FO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileDC1SP() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileDC1SPColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileDC1SP' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileDC1SPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileDC1EP() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileDC1EPColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileDC1EP' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileDC1EPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileDC1UP() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileDC1UPColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileDC1UP' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileDC1UPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileDC2FO2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileDC2FO2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileDC2FO2' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileDC2FO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileDC2SP() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileDC2SPColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileDC2SP' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileDC2SPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileDC2EP() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileDC2EPColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileDC2EP' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileDC2EPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileDC2UP() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileDC2UPColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileDC2UP' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileDC2UPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileDC2SAC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileDC2SACColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileDC2SAC' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileDC2SACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileDecoDepth002() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileDecoDepth002Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileDecoDepth002' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileDecoDepth002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileDecoDepth003() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileDecoDepth003Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileDecoDepth003' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileDecoDepth003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveNStopLimit1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveNStopLimit1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveNStopLimit1' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveNStopLimit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveNStopLimit2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveNStopLimit2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveNStopLimit2' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveNStopLimit2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
