Partial Public Class A_BuddyDetailsACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BuddyDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of BuddyDetailsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBuddyID = New Global.System.Data.DataColumn("BuddyID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyID)
            Me.columnBuddyFirstName = New Global.System.Data.DataColumn("BuddyFirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyFirstName)
            Me.columnBuddyLastName = New Global.System.Data.DataColumn("BuddyLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyLastName)
            Me.columnBuddyHouseNumber = New Global.System.Data.DataColumn("BuddyHouseNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyHouseNumber)
            Me.columnBuddyStreet = New Global.System.Data.DataColumn("BuddyStreet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyStreet)
            Me.columnBuddyTown = New Global.System.Data.DataColumn("BuddyTown", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyTown)
            Me.columnBuddyCounty = New Global.System.Data.DataColumn("BuddyCounty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyCounty)
            Me.columnBuddyCountry = New Global.System.Data.DataColumn("BuddyCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyCountry)
            Me.columnBuddyPostCode = New Global.System.Data.DataColumn("BuddyPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyPostCode)
            Me.columnBuddyAddress = New Global.System.Data.DataColumn("BuddyAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyAddress)
            Me.columnBuddyPhoneNumber = New Global.System.Data.DataColumn("BuddyPhoneNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyPhoneNumber)
            Me.columnBuddyMobileNumber = New Global.System.Data.DataColumn("BuddyMobileNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyMobileNumber)
            Me.columnBuddyEmail = New Global.System.Data.DataColumn("BuddyEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyEmail)
            Me.columnBuddyWebPage = New Global.System.Data.DataColumn("BuddyWebPage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyWebPage)
            Me.columnBuddyInstructor = New Global.System.Data.DataColumn("BuddyInstructor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyInstructor)
            Me.columnBuddyDiveMaster = New Global.System.Data.DataColumn("BuddyDiveMaster", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyDiveMaster)
            Me.columnBuddyRescue = New Global.System.Data.DataColumn("BuddyRescue", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyRescue)
            Me.columnBuddyBuddy = New Global.System.Data.DataColumn("BuddyBuddy", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyBuddy)
            Me.columnBuddyClubName = New Global.System.Data.DataColumn("BuddyClubName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyClubName)
            Me.columnBuddyClubAddress = New Global.System.Data.DataColumn("BuddyClubAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyClubAddress)
            Me.columnBuddyClubPhoneNumber = New Global.System.Data.DataColumn("BuddyClubPhoneNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyClubPhoneNumber)
            Me.columnBuddyClubEMail = New Global.System.Data.DataColumn("BuddyClubEMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyClubEMail)
            Me.columnBuddyClubWebPage = New Global.System.Data.DataColumn("BuddyClubWebPage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyClubWebPage)
            Me.columnBuddyNotes = New Global.System.Data.DataColumn("BuddyNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyNotes)
            Me.columnBuddyPhoto = New Global.System.Data.DataColumn("BuddyPhoto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyPhoto)
            Me.columnBuddyFirstAndLastName = New Global.System.Data.DataColumn("BuddyFirstAndLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyFirstAndLastName)
            Me.columnBuddyCertificateNumber = New Global.System.Data.DataColumn("BuddyCertificateNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyCertificateNumber)
            Me.columnBuddyFitPhoto = New Global.System.Data.DataColumn("BuddyFitPhoto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyFitPhoto)
            Me.columnBuddyDetails = New Global.System.Data.DataColumn("BuddyDetails", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyDetails)
            Me.columnBuddyInfo = New Global.System.Data.DataColumn("BuddyInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyInfo)
            Me.columnBuddyNorthan = New Global.System.Data.DataColumn("BuddyNorthan", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyNorthan)
            Me.columnBuddyNorthanDec = New Global.System.Data.DataColumn("BuddyNorthanDec", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyNorthanDec)
            Me.columnBuddyNorthanMin = New Global.System.Data.DataColumn("BuddyNorthanMin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyNorthanMin)
            Me.columnBuddyNorthanSec = New Global.System.Data.DataColumn("BuddyNorthanSec", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyNorthanSec)
            Me.columnBuddyEastern = New Global.System.Data.DataColumn("BuddyEastern", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyEastern)
            Me.columnBuddyEasternDec = New Global.System.Data.DataColumn("BuddyEasternDec", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyEasternDec)
            Me.columnBuddyEasternMin = New Global.System.Data.DataColumn("BuddyEasternMin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyEasternMin)
            Me.columnBuddyEasternSec = New Global.System.Data.DataColumn("BuddyEasternSec", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyEasternSec)
            Me.columnBuddyAltatude = New Global.System.Data.DataColumn("BuddyAltatude", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyAltatude)
            Me.columnBuddyAltatudeDec = New Global.System.Data.DataColumn("BuddyAltatudeDec", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyAltatudeDec)
            Me.columnBuddyEmergencyText001 = New Global.System.Data.DataColumn("BuddyEmergencyText001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyEmergencyText001)
            Me.columnBuddyEmergencyNumber001 = New Global.System.Data.DataColumn("BuddyEmergencyNumber001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyEmergencyNumber001)
            Me.columnBuddyEmergencyText002 = New Global.System.Data.DataColumn("BuddyEmergencyText002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyEmergencyText002)
            Me.columnBuddyEmergencyNumber002 = New Global.System.Data.DataColumn("BuddyEmergencyNumber002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyEmergencyNumber002)
            Me.columnBuddyEmergencyText003 = New Global.System.Data.DataColumn("BuddyEmergencyText003", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyEmergencyText003)
            Me.columnBuddyEmergencyNumber003 = New Global.System.Data.DataColumn("BuddyEmergencyNumber003", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyEmergencyNumber003)
            Me.columnBuddyEmergencyText004 = New Global.System.Data.DataColumn("BuddyEmergencyText004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyEmergencyText004)
            Me.columnBuddyEmergencyNumber004 = New Global.System.Data.DataColumn("BuddyEmergencyNumber004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyEmergencyNumber004)
            Me.columnBuddySketch = New Global.System.Data.DataColumn("BuddySketch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddySketch)
            Me.columnBuddyJoinDate = New Global.System.Data.DataColumn("BuddyJoinDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyJoinDate)
            Me.columnBuddyMembershipType = New Global.System.Data.DataColumn("BuddyMembershipType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyMembershipType)
            Me.columnBuddyMembershipRenualDate = New Global.System.Data.DataColumn("BuddyMembershipRenualDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyMembershipRenualDate)
            Me.columnBuddyTrainingOrganization = New Global.System.Data.DataColumn("BuddyTrainingOrganization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyTrainingOrganization)
            Me.columnBuddyQualififation = New Global.System.Data.DataColumn("BuddyQualififation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyQualififation)
            Me.columnBuddyText001 = New Global.System.Data.DataColumn("BuddyText001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyText001)
            Me.columnBuddyText002 = New Global.System.Data.DataColumn("BuddyText002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyText002)
            Me.columnBuddyText003 = New Global.System.Data.DataColumn("BuddyText003", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyText003)
            Me.columnBuddyText004 = New Global.System.Data.DataColumn("BuddyText004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyText004)
            Me.columnBuddyText005 = New Global.System.Data.DataColumn("BuddyText005", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyText005)
            Me.columnBuddyText006 = New Global.System.Data.DataColumn("BuddyText006", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyText006)
            Me.columnBuddyText007 = New Global.System.Data.DataColumn("BuddyText007", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyText007)
            Me.columnBuddyText008 = New Global.System.Data.DataColumn("BuddyText008", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyText008)
            Me.columnBuddyText009 = New Global.System.Data.DataColumn("BuddyText009", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyText009)
            Me.columnBuddyText010 = New Global.System.Data.DataColumn("BuddyText010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyText010)
            Me.columnBuddyNumberInteger001 = New Global.System.Data.DataColumn("BuddyNumberInteger001", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyNumberInteger001)
            Me.columnBuddyNumberInteger002 = New Global.System.Data.DataColumn("BuddyNumberInteger002", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyNumberInteger002)
            Me.columnBuddyNumberInteger003 = New Global.System.Data.DataColumn("BuddyNumberInteger003", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyNumberInteger003)
            Me.columnBuddyNumberInteger004 = New Global.System.Data.DataColumn("BuddyNumberInteger004", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyNumberInteger004)
            Me.columnBuddyNumberInteger005 = New Global.System.Data.DataColumn("BuddyNumberInteger005", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyNumberInteger005)
            Me.columnBuddyNumberSingle001 = New Global.System.Data.DataColumn("BuddyNumberSingle001", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyNumberSingle001)
            Me.columnBuddyNumberSingle002 = New Global.System.Data.DataColumn("BuddyNumberSingle002", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyNumberSingle002)
            Me.columnBuddyNumberSingle003 = New Global.System.Data.DataColumn("BuddyNumberSingle003", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyNumberSingle003)
            Me.columnBuddyNumberSingle004 = New Global.System.Data.DataColumn("BuddyNumberSingle004", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyNumberSingle004)
            Me.columnBuddyNumberSingle005 = New Global.System.Data.DataColumn("BuddyNumberSingle005", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyNumberSingle005)
            Me.columnBuddyDate001 = New Global.System.Data.DataColumn("BuddyDate001", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyDate001)
            Me.columnBuddyDate002 = New Global.System.Data.DataColumn("BuddyDate002", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyDate002)
            Me.columnBuddyDate003 = New Global.System.Data.DataColumn("BuddyDate003", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyDate003)
            Me.columnBuddyDate004 = New Global.System.Data.DataColumn("BuddyDate004", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyDate004)
            Me.columnBuddyDate005 = New Global.System.Data.DataColumn("BuddyDate005", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyDate005)
            Me.columnBuddyDate006 = New Global.System.Data.DataColumn("BuddyDate006", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyDate006)
            Me.columnBuddyDate007 = New Global.System.Data.DataColumn("BuddyDate007", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyDate007)
            Me.columnBuddyDate008 = New Global.System.Data.DataColumn("BuddyDate008", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyDate008)
            Me.columnBuddyDate009 = New Global.System.Data.DataColumn("BuddyDate009", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyDate009)
            Me.columnBuddyDate010 = New Global.System.Data.DataColumn("BuddyDate010", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyDate010)
            Me.columnBuddyYesNo001 = New Global.System.Data.DataColumn("BuddyYesNo001", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyYesNo001)
            Me.columnBuddyYesNo002 = New Global.System.Data.DataColumn("BuddyYesNo002", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyYesNo002)
            Me.columnBuddyYesNo003 = New Global.System.Data.DataColumn("BuddyYesNo003", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyYesNo003)
            Me.columnBuddyYesNo004 = New Global.System.Data.DataColumn("BuddyYesNo004", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyYesNo004)
            Me.columnBuddyYesNo005 = New Global.System.Data.DataColumn("BuddyYesNo005", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyYesNo005)
            Me.columnBuddyYesNo006 = New Global.System.Data.DataColumn("BuddyYesNo006", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyYesNo006)
            Me.columnBuddyYesNo007 = New Global.System.Data.DataColumn("BuddyYesNo007", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyYesNo007)
            Me.columnBuddyYesNo008 = New Global.System.Data.DataColumn("BuddyYesNo008", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyYesNo008)
            Me.columnBuddyYesNo009 = New Global.System.Data.DataColumn("BuddyYesNo009", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyYesNo009)
            Me.columnBuddyYesNo010 = New Global.System.Data.DataColumn("BuddyYesNo010", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuddyYesNo010)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBuddyID}, true))
            Me.columnBuddyID.AutoIncrement = true
            Me.columnBuddyID.AutoIncrementSeed = 1
            Me.columnBuddyID.AllowDBNull = false
            Me.columnBuddyID.Unique = true
            Me.columnBuddyFirstName.DefaultValue = CType("000",String)
            Me.columnBuddyFirstName.MaxLength = 200
            Me.columnBuddyLastName.DefaultValue = CType("New",String)
            Me.columnBuddyLastName.MaxLength = 200
            Me.columnBuddyHouseNumber.DefaultValue = CType("",String)
            Me.columnBuddyHouseNumber.MaxLength = 200
            Me.columnBuddyStreet.DefaultValue = CType("",String)
            Me.columnBuddyStreet.MaxLength = 200
            Me.columnBuddyTown.DefaultValue = CType("",String)
            Me.columnBuddyTown.MaxLength = 200
            Me.columnBuddyCounty.DefaultValue = CType("",String)
            Me.columnBuddyCounty.MaxLength = 200
            Me.columnBuddyCountry.DefaultValue = CType("",String)
            Me.columnBuddyCountry.MaxLength = 200
            Me.columnBuddyPostCode.DefaultValue = CType("",String)
            Me.columnBuddyPostCode.MaxLength = 200
            Me.columnBuddyAddress.DefaultValue = CType("",String)
            Me.columnBuddyAddress.MaxLength = 200
            Me.columnBuddyPhoneNumber.DefaultValue = CType("",String)
            Me.columnBuddyPhoneNumber.MaxLength = 200
            Me.columnBuddyMobileNumber.DefaultValue = CType("",String)
            Me.columnBuddyMobileNumber.MaxLength = 200
            Me.columnBuddyEmail.DefaultValue = CType("",String)
            Me.columnBuddyEmail.MaxLength = 200
            Me.columnBuddyWebPage.DefaultValue = CType("",String)
            Me.columnBuddyWebPage.MaxLength = 200
            Me.columnBuddyInstructor.DefaultValue = CType(false,Boolean)
            Me.columnBuddyDiveMaster.DefaultValue = CType(false,Boolean)
            Me.columnBuddyRescue.DefaultValue = CType(false,Boolean)
            Me.columnBuddyBuddy.DefaultValue = CType(true,Boolean)
            Me.columnBuddyClubName.DefaultValue = CType("",String)
            Me.columnBuddyClubName.MaxLength = 200
            Me.columnBuddyClubAddress.DefaultValue = CType("",String)
            Me.columnBuddyClubAddress.MaxLength = 200
            Me.columnBuddyClubPhoneNumber.DefaultValue = CType("",String)
            Me.columnBuddyClubPhoneNumber.MaxLength = 200
            Me.columnBuddyClubEMail.DefaultValue = CType("",String)
            Me.columnBuddyClubEMail.MaxLength = 200
            Me.columnBuddyClubWebPage.DefaultValue = CType("",String)
            Me.columnBuddyClubWebPage.MaxLength = 200
            Me.columnBuddyNotes.DefaultValue = CType("",String)
            Me.columnBuddyNotes.MaxLength = 600
            Me.columnBuddyPhoto.DefaultValue = CType("",String)
            Me.columnBuddyPhoto.MaxLength = 200
            Me.columnBuddyFirstAndLastName.DefaultValue = CType("000 New",String)
            Me.columnBuddyFirstAndLastName.MaxLength = 200
            Me.columnBuddyCertificateNumber.DefaultValue = CType("",String)
            Me.columnBuddyCertificateNumber.MaxLength = 200
            Me.columnBuddyFitPhoto.DefaultValue = CType(false,Boolean)
            Me.columnBuddyDetails.DefaultValue = CType("",String)
            Me.columnBuddyDetails.MaxLength = 600
            Me.columnBuddyInfo.DefaultValue = CType("",String)
            Me.columnBuddyInfo.MaxLength = 600
            Me.columnBuddyNorthan.DefaultValue = CType(0,Single)
            Me.columnBuddyNorthanDec.DefaultValue = CType(0,Single)
            Me.columnBuddyNorthanMin.DefaultValue = CType(0,Single)
            Me.columnBuddyNorthanSec.DefaultValue = CType(0,Single)
            Me.columnBuddyEastern.DefaultValue = CType(0,Single)
            Me.columnBuddyEasternDec.DefaultValue = CType(0,Single)
            Me.columnBuddyEasternMin.DefaultValue = CType(0,Single)
            Me.columnBuddyEasternSec.DefaultValue = CType(0,Single)
            Me.columnBuddyAltatude.DefaultValue = CType(0,Single)
            Me.columnBuddyAltatudeDec.DefaultValue = CType(0,Single)
            Me.columnBuddyEmergencyText001.DefaultValue = CType("",String)
            Me.columnBuddyEmergencyText001.MaxLength = 200
            Me.columnBuddyEmergencyNumber001.DefaultValue = CType("",String)
            Me.columnBuddyEmergencyNumber001.MaxLength = 200
            Me.columnBuddyEmergencyText002.DefaultValue = CType("",String)
            Me.columnBuddyEmergencyText002.MaxLength = 200
            Me.columnBuddyEmergencyNumber002.DefaultValue = CType("",String)
            Me.columnBuddyEmergencyNumber002.MaxLength = 200
            Me.columnBuddyEmergencyText003.DefaultValue = CType("",String)
            Me.columnBuddyEmergencyText003.MaxLength = 200
            Me.columnBuddyEmergencyNumber003.DefaultValue = CType("",String)
            Me.columnBuddyEmergencyNumber003.MaxLength = 200
            Me.columnBuddyEmergencyText004.DefaultValue = CType("",String)
            Me.columnBuddyEmergencyText004.MaxLength = 200
            Me.columnBuddyEmergencyNumber004.DefaultValue = CType("",String)
            Me.columnBuddyEmergencyNumber004.MaxLength = 200
            Me.columnBuddySketch.DefaultValue = CType("",String)
            Me.columnBuddySketch.MaxLength = 200
            Me.columnBuddyJoinDate.DefaultValue = CType(columnBuddyJoinDate_defaultValue,Date)
            Me.columnBuddyMembershipType.DefaultValue = CType("",String)
            Me.columnBuddyMembershipType.MaxLength = 200
            Me.columnBuddyMembershipRenualDate.DefaultValue = CType(columnBuddyMembershipRenualDate_defaultValue,Date)
            Me.columnBuddyTrainingOrganization.DefaultValue = CType("None",String)
            Me.columnBuddyTrainingOrganization.MaxLength = 200
            Me.columnBuddyQualififation.DefaultValue = CType("None",String)
            Me.columnBuddyQualififation.MaxLength = 200
            Me.columnBuddyText001.DefaultValue = CType("0",String)
            Me.columnBuddyText001.MaxLength = 600
            Me.columnBuddyText002.DefaultValue = CType("0",String)
            Me.columnBuddyText002.MaxLength = 600
            Me.columnBuddyText003.DefaultValue = CType("0",String)
            Me.columnBuddyText003.MaxLength = 600
            Me.columnBuddyText004.DefaultValue = CType("0",String)
            Me.columnBuddyText004.MaxLength = 600
            Me.columnBuddyText005.DefaultValue = CType("0",String)
            Me.columnBuddyText005.MaxLength = 600
            Me.columnBuddyText006.DefaultValue = CType("0",String)
            Me.columnBuddyText006.MaxLength = 600
            Me.columnBuddyText007.DefaultValue = CType("0",String)
            Me.columnBuddyText007.MaxLength = 600
            Me.columnBuddyText008.DefaultValue = CType("0",String)
            Me.columnBuddyText008.MaxLength = 600
            Me.columnBuddyText009.DefaultValue = CType("0",String)
            Me.columnBuddyText009.MaxLength = 600
            Me.columnBuddyText010.DefaultValue = CType("0",String)
            Me.columnBuddyText010.MaxLength = 600
            Me.columnBuddyNumberInteger001.DefaultValue = CType(0,Integer)
            Me.columnBuddyNumberInteger002.DefaultValue = CType(0,Integer)
            Me.columnBuddyNumberInteger003.DefaultValue = CType(0,Integer)
            Me.columnBuddyNumberInteger004.DefaultValue = CType(0,Integer)
            Me.columnBuddyNumberInteger005.DefaultValue = CType(0,Integer)
            Me.columnBuddyNumberSingle001.DefaultValue = CType(0,Single)
            Me.columnBuddyNumberSingle002.DefaultValue = CType(0,Single)
            Me.columnBuddyNumberSingle003.DefaultValue = CType(0,Single)
            Me.columnBuddyNumberSingle004.DefaultValue = CType(0,Single)
            Me.columnBuddyNumberSingle005.DefaultValue = CType(0,Single)
            Me.columnBuddyDate001.DefaultValue = CType(columnBuddyDate001_defaultValue,Date)
            Me.columnBuddyDate002.DefaultValue = CType(columnBuddyDate002_defaultValue,Date)
            Me.columnBuddyDate003.DefaultValue = CType(columnBuddyDate003_defaultValue,Date)
            Me.columnBuddyDate004.DefaultValue = CType(columnBuddyDate004_defaultValue,Date)
            Me.columnBuddyDate005.DefaultValue = CType(columnBuddyDate005_defaultValue,Date)
            Me.columnBuddyDate006.DefaultValue = CType(columnBuddyDate006_defaultValue,Date)
            Me.columnBuddyDate007.DefaultValue = CType(columnBuddyDate007_defaultValue,Date)
            Me.columnBuddyDate008.DefaultValue = CType(columnBuddyDate008_defaultValue,Date)
            Me.columnBuddyDate009.DefaultValue = CType(columnBuddyDate009_defaultValue,Date)
            Me.columnBuddyDate010.DefaultValue = CType(columnBuddyDate010_defaultValue,Date)
            Me.columnBuddyYesNo001.DefaultValue = CType(false,Boolean)
            Me.columnBuddyYesNo002.DefaultValue = CType(false,Boolean)
            Me.columnBuddyYesNo003.DefaultValue = CType(false,Boolean)
            Me.columnBuddyYesNo004.DefaultValue = CType(false,Boolean)
            Me.columnBuddyYesNo005.DefaultValue = CType(false,Boolean)
            Me.columnBuddyYesNo006.DefaultValue = CType(false,Boolean)
            Me.columnBuddyYesNo007.DefaultValue = CType(false,Boolean)
            Me.columnBuddyYesNo008.DefaultValue = CType(false,Boolean)
            Me.columnBuddyYesNo009.DefaultValue = CType(false,Boolean)
            Me.columnBuddyYesNo010.DefaultValue = CType(false,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewBuddyDetailsRow() As BuddyDetailsRow
            Return CType(Me.NewRow,BuddyDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BuddyDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BuddyDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BuddyDetailsRowChanged(Me, New BuddyDetailsRowChangeEvent(CType(e.Row,BuddyDetailsRow), e.Action))
        End Sub
        
    End Class
    
End Class
