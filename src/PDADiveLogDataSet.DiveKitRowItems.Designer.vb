Option Strict Off
Option Explicit On

Partial Public Class PDADiveLogDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiveKitRow
        Inherits Global.System.Data.DataRow
        
        Private tableDiveKit As DiveKitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitComputer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitComputerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitComputer' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitComputerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitKnife() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitKnifeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitKnife' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitKnifeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitBoots() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitBootsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitBoots' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitBootsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitFins() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitFinsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitFins' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitFinsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitBCD() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitBCDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitBCD' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitBCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitTank01() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitTank01Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitTank01' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitTank01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitTank02() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitTank02Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitTank02' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitTank02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitPony() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitPonyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitPony' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitPonyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitDC01() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitDC01Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitDC01' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitDC01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitDC02() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitDC02Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitDC02' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitDC02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitWeights() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitWeightsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitWeights' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitWeightsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitWeightBelt() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitWeightBeltColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitWeightBelt' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitWeightBeltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitWeightItergrated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitWeightItergratedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitWeightItergrated' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitWeightItergratedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitWeightValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitWeightValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitWeightValue' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitWeightValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitMarkerBuoy() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitMarkerBuoyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitMarkerBuoy' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitMarkerBuoyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitTorch01() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitTorch01Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitTorch01' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitTorch01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitTorch02() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitTorch02Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitTorch02' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitTorch02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitReel() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitReelColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitReel' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitReelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitSpearGun() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitSpearGunColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitSpearGun' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitSpearGunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kit1stStage01() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.Kit1stStage01Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kit1stStage01' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.Kit1stStage01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kit1stStage02() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.Kit1stStage02Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kit1stStage02' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.Kit1stStage02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kit1stStage03() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.Kit1stStage03Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kit1stStage03' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.Kit1stStage03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kit1stStage04() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.Kit1stStage04Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kit1stStage04' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.Kit1stStage04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kit1stStage05() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.Kit1stStage05Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kit1stStage05' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.Kit1stStage05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kit2ndStage01() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.Kit2ndStage01Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kit2ndStage01' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.Kit2ndStage01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kit2ndStage02() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.Kit2ndStage02Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kit2ndStage02' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.Kit2ndStage02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kit2ndStage03() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.Kit2ndStage03Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kit2ndStage03' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.Kit2ndStage03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kit2ndStage04() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.Kit2ndStage04Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kit2ndStage04' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.Kit2ndStage04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kit2ndStage05() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.Kit2ndStage05Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kit2ndStage05' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.Kit2ndStage05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitWSlate() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitWSlateColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitWSlate' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitWSlateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitCamera() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitCameraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitCamera' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitCameraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitVideo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitVideoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitVideo' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitVideoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitNet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitNetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitNet' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitNetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitFlag' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitBuddyLine() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitBuddyLineColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitBuddyLine' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitBuddyLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitScooter() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitScooterColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitScooter' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitScooterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitCPRMask() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitCPRMaskColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitCPRMask' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitCPRMaskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KitStrobe() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.KitStrobeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitStrobe' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.KitStrobeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
