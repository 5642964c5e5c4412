Option Strict Off
Option Explicit On

Namespace A_DiveLogACCESSDatabaseDataSetTableAdapters
    
    Partial Public Class DiveKitTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ID As Global.System.Nullable(Of Integer), ByVal DiveID As Global.System.Nullable(Of Integer), ByVal DiveKitHood As Boolean, ByVal DiveKitMask As Boolean, ByVal DiveKitSnorkel As Boolean, ByVal DiveKitSwim As Boolean, ByVal DiveKitHalfWet As Boolean, ByVal DiveKitFullWet As Boolean, ByVal DiveKitSemiDry As Boolean, ByVal DiveKitDry As Boolean, ByVal DiveKitThermals As Boolean, ByVal DiveKitGloves As Boolean, ByVal DiveKitMittens As Boolean, ByVal DiveKitSPG As Boolean, ByVal DiveKitComputer As Boolean, ByVal DiveKitKnife As Boolean, ByVal DiveKitBoots As Boolean, ByVal DiveKitFins As Boolean, ByVal DiveKitBCD As Boolean, ByVal DiveKitTank01 As Boolean, ByVal DiveKitTank02 As Boolean, ByVal DiveKitPony As Boolean, ByVal DiveKitDC01 As Boolean, ByVal DiveKitDC02 As Boolean, ByVal DiveKitWeights As Boolean, ByVal DiveKitWeightBelt As Boolean, ByVal DiveKitWeightIntergrated As Boolean, _
                    ByVal DiveKitMarkerBuoy As Boolean, ByVal DiveKitTorch01 As Boolean, ByVal DiveKitTorch02 As Boolean, ByVal DiveKitReel As Boolean, ByVal DiveKitSpearGun As Boolean, ByVal DiveKit1stStageRegulator01 As Boolean, ByVal DiveKit1stStageRegulator02 As Boolean, ByVal DiveKit1stStageRegulator03 As Boolean, ByVal DiveKit1stStageRegulator04 As Boolean, ByVal DiveKit1stStageRegulator05 As Boolean, ByVal DiveKit2ndStageRegulator01 As Boolean, ByVal DiveKit2ndStageRegulator02 As Boolean, ByVal DiveKit2ndStageRegulator03 As Boolean, ByVal DiveKit2ndStageRegulator04 As Boolean, ByVal DiveKit2ndStageRegulator05 As Boolean, ByVal DiveKitSlate As Boolean, ByVal DiveKitCamera As Boolean, ByVal DiveKitVideo As Boolean, ByVal DiveKitNet As Boolean, _
                    ByVal DiveKitFlag As Boolean, ByVal DiveKitBuddyLine As Boolean, ByVal DiveKitScooter As Boolean, ByVal DiveKitCPRMask As Boolean, ByVal DiveKitStrobe As Boolean, ByVal DiveKitDepthGuage As Boolean, ByVal DiveKitCompass As Boolean, ByVal DiveKitWeightValue As Global.System.Nullable(Of Single), ByVal DiveKitDCSize01 As Global.System.Nullable(Of Single), ByVal DiveKitDCSize02 As Global.System.Nullable(Of Single), ByVal DiveKitDCWP01 As Global.System.Nullable(Of Single), ByVal DiveKitDCWP02 As Global.System.Nullable(Of Single), ByVal DiveKitPonySize As Global.System.Nullable(Of Single), ByVal DiveKitPonyWp As Global.System.Nullable(Of Single), ByVal DiveKitTankSize01 As Global.System.Nullable(Of Single), ByVal DiveKitTankSize02 As Global.System.Nullable(Of Single), ByVal DiveKitTankWP01 As Global.System.Nullable(Of Single), ByVal DiveKitTankWP02 As Global.System.Nullable(Of Single)) As Integer
            If (ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (DiveID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(DiveID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(DiveKitHood,Boolean)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(DiveKitMask,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(DiveKitSnorkel,Boolean)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(DiveKitSwim,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(DiveKitHalfWet,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(DiveKitFullWet,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(DiveKitSemiDry,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(DiveKitDry,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(DiveKitThermals,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(DiveKitGloves,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(DiveKitMittens,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(DiveKitSPG,Boolean)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(DiveKitComputer,Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(DiveKitKnife,Boolean)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(DiveKitBoots,Boolean)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(DiveKitFins,Boolean)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(DiveKitBCD,Boolean)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(DiveKitTank01,Boolean)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(DiveKitTank02,Boolean)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(DiveKitPony,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(DiveKitDC01,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(DiveKitDC02,Boolean)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(DiveKitWeights,Boolean)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(DiveKitWeightBelt,Boolean)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(DiveKitWeightIntergrated,Boolean)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(DiveKitMarkerBuoy,Boolean)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(DiveKitTorch01,Boolean)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(DiveKitTorch02,Boolean)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(DiveKitReel,Boolean)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(DiveKitSpearGun,Boolean)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(DiveKit1stStageRegulator01,Boolean)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(DiveKit1stStageRegulator02,Boolean)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(DiveKit1stStageRegulator03,Boolean)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(DiveKit1stStageRegulator04,Boolean)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(DiveKit1stStageRegulator05,Boolean)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(DiveKit2ndStageRegulator01,Boolean)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(DiveKit2ndStageRegulator02,Boolean)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(DiveKit2ndStageRegulator03,Boolean)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(DiveKit2ndStageRegulator04,Boolean)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(DiveKit2ndStageRegulator05,Boolean)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(DiveKitSlate,Boolean)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(DiveKitCamera,Boolean)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(DiveKitVideo,Boolean)
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(DiveKitNet,Boolean)
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(DiveKitFlag,Boolean)
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(DiveKitBuddyLine,Boolean)
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(DiveKitScooter,Boolean)
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(DiveKitCPRMask,Boolean)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(DiveKitStrobe,Boolean)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(DiveKitDepthGuage,Boolean)
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(DiveKitCompass,Boolean)
            If (DiveKitWeightValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(DiveKitWeightValue.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (DiveKitDCSize01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(DiveKitDCSize01.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (DiveKitDCSize02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(DiveKitDCSize02.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (DiveKitDCWP01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(DiveKitDCWP01.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (DiveKitDCWP02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(DiveKitDCWP02.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (DiveKitPonySize.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(DiveKitPonySize.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (DiveKitPonyWp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(DiveKitPonyWp.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (DiveKitTankSize01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(DiveKitTankSize01.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (DiveKitTankSize02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(DiveKitTankSize02.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (DiveKitTankWP01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(DiveKitTankWP01.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (DiveKitTankWP02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(DiveKitTankWP02.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
