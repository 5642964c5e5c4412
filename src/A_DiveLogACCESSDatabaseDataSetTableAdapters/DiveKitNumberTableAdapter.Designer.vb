Option Strict Off
Option Explicit On

Namespace A_DiveLogACCESSDatabaseDataSetTableAdapters
    
    Partial Public Class DiveKitNumberTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ID As Global.System.Nullable(Of Integer), ByVal DiveID As Global.System.Nullable(Of Integer), ByVal DiveKitHood As Global.System.Nullable(Of Integer), ByVal DiveKitMask As Global.System.Nullable(Of Integer), ByVal DiveKitSnorkel As Global.System.Nullable(Of Integer), ByVal DiveKitSwim As Global.System.Nullable(Of Integer), ByVal DiveKitHalfWet As Global.System.Nullable(Of Integer), ByVal DiveKitFullWet As Global.System.Nullable(Of Integer), ByVal DiveKitSemiDry As Global.System.Nullable(Of Integer), ByVal DiveKitDry As Global.System.Nullable(Of Integer), ByVal DiveKitThermals As Global.System.Nullable(Of Integer), ByVal DiveKitCompass As Global.System.Nullable(Of Integer), ByVal DiveKitGloves As Global.System.Nullable(Of Integer), ByVal DiveKitMittens As Global.System.Nullable(Of Integer), ByVal DiveKitSPG As Global.System.Nullable(Of Integer), ByVal DiveKitComputer As Global.System.Nullable(Of Integer), ByVal DiveKitKnife As Global.System.Nullable(Of Integer), ByVal DiveKitBoots As Global.System.Nullable(Of Integer), ByVal DiveKitFins As Global.System.Nullable(Of Integer), ByVal DiveKitBCD As Global.System.Nullable(Of Integer), ByVal DiveKitTank01 As Global.System.Nullable(Of Integer), ByVal DiveKitTank02 As Global.System.Nullable(Of Integer), ByVal DiveKitPony As Global.System.Nullable(Of Integer), ByVal DiveKitDC01 As Global.System.Nullable(Of Integer), ByVal DiveKitDC02 As Global.System.Nullable(Of Integer), ByVal DiveKitWeights As Global.System.Nullable(Of Integer), ByVal DiveKitWeightBelt As Global.System.Nullable(Of Integer), ByVal DiveKitWeightIntergrated As Global.System.Nullable(Of Integer), ByVal DiveKitWeightValue As Global.System.Nullable(Of Integer), ByVal DiveKitMarkerBuoy As Global.System.Nullable(Of Integer), ByVal DiveKitTorch01 As Global.System.Nullable(Of Integer), ByVal DiveKitTorch02 As Global.System.Nullable(Of Integer), ByVal DiveKitReel As Global.System.Nullable(Of Integer), ByVal DiveKitSpearGun As Global.System.Nullable(Of Integer), ByVal DiveKit1stStageRegulator01 As Global.System.Nullable(Of Integer), ByVal DiveKit1stStageRegulator02 As Global.System.Nullable(Of Integer), ByVal DiveKit1stStageRegulator03 As Global.System.Nullable(Of Integer), ByVal DiveKit1stStageRegulator04 As Global.System.Nullable(Of Integer), ByVal DiveKit1stStageRegulator05 As Global.System.Nullable(Of Integer), ByVal DiveKit2ndStageRegulator01 As Global.System.Nullable(Of Integer), ByVal DiveKit2ndStageRegulator02 As Global.System.Nullable(Of Integer), ByVal DiveKit2ndStageRegulator03 As Global.System.Nullable(Of Integer), ByVal DiveKit2ndStageRegulator04 As Global.System.Nullable(Of Integer), ByVal DiveKit2ndStageRegulator05 As Global.System.Nullable(Of Integer), ByVal DiveKitSlate As Global.System.Nullable(Of Integer), ByVal DiveKitCamera As Global.System.Nullable(Of Integer), ByVal DiveKitVideo As Global.System.Nullable(Of Integer), ByVal DiveKitNet As Global.System.Nullable(Of Integer), ByVal DiveKitFlag As Global.System.Nullable(Of Integer), ByVal DiveKitBuddyLine As Global.System.Nullable(Of Integer), ByVal DiveKitScooter As Global.System.Nullable(Of Integer), ByVal DiveKitCPRMask As Global.System.Nullable(Of Integer), ByVal DiveKitStrobe As Global.System.Nullable(Of Integer), ByVal DiveKitDepthGuage As Global.System.Nullable(Of Integer), ByVal DiveKitTankWP01 As Global.System.Nullable(Of Integer), ByVal DiveKitTankWP02 As Global.System.Nullable(Of Integer), ByVal DiveKitPonyWP As Global.System.Nullable(Of Integer), ByVal DiveKitDCWP01 As Global.System.Nullable(Of Integer), ByVal DiveKitDCWP02 As Global.System.Nullable(Of Integer), ByVal DiveKitTankSize01 As Global.System.Nullable(Of Integer), ByVal DiveKitTankSize02 As Global.System.Nullable(Of Integer), ByVal DiveKitPonySize As Global.System.Nullable(Of Integer), ByVal DiveKitDCSize01 As Global.System.Nullable(Of Integer), ByVal DiveKitDCSize02 As Global.System.Nullable(Of Integer)) As Integer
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
            If (DiveKitHood.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(DiveKitHood.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (DiveKitMask.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(DiveKitMask.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (DiveKitSnorkel.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(DiveKitSnorkel.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (DiveKitSwim.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(DiveKitSwim.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (DiveKitHalfWet.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(DiveKitHalfWet.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (DiveKitFullWet.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(DiveKitFullWet.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (DiveKitSemiDry.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(DiveKitSemiDry.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (DiveKitDry.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(DiveKitDry.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (DiveKitThermals.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(DiveKitThermals.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (DiveKitCompass.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(DiveKitCompass.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (DiveKitGloves.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(DiveKitGloves.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (DiveKitMittens.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(DiveKitMittens.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (DiveKitSPG.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(DiveKitSPG.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (DiveKitComputer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(DiveKitComputer.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (DiveKitKnife.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(DiveKitKnife.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (DiveKitBoots.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(DiveKitBoots.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (DiveKitFins.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(DiveKitFins.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (DiveKitBCD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(DiveKitBCD.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (DiveKitTank01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(DiveKitTank01.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (DiveKitTank02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(DiveKitTank02.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (DiveKitPony.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(DiveKitPony.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (DiveKitDC01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(DiveKitDC01.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (DiveKitDC02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(DiveKitDC02.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DiveKitWeights.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(DiveKitWeights.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (DiveKitWeightBelt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(DiveKitWeightBelt.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (DiveKitWeightIntergrated.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(DiveKitWeightIntergrated.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (DiveKitWeightValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(DiveKitWeightValue.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (DiveKitMarkerBuoy.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(DiveKitMarkerBuoy.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (DiveKitTorch01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(DiveKitTorch01.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (DiveKitTorch02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(DiveKitTorch02.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (DiveKitReel.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(DiveKitReel.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (DiveKitSpearGun.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(DiveKitSpearGun.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (DiveKit1stStageRegulator01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(DiveKit1stStageRegulator01.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (DiveKit1stStageRegulator02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(DiveKit1stStageRegulator02.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (DiveKit1stStageRegulator03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(DiveKit1stStageRegulator03.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (DiveKit1stStageRegulator04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(DiveKit1stStageRegulator04.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (DiveKit1stStageRegulator05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(DiveKit1stStageRegulator05.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (DiveKit2ndStageRegulator01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(DiveKit2ndStageRegulator01.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (DiveKit2ndStageRegulator02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(DiveKit2ndStageRegulator02.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (DiveKit2ndStageRegulator03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(DiveKit2ndStageRegulator03.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (DiveKit2ndStageRegulator04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(DiveKit2ndStageRegulator04.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (DiveKit2ndStageRegulator05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(DiveKit2ndStageRegulator05.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (DiveKitSlate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(DiveKitSlate.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (DiveKitCamera.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(DiveKitCamera.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (DiveKitVideo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(DiveKitVideo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (DiveKitNet.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(DiveKitNet.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (DiveKitFlag.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(DiveKitFlag.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (DiveKitBuddyLine.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(DiveKitBuddyLine.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (DiveKitScooter.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(DiveKitScooter.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (DiveKitCPRMask.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(DiveKitCPRMask.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (DiveKitStrobe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(DiveKitStrobe.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (DiveKitDepthGuage.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(DiveKitDepthGuage.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (DiveKitTankWP01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(DiveKitTankWP01.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (DiveKitTankWP02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(DiveKitTankWP02.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (DiveKitPonyWP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(DiveKitPonyWP.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (DiveKitDCWP01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(DiveKitDCWP01.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (DiveKitDCWP02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(DiveKitDCWP02.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (DiveKitTankSize01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(DiveKitTankSize01.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (DiveKitTankSize02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(DiveKitTankSize02.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (DiveKitPonySize.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(DiveKitPonySize.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (DiveKitDCSize01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(DiveKitDCSize01.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (DiveKitDCSize02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(DiveKitDCSize02.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = CType(Me.Adapter.InsertCommand.ExecuteNonQuery,Integer)
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
