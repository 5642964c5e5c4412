' Prepares the main window at startup and hands shutdown work to another routine when it closes.
' On load, the window is sized and centred on the primary screen. The code then makes sure the
' main log database and five data files exist under "My Dive Documents", copying templates from
' the application folder when they are missing, and stores their paths in the settings. Only after
' that does it connect and bind the databases, load settings, optionally import another log, and
' build each panel and tab. Any error before the end of load jumps to one handler, which shows a
' message and skips the remaining steps.
Option Explicit On

Imports System
Imports System.Data.Sql
Imports System.Math
Imports System.IO
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ProgressBar
Imports System.Data.SqlServerCe
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in this partial class attach to these controls'
    ''' events.
    ''' </summary>
    Friend WithEvents WeightValueUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents TankUnitLabel02 As System.Windows.Forms.Label
    Friend WithEvents TankUnitLabel03 As System.Windows.Forms.Label
    Friend WithEvents TankUnitLabel05 As System.Windows.Forms.Label
    Friend WithEvents TankUnitLabel04 As System.Windows.Forms.Label
    Friend WithEvents TankUnitLabel01 As System.Windows.Forms.Label
    Friend WithEvents PPDeConSize2Label As System.Windows.Forms.Label
    Friend WithEvents PPMainSizeLabel1 As System.Windows.Forms.Label
    Friend WithEvents PPMainSizeLabel2 As System.Windows.Forms.Label
    Friend WithEvents PPDeConSize1Label As System.Windows.Forms.Label
    Friend WithEvents PPPonySizeLabel As System.Windows.Forms.Label
    Friend WithEvents aToolTips As System.Windows.Forms.ToolTip
    Friend WithEvents DiveComputerTypeLabel As System.Windows.Forms.Label
    Friend WithEvents PrintBorderCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PrintPunchHolesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents LogInNewWindowButton As System.Windows.Forms.Button
    Friend WithEvents StopLabelUnit02 As System.Windows.Forms.Label
    Friend WithEvents StopLabelUnit01 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents ChoseExplorerButton As System.Windows.Forms.Button
    Friend WithEvents ExplorerRadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents ExplorerRadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents ExplorerLocationLabel As System.Windows.Forms.Label
    Friend WithEvents ClubDescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RemoveLinkToClubSketchButton As System.Windows.Forms.Button
    Friend WithEvents LinkToClubSketchButton As System.Windows.Forms.Button
    Friend WithEvents ClubScetchPreviewButton As System.Windows.Forms.Button
    Friend WithEvents ClubSketchPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents PrintClubSketchButton As System.Windows.Forms.Button
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents ClubMapPrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents Label45 As System.Windows.Forms.Label

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' From here on, any runtime error jumps to Errhand, so the steps after the failing one are
        ' never reached.
        On Error GoTo Errhand

        'this code runs and checks for the new database in the books file
        'if not found it is made from the newDatabase file.

        KitPanel.BackgroundImage = My.Resources.Background1
        ' The fixed size must be set before centring, because the position below is computed from
        ' Size.
        Height = 590
        Width = 785
        AutoScroll = False
        ' For a 1280x1024 working area, X = (1280-785)/2 = 247.5 and Y = (1024-590)/2 = 217. The
        ' Double results are converted to Integer when the Point is built.
        Location = New Point(((Screen.PrimaryScreen.WorkingArea.Width - (Size.Width)) / 2), ((Screen.PrimaryScreen.WorkingArea.Height - (Size.Height)) / 2))
        ' A working area narrower than 785 would give a negative X, so X is pinned to 0 and Y is
        ' recomputed with the same formula.
        If Location.X < 0 Then Location = New Point(0, ((Screen.PrimaryScreen.WorkingArea.Height - (Size.Height)) / 2))
        ' A window taller than the working area is pinned to the top edge, with X kept as set above.
        If Location.Y < 0 Then Location = New Point(Location.X, 0)

        ' The stored settings path is used when that file exists. The settings value is only
        ' replaced when the stored file is gone.
        If My.Computer.FileSystem.FileExists(My.MySettings.Default.aDataFilePath) Then
            aDataFileName = My.MySettings.Default.aDataFilePath
        Else
            aPathToFile = System.Windows.Forms.Application.StartupPath & "\NewDatabase"
            ' The fallback log always goes to a fixed name in My Documents, so a moved or deleted
            ' custom log path is silently replaced by this one.
            aDataFileName = CStr(My.Computer.FileSystem.SpecialDirectories.MyDocuments) & "\My Dive Documents\NewDatabase.Log"

            ' The template is copied only when the fallback file is also absent, so an existing
            ' NewDatabase.Log is never overwritten. A copy failure, such as a missing destination
            ' folder, goes to Errhand.
            If Not My.Computer.FileSystem.FileExists(aDataFileName) Then FileCopy(aPathToFile, aDataFileName)
            My.MySettings.Default.aDataFilePath = aDataFileName
        End If

        ' Unlike the log, each of these five files has a fixed path, and its settings entry is
        ' rewritten on every start rather than read.
        If My.Computer.FileSystem.FileExists(CStr(My.Computer.FileSystem.SpecialDirectories.MyDocuments) & "\My Dive Documents\DiveTraining.tim") Then
            aTrainingFileName = CStr(My.Computer.FileSystem.SpecialDirectories.MyDocuments) & "\My Dive Documents\DiveTraining.tim"
            My.MySettings.Default.aTrainingFilePath = aTrainingFileName
        Else
            aPathToTrainingFile = System.Windows.Forms.Application.StartupPath & "\DiveTraining"
            aTrainingFileName = CStr(My.Computer.FileSystem.SpecialDirectories.MyDocuments) & "\My Dive Documents\DiveTraining.tim"

            ' No existence check is needed before copying, since this branch only runs when the
            ' target file is absent.
            FileCopy(aPathToTrainingFile, aTrainingFileName)
            My.MySettings.Default.aTrainingFilePath = aTrainingFileName
        End If

        If My.Computer.FileSystem.FileExists(CStr(My.Computer.FileSystem.SpecialDirectories.MyDocuments) & "\My Dive Documents\DiveKit.tim") Then
            aKitFileName = CStr(My.Computer.FileSystem.SpecialDirectories.MyDocuments) & "\My Dive Documents\DiveKit.tim"
            My.MySettings.Default.aKitFilePath = aKitFileName
        Else
            aPathToKitFile = System.Windows.Forms.Application.StartupPath & "\DiveKit"
            aKitFileName = CStr(My.Computer.FileSystem.SpecialDirectories.MyDocuments) & "\My Dive Documents\DiveKit.tim"

            FileCopy(aPathToKitFile, aKitFileName)
            My.MySettings.Default.aKitFilePath = aKitFileName
        End If

        If My.Computer.FileSystem.FileExists(CStr(My.Computer.FileSystem.SpecialDirectories.MyDocuments) & "\My Dive Documents\DiveBuddies.tim") Then
            aBuddyFileName = CStr(My.Computer.FileSystem.SpecialDirectories.MyDocuments) & "\My Dive Documents\DiveBuddies.tim"
            My.MySettings.Default.aBuddyFilePath = aBuddyFileName
        Else
            aPathToBuddyFile = System.Windows.Forms.Application.StartupPath & "\DiveBuddies"
            aBuddyFileName = CStr(My.Computer.FileSystem.SpecialDirectories.MyDocuments) & "\My Dive Documents\DiveBuddies.tim"

            FileCopy(aPathToBuddyFile, aBuddyFileName)
            My.MySettings.Default.aBuddyFilePath = aBuddyFileName

        End If

        If My.Computer.FileSystem.FileExists(CStr(My.Computer.FileSystem.SpecialDirectories.MyDocuments) & "\My Dive Documents\DiveClubs.tim") Then
            aClubFileName = CStr(My.Computer.FileSystem.SpecialDirectories.MyDocuments) & "\My Dive Documents\DiveClubs.tim"
            My.MySettings.Default.aClubFilePath = aClubFileName
        Else
            aPathToClubFile = System.Windows.Forms.Application.StartupPath & "\DiveClubs"
            aClubFileName = CStr(My.Computer.FileSystem.SpecialDirectories.MyDocuments) & "\My Dive Documents\DiveClubs.tim"

            FileCopy(aPathToClubFile, aClubFileName)
            My.MySettings.Default.aClubFilePath = aClubFileName

        End If

        ' Once this block finishes, the log and all five data files are in place before the
        ' database calls below run.
        If My.Computer.FileSystem.FileExists(CStr(My.Computer.FileSystem.SpecialDirectories.MyDocuments) & "\My Dive Documents\DiveSites.tim") Then
            aSiteFileName = CStr(My.Computer.FileSystem.SpecialDirectories.MyDocuments) & "\My Dive Documents\DiveSites.tim"
            My.MySettings.Default.aSiteFilePath = aSiteFileName

        Else
            aPathToSiteFile = System.Windows.Forms.Application.StartupPath & "\DiveSites"
            aSiteFileName = CStr(My.Computer.FileSystem.SpecialDirectories.MyDocuments) & "\My Dive Documents\DiveSites.tim"

            FileCopy(aPathToSiteFile, aSiteFileName)
            My.MySettings.Default.aSiteFilePath = aSiteFileName

        End If


        ' Connection comes before binding, and both come before settings load. The tab setup
        ' further down runs after all three.
        DoConnectDatabase()
        DoBindDatabases()
        DoLoadSettings()

        ' The import path comes straight from the settings. When that file does not exist, the
        ' import block is skipped without any message.
        aImportFileName = My.MySettings.Default.aImportFilePath

        'Determines if the user has imported other log files 
        If My.Computer.FileSystem.FileExists(aImportFileName) = True Then
            ' This replaces Errhand as the handler until the end of the import block, where Errhand
            ' is restored for the panel setup.
            On Error GoTo Errhand1
            Call ImportLogData()
            ' On success this jump bypasses the error message. Either way, startup continues, so a
            ' failed import never stops the load.
            GoTo Exit_Errhand1
