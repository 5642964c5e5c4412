Option Strict Off
Option Explicit On

Partial Public Class A_DiveLogACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiveProfileComputerRow
        Inherits Global.System.Data.DataRow
        
        Private tableDiveProfileComputer As DiveProfileComputerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveID() As Integer
            Get
                Return CType(Me(Me.tableDiveProfileComputer.DiveIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDiveProfileComputer.DiveIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileComputerTime() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfileComputer.DiveProfileComputerTimeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileComputerTime' in table 'DiveProfileComputer' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfileComputer.DiveProfileComputerTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileComputerDepth() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfileComputer.DiveProfileComputerDepthColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileComputerDepth' in table 'DiveProfileComputer' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfileComputer.DiveProfileComputerDepthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileComputerTemp() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfileComputer.DiveProfileComputerTempColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileComputerTemp' in table 'DiveProfileComputer' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfileComputer.DiveProfileComputerTempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileComputerH2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfileComputer.DiveProfileComputerH2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileComputerH2' in table 'DiveProfileComputer' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfileComputer.DiveProfileComputerH2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileComputerO2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfileComputer.DiveProfileComputerO2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileComputerO2' in table 'DiveProfileComputer' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfileComputer.DiveProfileComputerO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileComputerTankPressure01() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfileComputer.DiveProfileComputerTankPressure01Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileComputerTankPressure01' in table 'DiveProfileCompute"& _ 
                            "r' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfileComputer.DiveProfileComputerTankPressure01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileComputerTankPressure02() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfileComputer.DiveProfileComputerTankPressure02Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileComputerTankPressure02' in table 'DiveProfileCompute"& _ 
                            "r' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfileComputer.DiveProfileComputerTankPressure02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileComputerTankPressure03() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfileComputer.DiveProfileComputerTankPressure03Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileComputerTankPressure03' in table 'DiveProfileCompute"& _ 
                            "r' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfileComputer.DiveProfileComputerTankPressure03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileComputerTankPressure04() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfileComputer.DiveProfileComputerTankPressure04Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileComputerTankPressure04' in table 'DiveProfileCompute"& _ 
                            "r' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfileComputer.DiveProfileComputerTankPressure04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveProfileComputerTankPressure05() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfileComputer.DiveProfileComputerTankPressure05Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveProfileComputerTankPressure05' in table 'DiveProfileCompute"& _ 
                            "r' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfileComputer.DiveProfileComputerTankPressure05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteRow() As DiveSiteRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_DiveSite_DiveProfileComputer")),DiveSiteRow)
            End Get
            Set
                Me.SetParentRow(value,Me.Table.ParentRelations("FK_DiveSite_DiveProfileComputer"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableDiveProfileComputer.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIDNull()
            Me(Me.tableDiveProfileComputer.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveProfileComputerTimeNull() As Boolean
            Return Me.IsNull(Me.tableDiveProfileComputer.DiveProfileComputerTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveProfileComputerTimeNull()
            Me(Me.tableDiveProfileComputer.DiveProfileComputerTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveProfileComputerDepthNull() As Boolean
            Return Me.IsNull(Me.tableDiveProfileComputer.DiveProfileComputerDepthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveProfileComputerDepthNull()
            Me(Me.tableDiveProfileComputer.DiveProfileComputerDepthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveProfileComputerTempNull() As Boolean
            Return Me.IsNull(Me.tableDiveProfileComputer.DiveProfileComputerTempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveProfileComputerTempNull()
            Me(Me.tableDiveProfileComputer.DiveProfileComputerTempColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveProfileComputerH2Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfileComputer.DiveProfileComputerH2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveProfileComputerH2Null()
            Me(Me.tableDiveProfileComputer.DiveProfileComputerH2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveProfileComputerO2Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfileComputer.DiveProfileComputerO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveProfileComputerO2Null()
            Me(Me.tableDiveProfileComputer.DiveProfileComputerO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveProfileComputerTankPressure01Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfileComputer.DiveProfileComputerTankPressure01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveProfileComputerTankPressure01Null()
            Me(Me.tableDiveProfileComputer.DiveProfileComputerTankPressure01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveProfileComputerTankPressure02Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfileComputer.DiveProfileComputerTankPressure02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveProfileComputerTankPressure02Null()
            Me(Me.tableDiveProfileComputer.DiveProfileComputerTankPressure02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveProfileComputerTankPressure03Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfileComputer.DiveProfileComputerTankPressure03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveProfileComputerTankPressure03Null()
            Me(Me.tableDiveProfileComputer.DiveProfileComputerTankPressure03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveProfileComputerTankPressure04Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfileComputer.DiveProfileComputerTankPressure04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveProfileComputerTankPressure04Null()
            Me(Me.tableDiveProfileComputer.DiveProfileComputerTankPressure04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveProfileComputerTankPressure05Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfileComputer.DiveProfileComputerTankPressure05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveProfileComputerTankPressure05Null()
            Me(Me.tableDiveProfileComputer.DiveProfileComputerTankPressure05Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DiveKitNumberRow
        Inherits Global.System.Data.DataRow
        
        Private tableDiveKitNumber As DiveKitNumberDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDiveKitNumber = CType(Me.Table,DiveKitNumberDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveID() As Integer
            Get
                Return CType(Me(Me.tableDiveKitNumber.DiveIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitHood() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitHoodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitHood' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitHoodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitMask() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitMaskColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitMask' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitMaskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitSnorkel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitSnorkelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitSnorkel' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitSnorkelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitSwim() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitSwimColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitSwim' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitSwimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitHalfWet() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitHalfWetColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitHalfWet' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitHalfWetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitFullWet() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitFullWetColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitFullWet' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitFullWetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitSemiDry() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitSemiDryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitSemiDry' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitSemiDryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitDry() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitDryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitDry' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitDryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitThermals() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitThermalsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitThermals' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitThermalsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitCompass() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitCompassColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitCompass' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitCompassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitGloves() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitGlovesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitGloves' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitGlovesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitMittens() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitMittensColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitMittens' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitMittensColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
