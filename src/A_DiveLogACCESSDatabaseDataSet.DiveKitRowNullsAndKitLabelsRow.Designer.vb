Option Strict Off
Option Explicit On

Partial Public Class A_DiveLogACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiveKitRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveKitCPRMaskNull()
            Me(Me.tableDiveKit.DiveKitCPRMaskColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveKitStrobeNull() As Boolean
            Return Me.IsNull(Me.tableDiveKit.DiveKitStrobeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveKitStrobeNull()
            Me(Me.tableDiveKit.DiveKitStrobeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveKitDepthGuageNull() As Boolean
            Return Me.IsNull(Me.tableDiveKit.DiveKitDepthGuageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveKitDepthGuageNull()
            Me(Me.tableDiveKit.DiveKitDepthGuageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveKitCompassNull() As Boolean
            Return Me.IsNull(Me.tableDiveKit.DiveKitCompassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveKitCompassNull()
            Me(Me.tableDiveKit.DiveKitCompassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveKitWeightValueNull() As Boolean
            Return Me.IsNull(Me.tableDiveKit.DiveKitWeightValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveKitWeightValueNull()
            Me(Me.tableDiveKit.DiveKitWeightValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveKitTankWP01Null() As Boolean
            Return Me.IsNull(Me.tableDiveKit.DiveKitTankWP01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveKitTankWP01Null()
            Me(Me.tableDiveKit.DiveKitTankWP01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveKitTankWP02Null() As Boolean
            Return Me.IsNull(Me.tableDiveKit.DiveKitTankWP02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveKitTankWP02Null()
            Me(Me.tableDiveKit.DiveKitTankWP02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveKitPonyWpNull() As Boolean
            Return Me.IsNull(Me.tableDiveKit.DiveKitPonyWpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveKitPonyWpNull()
            Me(Me.tableDiveKit.DiveKitPonyWpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveKitDCWP01Null() As Boolean
            Return Me.IsNull(Me.tableDiveKit.DiveKitDCWP01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveKitDCWP01Null()
            Me(Me.tableDiveKit.DiveKitDCWP01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveKitDCWP02Null() As Boolean
            Return Me.IsNull(Me.tableDiveKit.DiveKitDCWP02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveKitDCWP02Null()
            Me(Me.tableDiveKit.DiveKitDCWP02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveKitTankSize01Null() As Boolean
            Return Me.IsNull(Me.tableDiveKit.DiveKitTankSize01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveKitTankSize01Null()
            Me(Me.tableDiveKit.DiveKitTankSize01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveKitTankSize02Null() As Boolean
            Return Me.IsNull(Me.tableDiveKit.DiveKitTankSize02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveKitTankSize02Null()
            Me(Me.tableDiveKit.DiveKitTankSize02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveKitPonySizeNull() As Boolean
            Return Me.IsNull(Me.tableDiveKit.DiveKitPonySizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveKitPonySizeNull()
            Me(Me.tableDiveKit.DiveKitPonySizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveKitDCSize01Null() As Boolean
            Return Me.IsNull(Me.tableDiveKit.DiveKitDCSize01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveKitDCSize01Null()
            Me(Me.tableDiveKit.DiveKitDCSize01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveKitDCSize02Null() As Boolean
            Return Me.IsNull(Me.tableDiveKit.DiveKitDCSize02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveKitDCSize02Null()
            Me(Me.tableDiveKit.DiveKitDCSize02Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DiveKitLabelsRow
        Inherits Global.System.Data.DataRow
        
        Private tableDiveKitLabels As DiveKitLabelsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDiveKitLabels = CType(Me.Table,DiveKitLabelsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveID() As Integer
            Get
                Return CType(Me(Me.tableDiveKitLabels.DiveIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitHood() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitHoodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitHood' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitHoodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitMask() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitMaskColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitMask' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitMaskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitSnorkel() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitSnorkelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitSnorkel' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitSnorkelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitSwim() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitSwimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitSwim' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitSwimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitHalfWet() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitHalfWetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitHalfWet' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitHalfWetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitFullWet() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitFullWetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitFullWet' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitFullWetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitSemiDry() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitSemiDryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitSemiDry' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitSemiDryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitDry() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitDryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitDry' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitDryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitThermals() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitThermalsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitThermals' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitThermalsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitCompass() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitCompassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitCompass' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitCompassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitGloves() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitGlovesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitGloves' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitGlovesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitMittens() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitMittensColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitMittens' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitMittensColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitSPG() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitSPGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitSPG' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitSPGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitComputer() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitComputerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitComputer' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitComputerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitKnife() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitKnifeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitKnife' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitKnifeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitBoots() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitBootsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitBoots' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitBootsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitFins() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitFinsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitFins' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitFinsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitBCD() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitBCDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitBCD' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitBCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitTank01() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitTank01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitTank01' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitTank01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitTank02() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitTank02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitTank02' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitTank02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitPony() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitPonyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitPony' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitPonyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitDC01() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitDC01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitDC01' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitDC01Column) = value
            End Set
        End Property
        
    End Class
    
End Class