Errhand1:
            If MessageBox.Show("An Error Has Occured Loading Import Database" & System.Environment.NewLine &
                          "Check Correct Path is in the Import Section", "Error Loading Database", MessageBoxButtons.OK, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.OK Then
            End If
Exit_Errhand1:
        End If
        ' Clears the error state left by a jump into Errhand1. Without this, the error would still
        ' count as being handled, and Errhand could not catch later errors.
        On Error GoTo -1
        On Error GoTo Errhand

        ' The panel number is set to 1 just before DoPannelButtonClick runs.
        aChosenPannelButton = 1
        DoPannelButtonClick()
        Call DoBuddyPanel()
        Call DoDiveSiteTab()
        Call DoDiveKitTab()
        Call DoDiveProfileTab()
        Call DoPrintPreviewTab()
        Call DoPhotosTab()
        ' Reset after all the tab setup, so the form starts marked unchanged whatever the setup
        ' calls did to this flag.
        aLogFileChanged = False

        Call SerialCheck()

        ' Keeps a successful load from falling through into the handler below.
        Exit Sub
Errhand:
        ' Err.GetException returns the exception that caused the jump. Only its Message is shown,
        ' and the rest of the load is abandoned.
        Dim ErrorObject = Err.GetException
        If MessageBox.Show("An Error Has Occured Loading The Program " & System.Environment.NewLine & System.Environment.NewLine & ErrorObject.Message, "Error Loading Program", MessageBoxButtons.OK, MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.OK Then
        End If
    End Sub

    ''' <summary>
    ''' This handler never sets e.Cancel itself. It passes all closing work to
    ''' DoDatabaseChangedMessage.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        Call DoDatabaseChangedMessage()

    End Sub


End Class
