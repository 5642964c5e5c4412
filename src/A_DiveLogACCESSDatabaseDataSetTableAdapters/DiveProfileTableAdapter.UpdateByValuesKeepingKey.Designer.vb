Namespace A_DiveLogACCESSDatabaseDataSetTableAdapters
    
    Partial Public Class DiveProfileTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update( _
                    ByVal ID As Global.System.Nullable(Of Integer),  _
                    ByVal DiveProfileMainSAC As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfilePonySAC As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileDC1SAC As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileTypeSingle As Boolean,  _
                    ByVal DiveProfileTypeMulti As Boolean,  _
                    ByVal DiveProfileTablesUsed As String,  _
                    ByVal DiveProfileUseLastDiveInfo As Boolean,  _
                    ByVal DiveProfileLastDivePG As String,  _
                    ByVal DiveProfileLastDiveO2 As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileLastDiveTimeOut As Global.System.Nullable(Of Date),  _
                    ByVal DiveProfileSI As Global.System.Nullable(Of Date),  _
                    ByVal DiveProfileTI As Global.System.Nullable(Of Date),  _
                    ByVal DiveProfileStartPG As String,  _
                    ByVal DiveProfileStartO2 As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileDepth01 As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileBottomTime01 As Global.System.Nullable(Of Date),  _
                    ByVal DiveProfileEndPG01 As String,  _
                    ByVal DiveProfileEndO201 As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileDepth02 As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileBottomTime02 As Global.System.Nullable(Of Date),  _
                    ByVal DiveProfileEndPG02 As String,  _
                    ByVal DiveProfileEndO202 As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileDepth03 As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileBottomTime03 As Global.System.Nullable(Of Date),  _
                    ByVal DiveProfileEndPG03 As String,  _
                    ByVal DiveProfileEndO203 As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileSafetyStop As Global.System.Nullable(Of Date),  _
                    ByVal DiveProfileDeco001 As Global.System.Nullable(Of Date),  _
                    ByVal DiveProfileDeco002 As Global.System.Nullable(Of Date),  _
                    ByVal DiveProfileDeco003 As Global.System.Nullable(Of Date),  _
                    ByVal DiveProfileTimeOut As Global.System.Nullable(Of Date),  _
                    ByVal DiveProfileLoadingTypeComputer As Boolean,  _
                    ByVal DiveProfileLoadingTypeTables As Boolean,  _
                    ByVal DiveProfileH2LoadingValueComputer As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileO2LoadingValueComputer As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileH2LoadingValueTables As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileO2LoadingValueTables As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileTotalDivedHours As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileTotalDivedMinutes As Global.System.Nullable(Of Single),  _
                    ByVal MaxDiveDepth01 As String,  _
                    ByVal MaxDiveDepth02 As String,  _
                    ByVal MaxDiveDepth03 As String,  _
                    ByVal DiveProfileText001 As String,  _
                    ByVal DiveProfileText002 As String,  _
                    ByVal DiveProfileNumberSingle001 As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileNumberSingle002 As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileDate001 As Global.System.Nullable(Of Date),  _
                    ByVal DiveProfileDate002 As Global.System.Nullable(Of Date),  _
                    ByVal DiveProfileYesNo001 As Boolean,  _
                    ByVal DiveProfileYesNo002 As Boolean,  _
                    ByVal DiveNStopLimit1 As Global.System.Nullable(Of Single),  _
                    ByVal DiveNStopLimit2 As Global.System.Nullable(Of Single),  _
                    ByVal DiveNStopLimit3 As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileDC1EP As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileDC1FO2 As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileDC1SP As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileDC1UP As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileDC2EP As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileDC2FO2 As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileDC2SAC As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileDC2SP As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileDC2UP As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileDecoDepth002 As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileDecoDepth003 As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileMainEP As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileMainFO2 As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileMainSP As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileMainUP As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileNumberInteger001 As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileNumberInteger002 As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfilePonyEP As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfilePonyFO2 As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfilePonySP As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfilePonyUP As Global.System.Nullable(Of Single),  _
                    ByVal DiveWStopLimit1 As Global.System.Nullable(Of Single),  _
                    ByVal DiveWStopLimit2 As Global.System.Nullable(Of Single),  _
                    ByVal DiveWStopLimit3 As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileDecoDepth001 As Global.System.Nullable(Of Single),  _
                    ByVal DiveProfileSafetyStopDepth As Global.System.Nullable(Of Single),  _
                    ByVal DiveRNT1 As Global.System.Nullable(Of Single),  _
                    ByVal DiveRNT2 As Global.System.Nullable(Of Single),  _
                    ByVal DiveRNT3 As Global.System.Nullable(Of Single),  _
                    ByVal Original_ID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveProfileMainSAC As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfilePonySAC As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileDC1SAC As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileTypeSingle As Boolean,  _
                    ByVal Original_DiveProfileTypeMulti As Boolean,  _
                    ByVal Original_DiveProfileTablesUsed As String,  _
                    ByVal Original_DiveProfileUseLastDiveInfo As Boolean,  _
                    ByVal Original_DiveProfileLastDivePG As String,  _
                    ByVal Original_DiveProfileLastDiveO2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileLastDiveTimeOut As Global.System.Nullable(Of Date),  _
                    ByVal Original_DiveProfileSI As Global.System.Nullable(Of Date),  _
                    ByVal Original_DiveProfileTI As Global.System.Nullable(Of Date),  _
                    ByVal Original_DiveProfileStartPG As String,  _
                    ByVal Original_DiveProfileStartO2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileDepth01 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileBottomTime01 As Global.System.Nullable(Of Date),  _
                    ByVal Original_DiveProfileEndPG01 As String,  _
                    ByVal Original_DiveProfileEndO201 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileDepth02 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileBottomTime02 As Global.System.Nullable(Of Date),  _
                    ByVal Original_DiveProfileEndPG02 As String,  _
                    ByVal Original_DiveProfileEndO202 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileDepth03 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileBottomTime03 As Global.System.Nullable(Of Date),  _
                    ByVal Original_DiveProfileEndPG03 As String,  _
                    ByVal Original_DiveProfileEndO203 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileSafetyStop As Global.System.Nullable(Of Date),  _
                    ByVal Original_DiveProfileDeco001 As Global.System.Nullable(Of Date),  _
                    ByVal Original_DiveProfileDeco002 As Global.System.Nullable(Of Date),  _
                    ByVal Original_DiveProfileDeco003 As Global.System.Nullable(Of Date),  _
                    ByVal Original_DiveProfileTimeOut As Global.System.Nullable(Of Date),  _
                    ByVal Original_DiveProfileLoadingTypeComputer As Boolean,  _
                    ByVal Original_DiveProfileLoadingTypeTables As Boolean,  _
                    ByVal Original_DiveProfileH2LoadingValueComputer As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileO2LoadingValueComputer As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileH2LoadingValueTables As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileO2LoadingValueTables As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileTotalDivedHours As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileTotalDivedMinutes As Global.System.Nullable(Of Single),  _
                    ByVal Original_MaxDiveDepth01 As String,  _
                    ByVal Original_MaxDiveDepth02 As String,  _
                    ByVal Original_MaxDiveDepth03 As String,  _
                    ByVal Original_DiveProfileText001 As String,  _
                    ByVal Original_DiveProfileText002 As String,  _
                    ByVal Original_DiveProfileNumberSingle001 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileNumberSingle002 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileDate001 As Global.System.Nullable(Of Date),  _
                    ByVal Original_DiveProfileDate002 As Global.System.Nullable(Of Date),  _
                    ByVal Original_DiveProfileYesNo001 As Boolean,  _
                    ByVal Original_DiveProfileYesNo002 As Boolean,  _
                    ByVal Original_DiveNStopLimit1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveNStopLimit2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveNStopLimit3 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileDC1EP As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileDC1FO2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileDC1SP As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileDC1UP As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileDC2EP As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileDC2FO2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileDC2SAC As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileDC2SP As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileDC2UP As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileDecoDepth002 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileDecoDepth003 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileMainEP As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileMainFO2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileMainSP As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileMainUP As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileNumberInteger001 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileNumberInteger002 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfilePonyEP As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfilePonyFO2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfilePonySP As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfilePonyUP As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveWStopLimit1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveWStopLimit2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveWStopLimit3 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileDecoDepth001 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveProfileSafetyStopDepth As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveRNT1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveRNT2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveRNT3 As Global.System.Nullable(Of Single)) As Integer
            Return Me.Update(ID, Original_DiveID, DiveProfileMainSAC, DiveProfilePonySAC, DiveProfileDC1SAC, DiveProfileTypeSingle, DiveProfileTypeMulti, DiveProfileTablesUsed, DiveProfileUseLastDiveInfo, DiveProfileLastDivePG, DiveProfileLastDiveO2, DiveProfileLastDiveTimeOut, DiveProfileSI, DiveProfileTI, DiveProfileStartPG, DiveProfileStartO2, DiveProfileDepth01, DiveProfileBottomTime01, DiveProfileEndPG01, DiveProfileEndO201, DiveProfileDepth02, DiveProfileBottomTime02, DiveProfileEndPG02, DiveProfileEndO202, DiveProfileDepth03, DiveProfileBottomTime03, DiveProfileEndPG03, DiveProfileEndO203, DiveProfileSafetyStop, DiveProfileDeco001, DiveProfileDeco002, DiveProfileDeco003, DiveProfileTimeOut, DiveProfileLoadingTypeComputer, DiveProfileLoadingTypeTables, DiveProfileH2LoadingValueComputer, DiveProfileO2LoadingValueComputer, DiveProfileH2LoadingValueTables, DiveProfileO2LoadingValueTables, DiveProfileTotalDivedHours, DiveProfileTotalDivedMinutes, MaxDiveDepth01, MaxDiveDepth02, MaxDiveDepth03, DiveProfileText001, DiveProfileText002, DiveProfileNumberSingle001, DiveProfileNumberSingle002, DiveProfileDate001, DiveProfileDate002, DiveProfileYesNo001, DiveProfileYesNo002, DiveNStopLimit1, DiveNStopLimit2, DiveNStopLimit3, DiveProfileDC1EP, DiveProfileDC1FO2, DiveProfileDC1SP, DiveProfileDC1UP, DiveProfileDC2EP, DiveProfileDC2FO2, DiveProfileDC2SAC, DiveProfileDC2SP, DiveProfileDC2UP, DiveProfileDecoDepth002, DiveProfileDecoDepth003, DiveProfileMainEP, DiveProfileMainFO2, DiveProfileMainSP, DiveProfileMainUP, DiveProfileNumberInteger001, DiveProfileNumberInteger002, DiveProfilePonyEP, DiveProfilePonyFO2, DiveProfilePonySP, DiveProfilePonyUP, DiveWStopLimit1, DiveWStopLimit2, DiveWStopLimit3, DiveProfileDecoDepth001, DiveProfileSafetyStopDepth, DiveRNT1, DiveRNT2, DiveRNT3, Original_ID, Original_DiveID, Original_DiveProfileMainSAC, Original_DiveProfilePonySAC, Original_DiveProfileDC1SAC, Original_DiveProfileTypeSingle, Original_DiveProfileTypeMulti, Original_DiveProfileTablesUsed, Original_DiveProfileUseLastDiveInfo, Original_DiveProfileLastDivePG, Original_DiveProfileLastDiveO2, Original_DiveProfileLastDiveTimeOut, Original_DiveProfileSI, Original_DiveProfileTI, Original_DiveProfileStartPG, Original_DiveProfileStartO2, Original_DiveProfileDepth01, Original_DiveProfileBottomTime01, Original_DiveProfileEndPG01, Original_DiveProfileEndO201, Original_DiveProfileDepth02, Original_DiveProfileBottomTime02, Original_DiveProfileEndPG02, Original_DiveProfileEndO202, Original_DiveProfileDepth03, Original_DiveProfileBottomTime03, Original_DiveProfileEndPG03, Original_DiveProfileEndO203, Original_DiveProfileSafetyStop, Original_DiveProfileDeco001, Original_DiveProfileDeco002, Original_DiveProfileDeco003, Original_DiveProfileTimeOut, Original_DiveProfileLoadingTypeComputer, Original_DiveProfileLoadingTypeTables, Original_DiveProfileH2LoadingValueComputer, Original_DiveProfileO2LoadingValueComputer, Original_DiveProfileH2LoadingValueTables, Original_DiveProfileO2LoadingValueTables, Original_DiveProfileTotalDivedHours, Original_DiveProfileTotalDivedMinutes, Original_MaxDiveDepth01, Original_MaxDiveDepth02, Original_MaxDiveDepth03, Original_DiveProfileText001, Original_DiveProfileText002, Original_DiveProfileNumberSingle001, Original_DiveProfileNumberSingle002, Original_DiveProfileDate001, Original_DiveProfileDate002, Original_DiveProfileYesNo001, Original_DiveProfileYesNo002, Original_DiveNStopLimit1, Original_DiveNStopLimit2, Original_DiveNStopLimit3, Original_DiveProfileDC1EP, Original_DiveProfileDC1FO2, Original_DiveProfileDC1SP, Original_DiveProfileDC1UP, Original_DiveProfileDC2EP, Original_DiveProfileDC2FO2, Original_DiveProfileDC2SAC, Original_DiveProfileDC2SP, Original_DiveProfileDC2UP, Original_DiveProfileDecoDepth002, Original_DiveProfileDecoDepth003, Original_DiveProfileMainEP, Original_DiveProfileMainFO2, Original_DiveProfileMainSP, Original_DiveProfileMainUP, Original_DiveProfileNumberInteger001, Original_DiveProfileNumberInteger002, Original_DiveProfilePonyEP, Original_DiveProfilePonyFO2, Original_DiveProfilePonySP, Original_DiveProfilePonyUP, Original_DiveWStopLimit1, Original_DiveWStopLimit2, Original_DiveWStopLimit3, Original_DiveProfileDecoDepth001, Original_DiveProfileSafetyStopDepth, Original_DiveRNT1, Original_DiveRNT2, Original_DiveRNT3)
        End Function
        
    End Class
    
End Namespace
