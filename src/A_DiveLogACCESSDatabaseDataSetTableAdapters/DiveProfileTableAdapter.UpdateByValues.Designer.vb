Option Strict Off
Option Explicit On

Namespace A_DiveLogACCESSDatabaseDataSetTableAdapters
    
    Partial Public Class DiveProfileTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal ID As Global.System.Nullable(Of Integer),  _
                    ByVal DiveID As Global.System.Nullable(Of Integer),  _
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
            If (DiveProfileMainSAC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(DiveProfileMainSAC.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (DiveProfilePonySAC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(DiveProfilePonySAC.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDC1SAC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(DiveProfileDC1SAC.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(DiveProfileTypeSingle,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(DiveProfileTypeMulti,Boolean)
            If (DiveProfileTablesUsed Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(DiveProfileTablesUsed,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(DiveProfileUseLastDiveInfo,Boolean)
            If (DiveProfileLastDivePG Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(DiveProfileLastDivePG,String)
            End If
            If (DiveProfileLastDiveO2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(DiveProfileLastDiveO2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileLastDiveTimeOut.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(DiveProfileLastDiveTimeOut.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileSI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(DiveProfileSI.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileTI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(DiveProfileTI.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileStartPG Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(DiveProfileStartPG,String)
            End If
            If (DiveProfileStartO2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(DiveProfileStartO2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDepth01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(DiveProfileDepth01.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileBottomTime01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(DiveProfileBottomTime01.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileEndPG01 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(DiveProfileEndPG01,String)
            End If
            If (DiveProfileEndO201.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(DiveProfileEndO201.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDepth02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(DiveProfileDepth02.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileBottomTime02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(DiveProfileBottomTime02.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileEndPG02 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(DiveProfileEndPG02,String)
            End If
            If (DiveProfileEndO202.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(DiveProfileEndO202.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDepth03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(DiveProfileDepth03.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileBottomTime03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(DiveProfileBottomTime03.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileEndPG03 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(DiveProfileEndPG03,String)
            End If
            If (DiveProfileEndO203.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(DiveProfileEndO203.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileSafetyStop.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(DiveProfileSafetyStop.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDeco001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(DiveProfileDeco001.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDeco002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(DiveProfileDeco002.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDeco003.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(DiveProfileDeco003.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileTimeOut.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(DiveProfileTimeOut.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(DiveProfileLoadingTypeComputer,Boolean)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(DiveProfileLoadingTypeTables,Boolean)
            If (DiveProfileH2LoadingValueComputer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(DiveProfileH2LoadingValueComputer.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileO2LoadingValueComputer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(DiveProfileO2LoadingValueComputer.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileH2LoadingValueTables.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(DiveProfileH2LoadingValueTables.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileO2LoadingValueTables.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(DiveProfileO2LoadingValueTables.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileTotalDivedHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(DiveProfileTotalDivedHours.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileTotalDivedMinutes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(DiveProfileTotalDivedMinutes.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (MaxDiveDepth01 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(MaxDiveDepth01,String)
            End If
            If (MaxDiveDepth02 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(MaxDiveDepth02,String)
            End If
            If (MaxDiveDepth03 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(MaxDiveDepth03,String)
            End If
            If (DiveProfileText001 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(DiveProfileText001,String)
            End If
            If (DiveProfileText002 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(DiveProfileText002,String)
            End If
            If (DiveProfileNumberSingle001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(DiveProfileNumberSingle001.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileNumberSingle002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(DiveProfileNumberSingle002.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDate001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(DiveProfileDate001.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDate002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(DiveProfileDate002.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(DiveProfileYesNo001,Boolean)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(DiveProfileYesNo002,Boolean)
            If (DiveNStopLimit1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(DiveNStopLimit1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (DiveNStopLimit2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(DiveNStopLimit2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (DiveNStopLimit3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(DiveNStopLimit3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDC1EP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(DiveProfileDC1EP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDC1FO2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(DiveProfileDC1FO2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDC1SP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(DiveProfileDC1SP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDC1UP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(DiveProfileDC1UP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDC2EP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(DiveProfileDC2EP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDC2FO2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(DiveProfileDC2FO2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDC2SAC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(DiveProfileDC2SAC.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDC2SP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(DiveProfileDC2SP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDC2UP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(DiveProfileDC2UP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDecoDepth002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(DiveProfileDecoDepth002.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDecoDepth003.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(DiveProfileDecoDepth003.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileMainEP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(DiveProfileMainEP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileMainFO2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(DiveProfileMainFO2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileMainSP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(DiveProfileMainSP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileMainUP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(DiveProfileMainUP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileNumberInteger001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(DiveProfileNumberInteger001.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileNumberInteger002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(DiveProfileNumberInteger002.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (DiveProfilePonyEP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(DiveProfilePonyEP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (DiveProfilePonyFO2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(DiveProfilePonyFO2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (DiveProfilePonySP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(DiveProfilePonySP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (DiveProfilePonyUP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(DiveProfilePonyUP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (DiveWStopLimit1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(DiveWStopLimit1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (DiveWStopLimit2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(DiveWStopLimit2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (DiveWStopLimit3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(DiveWStopLimit3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDecoDepth001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(DiveProfileDecoDepth001.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileSafetyStopDepth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(DiveProfileSafetyStopDepth.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (DiveRNT1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(DiveRNT1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (DiveRNT2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(DiveRNT2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (DiveRNT3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(DiveRNT3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (Original_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_DiveID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileMainSAC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_DiveProfileMainSAC.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfilePonySAC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_DiveProfilePonySAC.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileDC1SAC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_DiveProfileDC1SAC.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_DiveProfileTypeSingle,Boolean)
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_DiveProfileTypeMulti,Boolean)
            If (Original_DiveProfileTablesUsed Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_DiveProfileTablesUsed,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_DiveProfileUseLastDiveInfo,Boolean)
            If (Original_DiveProfileLastDivePG Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_DiveProfileLastDivePG,String)
            End If
            If (Original_DiveProfileLastDiveO2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_DiveProfileLastDiveO2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileLastDiveTimeOut.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_DiveProfileLastDiveTimeOut.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileSI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_DiveProfileSI.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileTI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_DiveProfileTI.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileStartPG Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_DiveProfileStartPG,String)
            End If
            If (Original_DiveProfileStartO2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_DiveProfileStartO2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileDepth01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_DiveProfileDepth01.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileBottomTime01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_DiveProfileBottomTime01.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileEndPG01 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_DiveProfileEndPG01,String)
            End If
            If (Original_DiveProfileEndO201.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_DiveProfileEndO201.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileDepth02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_DiveProfileDepth02.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileBottomTime02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_DiveProfileBottomTime02.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileEndPG02 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_DiveProfileEndPG02,String)
            End If
            If (Original_DiveProfileEndO202.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_DiveProfileEndO202.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileDepth03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_DiveProfileDepth03.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileBottomTime03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_DiveProfileBottomTime03.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileEndPG03 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_DiveProfileEndPG03,String)
            End If
            If (Original_DiveProfileEndO203.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_DiveProfileEndO203.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileSafetyStop.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_DiveProfileSafetyStop.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileDeco001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_DiveProfileDeco001.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileDeco002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_DiveProfileDeco002.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileDeco003.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_DiveProfileDeco003.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileTimeOut.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_DiveProfileTimeOut.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_DiveProfileLoadingTypeComputer,Boolean)
            Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_DiveProfileLoadingTypeTables,Boolean)
            If (Original_DiveProfileH2LoadingValueComputer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_DiveProfileH2LoadingValueComputer.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileO2LoadingValueComputer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_DiveProfileO2LoadingValueComputer.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileH2LoadingValueTables.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_DiveProfileH2LoadingValueTables.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileO2LoadingValueTables.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_DiveProfileO2LoadingValueTables.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileTotalDivedHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_DiveProfileTotalDivedHours.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileTotalDivedMinutes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_DiveProfileTotalDivedMinutes.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (Original_MaxDiveDepth01 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_MaxDiveDepth01,String)
            End If
            If (Original_MaxDiveDepth02 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_MaxDiveDepth02,String)
            End If
            If (Original_MaxDiveDepth03 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_MaxDiveDepth03,String)
            End If
            If (Original_DiveProfileText001 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_DiveProfileText001,String)
            End If
            If (Original_DiveProfileText002 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_DiveProfileText002,String)
            End If
            If (Original_DiveProfileNumberSingle001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_DiveProfileNumberSingle001.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileNumberSingle002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_DiveProfileNumberSingle002.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileDate001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_DiveProfileDate001.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileDate002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_DiveProfileDate002.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_DiveProfileYesNo001,Boolean)
            Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_DiveProfileYesNo002,Boolean)
            If (Original_DiveNStopLimit1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_DiveNStopLimit1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveNStopLimit2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_DiveNStopLimit2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveNStopLimit3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_DiveNStopLimit3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileDC1EP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_DiveProfileDC1EP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileDC1FO2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_DiveProfileDC1FO2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileDC1SP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_DiveProfileDC1SP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileDC1UP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_DiveProfileDC1UP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileDC2EP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_DiveProfileDC2EP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileDC2FO2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_DiveProfileDC2FO2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileDC2SAC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_DiveProfileDC2SAC.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileDC2SP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_DiveProfileDC2SP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileDC2UP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_DiveProfileDC2UP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileDecoDepth002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_DiveProfileDecoDepth002.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileDecoDepth003.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_DiveProfileDecoDepth003.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileMainEP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_DiveProfileMainEP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileMainFO2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_DiveProfileMainFO2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileMainSP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_DiveProfileMainSP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileMainUP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_DiveProfileMainUP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileNumberInteger001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_DiveProfileNumberInteger001.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileNumberInteger002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_DiveProfileNumberInteger002.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfilePonyEP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_DiveProfilePonyEP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfilePonyFO2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_DiveProfilePonyFO2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfilePonySP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_DiveProfilePonySP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfilePonyUP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_DiveProfilePonyUP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveWStopLimit1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_DiveWStopLimit1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveWStopLimit2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_DiveWStopLimit2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveWStopLimit3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_DiveWStopLimit3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileDecoDepth001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_DiveProfileDecoDepth001.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveProfileSafetyStopDepth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_DiveProfileSafetyStopDepth.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveRNT1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_DiveRNT1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveRNT2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_DiveRNT2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveRNT3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Original_DiveRNT3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = Global.System.DBNull.Value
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
