Namespace A_DiveLogACCESSDatabaseDataSetTableAdapters
    
    Partial Public Class DiveSiteTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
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
                    ByVal SiteYesNo002 As Boolean) As Integer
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
            If (DiveDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(DiveDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (DiveNumber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(DiveNumber.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (DiveSiteName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(DiveSiteName,String)
            End If
            If (DiveSiteDiscription Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(DiveSiteDiscription,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(DiveSiteType01,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(DiveSiteType02,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(DiveSiteType03,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(DiveSiteType04,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(DiveSiteType05,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(DiveSiteType06,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(DiveSiteType07,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(DiveSiteType08,Boolean)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(DiveSiteVisibility01,Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(DiveSiteVisibility02,Boolean)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(DiveSiteVisibility03,Boolean)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(DiveSiteVisibility04,Boolean)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(DiveSiteVisibility05,Boolean)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(DiveSiteVisibility06,Boolean)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(DiveSiteVisibility07,Boolean)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(DiveSiteVisibility08,Boolean)
            If (DiveSiteBuddyName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(DiveSiteBuddyName,String)
            End If
            If (DiveSiteBuddyNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(DiveSiteBuddyNumber,String)
            End If
            If (DiveSiteBuddyOrganization Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(DiveSiteBuddyOrganization,String)
            End If
            If (DiveSiteBuddyQualification Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(DiveSiteBuddyQualification,String)
            End If
            If (DiveSiteAirTemp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(DiveSiteAirTemp.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (DiveSiteSurfaceTemp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(DiveSiteSurfaceTemp.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (DiveSiteBottomTemp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(DiveSiteBottomTemp.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (DiveSiteNorthCoordinate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(DiveSiteNorthCoordinate.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (SiteNorthanDec.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(SiteNorthanDec.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (SiteNorthanMin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(SiteNorthanMin.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (SiteNorthanSec.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(SiteNorthanSec.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (DiveSiteEastCooardinate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(DiveSiteEastCooardinate.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (SiteEasternDec.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(SiteEasternDec.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (SiteEasternMin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(SiteEasternMin.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (SiteEasternSec.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(SiteEasternSec.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (DiveSiteAltitude.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(DiveSiteAltitude.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (SiteAltatudeDec.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(SiteAltatudeDec.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(DiveSiteSataliteView,Boolean)
            If (DiveSiteNumberAndDate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(DiveSiteNumberAndDate,String)
            End If
            If (DiveSiteNotes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(DiveSiteNotes,String)
            End If
            If (SiteEmergencyText001 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(SiteEmergencyText001,String)
            End If
            If (SiteEmergencyNumber001 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(SiteEmergencyNumber001,String)
            End If
            If (SiteEmergencyText002 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(SiteEmergencyText002,String)
            End If
            If (SiteEmergencyNumber002 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(SiteEmergencyNumber002,String)
            End If
            If (SiteEmergencyText003 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(SiteEmergencyText003,String)
            End If
            If (SiteEmergencyNumber003 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(SiteEmergencyNumber003,String)
            End If
            If (SiteEmergencyText004 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(SiteEmergencyText004,String)
            End If
            If (SiteEmergencyNumber004 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(SiteEmergencyNumber004,String)
            End If
            If (SiteSketch Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(SiteSketch,String)
            End If
            If (SiteJoinDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(SiteJoinDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (SiteMembershipType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(SiteMembershipType,String)
            End If
            If (SiteMembershipRenualDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(SiteMembershipRenualDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (SiteText001 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(SiteText001,String)
            End If
            If (SiteText002 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(SiteText002,String)
            End If
            If (SiteNumberInteger001.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(SiteNumberInteger001.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (SiteNumberInteger002.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(SiteNumberInteger002.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (SiteNumberSingle001.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(SiteNumberSingle001.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (SiteNumberSingle002.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(SiteNumberSingle002.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (SiteDate001.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(SiteDate001.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (SiteDate002.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(SiteDate002.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(SiteYesNo001,Boolean)
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(SiteYesNo002,Boolean)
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
