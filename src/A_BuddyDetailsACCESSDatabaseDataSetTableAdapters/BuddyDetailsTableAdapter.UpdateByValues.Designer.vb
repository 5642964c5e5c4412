Namespace A_BuddyDetailsACCESSDatabaseDataSetTableAdapters
    
    Partial Public Class BuddyDetailsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(  _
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
                    ByVal BuddyYesNo010 As Boolean,  _
                    ByVal Original_BuddyID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_BuddyFirstName As String,  _
                    ByVal Original_BuddyLastName As String,  _
                    ByVal Original_BuddyHouseNumber As String,  _
                    ByVal Original_BuddyStreet As String,  _
                    ByVal Original_BuddyTown As String,  _
                    ByVal Original_BuddyCounty As String,  _
                    ByVal Original_BuddyCountry As String,  _
                    ByVal Original_BuddyPostCode As String,  _
                    ByVal Original_BuddyAddress As String,  _
                    ByVal Original_BuddyPhoneNumber As String,  _
                    ByVal Original_BuddyMobileNumber As String,  _
                    ByVal Original_BuddyEmail As String,  _
                    ByVal Original_BuddyWebPage As String,  _
                    ByVal Original_BuddyInstructor As Boolean,  _
                    ByVal Original_BuddyDiveMaster As Boolean,  _
                    ByVal Original_BuddyRescue As Boolean,  _
                    ByVal Original_BuddyBuddy As Boolean,  _
                    ByVal Original_BuddyClubName As String,  _
                    ByVal Original_BuddyClubAddress As String,  _
                    ByVal Original_BuddyClubPhoneNumber As String,  _
                    ByVal Original_BuddyClubEMail As String,  _
                    ByVal Original_BuddyClubWebPage As String,  _
                    ByVal Original_BuddyNotes As String,  _
                    ByVal Original_BuddyPhoto As String,  _
                    ByVal Original_BuddyFirstAndLastName As String,  _
                    ByVal Original_BuddyCertificateNumber As String,  _
                    ByVal Original_BuddyFitPhoto As Boolean,  _
                    ByVal Original_BuddyAltatude As Global.System.Nullable(Of Single),  _
                    ByVal Original_BuddyAltatudeDec As Global.System.Nullable(Of Single),  _
                    ByVal Original_BuddyDate001 As Global.System.Nullable(Of Date),  _
                    ByVal Original_BuddyDate002 As Global.System.Nullable(Of Date),  _
                    ByVal Original_BuddyDate003 As Global.System.Nullable(Of Date),  _
                    ByVal Original_BuddyDate004 As Global.System.Nullable(Of Date),  _
                    ByVal Original_BuddyDate005 As Global.System.Nullable(Of Date),  _
                    ByVal Original_BuddyDate006 As Global.System.Nullable(Of Date),  _
                    ByVal Original_BuddyDate007 As Global.System.Nullable(Of Date),  _
                    ByVal Original_BuddyDate008 As Global.System.Nullable(Of Date),  _
                    ByVal Original_BuddyDate009 As Global.System.Nullable(Of Date),  _
                    ByVal Original_BuddyDate010 As Global.System.Nullable(Of Date),  _
                    ByVal Original_BuddyDetails As String,  _
                    ByVal Original_BuddyEastern As Global.System.Nullable(Of Single),  _
                    ByVal Original_BuddyEasternDec As Global.System.Nullable(Of Single),  _
                    ByVal Original_BuddyEasternMin As Global.System.Nullable(Of Single),  _
                    ByVal Original_BuddyEasternSec As Global.System.Nullable(Of Single),  _
                    ByVal Original_BuddyEmergencyNumber001 As String,  _
                    ByVal Original_BuddyEmergencyNumber002 As String,  _
                    ByVal Original_BuddyEmergencyNumber003 As String,  _
                    ByVal Original_BuddyEmergencyNumber004 As String,  _
                    ByVal Original_BuddyEmergencyText001 As String,  _
                    ByVal Original_BuddyEmergencyText002 As String,  _
                    ByVal Original_BuddyEmergencyText003 As String,  _
                    ByVal Original_BuddyEmergencyText004 As String,  _
                    ByVal Original_BuddyInfo As String,  _
                    ByVal Original_BuddyJoinDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_BuddyMembershipRenualDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_BuddyMembershipType As String,  _
                    ByVal Original_BuddyNorthan As Global.System.Nullable(Of Single),  _
                    ByVal Original_BuddyNorthanDec As Global.System.Nullable(Of Single),  _
                    ByVal Original_BuddyNorthanMin As Global.System.Nullable(Of Single),  _
                    ByVal Original_BuddyNorthanSec As Global.System.Nullable(Of Single),  _
                    ByVal Original_BuddyNumberInteger001 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_BuddyNumberInteger002 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_BuddyNumberInteger003 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_BuddyNumberInteger004 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_BuddyNumberInteger005 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_BuddyNumberSingle001 As Global.System.Nullable(Of Single),  _
                    ByVal Original_BuddyNumberSingle002 As Global.System.Nullable(Of Single),  _
                    ByVal Original_BuddyNumberSingle003 As Global.System.Nullable(Of Single),  _
                    ByVal Original_BuddyNumberSingle004 As Global.System.Nullable(Of Single),  _
                    ByVal Original_BuddyNumberSingle005 As Global.System.Nullable(Of Single),  _
                    ByVal Original_BuddyQualififation As String,  _
                    ByVal Original_BuddySketch As String,  _
                    ByVal Original_BuddyText001 As String,  _
                    ByVal Original_BuddyText002 As String,  _
                    ByVal Original_BuddyText003 As String,  _
                    ByVal Original_BuddyText004 As String,  _
                    ByVal Original_BuddyText005 As String,  _
                    ByVal Original_BuddyText006 As String,  _
                    ByVal Original_BuddyText007 As String,  _
                    ByVal Original_BuddyText008 As String,  _
                    ByVal Original_BuddyText009 As String,  _
                    ByVal Original_BuddyText010 As String,  _
                    ByVal Original_BuddyTrainingOrganization As String,  _
                    ByVal Original_BuddyYesNo001 As Boolean,  _
                    ByVal Original_BuddyYesNo002 As Boolean,  _
                    ByVal Original_BuddyYesNo003 As Boolean,  _
                    ByVal Original_BuddyYesNo004 As Boolean,  _
                    ByVal Original_BuddyYesNo005 As Boolean,  _
                    ByVal Original_BuddyYesNo006 As Boolean,  _
                    ByVal Original_BuddyYesNo007 As Boolean,  _
                    ByVal Original_BuddyYesNo008 As Boolean,  _
                    ByVal Original_BuddyYesNo009 As Boolean,  _
                    ByVal Original_BuddyYesNo010 As Boolean) As Integer
            If (BuddyID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(BuddyID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (BuddyFirstName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(BuddyFirstName,String)
            End If
            If (BuddyLastName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(BuddyLastName,String)
            End If
            If (BuddyHouseNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(BuddyHouseNumber,String)
            End If
            If (BuddyStreet Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(BuddyStreet,String)
            End If
            If (BuddyTown Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(BuddyTown,String)
            End If
            If (BuddyCounty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(BuddyCounty,String)
            End If
            If (BuddyCountry Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(BuddyCountry,String)
            End If
            If (BuddyPostCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(BuddyPostCode,String)
            End If
            If (BuddyAddress Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(BuddyAddress,String)
            End If
            If (BuddyPhoneNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(BuddyPhoneNumber,String)
            End If
            If (BuddyMobileNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(BuddyMobileNumber,String)
            End If
            If (BuddyEmail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(BuddyEmail,String)
            End If
            If (BuddyWebPage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(BuddyWebPage,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(BuddyInstructor,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(BuddyDiveMaster,Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(BuddyRescue,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(BuddyBuddy,Boolean)
            If (BuddyClubName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(BuddyClubName,String)
            End If
            If (BuddyClubAddress Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(BuddyClubAddress,String)
            End If
            If (BuddyClubPhoneNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(BuddyClubPhoneNumber,String)
            End If
            If (BuddyClubEMail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(BuddyClubEMail,String)
            End If
            If (BuddyClubWebPage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(BuddyClubWebPage,String)
            End If
            If (BuddyNotes Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(BuddyNotes,String)
            End If
            If (BuddyPhoto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(BuddyPhoto,String)
            End If
            If (BuddyFirstAndLastName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(BuddyFirstAndLastName,String)
            End If
            If (BuddyCertificateNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(BuddyCertificateNumber,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(BuddyFitPhoto,Boolean)
            If (BuddyAltatude.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(BuddyAltatude.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (BuddyAltatudeDec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(BuddyAltatudeDec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (BuddyDate001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(BuddyDate001.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (BuddyDate002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(BuddyDate002.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (BuddyDate003.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(BuddyDate003.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (BuddyDate004.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(BuddyDate004.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (BuddyDate005.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(BuddyDate005.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (BuddyDate006.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(BuddyDate006.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (BuddyDate007.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(BuddyDate007.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (BuddyDate008.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(BuddyDate008.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (BuddyDate009.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(BuddyDate009.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (BuddyDate010.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(BuddyDate010.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (BuddyDetails Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(BuddyDetails,String)
            End If
            If (BuddyEastern.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(BuddyEastern.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (BuddyEasternDec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(BuddyEasternDec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (BuddyEasternMin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(BuddyEasternMin.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (BuddyEasternSec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(BuddyEasternSec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (BuddyEmergencyNumber001 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(BuddyEmergencyNumber001,String)
            End If
            If (BuddyEmergencyNumber002 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(BuddyEmergencyNumber002,String)
            End If
            If (BuddyEmergencyNumber003 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(BuddyEmergencyNumber003,String)
            End If
            If (BuddyEmergencyNumber004 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(BuddyEmergencyNumber004,String)
            End If
            If (BuddyEmergencyText001 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(BuddyEmergencyText001,String)
            End If
            If (BuddyEmergencyText002 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(BuddyEmergencyText002,String)
            End If
            If (BuddyEmergencyText003 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(BuddyEmergencyText003,String)
            End If
            If (BuddyEmergencyText004 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(BuddyEmergencyText004,String)
            End If
            If (BuddyInfo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(BuddyInfo,String)
            End If
            If (BuddyJoinDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(BuddyJoinDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (BuddyMembershipRenualDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(BuddyMembershipRenualDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (BuddyMembershipType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(BuddyMembershipType,String)
            End If
            If (BuddyNorthan.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(BuddyNorthan.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (BuddyNorthanDec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(BuddyNorthanDec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (BuddyNorthanMin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(BuddyNorthanMin.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (BuddyNorthanSec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(BuddyNorthanSec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (BuddyNumberInteger001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(BuddyNumberInteger001.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (BuddyNumberInteger002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(BuddyNumberInteger002.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (BuddyNumberInteger003.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(BuddyNumberInteger003.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (BuddyNumberInteger004.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(BuddyNumberInteger004.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (BuddyNumberInteger005.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(BuddyNumberInteger005.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (BuddyNumberSingle001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(BuddyNumberSingle001.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (BuddyNumberSingle002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(BuddyNumberSingle002.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (BuddyNumberSingle003.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(BuddyNumberSingle003.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (BuddyNumberSingle004.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(BuddyNumberSingle004.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (BuddyNumberSingle005.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(BuddyNumberSingle005.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (BuddyQualififation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(BuddyQualififation,String)
            End If
            If (BuddySketch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(BuddySketch,String)
            End If
            If (BuddyText001 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(BuddyText001,String)
            End If
            If (BuddyText002 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(BuddyText002,String)
            End If
            If (BuddyText003 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(BuddyText003,String)
            End If
            If (BuddyText004 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(BuddyText004,String)
            End If
            If (BuddyText005 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(BuddyText005,String)
            End If
            If (BuddyText006 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(BuddyText006,String)
            End If
            If (BuddyText007 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(BuddyText007,String)
            End If
            If (BuddyText008 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(BuddyText008,String)
            End If
            If (BuddyText009 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(BuddyText009,String)
            End If
            If (BuddyText010 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(BuddyText010,String)
            End If
            If (BuddyTrainingOrganization Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(BuddyTrainingOrganization,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(BuddyYesNo001,Boolean)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(BuddyYesNo002,Boolean)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(BuddyYesNo003,Boolean)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(BuddyYesNo004,Boolean)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(BuddyYesNo005,Boolean)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(BuddyYesNo006,Boolean)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(BuddyYesNo007,Boolean)
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(BuddyYesNo008,Boolean)
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(BuddyYesNo009,Boolean)
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(BuddyYesNo010,Boolean)
            If (Original_BuddyID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_BuddyID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyFirstName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_BuddyFirstName,String)
            End If
            If (Original_BuddyLastName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_BuddyLastName,String)
            End If
            If (Original_BuddyHouseNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_BuddyHouseNumber,String)
            End If
            If (Original_BuddyStreet Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_BuddyStreet,String)
            End If
            If (Original_BuddyTown Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_BuddyTown,String)
            End If
            If (Original_BuddyCounty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_BuddyCounty,String)
            End If
            If (Original_BuddyCountry Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_BuddyCountry,String)
            End If
            If (Original_BuddyPostCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_BuddyPostCode,String)
            End If
            If (Original_BuddyAddress Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_BuddyAddress,String)
            End If
            If (Original_BuddyPhoneNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_BuddyPhoneNumber,String)
            End If
            If (Original_BuddyMobileNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_BuddyMobileNumber,String)
            End If
            If (Original_BuddyEmail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_BuddyEmail,String)
            End If
            If (Original_BuddyWebPage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_BuddyWebPage,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_BuddyInstructor,Boolean)
            Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_BuddyDiveMaster,Boolean)
            Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_BuddyRescue,Boolean)
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_BuddyBuddy,Boolean)
            If (Original_BuddyClubName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_BuddyClubName,String)
            End If
            If (Original_BuddyClubAddress Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_BuddyClubAddress,String)
            End If
            If (Original_BuddyClubPhoneNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_BuddyClubPhoneNumber,String)
            End If
            If (Original_BuddyClubEMail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_BuddyClubEMail,String)
            End If
            If (Original_BuddyClubWebPage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_BuddyClubWebPage,String)
            End If
            If (Original_BuddyNotes Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_BuddyNotes,String)
            End If
            If (Original_BuddyPhoto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_BuddyPhoto,String)
            End If
            If (Original_BuddyFirstAndLastName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_BuddyFirstAndLastName,String)
            End If
            If (Original_BuddyCertificateNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_BuddyCertificateNumber,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_BuddyFitPhoto,Boolean)
            If (Original_BuddyAltatude.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_BuddyAltatude.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyAltatudeDec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_BuddyAltatudeDec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyDate001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_BuddyDate001.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyDate002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_BuddyDate002.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyDate003.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_BuddyDate003.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyDate004.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_BuddyDate004.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyDate005.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_BuddyDate005.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyDate006.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_BuddyDate006.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyDate007.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_BuddyDate007.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyDate008.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_BuddyDate008.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyDate009.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_BuddyDate009.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyDate010.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_BuddyDate010.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyDetails Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_BuddyDetails,String)
            End If
            If (Original_BuddyEastern.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_BuddyEastern.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyEasternDec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_BuddyEasternDec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyEasternMin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_BuddyEasternMin.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyEasternSec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_BuddyEasternSec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyEmergencyNumber001 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_BuddyEmergencyNumber001,String)
            End If
            If (Original_BuddyEmergencyNumber002 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_BuddyEmergencyNumber002,String)
            End If
            If (Original_BuddyEmergencyNumber003 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_BuddyEmergencyNumber003,String)
            End If
            If (Original_BuddyEmergencyNumber004 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_BuddyEmergencyNumber004,String)
            End If
            If (Original_BuddyEmergencyText001 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_BuddyEmergencyText001,String)
            End If
            If (Original_BuddyEmergencyText002 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_BuddyEmergencyText002,String)
            End If
            If (Original_BuddyEmergencyText003 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_BuddyEmergencyText003,String)
            End If
            If (Original_BuddyEmergencyText004 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_BuddyEmergencyText004,String)
            End If
            If (Original_BuddyInfo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_BuddyInfo,String)
            End If
            If (Original_BuddyJoinDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_BuddyJoinDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyMembershipRenualDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_BuddyMembershipRenualDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyMembershipType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_BuddyMembershipType,String)
            End If
            If (Original_BuddyNorthan.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_BuddyNorthan.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyNorthanDec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_BuddyNorthanDec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyNorthanMin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_BuddyNorthanMin.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyNorthanSec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_BuddyNorthanSec.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyNumberInteger001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_BuddyNumberInteger001.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyNumberInteger002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_BuddyNumberInteger002.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyNumberInteger003.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_BuddyNumberInteger003.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyNumberInteger004.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_BuddyNumberInteger004.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyNumberInteger005.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_BuddyNumberInteger005.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyNumberSingle001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_BuddyNumberSingle001.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyNumberSingle002.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_BuddyNumberSingle002.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyNumberSingle003.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_BuddyNumberSingle003.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyNumberSingle004.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_BuddyNumberSingle004.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyNumberSingle005.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_BuddyNumberSingle005.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = Global.System.DBNull.Value
            End If
            If (Original_BuddyQualififation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_BuddyQualififation,String)
            End If
            If (Original_BuddySketch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_BuddySketch,String)
            End If
            If (Original_BuddyText001 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_BuddyText001,String)
            End If
            If (Original_BuddyText002 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_BuddyText002,String)
            End If
            If (Original_BuddyText003 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_BuddyText003,String)
            End If
            If (Original_BuddyText004 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_BuddyText004,String)
            End If
            If (Original_BuddyText005 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_BuddyText005,String)
            End If
            If (Original_BuddyText006 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Original_BuddyText006,String)
            End If
            If (Original_BuddyText007 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(Original_BuddyText007,String)
            End If
            If (Original_BuddyText008 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(Original_BuddyText008,String)
            End If
            If (Original_BuddyText009 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(Original_BuddyText009,String)
            End If
            If (Original_BuddyText010 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(Original_BuddyText010,String)
            End If
            If (Original_BuddyTrainingOrganization Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(Original_BuddyTrainingOrganization,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(261).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(262).Value = CType(Original_BuddyYesNo001,Boolean)
            Me.Adapter.UpdateCommand.Parameters(263).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(264).Value = CType(Original_BuddyYesNo002,Boolean)
            Me.Adapter.UpdateCommand.Parameters(265).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(266).Value = CType(Original_BuddyYesNo003,Boolean)
            Me.Adapter.UpdateCommand.Parameters(267).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(268).Value = CType(Original_BuddyYesNo004,Boolean)
            Me.Adapter.UpdateCommand.Parameters(269).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(270).Value = CType(Original_BuddyYesNo005,Boolean)
            Me.Adapter.UpdateCommand.Parameters(271).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(272).Value = CType(Original_BuddyYesNo006,Boolean)
            Me.Adapter.UpdateCommand.Parameters(273).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(274).Value = CType(Original_BuddyYesNo007,Boolean)
            Me.Adapter.UpdateCommand.Parameters(275).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(276).Value = CType(Original_BuddyYesNo008,Boolean)
            Me.Adapter.UpdateCommand.Parameters(277).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(278).Value = CType(Original_BuddyYesNo009,Boolean)
            Me.Adapter.UpdateCommand.Parameters(279).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(280).Value = CType(Original_BuddyYesNo010,Boolean)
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
