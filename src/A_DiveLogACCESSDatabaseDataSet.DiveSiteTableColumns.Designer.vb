Option Strict Off
Option Explicit On

Partial Public Class A_DiveLogACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DiveSiteDataTable
        Inherits Global.System.Data.TypedTableBase(Of DiveSiteRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDiveID As Global.System.Data.DataColumn
        
        Private columnDiveDate As Global.System.Data.DataColumn
        
        Private columnDiveNumber As Global.System.Data.DataColumn
        
        Private columnDiveSiteName As Global.System.Data.DataColumn
        
        Private columnDiveSiteDiscription As Global.System.Data.DataColumn
        
        Private columnDiveSiteType01 As Global.System.Data.DataColumn
        
        Private columnDiveSiteType02 As Global.System.Data.DataColumn
        
        Private columnDiveSiteType03 As Global.System.Data.DataColumn
        
        Private columnDiveSiteType04 As Global.System.Data.DataColumn
        
        Private columnDiveSiteType05 As Global.System.Data.DataColumn
        
        Private columnDiveSiteType06 As Global.System.Data.DataColumn
        
        Private columnDiveSiteType07 As Global.System.Data.DataColumn
        
        Private columnDiveSiteType08 As Global.System.Data.DataColumn
        
        Private columnDiveSiteVisibility01 As Global.System.Data.DataColumn
        
        Private columnDiveSiteVisibility02 As Global.System.Data.DataColumn
        
        Private columnDiveSiteVisibility03 As Global.System.Data.DataColumn
        
        Private columnDiveSiteVisibility04 As Global.System.Data.DataColumn
        
        Private columnDiveSiteVisibility05 As Global.System.Data.DataColumn
        
        Private columnDiveSiteVisibility06 As Global.System.Data.DataColumn
        
        Private columnDiveSiteVisibility07 As Global.System.Data.DataColumn
        
        Private columnDiveSiteVisibility08 As Global.System.Data.DataColumn
        
        Private columnDiveSiteBuddyName As Global.System.Data.DataColumn
        
        Private columnDiveSiteBuddyNumber As Global.System.Data.DataColumn
        
        Private columnDiveSiteBuddyOrganization As Global.System.Data.DataColumn
        
        Private columnDiveSiteBuddyQualification As Global.System.Data.DataColumn
        
        Private columnDiveSiteAirTemp As Global.System.Data.DataColumn
        
        Private columnDiveSiteSurfaceTemp As Global.System.Data.DataColumn
        
        Private columnDiveSiteBottomTemp As Global.System.Data.DataColumn
        
        Private columnDiveSiteNorthCoordinate As Global.System.Data.DataColumn
        
        Private columnSiteNorthanDec As Global.System.Data.DataColumn
        
        Private columnSiteNorthanMin As Global.System.Data.DataColumn
        
        Private columnSiteNorthanSec As Global.System.Data.DataColumn
        
        Private columnDiveSiteEastCooardinate As Global.System.Data.DataColumn
        
        Private columnSiteEasternDec As Global.System.Data.DataColumn
        
        Private columnSiteEasternMin As Global.System.Data.DataColumn
        
        Private columnSiteEasternSec As Global.System.Data.DataColumn
        
        Private columnDiveSiteAltitude As Global.System.Data.DataColumn
        
        Private columnSiteAltatudeDec As Global.System.Data.DataColumn
        
        Private columnDiveSiteSataliteView As Global.System.Data.DataColumn
        
        Private columnDiveSiteNumberAndDate As Global.System.Data.DataColumn
        
        Private columnDiveSiteNotes As Global.System.Data.DataColumn
        
        Private columnSiteEmergencyText001 As Global.System.Data.DataColumn
        
        Private columnSiteEmergencyNumber001 As Global.System.Data.DataColumn
        
        Private columnSiteEmergencyText002 As Global.System.Data.DataColumn
        
        Private columnSiteEmergencyNumber002 As Global.System.Data.DataColumn
        
        Private columnSiteEmergencyText003 As Global.System.Data.DataColumn
        
        Private columnSiteEmergencyNumber003 As Global.System.Data.DataColumn
        
        Private columnSiteEmergencyText004 As Global.System.Data.DataColumn
        
        Private columnSiteEmergencyNumber004 As Global.System.Data.DataColumn
        
        Private columnSiteSketch As Global.System.Data.DataColumn
        
        Private columnSiteJoinDate As Global.System.Data.DataColumn
        
        Private columnSiteMembershipType As Global.System.Data.DataColumn
        
        Private columnSiteMembershipRenualDate As Global.System.Data.DataColumn
        
        Private columnSiteText001 As Global.System.Data.DataColumn
        
        Private columnSiteText002 As Global.System.Data.DataColumn
        
        Private columnSiteNumberInteger001 As Global.System.Data.DataColumn
        
        Private columnSiteNumberInteger002 As Global.System.Data.DataColumn
        
        Private columnSiteNumberSingle001 As Global.System.Data.DataColumn
        
        Private columnSiteNumberSingle002 As Global.System.Data.DataColumn
        
        Private columnSiteDate001 As Global.System.Data.DataColumn
        
        Private columnSiteDate002 As Global.System.Data.DataColumn
        
        Private columnSiteYesNo001 As Global.System.Data.DataColumn
        
        Private columnSiteYesNo002 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteDate001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteDate001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteDate002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteDate002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteYesNo001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteYesNo001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteYesNo002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteYesNo002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DiveSiteRow
            Get
                Return CType(Me.Rows(index),DiveSiteRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveSiteRowChanging As DiveSiteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveSiteRowChanged As DiveSiteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveSiteRowDeleting As DiveSiteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DiveSiteRowDeleted As DiveSiteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDiveSiteRow(ByVal row As DiveSiteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDiveSiteRow( _
                    ByVal DiveID As Integer,  _
                    ByVal DiveDate As Date,  _
                    ByVal DiveNumber As Integer,  _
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
                    ByVal DiveSiteAirTemp As Single,  _
                    ByVal DiveSiteSurfaceTemp As Single,  _
                    ByVal DiveSiteBottomTemp As Single,  _
                    ByVal DiveSiteNorthCoordinate As Single,  _
                    ByVal SiteNorthanDec As Single,  _
                    ByVal SiteNorthanMin As Single,  _
                    ByVal SiteNorthanSec As Single,  _
                    ByVal DiveSiteEastCooardinate As Single,  _
                    ByVal SiteEasternDec As Single,  _
                    ByVal SiteEasternMin As Single,  _
                    ByVal SiteEasternSec As Single,  _
                    ByVal DiveSiteAltitude As Single,  _
                    ByVal SiteAltatudeDec As Single,  _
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
                    ByVal SiteJoinDate As Date,  _
                    ByVal SiteMembershipType As String,  _
                    ByVal SiteMembershipRenualDate As Date,  _
                    ByVal SiteText001 As String,  _
                    ByVal SiteText002 As String,  _
                    ByVal SiteNumberInteger001 As Single,  _
                    ByVal SiteNumberInteger002 As Single,  _
                    ByVal SiteNumberSingle001 As Single,  _
                    ByVal SiteNumberSingle002 As Single,  _
                    ByVal SiteDate001 As Date,  _
                    ByVal SiteDate002 As Date,  _
                    ByVal SiteYesNo001 As Boolean,  _
                    ByVal SiteYesNo002 As Boolean) As DiveSiteRow
            Dim rowDiveSiteRow As DiveSiteRow = CType(Me.NewRow,DiveSiteRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DiveID, DiveDate, DiveNumber, DiveSiteName, DiveSiteDiscription, DiveSiteType01, DiveSiteType02, DiveSiteType03, DiveSiteType04, DiveSiteType05, DiveSiteType06, DiveSiteType07, DiveSiteType08, DiveSiteVisibility01, DiveSiteVisibility02, DiveSiteVisibility03, DiveSiteVisibility04, DiveSiteVisibility05, DiveSiteVisibility06, DiveSiteVisibility07, DiveSiteVisibility08, DiveSiteBuddyName, DiveSiteBuddyNumber, DiveSiteBuddyOrganization, DiveSiteBuddyQualification, DiveSiteAirTemp, DiveSiteSurfaceTemp, DiveSiteBottomTemp, DiveSiteNorthCoordinate, SiteNorthanDec, SiteNorthanMin, SiteNorthanSec, DiveSiteEastCooardinate, SiteEasternDec, SiteEasternMin, SiteEasternSec, DiveSiteAltitude, SiteAltatudeDec, DiveSiteSataliteView, DiveSiteNumberAndDate, DiveSiteNotes, SiteEmergencyText001, SiteEmergencyNumber001, SiteEmergencyText002, SiteEmergencyNumber002, SiteEmergencyText003, SiteEmergencyNumber003, SiteEmergencyText004, SiteEmergencyNumber004, SiteSketch, SiteJoinDate, SiteMembershipType, SiteMembershipRenualDate, SiteText001, SiteText002, SiteNumberInteger001, SiteNumberInteger002, SiteNumberSingle001, SiteNumberSingle002, SiteDate001, SiteDate002, SiteYesNo001, SiteYesNo002}
            rowDiveSiteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDiveSiteRow)
            Return rowDiveSiteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As DiveSiteRow
            Return CType(Me.Rows.Find(New Object() {ID}),DiveSiteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DiveSiteDataTable = CType(MyBase.Clone,DiveSiteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DiveSiteDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDiveID = MyBase.Columns("DiveID")
            Me.columnDiveDate = MyBase.Columns("DiveDate")
            Me.columnDiveNumber = MyBase.Columns("DiveNumber")
            Me.columnDiveSiteName = MyBase.Columns("DiveSiteName")
            Me.columnDiveSiteDiscription = MyBase.Columns("DiveSiteDiscription")
            Me.columnDiveSiteType01 = MyBase.Columns("DiveSiteType01")
            Me.columnDiveSiteType02 = MyBase.Columns("DiveSiteType02")
            Me.columnDiveSiteType03 = MyBase.Columns("DiveSiteType03")
            Me.columnDiveSiteType04 = MyBase.Columns("DiveSiteType04")
            Me.columnDiveSiteType05 = MyBase.Columns("DiveSiteType05")
            Me.columnDiveSiteType06 = MyBase.Columns("DiveSiteType06")
            Me.columnDiveSiteType07 = MyBase.Columns("DiveSiteType07")
            Me.columnDiveSiteType08 = MyBase.Columns("DiveSiteType08")
            Me.columnDiveSiteVisibility01 = MyBase.Columns("DiveSiteVisibility01")
            Me.columnDiveSiteVisibility02 = MyBase.Columns("DiveSiteVisibility02")
            Me.columnDiveSiteVisibility03 = MyBase.Columns("DiveSiteVisibility03")
            Me.columnDiveSiteVisibility04 = MyBase.Columns("DiveSiteVisibility04")
            Me.columnDiveSiteVisibility05 = MyBase.Columns("DiveSiteVisibility05")
            Me.columnDiveSiteVisibility06 = MyBase.Columns("DiveSiteVisibility06")
            Me.columnDiveSiteVisibility07 = MyBase.Columns("DiveSiteVisibility07")
            Me.columnDiveSiteVisibility08 = MyBase.Columns("DiveSiteVisibility08")
            Me.columnDiveSiteBuddyName = MyBase.Columns("DiveSiteBuddyName")
            Me.columnDiveSiteBuddyNumber = MyBase.Columns("DiveSiteBuddyNumber")
            Me.columnDiveSiteBuddyOrganization = MyBase.Columns("DiveSiteBuddyOrganization")
            Me.columnDiveSiteBuddyQualification = MyBase.Columns("DiveSiteBuddyQualification")
            Me.columnDiveSiteAirTemp = MyBase.Columns("DiveSiteAirTemp")
            Me.columnDiveSiteSurfaceTemp = MyBase.Columns("DiveSiteSurfaceTemp")
            Me.columnDiveSiteBottomTemp = MyBase.Columns("DiveSiteBottomTemp")
            Me.columnDiveSiteNorthCoordinate = MyBase.Columns("DiveSiteNorthCoordinate")
            Me.columnSiteNorthanDec = MyBase.Columns("SiteNorthanDec")
            Me.columnSiteNorthanMin = MyBase.Columns("SiteNorthanMin")
            Me.columnSiteNorthanSec = MyBase.Columns("SiteNorthanSec")
            Me.columnDiveSiteEastCooardinate = MyBase.Columns("DiveSiteEastCooardinate")
            Me.columnSiteEasternDec = MyBase.Columns("SiteEasternDec")
            Me.columnSiteEasternMin = MyBase.Columns("SiteEasternMin")
            Me.columnSiteEasternSec = MyBase.Columns("SiteEasternSec")
            Me.columnDiveSiteAltitude = MyBase.Columns("DiveSiteAltitude")
            Me.columnSiteAltatudeDec = MyBase.Columns("SiteAltatudeDec")
            Me.columnDiveSiteSataliteView = MyBase.Columns("DiveSiteSataliteView")
            Me.columnDiveSiteNumberAndDate = MyBase.Columns("DiveSiteNumberAndDate")
            Me.columnDiveSiteNotes = MyBase.Columns("DiveSiteNotes")
            Me.columnSiteEmergencyText001 = MyBase.Columns("SiteEmergencyText001")
            Me.columnSiteEmergencyNumber001 = MyBase.Columns("SiteEmergencyNumber001")
            Me.columnSiteEmergencyText002 = MyBase.Columns("SiteEmergencyText002")
            Me.columnSiteEmergencyNumber002 = MyBase.Columns("SiteEmergencyNumber002")
            Me.columnSiteEmergencyText003 = MyBase.Columns("SiteEmergencyText003")
            Me.columnSiteEmergencyNumber003 = MyBase.Columns("SiteEmergencyNumber003")
            Me.columnSiteEmergencyText004 = MyBase.Columns("SiteEmergencyText004")
            Me.columnSiteEmergencyNumber004 = MyBase.Columns("SiteEmergencyNumber004")
            Me.columnSiteSketch = MyBase.Columns("SiteSketch")
            Me.columnSiteJoinDate = MyBase.Columns("SiteJoinDate")
            Me.columnSiteMembershipType = MyBase.Columns("SiteMembershipType")
            Me.columnSiteMembershipRenualDate = MyBase.Columns("SiteMembershipRenualDate")
            Me.columnSiteText001 = MyBase.Columns("SiteText001")
            Me.columnSiteText002 = MyBase.Columns("SiteText002")
            Me.columnSiteNumberInteger001 = MyBase.Columns("SiteNumberInteger001")
            Me.columnSiteNumberInteger002 = MyBase.Columns("SiteNumberInteger002")
            Me.columnSiteNumberSingle001 = MyBase.Columns("SiteNumberSingle001")
            Me.columnSiteNumberSingle002 = MyBase.Columns("SiteNumberSingle002")
            Me.columnSiteDate001 = MyBase.Columns("SiteDate001")
            Me.columnSiteDate002 = MyBase.Columns("SiteDate002")
            Me.columnSiteYesNo001 = MyBase.Columns("SiteYesNo001")
            Me.columnSiteYesNo002 = MyBase.Columns("SiteYesNo002")
        End Sub
        
    End Class
    
End Class
