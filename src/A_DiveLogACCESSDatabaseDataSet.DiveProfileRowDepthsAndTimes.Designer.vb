Option Strict Off
Option Explicit On

Partial Public Class A_DiveLogACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiveProfileRow
        Inherits Global.System.Data.DataRow
        
        Private tableDiveProfile As DiveProfileDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileMainSAC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileMainSACColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileMainSAC' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileMainSACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfilePonySAC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfilePonySACColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfilePonySAC' in table 'DiveProfile' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfilePonySACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileDC1SAC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileDC1SACColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileDC1SAC' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileDC1SACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileTypeSingle() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileTypeSingleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileTypeSingle' in table 'DiveProfile' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileTypeSingleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileTypeMulti() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileTypeMultiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileTypeMulti' in table 'DiveProfile' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileTypeMultiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileTablesUsed() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileTablesUsedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileTablesUsed' in table 'DiveProfile' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileTablesUsedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileUseLastDiveInfo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileUseLastDiveInfoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileUseLastDiveInfo' in table 'DiveProfile' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileUseLastDiveInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileLastDivePG() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileLastDivePGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileLastDivePG' in table 'DiveProfile' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileLastDivePGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileLastDiveO2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileLastDiveO2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileLastDiveO2' in table 'DiveProfile' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileLastDiveO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileLastDiveTimeOut() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileLastDiveTimeOutColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileLastDiveTimeOut' in table 'DiveProfile' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileLastDiveTimeOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileSI() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileSIColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileSI' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileSIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileTI() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileTIColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileTI' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileTIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileStartPG() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileStartPGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileStartPG' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileStartPGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileStartO2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileStartO2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileStartO2' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileStartO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileDepth01() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileDepth01Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileDepth01' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileDepth01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileBottomTime01() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileBottomTime01Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileBottomTime01' in table 'DiveProfile' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileBottomTime01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileEndPG01() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileEndPG01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileEndPG01' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileEndPG01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileEndO201() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileEndO201Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileEndO201' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileEndO201Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileDepth02() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileDepth02Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileDepth02' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileDepth02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileBottomTime02() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileBottomTime02Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileBottomTime02' in table 'DiveProfile' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileBottomTime02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileEndPG02() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileEndPG02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileEndPG02' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileEndPG02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileEndO202() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileEndO202Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileEndO202' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileEndO202Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileDepth03() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileDepth03Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileDepth03' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileDepth03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileBottomTime03() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileBottomTime03Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileBottomTime03' in table 'DiveProfile' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileBottomTime03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileEndPG03() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileEndPG03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileEndPG03' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileEndPG03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileEndO203() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileEndO203Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileEndO203' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileEndO203Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileSafetyStop() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileSafetyStopColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileSafetyStop' in table 'DiveProfile' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileSafetyStopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileDeco001() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileDeco001Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileDeco001' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileDeco001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileDeco002() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileDeco002Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileDeco002' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileDeco002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileDeco003() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileDeco003Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileDeco003' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileDeco003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileTimeOut() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileTimeOutColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileTimeOut' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileTimeOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileLoadingTypeComputer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileLoadingTypeComputerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileLoadingTypeComputer' in table 'DiveProfile' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileLoadingTypeComputerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileLoadingTypeTables() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileLoadingTypeTablesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileLoadingTypeTables' in table 'DiveProfile' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileLoadingTypeTablesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileH2LoadingValueComputer() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileH2LoadingValueComputerColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileH2LoadingValueComputer' in table 'DiveProfile'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileH2LoadingValueComputerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileO2LoadingValueComputer() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.DiveProfileO2LoadingValueComputerColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileO2LoadingValueComputer' in table 'DiveProfile'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.DiveProfileO2LoadingValueComputerColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
