Partial Public Class A_DiveLogACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiveComputerModelRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDiveComputerModel = CType(Me.Table,DiveComputerModelDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveComputerModel.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'DiveComputerModel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveComputerModel.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Model() As String
            Get
                Return CType(Me(Me.tableDiveComputerModel.ModelColumn),String)
            End Get
            Set
                Me(Me.tableDiveComputerModel.ModelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveComputerMakesRow() As DiveComputerMakesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_DiveComputerMakes_DiveComputerModel")),DiveComputerMakesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_DiveComputerMakes_DiveComputerModel"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableDiveComputerModel.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIDNull()
            Me(Me.tableDiveComputerModel.IDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class DiveKitRow
        Inherits Global.System.Data.DataRow
        
        Private tableDiveKit As DiveKitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDiveKit = CType(Me.Table,DiveKitDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveID() As Integer
            Get
                Return CType(Me(Me.tableDiveKit.DiveIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDiveKit.DiveIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitHood() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitHoodColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitHood' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitHoodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitMask() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitMaskColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitMask' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitMaskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitSnorkel() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitSnorkelColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitSnorkel' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitSnorkelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitSwim() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitSwimColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitSwim' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitSwimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitHalfWet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitHalfWetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitHalfWet' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitHalfWetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitFullWet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitFullWetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitFullWet' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitFullWetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitSemiDry() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitSemiDryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitSemiDry' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitSemiDryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitDry() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitDryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitDry' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitDryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitThermals() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitThermalsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitThermals' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitThermalsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitGloves() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitGlovesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitGloves' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitGlovesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitMittens() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitMittensColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitMittens' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitMittensColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitSPG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitSPGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitSPG' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitSPGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitComputer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitComputerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitComputer' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitComputerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitKnife() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitKnifeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitKnife' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitKnifeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitBoots() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitBootsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitBoots' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitBootsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitFins() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitFinsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitFins' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitFinsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitBCD() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitBCDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitBCD' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitBCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitTank01() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitTank01Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitTank01' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitTank01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitTank02() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitTank02Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitTank02' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitTank02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitPony() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitPonyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitPony' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitPonyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitDC01() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitDC01Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitDC01' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitDC01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitDC02() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitDC02Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitDC02' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitDC02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitWeights() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitWeightsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitWeights' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitWeightsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitWeightBelt() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitWeightBeltColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitWeightBelt' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitWeightBeltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitWeightIntergrated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitWeightIntergratedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitWeightIntergrated' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitWeightIntergratedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitMarkerBuoy() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitMarkerBuoyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitMarkerBuoy' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitMarkerBuoyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitTorch01() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitTorch01Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitTorch01' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitTorch01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitTorch02() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitTorch02Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitTorch02' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitTorch02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitReel() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitReelColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitReel' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitReelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitSpearGun() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitSpearGunColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitSpearGun' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitSpearGunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit1stStageRegulator01() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKit1stStageRegulator01Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit1stStageRegulator01' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKit1stStageRegulator01Column) = value
            End Set
        End Property
        
    End Class
    
End Class
