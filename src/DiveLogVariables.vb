' Holds the state that the dive log's forms share: registration character buffers, the current
' dive, buddy, club, site, kit, training and photo records, print resources, dive-table results
' and dive-computer import buffers. Each database area follows one pattern: a typed DataSet, its
' TableAdapterManager and table adapters, then a BindingNavigator, binding source and DataGridView
' per table, followed by plain fields that carry one record's columns from form to form. Every
' initializer with New runs once, before the module's fields are first used, so those objects
' exist for the whole run. Fields without New stay Nothing until some form assigns them. Nothing
' here enforces an order of calls, so code that reads a field must run after the code that fills
' it.
Imports System.Windows.Forms.ListView
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports Microsoft.VisualBasic
Imports System.Windows.Forms
Imports System.Data
Imports System.Data.OleDb
Imports System.Linq
Imports System.Speech.Synthesis
Imports System.Drawing
Imports System.Drawing.Drawing2D

''' <summary>
''' A Module's members are shared: one copy for the whole process, reachable from every form in
''' ObvaBex without qualification. A value written by one form stays until something overwrites it,
''' so nothing here resets between dives, imports or print jobs. A field or local with the same name
''' inside a form hides the one here within that form.
''' </summary>
Module DiveLogVariables
    'Varibles for Resgistration puposes
    Public aFirstName As String
    Public aLastName As String
    Public aUserName As String
    Public aSerialNumber As String
    ''' <summary>
    ''' Held as a String, so any arithmetic on it relies on conversion of its text, which throws
    ''' InvalidCastException when the text is not a number.
    ''' </summary>
    Public aNameLength As String
    Public GeneratedSerialNumber As String
    ''' <summary>
    ''' Upper bound 510 gives 511 slots, indexes 0 to 510: 255 + 1 + 255 = 511, one slot per
    ''' character of both names and the space between them. Index 511 or beyond throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public TheCharacterIs(510) As String 'two 255 character name fields and a space
    ''' <summary>
    ''' Same bound as TheCharacterIs, so a loop over one array's indexes stays in range for all four
    ''' registration arrays.
    ''' </summary>
    Public NewCharacterIs(510) As String
    ''' <summary>
    ''' Integer elements start at 0 rather than Nothing, so a slot that was never filled reads as
    ''' zero.
    ''' </summary>
    Public CharacterNumberIs(510) As Integer
    Public NewCharacterNumberIs(510) As Integer

    ''' <summary>
    ''' Starts False, so until something sets it the process counts as unregistered.
    ''' </summary>
    Public IsRegistered As Boolean
    Public aSettingsFileChanged As Boolean
    Public aExplorerChoice As String
    Public aExplorerName As String

    'Varibles for DiveLog Form
    Public aDiveID As Integer
    Public aProgramIsFull As Boolean
    Public aDataFileName As String
    Public aPhotoFileName As String
    Public aConnectingDatabaseName As String
    Public aChosenMesurement As String
    Public aChosenFlag As String
    Public aDatabaseName As String
    Public aPathToFile As String
    ''' <summary>
    ''' Starts at 0. A / division by it gives Infinity or NaN instead of an error, while a \
    ''' division by it throws DivideByZeroException, so it must be set before either use.
    ''' </summary>
    Public aDevideBy As Single
    ''' <summary>
    ''' Counters and row indexes start at 0, which is also a valid first row index, so a 0 here does
    ''' not by itself show that a row was chosen.
    ''' </summary>
    Public aCount As Integer
    Public aRowCount As Integer
    Public aRowCount2 As Integer
    Public aRowNumber As Integer
    Public aRowNumber2 As Integer
    Public aChosenPannelButton As Integer
    Public ZeroLogExists As Boolean
    Public aListLine As String
    Public aNewCarageReturn As Integer
    ''' <summary>
    ''' Upper bound 32 gives 33 elements, indexes 0 to 32.
    ''' </summary>
    Public aDateAppend(32) As String
    Public aLastDiveNumber As Integer
    Public aNewDiveNumber As Integer
    Public aDateString As String
    ''' <summary>
    ''' No New, so Nothing until a SpeechSynthesizer is assigned; any call through it before then
    ''' throws NullReferenceException. Once assigned, one voice serves every form until replaced.
    ''' </summary>
    Public aVoice As SpeechSynthesizer 'A new voice
    Public aDatabaseHasChanged As Boolean
    Public aLogHasBeenDeleted As Boolean
    ''' <summary>
    ''' VB date literals are always read month first, whatever the machine's culture, so this start
    ''' value is the same on every locale; both fields begin equal.
    ''' </summary>
    Public a24Houre001 As Date = #3/9/1960#
    Public a24Houre002 As Date = #3/9/1960#

    'Print Printing Fonts
    Public aFont4 As Font '2020-04-01
    ''' <summary>
    ''' Font fields have no initializer, so each is Nothing until assigned and drawing with one
    ''' earlier throws. A Font holds a GDI handle until disposed, so replacing one without disposing
    ''' the old leaves that handle to the finalizer.
    ''' </summary>
    Public aFont6 As Font '2020-04-01
    Public aFont7R As Font '2020-04-01
    Public aFont8 As Font '2020-04-01
    Public aFont10 As Font '2020-04-01
    Public aFont12 As Font '2020-04-01
    Public aFont14b As Font '2020-04-01
    Public aFont18 As Font
    Public aFont18b As Font '2020-04-01
    Public aFont20 As Font
    Public aFont25b As Font
    Public aFont50b As Font '2020-04-01
    'Top Label Fonts
    Public aBoxLabelFont As Font
    ''' <summary>
    ''' Label fonts follow the same rule as the print fonts: Nothing until assigned.
    ''' </summary>
    Public aTinyLabelFont As Font
    Public aBoxLabelFont8i As Font
    Public aBoxLabelFontR As Font
    Public aBoxFillFont As Font
    Public aCoverFont As Font
    ''' <summary>
    ''' Created with default settings, Near alignment on both axes. Because one instance is shared,
    ''' a change to Alignment or LineAlignment made for one drawing call carries into every later
    ''' call that passes this object.
    ''' </summary>
    Public aStringFormat As New StringFormat
    ''' <summary>
    ''' The New here sets no alignment, so this and FormatTextCenter start identical to
    ''' aStringFormat until their Alignment properties are assigned.
    ''' </summary>
    Public FormatTextLeft As New StringFormat
    Public FormatTextCenter As New StringFormat
    ''' <summary>
    ''' Width 15 pen. Pens are mutable, so a width or colour change made while drawing one page
    ''' stays for every later use.
    ''' </summary>
    Public DarkBlueFelt As New Pen(Color.DarkBlue, 15)
    ''' <summary>
    ''' Declared without New, so Nothing until assigned, unlike DarkBlueFelt above it.
    ''' </summary>
    Public DarkBlueFelt06 As Pen
    Public GrayShadow As New Pen(Color.LightGray, 15)
    Public GrayShadow06 As Pen
    Public Black02 As New Pen(Color.Black, 2)
    ''' <summary>
    ''' No New, so Nothing until assigned, while Black02 above is ready at start with width 2.
    ''' </summary>
    Public aBlackPen As Pen
    Public DarkBlue02 As New Pen(Color.DarkBlue, 2)
    Public DarkBlue01 As New Pen(Color.DarkBlue, 1)
    Public aBrush As New SolidBrush(Color.Black)
    ''' <summary>
    ''' A GraphicsPath accumulates: each Add call appends figures to what is already there. These
    ''' paths live for the whole process, so code that rebuilds one must call Reset first or the new
    ''' outline is drawn on top of the old.
    ''' </summary>
    Public Path1 As New Drawing2D.GraphicsPath
    Public Path2 As New Drawing2D.GraphicsPath
    Public Path3 As New Drawing2D.GraphicsPath
    Public Path4 As New Drawing2D.GraphicsPath
    Public Path1a As New Drawing2D.GraphicsPath
    Public Path2a As New Drawing2D.GraphicsPath
    Public Path3a As New Drawing2D.GraphicsPath
    Public Path4a As New Drawing2D.GraphicsPath
    Public SafetyStopPath As New Drawing2D.GraphicsPath
    Public PathTick As New Drawing2D.GraphicsPath
    ''' <summary>
    ''' Together with aPageRightEdgePath and aPageBottomEdgePath these are the page outline shapes
    ''' that the print margins further down are measured against.
    ''' </summary>
    Public aPageLayoutPath As New Drawing2D.GraphicsPath
    Public aPageRightEdgePath As New Drawing2D.GraphicsPath
    Public aPageBottomEdgePath As New Drawing2D.GraphicsPath
    Public aPunchHolePath As New Drawing2D.GraphicsPath

    'Varibles for Buddy Details Datatables
    Public A_BuddyACCESSDatabaseDataSet As New A_BuddyDetailsACCESSDatabaseDataSet
    ''' <summary>
    ''' A TableAdapterManager saves only through adapters assigned to its properties; creating it
    ''' with New assigns none.
    ''' </summary>
    Public BuddyTabelAdapterManager As New A_BuddyDetailsACCESSDatabaseDataSetTableAdapters.TableAdapterManager
    Public BuddyDetailsTableAdapter As New A_BuddyDetailsACCESSDatabaseDataSetTableAdapters.BuddyDetailsTableAdapter
    ''' <summary>
    ''' The True argument makes the navigator create its standard move, add, delete and position
    ''' items. It shows nothing until its BindingSource property is set.
    ''' </summary>
    Public BuddyListBindingNavigator As New BindingNavigator(True)
    ''' <summary>
    ''' One instance serves every form that binds buddy rows through it, so those forms share its
    ''' current position.
    ''' </summary>
    Public BuddyDetailsBindingSource As New WriteBackBindingSource
    ''' <summary>
    ''' No New, so Nothing until a form assigns a BindingSource to it.
    ''' </summary>
    Public SiteBuddyDetailsBindingSource As BindingSource
    ''' <summary>
    ''' A control created here has no parent until it is added to a form's Controls. A control can
    ''' have only one parent, so adding it to a second form removes it from the first.
    ''' </summary>
    Public BuddyDetailsDataGridView As New DataGridView
    Public aPathToBuddyFile As String
    Public aBuddyFileName As String
    Public aBuddyFileChanged As Boolean
    Public aBuddyNameChanged As Boolean
    Public aBuddyPannelActive As Boolean
    Public aDiveBuddyID As Integer
    Public aBuddyIDNumber As Integer
    Public aBuddyIndex As Integer
    Public aDiveBuddyIndexNumber As Integer
    ''' <summary>
    ''' Starts False; nothing in this module clears it between selections.
    ''' </summary>
    Public aBuddySelected As Boolean
    Public aDiveBuddyRowCount As Integer

    ''' <summary>
    ''' One buddy row's columns copied into fields. They keep the last buddy's values until
    ''' overwritten, so code that fills only some of them leaves the rest from the previous buddy.
    ''' </summary>
    Public aBuddyFirstName As String
    Public aBuddyLastName As String
    Public aBuddyHouseNumber As String
    Public aBuddyStreet As String
    Public aBuddyTown As String
    Public aBuddyCounty As String
    Public aBuddyCountry As String
    Public aBuddyPostCode As String
    Public aBuddyAddress As String 'This is a database field generated from, number, street, town, county
    Public aBuddyPhoneNumber As String
    Public aBuddyMobileNumber As String
    Public aBuddyEMail As String
    Public aBuddyWebPage As String
    Public aBuddyOrganization As String
    Public aBuddyQualification As String
    ''' <summary>
    ''' Four separate flags, all False at start.
    ''' </summary>
    Public aBuddyQualification1 As Boolean
    Public aBuddyQualification2 As Boolean
    Public aBuddyQualification3 As Boolean
    Public aBuddyQualification4 As Boolean
    Public aBuddyCertificationNumber As String

    Public aBuddyClubName As String 'replacing Town
    Public aBuddyClubAddress As String 'This is a database field generated from, number, street, town, county
    Public aBuddyClubPhoneNumber As String
    Public aBuddyClubMobileNumber As String
    Public aBuddyClubEMail As String
    Public aBuddyClubWebPage As String


    Public aBuddyNotes As String
    Public aBuddyPhotoLink As String
    Public aBuddyFitPhoto As Boolean

    'Varibles for Club Details Datatables
    Public A_ClubACCESSDatabaseDataSet As New A_ClubsACCESSDatabaseDataSet
    ''' <summary>
    ''' The club area repeats the buddy pattern of DataSet, manager, adapter, navigator, binding
    ''' source and grid, each a single shared instance.
    ''' </summary>
    Public ClubTabelAdapterManager As New A_ClubsACCESSDatabaseDataSetTableAdapters.TableAdapterManager
    Public ClubDetailsTableAdapter As New A_ClubsACCESSDatabaseDataSetTableAdapters.ClubDetailsTableAdapter
    Public ClubListBindingNavigator As New BindingNavigator(True)
    Public ClubDetailsBindingSource As New WriteBackBindingSource
    ''' <summary>
    ''' No New, so Nothing until assigned.
    ''' </summary>
    Public BuddyClubDetailsBindingSource As BindingSource
    Public ClubDetailsDataGridView As New DataGridView
    Public aPathToClubFile As String
    Public aClubFileName As String
    Public aClubFileChanged As Boolean
    Public aClubNameChanged As Boolean
    Public aClubPannelActive As Boolean

    Public aClubName As String ' - The name of the corresponding Terretorial Club
    ''' <summary>
    ''' Club columns kept as fields follow the same rule as the buddy ones: they hold the previous
    ''' club's values until overwritten.
    ''' </summary>
    Public aClubHouseNumber As String
    Public aClubStreet As String
    Public aClubTown As String
    Public aClubCounty As String
    Public aClubCountry As String
    Public aClubPostCode As String
    Public aClubAddress As String
    Public aClubPhoneNumber As String
    Public aClubMobileNumber As String
    Public aClubEMail As String
    Public aClubWebPage As String
    Public aClubNotes As String
    Public aDiveClubIndexNumber As Integer
    ''' <summary>
    ''' False at start.
    ''' </summary>
    Public ZeroClubExists As Boolean

    'Varibles for Site Details Datatables
    Public A_SiteACCESSDatabaseDataSet As New A_DiveSitesACCESSDataSet
    ''' <summary>
    ''' The site area repeats the same pattern of shared DataSet, manager, adapter, navigator,
    ''' binding source and grid.
    ''' </summary>
    Public SiteTabelAdapterManager As New A_DiveSitesACCESSDataSetTableAdapters.TableAdapterManager
    Public SiteDetailsTableAdapter As New A_DiveSitesACCESSDataSetTableAdapters.SiteDetailsTableAdapter
    Public SiteListBindingNavigator As New BindingNavigator(True)
    Public SiteDetailsBindingSource As New WriteBackBindingSource
    ''' <summary>
    ''' No New, so Nothing until assigned.
    ''' </summary>
    Public SiteSiteDetailsBindingSource As BindingSource
    Public SiteDetailsDataGridView As New DataGridView
    Public aPathToSiteFile As String
    Public aSiteFileName As String
    Public aSiteFileChanged As Boolean
    Public aSiteNameChanged As Boolean
    Public aSitePannelActive As Boolean

    Public aSiteName As String ' - The name of the corresponding Terretorial Site
    Public aSiteHouseNumber As String
    Public aSiteStreet As String
    Public aSiteTown As String
    Public aSiteCounty As String
    Public aSiteCountry As String
    Public aSitePostCode As String
    Public aSiteAddress As String
    Public aSitePhoneNumber As String
    Public aSiteMobileNumber As String
    Public aSiteEMail As String
    Public aSiteWebPage As String
    Public aSiteNotes As String
    Public aSiteDetails As String
    ''' <summary>
    ''' Four numbered text and number pairs, 001 to 004. They are separate fields, not an array, so
    ''' code that walks them must name each one.
    ''' </summary>
    Public aEmergencyText001 As String
    Public aEmergencyNumbers001 As String
    Public aEmergencyText002 As String
    Public aEmergencyNumbers002 As String
    Public aEmergencyText003 As String
    Public aEmergencyNumbers003 As String
    Public aEmergencyText004 As String
    Public aEmergencyNumbers004 As String
    ''' <summary>
    ''' Single keeps about seven significant digits. For a value between 32 and 64, neighbouring
    ''' Singles are 2^-18, about 0.0000038, apart, so a coordinate is held only to around five or
    ''' six decimal places.
    ''' </summary>
    Public aSiteNorth As Single
    Public aSiteEast As Single
    Public aSitAult As Single

    Public aDiveSiteIndexNumber As Integer
    Public ZeroSiteExists As Boolean

    'Varibles for User details table
    Public A_TrainingRecordACCESSDatabaseDataSet As New A_TrainingACCESSDatabaseDataSet
    ''' <summary>
    ''' The training DataSet and its manager are shared by all the training adapters below.
    ''' </summary>
    Public A_TrainingRecordACCESSDatabaseTabelAdapterManager As New A_TrainingACCESSDatabaseDataSetTableAdapters.TableAdapterManager
    Public UserDetailsTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.UserDetailsTableAdapter
    Public UserDetailsBindingSource As New WriteBackBindingSource
    Public UserDetailsDataGridView As New DataGridView

    ''' <summary>
    ''' In this group only QualificationDataGridView has no New, so it is Nothing until a form
    ''' assigns a grid to it.
    ''' </summary>
    Public QualificationTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.BuddyQualTableAdapter
    Public QualificationBindingSource As New BindingSource
    Public QualificationDataGridView As DataGridView

    Public QualTypeTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.QualTypeTableAdapter
    Public QualTypeBindingSource As New BindingSource
    Public QualTypeDataGridView As New DataGridView
    ''' <summary>
    ''' Each BindingSource keeps its own current position, so once each is given a DataSource the
    ''' QualType rows can stand at different rows on the profile, buddy and site panels at once.
    ''' </summary>
    Public QualTypeBindingSourceProfile As New BindingSource
    Public QualTypeBindingSourceBuddy As New BindingSource
    Public QualTypeBindingSourceSite As New BindingSource
    Public QualificationBindingSourceSite As New BindingSource

    ''' <summary>
    ''' Six suffixes, Rec, Pro, Tec, Cav, Com and Spec, each get an adapter, a
    ''' WriteBackBindingSource and a grid. The same six repeat for the certificate-number,
    ''' checkbox-label and date tables below, giving 24 such triples in all.
    ''' </summary>
    Public TrainingCheckBox_RecTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.TrainingCheckBox_RecTableAdapter
    Public TrainingCheckBox_RecBindingSource As New WriteBackBindingSource
    Public TrainingCheckBox_RecDataGridView As New DataGridView
    Public TrainingCheckBox_ProTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.TrainingCheckBox_ProTableAdapter
    Public TrainingCheckBox_ProBindingSource As New WriteBackBindingSource
    Public TrainingCheckBox_ProDataGridView As New DataGridView
    Public TrainingCheckBox_TecTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.TrainingCheckBox_TecTableAdapter
    Public TrainingCheckBox_TecBindingSource As New WriteBackBindingSource
    Public TrainingCheckBox_TecDataGridView As New DataGridView
    Public TrainingCheckBox_CavTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.TrainingCheckBox_CavTableAdapter
    Public TrainingCheckBox_CavBindingSource As New WriteBackBindingSource
    Public TrainingCheckBox_CavDataGridView As New DataGridView
    Public TrainingCheckBox_ComTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.TrainingCheckBox_ComTableAdapter
    Public TrainingCheckBox_ComBindingSource As New WriteBackBindingSource
    Public TrainingCheckBox_ComDataGridView As New DataGridView
    Public TrainingCheckBox_SpecTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.TrainingCheckBox_SpecTableAdapter
    Public TrainingCheckBox_SpecBindingSource As New WriteBackBindingSource
    Public TrainingCheckBox_SpecDataGridView As New DataGridView

    Public TrainingCertificateNumber_RecTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.TrainingCertificateNumber_RecTableAdapter
    Public TrainingCertificateNumber_RecBindingSource As New WriteBackBindingSource
    Public TrainingCertificateNumber_RecDataGridView As New DataGridView
    Public TrainingCertificateNumber_ProTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.TrainingCertificateNumber_ProTableAdapter
    Public TrainingCertificateNumber_ProBindingSource As New WriteBackBindingSource
    Public TrainingCertificateNumber_ProDataGridView As New DataGridView
    Public TrainingCertificateNumber_TecTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.TrainingCertificateNumber_TecTableAdapter
    Public TrainingCertificateNumber_TecBindingSource As New WriteBackBindingSource
    Public TrainingCertificateNumber_TecDataGridView As New DataGridView
    Public TrainingCertificateNumber_CavTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.TrainingCertificateNumber_CavTableAdapter
    Public TrainingCertificateNumber_CavBindingSource As New WriteBackBindingSource
    Public TrainingCertificateNumber_CavDataGridView As New DataGridView
    Public TrainingCertificateNumber_ComTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.TrainingCertificateNumber_ComTableAdapter
    Public TrainingCertificateNumber_ComBindingSource As New WriteBackBindingSource
    Public TrainingCertificateNumber_ComDataGridView As New DataGridView
    Public TrainingCertificateNumber_SpecTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.TrainingCertificateNumber_SpecTableAdapter
    Public TrainingCertificateNumber_SpecBindingSource As New WriteBackBindingSource
    ''' <summary>
    ''' Unlike the other five certificate-number grids, this one has no New, so it is Nothing until
    ''' assigned.
    ''' </summary>
    Public TrainingCertificateNumber_SpecDataGridView As DataGridView

    Public TrainingCheckBoxLabel_RecTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.TrainingCheckBoxLabel_RecTableAdapter
    Public TrainingCheckBoxLabel_RecBindingSource As New WriteBackBindingSource
    Public TrainingCheckBoxLabel_RecDataGridView As New DataGridView
    Public TrainingCheckBoxLabel_ProTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.TrainingCheckBoxLabel_ProTableAdapter
    Public TrainingCheckBoxLabel_ProBindingSource As New WriteBackBindingSource
    Public TrainingCheckBoxLabel_ProDataGridView As New DataGridView
    Public TrainingCheckBoxLabel_TecTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.TrainingCheckBoxLabel_TecTableAdapter
    Public TrainingCheckBoxLabel_TecBindingSource As New WriteBackBindingSource
    Public TrainingCheckBoxLabel_TecDataGridView As New DataGridView
    Public TrainingCheckBoxLabel_CavTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.TrainingCheckBoxLabel_CavTableAdapter
    Public TrainingCheckBoxLabel_CavBindingSource As New WriteBackBindingSource
    Public TrainingCheckBoxLabel_CavDataGridView As New DataGridView
    Public TrainingCheckBoxLabel_ComTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.TrainingCheckBoxLabel_ComTableAdapter
    Public TrainingCheckBoxLabel_ComBindingSource As New WriteBackBindingSource
    Public TrainingCheckBoxLabel_ComDataGridView As New DataGridView
    Public TrainingCheckBoxLabel_SpecTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.TrainingCheckBoxLabel_SpecTableAdapter
    Public TrainingCheckBoxLabel_SpecBindingSource As New WriteBackBindingSource
    Public TrainingCheckBoxLabel_SpecDataGridView As New DataGridView

    Public TrainingDate_RecTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.TrainingDate_RecTableAdapter
    Public TrainingDate_RecBindingSource As New WriteBackBindingSource
    Public TrainingDate_RecDataGridView As New DataGridView
    Public TrainingDate_ProTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.TrainingDate_ProTableAdapter
    Public TrainingDate_ProBindingSource As New WriteBackBindingSource
    Public TrainingDate_ProDataGridView As New DataGridView
    Public TrainingDate_TecTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.TrainingDate_TecTableAdapter
    Public TrainingDate_TecBindingSource As New WriteBackBindingSource
    Public TrainingDate_TecDataGridView As New DataGridView
    Public TrainingDate_CavTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.TrainingDate_CavTableAdapter
    Public TrainingDate_CavBindingSource As New WriteBackBindingSource
    Public TrainingDate_CavDataGridView As New DataGridView
    Public TrainingDate_ComTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.TrainingDate_ComTableAdapter
    Public TrainingDate_ComBindingSource As New WriteBackBindingSource
    Public TrainingDate_ComDataGridView As New DataGridView
    Public TrainingDate_SpecTableAdapter As New A_TrainingACCESSDatabaseDataSetTableAdapters.TrainingDate_SpecTableAdapter
    Public TrainingDate_SpecBindingSource As New WriteBackBindingSource
    Public TrainingDate_SpecDataGridView As New DataGridView

    Public aPathToTrainingFile As String
    Public aTrainingFileName As String
    Public aOrganizationIndex As Integer
    Public aOrganizationName As String
    Public aTrainingPannelActive As Boolean
    ''' <summary>
    ''' Starts False; only an assignment elsewhere changes it.
    ''' </summary>
    Public aQualificationFileChanged As Boolean

    ''' <summary>
    ''' The kit DataSet has two tables here, KitType and KitDetails, each with its own adapter,
    ''' navigator, binding source and grid.
    ''' </summary>
    Public A_KitRecordACCESSDatabaseDataSet As New A_DiveKitACCESSDataSet
    Public A_KitRecordACCESSDatabaseTabelAdapterManager As New A_DiveKitACCESSDataSetTableAdapters.TableAdapterManager
    Public KitTypeTableAdapter As New A_DiveKitACCESSDataSetTableAdapters.KitTypeTableAdapter
    Public KitTypeBindingNavigator As New BindingNavigator(True)
    Public KitTypeBindingSource As New WriteBackBindingSource
    Public KitTypeDataGridView As New DataGridView
    Public KitDetailsTableAdapter As New A_DiveKitACCESSDataSetTableAdapters.KitDetailsTableAdapter
    Public KitDetailsBindingNavigator As New BindingNavigator(True)
    Public KitDetailsBindingSource As New WriteBackBindingSource
    Public KitDetailsDataGridView As New DataGridView

    Public aKitIDNumber As Integer
    Public aKitType As String
    Public aKitName As String
    Public aSelectedKitRowIndex As Integer
    Public aDiveKitSize1 As String
    ''' <summary>
    ''' TimeSpan fields start at TimeSpan.Zero and do not wrap at 24 hours: a total of 30 hours
    ''' prints as 1.06:00:00 with the default ToString, while TotalHours returns 30.
    ''' </summary>
    Public aKitTotalHours As TimeSpan
    Public aKitTotalHoursAftVis As TimeSpan
    Public aKitTotalHoursAftMec As TimeSpan
    Public aKitTotalHoursAftSer As TimeSpan
    Public aPathToKitFile As String
    Public aKitFileName As String
    Public aKitPannelActive As Boolean
    Public aKitDetailsFileChanged As Boolean

    'Varibles for  Settings Datatables
    Public aSettingsPannelActive As Boolean

    'Variables for Logook Datatable and DataAdapter
    Public DiveComputerMakesTableAdapter As New A_DiveLogACCESSDatabaseDataSetTableAdapters.DiveComputerMakesTableAdapter
    ''' <summary>
    ''' Plain BindingSource, not the WriteBackBindingSource used by most other groups.
    ''' </summary>
    Public DiveComputerMakesBindingSource As New BindingSource
    Public DiveComputerModelTableAdapter As New A_DiveLogACCESSDatabaseDataSetTableAdapters.DiveComputerModelTableAdapter
    Public DiveComputerModelBindingSource As New BindingSource

    ''' <summary>
    ''' The log DataSet owns the most tables: site, kit, kit number, kit labels, profile, profile
    ''' computer, photos, and the computer makes and models above.
    ''' </summary>
    Public A_LogACCESSDatabaseDataSet As New A_DiveLogACCESSDatabaseDataSet
    Public A_LogACCESSTabelAdapterManager As New A_DiveLogACCESSDatabaseDataSetTableAdapters.TableAdapterManager
    Public DiveSiteTableAdapter As New A_DiveLogACCESSDatabaseDataSetTableAdapters.DiveSiteTableAdapter
    Public DiveSiteBindingNavigator As New BindingNavigator(True)
    Public DiveSiteBindingSource As New WriteBackBindingSource
    Public DiveSiteDataGridView As New DataGridView
    Public aLogFileChanged As Boolean
    Public aDiveNumberChanged As Boolean
    Public aDiveDateChanged As Boolean
    ''' <summary>
    ''' The same Single precision limit as aSiteNorth applies to these degree values.
    ''' </summary>
    Public aNorthDegre As Single
    Public aEastDegre As Single
    Public aAltitude As Single
    Public aSatView As Boolean
    Public aSatVeiwChosen As String
    Public aDiveSiteID As Integer
    Public aDiveLogSelected As Boolean
    Public aDiveSiteRowCount As Integer
    ''' <summary>
    ''' A Date field with no initializer holds Date.MinValue until assigned.
    ''' </summary>
    Public aDiveDate As Date
    Public aDiveNumber As Integer
    Public aDiveSiteName As String

    Public aDiveSiteDiscription As String

    ''' <summary>
    ''' Each site type and visibility choice is its own Boolean, all False at start, so more than
    ''' one can be True at the same time.
    ''' </summary>
    Public aDiveSiteType1 As Boolean
    Public aDiveSiteType2 As Boolean
    Public aDiveSiteType3 As Boolean
    Public aDiveSiteType4 As Boolean
    Public aDiveSiteType5 As Boolean
    Public aDiveSiteType6 As Boolean
    Public aDiveSiteType7 As Boolean
    Public aDiveSiteType8 As Boolean
    Public aDiveSiteVisability1 As Boolean
    Public aDiveSiteVisability2 As Boolean
    Public aDiveSiteVisability3 As Boolean
    Public aDiveSiteVisability4 As Boolean
    Public aDiveSiteVisability5 As Boolean
    Public aDiveSiteVisability6 As Boolean
    Public aDiveSiteVisability7 As Boolean
    Public aDiveSiteVisability8 As Boolean


    Public aDiveSiteComents As String
    Public aDiveSiteBuddyName As String '----- Site Buddy
    Public aDiveSiteBuddyNumber As String '----- Site Buddy
    ''' <summary>
    ''' Four separate flags, all False at start.
    ''' </summary>
    Public aDiveSiteBuddyQualification1 As Boolean
    Public aDiveSiteBuddyQualification2 As Boolean
    Public aDiveSiteBuddyQualification3 As Boolean
    Public aDiveSiteBuddyQualification4 As Boolean
    ''' <summary>
    ''' Air and surface temperatures are Integer while bottom temperature is Single, so a fractional
    ''' reading stored in the first two is rounded and in the third is kept.
    ''' </summary>
    Public aAirTemperature As Integer
    Public aSurfaceTemperature As Integer
    Public aBottomTemperature As Single
    ''' <summary>
    ''' Three log-side kit tables, each with adapter, navigator, binding source and grid.
    ''' </summary>
    Public DiveKitTableAdapter As New A_DiveLogACCESSDatabaseDataSetTableAdapters.DiveKitTableAdapter
    Public DiveKitBindingNavigator As New BindingNavigator(True)
    Public DiveKitBindingSource As New WriteBackBindingSource
    Public DiveKitDataGridView As New DataGridView
    Public DiveKitNumberTableAdapter As New A_DiveLogACCESSDatabaseDataSetTableAdapters.DiveKitNumberTableAdapter
    Public DiveKitNumberBindingNavigator As New BindingNavigator(True)
    Public DiveKitNumberBindingSource As New WriteBackBindingSource
    Public DiveKitNumberDataGridView As New DataGridView
    Public DiveKitLabelsTableAdapter As New A_DiveLogACCESSDatabaseDataSetTableAdapters.DiveKitLabelsTableAdapter
    Public DiveKitLabelsBindingNavigator As New BindingNavigator(True)
    Public DiveKitLabelsBindingSource As New WriteBackBindingSource
    Public DiveKitLabelsDataGridView As New DataGridView


    Public aLogPannelActive As Boolean
    Public aDiveKitID As Integer
    Public aDiveKitIndexNumber As Integer
    Public aDiveKitIDNumber As Integer

    ''' <summary>
    ''' Each kit item is one Boolean, False at start, so a new dive begins with nothing ticked only
    ''' if the fields are cleared first; otherwise they keep the previous dive's choices.
    ''' </summary>
    Public aDiveKitHood As Boolean ' Standard Kit List
    Public aDiveKitMask As Boolean
    Public aDiveKitSnorkel As Boolean
    Public aDiveKitSwimSuit As Boolean
    Public aDiveKitHalfWetSuit As Boolean
    Public aDiveKitFullWetSuit As Boolean
    Public aDiveKitSemiDrySuit As Boolean
    Public aDiveKitDrySuit As Boolean
    Public aDiveKitThermals As Boolean
    Public aDiveKitGloves As Boolean
    Public aDiveKitMittens As Boolean
    Public aDiveKitKnife As Boolean
    Public aDiveKitBoots As Boolean
    Public aDiveKitFins As Boolean
    Public aDiveKitBCD As Boolean
    Public aDiveKitSingleTank As Boolean
    Public aDiveKitTwinTank As Boolean
    Public aDiveKitPonyTank As Boolean
    Public aDiveKitDeconTank1 As Boolean
    Public aDiveKitDeconTank2 As Boolean
    ''' <summary>
    ''' Sizes and working pressures are Integer, so any fraction is dropped or rounded when stored.
    ''' </summary>
    Public aDiveKitSingleTankSize As Integer
    Public aDiveKitTwinTankSize As Integer
    Public aDiveKitPonyTankSize As Integer
    Public aDiveKitDeconTank1Size As Integer
    Public aDiveKitDeconTank2Size As Integer
    Public aDiveKitSingleTankWorkingPressure As Integer
    Public aDiveKitTwinTankWorkingPressure As Integer
    Public aDiveKitPonyTankWorkingPressure As Integer
    Public aDiveKitDeconTank1WorkingPressure As Integer
    Public aDiveKitDeconTank2WorkingPressure As Integer
    Public aDiveKitWeights As Boolean
    Public aDiveKitBelt As Boolean
    Public aDiveKitIntergrated As Boolean
    Public aDiveKitWeightValue As Integer
    Public aDiveKitCompass As Boolean
    Public aDiveKitComputer As Boolean
    Public aDiveKitStrobe As Boolean
    Public aDiveKitTorch1 As Boolean
    Public aDiveKitTorch2 As Boolean
    Public aDiveKitMarkerBuoy As Boolean
    Public aDiveKitReelAndLine As Boolean
    Public aDiveKitNet As Boolean
    Public aDiveKitSlate As Boolean
    Public aDiveKitCamera As Boolean
    Public aDiveKitVideo As Boolean
    Public aDiveKitSpearGun As Boolean
    Public aDiveKitScooter As Boolean
    Public aDiveKitBuddyLine As Boolean
    Public aDiveKitFlag As Boolean
    Public aDiveKitPocketMask As Boolean
    Public aLogKitDataName As String
    Public DiveProfileTableAdapter As New A_DiveLogACCESSDatabaseDataSetTableAdapters.DiveProfileTableAdapter
    Public DiveProfileBindingNavigator As New BindingNavigator(True)
    Public DiveProfileBindingSource As New WriteBackBindingSource
    Public DiveProfileDataGridView As New DataGridView
    ''' <summary>
    ''' A typed row field with no New, so Nothing until a row is assigned.
    ''' </summary>
    Public aNewDiveProfileComputerRow As A_DiveLogACCESSDatabaseDataSet.DiveProfileComputerRow
    Public aDiveProfileNumber As Integer
    Public aLastOrganizationUsed As String
    Public aMousePositionX As Single
    Public aMousePositionY As Single
    Public aMouseDiveTime As Single
    Public aMouseDiveDepth As Single
    Public aMouseDiveTemp As Single
    Public aMouseDiveN2 As Single
    Public aMouseDiveO2 As Single
    ''' <summary>
    ''' Multipliers start at 0, so a value scaled by one before it is set comes out as 0.
    ''' </summary>
    Public MultiplyTimeBy As Single
    Public MultiplyDepthBy As Single
    Public MultiplyTempBy As Single
    Public MultiplyN2By As Single
    Public MultiplyO2By As Single


    Public aMainTankStartPressure As Single
    Public aMainTankEndPressure As Single
    Public aMainTankUsedPressure As Single
    ''' <summary>
    ''' Each SAC is Integer while pressures are Single. CInt rounds to nearest with ties to even:
    ''' 22.5 gives 22, 23.5 gives 24.
    ''' </summary>
    Public aMainTankSAC As Integer
    Public aSingleTankStartPressure As Single
    Public aSingleTankEndPressure As Single
    Public aSingleTankUsedPressure As Single
    Public aSingleTankSAC As Integer
    Public aTwinTankStartPressure As Single
    Public aTwinTankEndPressure As Single
    Public aTwinTankUsedPressure As Single
    Public aTwinTankSAC As Integer
    Public aPonyTankStartPressure As Single
    Public aPonyTankEndPressure As Single
    Public aPonyTankUsedPressure As Single
    Public aPonyTankSAC As Integer
    Public aDeCon1TankStartPressure As Single
    Public aDeCon1TankEndPressure As Single
    Public aDeCon1TankUsedPressure As Single
    Public aDeCon1TankSAC As Integer
    Public aDeCon2TankStartPressure As Single
    Public aDeCon2TankEndPressure As Single
    Public aDeCon2TankUsedPressure As Single
    Public aDeCon2TankSAC As Integer
    ''' <summary>
    ''' Two separate flags; nothing here stops both being True.
    ''' </summary>
    Public aSingleDepth As Boolean
    Public aMultiDepth As Boolean
    Public aLastUsedDiveInfo As Boolean
    Public aLastDiveDatagridIndex As Integer
    Public aLastDivePG As String
    Public aLastDiveO2 As Integer
    ''' <summary>
    ''' Date, where the numbered sets below keep time out as a TimeSpan with a Date twin.
    ''' </summary>
    Public aLastDiveTimeOut As Date
    Public aLastDiveMaxDepth As Single
    Public aLastTotalHours As Integer
    Public aLastTotalMinutes As Integer
    Public aLastTotalDiveTimeInMinutes As Integer
    Public aNewTotalDiveTimeInMinutes As Integer
    Public aDiveCount As Integer
    ''' <summary>
    ''' TimeSpan here, while aDiveTimeIn1 to aDiveTimeIn3 below are Date, so copying between them
    ''' needs a conversion such as TimeOfDay.
    ''' </summary>
    Public aDiveTimeIn As TimeSpan
    Public aDiveDepth As Integer
    Public aATA As Single
    Public aVolumeOfAir As Single
    Public aRateAirUsed As Single
    Public aSAC As Single
    Public aAvarageDepth As Single
    Public aMaxDepth As Integer

    ''' <summary>
    ''' The first set types the surface interval as TimeSpan with a Date twin beside it. The second
    ''' and third sets type aDiveSurfaceInterval as Date, so code copying between sets must convert.
    ''' </summary>
    Public aDiveSurfaceInterval1 As TimeSpan
    Public aDiveDateSurfaceInterval1 As Date
    Public aDiveTimeIn1 As Date
    Public aDiveDateTimeIn1 As Date
    Public aDiveStartPG1 As String
    Public aDiveStartO21 As Integer
    Public aDiveDepth1 As Single
    ''' <summary>
    ''' Bottom time is kept three ways: TimeSpan, Date and whole minutes. TotalMinutes is a Double:
    ''' 42 minutes 30 seconds gives 42.5, which CInt turns into 42 because ties go to the even
    ''' number.
    ''' </summary>
    Public aDiveBottomTime1 As TimeSpan
    Public aDiveBottomDateTime1 As Date
    Public aDiveDateBottomTime1 As Date
    Public aDiveBTMinutes1 As Integer
    Public aEndDivePG1 As String
    Public aEndDiveO21 As Integer
    Public aDiveO2pp1 As Single
    Public aDiveO2Exp1 As Single
    Public aDiveSafetyStop1 As TimeSpan
    Public aDiveTimeOut1 As TimeSpan
    Public aDiveDateTimeOut1 As Date
    Public aDiveRNT1 As Integer
    Public aDiveNStopBTL1 As Integer
    Public aDiveWStopBTL1 As Integer
    Public aMaxDepth1 As Integer

    ''' <summary>
    ''' Second dive set; the same fields as the first, without a Date twin for the surface interval
    ''' or the time in.
    ''' </summary>
    Public aDiveSurfaceInterval2 As Date
    Public aDiveTimeIn2 As Date
    Public aDiveStartPG2 As String
    Public aDiveStartO22 As Integer
    Public aDiveDepth2 As Single
    Public aDiveBottomTime2 As TimeSpan
    Public aDiveBottomDateTime2 As Date
    Public aDiveBTMinutes2 As Integer
    Public aEndDivePG2 As String
    Public aEndDiveO22 As Integer
    Public aDiveO2pp2 As Single
    Public aDiveO2Exp2 As Single
    Public aDiveSafetyStop2 As TimeSpan
    Public aDiveTimeOut2 As TimeSpan
    Public aDiveDateTimeOut2 As Date
    Public aDiveRNT2 As Integer
    Public aDiveNStopBTL2 As Integer
    Public aDiveWStopBTL2 As Integer
    Public aMaxDepth2 As Integer

    ''' <summary>
    ''' Third dive set, laid out like the second.
    ''' </summary>
    Public aDiveSurfaceInterval3 As Date
    Public aDiveTimeIn3 As Date
    Public aDiveStartPG3 As String
    Public aDiveStartO23 As Integer
    Public aDiveDepth3 As Single
    Public aDiveBottomTime3 As TimeSpan
    Public aDiveBottomDateTime3 As Date
    Public aDiveBTMinutes3 As Integer
    Public aEndDivePG3 As String
    Public aEndDiveO23 As Integer
    Public aDiveO2pp3 As Single
    Public aDiveO2Exp3 As Single
    Public aDiveSafetyStop3 As TimeSpan
    ''' <summary>
    ''' Only the third set carries this extra safety-stop field.
    ''' </summary>
    Public aDiveSafetyStop9 As TimeSpan
    Public aDiveTimeOut3 As TimeSpan
    Public aDiveDateTimeOut3 As Date
    Public aDiveRNT3 As Integer
    Public aDiveNStopBTL3 As Integer
    Public aDiveWStopBTL3 As Integer
    Public aMaxDepth3 As Integer

    Public aTablesUsed As String

    ''' <summary>
    ''' Two flags for the computer and table sources, both False at start.
    ''' </summary>
    Public aEndOfDiveLoadingsComputer As Boolean
    Public aEndOfDiveLoadingsTables As Boolean

    Public aTissueLoadingComputer As Integer
    Public aTissueLoadingTables As Integer

    Public aO2LoadingComputer As Integer
    Public aO2LoadingTables As Integer

    ''' <summary>
    ''' Hours and minutes are kept as separate Integers in each pair, so a carry from minutes into
    ''' hours is not automatic.
    ''' </summary>
    Public aTotalDiveTimeHoursBF As Integer
    Public aTotalDiveTimeMinutesBF As Integer

    Public aTotalDiveTimeHours As Integer
    Public aTotalDiveTimeMinutes As Integer

    Public aTotalDiveTimeHoursToDate As Integer
    Public aTotalDiveTimeMinutesToDate As Integer

    ''' <summary>
    ''' The same bottom-time total is kept as TimeSpan, Date and Integer minutes; each must be
    ''' updated on its own.
    ''' </summary>
    Public aTotalBottomTime As TimeSpan
    Public aTotalBottomTimeMOne As TimeSpan
    Public aTotalBottomDateTime As Date
    Public aTotalBottomTimeMinutes As Integer

    Public aProfileDepthLock As Boolean

    ''' <summary>
    ''' Profile-computer table with adapter, navigator, binding source and grid.
    ''' </summary>
    Public DiveProfileComputerTableAdapter As New A_DiveLogACCESSDatabaseDataSetTableAdapters.DiveProfileComputerTableAdapter
    Public DiveProfileComputerBindingNavigator As New BindingNavigator(True)
    Public DiveProfileComputerBindingSource As New WriteBackBindingSource
    Public DiveProfileComputerDataGridView As New DataGridView
    Public aDCRowNumber As Integer
    Public aDiveComputerProfileRowCount As Integer
    Public aDiveBottomTimeInMinutes1 As Integer
    Public aDiveBottomTimeInMinutes2 As Integer
    Public aDiveBottomTimeInMinutes3 As Integer

    'Printing variables
    Public aPageSetupDialog1 As New PageSetupDialog
    ''' <summary>
    ''' Both dialogs exist from start, but PageSetupDialog.ShowDialog throws unless its Document,
    ''' PageSettings or PrinterSettings is set first.
    ''' </summary>
    Public aPrintDialog1 As New PrintDialog
    Public aBarCount As Integer
    Public X_Start As Integer
    Public Y_Start As Integer
    Public aTickBox As Rectangle
    Public aPrintVertBar As Integer
    ''' <summary>
    ''' No New, so Nothing until a PrintDocument is assigned.
    ''' </summary>
    Public DocToPrint As System.Drawing.Printing.PrintDocument
    Public aMaxPrintWidth As Integer = 501 '551 less the left margin, as aPageRightEdgePath
    Public aMaxPrintHight As Integer = 777 '827 less the top margin, as aPageBottomEdgePath
    Public aLeftMargin As Integer = 50 '17 mm 50 HDPI
    Public aRightMargin As Integer = 50 ' 17 mm 50 HDPI
    Public aTopMargin As Integer = 50 '17 mm 50 HDPI
    Public aBottomMargin As Integer = 50 '17 mm 50 HDPI
    ''' <summary>
    ''' At 0.6 the 800 by 1130 page becomes 480 by 678, which fits inside 501 by 777 with 21 and 99
    ''' units to spare.
    ''' </summary>
    Public aPageScale As Single = 0.6 'the 800 by 1130 log page drawn within 501 by 777

    Public aSILable As String
    Public aPGLable As String


    Public aTableUsed As String
    Public aDiveNoStopLimit As Integer
    Public aDiveWithStopLimit As Integer

    'Dive Computer Varables
    Public DivePG As String
    ''' <summary>
    ''' Dive computer results are held as fields, so each calculation sees whatever the last one
    ''' left behind.
    ''' </summary>
    Public DiveStartPG As String
    Public DiveStartO2 As Integer
    Public DiveStop As Integer
    Public DiveStop9 As Integer
    Public DiveWarning As Integer
    Public DiveBT As TimeSpan
    Public DiveBTMinutes As Integer
    Public SerfaceTimeTotalMinutes As Integer
    Public DiveRNT As Integer
    Public DiveNStopBTL As Integer
    Public DiveWStopBTL As Integer
    Public DiveEAD As Single
    ''' <summary>
    ''' Double, while the other dive fractions and pressures here are Single.
    ''' </summary>
    Public DiveFO2 As Double
    Public DiveO2pp As Single
    Public DiveO2Exp As Single
    Public aDiveMaxDepth As Integer
    Public aNumberOfHalfLifes As Single

    'Varibles for Computer Profile functions
    Public MaxO2ppMinutes As Single
    ''' <summary>
    ''' Import state, all empty, zero or False at start until an import fills it.
    ''' </summary>
    Public aImportFileName As String
    Public aComputerMake As String
    Public aComputerModel As String
    Public aComputerModelID As String
    Public aDatabaseUserName As String
    Public aSuuntoUserID As String
    Public aDatabasePressure As String
    Public aDatabaseDepth As String
    Public aDatabaseTemperature As String
    Public aDiveProfileString As String
    Public aDiveLogString As String
    Public aDiveProfileStringLength As Integer
    Public SampleLenth As Integer
    Public aDiveSampleLength As Integer
    Public aDiveSampleInterval As Integer
    Public aDiveSampleExists As Boolean
    Public aDiveSampleFirstPass As Boolean
    Public aFirstSampleMissed As Boolean
    Public aComputerProfileFailed As Boolean
    Public aComputerHasAir As Boolean
    Public aComputerHasLPM As Boolean

    ''' <summary>
    ''' Import row counters start at 0, which is also a valid index.
    ''' </summary>
    Public aImportID As Integer
    Public aImportIndex As Integer
    Public aImportIndexNumber As Integer
    Public aImportSelected As Boolean
    Public aImportRowCount As Integer

    ''' <summary>
    ''' Numbered start and end pressures for three tanks, with an unnumbered pair beside them.
    ''' </summary>
    Public aImportStartPressure As Single
    Public aImportStartPressure1 As Single
    Public aImportStartPressure2 As Single
    Public aImportStartPressure3 As Single
    Public aImportEndPressure As Single
    Public aImportEndPressure1 As Single
    Public aImportEndPressure2 As Single
    Public aImportEndPressure3 As Single

    Public aTempHexWord As String

    ''' <summary>
    ''' Upper bound 99 gives 100 elements, indexes 0 to 99; sample 100 or beyond throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public TimeArray(99) As Double
    Public TempArray(99) As Double
    Public DepthArray(99) As Double
    Public LPMArray(99) As Double
    ''' <summary>
    ''' Declared without bounds, so Nothing until ReDim or assignment; indexing it earlier throws
    ''' NullReferenceException.
    ''' </summary>
    Public AirArray() As Double
    Public ArrayDepth As Single
    Public TotalProfileSampleCount As Integer
    Public DiveComputerType As Integer
    Public TempatureByteCount As Integer
    ''' <summary>
    ''' Starts as an empty String, not Nothing, so calls such as Length work on it from the start.
    ''' </summary>
    Public UnCompressedByteArry As String = ""
    Public aTotalSISeconds As Integer
    Public aSIMinutes As Integer
    Public aSIHours As Integer
    Public aTotalBottomTimeSeconds As Integer
    Public aBottomTimeMinutes As Integer
    Public aBottomTimeHours As Integer
    Public aImportFO2 As Integer
    ''' <summary>
    ''' A separate field from aRowNumber; the two hold independent values.
    ''' </summary>
    Public RowNumber As Integer
    Public DiveMinutes As Integer
    ''' <summary>
    ''' Divisors start at 0, with the same Infinity or NaN result as aDevideBy if used before being
    ''' set.
    ''' </summary>
    Public DevideTimeBy As Single
    Public DevideLpmBy As Single
    Public DiveDepth As Single
    Public DevideDepthBy As Single
    ''' <summary>
    ''' Numbered pairs, 1 and 2, for time, depth, LPM and temperature; each pair is two separate
    ''' fields.
    ''' </summary>
    Public DiveTimeArray1 As Single
    Public DiveTimeArray2 As Single
    Public DiveDepthArray1 As Single
    Public DiveDepthArray2 As Single
    Public LPMArray1 As Single
    Public LPMArray2 As Single
    Public DiveTempArray1 As Single
    Public DiveTempArray2 As Single
    Public SurfaceTemp As Single
    Public TLBG1 As Single
    Public TLBG2 As Single
    Public aTLBGValue As Single
    Public aTLValue As Single
    Public O2BG1 As Single
    Public O2BG2 As Single
    Public aO2BGValue As Single
    Public aO2Value As Single

    ''' <summary>
    ''' Gas fractions per tank are Integer, while DiveFO2 is Double.
    ''' </summary>
    Public aMainTankFO2 As Integer
    Public aSingleTankFO2 As Integer
    Public aTwinTankFO2 As Integer
    Public aPonyTankFO2 As Integer
    Public aDeCon1TankFO2 As Integer
    Public aDeCon2TankFO2 As Integer

    Public aImportAirTemp As Single
    Public aImportSurfaceTemp As Single
    Public aImportBottomTemp As Single
    Public aImportMaxDepth As Single
    Public aTotalDiveMinutes As Integer

    Public aDiveHours As Integer
    Public aDiveMinutes As Integer
    ''' <summary>
    ''' Assigning Nothing to a Date gives Date.MinValue, not a null, so a test against Nothing is a
    ''' test for that value.
    ''' </summary>
    Public aDiveImpTimeIn As Date = Nothing
    Public aDiveImpBottomTime As Date = Nothing
    Public aDiveImpTimeOut As Date = Nothing
    Public aDepthHexWord As String
    Public ByteCount As Integer
    Public ThisByteCount As Integer
    ''' <summary>
    ''' Environment.NewLine is two characters, carriage return and line feed, on Windows.
    ''' </summary>
    Public aNewLine As String = Environment.NewLine
    ''' <summary>
    ''' The plain, Air and LPM sets each hold eight parallel fields, so parsing one stream does not
    ''' overwrite another's counters.
    ''' </summary>
    Public FirstPartHexWord As String
    Public SecondPartHexWord As String
    Public ProfileSampleCount As Integer
    Public aDiveSample As String
    Public aDiveSampleCount As Integer

    Public ByteCountAir As Integer
    Public ThisByteCountAir As Integer
    ''' <summary>
    ''' Unlike aNewLine, this has no initializer, so it is Nothing until assigned.
    ''' </summary>
    Public aNewLineAir As String
    Public FirstPartHexWordAir As String
    Public SecondPartHexWordAir As String
    Public ProfileSampleCountAir As Integer
    Public aDiveSampleAir As String
    Public aDiveSampleCountAir As Integer

    Public ByteCountLPM As Integer
    Public ThisByteCountLPM As Integer
    ''' <summary>
    ''' Also Nothing until assigned, as aNewLineAir is.
    ''' </summary>
    Public aNewLineLPM As String
    Public FirstPartHexWordLPM As String
    Public SecondPartHexWordLPM As String
    Public ProfileSampleCountLPM As Integer
    Public aDiveSampleLPM As String
    Public aDiveSampleCountLPM As Integer

    ''' <summary>
    ''' Photos table with adapter, navigator, binding source and grid.
    ''' </summary>
    Public DivePhotosTableAdapter As New A_DiveLogACCESSDatabaseDataSetTableAdapters.DivePhotosTableAdapter
    Public DivePhotosBindingNavigator As New BindingNavigator(True)
    Public DivePhotosBindingSource As New WriteBackBindingSource
    Public DivePhotosDataGridView As New DataGridView
    Public aPhotoLinksNumber As Integer
    Public PhotoLinksRowNumber As Integer
    Public aPhotoRowCount As Integer
    ''' <summary>
    ''' String, while the dive and buddy ID fields are Integer.
    ''' </summary>
    Public aDivePhotoID As String
    Public aDivePhotoNumber As Integer
    Public aDivePhotoLink As String
    Public aDivePhotoName As String
    Public aDivePhotoNotes As String


    Public aPDASyncFileName As String
    Public aPDASyncFileCopy As String
    ''' <summary>
    ''' Starts at 0, with the same division behaviour as aDevideBy.
    ''' </summary>
    Public aFileTransferDivision As Single
    Public aFileTransferValue As Single
End Module
