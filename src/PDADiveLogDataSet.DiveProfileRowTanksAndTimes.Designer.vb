Option Strict Off
Option Explicit On

Partial Public Class PDADiveLogDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiveProfileRow
        Inherits Global.System.Data.DataRow
        
        Private tableDiveProfile As DiveProfileDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfilePonyUP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfilePonyUPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfilePonyUP' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfilePonyUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfilePonySAC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfilePonySACColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfilePonySAC' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfilePonySACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileDC1FO2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileDC1FO2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileDC1FO2' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileDC1FO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileDC1SP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileDC1SPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileDC1SP' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileDC1SPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileDC1EP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileDC1EPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileDC1EP' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileDC1EPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileDC1UP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileDC1UPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileDC1UP' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileDC1UPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileDC1SAC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileDC1SACColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileDC1SAC' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileDC1SACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileDC2FO2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileDC2FO2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileDC2FO2' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileDC2FO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileDC2SP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileDC2SPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileDC2SP' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileDC2SPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileDC2EP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileDC2EPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileDC2EP' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileDC2EPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileDC2UP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileDC2UPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileDC2UP' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileDC2UPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileDC2SAC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileDC2SACColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileDC2SAC' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileDC2SACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileTypeSingle() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileTypeSingleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileTypeSingle' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileTypeSingleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileTypeMulti() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileTypeMultiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileTypeMulti' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileTypeMultiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileTablesUsed() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileTablesUsedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileTablesUsed' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileTablesUsedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileUseLastDiveInfo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileUseLastDiveInfoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileUseLastDiveInfo' in table 'DiveProfile' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileUseLastDiveInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileLastPG() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileLastPGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileLastPG' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileLastPGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileLastO2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileLastO2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileLastO2' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileLastO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileLastTimeOut() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileLastTimeOutColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileLastTimeOut' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileLastTimeOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileSI() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileSIColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileSI' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileSIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileTI() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileTIColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileTI' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileTIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileStartPG() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileStartPGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileStartPG' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileStartPGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileStartO2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileStartO2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileStartO2' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileStartO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileDepth01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileDepth01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileDepth01' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileDepth01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileBottomTime01() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileBottomTime01Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileBottomTime01' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileBottomTime01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileEndPG01() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileEndPG01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileEndPG01' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileEndPG01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileEndO201() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileEndO201Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileEndO201' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileEndO201Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileDepth02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileDepth02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileDepth02' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileDepth02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileBottomTime02() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileBottomTime02Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileBottomTime02' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileBottomTime02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileEndPG02() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileEndPG02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileEndPG02' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileEndPG02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileEndO202() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileEndO202Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileEndO202' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileEndO202Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileDepth03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileDepth03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileDepth03' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileDepth03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileBottomTime03() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileBottomTime03Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileBottomTime03' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileBottomTime03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileEndPG03() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileEndPG03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileEndPG03' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileEndPG03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileEndO203() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileEndO203Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileEndO203' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileEndO203Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileSafetyStop() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfile.ProfileSafetyStopColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileSafetyStop' in table 'DiveProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfile.ProfileSafetyStopColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
