Option Strict Off
Option Explicit On

Partial Public Class A_DiveLogACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiveKitNumberRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitSPG() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitSPGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitSPG' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitSPGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitComputer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitComputerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitComputer' in table 'DiveKitNumber' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitComputerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitKnife() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitKnifeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitKnife' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitKnifeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitBoots() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitBootsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitBoots' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitBootsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitFins() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitFinsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitFins' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitFinsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitBCD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitBCDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitBCD' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitBCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitTank01() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitTank01Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitTank01' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitTank01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitTank02() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitTank02Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitTank02' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitTank02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitPony() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitPonyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitPony' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitPonyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitDC01() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitDC01Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitDC01' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitDC01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitDC02() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitDC02Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitDC02' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitDC02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitWeights() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitWeightsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitWeights' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitWeightsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitWeightBelt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitWeightBeltColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitWeightBelt' in table 'DiveKitNumber' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitWeightBeltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitWeightIntergrated() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitWeightIntergratedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitWeightIntergrated' in table 'DiveKitNumber' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitWeightIntergratedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitWeightValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitWeightValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitWeightValue' in table 'DiveKitNumber' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitWeightValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitMarkerBuoy() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitMarkerBuoyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitMarkerBuoy' in table 'DiveKitNumber' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitMarkerBuoyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitTorch01() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitTorch01Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitTorch01' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitTorch01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitTorch02() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitTorch02Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitTorch02' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitTorch02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitReel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitReelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitReel' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitReelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitSpearGun() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitSpearGunColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitSpearGun' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitSpearGunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit1stStageRegulator01() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKit1stStageRegulator01Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit1stStageRegulator01' in table 'DiveKitNumber' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKit1stStageRegulator01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit1stStageRegulator02() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKit1stStageRegulator02Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit1stStageRegulator02' in table 'DiveKitNumber' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKit1stStageRegulator02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit1stStageRegulator03() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKit1stStageRegulator03Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit1stStageRegulator03' in table 'DiveKitNumber' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKit1stStageRegulator03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit1stStageRegulator04() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKit1stStageRegulator04Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit1stStageRegulator04' in table 'DiveKitNumber' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKit1stStageRegulator04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit1stStageRegulator05() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKit1stStageRegulator05Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit1stStageRegulator05' in table 'DiveKitNumber' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKit1stStageRegulator05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit2ndStageRegulator01() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKit2ndStageRegulator01Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit2ndStageRegulator01' in table 'DiveKitNumber' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKit2ndStageRegulator01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit2ndStageRegulator02() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKit2ndStageRegulator02Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit2ndStageRegulator02' in table 'DiveKitNumber' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKit2ndStageRegulator02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit2ndStageRegulator03() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKit2ndStageRegulator03Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit2ndStageRegulator03' in table 'DiveKitNumber' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKit2ndStageRegulator03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit2ndStageRegulator04() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKit2ndStageRegulator04Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit2ndStageRegulator04' in table 'DiveKitNumber' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKit2ndStageRegulator04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit2ndStageRegulator05() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKit2ndStageRegulator05Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit2ndStageRegulator05' in table 'DiveKitNumber' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKit2ndStageRegulator05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitSlate() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitSlateColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitSlate' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitSlateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitCamera() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitCameraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitCamera' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitCameraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitVideo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitVideoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitVideo' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitVideoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitNet() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitNetColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitNet' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitNetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitNumber.DiveKitFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitFlag' in table 'DiveKitNumber' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitNumber.DiveKitFlagColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
