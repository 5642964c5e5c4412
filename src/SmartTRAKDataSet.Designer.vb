Option Strict Off
Option Explicit On

Partial Public Class SmartTRAKDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DivesRow
        Inherits Global.System.Data.DataRow
        
        Private tableDives As DivesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoFly() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDives.NoFlyColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoFly' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.NoFlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NostopDeco() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDives.NostopDecoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NostopDeco' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.NostopDecoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxDepth() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDives.MaxDepthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxDepth' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.MaxDepthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Visibility() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDives.VisibilityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Visibility' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.VisibilityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Weight() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDives.WeightColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weight' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.WeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O2Fraction() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDives.O2FractionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O2Fraction' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.O2FractionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O2Fraction2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDives.O2Fraction2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O2Fraction2' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.O2Fraction2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O2Fraction3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDives.O2Fraction3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O2Fraction3' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.O2Fraction3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PStart() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDives.PStartColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PStart' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.PStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PEnd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDives.PEndColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PEnd' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.PEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PStart2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDives.PStart2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PStart2' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.PStart2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PEnd2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDives.PEnd2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PEnd2' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.PEnd2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PStart3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDives.PStart3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PStart3' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.PStart3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PEnd3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDives.PEnd3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PEnd3' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.PEnd3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AirTemperature() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDives.AirTemperatureColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirTemperature' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.AirTemperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinWaterTemperature() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDives.MinWaterTemperatureColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinWaterTemperature' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.MinWaterTemperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxWaterTemperature() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDives.MaxWaterTemperatureColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxWaterTemperature' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.MaxWaterTemperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SecFact() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDives.SecFactColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecFact' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.SecFactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alarms() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDives.AlarmsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alarms' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.AlarmsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDives.ModeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mode' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.ModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Try 
                    Return CType(Me(Me.tableDives.RemarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remarks' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveComputerNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDives.DiveComputerNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveComputerNumber' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.DiveComputerNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveComputerType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDives.DiveComputerTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveComputerType' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.DiveComputerTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveTimeCounter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDives.DiveTimeCounterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveTimeCounter' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.DiveTimeCounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Log() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDives.LogColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Log' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.LogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Profile() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDives.ProfileColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Profile' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.ProfileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteIdx() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDives.SiteIdxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteIdx' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.SiteIdxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AltitudeIdx() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDives.AltitudeIdxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltitudeIdx' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.AltitudeIdxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SuitIdx() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDives.SuitIdxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SuitIdx' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.SuitIdxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WeatherIdx() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDives.WeatherIdxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeatherIdx' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.WeatherIdxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SurfaceIdx() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDives.SurfaceIdxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SurfaceIdx' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.SurfaceIdxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UnderwaterIdx() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDives.UnderwaterIdxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnderwaterIdx' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.UnderwaterIdxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tank1Idx() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDives.Tank1IdxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tank1Idx' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.Tank1IdxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tank2Idx() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDives.Tank2IdxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tank2Idx' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.Tank2IdxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tank3Idx() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDives.Tank3IdxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tank3Idx' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.Tank3IdxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DepthLimit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDives.DepthLimitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepthLimit' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.DepthLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeLimit() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDives.TimeLimitColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeLimit' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.TimeLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PPO2Limit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDives.PPO2LimitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PPO2Limit' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.PPO2LimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PPO2Limit2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDives.PPO2Limit2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PPO2Limit2' in table 'Dives' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDives.PPO2Limit2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
