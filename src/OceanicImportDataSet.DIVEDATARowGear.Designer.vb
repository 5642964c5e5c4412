Option Strict Off
Option Explicit On

Partial Public Class OceanicImportDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DIVEDATARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TANK2ON() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.TANK2ONColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TANK2ON' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.TANK2ONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TANK3ON() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.TANK3ONColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TANK3ON' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.TANK3ONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RECVON() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.RECVONColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECVON' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.RECVONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GAUGEDIVE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.GAUGEDIVEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GAUGEDIVE' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.GAUGEDIVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PSIGROUPIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.PSIGROUPINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSIGROUPIN' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.PSIGROUPINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PSIGROUPOUT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.PSIGROUPOUTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSIGROUPOUT' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.PSIGROUPOUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MEMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.MEMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MEMO' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.MEMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LANGUAGE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.LANGUAGEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LANGUAGE' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.LANGUAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SNAPSHOT() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.SNAPSHOTColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SNAPSHOT' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.SNAPSHOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATATYPE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.DATATYPEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATATYPE' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.DATATYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VISIBILITY() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.VISIBILITYColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VISIBILITY' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.VISIBILITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WORKINGPSI() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.WORKINGPSIColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WORKINGPSI' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.WORKINGPSIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MODELID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.MODELIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MODELID' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.MODELIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MODELSERNO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.MODELSERNOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MODELSERNO' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.MODELSERNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FIRMWAREREV() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.FIRMWAREREVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIRMWAREREV' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.FIRMWAREREVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GEAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.GEARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GEAR' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.GEARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BELTWEIGHT() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.BELTWEIGHTColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BELTWEIGHT' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.BELTWEIGHTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INTWEIGHT() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.INTWEIGHTColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INTWEIGHT' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.INTWEIGHTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OTHERWEIGHT() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.OTHERWEIGHTColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHERWEIGHT' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.OTHERWEIGHTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REGULATOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.REGULATORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REGULATOR' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.REGULATORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AIRSOURCE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.AIRSOURCEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AIRSOURCE' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.AIRSOURCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.BCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BC' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.BCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GAUGES() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.GAUGESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GAUGES' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.GAUGESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SUIT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.SUITColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUIT' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.SUITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BOOTS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.BOOTSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOOTS' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.BOOTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GLOVES() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.GLOVESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLOVES' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.GLOVESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HOOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.HOODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HOOD' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.HOODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MASK() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.MASKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MASK' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.MASKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SNORKEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.SNORKELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SNORKEL' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.SNORKELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FINS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.FINSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FINS' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.FINSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CYLINDER() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.CYLINDERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CYLINDER' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.CYLINDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ACCESSORY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.ACCESSORYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCESSORY' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.ACCESSORYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AIRCONSUMP2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.AIRCONSUMP2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AIRCONSUMP2' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.AIRCONSUMP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AIRCONSUMP3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.AIRCONSUMP3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AIRCONSUMP3' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.AIRCONSUMP3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WORKINGPSI2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.WORKINGPSI2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WORKINGPSI2' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.WORKINGPSI2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WORKINGPSI3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.WORKINGPSI3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WORKINGPSI3' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.WORKINGPSI3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVGDEPTH1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDIVEDATA.AVGDEPTH1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AVGDEPTH1' in table 'DIVEDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIVEDATA.AVGDEPTH1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
