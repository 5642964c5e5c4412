Partial Public Class A_BuddyDetailsACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BuddyDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of BuddyDetailsRow)
        
        Private columnBuddyID As Global.System.Data.DataColumn
        
        Private columnBuddyFirstName As Global.System.Data.DataColumn
        
        Private columnBuddyLastName As Global.System.Data.DataColumn
        
        Private columnBuddyHouseNumber As Global.System.Data.DataColumn
        
        Private columnBuddyStreet As Global.System.Data.DataColumn
        
        Private columnBuddyTown As Global.System.Data.DataColumn
        
        Private columnBuddyCounty As Global.System.Data.DataColumn
        
        Private columnBuddyCountry As Global.System.Data.DataColumn
        
        Private columnBuddyPostCode As Global.System.Data.DataColumn
        
        Private columnBuddyAddress As Global.System.Data.DataColumn
        
        Private columnBuddyPhoneNumber As Global.System.Data.DataColumn
        
        Private columnBuddyMobileNumber As Global.System.Data.DataColumn
        
        Private columnBuddyEmail As Global.System.Data.DataColumn
        
        Private columnBuddyWebPage As Global.System.Data.DataColumn
        
        Private columnBuddyInstructor As Global.System.Data.DataColumn
        
        Private columnBuddyDiveMaster As Global.System.Data.DataColumn
        
        Private columnBuddyRescue As Global.System.Data.DataColumn
        
        Private columnBuddyBuddy As Global.System.Data.DataColumn
        
        Private columnBuddyClubName As Global.System.Data.DataColumn
        
        Private columnBuddyClubAddress As Global.System.Data.DataColumn
        
        Private columnBuddyClubPhoneNumber As Global.System.Data.DataColumn
        
        Private columnBuddyClubEMail As Global.System.Data.DataColumn
        
        Private columnBuddyClubWebPage As Global.System.Data.DataColumn
        
        Private columnBuddyNotes As Global.System.Data.DataColumn
        
        Private columnBuddyPhoto As Global.System.Data.DataColumn
        
        Private columnBuddyFirstAndLastName As Global.System.Data.DataColumn
        
        Private columnBuddyCertificateNumber As Global.System.Data.DataColumn
        
        Private columnBuddyFitPhoto As Global.System.Data.DataColumn
        
        Private columnBuddyDetails As Global.System.Data.DataColumn
        
        Private columnBuddyInfo As Global.System.Data.DataColumn
        
        Private columnBuddyNorthan As Global.System.Data.DataColumn
        
        Private columnBuddyNorthanDec As Global.System.Data.DataColumn
        
        Private columnBuddyNorthanMin As Global.System.Data.DataColumn
        
        Private columnBuddyNorthanSec As Global.System.Data.DataColumn
        
        Private columnBuddyEastern As Global.System.Data.DataColumn
        
        Private columnBuddyEasternDec As Global.System.Data.DataColumn
        
        Private columnBuddyEasternMin As Global.System.Data.DataColumn
        
        Private columnBuddyEasternSec As Global.System.Data.DataColumn
        
        Private columnBuddyAltatude As Global.System.Data.DataColumn
        
        Private columnBuddyAltatudeDec As Global.System.Data.DataColumn
        
        Private columnBuddyEmergencyText001 As Global.System.Data.DataColumn
        
        Private columnBuddyEmergencyNumber001 As Global.System.Data.DataColumn
        
        Private columnBuddyEmergencyText002 As Global.System.Data.DataColumn
        
        Private columnBuddyEmergencyNumber002 As Global.System.Data.DataColumn
        
        Private columnBuddyEmergencyText003 As Global.System.Data.DataColumn
        
        Private columnBuddyEmergencyNumber003 As Global.System.Data.DataColumn
        
        Private columnBuddyEmergencyText004 As Global.System.Data.DataColumn
        
        Private columnBuddyEmergencyNumber004 As Global.System.Data.DataColumn
        
        Private columnBuddySketch As Global.System.Data.DataColumn
        
        Private columnBuddyJoinDate As Global.System.Data.DataColumn
        
        Private columnBuddyMembershipType As Global.System.Data.DataColumn
        
        Private columnBuddyMembershipRenualDate As Global.System.Data.DataColumn
        
        Private columnBuddyTrainingOrganization As Global.System.Data.DataColumn
        
        Private columnBuddyQualififation As Global.System.Data.DataColumn
        
        Private columnBuddyText001 As Global.System.Data.DataColumn
        
        Private columnBuddyText002 As Global.System.Data.DataColumn
        
        Private columnBuddyText003 As Global.System.Data.DataColumn
        
        Private columnBuddyText004 As Global.System.Data.DataColumn
        
        Private columnBuddyText005 As Global.System.Data.DataColumn
        
        Private columnBuddyText006 As Global.System.Data.DataColumn
        
        Private columnBuddyText007 As Global.System.Data.DataColumn
        
        Private columnBuddyText008 As Global.System.Data.DataColumn
        
        Private columnBuddyText009 As Global.System.Data.DataColumn
        
        Private columnBuddyText010 As Global.System.Data.DataColumn
        
        Private columnBuddyNumberInteger001 As Global.System.Data.DataColumn
        
        Private columnBuddyNumberInteger002 As Global.System.Data.DataColumn
        
        Private columnBuddyNumberInteger003 As Global.System.Data.DataColumn
        
        Private columnBuddyNumberInteger004 As Global.System.Data.DataColumn
        
        Private columnBuddyNumberInteger005 As Global.System.Data.DataColumn
        
        Private columnBuddyNumberSingle001 As Global.System.Data.DataColumn
        
        Private columnBuddyNumberSingle002 As Global.System.Data.DataColumn
        
        Private columnBuddyNumberSingle003 As Global.System.Data.DataColumn
        
        Private columnBuddyNumberSingle004 As Global.System.Data.DataColumn
        
        Private columnBuddyNumberSingle005 As Global.System.Data.DataColumn
        
        Private columnBuddyDate001 As Global.System.Data.DataColumn
        
        Private columnBuddyDate002 As Global.System.Data.DataColumn
        
        Private columnBuddyDate003 As Global.System.Data.DataColumn
        
        Private columnBuddyDate004 As Global.System.Data.DataColumn
        
        Private columnBuddyDate005 As Global.System.Data.DataColumn
        
        Private columnBuddyDate006 As Global.System.Data.DataColumn
        
        Private columnBuddyDate007 As Global.System.Data.DataColumn
        
        Private columnBuddyDate008 As Global.System.Data.DataColumn
        
        Private columnBuddyDate009 As Global.System.Data.DataColumn
        
        Private columnBuddyDate010 As Global.System.Data.DataColumn
        
        Private columnBuddyYesNo001 As Global.System.Data.DataColumn
        
        Private columnBuddyYesNo002 As Global.System.Data.DataColumn
        
        Private columnBuddyYesNo003 As Global.System.Data.DataColumn
        
        Private columnBuddyYesNo004 As Global.System.Data.DataColumn
        
        Private columnBuddyYesNo005 As Global.System.Data.DataColumn
        
        Private columnBuddyYesNo006 As Global.System.Data.DataColumn
        
        Private columnBuddyYesNo007 As Global.System.Data.DataColumn
        
        Private columnBuddyYesNo008 As Global.System.Data.DataColumn
        
        Private columnBuddyYesNo009 As Global.System.Data.DataColumn
        
        Private columnBuddyYesNo010 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddBuddyDetailsRow( _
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
                    ByVal BuddyDetails As String,  _
                    ByVal BuddyInfo As String,  _
                    ByVal BuddyNorthan As Single,  _
                    ByVal BuddyNorthanDec As Single,  _
                    ByVal BuddyNorthanMin As Single,  _
                    ByVal BuddyNorthanSec As Single,  _
                    ByVal BuddyEastern As Single,  _
                    ByVal BuddyEasternDec As Single,  _
                    ByVal BuddyEasternMin As Single,  _
                    ByVal BuddyEasternSec As Single,  _
                    ByVal BuddyAltatude As Single,  _
                    ByVal BuddyAltatudeDec As Single,  _
                    ByVal BuddyEmergencyText001 As String,  _
                    ByVal BuddyEmergencyNumber001 As String,  _
                    ByVal BuddyEmergencyText002 As String,  _
                    ByVal BuddyEmergencyNumber002 As String,  _
                    ByVal BuddyEmergencyText003 As String,  _
                    ByVal BuddyEmergencyNumber003 As String,  _
                    ByVal BuddyEmergencyText004 As String,  _
                    ByVal BuddyEmergencyNumber004 As String,  _
                    ByVal BuddySketch As String,  _
                    ByVal BuddyJoinDate As Date,  _
                    ByVal BuddyMembershipType As String,  _
                    ByVal BuddyMembershipRenualDate As Date,  _
                    ByVal BuddyTrainingOrganization As String,  _
                    ByVal BuddyQualififation As String,  _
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
                    ByVal BuddyNumberInteger001 As Integer,  _
                    ByVal BuddyNumberInteger002 As Integer,  _
                    ByVal BuddyNumberInteger003 As Integer,  _
                    ByVal BuddyNumberInteger004 As Integer,  _
                    ByVal BuddyNumberInteger005 As Integer,  _
                    ByVal BuddyNumberSingle001 As Single,  _
                    ByVal BuddyNumberSingle002 As Single,  _
                    ByVal BuddyNumberSingle003 As Single,  _
                    ByVal BuddyNumberSingle004 As Single,  _
                    ByVal BuddyNumberSingle005 As Single,  _
                    ByVal BuddyDate001 As Date,  _
                    ByVal BuddyDate002 As Date,  _
                    ByVal BuddyDate003 As Date,  _
                    ByVal BuddyDate004 As Date,  _
                    ByVal BuddyDate005 As Date,  _
                    ByVal BuddyDate006 As Date,  _
                    ByVal BuddyDate007 As Date,  _
                    ByVal BuddyDate008 As Date,  _
                    ByVal BuddyDate009 As Date,  _
                    ByVal BuddyDate010 As Date,  _
                    ByVal BuddyYesNo001 As Boolean,  _
                    ByVal BuddyYesNo002 As Boolean,  _
                    ByVal BuddyYesNo003 As Boolean,  _
                    ByVal BuddyYesNo004 As Boolean,  _
                    ByVal BuddyYesNo005 As Boolean,  _
                    ByVal BuddyYesNo006 As Boolean,  _
                    ByVal BuddyYesNo007 As Boolean,  _
                    ByVal BuddyYesNo008 As Boolean,  _
                    ByVal BuddyYesNo009 As Boolean,  _
                    ByVal BuddyYesNo010 As Boolean) As BuddyDetailsRow
            Dim rowBuddyDetailsRow As BuddyDetailsRow = CType(Me.NewRow,BuddyDetailsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, BuddyFirstName, BuddyLastName, BuddyHouseNumber, BuddyStreet, BuddyTown, BuddyCounty, BuddyCountry, BuddyPostCode, BuddyAddress, BuddyPhoneNumber, BuddyMobileNumber, BuddyEmail, BuddyWebPage, BuddyInstructor, BuddyDiveMaster, BuddyRescue, BuddyBuddy, BuddyClubName, BuddyClubAddress, BuddyClubPhoneNumber, BuddyClubEMail, BuddyClubWebPage, BuddyNotes, BuddyPhoto, BuddyFirstAndLastName, BuddyCertificateNumber, BuddyFitPhoto, BuddyDetails, BuddyInfo, BuddyNorthan, BuddyNorthanDec, BuddyNorthanMin, BuddyNorthanSec, BuddyEastern, BuddyEasternDec, BuddyEasternMin, BuddyEasternSec, BuddyAltatude, BuddyAltatudeDec, BuddyEmergencyText001, BuddyEmergencyNumber001, BuddyEmergencyText002, BuddyEmergencyNumber002, BuddyEmergencyText003, BuddyEmergencyNumber003, BuddyEmergencyText004, BuddyEmergencyNumber004, BuddySketch, BuddyJoinDate, BuddyMembershipType, BuddyMembershipRenualDate, BuddyTrainingOrganization, BuddyQualififation, BuddyText001, BuddyText002, BuddyText003, BuddyText004, BuddyText005, BuddyText006, BuddyText007, BuddyText008, BuddyText009, BuddyText010, BuddyNumberInteger001, BuddyNumberInteger002, BuddyNumberInteger003, BuddyNumberInteger004, BuddyNumberInteger005, BuddyNumberSingle001, BuddyNumberSingle002, BuddyNumberSingle003, BuddyNumberSingle004, BuddyNumberSingle005, BuddyDate001, BuddyDate002, BuddyDate003, BuddyDate004, BuddyDate005, BuddyDate006, BuddyDate007, BuddyDate008, BuddyDate009, BuddyDate010, BuddyYesNo001, BuddyYesNo002, BuddyYesNo003, BuddyYesNo004, BuddyYesNo005, BuddyYesNo006, BuddyYesNo007, BuddyYesNo008, BuddyYesNo009, BuddyYesNo010}
            rowBuddyDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBuddyDetailsRow)
            Return rowBuddyDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByBuddyID(ByVal BuddyID As Integer) As BuddyDetailsRow
            Return CType(Me.Rows.Find(New Object() {BuddyID}),BuddyDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BuddyDetailsDataTable = CType(MyBase.Clone,BuddyDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BuddyDetailsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBuddyID = MyBase.Columns("BuddyID")
            Me.columnBuddyFirstName = MyBase.Columns("BuddyFirstName")
            Me.columnBuddyLastName = MyBase.Columns("BuddyLastName")
            Me.columnBuddyHouseNumber = MyBase.Columns("BuddyHouseNumber")
            Me.columnBuddyStreet = MyBase.Columns("BuddyStreet")
            Me.columnBuddyTown = MyBase.Columns("BuddyTown")
            Me.columnBuddyCounty = MyBase.Columns("BuddyCounty")
            Me.columnBuddyCountry = MyBase.Columns("BuddyCountry")
            Me.columnBuddyPostCode = MyBase.Columns("BuddyPostCode")
            Me.columnBuddyAddress = MyBase.Columns("BuddyAddress")
            Me.columnBuddyPhoneNumber = MyBase.Columns("BuddyPhoneNumber")
            Me.columnBuddyMobileNumber = MyBase.Columns("BuddyMobileNumber")
            Me.columnBuddyEmail = MyBase.Columns("BuddyEmail")
            Me.columnBuddyWebPage = MyBase.Columns("BuddyWebPage")
            Me.columnBuddyInstructor = MyBase.Columns("BuddyInstructor")
            Me.columnBuddyDiveMaster = MyBase.Columns("BuddyDiveMaster")
            Me.columnBuddyRescue = MyBase.Columns("BuddyRescue")
            Me.columnBuddyBuddy = MyBase.Columns("BuddyBuddy")
            Me.columnBuddyClubName = MyBase.Columns("BuddyClubName")
            Me.columnBuddyClubAddress = MyBase.Columns("BuddyClubAddress")
            Me.columnBuddyClubPhoneNumber = MyBase.Columns("BuddyClubPhoneNumber")
            Me.columnBuddyClubEMail = MyBase.Columns("BuddyClubEMail")
            Me.columnBuddyClubWebPage = MyBase.Columns("BuddyClubWebPage")
            Me.columnBuddyNotes = MyBase.Columns("BuddyNotes")
            Me.columnBuddyPhoto = MyBase.Columns("BuddyPhoto")
            Me.columnBuddyFirstAndLastName = MyBase.Columns("BuddyFirstAndLastName")
            Me.columnBuddyCertificateNumber = MyBase.Columns("BuddyCertificateNumber")
            Me.columnBuddyFitPhoto = MyBase.Columns("BuddyFitPhoto")
            Me.columnBuddyDetails = MyBase.Columns("BuddyDetails")
            Me.columnBuddyInfo = MyBase.Columns("BuddyInfo")
            Me.columnBuddyNorthan = MyBase.Columns("BuddyNorthan")
            Me.columnBuddyNorthanDec = MyBase.Columns("BuddyNorthanDec")
            Me.columnBuddyNorthanMin = MyBase.Columns("BuddyNorthanMin")
            Me.columnBuddyNorthanSec = MyBase.Columns("BuddyNorthanSec")
            Me.columnBuddyEastern = MyBase.Columns("BuddyEastern")
            Me.columnBuddyEasternDec = MyBase.Columns("BuddyEasternDec")
            Me.columnBuddyEasternMin = MyBase.Columns("BuddyEasternMin")
            Me.columnBuddyEasternSec = MyBase.Columns("BuddyEasternSec")
            Me.columnBuddyAltatude = MyBase.Columns("BuddyAltatude")
            Me.columnBuddyAltatudeDec = MyBase.Columns("BuddyAltatudeDec")
            Me.columnBuddyEmergencyText001 = MyBase.Columns("BuddyEmergencyText001")
            Me.columnBuddyEmergencyNumber001 = MyBase.Columns("BuddyEmergencyNumber001")
            Me.columnBuddyEmergencyText002 = MyBase.Columns("BuddyEmergencyText002")
            Me.columnBuddyEmergencyNumber002 = MyBase.Columns("BuddyEmergencyNumber002")
            Me.columnBuddyEmergencyText003 = MyBase.Columns("BuddyEmergencyText003")
            Me.columnBuddyEmergencyNumber003 = MyBase.Columns("BuddyEmergencyNumber003")
            Me.columnBuddyEmergencyText004 = MyBase.Columns("BuddyEmergencyText004")
            Me.columnBuddyEmergencyNumber004 = MyBase.Columns("BuddyEmergencyNumber004")
            Me.columnBuddySketch = MyBase.Columns("BuddySketch")
            Me.columnBuddyJoinDate = MyBase.Columns("BuddyJoinDate")
            Me.columnBuddyMembershipType = MyBase.Columns("BuddyMembershipType")
            Me.columnBuddyMembershipRenualDate = MyBase.Columns("BuddyMembershipRenualDate")
            Me.columnBuddyTrainingOrganization = MyBase.Columns("BuddyTrainingOrganization")
            Me.columnBuddyQualififation = MyBase.Columns("BuddyQualififation")
            Me.columnBuddyText001 = MyBase.Columns("BuddyText001")
            Me.columnBuddyText002 = MyBase.Columns("BuddyText002")
            Me.columnBuddyText003 = MyBase.Columns("BuddyText003")
            Me.columnBuddyText004 = MyBase.Columns("BuddyText004")
            Me.columnBuddyText005 = MyBase.Columns("BuddyText005")
            Me.columnBuddyText006 = MyBase.Columns("BuddyText006")
            Me.columnBuddyText007 = MyBase.Columns("BuddyText007")
            Me.columnBuddyText008 = MyBase.Columns("BuddyText008")
            Me.columnBuddyText009 = MyBase.Columns("BuddyText009")
            Me.columnBuddyText010 = MyBase.Columns("BuddyText010")
            Me.columnBuddyNumberInteger001 = MyBase.Columns("BuddyNumberInteger001")
            Me.columnBuddyNumberInteger002 = MyBase.Columns("BuddyNumberInteger002")
            Me.columnBuddyNumberInteger003 = MyBase.Columns("BuddyNumberInteger003")
            Me.columnBuddyNumberInteger004 = MyBase.Columns("BuddyNumberInteger004")
            Me.columnBuddyNumberInteger005 = MyBase.Columns("BuddyNumberInteger005")
            Me.columnBuddyNumberSingle001 = MyBase.Columns("BuddyNumberSingle001")
            Me.columnBuddyNumberSingle002 = MyBase.Columns("BuddyNumberSingle002")
            Me.columnBuddyNumberSingle003 = MyBase.Columns("BuddyNumberSingle003")
            Me.columnBuddyNumberSingle004 = MyBase.Columns("BuddyNumberSingle004")
            Me.columnBuddyNumberSingle005 = MyBase.Columns("BuddyNumberSingle005")
            Me.columnBuddyDate001 = MyBase.Columns("BuddyDate001")
            Me.columnBuddyDate002 = MyBase.Columns("BuddyDate002")
            Me.columnBuddyDate003 = MyBase.Columns("BuddyDate003")
            Me.columnBuddyDate004 = MyBase.Columns("BuddyDate004")
            Me.columnBuddyDate005 = MyBase.Columns("BuddyDate005")
            Me.columnBuddyDate006 = MyBase.Columns("BuddyDate006")
            Me.columnBuddyDate007 = MyBase.Columns("BuddyDate007")
            Me.columnBuddyDate008 = MyBase.Columns("BuddyDate008")
            Me.columnBuddyDate009 = MyBase.Columns("BuddyDate009")
            Me.columnBuddyDate010 = MyBase.Columns("BuddyDate010")
            Me.columnBuddyYesNo001 = MyBase.Columns("BuddyYesNo001")
            Me.columnBuddyYesNo002 = MyBase.Columns("BuddyYesNo002")
            Me.columnBuddyYesNo003 = MyBase.Columns("BuddyYesNo003")
            Me.columnBuddyYesNo004 = MyBase.Columns("BuddyYesNo004")
            Me.columnBuddyYesNo005 = MyBase.Columns("BuddyYesNo005")
            Me.columnBuddyYesNo006 = MyBase.Columns("BuddyYesNo006")
            Me.columnBuddyYesNo007 = MyBase.Columns("BuddyYesNo007")
            Me.columnBuddyYesNo008 = MyBase.Columns("BuddyYesNo008")
            Me.columnBuddyYesNo009 = MyBase.Columns("BuddyYesNo009")
            Me.columnBuddyYesNo010 = MyBase.Columns("BuddyYesNo010")
        End Sub
    End Class
    
End Class
