Namespace A_DiveLogACCESSDatabaseDataSetTableAdapters
    
    Partial Public Class DiveKitNumberTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)>  _
        Public Overloads Overridable Function Update( _
                    ByVal ID As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitHood As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitMask As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitSnorkel As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitSwim As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitHalfWet As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitFullWet As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitSemiDry As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitDry As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitThermals As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitCompass As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitGloves As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitMittens As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitSPG As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitComputer As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitKnife As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitBoots As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitFins As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitBCD As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitTank01 As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitTank02 As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitPony As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitDC01 As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitDC02 As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitWeights As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitWeightBelt As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitWeightIntergrated As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitWeightValue As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitMarkerBuoy As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitTorch01 As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitTorch02 As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitReel As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitSpearGun As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKit1stStageRegulator01 As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKit1stStageRegulator02 As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKit1stStageRegulator03 As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKit1stStageRegulator04 As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKit1stStageRegulator05 As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKit2ndStageRegulator01 As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKit2ndStageRegulator02 As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKit2ndStageRegulator03 As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKit2ndStageRegulator04 As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKit2ndStageRegulator05 As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitSlate As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitCamera As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitVideo As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitNet As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitFlag As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitBuddyLine As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitScooter As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitCPRMask As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitStrobe As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitDepthGuage As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitTankWP01 As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitTankWP02 As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitPonyWP As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitDCWP01 As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitDCWP02 As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitTankSize01 As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitTankSize02 As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitPonySize As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitDCSize01 As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitDCSize02 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitHood As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitMask As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitSnorkel As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitSwim As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitHalfWet As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitFullWet As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitSemiDry As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitDry As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitThermals As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitCompass As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitGloves As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitMittens As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitSPG As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitComputer As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitKnife As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitBoots As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitFins As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitBCD As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitTank01 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitTank02 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitPony As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitDC01 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitDC02 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitWeights As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitWeightBelt As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitWeightIntergrated As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitWeightValue As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitMarkerBuoy As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitTorch01 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitTorch02 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitReel As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitSpearGun As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKit1stStageRegulator01 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKit1stStageRegulator02 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKit1stStageRegulator03 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKit1stStageRegulator04 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKit1stStageRegulator05 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKit2ndStageRegulator01 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKit2ndStageRegulator02 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKit2ndStageRegulator03 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKit2ndStageRegulator04 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKit2ndStageRegulator05 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitSlate As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitCamera As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitVideo As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitNet As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitFlag As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitBuddyLine As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitScooter As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitCPRMask As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitStrobe As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitDepthGuage As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitTankWP01 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitTankWP02 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitPonyWP As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitDCWP01 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitDCWP02 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitTankSize01 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitTankSize02 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitPonySize As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitDCSize01 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitDCSize02 As Global.System.Nullable(Of Integer)) As Integer
            Return Me.Update(ID, Original_DiveID, DiveKitHood, DiveKitMask, DiveKitSnorkel, DiveKitSwim, DiveKitHalfWet, DiveKitFullWet, DiveKitSemiDry, DiveKitDry, DiveKitThermals, DiveKitCompass, DiveKitGloves, DiveKitMittens, DiveKitSPG, DiveKitComputer, DiveKitKnife, DiveKitBoots, DiveKitFins, DiveKitBCD, DiveKitTank01, DiveKitTank02, DiveKitPony, DiveKitDC01, DiveKitDC02, DiveKitWeights, DiveKitWeightBelt, DiveKitWeightIntergrated, DiveKitWeightValue, DiveKitMarkerBuoy, DiveKitTorch01, DiveKitTorch02, DiveKitReel, DiveKitSpearGun, DiveKit1stStageRegulator01, DiveKit1stStageRegulator02, DiveKit1stStageRegulator03, DiveKit1stStageRegulator04, DiveKit1stStageRegulator05, DiveKit2ndStageRegulator01, DiveKit2ndStageRegulator02, DiveKit2ndStageRegulator03, DiveKit2ndStageRegulator04, DiveKit2ndStageRegulator05, DiveKitSlate, DiveKitCamera, DiveKitVideo, DiveKitNet, DiveKitFlag, DiveKitBuddyLine, DiveKitScooter, DiveKitCPRMask, DiveKitStrobe, DiveKitDepthGuage, DiveKitTankWP01, DiveKitTankWP02, DiveKitPonyWP, DiveKitDCWP01, DiveKitDCWP02, DiveKitTankSize01, DiveKitTankSize02, DiveKitPonySize, DiveKitDCSize01, DiveKitDCSize02, Original_ID, Original_DiveID, Original_DiveKitHood, Original_DiveKitMask, Original_DiveKitSnorkel, Original_DiveKitSwim, Original_DiveKitHalfWet, Original_DiveKitFullWet, Original_DiveKitSemiDry, Original_DiveKitDry, Original_DiveKitThermals, Original_DiveKitCompass, Original_DiveKitGloves, Original_DiveKitMittens, Original_DiveKitSPG, Original_DiveKitComputer, Original_DiveKitKnife, Original_DiveKitBoots, Original_DiveKitFins, Original_DiveKitBCD, Original_DiveKitTank01, Original_DiveKitTank02, Original_DiveKitPony, Original_DiveKitDC01, Original_DiveKitDC02, Original_DiveKitWeights, Original_DiveKitWeightBelt, Original_DiveKitWeightIntergrated, Original_DiveKitWeightValue, Original_DiveKitMarkerBuoy, Original_DiveKitTorch01, Original_DiveKitTorch02, Original_DiveKitReel, Original_DiveKitSpearGun, Original_DiveKit1stStageRegulator01, Original_DiveKit1stStageRegulator02, Original_DiveKit1stStageRegulator03, Original_DiveKit1stStageRegulator04, Original_DiveKit1stStageRegulator05, Original_DiveKit2ndStageRegulator01, Original_DiveKit2ndStageRegulator02, Original_DiveKit2ndStageRegulator03, Original_DiveKit2ndStageRegulator04, Original_DiveKit2ndStageRegulator05, Original_DiveKitSlate, Original_DiveKitCamera, Original_DiveKitVideo, Original_DiveKitNet, Original_DiveKitFlag, Original_DiveKitBuddyLine, Original_DiveKitScooter, Original_DiveKitCPRMask, Original_DiveKitStrobe, Original_DiveKitDepthGuage, Original_DiveKitTankWP01, Original_DiveKitTankWP02, Original_DiveKitPonyWP, Original_DiveKitDCWP01, Original_DiveKitDCWP02, Original_DiveKitTankSize01, Original_DiveKitTankSize02, Original_DiveKitPonySize, Original_DiveKitDCSize01, Original_DiveKitDCSize02)
        End Function
    End Class
    
End Namespace
