Option Strict Off
Option Explicit On

Namespace A_DiveLogACCESSDatabaseDataSetTableAdapters
    
    Partial Public Class DiveSiteTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal ID As Global.System.Nullable(Of Integer),  _
                    ByVal DiveID As Global.System.Nullable(Of Integer),  _
                    ByVal DiveDate As Global.System.Nullable(Of Date),  _
                    ByVal DiveNumber As Global.System.Nullable(Of Integer),  _
                    ByVal DiveSiteName As String,  _
                    ByVal DiveSiteDiscription As String,  _
                    ByVal DiveSiteType01 As Boolean,  _
                    ByVal DiveSiteType02 As Boolean,  _
                    ByVal DiveSiteType03 As Boolean,  _
                    ByVal DiveSiteType04 As Boolean,  _
                    ByVal DiveSiteType05 As Boolean,  _
                    ByVal DiveSiteType06 As Boolean,  _
                    ByVal DiveSiteType07 As Boolean,  _
                    ByVal DiveSiteType08 As Boolean,  _
                    ByVal DiveSiteVisibility01 As Boolean,  _
                    ByVal DiveSiteVisibility02 As Boolean,  _
                    ByVal DiveSiteVisibility03 As Boolean,  _
                    ByVal DiveSiteVisibility04 As Boolean,  _
                    ByVal DiveSiteVisibility05 As Boolean,  _
                    ByVal DiveSiteVisibility06 As Boolean,  _
                    ByVal DiveSiteVisibility07 As Boolean,  _
                    ByVal DiveSiteVisibility08 As Boolean,  _
                    ByVal DiveSiteBuddyName As String,  _
                    ByVal DiveSiteBuddyNumber As String,  _
                    ByVal DiveSiteBuddyOrganization As String,  _
                    ByVal DiveSiteBuddyQualification As String,  _
                    ByVal DiveSiteAirTemp As Global.System.Nullable(Of Single),  _
                    ByVal DiveSiteSurfaceTemp As Global.System.Nullable(Of Single),  _
                    ByVal DiveSiteBottomTemp As Global.System.Nullable(Of Single),  _
                    ByVal DiveSiteNorthCoordinate As Global.System.Nullable(Of Single),  _
                    ByVal SiteNorthanDec As Global.System.Nullable(Of Single),  _
                    ByVal SiteNorthanMin As Global.System.Nullable(Of Single),  _
                    ByVal SiteNorthanSec As Global.System.Nullable(Of Single),  _
                    ByVal DiveSiteEastCooardinate As Global.System.Nullable(Of Single),  _
                    ByVal SiteEasternDec As Global.System.Nullable(Of Single),  _
                    ByVal SiteEasternMin As Global.System.Nullable(Of Single),  _
                    ByVal SiteEasternSec As Global.System.Nullable(Of Single),  _
                    ByVal DiveSiteAltitude As Global.System.Nullable(Of Single),  _
                    ByVal SiteAltatudeDec As Global.System.Nullable(Of Single),  _
                    ByVal DiveSiteSataliteView As Boolean,  _
                    ByVal DiveSiteNumberAndDate As String,  _
                    ByVal DiveSiteNotes As String,  _
                    ByVal SiteEmergencyText001 As String,  _
                    ByVal SiteEmergencyNumber001 As String,  _
                    ByVal SiteEmergencyText002 As String,  _
                    ByVal SiteEmergencyNumber002 As String,  _
                    ByVal SiteEmergencyText003 As String,  _
                    ByVal SiteEmergencyNumber003 As String,  _
                    ByVal SiteEmergencyText004 As String,  _
                    ByVal SiteEmergencyNumber004 As String,  _
                    ByVal SiteSketch As String,  _
                    ByVal SiteJoinDate As Global.System.Nullable(Of Date),  _
                    ByVal SiteMembershipType As String,  _
                    ByVal SiteMembershipRenualDate As Global.System.Nullable(Of Date),  _
                    ByVal SiteText001 As String,  _
                    ByVal SiteText002 As String,  _
                    ByVal SiteNumberInteger001 As Global.System.Nullable(Of Single),  _
                    ByVal SiteNumberInteger002 As Global.System.Nullable(Of Single),  _
                    ByVal SiteNumberSingle001 As Global.System.Nullable(Of Single),  _
                    ByVal SiteNumberSingle002 As Global.System.Nullable(Of Single),  _
                    ByVal SiteDate001 As Global.System.Nullable(Of Date),  _
                    ByVal SiteDate002 As Global.System.Nullable(Of Date),  _
                    ByVal SiteYesNo001 As Boolean,  _
                    ByVal SiteYesNo002 As Boolean,  _
                    ByVal Original_ID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_DiveNumber As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiveSiteName As String,  _
                    ByVal Original_DiveSiteDiscription As String,  _
                    ByVal Original_DiveSiteType01 As Boolean,  _
                    ByVal Original_DiveSiteType02 As Boolean,  _
                    ByVal Original_DiveSiteType03 As Boolean,  _
                    ByVal Original_DiveSiteType04 As Boolean,  _
                    ByVal Original_DiveSiteType05 As Boolean,  _
                    ByVal Original_DiveSiteType06 As Boolean,  _
                    ByVal Original_DiveSiteType07 As Boolean,  _
                    ByVal Original_DiveSiteType08 As Boolean,  _
                    ByVal Original_DiveSiteVisibility01 As Boolean,  _
                    ByVal Original_DiveSiteVisibility02 As Boolean,  _
                    ByVal Original_DiveSiteVisibility03 As Boolean,  _
                    ByVal Original_DiveSiteVisibility04 As Boolean,  _
                    ByVal Original_DiveSiteVisibility05 As Boolean,  _
                    ByVal Original_DiveSiteVisibility06 As Boolean,  _
                    ByVal Original_DiveSiteVisibility07 As Boolean,  _
                    ByVal Original_DiveSiteVisibility08 As Boolean,  _
                    ByVal Original_DiveSiteBuddyName As String,  _
                    ByVal Original_DiveSiteBuddyNumber As String,  _
                    ByVal Original_DiveSiteBuddyOrganization As String,  _
                    ByVal Original_DiveSiteBuddyQualification As String,  _
                    ByVal Original_DiveSiteAirTemp As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveSiteSurfaceTemp As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveSiteBottomTemp As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveSiteNorthCoordinate As Global.System.Nullable(Of Single),  _
                    ByVal Original_SiteNorthanDec As Global.System.Nullable(Of Single),  _
                    ByVal Original_SiteNorthanMin As Global.System.Nullable(Of Single),  _
                    ByVal Original_SiteNorthanSec As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveSiteEastCooardinate As Global.System.Nullable(Of Single),  _
                    ByVal Original_SiteEasternDec As Global.System.Nullable(Of Single),  _
                    ByVal Original_SiteEasternMin As Global.System.Nullable(Of Single),  _
                    ByVal Original_SiteEasternSec As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveSiteAltitude As Global.System.Nullable(Of Single),  _
                    ByVal Original_SiteAltatudeDec As Global.System.Nullable(Of Single),  _
                    ByVal Original_DiveSiteSataliteView As Boolean,  _
                    ByVal Original_DiveSiteNumberAndDate As String,  _
                    ByVal Original_DiveSiteNotes As String,  _
                    ByVal Original_SiteEmergencyText001 As String,  _
                    ByVal Original_SiteEmergencyNumber001 As String,  _
                    ByVal Original_SiteEmergencyText002 As String,  _
                    ByVal Original_SiteEmergencyNumber002 As String,  _
                    ByVal Original_SiteEmergencyText003 As String,  _
                    ByVal Original_SiteEmergencyNumber003 As String,  _
                    ByVal Original_SiteEmergencyText004 As String,  _
                    ByVal Original_SiteEmergencyNumber004 As String,  _
                    ByVal Original_SiteSketch As String,  _
                    ByVal Original_SiteJoinDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_SiteMembershipType As String,  _
                    ByVal Original_SiteMembershipRenualDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_SiteText001 As String,  _
                    ByVal Original_SiteText002 As String,  _
                    ByVal Original_SiteNumberInteger001 As Global.System.Nullable(Of Single),  _
                    ByVal Original_SiteNumberInteger002 As Global.System.Nullable(Of Single),  _
                    ByVal Original_SiteNumberSingle001 As Global.System.Nullable(Of Single),  _
                    ByVal Original_SiteNumberSingle002 As Global.System.Nullable(Of Single),  _
                    ByVal Original_SiteDate001 As Global.System.Nullable(Of Date),  _
                    ByVal Original_SiteDate002 As Global.System.Nullable(Of Date),  _
                    ByVal Original_SiteYesNo001 As Boolean,  _
                    ByVal Original_SiteYesNo002 As Boolean) As Integer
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
            If (DiveDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(DiveDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (DiveNumber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(DiveNumber.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (DiveSiteName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(DiveSiteName,String)
            End If
            If (DiveSiteDiscription Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(DiveSiteDiscription,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(DiveSiteType01,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(DiveSiteType02,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(DiveSiteType03,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(DiveSiteType04,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(DiveSiteType05,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(DiveSiteType06,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(DiveSiteType07,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(DiveSiteType08,Boolean)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(DiveSiteVisibility01,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(DiveSiteVisibility02,Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(DiveSiteVisibility03,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(DiveSiteVisibility04,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(DiveSiteVisibility05,Boolean)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(DiveSiteVisibility06,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(DiveSiteVisibility07,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(DiveSiteVisibility08,Boolean)
            If (DiveSiteBuddyName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(DiveSiteBuddyName,String)
            End If
            If (DiveSiteBuddyNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(DiveSiteBuddyNumber,String)
            End If
            If (DiveSiteBuddyOrganization Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(DiveSiteBuddyOrganization,String)
            End If
            If (DiveSiteBuddyQualification Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(DiveSiteBuddyQualification,String)
            End If
            If (DiveSiteAirTemp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(DiveSiteAirTemp.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (DiveSiteSurfaceTemp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(DiveSiteSurfaceTemp.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (DiveSiteBottomTemp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(DiveSiteBottomTemp.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (DiveSiteNorthCoordinate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(DiveSiteNorthCoordinate.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (SiteNorthanDec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(SiteNorthanDec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (SiteNorthanMin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(SiteNorthanMin.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (SiteNorthanSec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(SiteNorthanSec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (DiveSiteEastCooardinate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(DiveSiteEastCooardinate.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (SiteEasternDec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(SiteEasternDec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (SiteEasternMin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(SiteEasternMin.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (SiteEasternSec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(SiteEasternSec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (DiveSiteAltitude.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(DiveSiteAltitude.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (SiteAltatudeDec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(SiteAltatudeDec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(DiveSiteSataliteView,Boolean)
            If (DiveSiteNumberAndDate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(DiveSiteNumberAndDate,String)
            End If
            If (DiveSiteNotes Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(DiveSiteNotes,String)
            End If
            If (SiteEmergencyText001 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(SiteEmergencyText001,String)
            End If
            If (SiteEmergencyNumber001 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(SiteEmergencyNumber001,String)
            End If
            If (SiteEmergencyText002 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(SiteEmergencyText002,String)
            End If
            If (SiteEmergencyNumber002 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(SiteEmergencyNumber002,String)
            End If
            If (SiteEmergencyText003 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(SiteEmergencyText003,String)
            End If
            If (SiteEmergencyNumber003 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(SiteEmergencyNumber003,String)
            End If
            If (SiteEmergencyText004 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(SiteEmergencyText004,String)
            End If
            If (SiteEmergencyNumber004 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(SiteEmergencyNumber004,String)
            End If
            If (SiteSketch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(SiteSketch,String)
            End If
            If (SiteJoinDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(SiteJoinDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (SiteMembershipType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(SiteMembershipType,String)
            End If
            If (SiteMembershipRenualDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(SiteMembershipRenualDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (SiteText001 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(SiteText001,String)
            End If
            If (SiteText002 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(SiteText002,String)
            End If
            If (SiteNumberInteger001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(SiteNumberInteger001.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (SiteNumberInteger002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(SiteNumberInteger002.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (SiteNumberSingle001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(SiteNumberSingle001.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (SiteNumberSingle002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(SiteNumberSingle002.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (SiteDate001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(SiteDate001.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (SiteDate002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(SiteDate002.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(SiteYesNo001,Boolean)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(SiteYesNo002,Boolean)
            If (Original_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_DiveID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_DiveDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveNumber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_DiveNumber.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveSiteName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_DiveSiteName,String)
            End If
            If (Original_DiveSiteDiscription Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_DiveSiteDiscription,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_DiveSiteType01,Boolean)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_DiveSiteType02,Boolean)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_DiveSiteType03,Boolean)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_DiveSiteType04,Boolean)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_DiveSiteType05,Boolean)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_DiveSiteType06,Boolean)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_DiveSiteType07,Boolean)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_DiveSiteType08,Boolean)
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_DiveSiteVisibility01,Boolean)
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_DiveSiteVisibility02,Boolean)
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_DiveSiteVisibility03,Boolean)
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_DiveSiteVisibility04,Boolean)
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_DiveSiteVisibility05,Boolean)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_DiveSiteVisibility06,Boolean)
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_DiveSiteVisibility07,Boolean)
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_DiveSiteVisibility08,Boolean)
            If (Original_DiveSiteBuddyName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_DiveSiteBuddyName,String)
            End If
            If (Original_DiveSiteBuddyNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_DiveSiteBuddyNumber,String)
            End If
            If (Original_DiveSiteBuddyOrganization Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_DiveSiteBuddyOrganization,String)
            End If
            If (Original_DiveSiteBuddyQualification Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_DiveSiteBuddyQualification,String)
            End If
            If (Original_DiveSiteAirTemp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_DiveSiteAirTemp.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveSiteSurfaceTemp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_DiveSiteSurfaceTemp.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveSiteBottomTemp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_DiveSiteBottomTemp.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveSiteNorthCoordinate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_DiveSiteNorthCoordinate.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_SiteNorthanDec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_SiteNorthanDec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_SiteNorthanMin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_SiteNorthanMin.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_SiteNorthanSec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_SiteNorthanSec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveSiteEastCooardinate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_DiveSiteEastCooardinate.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_SiteEasternDec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_SiteEasternDec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_SiteEasternMin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_SiteEasternMin.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_SiteEasternSec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_SiteEasternSec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_DiveSiteAltitude.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_DiveSiteAltitude.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_SiteAltatudeDec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_SiteAltatudeDec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_DiveSiteSataliteView,Boolean)
            If (Original_DiveSiteNumberAndDate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_DiveSiteNumberAndDate,String)
            End If
            If (Original_DiveSiteNotes Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_DiveSiteNotes,String)
            End If
            If (Original_SiteEmergencyText001 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_SiteEmergencyText001,String)
            End If
            If (Original_SiteEmergencyNumber001 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_SiteEmergencyNumber001,String)
            End If
            If (Original_SiteEmergencyText002 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_SiteEmergencyText002,String)
            End If
            If (Original_SiteEmergencyNumber002 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_SiteEmergencyNumber002,String)
            End If
            If (Original_SiteEmergencyText003 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_SiteEmergencyText003,String)
            End If
            If (Original_SiteEmergencyNumber003 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_SiteEmergencyNumber003,String)
            End If
            If (Original_SiteEmergencyText004 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_SiteEmergencyText004,String)
            End If
            If (Original_SiteEmergencyNumber004 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_SiteEmergencyNumber004,String)
            End If
            If (Original_SiteSketch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_SiteSketch,String)
            End If
            If (Original_SiteJoinDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_SiteJoinDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_SiteMembershipType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_SiteMembershipType,String)
            End If
            If (Original_SiteMembershipRenualDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_SiteMembershipRenualDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            If (Original_SiteText001 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_SiteText001,String)
            End If
            If (Original_SiteText002 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_SiteText002,String)
            End If
            If (Original_SiteNumberInteger001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_SiteNumberInteger001.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            End If
            If (Original_SiteNumberInteger002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_SiteNumberInteger002.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (Original_SiteNumberSingle001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_SiteNumberSingle001.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (Original_SiteNumberSingle002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_SiteNumberSingle002.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (Original_SiteDate001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_SiteDate001.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            End If
            If (Original_SiteDate002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_SiteDate002.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_SiteYesNo001,Boolean)
            Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_SiteYesNo002,Boolean)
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
