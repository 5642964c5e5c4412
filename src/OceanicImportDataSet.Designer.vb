Partial Public Class OceanicImportDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DIVEDATARow
        Inherits Global.System.Data.DataRow
        
        Private tableDIVEDATA As DIVEDATADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N5() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.N5Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N5' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.N5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N6() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.N6Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N6' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.N6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N7() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.N7Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N7' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.N7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N8() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.N8Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N8' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.N8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N9() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.N9Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N9' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.N9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N10() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.N10Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N10' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.N10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OTUD() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.OTUDColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTUD' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.OTUDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OTUS() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.OTUSColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTUS' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.OTUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BTIME() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.BTIMEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BTIME' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.BTIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.STIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STIME' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.STIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TDEPTH() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.TDEPTHColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TDEPTH' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.TDEPTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MDEPTH() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.MDEPTHColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MDEPTH' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.MDEPTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVGDEPTH() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.AVGDEPTHColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AVGDEPTH' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.AVGDEPTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VARI() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.VARIColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VARI' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.VARIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FO2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.FO2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FO2' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.FO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FO2GAS2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.FO2GAS2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FO2GAS2' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.FO2GAS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FO2GAS3() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.FO2GAS3Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FO2GAS3' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.FO2GAS3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEMP() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.TEMPColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEMP' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.TEMPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RLOWBATT() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.RLOWBATTColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RLOWBATT' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.RLOWBATTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property XLOWBATT() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.XLOWBATTColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'XLOWBATT' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.XLOWBATTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property XLOWBATT2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.XLOWBATT2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'XLOWBATT2' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.XLOWBATT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property XLOWBATT3() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.XLOWBATT3Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'XLOWBATT3' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.XLOWBATT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DECOMDIVE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.DECOMDIVEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DECOMDIVE' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.DECOMDIVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VIOLATION() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.VIOLATIONColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VIOLATION' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.VIOLATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AIRCONSUMP() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.AIRCONSUMPColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AIRCONSUMP' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.AIRCONSUMPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SPSI() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.SPSIColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPSI' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.SPSIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EPSI() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.EPSIColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EPSI' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.EPSIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SPSI2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.SPSI2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPSI2' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.SPSI2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EPSI2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.EPSI2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EPSI2' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.EPSI2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SPSI3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.SPSI3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPSI3' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.SPSI3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EPSI3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.EPSI3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EPSI3' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.EPSI3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CYLINDERSIZE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.CYLINDERSIZEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CYLINDERSIZE' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.CYLINDERSIZEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CYLINDERSIZE2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.CYLINDERSIZE2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CYLINDERSIZE2' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.CYLINDERSIZE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CYLINDERSIZE3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.CYLINDERSIZE3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CYLINDERSIZE3' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.CYLINDERSIZE3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TID1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.TID1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TID1' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.TID1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TID2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.TID2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TID2' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.TID2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TID3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.TID3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TID3' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.TID3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TANK1ON() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.TANK1ONColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TANK1ON' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.TANK1ONColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
