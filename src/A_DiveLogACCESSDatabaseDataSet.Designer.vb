Partial Public Class A_DiveLogACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiveKitLabelsDataTable
        Inherits Global.System.Data.TypedTableBase(Of DiveKitLabelsRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDiveID As Global.System.Data.DataColumn
        
        Private columnDiveKitHood As Global.System.Data.DataColumn
        
        Private columnDiveKitMask As Global.System.Data.DataColumn
        
        Private columnDiveKitSnorkel As Global.System.Data.DataColumn
        
        Private columnDiveKitSwim As Global.System.Data.DataColumn
        
        Private columnDiveKitHalfWet As Global.System.Data.DataColumn
        
        Private columnDiveKitFullWet As Global.System.Data.DataColumn
        
        Private columnDiveKitSemiDry As Global.System.Data.DataColumn
        
        Private columnDiveKitDry As Global.System.Data.DataColumn
        
        Private columnDiveKitThermals As Global.System.Data.DataColumn
        
        Private columnDiveKitCompass As Global.System.Data.DataColumn
        
        Private columnDiveKitGloves As Global.System.Data.DataColumn
        
        Private columnDiveKitMittens As Global.System.Data.DataColumn
        
        Private columnDiveKitSPG As Global.System.Data.DataColumn
        
        Private columnDiveKitComputer As Global.System.Data.DataColumn
        
        Private columnDiveKitKnife As Global.System.Data.DataColumn
        
        Private columnDiveKitBoots As Global.System.Data.DataColumn
        
        Private columnDiveKitFins As Global.System.Data.DataColumn
        
        Private columnDiveKitBCD As Global.System.Data.DataColumn
        
        Private columnDiveKitTank01 As Global.System.Data.DataColumn
        
        Private columnDiveKitTank02 As Global.System.Data.DataColumn
        
        Private columnDiveKitPony As Global.System.Data.DataColumn
        
        Private columnDiveKitDC01 As Global.System.Data.DataColumn
        
        Private columnDiveKitDC02 As Global.System.Data.DataColumn
        
        Private columnDiveKitWeights As Global.System.Data.DataColumn
        
        Private columnDiveKitWeightBelt As Global.System.Data.DataColumn
        
        Private columnDiveKitWeightIntegrated As Global.System.Data.DataColumn
        
        Private columnDiveKitWeightValue As Global.System.Data.DataColumn
        
        Private columnDiveKitMarkBuoy As Global.System.Data.DataColumn
        
        Private columnDiveKitTorch01 As Global.System.Data.DataColumn
        
        Private columnDiveKitTorch02 As Global.System.Data.DataColumn
        
        Private columnDiveKitReel As Global.System.Data.DataColumn
        
        Private columnDiveKitSpearGun As Global.System.Data.DataColumn
        
        Private columnDiveKit1stStageRegulator01 As Global.System.Data.DataColumn
        
        Private columnDiveKit1stStageRegulator02 As Global.System.Data.DataColumn
        
        Private columnDiveKit1stStageRegulator03 As Global.System.Data.DataColumn
        
        Private columnDiveKit1stStageRegulator04 As Global.System.Data.DataColumn
        
        Private columnDiveKit1stStageRegulator05 As Global.System.Data.DataColumn
        
        Private columnDiveKit2ndStageRegulator01 As Global.System.Data.DataColumn
        
        Private columnDiveKit2ndStageRegulator02 As Global.System.Data.DataColumn
        
        Private columnDiveKit2ndStageRegulator03 As Global.System.Data.DataColumn
        
        Private columnDiveKit2ndStageRegulator04 As Global.System.Data.DataColumn
        
        Private columnDiveKit2ndStageRegulator05 As Global.System.Data.DataColumn
        
        Private columnDiveKitSlate As Global.System.Data.DataColumn
        
        Private columnDiveKitCamera As Global.System.Data.DataColumn
        
        Private columnDiveKitVideo As Global.System.Data.DataColumn
        
        Private columnDiveKitNet As Global.System.Data.DataColumn
        
        Private columnDiveKitFlag As Global.System.Data.DataColumn
        
        Private columnDiveKitBuddyLine As Global.System.Data.DataColumn
        
        Private columnDiveKitScooter As Global.System.Data.DataColumn
        
        Private columnDiveKitCPRMask As Global.System.Data.DataColumn
        
        Private columnDiveKitStrobe As Global.System.Data.DataColumn
        
        Private columnDiveKitDepthGuage As Global.System.Data.DataColumn
        
        Private columnDiveKitTankWP01 As Global.System.Data.DataColumn
        
        Private columnDiveKitTankWP02 As Global.System.Data.DataColumn
        
        Private columnDiveKitPonyWP As Global.System.Data.DataColumn
        
        Private columnDiveKitDCWP01 As Global.System.Data.DataColumn
        
        Private columnDiveKitDCWP02 As Global.System.Data.DataColumn
        
        Private columnDiveKitTankSize01 As Global.System.Data.DataColumn
        
        Private columnDiveKitTankSize02 As Global.System.Data.DataColumn
        
        Private columnDiveKitPonySize As Global.System.Data.DataColumn
        
        Private columnDiveKitDCSize01 As Global.System.Data.DataColumn
        
        Private columnDiveKitDCSize02 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDiveKitLabelsRow(ByVal parentDiveSiteRowByFK_DiveSite_DiveKitLabels As DiveSiteRow, ByVal DiveKitHood As String, ByVal DiveKitMask As String, ByVal DiveKitSnorkel As String, ByVal DiveKitSwim As String, ByVal DiveKitHalfWet As String, ByVal DiveKitFullWet As String, ByVal DiveKitSemiDry As String, ByVal DiveKitDry As String, ByVal DiveKitThermals As String, ByVal DiveKitCompass As String, ByVal DiveKitGloves As String, ByVal DiveKitMittens As String, ByVal DiveKitSPG As String, ByVal DiveKitComputer As String, ByVal DiveKitKnife As String, ByVal DiveKitBoots As String, ByVal DiveKitFins As String, ByVal DiveKitBCD As String, ByVal DiveKitTank01 As String, ByVal DiveKitTank02 As String, ByVal DiveKitPony As String, ByVal DiveKitDC01 As String, ByVal DiveKitDC02 As String, ByVal DiveKitWeights As String, ByVal DiveKitWeightBelt As String, ByVal DiveKitWeightIntegrated As String, ByVal DiveKitWeightValue As String, ByVal DiveKitMarkBuoy As String, ByVal DiveKitTorch01 As String, ByVal DiveKitTorch02 As String, ByVal DiveKitReel As String, ByVal DiveKitSpearGun As String, ByVal DiveKit1stStageRegulator01 As String, ByVal DiveKit1stStageRegulator02 As String, ByVal DiveKit1stStageRegulator03 As String, ByVal DiveKit1stStageRegulator04 As String, ByVal DiveKit1stStageRegulator05 As String, ByVal DiveKit2ndStageRegulator01 As String, ByVal DiveKit2ndStageRegulator02 As String, ByVal DiveKit2ndStageRegulator03 As String, ByVal DiveKit2ndStageRegulator04 As String, ByVal DiveKit2ndStageRegulator05 As String, ByVal DiveKitSlate As String, ByVal DiveKitCamera As String, ByVal DiveKitVideo As String, ByVal DiveKitNet As String, ByVal DiveKitFlag As String, ByVal DiveKitBuddyLine As String, ByVal DiveKitScooter As String, ByVal DiveKitCPRMask As String, ByVal DiveKitStrobe As String, ByVal DiveKitDepthGuage As String, ByVal DiveKitTankWP01 As String, ByVal DiveKitTankWP02 As String, ByVal DiveKitPonyWP As String, ByVal DiveKitDCWP01 As String, ByVal DiveKitDCWP02 As String, ByVal DiveKitTankSize01 As String, ByVal DiveKitTankSize02 As String, ByVal DiveKitPonySize As String, ByVal DiveKitDCSize01 As String, ByVal DiveKitDCSize02 As String) As DiveKitLabelsRow
            Dim rowDiveKitLabelsRow As DiveKitLabelsRow = CType(Me.NewRow,DiveKitLabelsRow)
            Dim allE As Object() = New Object() {Nothing, Nothing, DiveKitHood, DiveKitMask, DiveKitSnorkel, DiveKitSwim, DiveKitHalfWet, DiveKitFullWet, DiveKitSemiDry, DiveKitDry, DiveKitThermals, DiveKitCompass, DiveKitGloves, DiveKitMittens, DiveKitSPG, DiveKitComputer, DiveKitKnife, DiveKitBoots, DiveKitFins, DiveKitBCD, DiveKitTank01, DiveKitTank02, DiveKitPony, DiveKitDC01, DiveKitDC02, DiveKitWeights, DiveKitWeightBelt, DiveKitWeightIntegrated, DiveKitWeightValue, DiveKitMarkBuoy, DiveKitTorch01, DiveKitTorch02, DiveKitReel, DiveKitSpearGun, DiveKit1stStageRegulator01, DiveKit1stStageRegulator02, DiveKit1stStageRegulator03, DiveKit1stStageRegulator04, DiveKit1stStageRegulator05, DiveKit2ndStageRegulator01, DiveKit2ndStageRegulator02, DiveKit2ndStageRegulator03, DiveKit2ndStageRegulator04, DiveKit2ndStageRegulator05, DiveKitSlate, DiveKitCamera, DiveKitVideo, DiveKitNet, DiveKitFlag, DiveKitBuddyLine, DiveKitScooter, DiveKitCPRMask, DiveKitStrobe, DiveKitDepthGuage, DiveKitTankWP01, DiveKitTankWP02, DiveKitPonyWP, DiveKitDCWP01, DiveKitDCWP02, DiveKitTankSize01, DiveKitTankSize02, DiveKitPonySize, DiveKitDCSize01, DiveKitDCSize02}
            If (Not (parentDiveSiteRowByFK_DiveSite_DiveKitLabels) Is Nothing) Then
                allE(0) = parentDiveSiteRowByFK_DiveSite_DiveKitLabels(0)
            End If
            rowDiveKitLabelsRow.ItemArray = allE
            Me.Rows.Add(rowDiveKitLabelsRow)
            Return rowDiveKitLabelsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDiveID(ByVal DiveID As Integer) As DiveKitLabelsRow
            Return CType(Me.Rows.Find(New Object() {DiveID}),DiveKitLabelsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DiveKitLabelsDataTable = CType(MyBase.Clone,DiveKitLabelsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DiveKitLabelsDataTable()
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
            Me.columnDiveKitWeightIntegrated = MyBase.Columns("DiveKitWeightIntegrated")
            Me.columnDiveKitWeightValue = MyBase.Columns("DiveKitWeightValue")
            Me.columnDiveKitMarkBuoy = MyBase.Columns("DiveKitMarkBuoy")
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
        
    End Class
    
End Class
