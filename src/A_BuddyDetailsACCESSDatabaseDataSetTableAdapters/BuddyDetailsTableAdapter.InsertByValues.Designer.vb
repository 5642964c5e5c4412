Namespace A_BuddyDetailsACCESSDatabaseDataSetTableAdapters
    
    Partial Public Class BuddyDetailsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal BuddyID As Global.System.Nullable(Of Integer),  _
                    ByVal BuddyFirstName As String,  _
                    ByVal BuddyLastName As String,  _
                    ByVal BuddyHouseNumber As String,  _
                    ByVal BuddyStreet As String,  _
                    ByVal BuddyTown As String,  _
                    ByVal BuddyCounty As String,  _
                    ByVal BuddyCountry As String,  _
                    ByVal BuddyPostCode As String,  _
                    ByVal BuddyAddress As String,  _
                    ByVal BuddyPhoneNumber As String,  _
                    ByVal BuddyMobileNumber As String,  _
                    ByVal BuddyEmail As String,  _
                    ByVal BuddyWebPage As String,  _
                    ByVal BuddyInstructor As Boolean,  _
                    ByVal BuddyDiveMaster As Boolean,  _
                    ByVal BuddyRescue As Boolean,  _
                    ByVal BuddyBuddy As Boolean,  _
                    ByVal BuddyClubName As String,  _
                    ByVal BuddyClubAddress As String,  _
                    ByVal BuddyClubPhoneNumber As String,  _
                    ByVal BuddyClubEMail As String,  _
                    ByVal BuddyClubWebPage As String,  _
                    ByVal BuddyNotes As String,  _
                    ByVal BuddyPhoto As String,  _
                    ByVal BuddyFirstAndLastName As String,  _
                    ByVal BuddyCertificateNumber As String,  _
                    ByVal BuddyFitPhoto As Boolean,  _
                    ByVal BuddyAltatude As Global.System.Nullable(Of Single),  _
                    ByVal BuddyAltatudeDec As Global.System.Nullable(Of Single),  _
                    ByVal BuddyDate001 As Global.System.Nullable(Of Date),  _
                    ByVal BuddyDate002 As Global.System.Nullable(Of Date),  _
                    ByVal BuddyDate003 As Global.System.Nullable(Of Date),  _
                    ByVal BuddyDate004 As Global.System.Nullable(Of Date),  _
                    ByVal BuddyDate005 As Global.System.Nullable(Of Date),  _
                    ByVal BuddyDate006 As Global.System.Nullable(Of Date),  _
                    ByVal BuddyDate007 As Global.System.Nullable(Of Date),  _
                    ByVal BuddyDate008 As Global.System.Nullable(Of Date),  _
                    ByVal BuddyDate009 As Global.System.Nullable(Of Date),  _
                    ByVal BuddyDate010 As Global.System.Nullable(Of Date),  _
                    ByVal BuddyDetails As String,  _
                    ByVal BuddyEastern As Global.System.Nullable(Of Single),  _
                    ByVal BuddyEasternDec As Global.System.Nullable(Of Single),  _
                    ByVal BuddyEasternMin As Global.System.Nullable(Of Single),  _
                    ByVal BuddyEasternSec As Global.System.Nullable(Of Single),  _
                    ByVal BuddyEmergencyNumber001 As String,  _
                    ByVal BuddyEmergencyNumber002 As String,  _
                    ByVal BuddyEmergencyNumber003 As String,  _
                    ByVal BuddyEmergencyNumber004 As String,  _
                    ByVal BuddyEmergencyText001 As String,  _
                    ByVal BuddyEmergencyText002 As String,  _
                    ByVal BuddyEmergencyText003 As String,  _
                    ByVal BuddyEmergencyText004 As String,  _
                    ByVal BuddyInfo As String,  _
                    ByVal BuddyJoinDate As Global.System.Nullable(Of Date),  _
                    ByVal BuddyMembershipRenualDate As Global.System.Nullable(Of Date),  _
                    ByVal BuddyMembershipType As String,  _
                    ByVal BuddyNorthan As Global.System.Nullable(Of Single),  _
                    ByVal BuddyNorthanDec As Global.System.Nullable(Of Single),  _
                    ByVal BuddyNorthanMin As Global.System.Nullable(Of Single),  _
                    ByVal BuddyNorthanSec As Global.System.Nullable(Of Single),  _
                    ByVal BuddyNumberInteger001 As Global.System.Nullable(Of Integer),  _
                    ByVal BuddyNumberInteger002 As Global.System.Nullable(Of Integer),  _
                    ByVal BuddyNumberInteger003 As Global.System.Nullable(Of Integer),  _
                    ByVal BuddyNumberInteger004 As Global.System.Nullable(Of Integer),  _
                    ByVal BuddyNumberInteger005 As Global.System.Nullable(Of Integer),  _
                    ByVal BuddyNumberSingle001 As Global.System.Nullable(Of Single),  _
                    ByVal BuddyNumberSingle002 As Global.System.Nullable(Of Single),  _
                    ByVal BuddyNumberSingle003 As Global.System.Nullable(Of Single),  _
                    ByVal BuddyNumberSingle004 As Global.System.Nullable(Of Single),  _
                    ByVal BuddyNumberSingle005 As Global.System.Nullable(Of Single),  _
                    ByVal BuddyQualififation As String,  _
                    ByVal BuddySketch As String,  _
                    ByVal BuddyText001 As String,  _
                    ByVal BuddyText002 As String,  _
                    ByVal BuddyText003 As String,  _
                    ByVal BuddyText004 As String,  _
                    ByVal BuddyText005 As String,  _
                    ByVal BuddyText006 As String,  _
                    ByVal BuddyText007 As String,  _
                    ByVal BuddyText008 As String,  _
                    ByVal BuddyText009 As String,  _
                    ByVal BuddyText010 As String,  _
                    ByVal BuddyTrainingOrganization As String,  _
                    ByVal BuddyYesNo001 As Boolean,  _
                    ByVal BuddyYesNo002 As Boolean,  _
                    ByVal BuddyYesNo003 As Boolean,  _
                    ByVal BuddyYesNo004 As Boolean,  _
                    ByVal BuddyYesNo005 As Boolean,  _
                    ByVal BuddyYesNo006 As Boolean,  _
                    ByVal BuddyYesNo007 As Boolean,  _
                    ByVal BuddyYesNo008 As Boolean,  _
                    ByVal BuddyYesNo009 As Boolean,  _
                    ByVal BuddyYesNo010 As Boolean) As Integer
            If (BuddyID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(BuddyID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (BuddyFirstName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(BuddyFirstName,String)
            End If
            If (BuddyLastName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(BuddyLastName,String)
            End If
            If (BuddyHouseNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(BuddyHouseNumber,String)
            End If
            If (BuddyStreet Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(BuddyStreet,String)
            End If
            If (BuddyTown Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(BuddyTown,String)
            End If
            If (BuddyCounty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(BuddyCounty,String)
            End If
            If (BuddyCountry Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(BuddyCountry,String)
            End If
            If (BuddyPostCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(BuddyPostCode,String)
            End If
            If (BuddyAddress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(BuddyAddress,String)
            End If
            If (BuddyPhoneNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(BuddyPhoneNumber,String)
            End If
            If (BuddyMobileNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(BuddyMobileNumber,String)
            End If
            If (BuddyEmail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(BuddyEmail,String)
            End If
            If (BuddyWebPage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(BuddyWebPage,String)
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(BuddyInstructor,Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(BuddyDiveMaster,Boolean)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(BuddyRescue,Boolean)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(BuddyBuddy,Boolean)
            If (BuddyClubName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(BuddyClubName,String)
            End If
            If (BuddyClubAddress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(BuddyClubAddress,String)
            End If
            If (BuddyClubPhoneNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(BuddyClubPhoneNumber,String)
            End If
            If (BuddyClubEMail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(BuddyClubEMail,String)
            End If
            If (BuddyClubWebPage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(BuddyClubWebPage,String)
            End If
            If (BuddyNotes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(BuddyNotes,String)
            End If
            If (BuddyPhoto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(BuddyPhoto,String)
            End If
            If (BuddyFirstAndLastName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(BuddyFirstAndLastName,String)
            End If
            If (BuddyCertificateNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(BuddyCertificateNumber,String)
            End If
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(BuddyFitPhoto,Boolean)
            If (BuddyAltatude.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(BuddyAltatude.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (BuddyAltatudeDec.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(BuddyAltatudeDec.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (BuddyDate001.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(BuddyDate001.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (BuddyDate002.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(BuddyDate002.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (BuddyDate003.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(BuddyDate003.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (BuddyDate004.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(BuddyDate004.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (BuddyDate005.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(BuddyDate005.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (BuddyDate006.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(BuddyDate006.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (BuddyDate007.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(BuddyDate007.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (BuddyDate008.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(BuddyDate008.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (BuddyDate009.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(BuddyDate009.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (BuddyDate010.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(BuddyDate010.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (BuddyDetails Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(BuddyDetails,String)
            End If
            If (BuddyEastern.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(BuddyEastern.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (BuddyEasternDec.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(BuddyEasternDec.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (BuddyEasternMin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(BuddyEasternMin.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (BuddyEasternSec.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(BuddyEasternSec.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (BuddyEmergencyNumber001 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(BuddyEmergencyNumber001,String)
            End If
            If (BuddyEmergencyNumber002 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(BuddyEmergencyNumber002,String)
            End If
            If (BuddyEmergencyNumber003 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(BuddyEmergencyNumber003,String)
            End If
            If (BuddyEmergencyNumber004 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(BuddyEmergencyNumber004,String)
            End If
            If (BuddyEmergencyText001 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(BuddyEmergencyText001,String)
            End If
            If (BuddyEmergencyText002 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(BuddyEmergencyText002,String)
            End If
            If (BuddyEmergencyText003 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(BuddyEmergencyText003,String)
            End If
            If (BuddyEmergencyText004 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(BuddyEmergencyText004,String)
            End If
            If (BuddyInfo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(BuddyInfo,String)
            End If
            If (BuddyJoinDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(BuddyJoinDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (BuddyMembershipRenualDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(BuddyMembershipRenualDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (BuddyMembershipType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(BuddyMembershipType,String)
            End If
            If (BuddyNorthan.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(BuddyNorthan.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (BuddyNorthanDec.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(BuddyNorthanDec.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (BuddyNorthanMin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(BuddyNorthanMin.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (BuddyNorthanSec.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(BuddyNorthanSec.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (BuddyNumberInteger001.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(BuddyNumberInteger001.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (BuddyNumberInteger002.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(BuddyNumberInteger002.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (BuddyNumberInteger003.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(BuddyNumberInteger003.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (BuddyNumberInteger004.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(BuddyNumberInteger004.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (BuddyNumberInteger005.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(BuddyNumberInteger005.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (BuddyNumberSingle001.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(BuddyNumberSingle001.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (BuddyNumberSingle002.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(BuddyNumberSingle002.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (BuddyNumberSingle003.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(BuddyNumberSingle003.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (BuddyNumberSingle004.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(BuddyNumberSingle004.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (BuddyNumberSingle005.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(BuddyNumberSingle005.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (BuddyQualififation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(BuddyQualififation,String)
            End If
            If (BuddySketch Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(BuddySketch,String)
            End If
            If (BuddyText001 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(BuddyText001,String)
            End If
            If (BuddyText002 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(BuddyText002,String)
            End If
            If (BuddyText003 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(BuddyText003,String)
            End If
            If (BuddyText004 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(BuddyText004,String)
            End If
            If (BuddyText005 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(BuddyText005,String)
            End If
            If (BuddyText006 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(BuddyText006,String)
            End If
            If (BuddyText007 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(BuddyText007,String)
            End If
            If (BuddyText008 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(BuddyText008,String)
            End If
            If (BuddyText009 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(BuddyText009,String)
            End If
            If (BuddyText010 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(BuddyText010,String)
            End If
            If (BuddyTrainingOrganization Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(BuddyTrainingOrganization,String)
            End If
            Me.Adapter.InsertCommand.Parameters(84).Value = CType(BuddyYesNo001,Boolean)
            Me.Adapter.InsertCommand.Parameters(85).Value = CType(BuddyYesNo002,Boolean)
            Me.Adapter.InsertCommand.Parameters(86).Value = CType(BuddyYesNo003,Boolean)
            Me.Adapter.InsertCommand.Parameters(87).Value = CType(BuddyYesNo004,Boolean)
            Me.Adapter.InsertCommand.Parameters(88).Value = CType(BuddyYesNo005,Boolean)
            Me.Adapter.InsertCommand.Parameters(89).Value = CType(BuddyYesNo006,Boolean)
            Me.Adapter.InsertCommand.Parameters(90).Value = CType(BuddyYesNo007,Boolean)
            Me.Adapter.InsertCommand.Parameters(91).Value = CType(BuddyYesNo008,Boolean)
            Me.Adapter.InsertCommand.Parameters(92).Value = CType(BuddyYesNo009,Boolean)
            Me.Adapter.InsertCommand.Parameters(93).Value = CType(BuddyYesNo010,Boolean)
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
