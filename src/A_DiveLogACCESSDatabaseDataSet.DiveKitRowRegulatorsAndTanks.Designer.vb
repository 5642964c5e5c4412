Option Strict Off
Option Explicit On

Partial Public Class A_DiveLogACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiveKitRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit1stStageRegulator02() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKit1stStageRegulator02Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit1stStageRegulator02' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKit1stStageRegulator02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit1stStageRegulator03() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKit1stStageRegulator03Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit1stStageRegulator03' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKit1stStageRegulator03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit1stStageRegulator04() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKit1stStageRegulator04Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit1stStageRegulator04' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKit1stStageRegulator04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit1stStageRegulator05() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKit1stStageRegulator05Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit1stStageRegulator05' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKit1stStageRegulator05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit2ndStageRegulator01() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKit2ndStageRegulator01Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit2ndStageRegulator01' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKit2ndStageRegulator01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit2ndStageRegulator02() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKit2ndStageRegulator02Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit2ndStageRegulator02' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKit2ndStageRegulator02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit2ndStageRegulator03() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKit2ndStageRegulator03Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit2ndStageRegulator03' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKit2ndStageRegulator03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit2ndStageRegulator04() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKit2ndStageRegulator04Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit2ndStageRegulator04' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKit2ndStageRegulator04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKit2ndStageRegulator05() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKit2ndStageRegulator05Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKit2ndStageRegulator05' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKit2ndStageRegulator05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitSlate() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitSlateColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitSlate' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitSlateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitCamera() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitCameraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitCamera' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitCameraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitVideo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitVideoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitVideo' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitVideoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitNet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitNetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitNet' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitNetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitFlag' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitBuddyLine() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitBuddyLineColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitBuddyLine' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitBuddyLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitScooter() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitScooterColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitScooter' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitScooterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitCPRMask() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitCPRMaskColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitCPRMask' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitCPRMaskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitStrobe() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitStrobeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitStrobe' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitStrobeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitDepthGuage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitDepthGuageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitDepthGuage' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitDepthGuageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitCompass() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitCompassColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitCompass' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitCompassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitWeightValue() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitWeightValueColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitWeightValue' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitWeightValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitTankWP01() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitTankWP01Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitTankWP01' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitTankWP01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitTankWP02() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitTankWP02Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitTankWP02' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitTankWP02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitPonyWp() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitPonyWpColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitPonyWp' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitPonyWpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitDCWP01() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitDCWP01Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitDCWP01' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitDCWP01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitDCWP02() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitDCWP02Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitDCWP02' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitDCWP02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitTankSize01() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitTankSize01Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitTankSize01' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitTankSize01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitTankSize02() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitTankSize02Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitTankSize02' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitTankSize02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitPonySize() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitPonySizeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitPonySize' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitPonySizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitDCSize01() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitDCSize01Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitDCSize01' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitDCSize01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveKitDCSize02() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDiveKit.DiveKitDCSize02Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiveKitDCSize02' in table 'DiveKit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveKit.DiveKitDCSize02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiveSiteRow() As DiveSiteRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_DiveSite_DiveKit")),DiveSiteRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_DiveSite_DiveKit"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableDiveKit.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIDNull()
            Me(Me.tableDiveKit.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveKitHoodNull() As Boolean
            Return Me.IsNull(Me.tableDiveKit.DiveKitHoodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveKitHoodNull()
            Me(Me.tableDiveKit.DiveKitHoodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveKitMaskNull() As Boolean
            Return Me.IsNull(Me.tableDiveKit.DiveKitMaskColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveKitMaskNull()
            Me(Me.tableDiveKit.DiveKitMaskColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveKitSnorkelNull() As Boolean
            Return Me.IsNull(Me.tableDiveKit.DiveKitSnorkelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveKitSnorkelNull()
            Me(Me.tableDiveKit.DiveKitSnorkelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveKitSwimNull() As Boolean
            Return Me.IsNull(Me.tableDiveKit.DiveKitSwimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiveKitSwimNull()
            Me(Me.tableDiveKit.DiveKitSwimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiveKitHalfWetNull() As Boolean
            Return Me.IsNull(Me.tableDiveKit.DiveKitHalfWetColumn)
        End Function
        
    End Class
    
End Class
