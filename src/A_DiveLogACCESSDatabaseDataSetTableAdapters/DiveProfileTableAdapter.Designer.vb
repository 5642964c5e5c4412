Option Strict Off
Option Explicit On

Namespace A_DiveLogACCESSDatabaseDataSetTableAdapters
    
    Partial Public Class DiveProfileTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ID As Global.System.Nullable(Of Integer), ByVal DiveID As Global.System.Nullable(Of Integer), ByVal DiveProfileMainSAC As Global.System.Nullable(Of Single), ByVal DiveProfilePonySAC As Global.System.Nullable(Of Single), ByVal DiveProfileDC1SAC As Global.System.Nullable(Of Single), ByVal DiveProfileTypeSingle As Boolean, ByVal DiveProfileTypeMulti As Boolean, ByVal DiveProfileTablesUsed As String, ByVal DiveProfileUseLastDiveInfo As Boolean, ByVal DiveProfileLastDivePG As String, ByVal DiveProfileLastDiveO2 As Global.System.Nullable(Of Single), ByVal DiveProfileLastDiveTimeOut As Global.System.Nullable(Of Date), ByVal DiveProfileSI As Global.System.Nullable(Of Date), ByVal DiveProfileTI As Global.System.Nullable(Of Date), ByVal DiveProfileStartPG As String, ByVal DiveProfileStartO2 As Global.System.Nullable(Of Single), ByVal DiveProfileDepth01 As Global.System.Nullable(Of Single), ByVal DiveProfileBottomTime01 As Global.System.Nullable(Of Date), ByVal DiveProfileEndPG01 As String, ByVal DiveProfileEndO201 As Global.System.Nullable(Of Single), ByVal DiveProfileDepth02 As Global.System.Nullable(Of Single), ByVal DiveProfileBottomTime02 As Global.System.Nullable(Of Date), ByVal DiveProfileEndPG02 As String, ByVal DiveProfileEndO202 As Global.System.Nullable(Of Single), ByVal DiveProfileDepth03 As Global.System.Nullable(Of Single), ByVal DiveProfileBottomTime03 As Global.System.Nullable(Of Date), ByVal DiveProfileEndPG03 As String, ByVal DiveProfileEndO203 As Global.System.Nullable(Of Single), ByVal DiveProfileSafetyStop As Global.System.Nullable(Of Date), ByVal DiveProfileDeco001 As Global.System.Nullable(Of Date), ByVal DiveProfileDeco002 As Global.System.Nullable(Of Date), ByVal DiveProfileDeco003 As Global.System.Nullable(Of Date), ByVal DiveProfileTimeOut As Global.System.Nullable(Of Date), ByVal DiveProfileLoadingTypeComputer As Boolean, ByVal DiveProfileLoadingTypeTables As Boolean, ByVal DiveProfileH2LoadingValueComputer As Global.System.Nullable(Of Single), ByVal DiveProfileO2LoadingValueComputer As Global.System.Nullable(Of Single), ByVal DiveProfileH2LoadingValueTables As Global.System.Nullable(Of Single), ByVal DiveProfileO2LoadingValueTables As Global.System.Nullable(Of Single), ByVal DiveProfileTotalDivedHours As Global.System.Nullable(Of Single), ByVal DiveProfileTotalDivedMinutes As Global.System.Nullable(Of Single), ByVal MaxDiveDepth01 As String, ByVal MaxDiveDepth02 As String, ByVal MaxDiveDepth03 As String, ByVal DiveProfileText001 As String, ByVal DiveProfileText002 As String, ByVal DiveProfileNumberSingle001 As Global.System.Nullable(Of Single), ByVal DiveProfileNumberSingle002 As Global.System.Nullable(Of Single), ByVal DiveProfileDate001 As Global.System.Nullable(Of Date), ByVal DiveProfileDate002 As Global.System.Nullable(Of Date), ByVal DiveProfileYesNo001 As Boolean, ByVal DiveProfileYesNo002 As Boolean, ByVal DiveNStopLimit1 As Global.System.Nullable(Of Single), ByVal DiveNStopLimit2 As Global.System.Nullable(Of Single), ByVal DiveNStopLimit3 As Global.System.Nullable(Of Single), ByVal DiveProfileDC1EP As Global.System.Nullable(Of Single), ByVal DiveProfileDC1FO2 As Global.System.Nullable(Of Single), ByVal DiveProfileDC1SP As Global.System.Nullable(Of Single), ByVal DiveProfileDC1UP As Global.System.Nullable(Of Single), ByVal DiveProfileDC2EP As Global.System.Nullable(Of Single), ByVal DiveProfileDC2FO2 As Global.System.Nullable(Of Single), ByVal DiveProfileDC2SAC As Global.System.Nullable(Of Single), ByVal DiveProfileDC2SP As Global.System.Nullable(Of Single), ByVal DiveProfileDC2UP As Global.System.Nullable(Of Single), ByVal DiveProfileDecoDepth002 As Global.System.Nullable(Of Single), ByVal DiveProfileDecoDepth003 As Global.System.Nullable(Of Single), ByVal DiveProfileMainEP As Global.System.Nullable(Of Single), ByVal DiveProfileMainFO2 As Global.System.Nullable(Of Single), ByVal DiveProfileMainSP As Global.System.Nullable(Of Single), ByVal DiveProfileMainUP As Global.System.Nullable(Of Single), ByVal DiveProfileNumberInteger001 As Global.System.Nullable(Of Single), ByVal DiveProfileNumberInteger002 As Global.System.Nullable(Of Single), ByVal DiveProfilePonyEP As Global.System.Nullable(Of Single), ByVal DiveProfilePonyFO2 As Global.System.Nullable(Of Single), ByVal DiveProfilePonySP As Global.System.Nullable(Of Single), ByVal DiveProfilePonyUP As Global.System.Nullable(Of Single), ByVal DiveWStopLimit1 As Global.System.Nullable(Of Single), ByVal DiveWStopLimit2 As Global.System.Nullable(Of Single), ByVal DiveWStopLimit3 As Global.System.Nullable(Of Single), ByVal DiveProfileDecoDepth001 As Global.System.Nullable(Of Single), ByVal DiveProfileSafetyStopDepth As Global.System.Nullable(Of Single), ByVal DiveRNT1 As Global.System.Nullable(Of Single), ByVal DiveRNT2 As Global.System.Nullable(Of Single), ByVal DiveRNT3 As Global.System.Nullable(Of Single)) As Integer
            If (ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (DiveID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(DiveID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileMainSAC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(DiveProfileMainSAC.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (DiveProfilePonySAC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(DiveProfilePonySAC.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDC1SAC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(DiveProfileDC1SAC.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(DiveProfileTypeSingle,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(DiveProfileTypeMulti,Boolean)
            If (DiveProfileTablesUsed Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(DiveProfileTablesUsed,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(DiveProfileUseLastDiveInfo,Boolean)
            If (DiveProfileLastDivePG Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(DiveProfileLastDivePG,String)
            End If
            If (DiveProfileLastDiveO2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(DiveProfileLastDiveO2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileLastDiveTimeOut.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(DiveProfileLastDiveTimeOut.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileSI.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(DiveProfileSI.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileTI.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(DiveProfileTI.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileStartPG Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(DiveProfileStartPG,String)
            End If
            If (DiveProfileStartO2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(DiveProfileStartO2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDepth01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(DiveProfileDepth01.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileBottomTime01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(DiveProfileBottomTime01.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileEndPG01 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(DiveProfileEndPG01,String)
            End If
            If (DiveProfileEndO201.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(DiveProfileEndO201.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDepth02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(DiveProfileDepth02.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileBottomTime02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(DiveProfileBottomTime02.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileEndPG02 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(DiveProfileEndPG02,String)
            End If
            If (DiveProfileEndO202.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(DiveProfileEndO202.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDepth03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(DiveProfileDepth03.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileBottomTime03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(DiveProfileBottomTime03.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileEndPG03 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(DiveProfileEndPG03,String)
            End If
            If (DiveProfileEndO203.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(DiveProfileEndO203.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileSafetyStop.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(DiveProfileSafetyStop.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDeco001.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(DiveProfileDeco001.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDeco002.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(DiveProfileDeco002.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDeco003.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(DiveProfileDeco003.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileTimeOut.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(DiveProfileTimeOut.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(DiveProfileLoadingTypeComputer,Boolean)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(DiveProfileLoadingTypeTables,Boolean)
            If (DiveProfileH2LoadingValueComputer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(DiveProfileH2LoadingValueComputer.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileO2LoadingValueComputer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(DiveProfileO2LoadingValueComputer.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileH2LoadingValueTables.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(DiveProfileH2LoadingValueTables.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileO2LoadingValueTables.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(DiveProfileO2LoadingValueTables.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileTotalDivedHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(DiveProfileTotalDivedHours.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileTotalDivedMinutes.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(DiveProfileTotalDivedMinutes.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (MaxDiveDepth01 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(MaxDiveDepth01,String)
            End If
            If (MaxDiveDepth02 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(MaxDiveDepth02,String)
            End If
            If (MaxDiveDepth03 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(MaxDiveDepth03,String)
            End If
            If (DiveProfileText001 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(DiveProfileText001,String)
            End If
            If (DiveProfileText002 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(DiveProfileText002,String)
            End If
            If (DiveProfileNumberSingle001.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(DiveProfileNumberSingle001.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileNumberSingle002.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(DiveProfileNumberSingle002.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDate001.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(DiveProfileDate001.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDate002.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(DiveProfileDate002.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(DiveProfileYesNo001,Boolean)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(DiveProfileYesNo002,Boolean)
            If (DiveNStopLimit1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(DiveNStopLimit1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (DiveNStopLimit2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(DiveNStopLimit2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (DiveNStopLimit3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(DiveNStopLimit3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDC1EP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(DiveProfileDC1EP.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDC1FO2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(DiveProfileDC1FO2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDC1SP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(DiveProfileDC1SP.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDC1UP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(DiveProfileDC1UP.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDC2EP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(DiveProfileDC2EP.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDC2FO2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(DiveProfileDC2FO2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDC2SAC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(DiveProfileDC2SAC.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDC2SP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(DiveProfileDC2SP.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDC2UP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(DiveProfileDC2UP.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDecoDepth002.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(DiveProfileDecoDepth002.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDecoDepth003.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(DiveProfileDecoDepth003.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileMainEP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(DiveProfileMainEP.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileMainFO2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(DiveProfileMainFO2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileMainSP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(DiveProfileMainSP.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileMainUP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(DiveProfileMainUP.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileNumberInteger001.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(DiveProfileNumberInteger001.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileNumberInteger002.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(DiveProfileNumberInteger002.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (DiveProfilePonyEP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(DiveProfilePonyEP.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (DiveProfilePonyFO2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(DiveProfilePonyFO2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (DiveProfilePonySP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(DiveProfilePonySP.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (DiveProfilePonyUP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(DiveProfilePonyUP.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (DiveWStopLimit1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(DiveWStopLimit1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (DiveWStopLimit2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(DiveWStopLimit2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (DiveWStopLimit3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(DiveWStopLimit3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileDecoDepth001.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(DiveProfileDecoDepth001.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (DiveProfileSafetyStopDepth.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(DiveProfileSafetyStopDepth.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (DiveRNT1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(DiveRNT1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (DiveRNT2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(DiveRNT2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (DiveRNT3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(DiveRNT3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
