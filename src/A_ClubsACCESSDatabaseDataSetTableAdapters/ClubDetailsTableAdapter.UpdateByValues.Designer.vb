Option Strict Off
Option Explicit On

Namespace A_ClubsACCESSDatabaseDataSetTableAdapters
    
    Partial Public Class ClubDetailsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(  _
                    ByVal ClubID As Global.System.Nullable(Of Integer),  _
                    ByVal ClubName As String,  _
                    ByVal ClubHouseNumber As String,  _
                    ByVal ClubStreet As String,  _
                    ByVal ClubTown As String,  _
                    ByVal ClubCounty As String,  _
                    ByVal ClubCountry As String,  _
                    ByVal ClubPostCode As String,  _
                    ByVal ClubAddress As String,  _
                    ByVal ClubPhoneNumber As String,  _
                    ByVal ClubMobileNumber As String,  _
                    ByVal ClubEmail As String,  _
                    ByVal ClubWebPage As String,  _
                    ByVal ClubNotes As String,  _
                    ByVal ClubDetails As String,  _
                    ByVal ClubInfo As String,  _
                    ByVal ClubNorthan As Global.System.Nullable(Of Single),  _
                    ByVal ClubNorthanDec As Global.System.Nullable(Of Single),  _
                    ByVal ClubNorthanMin As Global.System.Nullable(Of Single),  _
                    ByVal ClubNorthanSec As Global.System.Nullable(Of Single),  _
                    ByVal ClubEastern As Global.System.Nullable(Of Single),  _
                    ByVal ClubEasternDec As Global.System.Nullable(Of Single),  _
                    ByVal ClubEasternMin As Global.System.Nullable(Of Single),  _
                    ByVal ClubEasternSec As Global.System.Nullable(Of Single),  _
                    ByVal ClubAltatude As Global.System.Nullable(Of Single),  _
                    ByVal ClubAltatudeDec As Global.System.Nullable(Of Single),  _
                    ByVal ClubEmergencyText001 As String,  _
                    ByVal ClubEmergencyNumber001 As String,  _
                    ByVal ClubEmergencyText002 As String,  _
                    ByVal ClubEmergencyNumber002 As String,  _
                    ByVal ClubEmergencyText003 As String,  _
                    ByVal ClubEmergencyNumber003 As String,  _
                    ByVal ClubEmergencyText004 As String,  _
                    ByVal ClubEmergencyNumber004 As String,  _
                    ByVal ClubSketch As String,  _
                    ByVal ClubJoinDate As Global.System.Nullable(Of Date),  _
                    ByVal ClubMembershipType As String,  _
                    ByVal ClubMembershipNumber As String,  _
                    ByVal ClubMembershipRenualDate As Global.System.Nullable(Of Date),  _
                    ByVal ClubCancel As Global.System.Nullable(Of Date),  _
                    ByVal ClubText001 As String,  _
                    ByVal ClubText002 As String,  _
                    ByVal ClubText003 As String,  _
                    ByVal ClubNumberInteger001 As Global.System.Nullable(Of Integer),  _
                    ByVal ClubNumberInteger002 As Global.System.Nullable(Of Integer),  _
                    ByVal ClubNumberInteger003 As Global.System.Nullable(Of Integer),  _
                    ByVal ClubNumberSingle001 As Global.System.Nullable(Of Single),  _
                    ByVal ClubNumberSingle002 As Global.System.Nullable(Of Single),  _
                    ByVal ClubNumberSingle003 As Global.System.Nullable(Of Single),  _
                    ByVal ClubDate001 As Global.System.Nullable(Of Date),  _
                    ByVal ClubDate002 As Global.System.Nullable(Of Date),  _
                    ByVal ClubDate003 As Global.System.Nullable(Of Date),  _
                    ByVal ClubYesNo001 As Boolean,  _
                    ByVal ClubYesNo002 As Boolean,  _
                    ByVal ClubYesNo003 As Boolean,  _
                    ByVal ClubMember As Boolean,  _
                    ByVal Original_ClubID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ClubName As String,  _
                    ByVal Original_ClubHouseNumber As String,  _
                    ByVal Original_ClubStreet As String,  _
                    ByVal Original_ClubTown As String,  _
                    ByVal Original_ClubCounty As String,  _
                    ByVal Original_ClubCountry As String,  _
                    ByVal Original_ClubPostCode As String,  _
                    ByVal Original_ClubAddress As String,  _
                    ByVal Original_ClubPhoneNumber As String,  _
                    ByVal Original_ClubMobileNumber As String,  _
                    ByVal Original_ClubEmail As String,  _
                    ByVal Original_ClubWebPage As String,  _
                    ByVal Original_ClubNotes As String,  _
                    ByVal Original_ClubDetails As String,  _
                    ByVal Original_ClubInfo As String,  _
                    ByVal Original_ClubNorthan As Global.System.Nullable(Of Single),  _
                    ByVal Original_ClubNorthanDec As Global.System.Nullable(Of Single),  _
                    ByVal Original_ClubNorthanMin As Global.System.Nullable(Of Single),  _
                    ByVal Original_ClubNorthanSec As Global.System.Nullable(Of Single),  _
                    ByVal Original_ClubEastern As Global.System.Nullable(Of Single),  _
                    ByVal Original_ClubEasternDec As Global.System.Nullable(Of Single),  _
                    ByVal Original_ClubEasternMin As Global.System.Nullable(Of Single),  _
                    ByVal Original_ClubEasternSec As Global.System.Nullable(Of Single),  _
                    ByVal Original_ClubAltatude As Global.System.Nullable(Of Single),  _
                    ByVal Original_ClubAltatudeDec As Global.System.Nullable(Of Single),  _
                    ByVal Original_ClubEmergencyText001 As String,  _
                    ByVal Original_ClubEmergencyNumber001 As String,  _
                    ByVal Original_ClubEmergencyText002 As String,  _
                    ByVal Original_ClubEmergencyNumber002 As String,  _
                    ByVal Original_ClubEmergencyText003 As String,  _
                    ByVal Original_ClubEmergencyNumber003 As String,  _
                    ByVal Original_ClubEmergencyText004 As String,  _
                    ByVal Original_ClubEmergencyNumber004 As String,  _
                    ByVal Original_ClubSketch As String,  _
                    ByVal Original_ClubJoinDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_ClubMembershipType As String,  _
                    ByVal Original_ClubMembershipNumber As String,  _
                    ByVal Original_ClubMembershipRenualDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_ClubCancel As Global.System.Nullable(Of Date),  _
                    ByVal Original_ClubText001 As String,  _
                    ByVal Original_ClubText002 As String,  _
                    ByVal Original_ClubText003 As String,  _
                    ByVal Original_ClubNumberInteger001 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ClubNumberInteger002 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ClubNumberInteger003 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ClubNumberSingle001 As Global.System.Nullable(Of Single),  _
                    ByVal Original_ClubNumberSingle002 As Global.System.Nullable(Of Single),  _
                    ByVal Original_ClubNumberSingle003 As Global.System.Nullable(Of Single),  _
                    ByVal Original_ClubDate001 As Global.System.Nullable(Of Date),  _
                    ByVal Original_ClubDate002 As Global.System.Nullable(Of Date),  _
                    ByVal Original_ClubDate003 As Global.System.Nullable(Of Date),  _
                    ByVal Original_ClubYesNo001 As Boolean,  _
                    ByVal Original_ClubYesNo002 As Boolean,  _
                    ByVal Original_ClubYesNo003 As Boolean,  _
                    ByVal Original_ClubMember As Boolean) As Integer
            If (ClubID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ClubID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (ClubName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ClubName,String)
            End If
            If (ClubHouseNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ClubHouseNumber,String)
            End If
            If (ClubStreet Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ClubStreet,String)
            End If
            If (ClubTown Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ClubTown,String)
            End If
            If (ClubCounty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ClubCounty,String)
            End If
            If (ClubCountry Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ClubCountry,String)
            End If
            If (ClubPostCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ClubPostCode,String)
            End If
            If (ClubAddress Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ClubAddress,String)
            End If
            If (ClubPhoneNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ClubPhoneNumber,String)
            End If
            If (ClubMobileNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(ClubMobileNumber,String)
            End If
            If (ClubEmail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(ClubEmail,String)
            End If
            If (ClubWebPage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ClubWebPage,String)
            End If
            If (ClubNotes Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ClubNotes,String)
            End If
            If (ClubDetails Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(ClubDetails,String)
            End If
            If (ClubInfo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(ClubInfo,String)
            End If
            If (ClubNorthan.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(ClubNorthan.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (ClubNorthanDec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(ClubNorthanDec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (ClubNorthanMin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(ClubNorthanMin.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (ClubNorthanSec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(ClubNorthanSec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (ClubEastern.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(ClubEastern.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (ClubEasternDec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(ClubEasternDec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (ClubEasternMin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(ClubEasternMin.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (ClubEasternSec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(ClubEasternSec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (ClubAltatude.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(ClubAltatude.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (ClubAltatudeDec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(ClubAltatudeDec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (ClubEmergencyText001 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(ClubEmergencyText001,String)
            End If
            If (ClubEmergencyNumber001 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(ClubEmergencyNumber001,String)
            End If
            If (ClubEmergencyText002 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(ClubEmergencyText002,String)
            End If
            If (ClubEmergencyNumber002 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(ClubEmergencyNumber002,String)
            End If
            If (ClubEmergencyText003 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(ClubEmergencyText003,String)
            End If
            If (ClubEmergencyNumber003 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(ClubEmergencyNumber003,String)
            End If
            If (ClubEmergencyText004 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(ClubEmergencyText004,String)
            End If
            If (ClubEmergencyNumber004 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(ClubEmergencyNumber004,String)
            End If
            If (ClubSketch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(ClubSketch,String)
            End If
            If (ClubJoinDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(ClubJoinDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (ClubMembershipType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(ClubMembershipType,String)
            End If
            If (ClubMembershipNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(ClubMembershipNumber,String)
            End If
            If (ClubMembershipRenualDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(ClubMembershipRenualDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (ClubCancel.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(ClubCancel.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (ClubText001 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(ClubText001,String)
            End If
            If (ClubText002 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(ClubText002,String)
            End If
            If (ClubText003 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(ClubText003,String)
            End If
            If (ClubNumberInteger001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(ClubNumberInteger001.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (ClubNumberInteger002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(ClubNumberInteger002.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (ClubNumberInteger003.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(ClubNumberInteger003.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (ClubNumberSingle001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(ClubNumberSingle001.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (ClubNumberSingle002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(ClubNumberSingle002.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (ClubNumberSingle003.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(ClubNumberSingle003.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (ClubDate001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(ClubDate001.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (ClubDate002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(ClubDate002.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (ClubDate003.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(ClubDate003.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(ClubYesNo001,Boolean)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(ClubYesNo002,Boolean)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(ClubYesNo003,Boolean)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(ClubMember,Boolean)
            If (Original_ClubID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_ClubID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Original_ClubName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_ClubName,String)
            End If
            If (Original_ClubHouseNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_ClubHouseNumber,String)
            End If
            If (Original_ClubStreet Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_ClubStreet,String)
            End If
            If (Original_ClubTown Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_ClubTown,String)
            End If
            If (Original_ClubCounty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_ClubCounty,String)
            End If
            If (Original_ClubCountry Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_ClubCountry,String)
            End If
            If (Original_ClubPostCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_ClubPostCode,String)
            End If
            If (Original_ClubAddress Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_ClubAddress,String)
            End If
            If (Original_ClubPhoneNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_ClubPhoneNumber,String)
            End If
            If (Original_ClubMobileNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_ClubMobileNumber,String)
            End If
            If (Original_ClubEmail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_ClubEmail,String)
            End If
            If (Original_ClubWebPage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_ClubWebPage,String)
            End If
            If (Original_ClubNotes Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_ClubNotes,String)
            End If
            If (Original_ClubDetails Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_ClubDetails,String)
            End If
            If (Original_ClubInfo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_ClubInfo,String)
            End If
            If (Original_ClubNorthan.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_ClubNorthan.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_ClubNorthanDec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_ClubNorthanDec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_ClubNorthanMin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_ClubNorthanMin.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_ClubNorthanSec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_ClubNorthanSec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_ClubEastern.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_ClubEastern.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_ClubEasternDec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_ClubEasternDec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_ClubEasternMin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_ClubEasternMin.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_ClubEasternSec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_ClubEasternSec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_ClubAltatude.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_ClubAltatude.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_ClubAltatudeDec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_ClubAltatudeDec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_ClubEmergencyText001 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_ClubEmergencyText001,String)
            End If
            If (Original_ClubEmergencyNumber001 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_ClubEmergencyNumber001,String)
            End If
            If (Original_ClubEmergencyText002 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_ClubEmergencyText002,String)
            End If
            If (Original_ClubEmergencyNumber002 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_ClubEmergencyNumber002,String)
            End If
            If (Original_ClubEmergencyText003 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_ClubEmergencyText003,String)
            End If
            If (Original_ClubEmergencyNumber003 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_ClubEmergencyNumber003,String)
            End If
            If (Original_ClubEmergencyText004 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_ClubEmergencyText004,String)
            End If
            If (Original_ClubEmergencyNumber004 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_ClubEmergencyNumber004,String)
            End If
            If (Original_ClubSketch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_ClubSketch,String)
            End If
            If (Original_ClubJoinDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_ClubJoinDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_ClubMembershipType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_ClubMembershipType,String)
            End If
            If (Original_ClubMembershipNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_ClubMembershipNumber,String)
            End If
            If (Original_ClubMembershipRenualDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_ClubMembershipRenualDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_ClubCancel.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_ClubCancel.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_ClubText001 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_ClubText001,String)
            End If
            If (Original_ClubText002 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_ClubText002,String)
            End If
            If (Original_ClubText003 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_ClubText003,String)
            End If
            If (Original_ClubNumberInteger001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_ClubNumberInteger001.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_ClubNumberInteger002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_ClubNumberInteger002.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_ClubNumberInteger003.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_ClubNumberInteger003.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (Original_ClubNumberSingle001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_ClubNumberSingle001.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (Original_ClubNumberSingle002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_ClubNumberSingle002.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (Original_ClubNumberSingle003.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_ClubNumberSingle003.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_ClubDate001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_ClubDate001.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_ClubDate002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_ClubDate002.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_ClubDate003.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_ClubDate003.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_ClubYesNo001,Boolean)
            Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_ClubYesNo002,Boolean)
            Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_ClubYesNo003,Boolean)
            Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_ClubMember,Boolean)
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
