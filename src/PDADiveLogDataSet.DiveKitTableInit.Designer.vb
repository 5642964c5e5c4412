Partial Public Class PDADiveLogDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiveKitDataTable
        Inherits Global.System.Data.TypedTableBase(Of DiveKitRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDiveID = MyBase.Columns("DiveID")
            Me.columnKitHood = MyBase.Columns("KitHood")
            Me.columnKitMask = MyBase.Columns("KitMask")
            Me.columnKitSnorkel = MyBase.Columns("KitSnorkel")
            Me.columnKitSwim = MyBase.Columns("KitSwim")
            Me.columnKitHalfWet = MyBase.Columns("KitHalfWet")
            Me.columnKitFullWet = MyBase.Columns("KitFullWet")
            Me.columnKitSemiDry = MyBase.Columns("KitSemiDry")
            Me.columnKitDry = MyBase.Columns("KitDry")
            Me.columnKitThermals = MyBase.Columns("KitThermals")
            Me.columnKitGloves = MyBase.Columns("KitGloves")
            Me.columnKitMittens = MyBase.Columns("KitMittens")
            Me.columnKitSPG = MyBase.Columns("KitSPG")
            Me.columnKitComputer = MyBase.Columns("KitComputer")
            Me.columnKitKnife = MyBase.Columns("KitKnife")
            Me.columnKitBoots = MyBase.Columns("KitBoots")
            Me.columnKitFins = MyBase.Columns("KitFins")
            Me.columnKitBCD = MyBase.Columns("KitBCD")
            Me.columnKitTank01 = MyBase.Columns("KitTank01")
            Me.columnKitTank02 = MyBase.Columns("KitTank02")
            Me.columnKitPony = MyBase.Columns("KitPony")
            Me.columnKitDC01 = MyBase.Columns("KitDC01")
            Me.columnKitDC02 = MyBase.Columns("KitDC02")
            Me.columnKitWeights = MyBase.Columns("KitWeights")
            Me.columnKitWeightBelt = MyBase.Columns("KitWeightBelt")
            Me.columnKitWeightItergrated = MyBase.Columns("KitWeightItergrated")
            Me.columnKitWeightValue = MyBase.Columns("KitWeightValue")
            Me.columnKitMarkerBuoy = MyBase.Columns("KitMarkerBuoy")
            Me.columnKitTorch01 = MyBase.Columns("KitTorch01")
            Me.columnKitTorch02 = MyBase.Columns("KitTorch02")
            Me.columnKitReel = MyBase.Columns("KitReel")
            Me.columnKitSpearGun = MyBase.Columns("KitSpearGun")
            Me.columnKit1stStage01 = MyBase.Columns("Kit1stStage01")
            Me.columnKit1stStage02 = MyBase.Columns("Kit1stStage02")
            Me.columnKit1stStage03 = MyBase.Columns("Kit1stStage03")
            Me.columnKit1stStage04 = MyBase.Columns("Kit1stStage04")
            Me.columnKit1stStage05 = MyBase.Columns("Kit1stStage05")
            Me.columnKit2ndStage01 = MyBase.Columns("Kit2ndStage01")
            Me.columnKit2ndStage02 = MyBase.Columns("Kit2ndStage02")
            Me.columnKit2ndStage03 = MyBase.Columns("Kit2ndStage03")
            Me.columnKit2ndStage04 = MyBase.Columns("Kit2ndStage04")
            Me.columnKit2ndStage05 = MyBase.Columns("Kit2ndStage05")
            Me.columnKitWSlate = MyBase.Columns("KitWSlate")
            Me.columnKitCamera = MyBase.Columns("KitCamera")
            Me.columnKitVideo = MyBase.Columns("KitVideo")
            Me.columnKitNet = MyBase.Columns("KitNet")
            Me.columnKitFlag = MyBase.Columns("KitFlag")
            Me.columnKitBuddyLine = MyBase.Columns("KitBuddyLine")
            Me.columnKitScooter = MyBase.Columns("KitScooter")
            Me.columnKitCPRMask = MyBase.Columns("KitCPRMask")
            Me.columnKitStrobe = MyBase.Columns("KitStrobe")
            Me.columnKitDepthGuage = MyBase.Columns("KitDepthGuage")
            Me.columnKitTankWP01 = MyBase.Columns("KitTankWP01")
            Me.columnKitTankWP02 = MyBase.Columns("KitTankWP02")
            Me.columnKitPonyWP = MyBase.Columns("KitPonyWP")
            Me.columnKitDCWP01 = MyBase.Columns("KitDCWP01")
            Me.columnKitDCWP02 = MyBase.Columns("KitDCWP02")
            Me.columnKitTankSize01 = MyBase.Columns("KitTankSize01")
            Me.columnKitTankSize02 = MyBase.Columns("KitTankSize02")
            Me.columnKitPonySize = MyBase.Columns("KitPonySize")
            Me.columnKitDCSize01 = MyBase.Columns("KitDCSize01")
            Me.columnKitDCSize02 = MyBase.Columns("KitDCSize02")
            Me.columnKitCompass = MyBase.Columns("KitCompass")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDiveID = New Global.System.Data.DataColumn("DiveID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveID)
            Me.columnKitHood = New Global.System.Data.DataColumn("KitHood", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitHood)
            Me.columnKitMask = New Global.System.Data.DataColumn("KitMask", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitMask)
            Me.columnKitSnorkel = New Global.System.Data.DataColumn("KitSnorkel", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitSnorkel)
            Me.columnKitSwim = New Global.System.Data.DataColumn("KitSwim", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitSwim)
            Me.columnKitHalfWet = New Global.System.Data.DataColumn("KitHalfWet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitHalfWet)
            Me.columnKitFullWet = New Global.System.Data.DataColumn("KitFullWet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitFullWet)
            Me.columnKitSemiDry = New Global.System.Data.DataColumn("KitSemiDry", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitSemiDry)
            Me.columnKitDry = New Global.System.Data.DataColumn("KitDry", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitDry)
            Me.columnKitThermals = New Global.System.Data.DataColumn("KitThermals", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitThermals)
            Me.columnKitGloves = New Global.System.Data.DataColumn("KitGloves", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitGloves)
            Me.columnKitMittens = New Global.System.Data.DataColumn("KitMittens", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitMittens)
            Me.columnKitSPG = New Global.System.Data.DataColumn("KitSPG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitSPG)
            Me.columnKitComputer = New Global.System.Data.DataColumn("KitComputer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitComputer)
            Me.columnKitKnife = New Global.System.Data.DataColumn("KitKnife", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitKnife)
            Me.columnKitBoots = New Global.System.Data.DataColumn("KitBoots", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitBoots)
            Me.columnKitFins = New Global.System.Data.DataColumn("KitFins", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitFins)
            Me.columnKitBCD = New Global.System.Data.DataColumn("KitBCD", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitBCD)
            Me.columnKitTank01 = New Global.System.Data.DataColumn("KitTank01", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitTank01)
            Me.columnKitTank02 = New Global.System.Data.DataColumn("KitTank02", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitTank02)
            Me.columnKitPony = New Global.System.Data.DataColumn("KitPony", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitPony)
            Me.columnKitDC01 = New Global.System.Data.DataColumn("KitDC01", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitDC01)
            Me.columnKitDC02 = New Global.System.Data.DataColumn("KitDC02", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitDC02)
            Me.columnKitWeights = New Global.System.Data.DataColumn("KitWeights", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitWeights)
            Me.columnKitWeightBelt = New Global.System.Data.DataColumn("KitWeightBelt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitWeightBelt)
            Me.columnKitWeightItergrated = New Global.System.Data.DataColumn("KitWeightItergrated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitWeightItergrated)
            Me.columnKitWeightValue = New Global.System.Data.DataColumn("KitWeightValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitWeightValue)
            Me.columnKitMarkerBuoy = New Global.System.Data.DataColumn("KitMarkerBuoy", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitMarkerBuoy)
            Me.columnKitTorch01 = New Global.System.Data.DataColumn("KitTorch01", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitTorch01)
            Me.columnKitTorch02 = New Global.System.Data.DataColumn("KitTorch02", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitTorch02)
            Me.columnKitReel = New Global.System.Data.DataColumn("KitReel", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitReel)
            Me.columnKitSpearGun = New Global.System.Data.DataColumn("KitSpearGun", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitSpearGun)
            Me.columnKit1stStage01 = New Global.System.Data.DataColumn("Kit1stStage01", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKit1stStage01)
            Me.columnKit1stStage02 = New Global.System.Data.DataColumn("Kit1stStage02", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKit1stStage02)
            Me.columnKit1stStage03 = New Global.System.Data.DataColumn("Kit1stStage03", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKit1stStage03)
            Me.columnKit1stStage04 = New Global.System.Data.DataColumn("Kit1stStage04", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKit1stStage04)
            Me.columnKit1stStage05 = New Global.System.Data.DataColumn("Kit1stStage05", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKit1stStage05)
            Me.columnKit2ndStage01 = New Global.System.Data.DataColumn("Kit2ndStage01", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKit2ndStage01)
            Me.columnKit2ndStage02 = New Global.System.Data.DataColumn("Kit2ndStage02", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKit2ndStage02)
            Me.columnKit2ndStage03 = New Global.System.Data.DataColumn("Kit2ndStage03", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKit2ndStage03)
            Me.columnKit2ndStage04 = New Global.System.Data.DataColumn("Kit2ndStage04", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKit2ndStage04)
            Me.columnKit2ndStage05 = New Global.System.Data.DataColumn("Kit2ndStage05", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKit2ndStage05)
            Me.columnKitWSlate = New Global.System.Data.DataColumn("KitWSlate", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitWSlate)
            Me.columnKitCamera = New Global.System.Data.DataColumn("KitCamera", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitCamera)
            Me.columnKitVideo = New Global.System.Data.DataColumn("KitVideo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitVideo)
            Me.columnKitNet = New Global.System.Data.DataColumn("KitNet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitNet)
            Me.columnKitFlag = New Global.System.Data.DataColumn("KitFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitFlag)
            Me.columnKitBuddyLine = New Global.System.Data.DataColumn("KitBuddyLine", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitBuddyLine)
            Me.columnKitScooter = New Global.System.Data.DataColumn("KitScooter", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitScooter)
            Me.columnKitCPRMask = New Global.System.Data.DataColumn("KitCPRMask", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitCPRMask)
            Me.columnKitStrobe = New Global.System.Data.DataColumn("KitStrobe", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitStrobe)
            Me.columnKitDepthGuage = New Global.System.Data.DataColumn("KitDepthGuage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitDepthGuage)
            Me.columnKitTankWP01 = New Global.System.Data.DataColumn("KitTankWP01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitTankWP01)
            Me.columnKitTankWP02 = New Global.System.Data.DataColumn("KitTankWP02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitTankWP02)
            Me.columnKitPonyWP = New Global.System.Data.DataColumn("KitPonyWP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitPonyWP)
            Me.columnKitDCWP01 = New Global.System.Data.DataColumn("KitDCWP01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitDCWP01)
            Me.columnKitDCWP02 = New Global.System.Data.DataColumn("KitDCWP02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitDCWP02)
            Me.columnKitTankSize01 = New Global.System.Data.DataColumn("KitTankSize01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitTankSize01)
            Me.columnKitTankSize02 = New Global.System.Data.DataColumn("KitTankSize02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitTankSize02)
            Me.columnKitPonySize = New Global.System.Data.DataColumn("KitPonySize", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitPonySize)
            Me.columnKitDCSize01 = New Global.System.Data.DataColumn("KitDCSize01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitDCSize01)
            Me.columnKitDCSize02 = New Global.System.Data.DataColumn("KitDCSize02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitDCSize02)
            Me.columnKitCompass = New Global.System.Data.DataColumn("KitCompass", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitCompass)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDiveID}, true))
            Me.columnDiveID.AutoIncrement = true
            Me.columnDiveID.AutoIncrementSeed = 1
            Me.columnDiveID.AllowDBNull = false
            Me.columnDiveID.Unique = true
            Me.columnKitHood.DefaultValue = false
            Me.columnKitMask.DefaultValue = false
            Me.columnKitSnorkel.DefaultValue = false
            Me.columnKitSwim.DefaultValue = false
            Me.columnKitHalfWet.DefaultValue = false
            Me.columnKitFullWet.DefaultValue = false
            Me.columnKitSemiDry.DefaultValue = false
            Me.columnKitDry.DefaultValue = false
            Me.columnKitThermals.DefaultValue = false
            Me.columnKitGloves.DefaultValue = false
            Me.columnKitMittens.DefaultValue = false
            Me.columnKitSPG.DefaultValue = false
            Me.columnKitComputer.DefaultValue = false
            Me.columnKitKnife.DefaultValue = false
            Me.columnKitBoots.DefaultValue = false
            Me.columnKitFins.DefaultValue = false
            Me.columnKitBCD.DefaultValue = false
            Me.columnKitTank01.DefaultValue = false
            Me.columnKitTank02.DefaultValue = false
            Me.columnKitPony.DefaultValue = false
            Me.columnKitDC01.DefaultValue = false
            Me.columnKitDC02.DefaultValue = false
            Me.columnKitWeights.DefaultValue = false
            Me.columnKitWeightBelt.DefaultValue = false
            Me.columnKitWeightItergrated.DefaultValue = false
            Me.columnKitWeightValue.DefaultValue = CType(0,Decimal)
            Me.columnKitMarkerBuoy.DefaultValue = false
            Me.columnKitTorch01.DefaultValue = false
            Me.columnKitTorch02.DefaultValue = false
            Me.columnKitReel.DefaultValue = false
            Me.columnKitSpearGun.DefaultValue = false
            Me.columnKit1stStage01.DefaultValue = false
            Me.columnKit1stStage02.DefaultValue = false
            Me.columnKit1stStage03.DefaultValue = false
            Me.columnKit1stStage04.DefaultValue = false
            Me.columnKit1stStage05.DefaultValue = false
            Me.columnKit2ndStage01.DefaultValue = false
            Me.columnKit2ndStage02.DefaultValue = false
            Me.columnKit2ndStage03.DefaultValue = false
            Me.columnKit2ndStage04.DefaultValue = false
            Me.columnKit2ndStage05.DefaultValue = false
            Me.columnKitWSlate.DefaultValue = false
            Me.columnKitCamera.DefaultValue = false
            Me.columnKitVideo.DefaultValue = false
            Me.columnKitNet.DefaultValue = false
            Me.columnKitFlag.DefaultValue = false
            Me.columnKitBuddyLine.DefaultValue = false
            Me.columnKitScooter.DefaultValue = false
            Me.columnKitCPRMask.DefaultValue = false
            Me.columnKitStrobe.DefaultValue = false
            Me.columnKitDepthGuage.DefaultValue = false
            Me.columnKitTankWP01.DefaultValue = CType(0,Decimal)
            Me.columnKitTankWP02.DefaultValue = CType(0,Decimal)
            Me.columnKitPonyWP.DefaultValue = CType(0,Decimal)
            Me.columnKitDCWP01.DefaultValue = CType(0,Decimal)
            Me.columnKitDCWP02.DefaultValue = CType(0,Decimal)
            Me.columnKitTankSize01.DefaultValue = CType(0,Decimal)
            Me.columnKitTankSize02.DefaultValue = CType(0,Decimal)
            Me.columnKitPonySize.DefaultValue = CType(0,Decimal)
            Me.columnKitDCSize01.DefaultValue = CType(0,Decimal)
            Me.columnKitDCSize02.DefaultValue = CType(0,Decimal)
            Me.columnKitCompass.DefaultValue = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDiveKitRow() As DiveKitRow
            Return CType(Me.NewRow,DiveKitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DiveKitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DiveKitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DiveKitRowChangedEvent) Is Nothing) Then
                RaiseEvent DiveKitRowChanged(Me, New DiveKitRowChangeEvent(CType(e.Row,DiveKitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DiveKitRowChangingEvent) Is Nothing) Then
                RaiseEvent DiveKitRowChanging(Me, New DiveKitRowChangeEvent(CType(e.Row,DiveKitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DiveKitRowDeletedEvent) Is Nothing) Then
                RaiseEvent DiveKitRowDeleted(Me, New DiveKitRowChangeEvent(CType(e.Row,DiveKitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DiveKitRowDeletingEvent) Is Nothing) Then
                RaiseEvent DiveKitRowDeleting(Me, New DiveKitRowChangeEvent(CType(e.Row,DiveKitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDiveKitRow(ByVal row As DiveKitRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PDADiveLogDataSet = New PDADiveLogDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DiveKitDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
