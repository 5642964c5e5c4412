Option Strict Off
Option Explicit On

Partial Public Class A_DiveLogACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiveKitNumberDataTable
        Inherits Global.System.Data.TypedTableBase(Of DiveKitNumberRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DiveKitNumberDataTable = CType(MyBase.Clone,DiveKitNumberDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DiveKitNumberDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDiveID = MyBase.Columns("DiveID")
            Me.columnDiveKitHood = MyBase.Columns("DiveKitHood")
            Me.columnDiveKitMask = MyBase.Columns("DiveKitMask")
            Me.columnDiveKitSnorkel = MyBase.Columns("DiveKitSnorkel")
            Me.columnDiveKitSwim = MyBase.Columns("DiveKitSwim")
            Me.columnDiveKitHalfWet = MyBase.Columns("DiveKitHalfWet")
            Me.columnDiveKitFullWet = MyBase.Columns("DiveKitFullWet")
            Me.columnDiveKitSemiDry = MyBase.Columns("DiveKitSemiDry")
            Me.columnDiveKitDry = MyBase.Columns("DiveKitDry")
            Me.columnDiveKitThermals = MyBase.Columns("DiveKitThermals")
            Me.columnDiveKitCompass = MyBase.Columns("DiveKitCompass")
            Me.columnDiveKitGloves = MyBase.Columns("DiveKitGloves")
            Me.columnDiveKitMittens = MyBase.Columns("DiveKitMittens")
            Me.columnDiveKitSPG = MyBase.Columns("DiveKitSPG")
            Me.columnDiveKitComputer = MyBase.Columns("DiveKitComputer")
            Me.columnDiveKitKnife = MyBase.Columns("DiveKitKnife")
            Me.columnDiveKitBoots = MyBase.Columns("DiveKitBoots")
            Me.columnDiveKitFins = MyBase.Columns("DiveKitFins")
            Me.columnDiveKitBCD = MyBase.Columns("DiveKitBCD")
            Me.columnDiveKitTank01 = MyBase.Columns("DiveKitTank01")
            Me.columnDiveKitTank02 = MyBase.Columns("DiveKitTank02")
            Me.columnDiveKitPony = MyBase.Columns("DiveKitPony")
            Me.columnDiveKitDC01 = MyBase.Columns("DiveKitDC01")
            Me.columnDiveKitDC02 = MyBase.Columns("DiveKitDC02")
            Me.columnDiveKitWeights = MyBase.Columns("DiveKitWeights")
            Me.columnDiveKitWeightBelt = MyBase.Columns("DiveKitWeightBelt")
            Me.columnDiveKitWeightIntergrated = MyBase.Columns("DiveKitWeightIntergrated")
            Me.columnDiveKitWeightValue = MyBase.Columns("DiveKitWeightValue")
            Me.columnDiveKitMarkerBuoy = MyBase.Columns("DiveKitMarkerBuoy")
            Me.columnDiveKitTorch01 = MyBase.Columns("DiveKitTorch01")
            Me.columnDiveKitTorch02 = MyBase.Columns("DiveKitTorch02")
            Me.columnDiveKitReel = MyBase.Columns("DiveKitReel")
            Me.columnDiveKitSpearGun = MyBase.Columns("DiveKitSpearGun")
            Me.columnDiveKit1stStageRegulator01 = MyBase.Columns("DiveKit1stStageRegulator01")
            Me.columnDiveKit1stStageRegulator02 = MyBase.Columns("DiveKit1stStageRegulator02")
            Me.columnDiveKit1stStageRegulator03 = MyBase.Columns("DiveKit1stStageRegulator03")
            Me.columnDiveKit1stStageRegulator04 = MyBase.Columns("DiveKit1stStageRegulator04")
            Me.columnDiveKit1stStageRegulator05 = MyBase.Columns("DiveKit1stStageRegulator05")
            Me.columnDiveKit2ndStageRegulator01 = MyBase.Columns("DiveKit2ndStageRegulator01")
            Me.columnDiveKit2ndStageRegulator02 = MyBase.Columns("DiveKit2ndStageRegulator02")
            Me.columnDiveKit2ndStageRegulator03 = MyBase.Columns("DiveKit2ndStageRegulator03")
            Me.columnDiveKit2ndStageRegulator04 = MyBase.Columns("DiveKit2ndStageRegulator04")
            Me.columnDiveKit2ndStageRegulator05 = MyBase.Columns("DiveKit2ndStageRegulator05")
            Me.columnDiveKitSlate = MyBase.Columns("DiveKitSlate")
            Me.columnDiveKitCamera = MyBase.Columns("DiveKitCamera")
            Me.columnDiveKitVideo = MyBase.Columns("DiveKitVideo")
            Me.columnDiveKitNet = MyBase.Columns("DiveKitNet")
            Me.columnDiveKitFlag = MyBase.Columns("DiveKitFlag")
            Me.columnDiveKitBuddyLine = MyBase.Columns("DiveKitBuddyLine")
            Me.columnDiveKitScooter = MyBase.Columns("DiveKitScooter")
            Me.columnDiveKitCPRMask = MyBase.Columns("DiveKitCPRMask")
            Me.columnDiveKitStrobe = MyBase.Columns("DiveKitStrobe")
            Me.columnDiveKitDepthGuage = MyBase.Columns("DiveKitDepthGuage")
            Me.columnDiveKitTankWP01 = MyBase.Columns("DiveKitTankWP01")
            Me.columnDiveKitTankWP02 = MyBase.Columns("DiveKitTankWP02")
            Me.columnDiveKitPonyWP = MyBase.Columns("DiveKitPonyWP")
            Me.columnDiveKitDCWP01 = MyBase.Columns("DiveKitDCWP01")
            Me.columnDiveKitDCWP02 = MyBase.Columns("DiveKitDCWP02")
            Me.columnDiveKitTankSize01 = MyBase.Columns("DiveKitTankSize01")
            Me.columnDiveKitTankSize02 = MyBase.Columns("DiveKitTankSize02")
            Me.columnDiveKitPonySize = MyBase.Columns("DiveKitPonySize")
            Me.columnDiveKitDCSize01 = MyBase.Columns("DiveKitDCSize01")
            Me.columnDiveKitDCSize02 = MyBase.Columns("DiveKitDCSize02")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDiveID = New Global.System.Data.DataColumn("DiveID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveID)
            Me.columnDiveKitHood = New Global.System.Data.DataColumn("DiveKitHood", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitHood)
            Me.columnDiveKitMask = New Global.System.Data.DataColumn("DiveKitMask", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitMask)
            Me.columnDiveKitSnorkel = New Global.System.Data.DataColumn("DiveKitSnorkel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitSnorkel)
            Me.columnDiveKitSwim = New Global.System.Data.DataColumn("DiveKitSwim", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitSwim)
            Me.columnDiveKitHalfWet = New Global.System.Data.DataColumn("DiveKitHalfWet", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitHalfWet)
            Me.columnDiveKitFullWet = New Global.System.Data.DataColumn("DiveKitFullWet", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitFullWet)
            Me.columnDiveKitSemiDry = New Global.System.Data.DataColumn("DiveKitSemiDry", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitSemiDry)
            Me.columnDiveKitDry = New Global.System.Data.DataColumn("DiveKitDry", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitDry)
            Me.columnDiveKitThermals = New Global.System.Data.DataColumn("DiveKitThermals", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitThermals)
            Me.columnDiveKitCompass = New Global.System.Data.DataColumn("DiveKitCompass", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitCompass)
            Me.columnDiveKitGloves = New Global.System.Data.DataColumn("DiveKitGloves", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitGloves)
            Me.columnDiveKitMittens = New Global.System.Data.DataColumn("DiveKitMittens", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitMittens)
            Me.columnDiveKitSPG = New Global.System.Data.DataColumn("DiveKitSPG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitSPG)
            Me.columnDiveKitComputer = New Global.System.Data.DataColumn("DiveKitComputer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitComputer)
            Me.columnDiveKitKnife = New Global.System.Data.DataColumn("DiveKitKnife", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitKnife)
            Me.columnDiveKitBoots = New Global.System.Data.DataColumn("DiveKitBoots", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitBoots)
            Me.columnDiveKitFins = New Global.System.Data.DataColumn("DiveKitFins", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitFins)
            Me.columnDiveKitBCD = New Global.System.Data.DataColumn("DiveKitBCD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitBCD)
            Me.columnDiveKitTank01 = New Global.System.Data.DataColumn("DiveKitTank01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitTank01)
            Me.columnDiveKitTank02 = New Global.System.Data.DataColumn("DiveKitTank02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitTank02)
            Me.columnDiveKitPony = New Global.System.Data.DataColumn("DiveKitPony", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitPony)
            Me.columnDiveKitDC01 = New Global.System.Data.DataColumn("DiveKitDC01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitDC01)
            Me.columnDiveKitDC02 = New Global.System.Data.DataColumn("DiveKitDC02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitDC02)
            Me.columnDiveKitWeights = New Global.System.Data.DataColumn("DiveKitWeights", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitWeights)
            Me.columnDiveKitWeightBelt = New Global.System.Data.DataColumn("DiveKitWeightBelt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitWeightBelt)
            Me.columnDiveKitWeightIntergrated = New Global.System.Data.DataColumn("DiveKitWeightIntergrated", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitWeightIntergrated)
            Me.columnDiveKitWeightValue = New Global.System.Data.DataColumn("DiveKitWeightValue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitWeightValue)
            Me.columnDiveKitMarkerBuoy = New Global.System.Data.DataColumn("DiveKitMarkerBuoy", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitMarkerBuoy)
            Me.columnDiveKitTorch01 = New Global.System.Data.DataColumn("DiveKitTorch01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitTorch01)
            Me.columnDiveKitTorch02 = New Global.System.Data.DataColumn("DiveKitTorch02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitTorch02)
            Me.columnDiveKitReel = New Global.System.Data.DataColumn("DiveKitReel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitReel)
            Me.columnDiveKitSpearGun = New Global.System.Data.DataColumn("DiveKitSpearGun", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitSpearGun)
            Me.columnDiveKit1stStageRegulator01 = New Global.System.Data.DataColumn("DiveKit1stStageRegulator01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit1stStageRegulator01)
            Me.columnDiveKit1stStageRegulator02 = New Global.System.Data.DataColumn("DiveKit1stStageRegulator02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit1stStageRegulator02)
            Me.columnDiveKit1stStageRegulator03 = New Global.System.Data.DataColumn("DiveKit1stStageRegulator03", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit1stStageRegulator03)
            Me.columnDiveKit1stStageRegulator04 = New Global.System.Data.DataColumn("DiveKit1stStageRegulator04", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit1stStageRegulator04)
            Me.columnDiveKit1stStageRegulator05 = New Global.System.Data.DataColumn("DiveKit1stStageRegulator05", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit1stStageRegulator05)
            Me.columnDiveKit2ndStageRegulator01 = New Global.System.Data.DataColumn("DiveKit2ndStageRegulator01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit2ndStageRegulator01)
            Me.columnDiveKit2ndStageRegulator02 = New Global.System.Data.DataColumn("DiveKit2ndStageRegulator02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit2ndStageRegulator02)
            Me.columnDiveKit2ndStageRegulator03 = New Global.System.Data.DataColumn("DiveKit2ndStageRegulator03", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit2ndStageRegulator03)
            Me.columnDiveKit2ndStageRegulator04 = New Global.System.Data.DataColumn("DiveKit2ndStageRegulator04", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit2ndStageRegulator04)
            Me.columnDiveKit2ndStageRegulator05 = New Global.System.Data.DataColumn("DiveKit2ndStageRegulator05", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKit2ndStageRegulator05)
            Me.columnDiveKitSlate = New Global.System.Data.DataColumn("DiveKitSlate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitSlate)
            Me.columnDiveKitCamera = New Global.System.Data.DataColumn("DiveKitCamera", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitCamera)
            Me.columnDiveKitVideo = New Global.System.Data.DataColumn("DiveKitVideo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitVideo)
            Me.columnDiveKitNet = New Global.System.Data.DataColumn("DiveKitNet", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitNet)
            Me.columnDiveKitFlag = New Global.System.Data.DataColumn("DiveKitFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitFlag)
            Me.columnDiveKitBuddyLine = New Global.System.Data.DataColumn("DiveKitBuddyLine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitBuddyLine)
            Me.columnDiveKitScooter = New Global.System.Data.DataColumn("DiveKitScooter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitScooter)
            Me.columnDiveKitCPRMask = New Global.System.Data.DataColumn("DiveKitCPRMask", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitCPRMask)
            Me.columnDiveKitStrobe = New Global.System.Data.DataColumn("DiveKitStrobe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitStrobe)
            Me.columnDiveKitDepthGuage = New Global.System.Data.DataColumn("DiveKitDepthGuage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitDepthGuage)
            Me.columnDiveKitTankWP01 = New Global.System.Data.DataColumn("DiveKitTankWP01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitTankWP01)
            Me.columnDiveKitTankWP02 = New Global.System.Data.DataColumn("DiveKitTankWP02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitTankWP02)
            Me.columnDiveKitPonyWP = New Global.System.Data.DataColumn("DiveKitPonyWP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitPonyWP)
            Me.columnDiveKitDCWP01 = New Global.System.Data.DataColumn("DiveKitDCWP01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitDCWP01)
            Me.columnDiveKitDCWP02 = New Global.System.Data.DataColumn("DiveKitDCWP02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitDCWP02)
            Me.columnDiveKitTankSize01 = New Global.System.Data.DataColumn("DiveKitTankSize01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitTankSize01)
            Me.columnDiveKitTankSize02 = New Global.System.Data.DataColumn("DiveKitTankSize02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitTankSize02)
            Me.columnDiveKitPonySize = New Global.System.Data.DataColumn("DiveKitPonySize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitPonySize)
            Me.columnDiveKitDCSize01 = New Global.System.Data.DataColumn("DiveKitDCSize01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitDCSize01)
            Me.columnDiveKitDCSize02 = New Global.System.Data.DataColumn("DiveKitDCSize02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveKitDCSize02)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDiveID}, true))
            Me.columnDiveID.AutoIncrement = true
            Me.columnDiveID.AutoIncrementSeed = 1
            Me.columnDiveID.AllowDBNull = false
            Me.columnDiveID.Unique = true
            Me.columnDiveKitHood.DefaultValue = CType(0,Integer)
            Me.columnDiveKitMask.DefaultValue = CType(0,Integer)
            Me.columnDiveKitSnorkel.DefaultValue = CType(0,Integer)
            Me.columnDiveKitSwim.DefaultValue = CType(0,Integer)
            Me.columnDiveKitHalfWet.DefaultValue = CType(0,Integer)
            Me.columnDiveKitFullWet.DefaultValue = CType(0,Integer)
            Me.columnDiveKitSemiDry.DefaultValue = CType(0,Integer)
            Me.columnDiveKitDry.DefaultValue = CType(0,Integer)
            Me.columnDiveKitThermals.DefaultValue = CType(0,Integer)
            Me.columnDiveKitCompass.DefaultValue = CType(0,Integer)
            Me.columnDiveKitGloves.DefaultValue = CType(0,Integer)
            Me.columnDiveKitMittens.DefaultValue = CType(0,Integer)
            Me.columnDiveKitSPG.DefaultValue = CType(0,Integer)
            Me.columnDiveKitComputer.DefaultValue = CType(0,Integer)
            Me.columnDiveKitKnife.DefaultValue = CType(0,Integer)
            Me.columnDiveKitBoots.DefaultValue = CType(0,Integer)
            Me.columnDiveKitFins.DefaultValue = CType(0,Integer)
            Me.columnDiveKitBCD.DefaultValue = CType(0,Integer)
            Me.columnDiveKitTank01.DefaultValue = CType(0,Integer)
            Me.columnDiveKitTank02.DefaultValue = CType(0,Integer)
            Me.columnDiveKitPony.DefaultValue = CType(0,Integer)
            Me.columnDiveKitDC01.DefaultValue = CType(0,Integer)
            Me.columnDiveKitDC02.DefaultValue = CType(0,Integer)
            Me.columnDiveKitWeights.DefaultValue = CType(0,Integer)
            Me.columnDiveKitWeightBelt.DefaultValue = CType(0,Integer)
            Me.columnDiveKitWeightIntergrated.DefaultValue = CType(0,Integer)
            Me.columnDiveKitWeightValue.DefaultValue = CType(0,Integer)
            Me.columnDiveKitMarkerBuoy.DefaultValue = CType(0,Integer)
            Me.columnDiveKitTorch01.DefaultValue = CType(0,Integer)
            Me.columnDiveKitTorch02.DefaultValue = CType(0,Integer)
            Me.columnDiveKitReel.DefaultValue = CType(0,Integer)
            Me.columnDiveKitSpearGun.DefaultValue = CType(0,Integer)
            Me.columnDiveKit1stStageRegulator01.DefaultValue = CType(0,Integer)
            Me.columnDiveKit1stStageRegulator02.DefaultValue = CType(0,Integer)
            Me.columnDiveKit1stStageRegulator03.DefaultValue = CType(0,Integer)
            Me.columnDiveKit1stStageRegulator04.DefaultValue = CType(0,Integer)
            Me.columnDiveKit1stStageRegulator05.DefaultValue = CType(0,Integer)
            Me.columnDiveKit2ndStageRegulator01.DefaultValue = CType(0,Integer)
            Me.columnDiveKit2ndStageRegulator02.DefaultValue = CType(0,Integer)
            Me.columnDiveKit2ndStageRegulator03.DefaultValue = CType(0,Integer)
            Me.columnDiveKit2ndStageRegulator04.DefaultValue = CType(0,Integer)
            Me.columnDiveKit2ndStageRegulator05.DefaultValue = CType(0,Integer)
            Me.columnDiveKitSlate.DefaultValue = CType(0,Integer)
            Me.columnDiveKitCamera.DefaultValue = CType(0,Integer)
            Me.columnDiveKitVideo.DefaultValue = CType(0,Integer)
            Me.columnDiveKitNet.DefaultValue = CType(0,Integer)
            Me.columnDiveKitFlag.DefaultValue = CType(0,Integer)
            Me.columnDiveKitBuddyLine.DefaultValue = CType(0,Integer)
            Me.columnDiveKitScooter.DefaultValue = CType(0,Integer)
            Me.columnDiveKitCPRMask.DefaultValue = CType(0,Integer)
            Me.columnDiveKitStrobe.DefaultValue = CType(0,Integer)
            Me.columnDiveKitDepthGuage.DefaultValue = CType(0,Integer)
            Me.columnDiveKitTankWP01.DefaultValue = CType(0,Integer)
            Me.columnDiveKitTankWP02.DefaultValue = CType(0,Integer)
            Me.columnDiveKitPonyWP.DefaultValue = CType(0,Integer)
            Me.columnDiveKitDCWP01.DefaultValue = CType(0,Integer)
            Me.columnDiveKitDCWP02.DefaultValue = CType(0,Integer)
            Me.columnDiveKitTankSize01.DefaultValue = CType(0,Integer)
            Me.columnDiveKitTankSize02.DefaultValue = CType(0,Integer)
            Me.columnDiveKitPonySize.DefaultValue = CType(0,Integer)
            Me.columnDiveKitDCSize01.DefaultValue = CType(0,Integer)
            Me.columnDiveKitDCSize02.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDiveKitNumberRow() As DiveKitNumberRow
            Return CType(Me.NewRow,DiveKitNumberRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DiveKitNumberRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DiveKitNumberRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DiveKitNumberRowChanged(Me, New DiveKitNumberRowChangeEvent(CType(e.Row,DiveKitNumberRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DiveKitNumberRowChanging(Me, New DiveKitNumberRowChangeEvent(CType(e.Row,DiveKitNumberRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DiveKitNumberRowDeleted(Me, New DiveKitNumberRowChangeEvent(CType(e.Row,DiveKitNumberRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DiveKitNumberRowDeleting(Me, New DiveKitNumberRowChangeEvent(CType(e.Row,DiveKitNumberRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDiveKitNumberRow(ByVal row As DiveKitNumberRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
