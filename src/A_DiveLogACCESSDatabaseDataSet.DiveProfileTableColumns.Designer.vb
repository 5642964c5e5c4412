Option Strict Off
Option Explicit On

Partial Public Class A_DiveLogACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiveProfileDataTable
        Inherits Global.System.Data.TypedTableBase(Of DiveProfileRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDiveID As Global.System.Data.DataColumn
        
        Private columnDiveProfileMainSAC As Global.System.Data.DataColumn
        
        Private columnDiveProfilePonySAC As Global.System.Data.DataColumn
        
        Private columnDiveProfileDC1SAC As Global.System.Data.DataColumn
        
        Private columnDiveProfileTypeSingle As Global.System.Data.DataColumn
        
        Private columnDiveProfileTypeMulti As Global.System.Data.DataColumn
        
        Private columnDiveProfileTablesUsed As Global.System.Data.DataColumn
        
        Private columnDiveProfileUseLastDiveInfo As Global.System.Data.DataColumn
        
        Private columnDiveProfileLastDivePG As Global.System.Data.DataColumn
        
        Private columnDiveProfileLastDiveO2 As Global.System.Data.DataColumn
        
        Private columnDiveProfileLastDiveTimeOut As Global.System.Data.DataColumn
        
        Private columnDiveProfileSI As Global.System.Data.DataColumn
        
        Private columnDiveProfileTI As Global.System.Data.DataColumn
        
        Private columnDiveProfileStartPG As Global.System.Data.DataColumn
        
        Private columnDiveProfileStartO2 As Global.System.Data.DataColumn
        
        Private columnDiveProfileDepth01 As Global.System.Data.DataColumn
        
        Private columnDiveProfileBottomTime01 As Global.System.Data.DataColumn
        
        Private columnDiveProfileEndPG01 As Global.System.Data.DataColumn
        
        Private columnDiveProfileEndO201 As Global.System.Data.DataColumn
        
        Private columnDiveProfileDepth02 As Global.System.Data.DataColumn
        
        Private columnDiveProfileBottomTime02 As Global.System.Data.DataColumn
        
        Private columnDiveProfileEndPG02 As Global.System.Data.DataColumn
        
        Private columnDiveProfileEndO202 As Global.System.Data.DataColumn
        
        Private columnDiveProfileDepth03 As Global.System.Data.DataColumn
        
        Private columnDiveProfileBottomTime03 As Global.System.Data.DataColumn
        
        Private columnDiveProfileEndPG03 As Global.System.Data.DataColumn
        
        Private columnDiveProfileEndO203 As Global.System.Data.DataColumn
        
        Private columnDiveProfileSafetyStop As Global.System.Data.DataColumn
        
        Private columnDiveProfileDeco001 As Global.System.Data.DataColumn
        
        Private columnDiveProfileDeco002 As Global.System.Data.DataColumn
        
        Private columnDiveProfileDeco003 As Global.System.Data.DataColumn
        
        Private columnDiveProfileTimeOut As Global.System.Data.DataColumn
        
        Private columnDiveProfileLoadingTypeComputer As Global.System.Data.DataColumn
        
        Private columnDiveProfileLoadingTypeTables As Global.System.Data.DataColumn
        
        Private columnDiveProfileH2LoadingValueComputer As Global.System.Data.DataColumn
        
        Private columnDiveProfileO2LoadingValueComputer As Global.System.Data.DataColumn
        
        Private columnDiveProfileH2LoadingValueTables As Global.System.Data.DataColumn
        
        Private columnDiveProfileO2LoadingValueTables As Global.System.Data.DataColumn
        
        Private columnDiveProfileTotalDivedHours As Global.System.Data.DataColumn
        
        Private columnDiveProfileTotalDivedMinutes As Global.System.Data.DataColumn
        
        Private columnMaxDiveDepth01 As Global.System.Data.DataColumn
        
        Private columnMaxDiveDepth02 As Global.System.Data.DataColumn
        
        Private columnMaxDiveDepth03 As Global.System.Data.DataColumn
        
        Private columnDiveProfileText001 As Global.System.Data.DataColumn
        
        Private columnDiveProfileText002 As Global.System.Data.DataColumn
        
        Private columnDiveProfileNumberSingle001 As Global.System.Data.DataColumn
        
        Private columnDiveProfileNumberSingle002 As Global.System.Data.DataColumn
        
        Private columnDiveProfileDate001 As Global.System.Data.DataColumn
        
        Private columnDiveProfileDate002 As Global.System.Data.DataColumn
        
        Private columnDiveProfileYesNo001 As Global.System.Data.DataColumn
        
        Private columnDiveProfileYesNo002 As Global.System.Data.DataColumn
        
        Private columnDiveProfileMainFO2 As Global.System.Data.DataColumn
        
        Private columnDiveProfileMainSP As Global.System.Data.DataColumn
        
        Private columnDiveProfileMainEP As Global.System.Data.DataColumn
        
        Private columnDiveProfileMainUP As Global.System.Data.DataColumn
        
        Private columnDiveProfilePonyFO2 As Global.System.Data.DataColumn
        
        Private columnDiveProfilePonySP As Global.System.Data.DataColumn
        
        Private columnDiveProfilePonyEP As Global.System.Data.DataColumn
        
        Private columnDiveProfilePonyUP As Global.System.Data.DataColumn
        
        Private columnDiveProfileDC1FO2 As Global.System.Data.DataColumn
        
        Private columnDiveProfileDC1SP As Global.System.Data.DataColumn
        
        Private columnDiveProfileDC1EP As Global.System.Data.DataColumn
        
        Private columnDiveProfileDC1UP As Global.System.Data.DataColumn
        
        Private columnDiveProfileDC2FO2 As Global.System.Data.DataColumn
        
        Private columnDiveProfileDC2SP As Global.System.Data.DataColumn
        
        Private columnDiveProfileDC2EP As Global.System.Data.DataColumn
        
        Private columnDiveProfileDC2UP As Global.System.Data.DataColumn
        
        Private columnDiveProfileDC2SAC As Global.System.Data.DataColumn
        
        Private columnDiveProfileDecoDepth002 As Global.System.Data.DataColumn
        
        Private columnDiveProfileDecoDepth003 As Global.System.Data.DataColumn
        
        Private columnDiveNStopLimit1 As Global.System.Data.DataColumn
        
        Private columnDiveNStopLimit2 As Global.System.Data.DataColumn
        
        Private columnDiveNStopLimit3 As Global.System.Data.DataColumn
        
        Private columnDiveWStopLimit1 As Global.System.Data.DataColumn
        
        Private columnDiveWStopLimit2 As Global.System.Data.DataColumn
        
        Private columnDiveWStopLimit3 As Global.System.Data.DataColumn
        
        Private columnDiveProfileNumberInteger001 As Global.System.Data.DataColumn
        
        Private columnDiveProfileNumberInteger002 As Global.System.Data.DataColumn
        
        Private columnDiveProfileSafetyStopDepth As Global.System.Data.DataColumn
        
        Private columnDiveProfileDecoDepth001 As Global.System.Data.DataColumn
        
        Private columnDiveRNT1 As Global.System.Data.DataColumn
        
        Private columnDiveRNT2 As Global.System.Data.DataColumn
        
        Private columnDiveRNT3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDiveID = MyBase.Columns("DiveID")
            Me.columnDiveProfileMainSAC = MyBase.Columns("DiveProfileMainSAC")
            Me.columnDiveProfilePonySAC = MyBase.Columns("DiveProfilePonySAC")
            Me.columnDiveProfileDC1SAC = MyBase.Columns("DiveProfileDC1SAC")
            Me.columnDiveProfileTypeSingle = MyBase.Columns("DiveProfileTypeSingle")
            Me.columnDiveProfileTypeMulti = MyBase.Columns("DiveProfileTypeMulti")
            Me.columnDiveProfileTablesUsed = MyBase.Columns("DiveProfileTablesUsed")
            Me.columnDiveProfileUseLastDiveInfo = MyBase.Columns("DiveProfileUseLastDiveInfo")
            Me.columnDiveProfileLastDivePG = MyBase.Columns("DiveProfileLastDivePG")
            Me.columnDiveProfileLastDiveO2 = MyBase.Columns("DiveProfileLastDiveO2")
            Me.columnDiveProfileLastDiveTimeOut = MyBase.Columns("DiveProfileLastDiveTimeOut")
            Me.columnDiveProfileSI = MyBase.Columns("DiveProfileSI")
            Me.columnDiveProfileTI = MyBase.Columns("DiveProfileTI")
            Me.columnDiveProfileStartPG = MyBase.Columns("DiveProfileStartPG")
            Me.columnDiveProfileStartO2 = MyBase.Columns("DiveProfileStartO2")
            Me.columnDiveProfileDepth01 = MyBase.Columns("DiveProfileDepth01")
            Me.columnDiveProfileBottomTime01 = MyBase.Columns("DiveProfileBottomTime01")
            Me.columnDiveProfileEndPG01 = MyBase.Columns("DiveProfileEndPG01")
            Me.columnDiveProfileEndO201 = MyBase.Columns("DiveProfileEndO201")
            Me.columnDiveProfileDepth02 = MyBase.Columns("DiveProfileDepth02")
            Me.columnDiveProfileBottomTime02 = MyBase.Columns("DiveProfileBottomTime02")
            Me.columnDiveProfileEndPG02 = MyBase.Columns("DiveProfileEndPG02")
            Me.columnDiveProfileEndO202 = MyBase.Columns("DiveProfileEndO202")
            Me.columnDiveProfileDepth03 = MyBase.Columns("DiveProfileDepth03")
            Me.columnDiveProfileBottomTime03 = MyBase.Columns("DiveProfileBottomTime03")
            Me.columnDiveProfileEndPG03 = MyBase.Columns("DiveProfileEndPG03")
            Me.columnDiveProfileEndO203 = MyBase.Columns("DiveProfileEndO203")
            Me.columnDiveProfileSafetyStop = MyBase.Columns("DiveProfileSafetyStop")
            Me.columnDiveProfileDeco001 = MyBase.Columns("DiveProfileDeco001")
            Me.columnDiveProfileDeco002 = MyBase.Columns("DiveProfileDeco002")
            Me.columnDiveProfileDeco003 = MyBase.Columns("DiveProfileDeco003")
            Me.columnDiveProfileTimeOut = MyBase.Columns("DiveProfileTimeOut")
            Me.columnDiveProfileLoadingTypeComputer = MyBase.Columns("DiveProfileLoadingTypeComputer")
            Me.columnDiveProfileLoadingTypeTables = MyBase.Columns("DiveProfileLoadingTypeTables")
            Me.columnDiveProfileH2LoadingValueComputer = MyBase.Columns("DiveProfileH2LoadingValueComputer")
            Me.columnDiveProfileO2LoadingValueComputer = MyBase.Columns("DiveProfileO2LoadingValueComputer")
            Me.columnDiveProfileH2LoadingValueTables = MyBase.Columns("DiveProfileH2LoadingValueTables")
            Me.columnDiveProfileO2LoadingValueTables = MyBase.Columns("DiveProfileO2LoadingValueTables")
            Me.columnDiveProfileTotalDivedHours = MyBase.Columns("DiveProfileTotalDivedHours")
            Me.columnDiveProfileTotalDivedMinutes = MyBase.Columns("DiveProfileTotalDivedMinutes")
            Me.columnMaxDiveDepth01 = MyBase.Columns("MaxDiveDepth01")
            Me.columnMaxDiveDepth02 = MyBase.Columns("MaxDiveDepth02")
            Me.columnMaxDiveDepth03 = MyBase.Columns("MaxDiveDepth03")
            Me.columnDiveProfileText001 = MyBase.Columns("DiveProfileText001")
            Me.columnDiveProfileText002 = MyBase.Columns("DiveProfileText002")
            Me.columnDiveProfileNumberSingle001 = MyBase.Columns("DiveProfileNumberSingle001")
            Me.columnDiveProfileNumberSingle002 = MyBase.Columns("DiveProfileNumberSingle002")
            Me.columnDiveProfileDate001 = MyBase.Columns("DiveProfileDate001")
            Me.columnDiveProfileDate002 = MyBase.Columns("DiveProfileDate002")
            Me.columnDiveProfileYesNo001 = MyBase.Columns("DiveProfileYesNo001")
            Me.columnDiveProfileYesNo002 = MyBase.Columns("DiveProfileYesNo002")
            Me.columnDiveProfileMainFO2 = MyBase.Columns("DiveProfileMainFO2")
            Me.columnDiveProfileMainSP = MyBase.Columns("DiveProfileMainSP")
            Me.columnDiveProfileMainEP = MyBase.Columns("DiveProfileMainEP")
            Me.columnDiveProfileMainUP = MyBase.Columns("DiveProfileMainUP")
            Me.columnDiveProfilePonyFO2 = MyBase.Columns("DiveProfilePonyFO2")
            Me.columnDiveProfilePonySP = MyBase.Columns("DiveProfilePonySP")
            Me.columnDiveProfilePonyEP = MyBase.Columns("DiveProfilePonyEP")
            Me.columnDiveProfilePonyUP = MyBase.Columns("DiveProfilePonyUP")
            Me.columnDiveProfileDC1FO2 = MyBase.Columns("DiveProfileDC1FO2")
            Me.columnDiveProfileDC1SP = MyBase.Columns("DiveProfileDC1SP")
            Me.columnDiveProfileDC1EP = MyBase.Columns("DiveProfileDC1EP")
            Me.columnDiveProfileDC1UP = MyBase.Columns("DiveProfileDC1UP")
            Me.columnDiveProfileDC2FO2 = MyBase.Columns("DiveProfileDC2FO2")
            Me.columnDiveProfileDC2SP = MyBase.Columns("DiveProfileDC2SP")
            Me.columnDiveProfileDC2EP = MyBase.Columns("DiveProfileDC2EP")
            Me.columnDiveProfileDC2UP = MyBase.Columns("DiveProfileDC2UP")
            Me.columnDiveProfileDC2SAC = MyBase.Columns("DiveProfileDC2SAC")
            Me.columnDiveProfileDecoDepth002 = MyBase.Columns("DiveProfileDecoDepth002")
            Me.columnDiveProfileDecoDepth003 = MyBase.Columns("DiveProfileDecoDepth003")
            Me.columnDiveNStopLimit1 = MyBase.Columns("DiveNStopLimit1")
            Me.columnDiveNStopLimit2 = MyBase.Columns("DiveNStopLimit2")
            Me.columnDiveNStopLimit3 = MyBase.Columns("DiveNStopLimit3")
            Me.columnDiveWStopLimit1 = MyBase.Columns("DiveWStopLimit1")
            Me.columnDiveWStopLimit2 = MyBase.Columns("DiveWStopLimit2")
            Me.columnDiveWStopLimit3 = MyBase.Columns("DiveWStopLimit3")
            Me.columnDiveProfileNumberInteger001 = MyBase.Columns("DiveProfileNumberInteger001")
            Me.columnDiveProfileNumberInteger002 = MyBase.Columns("DiveProfileNumberInteger002")
            Me.columnDiveProfileSafetyStopDepth = MyBase.Columns("DiveProfileSafetyStopDepth")
            Me.columnDiveProfileDecoDepth001 = MyBase.Columns("DiveProfileDecoDepth001")
            Me.columnDiveRNT1 = MyBase.Columns("DiveRNT1")
            Me.columnDiveRNT2 = MyBase.Columns("DiveRNT2")
            Me.columnDiveRNT3 = MyBase.Columns("DiveRNT3")
        End Sub
        
    End Class
    
End Class
