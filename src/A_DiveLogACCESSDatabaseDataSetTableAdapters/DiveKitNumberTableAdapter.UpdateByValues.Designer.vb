Option Strict Off
Option Explicit On

Namespace A_DiveLogACCESSDatabaseDataSetTableAdapters
    
    Partial Public Class DiveKitNumberTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ID As Global.System.Nullable(Of Integer), ByVal DiveID As Global.System.Nullable(Of Integer), ByVal DiveKitHood As Global.System.Nullable(Of Integer), ByVal DiveKitMask As Global.System.Nullable(Of Integer), ByVal DiveKitSnorkel As Global.System.Nullable(Of Integer), ByVal DiveKitSwim As Global.System.Nullable(Of Integer), ByVal DiveKitHalfWet As Global.System.Nullable(Of Integer), ByVal DiveKitFullWet As Global.System.Nullable(Of Integer), ByVal DiveKitSemiDry As Global.System.Nullable(Of Integer), ByVal DiveKitDry As Global.System.Nullable(Of Integer), ByVal DiveKitThermals As Global.System.Nullable(Of Integer), ByVal DiveKitCompass As Global.System.Nullable(Of Integer), ByVal DiveKitGloves As Global.System.Nullable(Of Integer), ByVal DiveKitMittens As Global.System.Nullable(Of Integer), ByVal DiveKitSPG As Global.System.Nullable(Of Integer), ByVal DiveKitComputer As Global.System.Nullable(Of Integer), ByVal DiveKitKnife As Global.System.Nullable(Of Integer), ByVal DiveKitBoots As Global.System.Nullable(Of Integer), ByVal DiveKitFins As Global.System.Nullable(Of Integer), ByVal DiveKitBCD As Global.System.Nullable(Of Integer), ByVal DiveKitTank01 As Global.System.Nullable(Of Integer), ByVal DiveKitTank02 As Global.System.Nullable(Of Integer), ByVal DiveKitPony As Global.System.Nullable(Of Integer), ByVal DiveKitDC01 As Global.System.Nullable(Of Integer), ByVal DiveKitDC02 As Global.System.Nullable(Of Integer), ByVal DiveKitWeights As Global.System.Nullable(Of Integer), ByVal DiveKitWeightBelt As Global.System.Nullable(Of Integer), ByVal DiveKitWeightIntergrated As Global.System.Nullable(Of Integer), ByVal DiveKitWeightValue As Global.System.Nullable(Of Integer), ByVal DiveKitMarkerBuoy As Global.System.Nullable(Of Integer), ByVal DiveKitTorch01 As Global.System.Nullable(Of Integer), ByVal DiveKitTorch02 As Global.System.Nullable(Of Integer), ByVal DiveKitReel As Global.System.Nullable(Of Integer), ByVal DiveKitSpearGun As Global.System.Nullable(Of Integer), ByVal DiveKit1stStageRegulator01 As Global.System.Nullable(Of Integer), ByVal DiveKit1stStageRegulator02 As Global.System.Nullable(Of Integer), ByVal DiveKit1stStageRegulator03 As Global.System.Nullable(Of Integer), ByVal DiveKit1stStageRegulator04 As Global.System.Nullable(Of Integer), ByVal DiveKit1stStageRegulator05 As Global.System.Nullable(Of Integer), ByVal DiveKit2ndStageRegulator01 As Global.System.Nullable(Of Integer), ByVal DiveKit2ndStageRegulator02 As Global.System.Nullable(Of Integer), ByVal DiveKit2ndStageRegulator03 As Global.System.Nullable(Of Integer), ByVal DiveKit2ndStageRegulator04 As Global.System.Nullable(Of Integer), ByVal DiveKit2ndStageRegulator05 As Global.System.Nullable(Of Integer), ByVal DiveKitSlate As Global.System.Nullable(Of Integer), ByVal DiveKitCamera As Global.System.Nullable(Of Integer), ByVal DiveKitVideo As Global.System.Nullable(Of Integer), ByVal DiveKitNet As Global.System.Nullable(Of Integer), ByVal DiveKitFlag As Global.System.Nullable(Of Integer), ByVal DiveKitBuddyLine As Global.System.Nullable(Of Integer), ByVal DiveKitScooter As Global.System.Nullable(Of Integer), ByVal DiveKitCPRMask As Global.System.Nullable(Of Integer), ByVal DiveKitStrobe As Global.System.Nullable(Of Integer), ByVal DiveKitDepthGuage As Global.System.Nullable(Of Integer), ByVal DiveKitTankWP01 As Global.System.Nullable(Of Integer), ByVal DiveKitTankWP02 As Global.System.Nullable(Of Integer), ByVal DiveKitPonyWP As Global.System.Nullable(Of Integer), ByVal DiveKitDCWP01 As Global.System.Nullable(Of Integer), ByVal DiveKitDCWP02 As Global.System.Nullable(Of Integer), ByVal DiveKitTankSize01 As Global.System.Nullable(Of Integer), ByVal DiveKitTankSize02 As Global.System.Nullable(Of Integer), ByVal DiveKitPonySize As Global.System.Nullable(Of Integer), ByVal DiveKitDCSize01 As Global.System.Nullable(Of Integer), ByVal DiveKitDCSize02 As Global.System.Nullable(Of Integer), ByVal Original_ID As Global.System.Nullable(Of Integer), ByVal Original_DiveID As Global.System.Nullable(Of Integer), ByVal Original_DiveKitHood As Global.System.Nullable(Of Integer), ByVal Original_DiveKitMask As Global.System.Nullable(Of Integer), ByVal Original_DiveKitSnorkel As Global.System.Nullable(Of Integer), ByVal Original_DiveKitSwim As Global.System.Nullable(Of Integer), ByVal Original_DiveKitHalfWet As Global.System.Nullable(Of Integer), ByVal Original_DiveKitFullWet As Global.System.Nullable(Of Integer), ByVal Original_DiveKitSemiDry As Global.System.Nullable(Of Integer), ByVal Original_DiveKitDry As Global.System.Nullable(Of Integer), ByVal Original_DiveKitThermals As Global.System.Nullable(Of Integer), ByVal Original_DiveKitCompass As Global.System.Nullable(Of Integer), ByVal Original_DiveKitGloves As Global.System.Nullable(Of Integer), ByVal Original_DiveKitMittens As Global.System.Nullable(Of Integer), ByVal Original_DiveKitSPG As Global.System.Nullable(Of Integer), ByVal Original_DiveKitComputer As Global.System.Nullable(Of Integer), ByVal Original_DiveKitKnife As Global.System.Nullable(Of Integer), ByVal Original_DiveKitBoots As Global.System.Nullable(Of Integer), ByVal Original_DiveKitFins As Global.System.Nullable(Of Integer), ByVal Original_DiveKitBCD As Global.System.Nullable(Of Integer), ByVal Original_DiveKitTank01 As Global.System.Nullable(Of Integer), ByVal Original_DiveKitTank02 As Global.System.Nullable(Of Integer), ByVal Original_DiveKitPony As Global.System.Nullable(Of Integer), ByVal Original_DiveKitDC01 As Global.System.Nullable(Of Integer), ByVal Original_DiveKitDC02 As Global.System.Nullable(Of Integer), ByVal Original_DiveKitWeights As Global.System.Nullable(Of Integer), ByVal Original_DiveKitWeightBelt As Global.System.Nullable(Of Integer), ByVal Original_DiveKitWeightIntergrated As Global.System.Nullable(Of Integer), ByVal Original_DiveKitWeightValue As Global.System.Nullable(Of Integer), ByVal Original_DiveKitMarkerBuoy As Global.System.Nullable(Of Integer), ByVal Original_DiveKitTorch01 As Global.System.Nullable(Of Integer), ByVal Original_DiveKitTorch02 As Global.System.Nullable(Of Integer), ByVal Original_DiveKitReel As Global.System.Nullable(Of Integer), ByVal Original_DiveKitSpearGun As Global.System.Nullable(Of Integer), ByVal Original_DiveKit1stStageRegulator01 As Global.System.Nullable(Of Integer), ByVal Original_DiveKit1stStageRegulator02 As Global.System.Nullable(Of Integer), ByVal Original_DiveKit1stStageRegulator03 As Global.System.Nullable(Of Integer), ByVal Original_DiveKit1stStageRegulator04 As Global.System.Nullable(Of Integer), ByVal Original_DiveKit1stStageRegulator05 As Global.System.Nullable(Of Integer), ByVal Original_DiveKit2ndStageRegulator01 As Global.System.Nullable(Of Integer), ByVal Original_DiveKit2ndStageRegulator02 As Global.System.Nullable(Of Integer), ByVal Original_DiveKit2ndStageRegulator03 As Global.System.Nullable(Of Integer), ByVal Original_DiveKit2ndStageRegulator04 As Global.System.Nullable(Of Integer), ByVal Original_DiveKit2ndStageRegulator05 As Global.System.Nullable(Of Integer), ByVal Original_DiveKitSlate As Global.System.Nullable(Of Integer), ByVal Original_DiveKitCamera As Global.System.Nullable(Of Integer), ByVal Original_DiveKitVideo As Global.System.Nullable(Of Integer), ByVal Original_DiveKitNet As Global.System.Nullable(Of Integer), ByVal Original_DiveKitFlag As Global.System.Nullable(Of Integer), ByVal Original_DiveKitBuddyLine As Global.System.Nullable(Of Integer), ByVal Original_DiveKitScooter As Global.System.Nullable(Of Integer), ByVal Original_DiveKitCPRMask As Global.System.Nullable(Of Integer), ByVal Original_DiveKitStrobe As Global.System.Nullable(Of Integer), ByVal Original_DiveKitDepthGuage As Global.System.Nullable(Of Integer), ByVal Original_DiveKitTankWP01 As Global.System.Nullable(Of Integer), ByVal Original_DiveKitTankWP02 As Global.System.Nullable(Of Integer), ByVal Original_DiveKitPonyWP As Global.System.Nullable(Of Integer), ByVal Original_DiveKitDCWP01 As Global.System.Nullable(Of Integer), ByVal Original_DiveKitDCWP02 As Global.System.Nullable(Of Integer), ByVal Original_DiveKitTankSize01 As Global.System.Nullable(Of Integer), ByVal Original_DiveKitTankSize02 As Global.System.Nullable(Of Integer), ByVal Original_DiveKitPonySize As Global.System.Nullable(Of Integer), ByVal Original_DiveKitDCSize01 As Global.System.Nullable(Of Integer), ByVal Original_DiveKitDCSize02 As Global.System.Nullable(Of Integer)) As Integer
            If (ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (DiveID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(DiveID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (DiveKitHood.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(DiveKitHood.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (DiveKitMask.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(DiveKitMask.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (DiveKitSnorkel.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(DiveKitSnorkel.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (DiveKitSwim.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(DiveKitSwim.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (DiveKitHalfWet.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(DiveKitHalfWet.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (DiveKitFullWet.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(DiveKitFullWet.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (DiveKitSemiDry.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(DiveKitSemiDry.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (DiveKitDry.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(DiveKitDry.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (DiveKitThermals.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(DiveKitThermals.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (DiveKitCompass.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(DiveKitCompass.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (DiveKitGloves.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(DiveKitGloves.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (DiveKitMittens.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(DiveKitMittens.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (DiveKitSPG.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(DiveKitSPG.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (DiveKitComputer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(DiveKitComputer.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (DiveKitKnife.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(DiveKitKnife.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (DiveKitBoots.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(DiveKitBoots.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (DiveKitFins.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(DiveKitFins.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (DiveKitBCD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(DiveKitBCD.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (DiveKitTank01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(DiveKitTank01.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (DiveKitTank02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(DiveKitTank02.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (DiveKitPony.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(DiveKitPony.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (DiveKitDC01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(DiveKitDC01.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (DiveKitDC02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(DiveKitDC02.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DiveKitWeights.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(DiveKitWeights.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (DiveKitWeightBelt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(DiveKitWeightBelt.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (DiveKitWeightIntergrated.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(DiveKitWeightIntergrated.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (DiveKitWeightValue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(DiveKitWeightValue.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (DiveKitMarkerBuoy.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(DiveKitMarkerBuoy.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (DiveKitTorch01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(DiveKitTorch01.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (DiveKitTorch02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(DiveKitTorch02.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (DiveKitReel.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(DiveKitReel.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (DiveKitSpearGun.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(DiveKitSpearGun.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (DiveKit1stStageRegulator01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(DiveKit1stStageRegulator01.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (DiveKit1stStageRegulator02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(DiveKit1stStageRegulator02.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (DiveKit1stStageRegulator03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(DiveKit1stStageRegulator03.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (DiveKit1stStageRegulator04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(DiveKit1stStageRegulator04.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (DiveKit1stStageRegulator05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(DiveKit1stStageRegulator05.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (DiveKit2ndStageRegulator01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(DiveKit2ndStageRegulator01.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (DiveKit2ndStageRegulator02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(DiveKit2ndStageRegulator02.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (DiveKit2ndStageRegulator03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(DiveKit2ndStageRegulator03.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (DiveKit2ndStageRegulator04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(DiveKit2ndStageRegulator04.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (DiveKit2ndStageRegulator05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(DiveKit2ndStageRegulator05.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (DiveKitSlate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(DiveKitSlate.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (DiveKitCamera.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(DiveKitCamera.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (DiveKitVideo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(DiveKitVideo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (DiveKitNet.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(DiveKitNet.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (DiveKitFlag.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(DiveKitFlag.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (DiveKitBuddyLine.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(DiveKitBuddyLine.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (DiveKitScooter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(DiveKitScooter.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (DiveKitCPRMask.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(DiveKitCPRMask.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (DiveKitStrobe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(DiveKitStrobe.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (DiveKitDepthGuage.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(DiveKitDepthGuage.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (DiveKitTankWP01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(DiveKitTankWP01.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (DiveKitTankWP02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(DiveKitTankWP02.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (DiveKitPonyWP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(DiveKitPonyWP.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (DiveKitDCWP01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(DiveKitDCWP01.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (DiveKitDCWP02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(DiveKitDCWP02.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (DiveKitTankSize01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(DiveKitTankSize01.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (DiveKitTankSize02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(DiveKitTankSize02.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (DiveKitPonySize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(DiveKitPonySize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (DiveKitDCSize01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(DiveKitDCSize01.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (DiveKitDCSize02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(DiveKitDCSize02.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (Original_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_DiveID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitHood.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_DiveKitHood.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitMask.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_DiveKitMask.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitSnorkel.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_DiveKitSnorkel.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitSwim.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_DiveKitSwim.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitHalfWet.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_DiveKitHalfWet.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitFullWet.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_DiveKitFullWet.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitSemiDry.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_DiveKitSemiDry.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitDry.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_DiveKitDry.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitThermals.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_DiveKitThermals.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitCompass.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_DiveKitCompass.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitGloves.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_DiveKitGloves.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitMittens.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_DiveKitMittens.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitSPG.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_DiveKitSPG.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitComputer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_DiveKitComputer.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitKnife.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_DiveKitKnife.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitBoots.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_DiveKitBoots.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitFins.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_DiveKitFins.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitBCD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_DiveKitBCD.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitTank01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_DiveKitTank01.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitTank02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_DiveKitTank02.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitPony.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_DiveKitPony.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitDC01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_DiveKitDC01.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitDC02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_DiveKitDC02.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitWeights.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_DiveKitWeights.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitWeightBelt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_DiveKitWeightBelt.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitWeightIntergrated.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_DiveKitWeightIntergrated.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitWeightValue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_DiveKitWeightValue.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitMarkerBuoy.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_DiveKitMarkerBuoy.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitTorch01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_DiveKitTorch01.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitTorch02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_DiveKitTorch02.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitReel.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_DiveKitReel.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitSpearGun.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_DiveKitSpearGun.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKit1stStageRegulator01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_DiveKit1stStageRegulator01.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKit1stStageRegulator02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_DiveKit1stStageRegulator02.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKit1stStageRegulator03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_DiveKit1stStageRegulator03.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKit1stStageRegulator04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_DiveKit1stStageRegulator04.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKit1stStageRegulator05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_DiveKit1stStageRegulator05.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKit2ndStageRegulator01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_DiveKit2ndStageRegulator01.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKit2ndStageRegulator02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_DiveKit2ndStageRegulator02.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKit2ndStageRegulator03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_DiveKit2ndStageRegulator03.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKit2ndStageRegulator04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_DiveKit2ndStageRegulator04.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKit2ndStageRegulator05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_DiveKit2ndStageRegulator05.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitSlate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_DiveKitSlate.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitCamera.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_DiveKitCamera.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitVideo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_DiveKitVideo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitNet.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_DiveKitNet.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitFlag.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_DiveKitFlag.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitBuddyLine.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_DiveKitBuddyLine.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitScooter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_DiveKitScooter.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitCPRMask.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_DiveKitCPRMask.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitStrobe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_DiveKitStrobe.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitDepthGuage.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_DiveKitDepthGuage.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitTankWP01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_DiveKitTankWP01.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitTankWP02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_DiveKitTankWP02.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitPonyWP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_DiveKitPonyWP.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitDCWP01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_DiveKitDCWP01.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitDCWP02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_DiveKitDCWP02.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitTankSize01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_DiveKitTankSize01.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitTankSize02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_DiveKitTankSize02.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitPonySize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_DiveKitPonySize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitDCSize01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_DiveKitDCSize01.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveKitDCSize02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_DiveKitDCSize02.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
