Partial Public Class IRISDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DIVERow
        Inherits Global.System.Data.DataRow
        
        Private tableDIVE As DIVEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DECO_FLAG() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.DECO_FLAGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DECO_FLAG' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.DECO_FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VIOLATION_STOP_FLAG() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.VIOLATION_STOP_FLAGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VIOLATION_STOP_FLAG' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.VIOLATION_STOP_FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ASCENT_FLAG() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.ASCENT_FLAGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASCENT_FLAG' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.ASCENT_FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DECO_STOP_FLAG() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.DECO_STOP_FLAGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DECO_STOP_FLAG' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.DECO_STOP_FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MIX_NITROX() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.MIX_NITROXColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MIX_NITROX' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.MIX_NITROXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PPO2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.PPO2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PPO2' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.PPO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property START_CNS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.START_CNSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'START_CNS' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.START_CNSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAX_CNS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.MAX_CNSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAX_CNS' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.MAX_CNSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TISSUE_1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.TISSUE_1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TISSUE_1' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.TISSUE_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TISSUE_2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.TISSUE_2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TISSUE_2' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.TISSUE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TISSUE_3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.TISSUE_3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TISSUE_3' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.TISSUE_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TISSUE_4() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.TISSUE_4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TISSUE_4' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.TISSUE_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TISSUE_5() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.TISSUE_5Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TISSUE_5' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.TISSUE_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TISSUE_6() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.TISSUE_6Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TISSUE_6' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.TISSUE_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TISSUE_7() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.TISSUE_7Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TISSUE_7' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.TISSUE_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TISSUE_8() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.TISSUE_8Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TISSUE_8' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.TISSUE_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TISSUE_9() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.TISSUE_9Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TISSUE_9' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.TISSUE_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TISSUE_10() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.TISSUE_10Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TISSUE_10' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.TISSUE_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TISSUE_11() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.TISSUE_11Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TISSUE_11' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.TISSUE_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PICTURE() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.PICTUREColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PICTURE' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.PICTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MEMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.MEMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MEMO' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.MEMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AUTOZERO() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.AUTOZEROColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AUTOZERO' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.AUTOZEROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AIRTIME_FLAG() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.AIRTIME_FLAGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AIRTIME_FLAG' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.AIRTIME_FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VOLUME_MEASURE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.VOLUME_MEASUREColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOLUME_MEASURE' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.VOLUME_MEASUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RESERVE100_FLAG() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.RESERVE100_FLAGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RESERVE100_FLAG' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.RESERVE100_FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DEPTH_M_PREC() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.DEPTH_M_PRECColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPTH_M_PREC' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.DEPTH_M_PRECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DEPTH_M() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.DEPTH_MColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPTH_M' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.DEPTH_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIVE_DAYS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.DIVE_DAYSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIVE_DAYS' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.DIVE_DAYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TSR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.TSRColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TSR' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.TSRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TANK_VOLUME() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.TANK_VOLUMEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TANK_VOLUME' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.TANK_VOLUMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TANK_PRESSURE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.TANK_PRESSUREColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TANK_PRESSURE' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.TANK_PRESSUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TANK_USE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.TANK_USEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TANK_USE' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.TANK_USEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property START_TANK_PRESSURE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.START_TANK_PRESSUREColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'START_TANK_PRESSURE' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.START_TANK_PRESSUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STOP_TANK_PRESSURE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.STOP_TANK_PRESSUREColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STOP_TANK_PRESSURE' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.STOP_TANK_PRESSUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RESERVE50() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.RESERVE50Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RESERVE50' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.RESERVE50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RESERVE100() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.RESERVE100Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RESERVE100' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.RESERVE100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DEEP_STOP_1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.DEEP_STOP_1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEEP_STOP_1' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.DEEP_STOP_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DEEP_STOP_2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDIVE.DEEP_STOP_2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEEP_STOP_2' in table 'DIVE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVE.DEEP_STOP_2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
