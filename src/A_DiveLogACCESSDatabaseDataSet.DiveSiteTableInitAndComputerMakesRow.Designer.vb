Option Strict Off
Option Explicit On

Partial Public Class A_DiveLogACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiveSiteDataTable
        Inherits Global.System.Data.TypedTableBase(Of DiveSiteRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDiveID = New Global.System.Data.DataColumn("DiveID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveID)
            Me.columnDiveDate = New Global.System.Data.DataColumn("DiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveDate)
            Me.columnDiveNumber = New Global.System.Data.DataColumn("DiveNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveNumber)
            Me.columnDiveSiteName = New Global.System.Data.DataColumn("DiveSiteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteName)
            Me.columnDiveSiteDiscription = New Global.System.Data.DataColumn("DiveSiteDiscription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteDiscription)
            Me.columnDiveSiteType01 = New Global.System.Data.DataColumn("DiveSiteType01", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteType01)
            Me.columnDiveSiteType02 = New Global.System.Data.DataColumn("DiveSiteType02", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteType02)
            Me.columnDiveSiteType03 = New Global.System.Data.DataColumn("DiveSiteType03", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteType03)
            Me.columnDiveSiteType04 = New Global.System.Data.DataColumn("DiveSiteType04", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteType04)
            Me.columnDiveSiteType05 = New Global.System.Data.DataColumn("DiveSiteType05", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteType05)
            Me.columnDiveSiteType06 = New Global.System.Data.DataColumn("DiveSiteType06", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteType06)
            Me.columnDiveSiteType07 = New Global.System.Data.DataColumn("DiveSiteType07", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteType07)
            Me.columnDiveSiteType08 = New Global.System.Data.DataColumn("DiveSiteType08", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteType08)
            Me.columnDiveSiteVisibility01 = New Global.System.Data.DataColumn("DiveSiteVisibility01", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteVisibility01)
            Me.columnDiveSiteVisibility02 = New Global.System.Data.DataColumn("DiveSiteVisibility02", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteVisibility02)
            Me.columnDiveSiteVisibility03 = New Global.System.Data.DataColumn("DiveSiteVisibility03", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteVisibility03)
            Me.columnDiveSiteVisibility04 = New Global.System.Data.DataColumn("DiveSiteVisibility04", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteVisibility04)
            Me.columnDiveSiteVisibility05 = New Global.System.Data.DataColumn("DiveSiteVisibility05", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteVisibility05)
            Me.columnDiveSiteVisibility06 = New Global.System.Data.DataColumn("DiveSiteVisibility06", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteVisibility06)
            Me.columnDiveSiteVisibility07 = New Global.System.Data.DataColumn("DiveSiteVisibility07", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteVisibility07)
            Me.columnDiveSiteVisibility08 = New Global.System.Data.DataColumn("DiveSiteVisibility08", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteVisibility08)
            Me.columnDiveSiteBuddyName = New Global.System.Data.DataColumn("DiveSiteBuddyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteBuddyName)
            Me.columnDiveSiteBuddyNumber = New Global.System.Data.DataColumn("DiveSiteBuddyNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteBuddyNumber)
            Me.columnDiveSiteBuddyOrganization = New Global.System.Data.DataColumn("DiveSiteBuddyOrganization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteBuddyOrganization)
            Me.columnDiveSiteBuddyQualification = New Global.System.Data.DataColumn("DiveSiteBuddyQualification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteBuddyQualification)
            Me.columnDiveSiteAirTemp = New Global.System.Data.DataColumn("DiveSiteAirTemp", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteAirTemp)
            Me.columnDiveSiteSurfaceTemp = New Global.System.Data.DataColumn("DiveSiteSurfaceTemp", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteSurfaceTemp)
            Me.columnDiveSiteBottomTemp = New Global.System.Data.DataColumn("DiveSiteBottomTemp", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteBottomTemp)
            Me.columnDiveSiteNorthCoordinate = New Global.System.Data.DataColumn("DiveSiteNorthCoordinate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteNorthCoordinate)
            Me.columnSiteNorthanDec = New Global.System.Data.DataColumn("SiteNorthanDec", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteNorthanDec)
            Me.columnSiteNorthanMin = New Global.System.Data.DataColumn("SiteNorthanMin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteNorthanMin)
            Me.columnSiteNorthanSec = New Global.System.Data.DataColumn("SiteNorthanSec", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteNorthanSec)
            Me.columnDiveSiteEastCooardinate = New Global.System.Data.DataColumn("DiveSiteEastCooardinate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteEastCooardinate)
            Me.columnSiteEasternDec = New Global.System.Data.DataColumn("SiteEasternDec", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteEasternDec)
            Me.columnSiteEasternMin = New Global.System.Data.DataColumn("SiteEasternMin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteEasternMin)
            Me.columnSiteEasternSec = New Global.System.Data.DataColumn("SiteEasternSec", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteEasternSec)
            Me.columnDiveSiteAltitude = New Global.System.Data.DataColumn("DiveSiteAltitude", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteAltitude)
            Me.columnSiteAltatudeDec = New Global.System.Data.DataColumn("SiteAltatudeDec", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAltatudeDec)
            Me.columnDiveSiteSataliteView = New Global.System.Data.DataColumn("DiveSiteSataliteView", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteSataliteView)
            Me.columnDiveSiteNumberAndDate = New Global.System.Data.DataColumn("DiveSiteNumberAndDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteNumberAndDate)
            Me.columnDiveSiteNotes = New Global.System.Data.DataColumn("DiveSiteNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiveSiteNotes)
            Me.columnSiteEmergencyText001 = New Global.System.Data.DataColumn("SiteEmergencyText001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteEmergencyText001)
            Me.columnSiteEmergencyNumber001 = New Global.System.Data.DataColumn("SiteEmergencyNumber001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteEmergencyNumber001)
            Me.columnSiteEmergencyText002 = New Global.System.Data.DataColumn("SiteEmergencyText002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteEmergencyText002)
            Me.columnSiteEmergencyNumber002 = New Global.System.Data.DataColumn("SiteEmergencyNumber002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteEmergencyNumber002)
            Me.columnSiteEmergencyText003 = New Global.System.Data.DataColumn("SiteEmergencyText003", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteEmergencyText003)
            Me.columnSiteEmergencyNumber003 = New Global.System.Data.DataColumn("SiteEmergencyNumber003", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteEmergencyNumber003)
            Me.columnSiteEmergencyText004 = New Global.System.Data.DataColumn("SiteEmergencyText004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteEmergencyText004)
            Me.columnSiteEmergencyNumber004 = New Global.System.Data.DataColumn("SiteEmergencyNumber004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteEmergencyNumber004)
            Me.columnSiteSketch = New Global.System.Data.DataColumn("SiteSketch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteSketch)
            Me.columnSiteJoinDate = New Global.System.Data.DataColumn("SiteJoinDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteJoinDate)
            Me.columnSiteMembershipType = New Global.System.Data.DataColumn("SiteMembershipType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteMembershipType)
            Me.columnSiteMembershipRenualDate = New Global.System.Data.DataColumn("SiteMembershipRenualDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteMembershipRenualDate)
            Me.columnSiteText001 = New Global.System.Data.DataColumn("SiteText001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteText001)
            Me.columnSiteText002 = New Global.System.Data.DataColumn("SiteText002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteText002)
            Me.columnSiteNumberInteger001 = New Global.System.Data.DataColumn("SiteNumberInteger001", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteNumberInteger001)
            Me.columnSiteNumberInteger002 = New Global.System.Data.DataColumn("SiteNumberInteger002", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteNumberInteger002)
            Me.columnSiteNumberSingle001 = New Global.System.Data.DataColumn("SiteNumberSingle001", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteNumberSingle001)
            Me.columnSiteNumberSingle002 = New Global.System.Data.DataColumn("SiteNumberSingle002", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteNumberSingle002)
            Me.columnSiteDate001 = New Global.System.Data.DataColumn("SiteDate001", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteDate001)
            Me.columnSiteDate002 = New Global.System.Data.DataColumn("SiteDate002", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteDate002)
            Me.columnSiteYesNo001 = New Global.System.Data.DataColumn("SiteYesNo001", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteYesNo001)
            Me.columnSiteYesNo002 = New Global.System.Data.DataColumn("SiteYesNo002", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteYesNo002)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = 1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnDiveDate.DefaultValue = CType(DiveSiteDataTable.columnDiveDate_defaultValue,Date)
            Me.columnDiveNumber.DefaultValue = CType(0,Integer)
            Me.columnDiveSiteName.DefaultValue = CType("",String)
            Me.columnDiveSiteName.MaxLength = 200
            Me.columnDiveSiteDiscription.DefaultValue = CType("",String)
            Me.columnDiveSiteDiscription.MaxLength = 600
            Me.columnDiveSiteType01.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteType02.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteType03.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteType04.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteType05.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteType06.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteType07.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteType08.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteVisibility01.DefaultValue = CType(true,Boolean)
            Me.columnDiveSiteVisibility02.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteVisibility03.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteVisibility04.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteVisibility05.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteVisibility06.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteVisibility07.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteVisibility08.DefaultValue = CType(false,Boolean)
            Me.columnDiveSiteBuddyName.DefaultValue = CType("",String)
            Me.columnDiveSiteBuddyName.MaxLength = 200
            Me.columnDiveSiteBuddyNumber.DefaultValue = CType("",String)
            Me.columnDiveSiteBuddyNumber.MaxLength = 200
            Me.columnDiveSiteBuddyOrganization.DefaultValue = CType("None",String)
            Me.columnDiveSiteBuddyOrganization.MaxLength = 200
            Me.columnDiveSiteBuddyQualification.DefaultValue = CType("None",String)
            Me.columnDiveSiteBuddyQualification.MaxLength = 200
            Me.columnDiveSiteAirTemp.DefaultValue = CType(0!,Single)
            Me.columnDiveSiteSurfaceTemp.DefaultValue = CType(0!,Single)
            Me.columnDiveSiteBottomTemp.DefaultValue = CType(0!,Single)
            Me.columnDiveSiteNorthCoordinate.DefaultValue = CType(0!,Single)
            Me.columnSiteNorthanDec.DefaultValue = CType(0!,Single)
            Me.columnSiteNorthanMin.DefaultValue = CType(0!,Single)
            Me.columnSiteNorthanSec.DefaultValue = CType(0!,Single)
            Me.columnDiveSiteEastCooardinate.DefaultValue = CType(0!,Single)
            Me.columnSiteEasternDec.DefaultValue = CType(0!,Single)
            Me.columnSiteEasternMin.DefaultValue = CType(0!,Single)
            Me.columnSiteEasternSec.DefaultValue = CType(0!,Single)
            Me.columnDiveSiteAltitude.DefaultValue = CType(0!,Single)
            Me.columnSiteAltatudeDec.DefaultValue = CType(0!,Single)
            Me.columnDiveSiteSataliteView.DefaultValue = CType(true,Boolean)
            Me.columnDiveSiteNumberAndDate.DefaultValue = CType("000000 09/03/1960",String)
            Me.columnDiveSiteNumberAndDate.MaxLength = 200
            Me.columnDiveSiteNotes.DefaultValue = CType("",String)
            Me.columnDiveSiteNotes.MaxLength = 600
            Me.columnSiteEmergencyText001.DefaultValue = CType("",String)
            Me.columnSiteEmergencyText001.MaxLength = 200
            Me.columnSiteEmergencyNumber001.DefaultValue = CType("",String)
            Me.columnSiteEmergencyNumber001.MaxLength = 200
            Me.columnSiteEmergencyText002.DefaultValue = CType("",String)
            Me.columnSiteEmergencyText002.MaxLength = 200
            Me.columnSiteEmergencyNumber002.DefaultValue = CType("",String)
            Me.columnSiteEmergencyNumber002.MaxLength = 200
            Me.columnSiteEmergencyText003.DefaultValue = CType("",String)
            Me.columnSiteEmergencyText003.MaxLength = 200
            Me.columnSiteEmergencyNumber003.DefaultValue = CType("",String)
            Me.columnSiteEmergencyNumber003.MaxLength = 200
            Me.columnSiteEmergencyText004.DefaultValue = CType("",String)
            Me.columnSiteEmergencyText004.MaxLength = 200
            Me.columnSiteEmergencyNumber004.DefaultValue = CType("",String)
            Me.columnSiteEmergencyNumber004.MaxLength = 200
            Me.columnSiteSketch.DefaultValue = CType("",String)
            Me.columnSiteSketch.MaxLength = 200
            Me.columnSiteJoinDate.DefaultValue = CType(DiveSiteDataTable.columnSiteJoinDate_defaultValue,Date)
            Me.columnSiteMembershipType.DefaultValue = CType("",String)
            Me.columnSiteMembershipType.MaxLength = 200
            Me.columnSiteMembershipRenualDate.DefaultValue = CType(DiveSiteDataTable.columnSiteMembershipRenualDate_defaultValue,Date)
            Me.columnSiteText001.DefaultValue = CType("",String)
            Me.columnSiteText001.MaxLength = 600
            Me.columnSiteText002.DefaultValue = CType("",String)
            Me.columnSiteText002.MaxLength = 600
            Me.columnSiteNumberInteger001.DefaultValue = CType(0!,Single)
            Me.columnSiteNumberInteger002.DefaultValue = CType(0!,Single)
            Me.columnSiteNumberSingle001.DefaultValue = CType(0!,Single)
            Me.columnSiteNumberSingle002.DefaultValue = CType(0!,Single)
            Me.columnSiteDate001.DefaultValue = CType(DiveSiteDataTable.columnSiteDate001_defaultValue,Date)
            Me.columnSiteDate002.DefaultValue = CType(DiveSiteDataTable.columnSiteDate002_defaultValue,Date)
            Me.columnSiteYesNo001.DefaultValue = CType(false,Boolean)
            Me.columnSiteYesNo002.DefaultValue = CType(false,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDiveSiteRow() As DiveSiteRow
            Return CType(Me.NewRow,DiveSiteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DiveSiteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DiveSiteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DiveSiteRowChangedEvent) Is Nothing) Then
                RaiseEvent DiveSiteRowChanged(Me, New DiveSiteRowChangeEvent(CType(e.Row,DiveSiteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DiveSiteRowChangingEvent) Is Nothing) Then
                RaiseEvent DiveSiteRowChanging(Me, New DiveSiteRowChangeEvent(CType(e.Row,DiveSiteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DiveSiteRowDeletedEvent) Is Nothing) Then
                RaiseEvent DiveSiteRowDeleted(Me, New DiveSiteRowChangeEvent(CType(e.Row,DiveSiteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DiveSiteRowDeletingEvent) Is Nothing) Then
                RaiseEvent DiveSiteRowDeleting(Me, New DiveSiteRowChangeEvent(CType(e.Row,DiveSiteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDiveSiteRow(ByVal row As DiveSiteRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As A_DiveLogACCESSDatabaseDataSet = New A_DiveLogACCESSDatabaseDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DiveSiteDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DiveComputerMakesRow
        Inherits Global.System.Data.DataRow
        
        Private tableDiveComputerMakes As DiveComputerMakesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDiveComputerMakes = CType(Me.Table,DiveComputerMakesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableDiveComputerMakes.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableDiveComputerMakes.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Manufacturer() As String
            Get
                Try 
                    Return CType(Me(Me.tableDiveComputerMakes.ManufacturerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Manufacturer' in table 'DiveComputerMakes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDiveComputerMakes.ManufacturerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsManufacturerNull() As Boolean
            Return Me.IsNull(Me.tableDiveComputerMakes.ManufacturerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetManufacturerNull()
            Me(Me.tableDiveComputerMakes.ManufacturerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDiveComputerModelRows() As DiveComputerModelRow()
            If (Me.Table.ChildRelations("FK_DiveComputerMakes_DiveComputerModel") Is Nothing) Then
                Return New DiveComputerModelRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_DiveComputerMakes_DiveComputerModel")),DiveComputerModelRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DiveComputerModelRow
        Inherits Global.System.Data.DataRow
        
        Private tableDiveComputerModel As DiveComputerModelDataTable
        
    End Class
    
End Class
