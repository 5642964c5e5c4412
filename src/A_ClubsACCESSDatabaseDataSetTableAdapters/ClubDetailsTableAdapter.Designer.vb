Option Strict Off
Option Explicit On

Namespace A_ClubsACCESSDatabaseDataSetTableAdapters
    
    Partial Public Class ClubDetailsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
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
                    ByVal ClubMember As Boolean) As Integer
            If (ClubID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ClubID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (ClubName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ClubName,String)
            End If
            If (ClubHouseNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(ClubHouseNumber,String)
            End If
            If (ClubStreet Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ClubStreet,String)
            End If
            If (ClubTown Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ClubTown,String)
            End If
            If (ClubCounty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ClubCounty,String)
            End If
            If (ClubCountry Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(ClubCountry,String)
            End If
            If (ClubPostCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ClubPostCode,String)
            End If
            If (ClubAddress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ClubAddress,String)
            End If
            If (ClubPhoneNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ClubPhoneNumber,String)
            End If
            If (ClubMobileNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(ClubMobileNumber,String)
            End If
            If (ClubEmail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(ClubEmail,String)
            End If
            If (ClubWebPage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ClubWebPage,String)
            End If
            If (ClubNotes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ClubNotes,String)
            End If
            If (ClubDetails Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ClubDetails,String)
            End If
            If (ClubInfo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(ClubInfo,String)
            End If
            If (ClubNorthan.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(ClubNorthan.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (ClubNorthanDec.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(ClubNorthanDec.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (ClubNorthanMin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(ClubNorthanMin.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (ClubNorthanSec.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(ClubNorthanSec.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (ClubEastern.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(ClubEastern.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (ClubEasternDec.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(ClubEasternDec.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (ClubEasternMin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(ClubEasternMin.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (ClubEasternSec.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(ClubEasternSec.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (ClubAltatude.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(ClubAltatude.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (ClubAltatudeDec.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(ClubAltatudeDec.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (ClubEmergencyText001 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(ClubEmergencyText001,String)
            End If
            If (ClubEmergencyNumber001 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(ClubEmergencyNumber001,String)
            End If
            If (ClubEmergencyText002 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(ClubEmergencyText002,String)
            End If
            If (ClubEmergencyNumber002 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(ClubEmergencyNumber002,String)
            End If
            If (ClubEmergencyText003 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(ClubEmergencyText003,String)
            End If
            If (ClubEmergencyNumber003 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(ClubEmergencyNumber003,String)
            End If
            If (ClubEmergencyText004 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(ClubEmergencyText004,String)
            End If
            If (ClubEmergencyNumber004 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(ClubEmergencyNumber004,String)
            End If
            If (ClubSketch Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(ClubSketch,String)
            End If
            If (ClubJoinDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(ClubJoinDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (ClubMembershipType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(ClubMembershipType,String)
            End If
            If (ClubMembershipNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(ClubMembershipNumber,String)
            End If
            If (ClubMembershipRenualDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(ClubMembershipRenualDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (ClubCancel.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(ClubCancel.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (ClubText001 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(ClubText001,String)
            End If
            If (ClubText002 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(ClubText002,String)
            End If
            If (ClubText003 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(ClubText003,String)
            End If
            If (ClubNumberInteger001.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(ClubNumberInteger001.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (ClubNumberInteger002.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(ClubNumberInteger002.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (ClubNumberInteger003.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(ClubNumberInteger003.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (ClubNumberSingle001.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(ClubNumberSingle001.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (ClubNumberSingle002.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(ClubNumberSingle002.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (ClubNumberSingle003.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(ClubNumberSingle003.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (ClubDate001.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(ClubDate001.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (ClubDate002.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(ClubDate002.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (ClubDate003.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(ClubDate003.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(ClubYesNo001,Boolean)
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(ClubYesNo002,Boolean)
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(ClubYesNo003,Boolean)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(ClubMember,Boolean)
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
