Option Strict Off
Option Explicit On

Namespace A_DiveLogACCESSDatabaseDataSetTableAdapters
    
    Partial Public Class DiveKitLabelsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal ID As Global.System.Nullable(Of Integer),  _
                    ByVal DiveKitHood As String,  _
                    ByVal DiveKitMask As String,  _
                    ByVal DiveKitSnorkel As String,  _
                    ByVal DiveKitSwim As String,  _
                    ByVal DiveKitHalfWet As String,  _
                    ByVal DiveKitFullWet As String,  _
                    ByVal DiveKitSemiDry As String,  _
                    ByVal DiveKitDry As String,  _
                    ByVal DiveKitThermals As String,  _
                    ByVal DiveKitCompass As String,  _
                    ByVal DiveKitGloves As String,  _
                    ByVal DiveKitMittens As String,  _
                    ByVal DiveKitSPG As String,  _
                    ByVal DiveKitComputer As String,  _
                    ByVal DiveKitKnife As String,  _
                    ByVal DiveKitBoots As String,  _
                    ByVal DiveKitFins As String,  _
                    ByVal DiveKitBCD As String,  _
                    ByVal DiveKitTank01 As String,  _
                    ByVal DiveKitTank02 As String,  _
                    ByVal DiveKitPony As String,  _
                    ByVal DiveKitDC01 As String,  _
                    ByVal DiveKitDC02 As String,  _
                    ByVal DiveKitWeights As String,  _
                    ByVal DiveKitWeightBelt As String,  _
                    ByVal DiveKitWeightIntegrated As String,  _
                    ByVal DiveKitWeightValue As String,  _
                    ByVal DiveKitMarkBuoy As String,  _
                    ByVal DiveKitTorch01 As String,  _
                    ByVal DiveKitTorch02 As String,  _
                    ByVal DiveKitReel As String,  _
                    ByVal DiveKitSpearGun As String,  _
                    ByVal DiveKit1stStageRegulator01 As String,  _
                    ByVal DiveKit1stStageRegulator02 As String,  _
                    ByVal DiveKit1stStageRegulator03 As String,  _
                    ByVal DiveKit1stStageRegulator04 As String,  _
                    ByVal DiveKit1stStageRegulator05 As String,  _
                    ByVal DiveKit2ndStageRegulator01 As String,  _
                    ByVal DiveKit2ndStageRegulator02 As String,  _
                    ByVal DiveKit2ndStageRegulator03 As String,  _
                    ByVal DiveKit2ndStageRegulator04 As String,  _
                    ByVal DiveKit2ndStageRegulator05 As String,  _
                    ByVal DiveKitSlate As String,  _
                    ByVal DiveKitCamera As String,  _
                    ByVal DiveKitVideo As String,  _
                    ByVal DiveKitNet As String,  _
                    ByVal DiveKitFlag As String,  _
                    ByVal DiveKitBuddyLine As String,  _
                    ByVal DiveKitScooter As String,  _
                    ByVal DiveKitCPRMask As String,  _
                    ByVal DiveKitStrobe As String,  _
                    ByVal DiveKitDepthGuage As String,  _
                    ByVal DiveKitTankWP01 As String,  _
                    ByVal DiveKitTankWP02 As String,  _
                    ByVal DiveKitPonyWP As String,  _
                    ByVal DiveKitDCWP01 As String,  _
                    ByVal DiveKitDCWP02 As String,  _
                    ByVal DiveKitTankSize01 As String,  _
                    ByVal DiveKitTankSize02 As String,  _
                    ByVal DiveKitPonySize As String,  _
                    ByVal DiveKitDCSize01 As String,  _
                    ByVal DiveKitDCSize02 As String,  _
                    ByVal Original_ID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveKitHood As String,  _
                    ByVal Original_DiveKitMask As String,  _
                    ByVal Original_DiveKitSnorkel As String,  _
                    ByVal Original_DiveKitSwim As String,  _
                    ByVal Original_DiveKitHalfWet As String,  _
                    ByVal Original_DiveKitFullWet As String,  _
                    ByVal Original_DiveKitSemiDry As String,  _
                    ByVal Original_DiveKitDry As String,  _
                    ByVal Original_DiveKitThermals As String,  _
                    ByVal Original_DiveKitCompass As String,  _
                    ByVal Original_DiveKitGloves As String,  _
                    ByVal Original_DiveKitMittens As String,  _
                    ByVal Original_DiveKitSPG As String,  _
                    ByVal Original_DiveKitComputer As String,  _
                    ByVal Original_DiveKitKnife As String,  _
                    ByVal Original_DiveKitBoots As String,  _
                    ByVal Original_DiveKitFins As String,  _
                    ByVal Original_DiveKitBCD As String,  _
                    ByVal Original_DiveKitTank01 As String,  _
                    ByVal Original_DiveKitTank02 As String,  _
                    ByVal Original_DiveKitPony As String,  _
                    ByVal Original_DiveKitDC01 As String,  _
                    ByVal Original_DiveKitDC02 As String,  _
                    ByVal Original_DiveKitWeights As String,  _
                    ByVal Original_DiveKitWeightBelt As String,  _
                    ByVal Original_DiveKitWeightIntegrated As String,  _
                    ByVal Original_DiveKitWeightValue As String,  _
                    ByVal Original_DiveKitMarkBuoy As String,  _
                    ByVal Original_DiveKitTorch01 As String,  _
                    ByVal Original_DiveKitTorch02 As String,  _
                    ByVal Original_DiveKitReel As String,  _
                    ByVal Original_DiveKitSpearGun As String,  _
                    ByVal Original_DiveKit1stStageRegulator01 As String,  _
                    ByVal Original_DiveKit1stStageRegulator02 As String,  _
                    ByVal Original_DiveKit1stStageRegulator03 As String,  _
                    ByVal Original_DiveKit1stStageRegulator04 As String,  _
                    ByVal Original_DiveKit1stStageRegulator05 As String,  _
                    ByVal Original_DiveKit2ndStageRegulator01 As String,  _
                    ByVal Original_DiveKit2ndStageRegulator02 As String,  _
                    ByVal Original_DiveKit2ndStageRegulator03 As String,  _
                    ByVal Original_DiveKit2ndStageRegulator04 As String,  _
                    ByVal Original_DiveKit2ndStageRegulator05 As String,  _
                    ByVal Original_DiveKitSlate As String,  _
                    ByVal Original_DiveKitCamera As String,  _
                    ByVal Original_DiveKitVideo As String,  _
                    ByVal Original_DiveKitNet As String,  _
                    ByVal Original_DiveKitFlag As String,  _
                    ByVal Original_DiveKitBuddyLine As String,  _
                    ByVal Original_DiveKitScooter As String,  _
                    ByVal Original_DiveKitCPRMask As String,  _
                    ByVal Original_DiveKitStrobe As String,  _
                    ByVal Original_DiveKitDepthGuage As String,  _
                    ByVal Original_DiveKitTankWP01 As String,  _
                    ByVal Original_DiveKitTankWP02 As String,  _
                    ByVal Original_DiveKitPonyWP As String,  _
                    ByVal Original_DiveKitDCWP01 As String,  _
                    ByVal Original_DiveKitDCWP02 As String,  _
                    ByVal Original_DiveKitTankSize01 As String,  _
                    ByVal Original_DiveKitTankSize02 As String,  _
                    ByVal Original_DiveKitPonySize As String,  _
                    ByVal Original_DiveKitDCSize01 As String,  _
                    ByVal Original_DiveKitDCSize02 As String) As Integer
            Return Me.Update(ID, Original_DiveID, DiveKitHood, DiveKitMask, DiveKitSnorkel, DiveKitSwim, DiveKitHalfWet, DiveKitFullWet, DiveKitSemiDry, DiveKitDry, DiveKitThermals, DiveKitCompass, DiveKitGloves, DiveKitMittens, DiveKitSPG, DiveKitComputer, DiveKitKnife, DiveKitBoots, DiveKitFins, DiveKitBCD, DiveKitTank01, DiveKitTank02, DiveKitPony, DiveKitDC01, DiveKitDC02, DiveKitWeights, DiveKitWeightBelt, DiveKitWeightIntegrated, DiveKitWeightValue, DiveKitMarkBuoy, DiveKitTorch01, DiveKitTorch02, DiveKitReel, DiveKitSpearGun, DiveKit1stStageRegulator01, DiveKit1stStageRegulator02, DiveKit1stStageRegulator03, DiveKit1stStageRegulator04, DiveKit1stStageRegulator05, DiveKit2ndStageRegulator01, DiveKit2ndStageRegulator02, DiveKit2ndStageRegulator03, DiveKit2ndStageRegulator04, DiveKit2ndStageRegulator05, DiveKitSlate, DiveKitCamera, DiveKitVideo, DiveKitNet, DiveKitFlag, DiveKitBuddyLine, DiveKitScooter, DiveKitCPRMask, DiveKitStrobe, DiveKitDepthGuage, DiveKitTankWP01, DiveKitTankWP02, DiveKitPonyWP, DiveKitDCWP01, DiveKitDCWP02, DiveKitTankSize01, DiveKitTankSize02, DiveKitPonySize, DiveKitDCSize01, DiveKitDCSize02, Original_ID, Original_DiveID, Original_DiveKitHood, Original_DiveKitMask, Original_DiveKitSnorkel, Original_DiveKitSwim, Original_DiveKitHalfWet, Original_DiveKitFullWet, Original_DiveKitSemiDry, Original_DiveKitDry, Original_DiveKitThermals, Original_DiveKitCompass, Original_DiveKitGloves, Original_DiveKitMittens, Original_DiveKitSPG, Original_DiveKitComputer, Original_DiveKitKnife, Original_DiveKitBoots, Original_DiveKitFins, Original_DiveKitBCD, Original_DiveKitTank01, Original_DiveKitTank02, Original_DiveKitPony, Original_DiveKitDC01, Original_DiveKitDC02, Original_DiveKitWeights, Original_DiveKitWeightBelt, Original_DiveKitWeightIntegrated, Original_DiveKitWeightValue, Original_DiveKitMarkBuoy, Original_DiveKitTorch01, Original_DiveKitTorch02, Original_DiveKitReel, Original_DiveKitSpearGun, Original_DiveKit1stStageRegulator01, Original_DiveKit1stStageRegulator02, Original_DiveKit1stStageRegulator03, Original_DiveKit1stStageRegulator04, Original_DiveKit1stStageRegulator05, Original_DiveKit2ndStageRegulator01, Original_DiveKit2ndStageRegulator02, Original_DiveKit2ndStageRegulator03, Original_DiveKit2ndStageRegulator04, Original_DiveKit2ndStageRegulator05, Original_DiveKitSlate, Original_DiveKitCamera, Original_DiveKitVideo, Original_DiveKitNet, Original_DiveKitFlag, Original_DiveKitBuddyLine, Original_DiveKitScooter, Original_DiveKitCPRMask, Original_DiveKitStrobe, Original_DiveKitDepthGuage, Original_DiveKitTankWP01, Original_DiveKitTankWP02, Original_DiveKitPonyWP, Original_DiveKitDCWP01, Original_DiveKitDCWP02, Original_DiveKitTankSize01, Original_DiveKitTankSize02, Original_DiveKitPonySize, Original_DiveKitDCSize01, Original_DiveKitDCSize02)
        End Function
        
    End Class
    
End Namespace
