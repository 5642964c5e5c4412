Option Strict Off
Option Explicit On

Partial Public Class A_DiveLogACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiveProfileDataTable
        Inherits Global.System.Data.TypedTableBase(Of DiveProfileRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDiveID = New Global.System.Data.DataColumn("DiveID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveID)
            Me.columnDiveProfileMainSAC = New Global.System.Data.DataColumn("DiveProfileMainSAC", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileMainSAC)
            Me.columnDiveProfilePonySAC = New Global.System.Data.DataColumn("DiveProfilePonySAC", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfilePonySAC)
            Me.columnDiveProfileDC1SAC = New Global.System.Data.DataColumn("DiveProfileDC1SAC", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileDC1SAC)
            Me.columnDiveProfileTypeSingle = New Global.System.Data.DataColumn("DiveProfileTypeSingle", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileTypeSingle)
            Me.columnDiveProfileTypeMulti = New Global.System.Data.DataColumn("DiveProfileTypeMulti", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileTypeMulti)
            Me.columnDiveProfileTablesUsed = New Global.System.Data.DataColumn("DiveProfileTablesUsed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileTablesUsed)
            Me.columnDiveProfileUseLastDiveInfo = New Global.System.Data.DataColumn("DiveProfileUseLastDiveInfo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileUseLastDiveInfo)
            Me.columnDiveProfileLastDivePG = New Global.System.Data.DataColumn("DiveProfileLastDivePG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileLastDivePG)
            Me.columnDiveProfileLastDiveO2 = New Global.System.Data.DataColumn("DiveProfileLastDiveO2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileLastDiveO2)
            Me.columnDiveProfileLastDiveTimeOut = New Global.System.Data.DataColumn("DiveProfileLastDiveTimeOut", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileLastDiveTimeOut)
            Me.columnDiveProfileSI = New Global.System.Data.DataColumn("DiveProfileSI", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileSI)
            Me.columnDiveProfileTI = New Global.System.Data.DataColumn("DiveProfileTI", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileTI)
            Me.columnDiveProfileStartPG = New Global.System.Data.DataColumn("DiveProfileStartPG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileStartPG)
            Me.columnDiveProfileStartO2 = New Global.System.Data.DataColumn("DiveProfileStartO2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileStartO2)
            Me.columnDiveProfileDepth01 = New Global.System.Data.DataColumn("DiveProfileDepth01", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileDepth01)
            Me.columnDiveProfileBottomTime01 = New Global.System.Data.DataColumn("DiveProfileBottomTime01", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileBottomTime01)
            Me.columnDiveProfileEndPG01 = New Global.System.Data.DataColumn("DiveProfileEndPG01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileEndPG01)
            Me.columnDiveProfileEndO201 = New Global.System.Data.DataColumn("DiveProfileEndO201", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileEndO201)
            Me.columnDiveProfileDepth02 = New Global.System.Data.DataColumn("DiveProfileDepth02", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileDepth02)
            Me.columnDiveProfileBottomTime02 = New Global.System.Data.DataColumn("DiveProfileBottomTime02", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileBottomTime02)
            Me.columnDiveProfileEndPG02 = New Global.System.Data.DataColumn("DiveProfileEndPG02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileEndPG02)
            Me.columnDiveProfileEndO202 = New Global.System.Data.DataColumn("DiveProfileEndO202", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileEndO202)
            Me.columnDiveProfileDepth03 = New Global.System.Data.DataColumn("DiveProfileDepth03", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileDepth03)
            Me.columnDiveProfileBottomTime03 = New Global.System.Data.DataColumn("DiveProfileBottomTime03", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileBottomTime03)
            Me.columnDiveProfileEndPG03 = New Global.System.Data.DataColumn("DiveProfileEndPG03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileEndPG03)
            Me.columnDiveProfileEndO203 = New Global.System.Data.DataColumn("DiveProfileEndO203", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileEndO203)
            Me.columnDiveProfileSafetyStop = New Global.System.Data.DataColumn("DiveProfileSafetyStop", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileSafetyStop)
            Me.columnDiveProfileDeco001 = New Global.System.Data.DataColumn("DiveProfileDeco001", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileDeco001)
            Me.columnDiveProfileDeco002 = New Global.System.Data.DataColumn("DiveProfileDeco002", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileDeco002)
            Me.columnDiveProfileDeco003 = New Global.System.Data.DataColumn("DiveProfileDeco003", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileDeco003)
            Me.columnDiveProfileTimeOut = New Global.System.Data.DataColumn("DiveProfileTimeOut", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileTimeOut)
            Me.columnDiveProfileLoadingTypeComputer = New Global.System.Data.DataColumn("DiveProfileLoadingTypeComputer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileLoadingTypeComputer)
            Me.columnDiveProfileLoadingTypeTables = New Global.System.Data.DataColumn("DiveProfileLoadingTypeTables", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileLoadingTypeTables)
            Me.columnDiveProfileH2LoadingValueComputer = New Global.System.Data.DataColumn("DiveProfileH2LoadingValueComputer", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileH2LoadingValueComputer)
            Me.columnDiveProfileO2LoadingValueComputer = New Global.System.Data.DataColumn("DiveProfileO2LoadingValueComputer", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileO2LoadingValueComputer)
            Me.columnDiveProfileH2LoadingValueTables = New Global.System.Data.DataColumn("DiveProfileH2LoadingValueTables", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileH2LoadingValueTables)
            Me.columnDiveProfileO2LoadingValueTables = New Global.System.Data.DataColumn("DiveProfileO2LoadingValueTables", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileO2LoadingValueTables)
            Me.columnDiveProfileTotalDivedHours = New Global.System.Data.DataColumn("DiveProfileTotalDivedHours", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileTotalDivedHours)
            Me.columnDiveProfileTotalDivedMinutes = New Global.System.Data.DataColumn("DiveProfileTotalDivedMinutes", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileTotalDivedMinutes)
            Me.columnMaxDiveDepth01 = New Global.System.Data.DataColumn("MaxDiveDepth01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxDiveDepth01)
            Me.columnMaxDiveDepth02 = New Global.System.Data.DataColumn("MaxDiveDepth02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxDiveDepth02)
            Me.columnMaxDiveDepth03 = New Global.System.Data.DataColumn("MaxDiveDepth03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxDiveDepth03)
            Me.columnDiveProfileText001 = New Global.System.Data.DataColumn("DiveProfileText001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileText001)
            Me.columnDiveProfileText002 = New Global.System.Data.DataColumn("DiveProfileText002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileText002)
            Me.columnDiveProfileNumberSingle001 = New Global.System.Data.DataColumn("DiveProfileNumberSingle001", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileNumberSingle001)
            Me.columnDiveProfileNumberSingle002 = New Global.System.Data.DataColumn("DiveProfileNumberSingle002", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileNumberSingle002)
            Me.columnDiveProfileDate001 = New Global.System.Data.DataColumn("DiveProfileDate001", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileDate001)
            Me.columnDiveProfileDate002 = New Global.System.Data.DataColumn("DiveProfileDate002", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileDate002)
            Me.columnDiveProfileYesNo001 = New Global.System.Data.DataColumn("DiveProfileYesNo001", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileYesNo001)
            Me.columnDiveProfileYesNo002 = New Global.System.Data.DataColumn("DiveProfileYesNo002", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileYesNo002)
            Me.columnDiveProfileMainFO2 = New Global.System.Data.DataColumn("DiveProfileMainFO2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileMainFO2)
            Me.columnDiveProfileMainSP = New Global.System.Data.DataColumn("DiveProfileMainSP", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileMainSP)
            Me.columnDiveProfileMainEP = New Global.System.Data.DataColumn("DiveProfileMainEP", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileMainEP)
            Me.columnDiveProfileMainUP = New Global.System.Data.DataColumn("DiveProfileMainUP", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileMainUP)
            Me.columnDiveProfilePonyFO2 = New Global.System.Data.DataColumn("DiveProfilePonyFO2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfilePonyFO2)
            Me.columnDiveProfilePonySP = New Global.System.Data.DataColumn("DiveProfilePonySP", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfilePonySP)
            Me.columnDiveProfilePonyEP = New Global.System.Data.DataColumn("DiveProfilePonyEP", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfilePonyEP)
            Me.columnDiveProfilePonyUP = New Global.System.Data.DataColumn("DiveProfilePonyUP", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfilePonyUP)
            Me.columnDiveProfileDC1FO2 = New Global.System.Data.DataColumn("DiveProfileDC1FO2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileDC1FO2)
            Me.columnDiveProfileDC1SP = New Global.System.Data.DataColumn("DiveProfileDC1SP", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileDC1SP)
            Me.columnDiveProfileDC1EP = New Global.System.Data.DataColumn("DiveProfileDC1EP", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileDC1EP)
            Me.columnDiveProfileDC1UP = New Global.System.Data.DataColumn("DiveProfileDC1UP", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileDC1UP)
            Me.columnDiveProfileDC2FO2 = New Global.System.Data.DataColumn("DiveProfileDC2FO2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileDC2FO2)
            Me.columnDiveProfileDC2SP = New Global.System.Data.DataColumn("DiveProfileDC2SP", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileDC2SP)
            Me.columnDiveProfileDC2EP = New Global.System.Data.DataColumn("DiveProfileDC2EP", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileDC2EP)
            Me.columnDiveProfileDC2UP = New Global.System.Data.DataColumn("DiveProfileDC2UP", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileDC2UP)
            Me.columnDiveProfileDC2SAC = New Global.System.Data.DataColumn("DiveProfileDC2SAC", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileDC2SAC)
            Me.columnDiveProfileDecoDepth002 = New Global.System.Data.DataColumn("DiveProfileDecoDepth002", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileDecoDepth002)
            Me.columnDiveProfileDecoDepth003 = New Global.System.Data.DataColumn("DiveProfileDecoDepth003", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileDecoDepth003)
            Me.columnDiveNStopLimit1 = New Global.System.Data.DataColumn("DiveNStopLimit1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveNStopLimit1)
            Me.columnDiveNStopLimit2 = New Global.System.Data.DataColumn("DiveNStopLimit2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveNStopLimit2)
            Me.columnDiveNStopLimit3 = New Global.System.Data.DataColumn("DiveNStopLimit3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveNStopLimit3)
            Me.columnDiveWStopLimit1 = New Global.System.Data.DataColumn("DiveWStopLimit1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveWStopLimit1)
            Me.columnDiveWStopLimit2 = New Global.System.Data.DataColumn("DiveWStopLimit2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveWStopLimit2)
            Me.columnDiveWStopLimit3 = New Global.System.Data.DataColumn("DiveWStopLimit3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveWStopLimit3)
            Me.columnDiveProfileNumberInteger001 = New Global.System.Data.DataColumn("DiveProfileNumberInteger001", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileNumberInteger001)
            Me.columnDiveProfileNumberInteger002 = New Global.System.Data.DataColumn("DiveProfileNumberInteger002", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileNumberInteger002)
            Me.columnDiveProfileSafetyStopDepth = New Global.System.Data.DataColumn("DiveProfileSafetyStopDepth", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileSafetyStopDepth)
            Me.columnDiveProfileDecoDepth001 = New Global.System.Data.DataColumn("DiveProfileDecoDepth001", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveProfileDecoDepth001)
            Me.columnDiveRNT1 = New Global.System.Data.DataColumn("DiveRNT1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveRNT1)
            Me.columnDiveRNT2 = New Global.System.Data.DataColumn("DiveRNT2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveRNT2)
            Me.columnDiveRNT3 = New Global.System.Data.DataColumn("DiveRNT3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveRNT3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDiveID}, true))
            Me.columnDiveID.AutoIncrement = true
            Me.columnDiveID.AutoIncrementSeed = 1
            Me.columnDiveID.AllowDBNull = false
            Me.columnDiveID.Unique = true
            Me.columnDiveProfileMainSAC.DefaultValue = CType(0!,Single)
            Me.columnDiveProfilePonySAC.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileDC1SAC.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileTypeSingle.DefaultValue = CType(true,Boolean)
            Me.columnDiveProfileTypeMulti.DefaultValue = CType(false,Boolean)
            Me.columnDiveProfileTablesUsed.DefaultValue = CType("NONE",String)
            Me.columnDiveProfileTablesUsed.MaxLength = 255
            Me.columnDiveProfileUseLastDiveInfo.DefaultValue = CType(true,Boolean)
            Me.columnDiveProfileLastDivePG.DefaultValue = CType("-",String)
            Me.columnDiveProfileLastDivePG.MaxLength = 255
            Me.columnDiveProfileLastDiveO2.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileLastDiveTimeOut.DefaultValue = CDate(columnDiveProfileLastDiveTimeOut_defaultValue)
            Me.columnDiveProfileSI.DefaultValue = CDate(columnDiveProfileSI_defaultValue)
            Me.columnDiveProfileTI.DefaultValue = CDate(columnDiveProfileTI_defaultValue)
            Me.columnDiveProfileStartPG.DefaultValue = CType("-",String)
            Me.columnDiveProfileStartPG.MaxLength = 255
            Me.columnDiveProfileStartO2.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileDepth01.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileBottomTime01.DefaultValue = CDate(columnDiveProfileBottomTime01_defaultValue)
            Me.columnDiveProfileEndPG01.DefaultValue = CType("-",String)
            Me.columnDiveProfileEndPG01.MaxLength = 255
            Me.columnDiveProfileEndO201.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileDepth02.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileBottomTime02.DefaultValue = CDate(columnDiveProfileBottomTime02_defaultValue)
            Me.columnDiveProfileEndPG02.DefaultValue = CType("-",String)
            Me.columnDiveProfileEndPG02.MaxLength = 255
            Me.columnDiveProfileEndO202.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileDepth03.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileBottomTime03.DefaultValue = CDate(columnDiveProfileBottomTime03_defaultValue)
            Me.columnDiveProfileEndPG03.DefaultValue = CType("-",String)
            Me.columnDiveProfileEndPG03.MaxLength = 255
            Me.columnDiveProfileEndO203.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileSafetyStop.DefaultValue = CDate(columnDiveProfileSafetyStop_defaultValue)
            Me.columnDiveProfileDeco001.DefaultValue = CDate(columnDiveProfileDeco001_defaultValue)
            Me.columnDiveProfileDeco002.DefaultValue = CDate(columnDiveProfileDeco002_defaultValue)
            Me.columnDiveProfileDeco003.DefaultValue = CDate(columnDiveProfileDeco003_defaultValue)
            Me.columnDiveProfileTimeOut.DefaultValue = CDate(columnDiveProfileTimeOut_defaultValue)
            Me.columnDiveProfileLoadingTypeComputer.DefaultValue = CType(false,Boolean)
            Me.columnDiveProfileLoadingTypeTables.DefaultValue = CType(false,Boolean)
            Me.columnDiveProfileH2LoadingValueComputer.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileO2LoadingValueComputer.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileH2LoadingValueTables.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileO2LoadingValueTables.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileTotalDivedHours.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileTotalDivedMinutes.DefaultValue = CType(0!,Single)
            Me.columnMaxDiveDepth01.DefaultValue = CType("0",String)
            Me.columnMaxDiveDepth01.MaxLength = 255
            Me.columnMaxDiveDepth02.DefaultValue = CType("0",String)
            Me.columnMaxDiveDepth02.MaxLength = 255
            Me.columnMaxDiveDepth03.DefaultValue = CType("0",String)
            Me.columnMaxDiveDepth03.MaxLength = 255
            Me.columnDiveProfileText001.DefaultValue = CType("0",String)
            Me.columnDiveProfileText001.MaxLength = 255
            Me.columnDiveProfileText002.DefaultValue = CType("0",String)
            Me.columnDiveProfileText002.MaxLength = 255
            Me.columnDiveProfileNumberSingle001.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileNumberSingle002.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileDate001.DefaultValue = CDate(columnDiveProfileDate001_defaultValue)
            Me.columnDiveProfileDate002.DefaultValue = CDate(columnDiveProfileDate002_defaultValue)
            Me.columnDiveProfileYesNo001.DefaultValue = CType(false,Boolean)
            Me.columnDiveProfileYesNo002.DefaultValue = CType(false,Boolean)
            Me.columnDiveProfileMainFO2.DefaultValue = CType(21!,Single)
            Me.columnDiveProfileMainSP.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileMainEP.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileMainUP.DefaultValue = CType(0!,Single)
            Me.columnDiveProfilePonyFO2.DefaultValue = CType(21!,Single)
            Me.columnDiveProfilePonySP.DefaultValue = CType(0!,Single)
            Me.columnDiveProfilePonyEP.DefaultValue = CType(0!,Single)
            Me.columnDiveProfilePonyUP.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileDC1FO2.DefaultValue = CType(21!,Single)
            Me.columnDiveProfileDC1SP.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileDC1EP.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileDC1UP.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileDC2FO2.DefaultValue = CType(21!,Single)
            Me.columnDiveProfileDC2SP.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileDC2EP.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileDC2UP.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileDC2SAC.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileDecoDepth002.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileDecoDepth003.DefaultValue = CType(0!,Single)
            Me.columnDiveNStopLimit1.DefaultValue = CType(0!,Single)
            Me.columnDiveNStopLimit2.DefaultValue = CType(0!,Single)
            Me.columnDiveNStopLimit3.DefaultValue = CType(0!,Single)
            Me.columnDiveWStopLimit1.DefaultValue = CType(0!,Single)
            Me.columnDiveWStopLimit2.DefaultValue = CType(0!,Single)
            Me.columnDiveWStopLimit3.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileNumberInteger001.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileNumberInteger002.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileSafetyStopDepth.DefaultValue = CType(0!,Single)
            Me.columnDiveProfileDecoDepth001.DefaultValue = CType(0!,Single)
            Me.columnDiveRNT1.DefaultValue = CType(0!,Single)
            Me.columnDiveRNT2.DefaultValue = CType(0!,Single)
            Me.columnDiveRNT3.DefaultValue = CType(0!,Single)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDiveProfileRow() As DiveProfileRow
            Return CType(Me.NewRow,DiveProfileRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DiveProfileRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DiveProfileRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DiveProfileRowChangedEvent) Is Nothing) Then
                RaiseEvent DiveProfileRowChanged(Me, New DiveProfileRowChangeEvent(CType(e.Row,DiveProfileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DiveProfileRowChangingEvent) Is Nothing) Then
                RaiseEvent DiveProfileRowChanging(Me, New DiveProfileRowChangeEvent(CType(e.Row,DiveProfileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DiveProfileRowDeletedEvent) Is Nothing) Then
                RaiseEvent DiveProfileRowDeleted(Me, New DiveProfileRowChangeEvent(CType(e.Row,DiveProfileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DiveProfileRowDeletingEvent) Is Nothing) Then
                RaiseEvent DiveProfileRowDeleting(Me, New DiveProfileRowChangeEvent(CType(e.Row,DiveProfileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDiveProfileRow(ByVal row As DiveProfileRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
