Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class PDADiveLogDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiveProfileRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileRNT01Null()
            Me(Me.tableDiveProfile.ProfileRNT01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileRNT02Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.ProfileRNT02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileRNT02Null()
            Me(Me.tableDiveProfile.ProfileRNT02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileRNT03Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.ProfileRNT03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileRNT03Null()
            Me(Me.tableDiveProfile.ProfileRNT03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileMaxDepth01Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.ProfileMaxDepth01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileMaxDepth01Null()
            Me(Me.tableDiveProfile.ProfileMaxDepth01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileMaxDepth02Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.ProfileMaxDepth02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileMaxDepth02Null()
            Me(Me.tableDiveProfile.ProfileMaxDepth02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileMaxDepth03Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfile.ProfileMaxDepth03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileMaxDepth03Null()
            Me(Me.tableDiveProfile.ProfileMaxDepth03Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DiveProfileComputerRow
        Inherits Global.System.Data.DataRow
        
        Private tableDiveProfileComputer As DiveProfileComputerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDiveProfileComputer = CType(Me.Table,DiveProfileComputerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfileComputer.IDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'DiveProfileComputer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfileComputer.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveID() As Decimal
            Get
                Return CType(Me(Me.tableDiveProfileComputer.DiveIDColumn),Decimal)
            End Get
            Set
                Me(Me.tableDiveProfileComputer.DiveIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileComputerTime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfileComputer.ProfileComputerTimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileComputerTime' in table 'DiveProfileComputer' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfileComputer.ProfileComputerTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileComputerDepth() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfileComputer.ProfileComputerDepthColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileComputerDepth' in table 'DiveProfileComputer' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfileComputer.ProfileComputerDepthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileComputerTemp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfileComputer.ProfileComputerTempColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileComputerTemp' in table 'DiveProfileComputer' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfileComputer.ProfileComputerTempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileComputerH2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfileComputer.ProfileComputerH2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileComputerH2' in table 'DiveProfileComputer' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfileComputer.ProfileComputerH2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileComputerO2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfileComputer.ProfileComputerO2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileComputerO2' in table 'DiveProfileComputer' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfileComputer.ProfileComputerO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileComputerTankPressure01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfileComputer.ProfileComputerTankPressure01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileComputerTankPressure01' in table 'DiveProfileCompu"& _ 
                            "ter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfileComputer.ProfileComputerTankPressure01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileComputerTankPressure02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfileComputer.ProfileComputerTankPressure02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileComputerTankPressure02' in table 'DiveProfileCompu"& _ 
                            "ter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfileComputer.ProfileComputerTankPressure02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileComputerTankPressure03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfileComputer.ProfileComputerTankPressure03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileComputerTankPressure03' in table 'DiveProfileCompu"& _ 
                            "ter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfileComputer.ProfileComputerTankPressure03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileComputerTankPressure04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfileComputer.ProfileComputerTankPressure04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileComputerTankPressure04' in table 'DiveProfileCompu"& _ 
                            "ter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfileComputer.ProfileComputerTankPressure04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileComputerTankPressure05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveProfileComputer.ProfileComputerTankPressure05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileComputerTankPressure05' in table 'DiveProfileCompu"& _ 
                            "ter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveProfileComputer.ProfileComputerTankPressure05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteRow() As DiveSiteRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_DiveSite_DiveProfileComputer")),DiveSiteRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_DiveSite_DiveProfileComputer"))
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
        Public Function IsProfileComputerTimeNull() As Boolean
            Return Me.IsNull(Me.tableDiveProfileComputer.ProfileComputerTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileComputerTimeNull()
            Me(Me.tableDiveProfileComputer.ProfileComputerTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileComputerDepthNull() As Boolean
            Return Me.IsNull(Me.tableDiveProfileComputer.ProfileComputerDepthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileComputerDepthNull()
            Me(Me.tableDiveProfileComputer.ProfileComputerDepthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileComputerTempNull() As Boolean
            Return Me.IsNull(Me.tableDiveProfileComputer.ProfileComputerTempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileComputerTempNull()
            Me(Me.tableDiveProfileComputer.ProfileComputerTempColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileComputerH2Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfileComputer.ProfileComputerH2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileComputerH2Null()
            Me(Me.tableDiveProfileComputer.ProfileComputerH2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileComputerO2Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfileComputer.ProfileComputerO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileComputerO2Null()
            Me(Me.tableDiveProfileComputer.ProfileComputerO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileComputerTankPressure01Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfileComputer.ProfileComputerTankPressure01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileComputerTankPressure01Null()
            Me(Me.tableDiveProfileComputer.ProfileComputerTankPressure01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileComputerTankPressure02Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfileComputer.ProfileComputerTankPressure02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileComputerTankPressure02Null()
            Me(Me.tableDiveProfileComputer.ProfileComputerTankPressure02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileComputerTankPressure03Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfileComputer.ProfileComputerTankPressure03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileComputerTankPressure03Null()
            Me(Me.tableDiveProfileComputer.ProfileComputerTankPressure03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileComputerTankPressure04Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfileComputer.ProfileComputerTankPressure04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileComputerTankPressure04Null()
            Me(Me.tableDiveProfileComputer.ProfileComputerTankPressure04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileComputerTankPressure05Null() As Boolean
            Return Me.IsNull(Me.tableDiveProfileComputer.ProfileComputerTankPressure05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileComputerTankPressure05Null()
            Me(Me.tableDiveProfileComputer.ProfileComputerTankPressure05Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DiveSiteRow
        Inherits Global.System.Data.DataRow
        
        Private tableDiveSite As DiveSiteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDiveSite = CType(Me.Table,DiveSiteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Decimal
            Get
                Return CType(Me(Me.tableDiveSite.IDColumn),Decimal)
            End Get
            Set
                Me(Me.tableDiveSite.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveID() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveIDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveID' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveDate' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveNumber() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveNumberColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveNumber' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteName' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteDiscription() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteDiscriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteDiscription' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteDiscriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteType01() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteType01Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteType01' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteType01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteType02() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteType02Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteType02' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteType02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteType03() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveSite.DiveSiteType03Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveSiteType03' in table 'DiveSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveSite.DiveSiteType03Column) = value
            End Set
        End Property
        
    End Class
    
End Class
