Option Strict Off
Option Explicit On

Partial Public Class A_DiveLogACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiveKitLabelsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitDC02() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitDC02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitDC02' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitDC02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitWeights() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitWeightsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitWeights' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitWeightsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitWeightBelt() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitWeightBeltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitWeightBelt' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitWeightBeltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitWeightIntegrated() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitWeightIntegratedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitWeightIntegrated' in table 'DiveKitLabels' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitWeightIntegratedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitWeightValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitWeightValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitWeightValue' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitWeightValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitMarkBuoy() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitMarkBuoyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitMarkBuoy' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitMarkBuoyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitTorch01() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitTorch01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitTorch01' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitTorch01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitTorch02() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitTorch02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitTorch02' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitTorch02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitReel() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitReelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitReel' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitReelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitSpearGun() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitSpearGunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitSpearGun' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitSpearGunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit1stStageRegulator01() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKit1stStageRegulator01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit1stStageRegulator01' in table 'DiveKitLabels' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKit1stStageRegulator01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit1stStageRegulator02() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKit1stStageRegulator02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit1stStageRegulator02' in table 'DiveKitLabels' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKit1stStageRegulator02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit1stStageRegulator03() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKit1stStageRegulator03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit1stStageRegulator03' in table 'DiveKitLabels' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKit1stStageRegulator03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit1stStageRegulator04() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKit1stStageRegulator04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit1stStageRegulator04' in table 'DiveKitLabels' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKit1stStageRegulator04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit1stStageRegulator05() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKit1stStageRegulator05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit1stStageRegulator05' in table 'DiveKitLabels' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKit1stStageRegulator05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit2ndStageRegulator01() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKit2ndStageRegulator01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit2ndStageRegulator01' in table 'DiveKitLabels' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKit2ndStageRegulator01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit2ndStageRegulator02() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKit2ndStageRegulator02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit2ndStageRegulator02' in table 'DiveKitLabels' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKit2ndStageRegulator02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit2ndStageRegulator03() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKit2ndStageRegulator03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit2ndStageRegulator03' in table 'DiveKitLabels' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKit2ndStageRegulator03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit2ndStageRegulator04() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKit2ndStageRegulator04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit2ndStageRegulator04' in table 'DiveKitLabels' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKit2ndStageRegulator04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit2ndStageRegulator05() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKit2ndStageRegulator05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit2ndStageRegulator05' in table 'DiveKitLabels' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKit2ndStageRegulator05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitSlate() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitSlateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitSlate' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitSlateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitCamera() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitCameraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitCamera' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitCameraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitVideo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitVideoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitVideo' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitVideoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitNet() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitNetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitNet' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitNetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitFlag() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitFlag' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitBuddyLine() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitBuddyLineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitBuddyLine' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitBuddyLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitScooter() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitScooterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitScooter' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitScooterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitCPRMask() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitCPRMaskColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitCPRMask' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitCPRMaskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitStrobe() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitStrobeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitStrobe' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitStrobeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitDepthGuage() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitDepthGuageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitDepthGuage' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitDepthGuageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitTankWP01() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitTankWP01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitTankWP01' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitTankWP01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitTankWP02() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitTankWP02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitTankWP02' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitTankWP02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitPonyWP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitPonyWPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitPonyWP' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitPonyWPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitDCWP01() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitDCWP01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitDCWP01' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitDCWP01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitDCWP02() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveKitLabels.DiveKitDCWP02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitDCWP02' in table 'DiveKitLabels' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKitLabels.DiveKitDCWP02Column) = value
            End Set
        End Property
        
    End Class
    
End Class
