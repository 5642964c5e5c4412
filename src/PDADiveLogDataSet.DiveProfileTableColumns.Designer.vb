Option Strict Off
Option Explicit On

Partial Public Class PDADiveLogDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiveProfileDataTable
        Inherits Global.System.Data.TypedTableBase(Of DiveProfileRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDiveID As Global.System.Data.DataColumn
        
        Private columnProfileMainFO2 As Global.System.Data.DataColumn
        
        Private columnProfileMainSP As Global.System.Data.DataColumn
        
        Private columnProfileMainEP As Global.System.Data.DataColumn
        
        Private columnProfileMainUP As Global.System.Data.DataColumn
        
        Private columnProfileMainSAC As Global.System.Data.DataColumn
        
        Private columnProfilePonyFO2 As Global.System.Data.DataColumn
        
        Private columnProfilePonySP As Global.System.Data.DataColumn
        
        Private columnProfilePonyEP As Global.System.Data.DataColumn
        
        Private columnProfilePonyUP As Global.System.Data.DataColumn
        
        Private columnProfilePonySAC As Global.System.Data.DataColumn
        
        Private columnProfileDC1FO2 As Global.System.Data.DataColumn
        
        Private columnProfileDC1SP As Global.System.Data.DataColumn
        
        Private columnProfileDC1EP As Global.System.Data.DataColumn
        
        Private columnProfileDC1UP As Global.System.Data.DataColumn
        
        Private columnProfileDC1SAC As Global.System.Data.DataColumn
        
        Private columnProfileDC2FO2 As Global.System.Data.DataColumn
        
        Private columnProfileDC2SP As Global.System.Data.DataColumn
        
        Private columnProfileDC2EP As Global.System.Data.DataColumn
        
        Private columnProfileDC2UP As Global.System.Data.DataColumn
        
        Private columnProfileDC2SAC As Global.System.Data.DataColumn
        
        Private columnProfileTypeSingle As Global.System.Data.DataColumn
        
        Private columnProfileTypeMulti As Global.System.Data.DataColumn
        
        Private columnProfileTablesUsed As Global.System.Data.DataColumn
        
        Private columnProfileUseLastDiveInfo As Global.System.Data.DataColumn
        
        Private columnProfileLastPG As Global.System.Data.DataColumn
        
        Private columnProfileLastO2 As Global.System.Data.DataColumn
        
        Private columnProfileLastTimeOut As Global.System.Data.DataColumn
        
        Private columnProfileSI As Global.System.Data.DataColumn
        
        Private columnProfileTI As Global.System.Data.DataColumn
        
        Private columnProfileStartPG As Global.System.Data.DataColumn
        
        Private columnProfileStartO2 As Global.System.Data.DataColumn
        
        Private columnProfileDepth01 As Global.System.Data.DataColumn
        
        Private columnProfileBottomTime01 As Global.System.Data.DataColumn
        
        Private columnProfileEndPG01 As Global.System.Data.DataColumn
        
        Private columnProfileEndO201 As Global.System.Data.DataColumn
        
        Private columnProfileDepth02 As Global.System.Data.DataColumn
        
        Private columnProfileBottomTime02 As Global.System.Data.DataColumn
        
        Private columnProfileEndPG02 As Global.System.Data.DataColumn
        
        Private columnProfileEndO202 As Global.System.Data.DataColumn
        
        Private columnProfileDepth03 As Global.System.Data.DataColumn
        
        Private columnProfileBottomTime03 As Global.System.Data.DataColumn
        
        Private columnProfileEndPG03 As Global.System.Data.DataColumn
        
        Private columnProfileEndO203 As Global.System.Data.DataColumn
        
        Private columnProfileSafetyStop As Global.System.Data.DataColumn
        
        Private columnProfileTimeOut As Global.System.Data.DataColumn
        
        Private columnProfileLoadingComputer As Global.System.Data.DataColumn
        
        Private columnProfileLoadingTables As Global.System.Data.DataColumn
        
        Private columnProfileH2ValueComputer As Global.System.Data.DataColumn
        
        Private columnProfileO2ValueComputer As Global.System.Data.DataColumn
        
        Private columnProfileH2ValueTables As Global.System.Data.DataColumn
        
        Private columnProfileO2ValueTables As Global.System.Data.DataColumn
        
        Private columnProfileTotalHours As Global.System.Data.DataColumn
        
        Private columnProfileTotalMinutes As Global.System.Data.DataColumn
        
        Private columnProfileNStopLimit01 As Global.System.Data.DataColumn
        
        Private columnProfileNStopLimit02 As Global.System.Data.DataColumn
        
        Private columnProfileNStopLimit03 As Global.System.Data.DataColumn
        
        Private columnProfileWStopLimit01 As Global.System.Data.DataColumn
        
        Private columnProfileWStopLimit02 As Global.System.Data.DataColumn
        
        Private columnProfileWStopLimit03 As Global.System.Data.DataColumn
        
        Private columnProfileRNT01 As Global.System.Data.DataColumn
        
        Private columnProfileRNT02 As Global.System.Data.DataColumn
        
        Private columnProfileRNT03 As Global.System.Data.DataColumn
        
        Private columnProfileMaxDepth01 As Global.System.Data.DataColumn
        
        Private columnProfileMaxDepth02 As Global.System.Data.DataColumn
        
        Private columnProfileMaxDepth03 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveProfileRowChanged As DiveProfileRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveProfileRowDeleting As DiveProfileRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveProfileRowDeleted As DiveProfileRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDiveProfileRow(ByVal row As DiveProfileRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDiveProfileRow( _
                    ByVal parentDiveSiteRowByFK_DiveSite_DiveProfile As DiveSiteRow,  _
                    ByVal ProfileMainFO2 As Decimal,  _
                    ByVal ProfileMainSP As Decimal,  _
                    ByVal ProfileMainEP As Decimal,  _
                    ByVal ProfileMainUP As Decimal,  _
                    ByVal ProfileMainSAC As Decimal,  _
                    ByVal ProfilePonyFO2 As Decimal,  _
                    ByVal ProfilePonySP As Decimal,  _
                    ByVal ProfilePonyEP As Decimal,  _
                    ByVal ProfilePonyUP As Decimal,  _
                    ByVal ProfilePonySAC As Decimal,  _
                    ByVal ProfileDC1FO2 As Decimal,  _
                    ByVal ProfileDC1SP As Decimal,  _
                    ByVal ProfileDC1EP As Decimal,  _
                    ByVal ProfileDC1UP As Decimal,  _
                    ByVal ProfileDC1SAC As Decimal,  _
                    ByVal ProfileDC2FO2 As Decimal,  _
                    ByVal ProfileDC2SP As Decimal,  _
                    ByVal ProfileDC2EP As Decimal,  _
                    ByVal ProfileDC2UP As Decimal,  _
                    ByVal ProfileDC2SAC As Decimal,  _
                    ByVal ProfileTypeSingle As Boolean,  _
                    ByVal ProfileTypeMulti As Boolean,  _
                    ByVal ProfileTablesUsed As String,  _
                    ByVal ProfileUseLastDiveInfo As Boolean,  _
                    ByVal ProfileLastPG As String,  _
                    ByVal ProfileLastO2 As Decimal,  _
                    ByVal ProfileLastTimeOut As Date,  _
                    ByVal ProfileSI As Date,  _
                    ByVal ProfileTI As Date,  _
                    ByVal ProfileStartPG As String,  _
                    ByVal ProfileStartO2 As Decimal,  _
                    ByVal ProfileDepth01 As Decimal,  _
                    ByVal ProfileBottomTime01 As Date,  _
                    ByVal ProfileEndPG01 As String,  _
                    ByVal ProfileEndO201 As Decimal,  _
                    ByVal ProfileDepth02 As Decimal,  _
                    ByVal ProfileBottomTime02 As Date,  _
                    ByVal ProfileEndPG02 As String,  _
                    ByVal ProfileEndO202 As Decimal,  _
                    ByVal ProfileDepth03 As Decimal,  _
                    ByVal ProfileBottomTime03 As Date,  _
                    ByVal ProfileEndPG03 As String,  _
                    ByVal ProfileEndO203 As Decimal,  _
                    ByVal ProfileSafetyStop As Date,  _
                    ByVal ProfileTimeOut As Date,  _
                    ByVal ProfileLoadingComputer As Boolean,  _
                    ByVal ProfileLoadingTables As Boolean,  _
                    ByVal ProfileH2ValueComputer As Decimal,  _
                    ByVal ProfileO2ValueComputer As Decimal,  _
                    ByVal ProfileH2ValueTables As Decimal,  _
                    ByVal ProfileO2ValueTables As Decimal,  _
                    ByVal ProfileTotalHours As Decimal,  _
                    ByVal ProfileTotalMinutes As Decimal,  _
                    ByVal ProfileNStopLimit01 As Decimal,  _
                    ByVal ProfileNStopLimit02 As Decimal,  _
                    ByVal ProfileNStopLimit03 As Decimal,  _
                    ByVal ProfileWStopLimit01 As Decimal,  _
                    ByVal ProfileWStopLimit02 As Decimal,  _
                    ByVal ProfileWStopLimit03 As Decimal,  _
                    ByVal ProfileRNT01 As Decimal,  _
                    ByVal ProfileRNT02 As Decimal,  _
                    ByVal ProfileRNT03 As Decimal,  _
                    ByVal ProfileMaxDepth01 As String,  _
                    ByVal ProfileMaxDepth02 As String,  _
                    ByVal ProfileMaxDepth03 As String) As DiveProfileRow
            Dim rowDiveProfileRow As DiveProfileRow = CType(Me.NewRow,DiveProfileRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, ProfileMainFO2, ProfileMainSP, ProfileMainEP, ProfileMainUP, ProfileMainSAC, ProfilePonyFO2, ProfilePonySP, ProfilePonyEP, ProfilePonyUP, ProfilePonySAC, ProfileDC1FO2, ProfileDC1SP, ProfileDC1EP, ProfileDC1UP, ProfileDC1SAC, ProfileDC2FO2, ProfileDC2SP, ProfileDC2EP, ProfileDC2UP, ProfileDC2SAC, ProfileTypeSingle, ProfileTypeMulti, ProfileTablesUsed, ProfileUseLastDiveInfo, ProfileLastPG, ProfileLastO2, ProfileLastTimeOut, ProfileSI, ProfileTI, ProfileStartPG, ProfileStartO2, ProfileDepth01, ProfileBottomTime01, ProfileEndPG01, ProfileEndO201, ProfileDepth02, ProfileBottomTime02, ProfileEndPG02, ProfileEndO202, ProfileDepth03, ProfileBottomTime03, ProfileEndPG03, ProfileEndO203, ProfileSafetyStop, ProfileTimeOut, ProfileLoadingComputer, ProfileLoadingTables, ProfileH2ValueComputer, ProfileO2ValueComputer, ProfileH2ValueTables, ProfileO2ValueTables, ProfileTotalHours, ProfileTotalMinutes, ProfileNStopLimit01, ProfileNStopLimit02, ProfileNStopLimit03, ProfileWStopLimit01, ProfileWStopLimit02, ProfileWStopLimit03, ProfileRNT01, ProfileRNT02, ProfileRNT03, ProfileMaxDepth01, ProfileMaxDepth02, ProfileMaxDepth03}
            If (Not (parentDiveSiteRowByFK_DiveSite_DiveProfile) Is Nothing) Then
                columnValuesArray(0) = parentDiveSiteRowByFK_DiveSite_DiveProfile(0)
            End If
            rowDiveProfileRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDiveProfileRow)
            Return rowDiveProfileRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDiveID(ByVal DiveID As Decimal) As DiveProfileRow
            Return CType(Me.Rows.Find(New Object() {DiveID}),DiveProfileRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DiveProfileDataTable = CType(MyBase.Clone,DiveProfileDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DiveProfileDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = Me.Columns("ID")
            Me.columnDiveID = Me.Columns("DiveID")
            Me.columnProfileMainFO2 = Me.Columns("ProfileMainFO2")
            Me.columnProfileMainSP = Me.Columns("ProfileMainSP")
            Me.columnProfileMainEP = Me.Columns("ProfileMainEP")
            Me.columnProfileMainUP = Me.Columns("ProfileMainUP")
            Me.columnProfileMainSAC = Me.Columns("ProfileMainSAC")
            Me.columnProfilePonyFO2 = Me.Columns("ProfilePonyFO2")
            Me.columnProfilePonySP = Me.Columns("ProfilePonySP")
            Me.columnProfilePonyEP = Me.Columns("ProfilePonyEP")
            Me.columnProfilePonyUP = Me.Columns("ProfilePonyUP")
            Me.columnProfilePonySAC = Me.Columns("ProfilePonySAC")
            Me.columnProfileDC1FO2 = Me.Columns("ProfileDC1FO2")
            Me.columnProfileDC1SP = Me.Columns("ProfileDC1SP")
            Me.columnProfileDC1EP = Me.Columns("ProfileDC1EP")
            Me.columnProfileDC1UP = Me.Columns("ProfileDC1UP")
            Me.columnProfileDC1SAC = Me.Columns("ProfileDC1SAC")
            Me.columnProfileDC2FO2 = Me.Columns("ProfileDC2FO2")
            Me.columnProfileDC2SP = Me.Columns("ProfileDC2SP")
            Me.columnProfileDC2EP = Me.Columns("ProfileDC2EP")
            Me.columnProfileDC2UP = Me.Columns("ProfileDC2UP")
            Me.columnProfileDC2SAC = Me.Columns("ProfileDC2SAC")
            Me.columnProfileTypeSingle = Me.Columns("ProfileTypeSingle")
            Me.columnProfileTypeMulti = Me.Columns("ProfileTypeMulti")
            Me.columnProfileTablesUsed = Me.Columns("ProfileTablesUsed")
            Me.columnProfileUseLastDiveInfo = Me.Columns("ProfileUseLastDiveInfo")
            Me.columnProfileLastPG = Me.Columns("ProfileLastPG")
            Me.columnProfileLastO2 = Me.Columns("ProfileLastO2")
            Me.columnProfileLastTimeOut = Me.Columns("ProfileLastTimeOut")
            Me.columnProfileSI = Me.Columns("ProfileSI")
            Me.columnProfileTI = Me.Columns("ProfileTI")
            Me.columnProfileStartPG = Me.Columns("ProfileStartPG")
            Me.columnProfileStartO2 = Me.Columns("ProfileStartO2")
            Me.columnProfileDepth01 = Me.Columns("ProfileDepth01")
            Me.columnProfileBottomTime01 = Me.Columns("ProfileBottomTime01")
            Me.columnProfileEndPG01 = Me.Columns("ProfileEndPG01")
            Me.columnProfileEndO201 = Me.Columns("ProfileEndO201")
            Me.columnProfileDepth02 = Me.Columns("ProfileDepth02")
            Me.columnProfileBottomTime02 = Me.Columns("ProfileBottomTime02")
            Me.columnProfileEndPG02 = Me.Columns("ProfileEndPG02")
            Me.columnProfileEndO202 = Me.Columns("ProfileEndO202")
            Me.columnProfileDepth03 = Me.Columns("ProfileDepth03")
            Me.columnProfileBottomTime03 = Me.Columns("ProfileBottomTime03")
            Me.columnProfileEndPG03 = Me.Columns("ProfileEndPG03")
            Me.columnProfileEndO203 = Me.Columns("ProfileEndO203")
            Me.columnProfileSafetyStop = Me.Columns("ProfileSafetyStop")
            Me.columnProfileTimeOut = Me.Columns("ProfileTimeOut")
            Me.columnProfileLoadingComputer = Me.Columns("ProfileLoadingComputer")
            Me.columnProfileLoadingTables = Me.Columns("ProfileLoadingTables")
            Me.columnProfileH2ValueComputer = Me.Columns("ProfileH2ValueComputer")
            Me.columnProfileO2ValueComputer = Me.Columns("ProfileO2ValueComputer")
            Me.columnProfileH2ValueTables = Me.Columns("ProfileH2ValueTables")
            Me.columnProfileO2ValueTables = Me.Columns("ProfileO2ValueTables")
            Me.columnProfileTotalHours = Me.Columns("ProfileTotalHours")
            Me.columnProfileTotalMinutes = Me.Columns("ProfileTotalMinutes")
            Me.columnProfileNStopLimit01 = Me.Columns("ProfileNStopLimit01")
            Me.columnProfileNStopLimit02 = Me.Columns("ProfileNStopLimit02")
            Me.columnProfileNStopLimit03 = Me.Columns("ProfileNStopLimit03")
            Me.columnProfileWStopLimit01 = Me.Columns("ProfileWStopLimit01")
            Me.columnProfileWStopLimit02 = Me.Columns("ProfileWStopLimit02")
            Me.columnProfileWStopLimit03 = Me.Columns("ProfileWStopLimit03")
            Me.columnProfileRNT01 = Me.Columns("ProfileRNT01")
            Me.columnProfileRNT02 = Me.Columns("ProfileRNT02")
            Me.columnProfileRNT03 = Me.Columns("ProfileRNT03")
            Me.columnProfileMaxDepth01 = Me.Columns("ProfileMaxDepth01")
            Me.columnProfileMaxDepth02 = Me.Columns("ProfileMaxDepth02")
            Me.columnProfileMaxDepth03 = Me.Columns("ProfileMaxDepth03")
        End Sub
        
    End Class
    
End Class
