Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
        LayAsideBlankRows(Me, BuddyListBindingNavigator, ClubListBindingNavigator, SiteListBindingNavigator, KitTypeBindingNavigator,
                            KitDetailsBindingNavigator, DiveSiteBindingNavigator, DiveKitBindingNavigator, DiveKitNumberBindingNavigator,
                            DiveKitLabelsBindingNavigator, DiveProfileBindingNavigator, DiveProfileComputerBindingNavigator, DivePhotosBindingNavigator,
                            CalcsPDA.PDASyncSiteBindingNavigator, CalcsPDA.PDASyncKitBindingNavigator, CalcsPDA.PDASyncProfileBindingNavigator,
                            CalcsPDA.PDASyncProfileComputerBindingNavigator)
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.BuddyPictureBox = New System.Windows.Forms.PictureBox
        Me.SiteNumberAndDateLabel = New System.Windows.Forms.Label
        Me.KitIDLabel = New System.Windows.Forms.Label
        Me.ChosenOrganizationLabel = New System.Windows.Forms.Label
        Me.KitSizeLabel4 = New System.Windows.Forms.Label
        Me.HightTypeLabel = New System.Windows.Forms.Label
        Me.ChosenMesurementLabel = New System.Windows.Forms.Label
        Me.SpecDateTimePicker24 = New System.Windows.Forms.DateTimePicker
        Me.SpecDateTimePicker22 = New System.Windows.Forms.DateTimePicker
        Me.SpecDateTimePicker20 = New System.Windows.Forms.DateTimePicker
        Me.SpecDateTimePicker18 = New System.Windows.Forms.DateTimePicker
        Me.FlagRadioButton2 = New System.Windows.Forms.RadioButton
        Me.FlagRadioButton1 = New System.Windows.Forms.RadioButton
        Me.SetMesurementRadioButton2 = New System.Windows.Forms.RadioButton
        Me.SetMesurementRadioButton1 = New System.Windows.Forms.RadioButton
        Me.VisibilityRadioButton6 = New System.Windows.Forms.RadioButton
        Me.VisibilityRadioButton5 = New System.Windows.Forms.RadioButton
        Me.VisibilityRadioButton4 = New System.Windows.Forms.RadioButton
        Me.VisibilityRadioButton3 = New System.Windows.Forms.RadioButton
        Me.VisibilityRadioButton2 = New System.Windows.Forms.RadioButton
        Me.VisibilityRadioButton1 = New System.Windows.Forms.RadioButton
        Me.SpecCheckBox24 = New System.Windows.Forms.CheckBox
        Me.SpecCheckBox22 = New System.Windows.Forms.CheckBox
        Me.SpecCheckBox20 = New System.Windows.Forms.CheckBox
        Me.SpecCheckBox18 = New System.Windows.Forms.CheckBox
        Me.SataliteViewCheckBox = New System.Windows.Forms.CheckBox
        Me.DiveTypeCheckBox8 = New System.Windows.Forms.CheckBox
        Me.DiveTypeCheckBox7 = New System.Windows.Forms.CheckBox
        Me.DiveTypeCheckBox6 = New System.Windows.Forms.CheckBox
        Me.DiveTypeCheckBox5 = New System.Windows.Forms.CheckBox
        Me.DiveTypeCheckBox4 = New System.Windows.Forms.CheckBox
        Me.BuddyClubWebPageTextBox = New System.Windows.Forms.TextBox
        Me.BuddyClubEMailTextBox = New System.Windows.Forms.TextBox
        Me.BuddyClubPhoneNumberTextBox = New System.Windows.Forms.TextBox
        Me.BuddyClubAddressTextBox = New System.Windows.Forms.TextBox
        Me.BuddyCertificationTextBox = New System.Windows.Forms.TextBox
        Me.BuddyNotesTextBox = New System.Windows.Forms.TextBox
        Me.BuddyWebPageTextBox = New System.Windows.Forms.TextBox
        Me.BuddyEMailTextBox = New System.Windows.Forms.TextBox
        Me.BuddyPhoneNumberTextBox = New System.Windows.Forms.TextBox
        Me.BuddyAddressTextBox = New System.Windows.Forms.TextBox
        Me.BuddyLastNameTextBox = New System.Windows.Forms.TextBox
        Me.BuddyFirstNameTextBox = New System.Windows.Forms.TextBox
        Me.AltitudeTextBox = New System.Windows.Forms.TextBox
        Me.EasternTextBox = New System.Windows.Forms.TextBox
        Me.NorthernTextBox = New System.Windows.Forms.TextBox
        Me.BottomTempTextBox = New System.Windows.Forms.TextBox
        Me.SurfaceTempTextBox = New System.Windows.Forms.TextBox
        Me.AirTempTextBox = New System.Windows.Forms.TextBox
        Me.SetOrganizationTrainingComboBox = New System.Windows.Forms.ComboBox
        Me.BuddyListBox = New System.Windows.Forms.ListBox
        Me.DiveLogsListBox = New System.Windows.Forms.ListBox
        Me.PDADatabaseLocationButton = New System.Windows.Forms.Button
        Me.LoadBuddyPhotoButton = New System.Windows.Forms.Button
        Me.RemoveLogButton = New System.Windows.Forms.Button
        Me.NewLogButton = New System.Windows.Forms.Button
        Me.WebLocationButton = New System.Windows.Forms.Button
        Me.EmailButton = New System.Windows.Forms.Button
        Me.SettingsPannelButton = New System.Windows.Forms.Button
        Me.BuddyPannelButton = New System.Windows.Forms.Button
        Me.EquipmentPannelButton = New System.Windows.Forms.Button
        Me.TrainingPannelButton = New System.Windows.Forms.Button
        Me.OpenDatabaseButton = New System.Windows.Forms.Button
        Me.SaveDatabaseButton = New System.Windows.Forms.Button
        Me.NewDatabasButton = New System.Windows.Forms.Button
        Me.SpecTrainingPanelPanel = New System.Windows.Forms.Panel
        Me.SettingsPanel = New System.Windows.Forms.Panel
        Me.BuddyPanel = New System.Windows.Forms.Panel
        Me.EquipmentPanel = New System.Windows.Forms.Panel
        Me.TrainingPanel = New System.Windows.Forms.Panel
        Me.SitePanel = New System.Windows.Forms.Panel
        Me.DiveKitNumberBindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.DiveKitNumberBindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.DiveKitNumberBindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.DiveKitPhotoLinksLabel = New System.Windows.Forms.Label
        Me.KitDetailsBindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.KitDetailsBindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.KitDetailsBindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.KitDetailsBindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.KitDetailsBindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.KitBindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.KitDetailsBindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.KitBindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.KitDetailsBindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.KitDetailsBindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.KitBindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.CPDepthLabel = New System.Windows.Forms.Label
        Me.CPTimeLabel = New System.Windows.Forms.Label
        Me.CPO2Label = New System.Windows.Forms.Label
        Me.CPN2Label = New System.Windows.Forms.Label
        Me.CPTempLabel = New System.Windows.Forms.Label
        Me.ProfileDataTextBox = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.ImportEndBARLabel3 = New System.Windows.Forms.Label
        Me.ImportEndBARLabel2 = New System.Windows.Forms.Label
        Me.ImportEndBARLabel1 = New System.Windows.Forms.Label
        Me.ImportStartBARLabel3 = New System.Windows.Forms.Label
        Me.ImportStartBARLabel2 = New System.Windows.Forms.Label
        Me.ImportStartBARLabel1 = New System.Windows.Forms.Label
        Me.LogDataTextBox = New System.Windows.Forms.TextBox
        Me.ImportSILabelVal = New System.Windows.Forms.Label
        Me.ImportBottomTimeLabelVal = New System.Windows.Forms.Label
        Me.ImportEndBARLabel1Val = New System.Windows.Forms.Label
        Me.ImportStartBARLabel1Val = New System.Windows.Forms.Label
        Me.ImportFO2_Label1Val = New System.Windows.Forms.Label
        Me.UserNameLabelLabel = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.UserNameLabel = New System.Windows.Forms.Label
        Me.RecQualTextBox10 = New System.Windows.Forms.TextBox
        Me.RecQualDateTimePicker10 = New System.Windows.Forms.DateTimePicker
        Me.RecQualLabel10 = New System.Windows.Forms.Label
        Me.RecQualCheckBox10 = New System.Windows.Forms.CheckBox
        Me.RecQualTextBox09 = New System.Windows.Forms.TextBox
        Me.RecQualDateTimePicker09 = New System.Windows.Forms.DateTimePicker
        Me.RecQualLabel09 = New System.Windows.Forms.Label
        Me.RecQualCheckBox09 = New System.Windows.Forms.CheckBox
        Me.RecQualTextBox08 = New System.Windows.Forms.TextBox
        Me.RecQualDateTimePicker08 = New System.Windows.Forms.DateTimePicker
        Me.RecQualLabel08 = New System.Windows.Forms.Label
        Me.RecQualCheckBox08 = New System.Windows.Forms.CheckBox
        Me.RecQualTextBox07 = New System.Windows.Forms.TextBox
        Me.RecQualDateTimePicker07 = New System.Windows.Forms.DateTimePicker
        Me.RecQualLabel07 = New System.Windows.Forms.Label
        Me.RecQualCheckBox07 = New System.Windows.Forms.CheckBox
        Me.RecQualTextBox06 = New System.Windows.Forms.TextBox
        Me.RecQualDateTimePicker06 = New System.Windows.Forms.DateTimePicker
        Me.RecQualLabel06 = New System.Windows.Forms.Label
        Me.RecQualCheckBox06 = New System.Windows.Forms.CheckBox
        Me.RecQualTextBox15 = New System.Windows.Forms.TextBox
        Me.RecQualDateTimePicker15 = New System.Windows.Forms.DateTimePicker
        Me.RecQualLabel15 = New System.Windows.Forms.Label
        Me.RecQualCheckBox15 = New System.Windows.Forms.CheckBox
        Me.RecQualTextBox14 = New System.Windows.Forms.TextBox
        Me.RecQualDateTimePicker14 = New System.Windows.Forms.DateTimePicker
        Me.RecQualLabel14 = New System.Windows.Forms.Label
        Me.RecQualCheckBox14 = New System.Windows.Forms.CheckBox
        Me.RecQualTextBox13 = New System.Windows.Forms.TextBox
        Me.RecQualDateTimePicker13 = New System.Windows.Forms.DateTimePicker
        Me.RecQualLabel13 = New System.Windows.Forms.Label
        Me.RecQualCheckBox13 = New System.Windows.Forms.CheckBox
        Me.RecQualTextBox12 = New System.Windows.Forms.TextBox
        Me.RecQualDateTimePicker12 = New System.Windows.Forms.DateTimePicker
        Me.RecQualLabel12 = New System.Windows.Forms.Label
        Me.RecQualCheckBox12 = New System.Windows.Forms.CheckBox
        Me.RecQualTextBox11 = New System.Windows.Forms.TextBox
        Me.RecQualDateTimePicker11 = New System.Windows.Forms.DateTimePicker
        Me.RecQualLabel11 = New System.Windows.Forms.Label
        Me.RecQualCheckBox11 = New System.Windows.Forms.CheckBox
        Me.SpecDateTimePicker26 = New System.Windows.Forms.DateTimePicker
        Me.SpecCheckBox26 = New System.Windows.Forms.CheckBox
        Me.SpecDateTimePicker25 = New System.Windows.Forms.DateTimePicker
        Me.SpecCheckBox25 = New System.Windows.Forms.CheckBox
        Me.ProQualTextBox12 = New System.Windows.Forms.TextBox
        Me.ProQualDateTimePicker12 = New System.Windows.Forms.DateTimePicker
        Me.ProQualLabel12 = New System.Windows.Forms.Label
        Me.ProQualCheckBox12 = New System.Windows.Forms.CheckBox
        Me.ProQualTextBox11 = New System.Windows.Forms.TextBox
        Me.ProQualDateTimePicker11 = New System.Windows.Forms.DateTimePicker
        Me.ProQualLabel11 = New System.Windows.Forms.Label
        Me.ProQualCheckBox11 = New System.Windows.Forms.CheckBox
        Me.ProQualTextBox10 = New System.Windows.Forms.TextBox
        Me.ProQualDateTimePicker10 = New System.Windows.Forms.DateTimePicker
        Me.ProQualLabel10 = New System.Windows.Forms.Label
        Me.ProQualCheckBox10 = New System.Windows.Forms.CheckBox
        Me.ProQualTextBox09 = New System.Windows.Forms.TextBox
        Me.ProQualDateTimePicker09 = New System.Windows.Forms.DateTimePicker
        Me.ProQualLabel09 = New System.Windows.Forms.Label
        Me.ProQualCheckBox09 = New System.Windows.Forms.CheckBox
        Me.ProQualTextBox15 = New System.Windows.Forms.TextBox
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.NewFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.ProQualDateTimePicker15 = New System.Windows.Forms.DateTimePicker
        Me.ProQualLabel15 = New System.Windows.Forms.Label
        Me.ProQualCheckBox15 = New System.Windows.Forms.CheckBox
        Me.ProQualTextBox14 = New System.Windows.Forms.TextBox
        Me.ProQualDateTimePicker14 = New System.Windows.Forms.DateTimePicker
        Me.ProQualLabel14 = New System.Windows.Forms.Label
        Me.ProQualCheckBox14 = New System.Windows.Forms.CheckBox
        Me.ProQualTextBox13 = New System.Windows.Forms.TextBox
        Me.ProQualDateTimePicker13 = New System.Windows.Forms.DateTimePicker
        Me.ProQualLabel13 = New System.Windows.Forms.Label
        Me.ProQualCheckBox13 = New System.Windows.Forms.CheckBox
        Me.TecQualTextBox15 = New System.Windows.Forms.TextBox
        Me.TecQualDateTimePicker15 = New System.Windows.Forms.DateTimePicker
        Me.TecQualLabel15 = New System.Windows.Forms.Label
        Me.TecQualCheckBox15 = New System.Windows.Forms.CheckBox
        Me.TecQualTextBox14 = New System.Windows.Forms.TextBox
        Me.TecQualDateTimePicker14 = New System.Windows.Forms.DateTimePicker
        Me.TecQualLabel14 = New System.Windows.Forms.Label
        Me.TecQualCheckBox14 = New System.Windows.Forms.CheckBox
        Me.TecQualTextBox13 = New System.Windows.Forms.TextBox
        Me.TecQualDateTimePicker13 = New System.Windows.Forms.DateTimePicker
        Me.TecQualLabel13 = New System.Windows.Forms.Label
        Me.TecQualCheckBox13 = New System.Windows.Forms.CheckBox
        Me.TecQualTextBox12 = New System.Windows.Forms.TextBox
        Me.TecQualDateTimePicker12 = New System.Windows.Forms.DateTimePicker
        Me.TecQualLabel12 = New System.Windows.Forms.Label
        Me.TecQualCheckBox12 = New System.Windows.Forms.CheckBox
        Me.TecQualTextBox11 = New System.Windows.Forms.TextBox
        Me.TecQualDateTimePicker11 = New System.Windows.Forms.DateTimePicker
        Me.TecQualLabel11 = New System.Windows.Forms.Label
        Me.TecQualCheckBox11 = New System.Windows.Forms.CheckBox
        Me.TecQualTextBox10 = New System.Windows.Forms.TextBox
        Me.TecQualDateTimePicker10 = New System.Windows.Forms.DateTimePicker
        Me.TecQualLabel10 = New System.Windows.Forms.Label
        Me.TecQualCheckBox10 = New System.Windows.Forms.CheckBox
        Me.TecQualTextBox09 = New System.Windows.Forms.TextBox
        Me.TecQualDateTimePicker09 = New System.Windows.Forms.DateTimePicker
        Me.TecQualLabel09 = New System.Windows.Forms.Label
        Me.TecQualCheckBox09 = New System.Windows.Forms.CheckBox
        Me.TecQualTextBox08 = New System.Windows.Forms.TextBox
        Me.TecQualDateTimePicker08 = New System.Windows.Forms.DateTimePicker
        Me.TecQualLabel08 = New System.Windows.Forms.Label
        Me.TecQualCheckBox08 = New System.Windows.Forms.CheckBox
        Me.TecQualTextBox07 = New System.Windows.Forms.TextBox
        Me.TecQualDateTimePicker07 = New System.Windows.Forms.DateTimePicker
        Me.TecQualLabel07 = New System.Windows.Forms.Label
        Me.TecQualCheckBox07 = New System.Windows.Forms.CheckBox
        Me.ComTrainingPanelPanel = New System.Windows.Forms.Panel
        Me.ComQualTextBox15 = New System.Windows.Forms.TextBox
        Me.ComQualDateTimePicker15 = New System.Windows.Forms.DateTimePicker
        Me.ComQualLabel15 = New System.Windows.Forms.Label
        Me.ComQualCheckBox15 = New System.Windows.Forms.CheckBox
        Me.ComQualTextBox14 = New System.Windows.Forms.TextBox
        Me.ComQualDateTimePicker14 = New System.Windows.Forms.DateTimePicker
        Me.ComQualLabel14 = New System.Windows.Forms.Label
        Me.ComQualCheckBox14 = New System.Windows.Forms.CheckBox
        Me.ComQualTextBox13 = New System.Windows.Forms.TextBox
        Me.ComQualDateTimePicker13 = New System.Windows.Forms.DateTimePicker
        Me.ComQualLabel13 = New System.Windows.Forms.Label
        Me.ComQualCheckBox13 = New System.Windows.Forms.CheckBox
        Me.ComQualTextBox12 = New System.Windows.Forms.TextBox
        Me.ComQualDateTimePicker12 = New System.Windows.Forms.DateTimePicker
        Me.ComQualLabel12 = New System.Windows.Forms.Label
        Me.ComQualCheckBox12 = New System.Windows.Forms.CheckBox
        Me.ComQualTextBox11 = New System.Windows.Forms.TextBox
        Me.ComQualDateTimePicker11 = New System.Windows.Forms.DateTimePicker
        Me.ComQualLabel11 = New System.Windows.Forms.Label
        Me.ComQualCheckBox11 = New System.Windows.Forms.CheckBox
        Me.ComQualTextBox10 = New System.Windows.Forms.TextBox
        Me.ComQualDateTimePicker10 = New System.Windows.Forms.DateTimePicker
        Me.ComQualLabel10 = New System.Windows.Forms.Label
        Me.ComQualCheckBox10 = New System.Windows.Forms.CheckBox
        Me.ComQualTextBox09 = New System.Windows.Forms.TextBox
        Me.ComQualDateTimePicker09 = New System.Windows.Forms.DateTimePicker
        Me.ComQualLabel09 = New System.Windows.Forms.Label
        Me.ComQualCheckBox09 = New System.Windows.Forms.CheckBox
        Me.ComQualTextBox08 = New System.Windows.Forms.TextBox
        Me.ComQualDateTimePicker08 = New System.Windows.Forms.DateTimePicker
        Me.ComQualLabel08 = New System.Windows.Forms.Label
        Me.ComQualCheckBox08 = New System.Windows.Forms.CheckBox
        Me.ComQualTextBox07 = New System.Windows.Forms.TextBox
        Me.ComQualDateTimePicker07 = New System.Windows.Forms.DateTimePicker
        Me.ComQualLabel07 = New System.Windows.Forms.Label
        Me.ComQualCheckBox07 = New System.Windows.Forms.CheckBox
        Me.ComQualTextBox06 = New System.Windows.Forms.TextBox
        Me.ComQualDateTimePicker06 = New System.Windows.Forms.DateTimePicker
        Me.ComQualLabel06 = New System.Windows.Forms.Label
        Me.ComQualCheckBox06 = New System.Windows.Forms.CheckBox
        Me.ComQualTextBox05 = New System.Windows.Forms.TextBox
        Me.ComQualDateTimePicker05 = New System.Windows.Forms.DateTimePicker
        Me.ComQualLabel05 = New System.Windows.Forms.Label
        Me.ComQualCheckBox05 = New System.Windows.Forms.CheckBox
        Me.ComQualTextBox04 = New System.Windows.Forms.TextBox
        Me.ComQualDateTimePicker04 = New System.Windows.Forms.DateTimePicker
        Me.ComQualLabel04 = New System.Windows.Forms.Label
        Me.ComQualCheckBox04 = New System.Windows.Forms.CheckBox
        Me.ComQualTextBox03 = New System.Windows.Forms.TextBox
        Me.ComQualDateTimePicker03 = New System.Windows.Forms.DateTimePicker
        Me.ComQualLabel03 = New System.Windows.Forms.Label
        Me.ComQualCheckBox03 = New System.Windows.Forms.CheckBox
        Me.ComQualTextBox02 = New System.Windows.Forms.TextBox
        Me.ComQualDateTimePicker02 = New System.Windows.Forms.DateTimePicker
        Me.ComQualLabel02 = New System.Windows.Forms.Label
        Me.ComQualCheckBox02 = New System.Windows.Forms.CheckBox
        Me.ComQualTextBox01 = New System.Windows.Forms.TextBox
        Me.ComQualDateTimePicker01 = New System.Windows.Forms.DateTimePicker
        Me.ComQualLabel01 = New System.Windows.Forms.Label
        Me.ComQualCheckBox01 = New System.Windows.Forms.CheckBox
        Me.CavTrainingPanel = New System.Windows.Forms.Panel
        Me.CavQualTextBox15 = New System.Windows.Forms.TextBox
        Me.CavQualDateTimePicker15 = New System.Windows.Forms.DateTimePicker
        Me.CavQualLabel15 = New System.Windows.Forms.Label
        Me.CavQualCheckBox15 = New System.Windows.Forms.CheckBox
        Me.CavQualTextBox14 = New System.Windows.Forms.TextBox
        Me.CavQualDateTimePicker14 = New System.Windows.Forms.DateTimePicker
        Me.CavQualLabel14 = New System.Windows.Forms.Label
        Me.CavQualCheckBox14 = New System.Windows.Forms.CheckBox
        Me.CavQualTextBox13 = New System.Windows.Forms.TextBox
        Me.CavQualDateTimePicker13 = New System.Windows.Forms.DateTimePicker
        Me.CavQualLabel13 = New System.Windows.Forms.Label
        Me.CavQualCheckBox13 = New System.Windows.Forms.CheckBox
        Me.CavQualTextBox12 = New System.Windows.Forms.TextBox
        Me.CavQualDateTimePicker12 = New System.Windows.Forms.DateTimePicker
        Me.CavQualLabel12 = New System.Windows.Forms.Label
        Me.CavQualCheckBox12 = New System.Windows.Forms.CheckBox
        Me.CavQualTextBox11 = New System.Windows.Forms.TextBox
        Me.CavQualDateTimePicker11 = New System.Windows.Forms.DateTimePicker
        Me.CavQualLabel11 = New System.Windows.Forms.Label
        Me.CavQualCheckBox11 = New System.Windows.Forms.CheckBox
        Me.CavQualTextBox10 = New System.Windows.Forms.TextBox
        Me.CavQualDateTimePicker10 = New System.Windows.Forms.DateTimePicker
        Me.CavQualLabel10 = New System.Windows.Forms.Label
        Me.CavQualCheckBox10 = New System.Windows.Forms.CheckBox
        Me.CavQualTextBox09 = New System.Windows.Forms.TextBox
        Me.CavQualDateTimePicker09 = New System.Windows.Forms.DateTimePicker
        Me.CavQualLabel09 = New System.Windows.Forms.Label
        Me.CavQualCheckBox09 = New System.Windows.Forms.CheckBox
        Me.CavQualTextBox08 = New System.Windows.Forms.TextBox
        Me.CavQualDateTimePicker08 = New System.Windows.Forms.DateTimePicker
        Me.CavQualLabel08 = New System.Windows.Forms.Label
        Me.CavQualCheckBox08 = New System.Windows.Forms.CheckBox
        Me.CavQualTextBox07 = New System.Windows.Forms.TextBox
        Me.CavQualDateTimePicker07 = New System.Windows.Forms.DateTimePicker
        Me.CavQualLabel07 = New System.Windows.Forms.Label
        Me.CavQualCheckBox07 = New System.Windows.Forms.CheckBox
        Me.CavQualTextBox06 = New System.Windows.Forms.TextBox
        Me.CavQualDateTimePicker06 = New System.Windows.Forms.DateTimePicker
        Me.CavQualLabel06 = New System.Windows.Forms.Label
        Me.CavQualCheckBox06 = New System.Windows.Forms.CheckBox
        Me.CavQualTextBox05 = New System.Windows.Forms.TextBox
        Me.CavQualDateTimePicker05 = New System.Windows.Forms.DateTimePicker
        Me.CavQualLabel05 = New System.Windows.Forms.Label
        Me.CavQualCheckBox05 = New System.Windows.Forms.CheckBox
        Me.CavQualTextBox04 = New System.Windows.Forms.TextBox
        Me.CavQualDateTimePicker04 = New System.Windows.Forms.DateTimePicker
        Me.CavQualLabel04 = New System.Windows.Forms.Label
        Me.CavQualCheckBox04 = New System.Windows.Forms.CheckBox
        Me.CavQualTextBox03 = New System.Windows.Forms.TextBox
        Me.CavQualDateTimePicker03 = New System.Windows.Forms.DateTimePicker
        Me.CavQualLabel03 = New System.Windows.Forms.Label
        Me.CavQualCheckBox03 = New System.Windows.Forms.CheckBox
        Me.CavQualTextBox02 = New System.Windows.Forms.TextBox
        Me.CavQualDateTimePicker02 = New System.Windows.Forms.DateTimePicker
        Me.CavQualLabel02 = New System.Windows.Forms.Label
        Me.CavQualCheckBox02 = New System.Windows.Forms.CheckBox
        Me.CavQualTextBox01 = New System.Windows.Forms.TextBox
        Me.CavQualDateTimePicker01 = New System.Windows.Forms.DateTimePicker
        Me.CavQualLabel01 = New System.Windows.Forms.Label
        Me.CavQualCheckBox01 = New System.Windows.Forms.CheckBox
        Me.EnOrgPictureBox = New System.Windows.Forms.PictureBox
        Me.CalcPG_Button = New System.Windows.Forms.Button
        Me.DiveWStopBTLLabel3 = New System.Windows.Forms.Label
        Me.DiveNStopBTLLabel3 = New System.Windows.Forms.Label
        Me.DiveWStopBTLLabel2 = New System.Windows.Forms.Label
        Me.DiveNStopBTLLabel2 = New System.Windows.Forms.Label
        Me.DiveWStopBTLLabel1 = New System.Windows.Forms.Label
        Me.DiveNStopBTLLabel1 = New System.Windows.Forms.Label
        Me.ProfileRNTLabel = New System.Windows.Forms.Label
        Me.ProfileWithStopLabel = New System.Windows.Forms.Label
        Me.ProfileNoStopLabel = New System.Windows.Forms.Label
        Me.DiveRNTLabel3 = New System.Windows.Forms.Label
        Me.DiveRNTLabel2 = New System.Windows.Forms.Label
        Me.DiveRNTLabel1 = New System.Windows.Forms.Label
        Me.O2ValTabLabel = New System.Windows.Forms.Label
        Me.TLValTabLabel = New System.Windows.Forms.Label
        Me.PrintDataCheckBox = New System.Windows.Forms.CheckBox
        Me.PrintFormCheckBox = New System.Windows.Forms.CheckBox
        Me.TLLoadingProgressBar = New System.Windows.Forms.ProgressBar
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.PrintMarginRadioButton2 = New System.Windows.Forms.RadioButton
        Me.PrintMarginRadioButton1 = New System.Windows.Forms.RadioButton
        Me.PrintUpSideDownCheckBox = New System.Windows.Forms.CheckBox
        Me.ClearSelectionButton = New System.Windows.Forms.Button
        Me.PrintBuddyListButton = New System.Windows.Forms.Button
        Me.BuddyListPrintDocument = New System.Drawing.Printing.PrintDocument
        Me.BuddyListPrintDocument.OriginAtMargins = True
        Me.PrintBuddyDetailsButton = New System.Windows.Forms.Button
        Me.BuddyDetailsPrintDocument = New System.Drawing.Printing.PrintDocument
        Me.BuddyDetailsPrintDocument.OriginAtMargins = True
        Me.PrintKitDetailsButton = New System.Windows.Forms.Button
        Me.PrintKitListButton = New System.Windows.Forms.Button
        Me.Label43 = New System.Windows.Forms.Label
        Me.DatabaseNameLabel = New System.Windows.Forms.Label
        Me.KitDetailsPrintDocument = New System.Drawing.Printing.PrintDocument
        Me.KitDetailsPrintDocument.OriginAtMargins = True
        Me.TLValComNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.O2ValComNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.KitListPrintDocument = New System.Drawing.Printing.PrintDocument
        Me.KitListPrintDocument.OriginAtMargins = True
        Me.DefaultKitListPrintDocument = New System.Drawing.Printing.PrintDocument
        Me.DefaultKitListPrintDocument.OriginAtMargins = True
        Me.PrintDefaultKitListButton = New System.Windows.Forms.Button
        Me.PrintTrainingButton = New System.Windows.Forms.Button
        Me.TrainingPrintDocument = New System.Drawing.Printing.PrintDocument
        Me.TrainingPrintDocument.OriginAtMargins = True
        Me.PrintAllOrgTrainingButton = New System.Windows.Forms.Button
        Me.AllOrgTrainingPrintDocument = New System.Drawing.Printing.PrintDocument
        Me.AllOrgTrainingPrintDocument.OriginAtMargins = True
        Me.Label44 = New System.Windows.Forms.Label
        Me.LockBTButtonPictureBox = New System.Windows.Forms.PictureBox
        Me.ProfileBottomTimeCheckBox = New System.Windows.Forms.CheckBox
        Me.RemoveBuddyPhotoButton = New System.Windows.Forms.Button
        Me.PrintSettingsButton = New System.Windows.Forms.Button
        Me.ToolsPanel = New System.Windows.Forms.Panel
        Me.CheckTotalTimesButton = New System.Windows.Forms.Button
        Me.Label48 = New System.Windows.Forms.Label
        Me.KitHoursButton = New System.Windows.Forms.Button
        Me.UserNameTextLabel = New System.Windows.Forms.Label
        Me.ClubLampPictureBox = New System.Windows.Forms.PictureBox
        Me.ClubPannelButton = New System.Windows.Forms.Button
        Me.SiteLampPictureBox = New System.Windows.Forms.PictureBox
        Me.SitePannelButton = New System.Windows.Forms.Button
        Me.HelpLampPictureBox = New System.Windows.Forms.PictureBox
        Me.HelpPannelButton = New System.Windows.Forms.Button
        Me.BuddyPostCodeLabel = New System.Windows.Forms.Label
        Me.BuddyPostCodeTextBox = New System.Windows.Forms.TextBox
        Me.BuddyCountryLabel = New System.Windows.Forms.Label
        Me.BuddyCountryTextBox = New System.Windows.Forms.TextBox
        Me.BuddyCountyLabel = New System.Windows.Forms.Label
        Me.BuddyCountyTextBox = New System.Windows.Forms.TextBox
        Me.BuddyStreetLabel = New System.Windows.Forms.Label
        Me.BuddyStreetTextBox = New System.Windows.Forms.TextBox
        Me.BuddyHouseNumberLabel = New System.Windows.Forms.Label
        Me.BuddyHouseNumberTextBox = New System.Windows.Forms.TextBox
        Me.BuddyMobileNumberLabel = New System.Windows.Forms.Label
        Me.BuddyMobileNumberTextBox = New System.Windows.Forms.TextBox
        Me.BuddyMapButton = New System.Windows.Forms.Button
        Me.BuddyTownLabel = New System.Windows.Forms.Label
        Me.BuddyTownTextBox = New System.Windows.Forms.TextBox
        Me.ClubPannel = New System.Windows.Forms.Panel
        Me.ClubTownLabel = New System.Windows.Forms.Label
        Me.ClubTownTextBox = New System.Windows.Forms.TextBox
        Me.ClubMapButton = New System.Windows.Forms.Button
        Me.Label57 = New System.Windows.Forms.Label
        Me.ClubMobileNumberTextBox = New System.Windows.Forms.TextBox
        Me.ClubPostCodeLabel = New System.Windows.Forms.Label
        Me.ClubPostCodeTextBox = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.ClubCountryTextBox = New System.Windows.Forms.TextBox
        Me.ClubCountyLabel = New System.Windows.Forms.Label
        Me.ClubCountyTextBox = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.ClubStreetTextBox = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.ClubHouseNumberTextBox = New System.Windows.Forms.TextBox
        Me.PrintClubDetailsButton = New System.Windows.Forms.Button
        Me.PrintClubListButton = New System.Windows.Forms.Button
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.RemoveClubButton = New System.Windows.Forms.Button
        Me.ClubListLabel = New System.Windows.Forms.Label
        Me.NewClubButton = New System.Windows.Forms.Button
        Me.ClubListBox = New System.Windows.Forms.ListBox
        Me.ClubNotesTextBox = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.ClubNameTextBox = New System.Windows.Forms.TextBox
        Me.ClubWebPageTextBox = New System.Windows.Forms.TextBox
        Me.ClubEMailTextBox = New System.Windows.Forms.TextBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.ClubPhoneNumberTextBox = New System.Windows.Forms.TextBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.SitePannel = New System.Windows.Forms.Panel
        Me.SiteTownLabel = New System.Windows.Forms.Label
        Me.SiteTownTextBox = New System.Windows.Forms.TextBox
        Me.SiteMapButton1 = New System.Windows.Forms.Button
        Me.Label64 = New System.Windows.Forms.Label
        Me.SiteMobileNumberTextBox = New System.Windows.Forms.TextBox
        Me.SitePostCodeLabel = New System.Windows.Forms.Label
        Me.SitePostCodeTextBox = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.SiteCountryTextBox = New System.Windows.Forms.TextBox
        Me.SiteCountyLabel = New System.Windows.Forms.Label
        Me.SiteCountyTextBox = New System.Windows.Forms.TextBox
        Me.SiteStreetLabel = New System.Windows.Forms.Label
        Me.SiteStreetTextBox = New System.Windows.Forms.TextBox
        Me.SiteHouseNumberLabel = New System.Windows.Forms.Label
        Me.SiteHouseNumberTextBox = New System.Windows.Forms.TextBox
        Me.PrintSiteDetailsButton = New System.Windows.Forms.Button
        Me.PrintSiteListButton = New System.Windows.Forms.Button
        Me.SiteListPanel = New System.Windows.Forms.Panel
        Me.RemoveSiteButton = New System.Windows.Forms.Button
        Me.BuddyMailToButton = New System.Windows.Forms.Button
        Me.ClubWebLinkButton = New System.Windows.Forms.Button
        Me.ClubMailToButton = New System.Windows.Forms.Button
        Me.ClubDetailsPrintDocument = New System.Drawing.Printing.PrintDocument
        Me.ClubDetailsPrintDocument.OriginAtMargins = True
        Me.ClubListPrintDocument = New System.Drawing.Printing.PrintDocument
        Me.ClubListPrintDocument.OriginAtMargins = True
        Me.SiteDetailsPrintDocument = New System.Drawing.Printing.PrintDocument
        Me.SiteDetailsPrintDocument.OriginAtMargins = True
        Me.SiteListPrintDocument = New System.Drawing.Printing.PrintDocument
        Me.SiteListPrintDocument.OriginAtMargins = True
        Me.TempTypeLabel3 = New System.Windows.Forms.Label
        Me.TempTypeLabel2 = New System.Windows.Forms.Label
        Me.TempTypeLabel1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.BottomTempLabel = New System.Windows.Forms.Label
        Me.SurfaceTempLabel = New System.Windows.Forms.Label
        Me.AirTempLabel = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.PreviewBuddyDetailsButton = New System.Windows.Forms.Button
        Me.PreviewBuddyListButton = New System.Windows.Forms.Button
        Me.TrainingPreviewButton = New System.Windows.Forms.Button
        Me.AllTrainingPreviewButton = New System.Windows.Forms.Button
        Me.KitAllListPreviewButton = New System.Windows.Forms.Button
        Me.KitDefaultListPreviewButton = New System.Windows.Forms.Button
        Me.KitPreviewButton = New System.Windows.Forms.Button
        Me.ClubListPreviewButton = New System.Windows.Forms.Button
        Me.ClubPreviewButton = New System.Windows.Forms.Button
        Me.SiteListPreviewButton = New System.Windows.Forms.Button
        Me.SiteScetchPreviewButton = New System.Windows.Forms.Button
        Me.SitePreviewButton = New System.Windows.Forms.Button
        Me.PDADatabaseLocationPanel = New System.Windows.Forms.Panel
        Me.Label24 = New System.Windows.Forms.Label
        Me.Temp_To_PDA_Button = New System.Windows.Forms.Button
        Me.PDA_To_Temp_Button = New System.Windows.Forms.Button
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.PDASyncListBox = New System.Windows.Forms.ListBox
        Me.PDALogListLabel = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.ExportToPDAButton02 = New System.Windows.Forms.Button
        Me.Label25 = New System.Windows.Forms.Label
        Me.ExportToPDAButton01 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ImportFromPDAButton02 = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.ImportFromPDAButton01 = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.TempFileButton = New System.Windows.Forms.Button
        Me.NewPDALogButton = New System.Windows.Forms.Button
        Me.ExportToPDAButton03 = New System.Windows.Forms.Button
        Me.FileTransferProgressBar = New System.Windows.Forms.ProgressBar
        Me.SetOrganizationProfileComboBox = New System.Windows.Forms.ComboBox
        Me.UnitsOfMeshureLabel = New System.Windows.Forms.Label
        Me.UnitsOfMesureLabel = New System.Windows.Forms.Label
        Me.ProfTablesLabel = New System.Windows.Forms.Label
        Me.ProfileTNTLabel = New System.Windows.Forms.Label
        Me.FlagPictureBox = New System.Windows.Forms.PictureBox
        Me.SafetyStopPictureBox02 = New System.Windows.Forms.PictureBox
        Me.SafetyStopDateTimePicker02 = New System.Windows.Forms.DateTimePicker
        Me.StopLabelValue02 = New System.Windows.Forms.Label
        Me.StopLabelValue01 = New System.Windows.Forms.Label
        Me.BuddyOganizationComboBox = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.BuddyQualificationComboBox = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.SiteQualificationComboBox = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.SiteOganizationComboBox = New System.Windows.Forms.ComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.BuddyTextBox = New System.Windows.Forms.TextBox
        Me.ChooseBuddyButton = New System.Windows.Forms.Button
        Me.BuddyCertificationNumberTextBox = New System.Windows.Forms.TextBox
        Me.CertificationLabel = New System.Windows.Forms.Label
        Me.BuddyNameLabel = New System.Windows.Forms.Label
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.KitCheckListCheckBox = New System.Windows.Forms.CheckBox
        Me.EquipmentListEditPanel = New System.Windows.Forms.Panel
        Me.EditEquipmentListRemoveButton = New System.Windows.Forms.Button
        Me.EditEquipmentListAddButton = New System.Windows.Forms.Button
        Me.EditEquipmentListTextBox = New System.Windows.Forms.TextBox
        Me.EditEquipmentListComboBox = New System.Windows.Forms.ComboBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.PrintKitCheckListPreviewButton = New System.Windows.Forms.Button
        Me.PrintKitCheckListButton = New System.Windows.Forms.Button
        Me.PrintKitCheckLitsDocument = New System.Drawing.Printing.PrintDocument
        Me.PrintKitCheckLitsDocument.OriginAtMargins = True
        Me.SetCategoryTrainingComboBox = New System.Windows.Forms.ComboBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.SetRegistrationPanel = New System.Windows.Forms.Panel
        Me.SetEMailTextBox = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.SetMobileNumberTextBox = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.SetPhoneNumberTextBox = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.SetAddressTextBox = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.SetRegistrationLabel = New System.Windows.Forms.Label
        Me.SetSerialNumberTextBox = New System.Windows.Forms.TextBox
        Me.SetSerialLabel = New System.Windows.Forms.Label
        Me.SetLastNameTextBox = New System.Windows.Forms.TextBox
        Me.SetLastNameLabel = New System.Windows.Forms.Label
        Me.SetFirstNameTextBox = New System.Windows.Forms.TextBox
        Me.SetFirstNameLabel = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.SiteNotesTextBox = New System.Windows.Forms.TextBox
        Me.FrontPagePrintDocument = New System.Drawing.Printing.PrintDocument
        Me.FrontPagePrintDocument.OriginAtMargins = True
        Me.LogCoverPreviewButton = New System.Windows.Forms.Button
        Me.LogCoverPrintButton = New System.Windows.Forms.Button
        Me.Label34 = New System.Windows.Forms.Label
        Me.CopyPSiteNotesButton = New System.Windows.Forms.Button
        Me.CopyPSiteDiscriptionButton = New System.Windows.Forms.Button
        Me.ProQualLabel07 = New System.Windows.Forms.Label
        Me.ProQualCheckBox07 = New System.Windows.Forms.CheckBox
        Me.ProQualTextBox06 = New System.Windows.Forms.TextBox
        Me.ProQualDateTimePicker06 = New System.Windows.Forms.DateTimePicker
        Me.ProQualLabel06 = New System.Windows.Forms.Label
        Me.ProQualCheckBox06 = New System.Windows.Forms.CheckBox
        Me.TecTrainingPanel = New System.Windows.Forms.Panel
        Me.TecQualTextBox06 = New System.Windows.Forms.TextBox
        Me.TecQualDateTimePicker06 = New System.Windows.Forms.DateTimePicker
        Me.TecQualLabel06 = New System.Windows.Forms.Label
        Me.TecQualCheckBox06 = New System.Windows.Forms.CheckBox
        Me.TecQualTextBox05 = New System.Windows.Forms.TextBox
        Me.TecQualDateTimePicker05 = New System.Windows.Forms.DateTimePicker
        Me.TecQualLabel05 = New System.Windows.Forms.Label
        Me.TecQualCheckBox05 = New System.Windows.Forms.CheckBox
        Me.TecQualTextBox04 = New System.Windows.Forms.TextBox
        Me.TecQualDateTimePicker04 = New System.Windows.Forms.DateTimePicker
        Me.TecQualLabel04 = New System.Windows.Forms.Label
        Me.TecQualCheckBox04 = New System.Windows.Forms.CheckBox
        Me.TecQualTextBox03 = New System.Windows.Forms.TextBox
        Me.TecQualDateTimePicker03 = New System.Windows.Forms.DateTimePicker
        Me.TecQualLabel03 = New System.Windows.Forms.Label
        Me.TecQualCheckBox03 = New System.Windows.Forms.CheckBox
        Me.TecQualTextBox02 = New System.Windows.Forms.TextBox
        Me.TecQualDateTimePicker02 = New System.Windows.Forms.DateTimePicker
        Me.TecQualLabel02 = New System.Windows.Forms.Label
        Me.TecQualCheckBox02 = New System.Windows.Forms.CheckBox
        Me.TecQualTextBox01 = New System.Windows.Forms.TextBox
        Me.TecQualDateTimePicker01 = New System.Windows.Forms.DateTimePicker
        Me.TecQualLabel01 = New System.Windows.Forms.Label
        Me.TecQualCheckBox01 = New System.Windows.Forms.CheckBox
        Me.Label123 = New System.Windows.Forms.Label
        Me.KitPurchasedDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Label120 = New System.Windows.Forms.Label
        Me.KitSerialaNumberTextBox = New System.Windows.Forms.TextBox
        Me.Label119 = New System.Windows.Forms.Label
        Me.KitModelTextBox = New System.Windows.Forms.TextBox
        Me.Label117 = New System.Windows.Forms.Label
        Me.KitMakeTextBox = New System.Windows.Forms.TextBox
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.KitTypeComboBox = New System.Windows.Forms.ComboBox
        Me.RemoveKitButton = New System.Windows.Forms.Button
        Me.Label113 = New System.Windows.Forms.Label
        Me.AddKitDetailsButton = New System.Windows.Forms.Button
        Me.KitDetailsListBox = New System.Windows.Forms.ListBox
        Me.Label152 = New System.Windows.Forms.Label
        Me.KitServiceTextBox = New System.Windows.Forms.TextBox
        Me.KitInspectionPanel = New System.Windows.Forms.Panel
        Me.KitHoursPanel = New System.Windows.Forms.Panel
        Me.Label149 = New System.Windows.Forms.Label
        Me.KitTotalDivedHoursLabel = New System.Windows.Forms.Label
        Me.BackFeetPictureBox = New System.Windows.Forms.PictureBox
        Me.FrontHeadPictureBox = New System.Windows.Forms.PictureBox
        Me.FrontFeetPictureBox = New System.Windows.Forms.PictureBox
        Me.HoodCheckBox = New System.Windows.Forms.CheckBox
        Me.BackLHandPictureBox = New System.Windows.Forms.PictureBox
        Me.BackRHandPictureBox = New System.Windows.Forms.PictureBox
        Me.WeightCheckBox = New System.Windows.Forms.CheckBox
        Me.BCDCheckBox = New System.Windows.Forms.CheckBox
        Me.DiveKitCheckBox1 = New System.Windows.Forms.CheckBox
        Me.MittensCheckBox = New System.Windows.Forms.CheckBox
        Me.GlovesCheckBox = New System.Windows.Forms.CheckBox
        Me.FinsCheckBox = New System.Windows.Forms.CheckBox
        Me.KnifeCheckBox = New System.Windows.Forms.CheckBox
        Me.BootsCheckBox = New System.Windows.Forms.CheckBox
        Me.DiveKitCheckBox8 = New System.Windows.Forms.CheckBox
        Me.DiveKitCheckBox9 = New System.Windows.Forms.CheckBox
        Me.DiveKitCheckBox2 = New System.Windows.Forms.CheckBox
        Me.DiveKitCheckBox16 = New System.Windows.Forms.CheckBox
        Me.DiveKitCheckBox13 = New System.Windows.Forms.CheckBox
        Me.DiveKitCheckBox15 = New System.Windows.Forms.CheckBox
        Me.DiveKitCheckBox6 = New System.Windows.Forms.CheckBox
        Me.DiveKitCheckBox12 = New System.Windows.Forms.CheckBox
        Me.DiveKitCheckBox5 = New System.Windows.Forms.CheckBox
        Me.DiveKitCheckBox4 = New System.Windows.Forms.CheckBox
        Me.DiveKitCheckBox7 = New System.Windows.Forms.CheckBox
        Me.ProfilePanel = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.TotalMinutesLabel = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.TotalHoursLabel = New System.Windows.Forms.Label
        Me.MinutesLabel = New System.Windows.Forms.Label
        Me.HoursLabel = New System.Windows.Forms.Label
        Me.TotalDiveTimeLabel = New System.Windows.Forms.Label
        Me.DCO2LoadingLabel = New System.Windows.Forms.Label
        Me.DCTissueLoadingLabel = New System.Windows.Forms.Label
        Me.DCWaterTemperatureLabel = New System.Windows.Forms.Label
        Me.DCDiveProfileLabel = New System.Windows.Forms.Label
        Me.DiveProfilePanel = New System.Windows.Forms.Panel
        Me.DiveComputerProfileBindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel
        Me.DiveComputerProfileBindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.DiveComputerProfileBindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.DiveComputerProfileBindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.DiveComputerProfileToolStripButton14 = New System.Windows.Forms.ToolStripButton
        Me.DiveComputerProfileToolStripButton15 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.DiveProfileBindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.DiveProfileBindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.DiveProfileBindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.DiveProfileBindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.KitHoursSinceVisInsLabel = New System.Windows.Forms.Label
        Me.KitHoursSinceMecInsLabel = New System.Windows.Forms.Label
        Me.KitRecMecComboBox = New System.Windows.Forms.ComboBox
        Me.KitRecVisComboBox = New System.Windows.Forms.ComboBox
        Me.Label144 = New System.Windows.Forms.Label
        Me.KitNextMecDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.KitNextVisDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.KitLastMecDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Label140 = New System.Windows.Forms.Label
        Me.KitLastVisDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Label139 = New System.Windows.Forms.Label
        Me.KitNotesTextBox = New System.Windows.Forms.TextBox
        Me.KitSizeLabel1 = New System.Windows.Forms.Label
        Me.KitSizeTextBox1 = New System.Windows.Forms.TextBox
        Me.Label136 = New System.Windows.Forms.Label
        Me.KitTypeTextBox = New System.Windows.Forms.TextBox
        Me.KitOptionsPanel = New System.Windows.Forms.Panel
        Me.KitPartOfDefaultCheckBox = New System.Windows.Forms.CheckBox
        Me.Label154 = New System.Windows.Forms.Label
        Me.KitDispossessedCheckBox = New System.Windows.Forms.CheckBox
        Me.Label153 = New System.Windows.Forms.Label
        Me.KitDispossessedDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Label138 = New System.Windows.Forms.Label
        Me.KitSizeLabel2 = New System.Windows.Forms.Label
        Me.KitSizeTextBox2 = New System.Windows.Forms.TextBox
        Me.KitSizeLabel3 = New System.Windows.Forms.Label
        Me.KitHoursSinceSerInsLabel = New System.Windows.Forms.Label
        Me.KitRecSerComboBox = New System.Windows.Forms.ComboBox
        Me.KitNextSerDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.KitLastSerDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Label158 = New System.Windows.Forms.Label
        Me.KitPurchasedFromTextBox = New System.Windows.Forms.TextBox
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.DataGridViewTextBoxColumn329 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn332 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn333 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn334 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn335 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn336 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn337 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn338 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn339 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn340 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn341 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn342 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn343 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn131 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn344 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn345 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn346 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn132 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn347 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn348 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label126 = New System.Windows.Forms.Label
        Me.NewSiteButton = New System.Windows.Forms.Button
        Me.SiteListBox = New System.Windows.Forms.ListBox
        Me.Label127 = New System.Windows.Forms.Label
        Me.SiteDescriptionTextBox = New System.Windows.Forms.TextBox
        Me.Label133 = New System.Windows.Forms.Label
        Me.SiteWebPageTextBox = New System.Windows.Forms.TextBox
        Me.Label134 = New System.Windows.Forms.Label
        Me.SiteEMailTextBox = New System.Windows.Forms.TextBox
        Me.Label135 = New System.Windows.Forms.Label
        Me.SitePhoneNumberTextBox = New System.Windows.Forms.TextBox
        Me.SiteNameLabel = New System.Windows.Forms.Label
        Me.SiteNameTextBox = New System.Windows.Forms.TextBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.DiveCommentsTextBox = New System.Windows.Forms.TextBox
        Me.LogPrintPreviewControl = New System.Windows.Forms.PrintPreviewControl
        Me.PPVLabel = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.DiveSiteNameTextBox = New System.Windows.Forms.TextBox
        Me.ChooseSiteButton = New System.Windows.Forms.Button
        Me.BuddyClubNameTextBox = New System.Windows.Forms.TextBox
        Me.ChooseClubButton = New System.Windows.Forms.Button
        Me.SiteCoordinatePanel = New System.Windows.Forms.Panel
        Me.SiteMapButton2 = New System.Windows.Forms.Button
        Me.SiteAltTextBox = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.SiteEastTextBox = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.SiteNorthTextBox = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.SiteSketchPictureBox = New System.Windows.Forms.PictureBox
        Me.RemoveLinkToSiteSketchButton = New System.Windows.Forms.Button
        Me.PrintSiteSketchButton = New System.Windows.Forms.Button
        Me.LinkToSiteSketchButton = New System.Windows.Forms.Button
        Me.SiteEmergencyNumbersPanel = New System.Windows.Forms.Panel
        Me.ENumberTextTextBox04 = New System.Windows.Forms.TextBox
        Me.ENumberTextTextBox03 = New System.Windows.Forms.TextBox
        Me.ENumberTextTextBox02 = New System.Windows.Forms.TextBox
        Me.ENumberTextTextBox01 = New System.Windows.Forms.TextBox
        Me.ENumberTextBox04 = New System.Windows.Forms.TextBox
        Me.ENumberTextBox03 = New System.Windows.Forms.TextBox
        Me.ENumberTextBox02 = New System.Windows.Forms.TextBox
        Me.ENumberTextBox01 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.SiteMapPrintDocument = New System.Drawing.Printing.PrintDocument
        Me.SiteMapPrintDocument.OriginAtMargins = True
        Me.SiteWebLinkButton = New System.Windows.Forms.Button
        Me.SiteMailToButton = New System.Windows.Forms.Button
        Me.BuddyWebLinkButton = New System.Windows.Forms.Button
        Me.DiveTypeCheckBox3 = New System.Windows.Forms.CheckBox
        Me.DiveTypeCheckBox2 = New System.Windows.Forms.CheckBox
        Me.DiveTypeCheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.DiveSiteDiscriptionTextBox = New System.Windows.Forms.TextBox
        Me.DiveNumberTextBox = New System.Windows.Forms.TextBox
        Me.DiveNumberLabel = New System.Windows.Forms.Label
        Me.DiveDateLabel = New System.Windows.Forms.Label
        Me.DiveDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.KitPanel = New System.Windows.Forms.Panel
        Me.DiveKitCheckBox11 = New System.Windows.Forms.CheckBox
        Me.DiveKitCheckBox10 = New System.Windows.Forms.CheckBox
        Me.DiveKitCheckBox3 = New System.Windows.Forms.CheckBox
        Me.Panel26 = New System.Windows.Forms.Panel
        Me.Label145 = New System.Windows.Forms.Label
        Me.DCTankWPTextBox2 = New System.Windows.Forms.TextBox
        Me.DCTankWPTextBox1 = New System.Windows.Forms.TextBox
        Me.PonyTankWPTextBox = New System.Windows.Forms.TextBox
        Me.MainTankWPTextBox2 = New System.Windows.Forms.TextBox
        Me.MainTankWPTextBox1 = New System.Windows.Forms.TextBox
        Me.FrontLHandPictureBox = New System.Windows.Forms.PictureBox
        Me.WeightsPanel = New System.Windows.Forms.Panel
        Me.WeightsLabel = New System.Windows.Forms.Label
        Me.WeightLabel = New System.Windows.Forms.Label
        Me.WeightsRadioButton2 = New System.Windows.Forms.RadioButton
        Me.WeightsRadioButton1 = New System.Windows.Forms.RadioButton
        Me.TanksPanel = New System.Windows.Forms.Panel
        Me.MainTankCheckBox1 = New System.Windows.Forms.CheckBox
        Me.MainTankCheckBox2 = New System.Windows.Forms.CheckBox
        Me.TanksLabel = New System.Windows.Forms.Label
        Me.DeconTank2CheckBox = New System.Windows.Forms.CheckBox
        Me.DeconTank1CheckBox = New System.Windows.Forms.CheckBox
        Me.PonyTankCheckBox = New System.Windows.Forms.CheckBox
        Me.DiveSuitPanel = New System.Windows.Forms.Panel
        Me.DiveSuitLabel = New System.Windows.Forms.Label
        Me.DiveSuitRadioButton4 = New System.Windows.Forms.RadioButton
        Me.ThermalsCheckBox = New System.Windows.Forms.CheckBox
        Me.DiveSuitRadioButton5 = New System.Windows.Forms.RadioButton
        Me.DiveSuitRadioButton3 = New System.Windows.Forms.RadioButton
        Me.DiveSuitRadioButton2 = New System.Windows.Forms.RadioButton
        Me.DiveSuitRadioButton1 = New System.Windows.Forms.RadioButton
        Me.DiveKitCheckBox14 = New System.Windows.Forms.CheckBox
        Me.BackWeightPictureBox = New System.Windows.Forms.PictureBox
        Me.FrontWeightPictureBox = New System.Windows.Forms.PictureBox
        Me.LoadKitButton = New System.Windows.Forms.Button
        Me.FrontRHandPictureBox = New System.Windows.Forms.PictureBox
        Me.BackBCDPictureBox = New System.Windows.Forms.PictureBox
        Me.FrontBCDPictureBox = New System.Windows.Forms.PictureBox
        Me.BackNifePictureBox = New System.Windows.Forms.PictureBox
        Me.FrontNifePictureBox = New System.Windows.Forms.PictureBox
        Me.MaskCheckBox = New System.Windows.Forms.CheckBox
        Me.SnorkelCheckBox = New System.Windows.Forms.CheckBox
        Me.BackHeadPictureBox = New System.Windows.Forms.PictureBox
        Me.WeightValueUpDown = New System.Windows.Forms.NumericUpDown
        Me.TankUnitLabel02 = New System.Windows.Forms.Label
        Me.TankUnitLabel03 = New System.Windows.Forms.Label
        Me.TankUnitLabel05 = New System.Windows.Forms.Label
        Me.TankUnitLabel04 = New System.Windows.Forms.Label
        Me.TankUnitLabel01 = New System.Windows.Forms.Label
        Me.PPDeConSize2Label = New System.Windows.Forms.Label
        Me.PPMainSizeLabel1 = New System.Windows.Forms.Label
        Me.PPMainSizeLabel2 = New System.Windows.Forms.Label
        Me.PPDeConSize1Label = New System.Windows.Forms.Label
        Me.PPPonySizeLabel = New System.Windows.Forms.Label
        Me.aToolTips = New System.Windows.Forms.ToolTip(Me.components)
        Me.DiveComputerTypeLabel = New System.Windows.Forms.Label
        Me.PrintBorderCheckBox = New System.Windows.Forms.CheckBox
        Me.PrintPunchHolesCheckBox = New System.Windows.Forms.CheckBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.LogInNewWindowButton = New System.Windows.Forms.Button
        Me.StopLabelUnit02 = New System.Windows.Forms.Label
        Me.StopLabelUnit01 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.ChoseExplorerButton = New System.Windows.Forms.Button
        Me.ExplorerRadioButton2 = New System.Windows.Forms.RadioButton
        Me.ExplorerRadioButton1 = New System.Windows.Forms.RadioButton
        Me.Label37 = New System.Windows.Forms.Label
        Me.ExplorerLocationLabel = New System.Windows.Forms.Label
        Me.ClubDescriptionTextBox = New System.Windows.Forms.TextBox
        Me.RemoveLinkToClubSketchButton = New System.Windows.Forms.Button
        Me.LinkToClubSketchButton = New System.Windows.Forms.Button
        Me.ClubScetchPreviewButton = New System.Windows.Forms.Button
        Me.ClubSketchPictureBox = New System.Windows.Forms.PictureBox
        Me.PrintClubSketchButton = New System.Windows.Forms.Button
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.ClubMapPrintDocument = New System.Drawing.Printing.PrintDocument
        Me.ClubMapPrintDocument.OriginAtMargins = True
        Me.Label45 = New System.Windows.Forms.Label
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.DiveProfileBindingNavigatorCurrentPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.DiveProfileBindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.DiveProfileBindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.EndOfDivePanel = New System.Windows.Forms.Panel
        Me.TypeOfLoadingPanel = New System.Windows.Forms.Panel
        Me.TissueLoadingTypeRadioButton2 = New System.Windows.Forms.RadioButton
        Me.TissueLoadingTypeRadioButton1 = New System.Windows.Forms.RadioButton
        Me.O2LoadingProgressBar = New System.Windows.Forms.ProgressBar
        Me.O2LoadingLabel = New System.Windows.Forms.Label
        Me.TisueLoadingLabel = New System.Windows.Forms.Label
        Me.EndOfDiveLoadingsLabel = New System.Windows.Forms.Label
        Me.PadiRecProfilePanel = New System.Windows.Forms.Panel
        Me.EndPGComboBox3 = New System.Windows.Forms.ComboBox
        Me.EndPGComboBox2 = New System.Windows.Forms.ComboBox
        Me.EndPGComboBox1 = New System.Windows.Forms.ComboBox
        Me.EndO2NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.EndO2NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.EndO2NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.DepthNumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.DepthNumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.DepthNumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.StartO2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.StartPGComboBox = New System.Windows.Forms.ComboBox
        Me.BottomTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.SafetyStopDateTimePicker01 = New System.Windows.Forms.DateTimePicker
        Me.GetLastDiveInfoCheckBox = New System.Windows.Forms.CheckBox
        Me.ProfDepthMesurmentLabel = New System.Windows.Forms.Label
        Me.ProO2ValueLabel = New System.Windows.Forms.Label
        Me.O2Label = New System.Windows.Forms.Label
        Me.TablesUsedLabel = New System.Windows.Forms.Label
        Me.ProfHourMinLabel = New System.Windows.Forms.Label
        Me.ProfDepthLabel3 = New System.Windows.Forms.Label
        Me.ProfDepthLabel2 = New System.Windows.Forms.Label
        Me.ProfDepthLabel1 = New System.Windows.Forms.Label
        Me.ProfMinDepthLabel3 = New System.Windows.Forms.Label
        Me.ProfMinDepthLabel2 = New System.Windows.Forms.Label
        Me.ProfPGLabel = New System.Windows.Forms.Label
        Me.ProfBottomTimeLabel = New System.Windows.Forms.Label
        Me.ProfDepthLabel = New System.Windows.Forms.Label
        Me.StartPGLabel = New System.Windows.Forms.Label
        Me.TimeOutLabel = New System.Windows.Forms.Label
        Me.TimeInLabel = New System.Windows.Forms.Label
        Me.SurfaceTimeLabel = New System.Windows.Forms.Label
        Me.ProfileTypePanel = New System.Windows.Forms.Panel
        Me.ProfileTypeRadioButton2 = New System.Windows.Forms.RadioButton
        Me.ProfileTypeRadioButton1 = New System.Windows.Forms.RadioButton
        Me.ProfileTypeLabel = New System.Windows.Forms.Label
        Me.TimeOutDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.TimeInDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.SurfaceIntervalDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.BottomTimePicker3 = New System.Windows.Forms.DateTimePicker
        Me.BottomTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.DiveProfilePictureBox = New System.Windows.Forms.PictureBox
        Me.StartO2Label = New System.Windows.Forms.Label
        Me.ProTankFO2StartEndPanel = New System.Windows.Forms.Panel
        Me.MainTankSACLabel = New System.Windows.Forms.Label
        Me.SACLabel = New System.Windows.Forms.Label
        Me.ProUsedPresuePanel = New System.Windows.Forms.Panel
        Me.Decon2TankUsedPressureLabel = New System.Windows.Forms.Label
        Me.Decon1TankUsedPressureLabel = New System.Windows.Forms.Label
        Me.PonyTankUsedPressureLabel = New System.Windows.Forms.Label
        Me.MainTankUsedPressureLabel = New System.Windows.Forms.Label
        Me.ProUsedLabel = New System.Windows.Forms.Label
        Me.ProEndPresuePanel = New System.Windows.Forms.Panel
        Me.Decon2TankEndPressureTextBox = New System.Windows.Forms.TextBox
        Me.Decon1TankEndPressureTextBox = New System.Windows.Forms.TextBox
        Me.PonyTankEndPressureTextBox = New System.Windows.Forms.TextBox
        Me.MainTankEndPressureTextBox = New System.Windows.Forms.TextBox
        Me.ProEndLabel = New System.Windows.Forms.Label
        Me.ProStartPresuePanel = New System.Windows.Forms.Panel
        Me.Decon2TankStartPressureTextBox = New System.Windows.Forms.TextBox
        Me.Decon1TankStartPressureTextBox = New System.Windows.Forms.TextBox
        Me.PonyTankStartPressureTextBox = New System.Windows.Forms.TextBox
        Me.MainTankStartPressureTextBox = New System.Windows.Forms.TextBox
        Me.ProStartLabel = New System.Windows.Forms.Label
        Me.ProFO2Panel = New System.Windows.Forms.Panel
        Me.Decon2FO2ComboBox = New System.Windows.Forms.ComboBox
        Me.Decon1FO2ComboBox = New System.Windows.Forms.ComboBox
        Me.PonyTankFO2ComboBox = New System.Windows.Forms.ComboBox
        Me.MainTankFO2ComboBox = New System.Windows.Forms.ComboBox
        Me.ProFO2Label = New System.Windows.Forms.Label
        Me.ProTanksLabel = New System.Windows.Forms.Label
        Me.DC2Label = New System.Windows.Forms.Label
        Me.DC1Label = New System.Windows.Forms.Label
        Me.PonyLabel = New System.Windows.Forms.Label
        Me.MainTankLabel = New System.Windows.Forms.Label
        Me.PrintPanel = New System.Windows.Forms.Panel
        Me.PrintLogButton = New System.Windows.Forms.Button
        Me.DiveKitLabelsBindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel
        Me.DiveKitLabelsBindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.DiveKitLabelsBindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox6 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
        Me.ImportPanel = New System.Windows.Forms.Panel
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.ImportProfilePanel = New System.Windows.Forms.Panel
        Me.OceanicPanel = New System.Windows.Forms.Panel
        Me.ImportMaxDepthMLabel = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label100 = New System.Windows.Forms.Label
        Me.ImportO2Box15 = New System.Windows.Forms.PictureBox
        Me.ImportN2Box01 = New System.Windows.Forms.PictureBox
        Me.ImportO2Box16 = New System.Windows.Forms.PictureBox
        Me.ImportN2Box02 = New System.Windows.Forms.PictureBox
        Me.ImportO2Box17 = New System.Windows.Forms.PictureBox
        Me.ImportN2Box03 = New System.Windows.Forms.PictureBox
        Me.ImportO2Box18 = New System.Windows.Forms.PictureBox
        Me.ImportN2Box04 = New System.Windows.Forms.PictureBox
        Me.ImportO2Box19 = New System.Windows.Forms.PictureBox
        Me.ImportN2Box05 = New System.Windows.Forms.PictureBox
        Me.ImportO2Box20 = New System.Windows.Forms.PictureBox
        Me.ImportN2Box06 = New System.Windows.Forms.PictureBox
        Me.ImportO2Box08 = New System.Windows.Forms.PictureBox
        Me.ImportN2Box07 = New System.Windows.Forms.PictureBox
        Me.ImportO2Box09 = New System.Windows.Forms.PictureBox
        Me.ImportN2Box14 = New System.Windows.Forms.PictureBox
        Me.ImportO2Box10 = New System.Windows.Forms.PictureBox
        Me.ImportN2Box13 = New System.Windows.Forms.PictureBox
        Me.ImportO2Box11 = New System.Windows.Forms.PictureBox
        Me.ImportN2Box12 = New System.Windows.Forms.PictureBox
        Me.ImportO2Box12 = New System.Windows.Forms.PictureBox
        Me.ImportN2Box11 = New System.Windows.Forms.PictureBox
        Me.ImportO2Box13 = New System.Windows.Forms.PictureBox
        Me.ImportN2Box10 = New System.Windows.Forms.PictureBox
        Me.ImportO2Box14 = New System.Windows.Forms.PictureBox
        Me.ImportN2Box09 = New System.Windows.Forms.PictureBox
        Me.ImportO2Box07 = New System.Windows.Forms.PictureBox
        Me.ImportN2Box08 = New System.Windows.Forms.PictureBox
        Me.ImportO2Box06 = New System.Windows.Forms.PictureBox
        Me.ImportN2Box20 = New System.Windows.Forms.PictureBox
        Me.ImportO2Box05 = New System.Windows.Forms.PictureBox
        Me.ImportN2Box19 = New System.Windows.Forms.PictureBox
        Me.ImportO2Box04 = New System.Windows.Forms.PictureBox
        Me.ImportN2Box18 = New System.Windows.Forms.PictureBox
        Me.ImportO2Box03 = New System.Windows.Forms.PictureBox
        Me.ImportN2Box17 = New System.Windows.Forms.PictureBox
        Me.ImportO2Box02 = New System.Windows.Forms.PictureBox
        Me.ImportN2Box16 = New System.Windows.Forms.PictureBox
        Me.ImportO2Box01 = New System.Windows.Forms.PictureBox
        Me.ImportN2Box15 = New System.Windows.Forms.PictureBox
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.ImportAirCTempLabel = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.ImportBottomCTempLabel = New System.Windows.Forms.Label
        Me.ImportSurfaceCTempLabel = New System.Windows.Forms.Label
        Me.ImpoertButtonPanel = New System.Windows.Forms.Panel
        Me.ImportButton2 = New System.Windows.Forms.Button
        Me.ImportLabel11 = New System.Windows.Forms.Label
        Me.ImportButton1 = New System.Windows.Forms.Button
        Me.ImportFO2_Label3 = New System.Windows.Forms.Label
        Me.ImportFO2_Label2 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.ImportStartPSILabel3 = New System.Windows.Forms.Label
        Me.ImportEndPSILabel3 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.ImportStartPSILabel2 = New System.Windows.Forms.Label
        Me.ImportEndPSILabel2 = New System.Windows.Forms.Label
        Me.ImportStartPSILabel1 = New System.Windows.Forms.Label
        Me.ImportFO2_Label1 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.ImportEndPSILabel1 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.ImportAirFTempLabel = New System.Windows.Forms.Label
        Me.ImportDateLabel = New System.Windows.Forms.Label
        Me.ImportLabel4 = New System.Windows.Forms.Label
        Me.ImportMaxDepthFLabel = New System.Windows.Forms.Label
        Me.ImportTimeOutLabel = New System.Windows.Forms.Label
        Me.ImportListBox = New System.Windows.Forms.ListBox
        Me.ImportLabel7 = New System.Windows.Forms.Label
        Me.ImportLabel10 = New System.Windows.Forms.Label
        Me.ImportBottomFTempLabel = New System.Windows.Forms.Label
        Me.ImportLabel9 = New System.Windows.Forms.Label
        Me.ImportLabel3 = New System.Windows.Forms.Label
        Me.ImportSurfaceFTempLabel = New System.Windows.Forms.Label
        Me.ImportLabel5 = New System.Windows.Forms.Label
        Me.ImportBottomTimeLabel = New System.Windows.Forms.Label
        Me.ImportLabel8 = New System.Windows.Forms.Label
        Me.ImportLabel6 = New System.Windows.Forms.Label
        Me.ImportSILabel = New System.Windows.Forms.Label
        Me.ImportTimeInLabel = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.ImportLocationPanel = New System.Windows.Forms.Panel
        Me.Label73 = New System.Windows.Forms.Label
        Me.DiveComputerModelComboBox = New System.Windows.Forms.ComboBox
        Me.DiveComputerMakesComboBox = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.DatabaseLocationLabel = New System.Windows.Forms.Label
        Me.DatabaseLocationButton = New System.Windows.Forms.Button
        Me.DownloaddPanel = New System.Windows.Forms.Panel
        Me.PhotosPanel = New System.Windows.Forms.Panel
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.PhotoNumberTextBox = New System.Windows.Forms.TextBox
        Me.PhotoNameTextBox = New System.Windows.Forms.TextBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.RemovePhotoLinkButton = New System.Windows.Forms.Button
        Me.AddPhotoLinkButton = New System.Windows.Forms.Button
        Me.PhotoNotesTextBox = New System.Windows.Forms.TextBox
        Me.PhotoListPanel = New System.Windows.Forms.Panel
        Me.Label76 = New System.Windows.Forms.Label
        Me.PhotosListBox = New System.Windows.Forms.ListBox
        Me.PhotosPictureBox = New System.Windows.Forms.PictureBox
        Me.SiteButton = New System.Windows.Forms.Button
        Me.KitButton = New System.Windows.Forms.Button
        Me.ProfileButton = New System.Windows.Forms.Button
        Me.PrintButton = New System.Windows.Forms.Button
        Me.ImportButton = New System.Windows.Forms.Button
        Me.DownloadButton = New System.Windows.Forms.Button
        Me.PhotosButton = New System.Windows.Forms.Button
        Me.DiveSiteBindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.DiveSiteBindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.DiveSiteBindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.DiveSiteBindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.DiveSiteBindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.DiveSiteBindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.DiveSiteBindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.DiveSiteBindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.DiveKitBindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.DiveKitBindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.DiveKitBindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.DiveKitBindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.DiveKitBindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.DiveKitBindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.DiveKitBindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.DiveKitBindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.PhotosBindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.PhotosBindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.PhotosBindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.PhotosBindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.PhotosBindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.BPhotosindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.PhotosBindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.PhotosBindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.RegulatorPanel = New System.Windows.Forms.Panel
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.SecRegCheckBox1 = New System.Windows.Forms.CheckBox
        Me.SecRegCheckBox2 = New System.Windows.Forms.CheckBox
        Me.SecRegCheckBox5 = New System.Windows.Forms.CheckBox
        Me.SecRegCheckBox4 = New System.Windows.Forms.CheckBox
        Me.SecRegCheckBox3 = New System.Windows.Forms.CheckBox
        Me.PriRegCheckBox1 = New System.Windows.Forms.CheckBox
        Me.PriRegCheckBox2 = New System.Windows.Forms.CheckBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.PriRegCheckBox5 = New System.Windows.Forms.CheckBox
        Me.PriRegCheckBox4 = New System.Windows.Forms.CheckBox
        Me.PriRegCheckBox3 = New System.Windows.Forms.CheckBox
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Hood = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.BuddyListToolStrip = New System.Windows.Forms.ToolStrip
        Me.BuddyListBindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BuddyListBindingNavigatorToalNumberOfItems = New System.Windows.Forms.ToolStripLabel
        Me.BuddyListBindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BuddyListBindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BuddyListBindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BuddyListBindingNavigatorToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BuddyListBindingNavigatorCurrentPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BuddyListBindingNavigatorToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BuddyListBindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BuddyListBindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BuddyListBindingNavigatorToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.BuddyPhotoLocationLabel = New System.Windows.Forms.Label
        Me.FirstAndLastNameLabel = New System.Windows.Forms.Label
        Me.KitSizeNumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.KitTypeAndIDLabel = New System.Windows.Forms.Label
        Me.SPGCheckBox = New System.Windows.Forms.CheckBox
        Me.DepthGuageCheckBox = New System.Windows.Forms.CheckBox
        Me.DiveKitNumberBindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.DiveKitNumberBindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.DiveKitNumberBindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.DiveKitNumberBindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.DiveKitNumberBindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.LogPrintDocument = New System.Drawing.Printing.PrintDocument
        Me.LogPrintDocument.OriginAtMargins = True
        Me.SpecDateTimePicker16 = New System.Windows.Forms.DateTimePicker
        Me.SpecCheckBox16 = New System.Windows.Forms.CheckBox
        Me.SpecDateTimePicker14 = New System.Windows.Forms.DateTimePicker
        Me.SpecCheckBox14 = New System.Windows.Forms.CheckBox
        Me.SpecDateTimePicker12 = New System.Windows.Forms.DateTimePicker
        Me.SpecCheckBox12 = New System.Windows.Forms.CheckBox
        Me.SpecDateTimePicker10 = New System.Windows.Forms.DateTimePicker
        Me.SpecCheckBox10 = New System.Windows.Forms.CheckBox
        Me.SpecDateTimePicker08 = New System.Windows.Forms.DateTimePicker
        Me.SpecCheckBox08 = New System.Windows.Forms.CheckBox
        Me.SpecDateTimePicker06 = New System.Windows.Forms.DateTimePicker
        Me.SpecCheckBox06 = New System.Windows.Forms.CheckBox
        Me.SpecDateTimePicker04 = New System.Windows.Forms.DateTimePicker
        Me.SpecCheckBox04 = New System.Windows.Forms.CheckBox
        Me.SpecDateTimePicker02 = New System.Windows.Forms.DateTimePicker
        Me.SpecCheckBox02 = New System.Windows.Forms.CheckBox
        Me.SpecDateTimePicker23 = New System.Windows.Forms.DateTimePicker
        Me.SpecCheckBox23 = New System.Windows.Forms.CheckBox
        Me.SpecDateTimePicker21 = New System.Windows.Forms.DateTimePicker
        Me.SpecCheckBox21 = New System.Windows.Forms.CheckBox
        Me.SpecDateTimePicker19 = New System.Windows.Forms.DateTimePicker
        Me.SpecCheckBox19 = New System.Windows.Forms.CheckBox
        Me.SpecDateTimePicker17 = New System.Windows.Forms.DateTimePicker
        Me.SpecCheckBox17 = New System.Windows.Forms.CheckBox
        Me.SpecDateTimePicker15 = New System.Windows.Forms.DateTimePicker
        Me.SpecCheckBox15 = New System.Windows.Forms.CheckBox
        Me.SpecDateTimePicker13 = New System.Windows.Forms.DateTimePicker
        Me.SpecCheckBox13 = New System.Windows.Forms.CheckBox
        Me.SpecDateTimePicker11 = New System.Windows.Forms.DateTimePicker
        Me.SpecCheckBox11 = New System.Windows.Forms.CheckBox
        Me.SpecDateTimePicker09 = New System.Windows.Forms.DateTimePicker
        Me.SpecCheckBox09 = New System.Windows.Forms.CheckBox
        Me.SpecDateTimePicker07 = New System.Windows.Forms.DateTimePicker
        Me.SpecCheckBox07 = New System.Windows.Forms.CheckBox
        Me.SpecDateTimePicker05 = New System.Windows.Forms.DateTimePicker
        Me.SpecCheckBox05 = New System.Windows.Forms.CheckBox
        Me.SpecDateTimePicker03 = New System.Windows.Forms.DateTimePicker
        Me.SpecCheckBox03 = New System.Windows.Forms.CheckBox
        Me.SpecDateTimePicker01 = New System.Windows.Forms.DateTimePicker
        Me.SpecCheckBox01 = New System.Windows.Forms.CheckBox
        Me.RecTrainingPanelPanel = New System.Windows.Forms.Panel
        Me.RecQualTextBox05 = New System.Windows.Forms.TextBox
        Me.RecQualDateTimePicker05 = New System.Windows.Forms.DateTimePicker
        Me.RecQualLabel05 = New System.Windows.Forms.Label
        Me.RecQualCheckBox05 = New System.Windows.Forms.CheckBox
        Me.RecQualTextBox04 = New System.Windows.Forms.TextBox
        Me.RecQualDateTimePicker04 = New System.Windows.Forms.DateTimePicker
        Me.RecQualLabel04 = New System.Windows.Forms.Label
        Me.RecQualCheckBox04 = New System.Windows.Forms.CheckBox
        Me.RecQualTextBox03 = New System.Windows.Forms.TextBox
        Me.RecQualDateTimePicker03 = New System.Windows.Forms.DateTimePicker
        Me.RecQualLabel03 = New System.Windows.Forms.Label
        Me.RecQualCheckBox03 = New System.Windows.Forms.CheckBox
        Me.RecQualTextBox02 = New System.Windows.Forms.TextBox
        Me.RecQualDateTimePicker02 = New System.Windows.Forms.DateTimePicker
        Me.RecQualLabel02 = New System.Windows.Forms.Label
        Me.RecQualCheckBox02 = New System.Windows.Forms.CheckBox
        Me.RecQualTextBox01 = New System.Windows.Forms.TextBox
        Me.RecQualDateTimePicker01 = New System.Windows.Forms.DateTimePicker
        Me.RecQualLabel01 = New System.Windows.Forms.Label
        Me.RecQualCheckBox01 = New System.Windows.Forms.CheckBox
        Me.QualificationLabel = New System.Windows.Forms.Label
        Me.ProTrainingPanel = New System.Windows.Forms.Panel
        Me.ProQualTextBox05 = New System.Windows.Forms.TextBox
        Me.ProQualDateTimePicker05 = New System.Windows.Forms.DateTimePicker
        Me.ProQualLabel05 = New System.Windows.Forms.Label
        Me.ProQualCheckBox05 = New System.Windows.Forms.CheckBox
        Me.ProQualTextBox04 = New System.Windows.Forms.TextBox
        Me.ProQualDateTimePicker04 = New System.Windows.Forms.DateTimePicker
        Me.ProQualLabel04 = New System.Windows.Forms.Label
        Me.ProQualCheckBox04 = New System.Windows.Forms.CheckBox
        Me.ProQualTextBox03 = New System.Windows.Forms.TextBox
        Me.ProQualDateTimePicker03 = New System.Windows.Forms.DateTimePicker
        Me.ProQualLabel03 = New System.Windows.Forms.Label
        Me.ProQualCheckBox03 = New System.Windows.Forms.CheckBox
        Me.ProQualTextBox02 = New System.Windows.Forms.TextBox
        Me.ProQualDateTimePicker02 = New System.Windows.Forms.DateTimePicker
        Me.ProQualLabel02 = New System.Windows.Forms.Label
        Me.ProQualCheckBox02 = New System.Windows.Forms.CheckBox
        Me.ProQualTextBox01 = New System.Windows.Forms.TextBox
        Me.ProQualDateTimePicker01 = New System.Windows.Forms.DateTimePicker
        Me.ProQualLabel01 = New System.Windows.Forms.Label
        Me.ProQualCheckBox01 = New System.Windows.Forms.CheckBox
        Me.ProQualTextBox08 = New System.Windows.Forms.TextBox
        Me.ProQualDateTimePicker08 = New System.Windows.Forms.DateTimePicker
        Me.ProQualLabel08 = New System.Windows.Forms.Label
        Me.ProQualCheckBox08 = New System.Windows.Forms.CheckBox
        Me.ProQualTextBox07 = New System.Windows.Forms.TextBox
        Me.ProQualDateTimePicker07 = New System.Windows.Forms.DateTimePicker
        Me.ToolsPanel.SuspendLayout()
        Me.BuddyPanel.SuspendLayout()
        Me.CavTrainingPanel.SuspendLayout()
        Me.ClubPannel.SuspendLayout()
        Me.ComTrainingPanelPanel.SuspendLayout()
        Me.DiveProfilePanel.SuspendLayout()
        Me.DiveSuitPanel.SuspendLayout()
        Me.DownloaddPanel.SuspendLayout()
        Me.EndOfDivePanel.SuspendLayout()
        Me.EquipmentListEditPanel.SuspendLayout()
        Me.EquipmentPanel.SuspendLayout()
        Me.ImpoertButtonPanel.SuspendLayout()
        Me.ImportLocationPanel.SuspendLayout()
        Me.ImportPanel.SuspendLayout()
        Me.KitHoursPanel.SuspendLayout()
        Me.KitInspectionPanel.SuspendLayout()
        Me.KitOptionsPanel.SuspendLayout()
        Me.KitPanel.SuspendLayout()
        Me.PDADatabaseLocationPanel.SuspendLayout()
        Me.PadiRecProfilePanel.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.PhotoListPanel.SuspendLayout()
        Me.PhotosPanel.SuspendLayout()
        Me.PrintPanel.SuspendLayout()
        Me.ProEndPresuePanel.SuspendLayout()
        Me.ProFO2Panel.SuspendLayout()
        Me.ProStartPresuePanel.SuspendLayout()
        Me.ProTankFO2StartEndPanel.SuspendLayout()
        Me.ProTrainingPanel.SuspendLayout()
        Me.ProUsedPresuePanel.SuspendLayout()
        Me.ProfilePanel.SuspendLayout()
        Me.ProfileTypePanel.SuspendLayout()
        Me.RecTrainingPanelPanel.SuspendLayout()
        Me.RegulatorPanel.SuspendLayout()
        Me.SetRegistrationPanel.SuspendLayout()
        Me.SettingsPanel.SuspendLayout()
        Me.SiteCoordinatePanel.SuspendLayout()
        Me.SiteEmergencyNumbersPanel.SuspendLayout()
        Me.SiteListPanel.SuspendLayout()
        Me.SitePanel.SuspendLayout()
        Me.SitePannel.SuspendLayout()
        Me.SpecTrainingPanelPanel.SuspendLayout()
        Me.TanksPanel.SuspendLayout()
        Me.TecTrainingPanel.SuspendLayout()
        Me.TrainingPanel.SuspendLayout()
        Me.TypeOfLoadingPanel.SuspendLayout()
        Me.WeightsPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolsPanel
        '
        Me.ToolsPanel.Controls.Add(Me.NewDatabasButton)
        Me.ToolsPanel.Controls.Add(Me.OpenDatabaseButton)
        Me.ToolsPanel.Controls.Add(Me.SaveDatabaseButton)
        Me.ToolsPanel.Controls.Add(Me.TrainingPannelButton)
        Me.ToolsPanel.Controls.Add(Me.EquipmentPannelButton)
        Me.ToolsPanel.Controls.Add(Me.BuddyPannelButton)
        Me.ToolsPanel.Controls.Add(Me.ClubPannelButton)
        Me.ToolsPanel.Controls.Add(Me.SitePannelButton)
        Me.ToolsPanel.Controls.Add(Me.Button1)
        Me.ToolsPanel.Controls.Add(Me.SettingsPannelButton)
        Me.ToolsPanel.Controls.Add(Me.ClubLampPictureBox)
        Me.ToolsPanel.Controls.Add(Me.SiteLampPictureBox)
        Me.ToolsPanel.Controls.Add(Me.EmailButton)
        Me.ToolsPanel.Controls.Add(Me.HelpPannelButton)
        Me.ToolsPanel.Controls.Add(Me.CheckTotalTimesButton)
        Me.ToolsPanel.Controls.Add(Me.HelpLampPictureBox)
        Me.ToolsPanel.Controls.Add(Me.Label48)
        Me.ToolsPanel.Location = New System.Drawing.Point(0, 0)
        Me.ToolsPanel.Name = "ToolsPanel"
        Me.ToolsPanel.Size = New System.Drawing.Size(769, 56)
        Me.ToolsPanel.TabIndex = 0
        '
        'NewDatabasButton
        '
        Me.NewDatabasButton.Location = New System.Drawing.Point(3, 3)
        Me.NewDatabasButton.Name = "NewDatabasButton"
        Me.NewDatabasButton.Size = New System.Drawing.Size(60, 25)
        Me.NewDatabasButton.TabIndex = 0
        Me.NewDatabasButton.Text = "New"
        Me.NewDatabasButton.UseVisualStyleBackColor = True
        '
        'OpenDatabaseButton
        '
        Me.OpenDatabaseButton.Location = New System.Drawing.Point(66, 3)
        Me.OpenDatabaseButton.Name = "OpenDatabaseButton"
        Me.OpenDatabaseButton.Size = New System.Drawing.Size(60, 25)
        Me.OpenDatabaseButton.TabIndex = 1
        Me.OpenDatabaseButton.Text = "Open"
        Me.OpenDatabaseButton.UseVisualStyleBackColor = True
        '
        'SaveDatabaseButton
        '
        Me.SaveDatabaseButton.Location = New System.Drawing.Point(129, 3)
        Me.SaveDatabaseButton.Name = "SaveDatabaseButton"
        Me.SaveDatabaseButton.Size = New System.Drawing.Size(60, 25)
        Me.SaveDatabaseButton.TabIndex = 2
        Me.SaveDatabaseButton.Text = "Save"
        Me.SaveDatabaseButton.UseVisualStyleBackColor = True
        '
        'TrainingPannelButton
        '
        Me.TrainingPannelButton.Location = New System.Drawing.Point(192, 3)
        Me.TrainingPannelButton.Name = "TrainingPannelButton"
        Me.TrainingPannelButton.Size = New System.Drawing.Size(76, 25)
        Me.TrainingPannelButton.TabIndex = 3
        Me.TrainingPannelButton.Text = "Training"
        Me.TrainingPannelButton.UseVisualStyleBackColor = True
        '
        'EquipmentPannelButton
        '
        Me.EquipmentPannelButton.Location = New System.Drawing.Point(271, 3)
        Me.EquipmentPannelButton.Name = "EquipmentPannelButton"
        Me.EquipmentPannelButton.Size = New System.Drawing.Size(83, 25)
        Me.EquipmentPannelButton.TabIndex = 4
        Me.EquipmentPannelButton.Text = "Equipment"
        Me.EquipmentPannelButton.UseVisualStyleBackColor = True
        '
        'BuddyPannelButton
        '
        Me.BuddyPannelButton.Location = New System.Drawing.Point(357, 3)
        Me.BuddyPannelButton.Name = "BuddyPannelButton"
        Me.BuddyPannelButton.Size = New System.Drawing.Size(69, 25)
        Me.BuddyPannelButton.TabIndex = 5
        Me.BuddyPannelButton.Text = "Buddies"
        Me.BuddyPannelButton.UseVisualStyleBackColor = True
        '
        'ClubPannelButton
        '
        Me.ClubPannelButton.Location = New System.Drawing.Point(450, 3)
        Me.ClubPannelButton.Name = "ClubPannelButton"
        Me.ClubPannelButton.Size = New System.Drawing.Size(60, 25)
        Me.ClubPannelButton.TabIndex = 6
        Me.ClubPannelButton.Text = "Clubs"
        Me.ClubPannelButton.UseVisualStyleBackColor = True
        '
        'SitePannelButton
        '
        Me.SitePannelButton.Location = New System.Drawing.Point(534, 3)
        Me.SitePannelButton.Name = "SitePannelButton"
        Me.SitePannelButton.Size = New System.Drawing.Size(60, 25)
        Me.SitePannelButton.TabIndex = 7
        Me.SitePannelButton.Text = "Sites"
        Me.SitePannelButton.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(597, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(30, 25)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = ""
        Me.Button1.UseVisualStyleBackColor = True
        '
        'SettingsPannelButton
        '
        Me.SettingsPannelButton.Location = New System.Drawing.Point(630, 3)
        Me.SettingsPannelButton.Name = "SettingsPannelButton"
        Me.SettingsPannelButton.Size = New System.Drawing.Size(76, 25)
        Me.SettingsPannelButton.TabIndex = 9
        Me.SettingsPannelButton.Text = "Settings"
        Me.SettingsPannelButton.UseVisualStyleBackColor = True
        '
        'ClubLampPictureBox
        '
        Me.ClubLampPictureBox.Location = New System.Drawing.Point(429, 7)
        Me.ClubLampPictureBox.Name = "ClubLampPictureBox"
        Me.ClubLampPictureBox.Size = New System.Drawing.Size(18, 18)
        Me.ClubLampPictureBox.TabIndex = 10
        Me.ClubLampPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ClubLampPictureBox.TabStop = False
        '
        'SiteLampPictureBox
        '
        Me.SiteLampPictureBox.Location = New System.Drawing.Point(513, 7)
        Me.SiteLampPictureBox.Name = "SiteLampPictureBox"
        Me.SiteLampPictureBox.Size = New System.Drawing.Size(18, 18)
        Me.SiteLampPictureBox.TabIndex = 11
        Me.SiteLampPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.SiteLampPictureBox.TabStop = False
        '
        'EmailButton
        '
        Me.EmailButton.Location = New System.Drawing.Point(3, 30)
        Me.EmailButton.Name = "EmailButton"
        Me.EmailButton.Size = New System.Drawing.Size(62, 25)
        Me.EmailButton.TabIndex = 12
        Me.EmailButton.Text = "E-Mail"
        Me.EmailButton.UseVisualStyleBackColor = True
        '
        'HelpPannelButton
        '
        Me.HelpPannelButton.Location = New System.Drawing.Point(89, 30)
        Me.HelpPannelButton.Name = "HelpPannelButton"
        Me.HelpPannelButton.Size = New System.Drawing.Size(60, 25)
        Me.HelpPannelButton.TabIndex = 13
        Me.HelpPannelButton.Text = "Help"
        Me.HelpPannelButton.UseVisualStyleBackColor = True
        '
        'CheckTotalTimesButton
        '
        Me.CheckTotalTimesButton.Location = New System.Drawing.Point(152, 30)
        Me.CheckTotalTimesButton.Name = "CheckTotalTimesButton"
        Me.CheckTotalTimesButton.Size = New System.Drawing.Size(62, 25)
        Me.CheckTotalTimesButton.TabIndex = 14
        Me.CheckTotalTimesButton.Text = "Totals"
        Me.CheckTotalTimesButton.UseVisualStyleBackColor = True
        '
        'HelpLampPictureBox
        '
        Me.HelpLampPictureBox.Location = New System.Drawing.Point(68, 34)
        Me.HelpLampPictureBox.Name = "HelpLampPictureBox"
        Me.HelpLampPictureBox.Size = New System.Drawing.Size(18, 18)
        Me.HelpLampPictureBox.TabIndex = 15
        Me.HelpLampPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.HelpLampPictureBox.TabStop = False
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(217, 34)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(20, 20)
        Me.Label48.TabIndex = 16
        Me.Label48.Text = ""
        '
        'ClubPannel
        '
        Me.ClubPannel.Controls.Add(Me.ClubCountyLabel)
        Me.ClubPannel.Controls.Add(Me.ClubCountyTextBox)
        Me.ClubPannel.Controls.Add(Me.ClubPostCodeLabel)
        Me.ClubPannel.Controls.Add(Me.ClubPostCodeTextBox)
        Me.ClubPannel.Controls.Add(Me.ClubTownLabel)
        Me.ClubPannel.Controls.Add(Me.ClubTownTextBox)
        Me.ClubPannel.Controls.Add(Me.ClubCountryTextBox)
        Me.ClubPannel.Controls.Add(Me.ClubDescriptionTextBox)
        Me.ClubPannel.Controls.Add(Me.ClubEMailTextBox)
        Me.ClubPannel.Controls.Add(Me.ClubHouseNumberTextBox)
        Me.ClubPannel.Controls.Add(Me.ClubMobileNumberTextBox)
        Me.ClubPannel.Controls.Add(Me.ClubNameTextBox)
        Me.ClubPannel.Controls.Add(Me.ClubNotesTextBox)
        Me.ClubPannel.Controls.Add(Me.ClubPhoneNumberTextBox)
        Me.ClubPannel.Controls.Add(Me.ClubStreetTextBox)
        Me.ClubPannel.Controls.Add(Me.ClubWebPageTextBox)
        Me.ClubPannel.Controls.Add(Me.ClubListPreviewButton)
        Me.ClubPannel.Controls.Add(Me.ClubMailToButton)
        Me.ClubPannel.Controls.Add(Me.ClubMapButton)
        Me.ClubPannel.Controls.Add(Me.ClubPreviewButton)
        Me.ClubPannel.Controls.Add(Me.ClubScetchPreviewButton)
        Me.ClubPannel.Controls.Add(Me.ClubWebLinkButton)
        Me.ClubPannel.Controls.Add(Me.LinkToClubSketchButton)
        Me.ClubPannel.Controls.Add(Me.PrintClubDetailsButton)
        Me.ClubPannel.Controls.Add(Me.PrintClubListButton)
        Me.ClubPannel.Controls.Add(Me.PrintClubSketchButton)
        Me.ClubPannel.Controls.Add(Me.RemoveLinkToClubSketchButton)
        Me.ClubPannel.Controls.Add(Me.PictureBox5)
        Me.ClubPannel.Controls.Add(Me.ClubSketchPictureBox)
        Me.ClubPannel.Controls.Add(Me.Panel15)
        Me.ClubPannel.Controls.Add(Me.Label40)
        Me.ClubPannel.Controls.Add(Me.Label41)
        Me.ClubPannel.Controls.Add(Me.Label42)
        Me.ClubPannel.Controls.Add(Me.Label45)
        Me.ClubPannel.Controls.Add(Me.Label57)
        Me.ClubPannel.Controls.Add(Me.Label59)
        Me.ClubPannel.Controls.Add(Me.Label61)
        Me.ClubPannel.Controls.Add(Me.Label62)
        Me.ClubPannel.Controls.Add(Me.Label78)
        Me.ClubPannel.Controls.Add(Me.Label109)
        Me.ClubPannel.Controls.Add(Me.Label116)
        Me.ClubPannel.Controls.Add(Me.Label122)
        Me.ClubPannel.AutoScroll = True
        Me.ClubPannel.Location = New System.Drawing.Point(4, 57)
        Me.ClubPannel.Name = "ClubPannel"
        Me.ClubPannel.Size = New System.Drawing.Size(762, 493)
        Me.ClubPannel.TabIndex = 1
        '
        'ClubCountyLabel
        '
        Me.ClubCountyLabel.Location = New System.Drawing.Point(3, 3)
        Me.ClubCountyLabel.Name = "ClubCountyLabel"
        Me.ClubCountyLabel.Size = New System.Drawing.Size(57, 20)
        Me.ClubCountyLabel.TabIndex = 0
        Me.ClubCountyLabel.Text = "County:"
        '
        'ClubCountyTextBox
        '
        Me.ClubCountyTextBox.Location = New System.Drawing.Point(66, 3)
        Me.ClubCountyTextBox.Name = "ClubCountyTextBox"
        Me.ClubCountyTextBox.Size = New System.Drawing.Size(130, 20)
        Me.ClubCountyTextBox.TabIndex = 1
        '
        'ClubPostCodeLabel
        '
        Me.ClubPostCodeLabel.Location = New System.Drawing.Point(202, 3)
        Me.ClubPostCodeLabel.Name = "ClubPostCodeLabel"
        Me.ClubPostCodeLabel.Size = New System.Drawing.Size(71, 20)
        Me.ClubPostCodeLabel.TabIndex = 2
        Me.ClubPostCodeLabel.Text = "Post Code"
        '
        'ClubPostCodeTextBox
        '
        Me.ClubPostCodeTextBox.Location = New System.Drawing.Point(279, 3)
        Me.ClubPostCodeTextBox.Name = "ClubPostCodeTextBox"
        Me.ClubPostCodeTextBox.Size = New System.Drawing.Size(130, 20)
        Me.ClubPostCodeTextBox.TabIndex = 3
        '
        'ClubTownLabel
        '
        Me.ClubTownLabel.Location = New System.Drawing.Point(415, 3)
        Me.ClubTownLabel.Name = "ClubTownLabel"
        Me.ClubTownLabel.Size = New System.Drawing.Size(43, 20)
        Me.ClubTownLabel.TabIndex = 4
        Me.ClubTownLabel.Text = "Town:"
        '
        'ClubTownTextBox
        '
        Me.ClubTownTextBox.Location = New System.Drawing.Point(464, 3)
        Me.ClubTownTextBox.Name = "ClubTownTextBox"
        Me.ClubTownTextBox.Size = New System.Drawing.Size(130, 20)
        Me.ClubTownTextBox.TabIndex = 5
        '
        'ClubCountryTextBox
        '
        Me.ClubCountryTextBox.Location = New System.Drawing.Point(3, 29)
        Me.ClubCountryTextBox.Name = "ClubCountryTextBox"
        Me.ClubCountryTextBox.Size = New System.Drawing.Size(130, 20)
        Me.ClubCountryTextBox.TabIndex = 6
        '
        'ClubDescriptionTextBox
        '
        Me.ClubDescriptionTextBox.Location = New System.Drawing.Point(139, 29)
        Me.ClubDescriptionTextBox.Name = "ClubDescriptionTextBox"
        Me.ClubDescriptionTextBox.Size = New System.Drawing.Size(260, 60)
        Me.ClubDescriptionTextBox.TabIndex = 7
        Me.ClubDescriptionTextBox.Multiline = True
        Me.ClubDescriptionTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'ClubEMailTextBox
        '
        Me.ClubEMailTextBox.Location = New System.Drawing.Point(405, 29)
        Me.ClubEMailTextBox.Name = "ClubEMailTextBox"
        Me.ClubEMailTextBox.Size = New System.Drawing.Size(130, 20)
        Me.ClubEMailTextBox.TabIndex = 8
        '
        'ClubHouseNumberTextBox
        '
        Me.ClubHouseNumberTextBox.Location = New System.Drawing.Point(541, 29)
        Me.ClubHouseNumberTextBox.Name = "ClubHouseNumberTextBox"
        Me.ClubHouseNumberTextBox.Size = New System.Drawing.Size(130, 20)
        Me.ClubHouseNumberTextBox.TabIndex = 9
        '
        'ClubMobileNumberTextBox
        '
        Me.ClubMobileNumberTextBox.Location = New System.Drawing.Point(3, 95)
        Me.ClubMobileNumberTextBox.Name = "ClubMobileNumberTextBox"
        Me.ClubMobileNumberTextBox.Size = New System.Drawing.Size(130, 20)
        Me.ClubMobileNumberTextBox.TabIndex = 10
        '
        'ClubNameTextBox
        '
        Me.ClubNameTextBox.Location = New System.Drawing.Point(139, 95)
        Me.ClubNameTextBox.Name = "ClubNameTextBox"
        Me.ClubNameTextBox.Size = New System.Drawing.Size(130, 20)
        Me.ClubNameTextBox.TabIndex = 11
        '
        'ClubNotesTextBox
        '
        Me.ClubNotesTextBox.Location = New System.Drawing.Point(275, 95)
        Me.ClubNotesTextBox.Name = "ClubNotesTextBox"
        Me.ClubNotesTextBox.Size = New System.Drawing.Size(260, 60)
        Me.ClubNotesTextBox.TabIndex = 12
        Me.ClubNotesTextBox.Multiline = True
        Me.ClubNotesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'ClubPhoneNumberTextBox
        '
        Me.ClubPhoneNumberTextBox.Location = New System.Drawing.Point(541, 95)
        Me.ClubPhoneNumberTextBox.Name = "ClubPhoneNumberTextBox"
        Me.ClubPhoneNumberTextBox.Size = New System.Drawing.Size(130, 20)
        Me.ClubPhoneNumberTextBox.TabIndex = 13
        '
        'ClubStreetTextBox
        '
        Me.ClubStreetTextBox.Location = New System.Drawing.Point(3, 161)
        Me.ClubStreetTextBox.Name = "ClubStreetTextBox"
        Me.ClubStreetTextBox.Size = New System.Drawing.Size(130, 20)
        Me.ClubStreetTextBox.TabIndex = 14
        '
        'ClubWebPageTextBox
        '
        Me.ClubWebPageTextBox.Location = New System.Drawing.Point(139, 161)
        Me.ClubWebPageTextBox.Name = "ClubWebPageTextBox"
        Me.ClubWebPageTextBox.Size = New System.Drawing.Size(130, 20)
        Me.ClubWebPageTextBox.TabIndex = 15
        '
        'ClubListPreviewButton
        '
        Me.ClubListPreviewButton.Location = New System.Drawing.Point(3, 187)
        Me.ClubListPreviewButton.Name = "ClubListPreviewButton"
        Me.ClubListPreviewButton.Size = New System.Drawing.Size(139, 25)
        Me.ClubListPreviewButton.TabIndex = 16
        Me.ClubListPreviewButton.Text = "Club List Preview"
        Me.ClubListPreviewButton.UseVisualStyleBackColor = True
        '
        'ClubMailToButton
        '
        Me.ClubMailToButton.Location = New System.Drawing.Point(148, 187)
        Me.ClubMailToButton.Name = "ClubMailToButton"
        Me.ClubMailToButton.Size = New System.Drawing.Size(104, 25)
        Me.ClubMailToButton.TabIndex = 17
        Me.ClubMailToButton.Text = "Club Mail To"
        Me.ClubMailToButton.UseVisualStyleBackColor = True
        '
        'ClubMapButton
        '
        Me.ClubMapButton.Location = New System.Drawing.Point(258, 187)
        Me.ClubMapButton.Name = "ClubMapButton"
        Me.ClubMapButton.Size = New System.Drawing.Size(76, 25)
        Me.ClubMapButton.TabIndex = 18
        Me.ClubMapButton.Text = "Club Map"
        Me.ClubMapButton.UseVisualStyleBackColor = True
        '
        'ClubPreviewButton
        '
        Me.ClubPreviewButton.Location = New System.Drawing.Point(340, 187)
        Me.ClubPreviewButton.Name = "ClubPreviewButton"
        Me.ClubPreviewButton.Size = New System.Drawing.Size(104, 25)
        Me.ClubPreviewButton.TabIndex = 19
        Me.ClubPreviewButton.Text = "Club Preview"
        Me.ClubPreviewButton.UseVisualStyleBackColor = True
        '
        'ClubScetchPreviewButton
        '
        Me.ClubScetchPreviewButton.Location = New System.Drawing.Point(450, 187)
        Me.ClubScetchPreviewButton.Name = "ClubScetchPreviewButton"
        Me.ClubScetchPreviewButton.Size = New System.Drawing.Size(153, 25)
        Me.ClubScetchPreviewButton.TabIndex = 20
        Me.ClubScetchPreviewButton.Text = "Club Scetch Preview"
        Me.ClubScetchPreviewButton.UseVisualStyleBackColor = True
        '
        'ClubWebLinkButton
        '
        Me.ClubWebLinkButton.Location = New System.Drawing.Point(609, 187)
        Me.ClubWebLinkButton.Name = "ClubWebLinkButton"
        Me.ClubWebLinkButton.Size = New System.Drawing.Size(111, 25)
        Me.ClubWebLinkButton.TabIndex = 21
        Me.ClubWebLinkButton.Text = "Club Web Link"
        Me.ClubWebLinkButton.UseVisualStyleBackColor = True
        '
        'LinkToClubSketchButton
        '
        Me.LinkToClubSketchButton.Location = New System.Drawing.Point(3, 218)
        Me.LinkToClubSketchButton.Name = "LinkToClubSketchButton"
        Me.LinkToClubSketchButton.Size = New System.Drawing.Size(153, 25)
        Me.LinkToClubSketchButton.TabIndex = 22
        Me.LinkToClubSketchButton.Text = "Link To Club Sketch"
        Me.LinkToClubSketchButton.UseVisualStyleBackColor = True
        '
        'PrintClubDetailsButton
        '
        Me.PrintClubDetailsButton.Location = New System.Drawing.Point(162, 218)
        Me.PrintClubDetailsButton.Name = "PrintClubDetailsButton"
        Me.PrintClubDetailsButton.Size = New System.Drawing.Size(146, 25)
        Me.PrintClubDetailsButton.TabIndex = 23
        Me.PrintClubDetailsButton.Text = "Print Club Details"
        Me.PrintClubDetailsButton.UseVisualStyleBackColor = True
        '
        'PrintClubListButton
        '
        Me.PrintClubListButton.Location = New System.Drawing.Point(314, 218)
        Me.PrintClubListButton.Name = "PrintClubListButton"
        Me.PrintClubListButton.Size = New System.Drawing.Size(125, 25)
        Me.PrintClubListButton.TabIndex = 24
        Me.PrintClubListButton.Text = "Print Club List"
        Me.PrintClubListButton.UseVisualStyleBackColor = True
        '
        'PrintClubSketchButton
        '
        Me.PrintClubSketchButton.Location = New System.Drawing.Point(445, 218)
        Me.PrintClubSketchButton.Name = "PrintClubSketchButton"
        Me.PrintClubSketchButton.Size = New System.Drawing.Size(139, 25)
        Me.PrintClubSketchButton.TabIndex = 25
        Me.PrintClubSketchButton.Text = "Print Club Sketch"
        Me.PrintClubSketchButton.UseVisualStyleBackColor = True
        '
        'RemoveLinkToClubSketchButton
        '
        Me.RemoveLinkToClubSketchButton.Location = New System.Drawing.Point(3, 249)
        Me.RemoveLinkToClubSketchButton.Name = "RemoveLinkToClubSketchButton"
        Me.RemoveLinkToClubSketchButton.Size = New System.Drawing.Size(200, 25)
        Me.RemoveLinkToClubSketchButton.TabIndex = 26
        Me.RemoveLinkToClubSketchButton.Text = "Remove Link To Club Sketch"
        Me.RemoveLinkToClubSketchButton.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(3, 280)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox5.TabIndex = 27
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabStop = False
        '
        'ClubSketchPictureBox
        '
        Me.ClubSketchPictureBox.Location = New System.Drawing.Point(3, 336)
        Me.ClubSketchPictureBox.Name = "ClubSketchPictureBox"
        Me.ClubSketchPictureBox.Size = New System.Drawing.Size(200, 150)
        Me.ClubSketchPictureBox.TabIndex = 28
        Me.ClubSketchPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ClubSketchPictureBox.TabStop = False
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.ClubListLabel)
        Me.Panel15.Controls.Add(Me.ClubListBox)
        Me.Panel15.Controls.Add(Me.NewClubButton)
        Me.Panel15.Controls.Add(Me.RemoveClubButton)
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Location = New System.Drawing.Point(3, 492)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(188, 223)
        Me.Panel15.TabIndex = 29
        '
        'ClubListLabel
        '
        Me.ClubListLabel.Location = New System.Drawing.Point(3, 3)
        Me.ClubListLabel.Name = "ClubListLabel"
        Me.ClubListLabel.Size = New System.Drawing.Size(71, 20)
        Me.ClubListLabel.TabIndex = 0
        Me.ClubListLabel.Text = "Club List"
        '
        'ClubListBox
        '
        Me.ClubListBox.Location = New System.Drawing.Point(3, 29)
        Me.ClubListBox.Name = "ClubListBox"
        Me.ClubListBox.Size = New System.Drawing.Size(150, 160)
        Me.ClubListBox.TabIndex = 1
        Me.ClubListBox.FormattingEnabled = True
        '
        'NewClubButton
        '
        Me.NewClubButton.Location = New System.Drawing.Point(3, 195)
        Me.NewClubButton.Name = "NewClubButton"
        Me.NewClubButton.Size = New System.Drawing.Size(76, 25)
        Me.NewClubButton.TabIndex = 2
        Me.NewClubButton.Text = "New Club"
        Me.NewClubButton.UseVisualStyleBackColor = True
        '
        'RemoveClubButton
        '
        Me.RemoveClubButton.Location = New System.Drawing.Point(85, 195)
        Me.RemoveClubButton.Name = "RemoveClubButton"
        Me.RemoveClubButton.Size = New System.Drawing.Size(97, 25)
        Me.RemoveClubButton.TabIndex = 3
        Me.RemoveClubButton.Text = "Remove Club"
        Me.RemoveClubButton.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(3, 721)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(20, 20)
        Me.Label40.TabIndex = 30
        Me.Label40.Text = ""
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(29, 721)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(20, 20)
        Me.Label41.TabIndex = 31
        Me.Label41.Text = ""
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(55, 721)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(20, 20)
        Me.Label42.TabIndex = 32
        Me.Label42.Text = ""
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(81, 721)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(20, 20)
        Me.Label45.TabIndex = 33
        Me.Label45.Text = ""
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(107, 721)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(20, 20)
        Me.Label57.TabIndex = 34
        Me.Label57.Text = ""
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(133, 721)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(20, 20)
        Me.Label59.TabIndex = 35
        Me.Label59.Text = ""
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(159, 721)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(20, 20)
        Me.Label61.TabIndex = 36
        Me.Label61.Text = ""
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(185, 721)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(20, 20)
        Me.Label62.TabIndex = 37
        Me.Label62.Text = ""
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(211, 721)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(20, 20)
        Me.Label78.TabIndex = 38
        Me.Label78.Text = ""
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(237, 721)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(20, 20)
        Me.Label109.TabIndex = 39
        Me.Label109.Text = ""
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(263, 721)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(20, 20)
        Me.Label116.TabIndex = 40
        Me.Label116.Text = ""
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(289, 721)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(20, 20)
        Me.Label122.TabIndex = 41
        Me.Label122.Text = ""
        '
        'SitePannel
        '
        Me.SitePannel.Controls.Add(Me.SiteCountyLabel)
        Me.SitePannel.Controls.Add(Me.SiteCountyTextBox)
        Me.SitePannel.Controls.Add(Me.SiteHouseNumberLabel)
        Me.SitePannel.Controls.Add(Me.SiteHouseNumberTextBox)
        Me.SitePannel.Controls.Add(Me.SiteNameLabel)
        Me.SitePannel.Controls.Add(Me.SiteNameTextBox)
        Me.SitePannel.Controls.Add(Me.SitePostCodeLabel)
        Me.SitePannel.Controls.Add(Me.SitePostCodeTextBox)
        Me.SitePannel.Controls.Add(Me.SiteStreetLabel)
        Me.SitePannel.Controls.Add(Me.SiteStreetTextBox)
        Me.SitePannel.Controls.Add(Me.SiteTownLabel)
        Me.SitePannel.Controls.Add(Me.SiteTownTextBox)
        Me.SitePannel.Controls.Add(Me.SiteCountryTextBox)
        Me.SitePannel.Controls.Add(Me.SiteDescriptionTextBox)
        Me.SitePannel.Controls.Add(Me.SiteEMailTextBox)
        Me.SitePannel.Controls.Add(Me.SiteMobileNumberTextBox)
        Me.SitePannel.Controls.Add(Me.SiteNotesTextBox)
        Me.SitePannel.Controls.Add(Me.SitePhoneNumberTextBox)
        Me.SitePannel.Controls.Add(Me.SiteWebPageTextBox)
        Me.SitePannel.Controls.Add(Me.LinkToSiteSketchButton)
        Me.SitePannel.Controls.Add(Me.PrintSiteDetailsButton)
        Me.SitePannel.Controls.Add(Me.PrintSiteListButton)
        Me.SitePannel.Controls.Add(Me.PrintSiteSketchButton)
        Me.SitePannel.Controls.Add(Me.RemoveLinkToSiteSketchButton)
        Me.SitePannel.Controls.Add(Me.SiteListPreviewButton)
        Me.SitePannel.Controls.Add(Me.SiteMailToButton)
        Me.SitePannel.Controls.Add(Me.SiteMapButton1)
        Me.SitePannel.Controls.Add(Me.SitePreviewButton)
        Me.SitePannel.Controls.Add(Me.SiteScetchPreviewButton)
        Me.SitePannel.Controls.Add(Me.SiteWebLinkButton)
        Me.SitePannel.Controls.Add(Me.PictureBox6)
        Me.SitePannel.Controls.Add(Me.SiteSketchPictureBox)
        Me.SitePannel.Controls.Add(Me.SiteCoordinatePanel)
        Me.SitePannel.Controls.Add(Me.SiteEmergencyNumbersPanel)
        Me.SitePannel.Controls.Add(Me.SiteListPanel)
        Me.SitePannel.Controls.Add(Me.Label33)
        Me.SitePannel.Controls.Add(Me.Label64)
        Me.SitePannel.Controls.Add(Me.Label66)
        Me.SitePannel.Controls.Add(Me.Label127)
        Me.SitePannel.Controls.Add(Me.Label133)
        Me.SitePannel.Controls.Add(Me.Label134)
        Me.SitePannel.Controls.Add(Me.Label135)
        Me.SitePannel.AutoScroll = True
        Me.SitePannel.Location = New System.Drawing.Point(4, 57)
        Me.SitePannel.Name = "SitePannel"
        Me.SitePannel.Size = New System.Drawing.Size(762, 493)
        Me.SitePannel.TabIndex = 2
        '
        'SiteCountyLabel
        '
        Me.SiteCountyLabel.Location = New System.Drawing.Point(3, 3)
        Me.SiteCountyLabel.Name = "SiteCountyLabel"
        Me.SiteCountyLabel.Size = New System.Drawing.Size(57, 20)
        Me.SiteCountyLabel.TabIndex = 0
        Me.SiteCountyLabel.Text = "County:"
        '
        'SiteCountyTextBox
        '
        Me.SiteCountyTextBox.Location = New System.Drawing.Point(66, 3)
        Me.SiteCountyTextBox.Name = "SiteCountyTextBox"
        Me.SiteCountyTextBox.Size = New System.Drawing.Size(130, 20)
        Me.SiteCountyTextBox.TabIndex = 1
        '
        'SiteHouseNumberLabel
        '
        Me.SiteHouseNumberLabel.Location = New System.Drawing.Point(202, 3)
        Me.SiteHouseNumberLabel.Name = "SiteHouseNumberLabel"
        Me.SiteHouseNumberLabel.Size = New System.Drawing.Size(127, 20)
        Me.SiteHouseNumberLabel.TabIndex = 2
        Me.SiteHouseNumberLabel.Text = "Site House Number"
        '
        'SiteHouseNumberTextBox
        '
        Me.SiteHouseNumberTextBox.Location = New System.Drawing.Point(335, 3)
        Me.SiteHouseNumberTextBox.Name = "SiteHouseNumberTextBox"
        Me.SiteHouseNumberTextBox.Size = New System.Drawing.Size(130, 20)
        Me.SiteHouseNumberTextBox.TabIndex = 3
        '
        'SiteNameLabel
        '
        Me.SiteNameLabel.Location = New System.Drawing.Point(471, 3)
        Me.SiteNameLabel.Name = "SiteNameLabel"
        Me.SiteNameLabel.Size = New System.Drawing.Size(71, 20)
        Me.SiteNameLabel.TabIndex = 4
        Me.SiteNameLabel.Text = "Site Name"
        '
        'SiteNameTextBox
        '
        Me.SiteNameTextBox.Location = New System.Drawing.Point(548, 3)
        Me.SiteNameTextBox.Name = "SiteNameTextBox"
        Me.SiteNameTextBox.Size = New System.Drawing.Size(130, 20)
        Me.SiteNameTextBox.TabIndex = 5
        '
        'SitePostCodeLabel
        '
        Me.SitePostCodeLabel.Location = New System.Drawing.Point(3, 29)
        Me.SitePostCodeLabel.Name = "SitePostCodeLabel"
        Me.SitePostCodeLabel.Size = New System.Drawing.Size(71, 20)
        Me.SitePostCodeLabel.TabIndex = 6
        Me.SitePostCodeLabel.Text = "Post Code"
        '
        'SitePostCodeTextBox
        '
        Me.SitePostCodeTextBox.Location = New System.Drawing.Point(80, 29)
        Me.SitePostCodeTextBox.Name = "SitePostCodeTextBox"
        Me.SitePostCodeTextBox.Size = New System.Drawing.Size(130, 20)
        Me.SitePostCodeTextBox.TabIndex = 7
        '
        'SiteStreetLabel
        '
        Me.SiteStreetLabel.Location = New System.Drawing.Point(216, 29)
        Me.SiteStreetLabel.Name = "SiteStreetLabel"
        Me.SiteStreetLabel.Size = New System.Drawing.Size(85, 20)
        Me.SiteStreetLabel.TabIndex = 8
        Me.SiteStreetLabel.Text = "Site Street"
        '
        'SiteStreetTextBox
        '
        Me.SiteStreetTextBox.Location = New System.Drawing.Point(307, 29)
        Me.SiteStreetTextBox.Name = "SiteStreetTextBox"
        Me.SiteStreetTextBox.Size = New System.Drawing.Size(130, 20)
        Me.SiteStreetTextBox.TabIndex = 9
        '
        'SiteTownLabel
        '
        Me.SiteTownLabel.Location = New System.Drawing.Point(443, 29)
        Me.SiteTownLabel.Name = "SiteTownLabel"
        Me.SiteTownLabel.Size = New System.Drawing.Size(43, 20)
        Me.SiteTownLabel.TabIndex = 10
        Me.SiteTownLabel.Text = "Town:"
        '
        'SiteTownTextBox
        '
        Me.SiteTownTextBox.Location = New System.Drawing.Point(492, 29)
        Me.SiteTownTextBox.Name = "SiteTownTextBox"
        Me.SiteTownTextBox.Size = New System.Drawing.Size(130, 20)
        Me.SiteTownTextBox.TabIndex = 11
        '
        'SiteCountryTextBox
        '
        Me.SiteCountryTextBox.Location = New System.Drawing.Point(3, 55)
        Me.SiteCountryTextBox.Name = "SiteCountryTextBox"
        Me.SiteCountryTextBox.Size = New System.Drawing.Size(130, 20)
        Me.SiteCountryTextBox.TabIndex = 12
        '
        'SiteDescriptionTextBox
        '
        Me.SiteDescriptionTextBox.Location = New System.Drawing.Point(139, 55)
        Me.SiteDescriptionTextBox.Name = "SiteDescriptionTextBox"
        Me.SiteDescriptionTextBox.Size = New System.Drawing.Size(260, 60)
        Me.SiteDescriptionTextBox.TabIndex = 13
        Me.SiteDescriptionTextBox.Multiline = True
        Me.SiteDescriptionTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'SiteEMailTextBox
        '
        Me.SiteEMailTextBox.Location = New System.Drawing.Point(405, 55)
        Me.SiteEMailTextBox.Name = "SiteEMailTextBox"
        Me.SiteEMailTextBox.Size = New System.Drawing.Size(130, 20)
        Me.SiteEMailTextBox.TabIndex = 14
        '
        'SiteMobileNumberTextBox
        '
        Me.SiteMobileNumberTextBox.Location = New System.Drawing.Point(541, 55)
        Me.SiteMobileNumberTextBox.Name = "SiteMobileNumberTextBox"
        Me.SiteMobileNumberTextBox.Size = New System.Drawing.Size(130, 20)
        Me.SiteMobileNumberTextBox.TabIndex = 15
        '
        'SiteNotesTextBox
        '
        Me.SiteNotesTextBox.Location = New System.Drawing.Point(3, 121)
        Me.SiteNotesTextBox.Name = "SiteNotesTextBox"
        Me.SiteNotesTextBox.Size = New System.Drawing.Size(260, 60)
        Me.SiteNotesTextBox.TabIndex = 16
        Me.SiteNotesTextBox.Multiline = True
        Me.SiteNotesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'SitePhoneNumberTextBox
        '
        Me.SitePhoneNumberTextBox.Location = New System.Drawing.Point(269, 121)
        Me.SitePhoneNumberTextBox.Name = "SitePhoneNumberTextBox"
        Me.SitePhoneNumberTextBox.Size = New System.Drawing.Size(130, 20)
        Me.SitePhoneNumberTextBox.TabIndex = 17
        '
        'SiteWebPageTextBox
        '
        Me.SiteWebPageTextBox.Location = New System.Drawing.Point(405, 121)
        Me.SiteWebPageTextBox.Name = "SiteWebPageTextBox"
        Me.SiteWebPageTextBox.Size = New System.Drawing.Size(130, 20)
        Me.SiteWebPageTextBox.TabIndex = 18
        '
        'LinkToSiteSketchButton
        '
        Me.LinkToSiteSketchButton.Location = New System.Drawing.Point(3, 187)
        Me.LinkToSiteSketchButton.Name = "LinkToSiteSketchButton"
        Me.LinkToSiteSketchButton.Size = New System.Drawing.Size(153, 25)
        Me.LinkToSiteSketchButton.TabIndex = 19
        Me.LinkToSiteSketchButton.Text = "Link To Site Sketch"
        Me.LinkToSiteSketchButton.UseVisualStyleBackColor = True
        '
        'PrintSiteDetailsButton
        '
        Me.PrintSiteDetailsButton.Location = New System.Drawing.Point(162, 187)
        Me.PrintSiteDetailsButton.Name = "PrintSiteDetailsButton"
        Me.PrintSiteDetailsButton.Size = New System.Drawing.Size(146, 25)
        Me.PrintSiteDetailsButton.TabIndex = 20
        Me.PrintSiteDetailsButton.Text = "Print Site Details"
        Me.PrintSiteDetailsButton.UseVisualStyleBackColor = True
        '
        'PrintSiteListButton
        '
        Me.PrintSiteListButton.Location = New System.Drawing.Point(314, 187)
        Me.PrintSiteListButton.Name = "PrintSiteListButton"
        Me.PrintSiteListButton.Size = New System.Drawing.Size(125, 25)
        Me.PrintSiteListButton.TabIndex = 21
        Me.PrintSiteListButton.Text = "Print Site List"
        Me.PrintSiteListButton.UseVisualStyleBackColor = True
        '
        'PrintSiteSketchButton
        '
        Me.PrintSiteSketchButton.Location = New System.Drawing.Point(445, 187)
        Me.PrintSiteSketchButton.Name = "PrintSiteSketchButton"
        Me.PrintSiteSketchButton.Size = New System.Drawing.Size(139, 25)
        Me.PrintSiteSketchButton.TabIndex = 22
        Me.PrintSiteSketchButton.Text = "Print Site Sketch"
        Me.PrintSiteSketchButton.UseVisualStyleBackColor = True
        '
        'RemoveLinkToSiteSketchButton
        '
        Me.RemoveLinkToSiteSketchButton.Location = New System.Drawing.Point(3, 218)
        Me.RemoveLinkToSiteSketchButton.Name = "RemoveLinkToSiteSketchButton"
        Me.RemoveLinkToSiteSketchButton.Size = New System.Drawing.Size(200, 25)
        Me.RemoveLinkToSiteSketchButton.TabIndex = 23
        Me.RemoveLinkToSiteSketchButton.Text = "Remove Link To Site Sketch"
        Me.RemoveLinkToSiteSketchButton.UseVisualStyleBackColor = True
        '
        'SiteListPreviewButton
        '
        Me.SiteListPreviewButton.Location = New System.Drawing.Point(209, 218)
        Me.SiteListPreviewButton.Name = "SiteListPreviewButton"
        Me.SiteListPreviewButton.Size = New System.Drawing.Size(139, 25)
        Me.SiteListPreviewButton.TabIndex = 24
        Me.SiteListPreviewButton.Text = "Site List Preview"
        Me.SiteListPreviewButton.UseVisualStyleBackColor = True
        '
        'SiteMailToButton
        '
        Me.SiteMailToButton.Location = New System.Drawing.Point(354, 218)
        Me.SiteMailToButton.Name = "SiteMailToButton"
        Me.SiteMailToButton.Size = New System.Drawing.Size(104, 25)
        Me.SiteMailToButton.TabIndex = 25
        Me.SiteMailToButton.Text = "Site Mail To"
        Me.SiteMailToButton.UseVisualStyleBackColor = True
        '
        'SiteMapButton1
        '
        Me.SiteMapButton1.Location = New System.Drawing.Point(3, 249)
        Me.SiteMapButton1.Name = "SiteMapButton1"
        Me.SiteMapButton1.Size = New System.Drawing.Size(90, 25)
        Me.SiteMapButton1.TabIndex = 26
        Me.SiteMapButton1.Text = "Site Map 1"
        Me.SiteMapButton1.UseVisualStyleBackColor = True
        '
        'SitePreviewButton
        '
        Me.SitePreviewButton.Location = New System.Drawing.Point(3, 280)
        Me.SitePreviewButton.Name = "SitePreviewButton"
        Me.SitePreviewButton.Size = New System.Drawing.Size(104, 25)
        Me.SitePreviewButton.TabIndex = 27
        Me.SitePreviewButton.Text = "Site Preview"
        Me.SitePreviewButton.UseVisualStyleBackColor = True
        '
        'SiteScetchPreviewButton
        '
        Me.SiteScetchPreviewButton.Location = New System.Drawing.Point(113, 280)
        Me.SiteScetchPreviewButton.Name = "SiteScetchPreviewButton"
        Me.SiteScetchPreviewButton.Size = New System.Drawing.Size(153, 25)
        Me.SiteScetchPreviewButton.TabIndex = 28
        Me.SiteScetchPreviewButton.Text = "Site Scetch Preview"
        Me.SiteScetchPreviewButton.UseVisualStyleBackColor = True
        '
        'SiteWebLinkButton
        '
        Me.SiteWebLinkButton.Location = New System.Drawing.Point(272, 280)
        Me.SiteWebLinkButton.Name = "SiteWebLinkButton"
        Me.SiteWebLinkButton.Size = New System.Drawing.Size(111, 25)
        Me.SiteWebLinkButton.TabIndex = 29
        Me.SiteWebLinkButton.Text = "Site Web Link"
        Me.SiteWebLinkButton.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(3, 311)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox6.TabIndex = 30
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabStop = False
        '
        'SiteSketchPictureBox
        '
        Me.SiteSketchPictureBox.Location = New System.Drawing.Point(3, 367)
        Me.SiteSketchPictureBox.Name = "SiteSketchPictureBox"
        Me.SiteSketchPictureBox.Size = New System.Drawing.Size(200, 150)
        Me.SiteSketchPictureBox.TabIndex = 31
        Me.SiteSketchPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.SiteSketchPictureBox.TabStop = False
        '
        'SiteCoordinatePanel
        '
        Me.SiteCoordinatePanel.Controls.Add(Me.SiteAltTextBox)
        Me.SiteCoordinatePanel.Controls.Add(Me.SiteEastTextBox)
        Me.SiteCoordinatePanel.Controls.Add(Me.SiteNorthTextBox)
        Me.SiteCoordinatePanel.Controls.Add(Me.SiteMapButton2)
        Me.SiteCoordinatePanel.Controls.Add(Me.Label15)
        Me.SiteCoordinatePanel.Controls.Add(Me.Label16)
        Me.SiteCoordinatePanel.Controls.Add(Me.Label17)
        Me.SiteCoordinatePanel.Controls.Add(Me.Label18)
        Me.SiteCoordinatePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SiteCoordinatePanel.Location = New System.Drawing.Point(209, 367)
        Me.SiteCoordinatePanel.Name = "SiteCoordinatePanel"
        Me.SiteCoordinatePanel.Size = New System.Drawing.Size(411, 83)
        Me.SiteCoordinatePanel.TabIndex = 32
        '
        'SiteAltTextBox
        '
        Me.SiteAltTextBox.Location = New System.Drawing.Point(3, 3)
        Me.SiteAltTextBox.Name = "SiteAltTextBox"
        Me.SiteAltTextBox.Size = New System.Drawing.Size(130, 20)
        Me.SiteAltTextBox.TabIndex = 0
        '
        'SiteEastTextBox
        '
        Me.SiteEastTextBox.Location = New System.Drawing.Point(139, 3)
        Me.SiteEastTextBox.Name = "SiteEastTextBox"
        Me.SiteEastTextBox.Size = New System.Drawing.Size(130, 20)
        Me.SiteEastTextBox.TabIndex = 1
        '
        'SiteNorthTextBox
        '
        Me.SiteNorthTextBox.Location = New System.Drawing.Point(275, 3)
        Me.SiteNorthTextBox.Name = "SiteNorthTextBox"
        Me.SiteNorthTextBox.Size = New System.Drawing.Size(130, 20)
        Me.SiteNorthTextBox.TabIndex = 2
        '
        'SiteMapButton2
        '
        Me.SiteMapButton2.Location = New System.Drawing.Point(3, 29)
        Me.SiteMapButton2.Name = "SiteMapButton2"
        Me.SiteMapButton2.Size = New System.Drawing.Size(90, 25)
        Me.SiteMapButton2.TabIndex = 3
        Me.SiteMapButton2.Text = "Site Map 2"
        Me.SiteMapButton2.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(3, 60)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(20, 20)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = ""
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(29, 60)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 20)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = ""
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(55, 60)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 20)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = ""
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(81, 60)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(20, 20)
        Me.Label18.TabIndex = 7
        Me.Label18.Text = ""
        '
        'SiteEmergencyNumbersPanel
        '
        Me.SiteEmergencyNumbersPanel.Controls.Add(Me.ENumberTextBox01)
        Me.SiteEmergencyNumbersPanel.Controls.Add(Me.ENumberTextBox02)
        Me.SiteEmergencyNumbersPanel.Controls.Add(Me.ENumberTextBox03)
        Me.SiteEmergencyNumbersPanel.Controls.Add(Me.ENumberTextBox04)
        Me.SiteEmergencyNumbersPanel.Controls.Add(Me.ENumberTextTextBox01)
        Me.SiteEmergencyNumbersPanel.Controls.Add(Me.ENumberTextTextBox02)
        Me.SiteEmergencyNumbersPanel.Controls.Add(Me.ENumberTextTextBox03)
        Me.SiteEmergencyNumbersPanel.Controls.Add(Me.ENumberTextTextBox04)
        Me.SiteEmergencyNumbersPanel.Controls.Add(Me.Label19)
        Me.SiteEmergencyNumbersPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SiteEmergencyNumbersPanel.Location = New System.Drawing.Point(3, 523)
        Me.SiteEmergencyNumbersPanel.Name = "SiteEmergencyNumbersPanel"
        Me.SiteEmergencyNumbersPanel.Size = New System.Drawing.Size(683, 78)
        Me.SiteEmergencyNumbersPanel.TabIndex = 33
        '
        'ENumberTextBox01
        '
        Me.ENumberTextBox01.Location = New System.Drawing.Point(3, 3)
        Me.ENumberTextBox01.Name = "ENumberTextBox01"
        Me.ENumberTextBox01.Size = New System.Drawing.Size(130, 20)
        Me.ENumberTextBox01.TabIndex = 0
        '
        'ENumberTextBox02
        '
        Me.ENumberTextBox02.Location = New System.Drawing.Point(139, 3)
        Me.ENumberTextBox02.Name = "ENumberTextBox02"
        Me.ENumberTextBox02.Size = New System.Drawing.Size(130, 20)
        Me.ENumberTextBox02.TabIndex = 1
        '
        'ENumberTextBox03
        '
        Me.ENumberTextBox03.Location = New System.Drawing.Point(275, 3)
        Me.ENumberTextBox03.Name = "ENumberTextBox03"
        Me.ENumberTextBox03.Size = New System.Drawing.Size(130, 20)
        Me.ENumberTextBox03.TabIndex = 2
        '
        'ENumberTextBox04
        '
        Me.ENumberTextBox04.Location = New System.Drawing.Point(411, 3)
        Me.ENumberTextBox04.Name = "ENumberTextBox04"
        Me.ENumberTextBox04.Size = New System.Drawing.Size(130, 20)
        Me.ENumberTextBox04.TabIndex = 3
        '
        'ENumberTextTextBox01
        '
        Me.ENumberTextTextBox01.Location = New System.Drawing.Point(547, 3)
        Me.ENumberTextTextBox01.Name = "ENumberTextTextBox01"
        Me.ENumberTextTextBox01.Size = New System.Drawing.Size(130, 20)
        Me.ENumberTextTextBox01.TabIndex = 4
        '
        'ENumberTextTextBox02
        '
        Me.ENumberTextTextBox02.Location = New System.Drawing.Point(3, 29)
        Me.ENumberTextTextBox02.Name = "ENumberTextTextBox02"
        Me.ENumberTextTextBox02.Size = New System.Drawing.Size(130, 20)
        Me.ENumberTextTextBox02.TabIndex = 5
        '
        'ENumberTextTextBox03
        '
        Me.ENumberTextTextBox03.Location = New System.Drawing.Point(139, 29)
        Me.ENumberTextTextBox03.Name = "ENumberTextTextBox03"
        Me.ENumberTextTextBox03.Size = New System.Drawing.Size(130, 20)
        Me.ENumberTextTextBox03.TabIndex = 6
        '
        'ENumberTextTextBox04
        '
        Me.ENumberTextTextBox04.Location = New System.Drawing.Point(275, 29)
        Me.ENumberTextTextBox04.Name = "ENumberTextTextBox04"
        Me.ENumberTextTextBox04.Size = New System.Drawing.Size(130, 20)
        Me.ENumberTextTextBox04.TabIndex = 7
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(3, 55)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(20, 20)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = ""
        '
        'SiteListPanel
        '
        Me.SiteListPanel.Controls.Add(Me.SiteListBox)
        Me.SiteListPanel.Controls.Add(Me.NewSiteButton)
        Me.SiteListPanel.Controls.Add(Me.RemoveSiteButton)
        Me.SiteListPanel.Controls.Add(Me.Label126)
        Me.SiteListPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SiteListPanel.Location = New System.Drawing.Point(3, 607)
        Me.SiteListPanel.Name = "SiteListPanel"
        Me.SiteListPanel.Size = New System.Drawing.Size(188, 223)
        Me.SiteListPanel.TabIndex = 34
        '
        'SiteListBox
        '
        Me.SiteListBox.Location = New System.Drawing.Point(3, 3)
        Me.SiteListBox.Name = "SiteListBox"
        Me.SiteListBox.Size = New System.Drawing.Size(150, 160)
        Me.SiteListBox.TabIndex = 0
        Me.SiteListBox.FormattingEnabled = True
        '
        'NewSiteButton
        '
        Me.NewSiteButton.Location = New System.Drawing.Point(3, 169)
        Me.NewSiteButton.Name = "NewSiteButton"
        Me.NewSiteButton.Size = New System.Drawing.Size(76, 25)
        Me.NewSiteButton.TabIndex = 1
        Me.NewSiteButton.Text = "New Site"
        Me.NewSiteButton.UseVisualStyleBackColor = True
        '
        'RemoveSiteButton
        '
        Me.RemoveSiteButton.Location = New System.Drawing.Point(85, 169)
        Me.RemoveSiteButton.Name = "RemoveSiteButton"
        Me.RemoveSiteButton.Size = New System.Drawing.Size(97, 25)
        Me.RemoveSiteButton.TabIndex = 2
        Me.RemoveSiteButton.Text = "Remove Site"
        Me.RemoveSiteButton.UseVisualStyleBackColor = True
        '
        'Label126
        '
        Me.Label126.Location = New System.Drawing.Point(3, 200)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(20, 20)
        Me.Label126.TabIndex = 3
        Me.Label126.Text = ""
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(3, 836)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(20, 20)
        Me.Label33.TabIndex = 35
        Me.Label33.Text = ""
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(29, 836)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(20, 20)
        Me.Label64.TabIndex = 36
        Me.Label64.Text = ""
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(55, 836)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(20, 20)
        Me.Label66.TabIndex = 37
        Me.Label66.Text = ""
        '
        'Label127
        '
        Me.Label127.Location = New System.Drawing.Point(81, 836)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(20, 20)
        Me.Label127.TabIndex = 38
        Me.Label127.Text = ""
        '
        'Label133
        '
        Me.Label133.Location = New System.Drawing.Point(107, 836)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(20, 20)
        Me.Label133.TabIndex = 39
        Me.Label133.Text = ""
        '
        'Label134
        '
        Me.Label134.Location = New System.Drawing.Point(133, 836)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(20, 20)
        Me.Label134.TabIndex = 40
        Me.Label134.Text = ""
        '
        'Label135
        '
        Me.Label135.Location = New System.Drawing.Point(159, 836)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(20, 20)
        Me.Label135.TabIndex = 41
        Me.Label135.Text = ""
        '
        'TrainingPanel
        '
        Me.TrainingPanel.Controls.Add(Me.SetOrganizationTrainingComboBox)
        Me.TrainingPanel.Controls.Add(Me.SetCategoryTrainingComboBox)
        Me.TrainingPanel.Controls.Add(Me.EnOrgPictureBox)
        Me.TrainingPanel.Controls.Add(Me.ChosenOrganizationLabel)
        Me.TrainingPanel.Controls.Add(Me.QualificationLabel)
        Me.TrainingPanel.Controls.Add(Me.Label32)
        Me.TrainingPanel.Controls.Add(Me.ComTrainingPanelPanel)
        Me.TrainingPanel.Controls.Add(Me.CavTrainingPanel)
        Me.TrainingPanel.Controls.Add(Me.TecTrainingPanel)
        Me.TrainingPanel.Controls.Add(Me.RecTrainingPanelPanel)
        Me.TrainingPanel.Controls.Add(Me.ProTrainingPanel)
        Me.TrainingPanel.Controls.Add(Me.SpecTrainingPanelPanel)
        Me.TrainingPanel.Controls.Add(Me.PrintTrainingButton)
        Me.TrainingPanel.Controls.Add(Me.TrainingPreviewButton)
        Me.TrainingPanel.Controls.Add(Me.PrintAllOrgTrainingButton)
        Me.TrainingPanel.Controls.Add(Me.AllTrainingPreviewButton)
        Me.TrainingPanel.Controls.Add(Me.Label44)
        Me.TrainingPanel.Location = New System.Drawing.Point(4, 57)
        Me.TrainingPanel.Name = "TrainingPanel"
        Me.TrainingPanel.Size = New System.Drawing.Size(762, 493)
        Me.TrainingPanel.TabIndex = 3
        '
        'SetOrganizationTrainingComboBox
        '
        Me.SetOrganizationTrainingComboBox.Location = New System.Drawing.Point(10, 4)
        Me.SetOrganizationTrainingComboBox.Name = "SetOrganizationTrainingComboBox"
        Me.SetOrganizationTrainingComboBox.Size = New System.Drawing.Size(130, 21)
        Me.SetOrganizationTrainingComboBox.TabIndex = 0
        '
        'SetCategoryTrainingComboBox
        '
        Me.SetCategoryTrainingComboBox.Location = New System.Drawing.Point(146, 4)
        Me.SetCategoryTrainingComboBox.Name = "SetCategoryTrainingComboBox"
        Me.SetCategoryTrainingComboBox.Size = New System.Drawing.Size(130, 21)
        Me.SetCategoryTrainingComboBox.TabIndex = 1
        '
        'EnOrgPictureBox
        '
        Me.EnOrgPictureBox.Location = New System.Drawing.Point(282, 4)
        Me.EnOrgPictureBox.Name = "EnOrgPictureBox"
        Me.EnOrgPictureBox.Size = New System.Drawing.Size(18, 18)
        Me.EnOrgPictureBox.TabIndex = 2
        Me.EnOrgPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.EnOrgPictureBox.TabStop = False
        '
        'ChosenOrganizationLabel
        '
        Me.ChosenOrganizationLabel.Location = New System.Drawing.Point(306, 4)
        Me.ChosenOrganizationLabel.Name = "ChosenOrganizationLabel"
        Me.ChosenOrganizationLabel.Size = New System.Drawing.Size(200, 20)
        Me.ChosenOrganizationLabel.TabIndex = 3
        Me.ChosenOrganizationLabel.Text = "Chosen Organization"
        '
        'QualificationLabel
        '
        Me.QualificationLabel.Location = New System.Drawing.Point(512, 4)
        Me.QualificationLabel.Name = "QualificationLabel"
        Me.QualificationLabel.Size = New System.Drawing.Size(200, 20)
        Me.QualificationLabel.TabIndex = 4
        Me.QualificationLabel.Text = "Qualification"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(718, 4)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(20, 20)
        Me.Label32.TabIndex = 5
        Me.Label32.Text = ""
        '
        'ComTrainingPanelPanel
        '
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualLabel01)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualCheckBox01)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualLabel02)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualDateTimePicker01)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualLabel03)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualTextBox01)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualLabel04)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualCheckBox02)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualLabel05)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualDateTimePicker02)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualLabel06)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualTextBox02)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualCheckBox06)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualDateTimePicker06)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualTextBox06)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualLabel07)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualCheckBox03)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualCheckBox07)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualDateTimePicker07)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualTextBox07)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualLabel08)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualDateTimePicker03)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualCheckBox08)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualDateTimePicker08)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualTextBox08)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualLabel09)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualTextBox03)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualCheckBox09)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualDateTimePicker09)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualTextBox09)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualLabel10)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualCheckBox04)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualCheckBox10)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualDateTimePicker10)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualTextBox10)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualLabel11)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualDateTimePicker04)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualCheckBox11)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualDateTimePicker11)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualTextBox11)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualLabel12)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualTextBox04)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualCheckBox12)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualDateTimePicker12)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualTextBox12)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualLabel13)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualCheckBox05)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualCheckBox13)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualDateTimePicker13)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualTextBox13)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualLabel14)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualDateTimePicker05)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualCheckBox14)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualDateTimePicker14)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualTextBox14)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualLabel15)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualTextBox05)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualCheckBox15)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualDateTimePicker15)
        Me.ComTrainingPanelPanel.Controls.Add(Me.ComQualTextBox15)
        Me.ComTrainingPanelPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComTrainingPanelPanel.Location = New System.Drawing.Point(10, 30)
        Me.ComTrainingPanelPanel.Name = "ComTrainingPanelPanel"
        Me.ComTrainingPanelPanel.Size = New System.Drawing.Size(742, 380)
        Me.ComTrainingPanelPanel.TabIndex = 6
        Me.ComTrainingPanelPanel.Visible = False
        '
        'ComQualLabel01
        '
        Me.ComQualLabel01.Location = New System.Drawing.Point(3, 3)
        Me.ComQualLabel01.Name = "ComQualLabel01"
        Me.ComQualLabel01.Size = New System.Drawing.Size(78, 20)
        Me.ComQualLabel01.TabIndex = 0
        Me.ComQualLabel01.Text = "Com Qual 1"
        '
        'ComQualCheckBox01
        '
        Me.ComQualCheckBox01.Location = New System.Drawing.Point(94, 3)
        Me.ComQualCheckBox01.Name = "ComQualCheckBox01"
        Me.ComQualCheckBox01.Size = New System.Drawing.Size(96, 22)
        Me.ComQualCheckBox01.TabIndex = 1
        Me.ComQualCheckBox01.Text = "Com Qual 1"
        Me.ComQualCheckBox01.UseVisualStyleBackColor = True
        '
        'ComQualLabel02
        '
        Me.ComQualLabel02.Location = New System.Drawing.Point(3, 28)
        Me.ComQualLabel02.Name = "ComQualLabel02"
        Me.ComQualLabel02.Size = New System.Drawing.Size(78, 20)
        Me.ComQualLabel02.TabIndex = 2
        Me.ComQualLabel02.Text = "Com Qual 2"
        '
        'ComQualDateTimePicker01
        '
        Me.ComQualDateTimePicker01.Location = New System.Drawing.Point(203, 3)
        Me.ComQualDateTimePicker01.Name = "ComQualDateTimePicker01"
        Me.ComQualDateTimePicker01.Size = New System.Drawing.Size(150, 20)
        Me.ComQualDateTimePicker01.TabIndex = 3
        Me.ComQualDateTimePicker01.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ComQualLabel03
        '
        Me.ComQualLabel03.Location = New System.Drawing.Point(3, 53)
        Me.ComQualLabel03.Name = "ComQualLabel03"
        Me.ComQualLabel03.Size = New System.Drawing.Size(78, 20)
        Me.ComQualLabel03.TabIndex = 4
        Me.ComQualLabel03.Text = "Com Qual 3"
        '
        'ComQualTextBox01
        '
        Me.ComQualTextBox01.Location = New System.Drawing.Point(359, 3)
        Me.ComQualTextBox01.Name = "ComQualTextBox01"
        Me.ComQualTextBox01.Size = New System.Drawing.Size(130, 20)
        Me.ComQualTextBox01.TabIndex = 5
        '
        'ComQualLabel04
        '
        Me.ComQualLabel04.Location = New System.Drawing.Point(3, 78)
        Me.ComQualLabel04.Name = "ComQualLabel04"
        Me.ComQualLabel04.Size = New System.Drawing.Size(78, 20)
        Me.ComQualLabel04.TabIndex = 6
        Me.ComQualLabel04.Text = "Com Qual 4"
        '
        'ComQualCheckBox02
        '
        Me.ComQualCheckBox02.Location = New System.Drawing.Point(94, 28)
        Me.ComQualCheckBox02.Name = "ComQualCheckBox02"
        Me.ComQualCheckBox02.Size = New System.Drawing.Size(96, 22)
        Me.ComQualCheckBox02.TabIndex = 7
        Me.ComQualCheckBox02.Text = "Com Qual 2"
        Me.ComQualCheckBox02.UseVisualStyleBackColor = True
        '
        'ComQualLabel05
        '
        Me.ComQualLabel05.Location = New System.Drawing.Point(3, 103)
        Me.ComQualLabel05.Name = "ComQualLabel05"
        Me.ComQualLabel05.Size = New System.Drawing.Size(78, 20)
        Me.ComQualLabel05.TabIndex = 8
        Me.ComQualLabel05.Text = "Com Qual 5"
        '
        'ComQualDateTimePicker02
        '
        Me.ComQualDateTimePicker02.Location = New System.Drawing.Point(203, 28)
        Me.ComQualDateTimePicker02.Name = "ComQualDateTimePicker02"
        Me.ComQualDateTimePicker02.Size = New System.Drawing.Size(150, 20)
        Me.ComQualDateTimePicker02.TabIndex = 9
        Me.ComQualDateTimePicker02.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ComQualLabel06
        '
        Me.ComQualLabel06.Location = New System.Drawing.Point(3, 128)
        Me.ComQualLabel06.Name = "ComQualLabel06"
        Me.ComQualLabel06.Size = New System.Drawing.Size(78, 20)
        Me.ComQualLabel06.TabIndex = 10
        Me.ComQualLabel06.Text = "Com Qual 6"
        '
        'ComQualTextBox02
        '
        Me.ComQualTextBox02.Location = New System.Drawing.Point(359, 28)
        Me.ComQualTextBox02.Name = "ComQualTextBox02"
        Me.ComQualTextBox02.Size = New System.Drawing.Size(130, 20)
        Me.ComQualTextBox02.TabIndex = 11
        '
        'ComQualCheckBox06
        '
        Me.ComQualCheckBox06.Location = New System.Drawing.Point(94, 128)
        Me.ComQualCheckBox06.Name = "ComQualCheckBox06"
        Me.ComQualCheckBox06.Size = New System.Drawing.Size(96, 22)
        Me.ComQualCheckBox06.TabIndex = 12
        Me.ComQualCheckBox06.Text = "Com Qual 6"
        Me.ComQualCheckBox06.UseVisualStyleBackColor = True
        '
        'ComQualDateTimePicker06
        '
        Me.ComQualDateTimePicker06.Location = New System.Drawing.Point(203, 128)
        Me.ComQualDateTimePicker06.Name = "ComQualDateTimePicker06"
        Me.ComQualDateTimePicker06.Size = New System.Drawing.Size(150, 20)
        Me.ComQualDateTimePicker06.TabIndex = 13
        Me.ComQualDateTimePicker06.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ComQualTextBox06
        '
        Me.ComQualTextBox06.Location = New System.Drawing.Point(359, 128)
        Me.ComQualTextBox06.Name = "ComQualTextBox06"
        Me.ComQualTextBox06.Size = New System.Drawing.Size(130, 20)
        Me.ComQualTextBox06.TabIndex = 14
        '
        'ComQualLabel07
        '
        Me.ComQualLabel07.Location = New System.Drawing.Point(3, 153)
        Me.ComQualLabel07.Name = "ComQualLabel07"
        Me.ComQualLabel07.Size = New System.Drawing.Size(78, 20)
        Me.ComQualLabel07.TabIndex = 15
        Me.ComQualLabel07.Text = "Com Qual 7"
        '
        'ComQualCheckBox03
        '
        Me.ComQualCheckBox03.Location = New System.Drawing.Point(94, 53)
        Me.ComQualCheckBox03.Name = "ComQualCheckBox03"
        Me.ComQualCheckBox03.Size = New System.Drawing.Size(96, 22)
        Me.ComQualCheckBox03.TabIndex = 16
        Me.ComQualCheckBox03.Text = "Com Qual 3"
        Me.ComQualCheckBox03.UseVisualStyleBackColor = True
        '
        'ComQualCheckBox07
        '
        Me.ComQualCheckBox07.Location = New System.Drawing.Point(94, 153)
        Me.ComQualCheckBox07.Name = "ComQualCheckBox07"
        Me.ComQualCheckBox07.Size = New System.Drawing.Size(96, 22)
        Me.ComQualCheckBox07.TabIndex = 17
        Me.ComQualCheckBox07.Text = "Com Qual 7"
        Me.ComQualCheckBox07.UseVisualStyleBackColor = True
        '
        'ComQualDateTimePicker07
        '
        Me.ComQualDateTimePicker07.Location = New System.Drawing.Point(203, 153)
        Me.ComQualDateTimePicker07.Name = "ComQualDateTimePicker07"
        Me.ComQualDateTimePicker07.Size = New System.Drawing.Size(150, 20)
        Me.ComQualDateTimePicker07.TabIndex = 18
        Me.ComQualDateTimePicker07.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ComQualTextBox07
        '
        Me.ComQualTextBox07.Location = New System.Drawing.Point(359, 153)
        Me.ComQualTextBox07.Name = "ComQualTextBox07"
        Me.ComQualTextBox07.Size = New System.Drawing.Size(130, 20)
        Me.ComQualTextBox07.TabIndex = 19
        '
        'ComQualLabel08
        '
        Me.ComQualLabel08.Location = New System.Drawing.Point(3, 178)
        Me.ComQualLabel08.Name = "ComQualLabel08"
        Me.ComQualLabel08.Size = New System.Drawing.Size(78, 20)
        Me.ComQualLabel08.TabIndex = 20
        Me.ComQualLabel08.Text = "Com Qual 8"
        '
        'ComQualDateTimePicker03
        '
        Me.ComQualDateTimePicker03.Location = New System.Drawing.Point(203, 53)
        Me.ComQualDateTimePicker03.Name = "ComQualDateTimePicker03"
        Me.ComQualDateTimePicker03.Size = New System.Drawing.Size(150, 20)
        Me.ComQualDateTimePicker03.TabIndex = 21
        Me.ComQualDateTimePicker03.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ComQualCheckBox08
        '
        Me.ComQualCheckBox08.Location = New System.Drawing.Point(94, 178)
        Me.ComQualCheckBox08.Name = "ComQualCheckBox08"
        Me.ComQualCheckBox08.Size = New System.Drawing.Size(96, 22)
        Me.ComQualCheckBox08.TabIndex = 22
        Me.ComQualCheckBox08.Text = "Com Qual 8"
        Me.ComQualCheckBox08.UseVisualStyleBackColor = True
        '
        'ComQualDateTimePicker08
        '
        Me.ComQualDateTimePicker08.Location = New System.Drawing.Point(203, 178)
        Me.ComQualDateTimePicker08.Name = "ComQualDateTimePicker08"
        Me.ComQualDateTimePicker08.Size = New System.Drawing.Size(150, 20)
        Me.ComQualDateTimePicker08.TabIndex = 23
        Me.ComQualDateTimePicker08.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ComQualTextBox08
        '
        Me.ComQualTextBox08.Location = New System.Drawing.Point(359, 178)
        Me.ComQualTextBox08.Name = "ComQualTextBox08"
        Me.ComQualTextBox08.Size = New System.Drawing.Size(130, 20)
        Me.ComQualTextBox08.TabIndex = 24
        '
        'ComQualLabel09
        '
        Me.ComQualLabel09.Location = New System.Drawing.Point(3, 203)
        Me.ComQualLabel09.Name = "ComQualLabel09"
        Me.ComQualLabel09.Size = New System.Drawing.Size(78, 20)
        Me.ComQualLabel09.TabIndex = 25
        Me.ComQualLabel09.Text = "Com Qual 9"
        '
        'ComQualTextBox03
        '
        Me.ComQualTextBox03.Location = New System.Drawing.Point(359, 53)
        Me.ComQualTextBox03.Name = "ComQualTextBox03"
        Me.ComQualTextBox03.Size = New System.Drawing.Size(130, 20)
        Me.ComQualTextBox03.TabIndex = 26
        '
        'ComQualCheckBox09
        '
        Me.ComQualCheckBox09.Location = New System.Drawing.Point(94, 203)
        Me.ComQualCheckBox09.Name = "ComQualCheckBox09"
        Me.ComQualCheckBox09.Size = New System.Drawing.Size(96, 22)
        Me.ComQualCheckBox09.TabIndex = 27
        Me.ComQualCheckBox09.Text = "Com Qual 9"
        Me.ComQualCheckBox09.UseVisualStyleBackColor = True
        '
        'ComQualDateTimePicker09
        '
        Me.ComQualDateTimePicker09.Location = New System.Drawing.Point(203, 203)
        Me.ComQualDateTimePicker09.Name = "ComQualDateTimePicker09"
        Me.ComQualDateTimePicker09.Size = New System.Drawing.Size(150, 20)
        Me.ComQualDateTimePicker09.TabIndex = 28
        Me.ComQualDateTimePicker09.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ComQualTextBox09
        '
        Me.ComQualTextBox09.Location = New System.Drawing.Point(359, 203)
        Me.ComQualTextBox09.Name = "ComQualTextBox09"
        Me.ComQualTextBox09.Size = New System.Drawing.Size(130, 20)
        Me.ComQualTextBox09.TabIndex = 29
        '
        'ComQualLabel10
        '
        Me.ComQualLabel10.Location = New System.Drawing.Point(3, 228)
        Me.ComQualLabel10.Name = "ComQualLabel10"
        Me.ComQualLabel10.Size = New System.Drawing.Size(85, 20)
        Me.ComQualLabel10.TabIndex = 30
        Me.ComQualLabel10.Text = "Com Qual 10"
        '
        'ComQualCheckBox04
        '
        Me.ComQualCheckBox04.Location = New System.Drawing.Point(94, 78)
        Me.ComQualCheckBox04.Name = "ComQualCheckBox04"
        Me.ComQualCheckBox04.Size = New System.Drawing.Size(96, 22)
        Me.ComQualCheckBox04.TabIndex = 31
        Me.ComQualCheckBox04.Text = "Com Qual 4"
        Me.ComQualCheckBox04.UseVisualStyleBackColor = True
        '
        'ComQualCheckBox10
        '
        Me.ComQualCheckBox10.Location = New System.Drawing.Point(94, 228)
        Me.ComQualCheckBox10.Name = "ComQualCheckBox10"
        Me.ComQualCheckBox10.Size = New System.Drawing.Size(103, 22)
        Me.ComQualCheckBox10.TabIndex = 32
        Me.ComQualCheckBox10.Text = "Com Qual 10"
        Me.ComQualCheckBox10.UseVisualStyleBackColor = True
        '
        'ComQualDateTimePicker10
        '
        Me.ComQualDateTimePicker10.Location = New System.Drawing.Point(203, 228)
        Me.ComQualDateTimePicker10.Name = "ComQualDateTimePicker10"
        Me.ComQualDateTimePicker10.Size = New System.Drawing.Size(150, 20)
        Me.ComQualDateTimePicker10.TabIndex = 33
        Me.ComQualDateTimePicker10.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ComQualTextBox10
        '
        Me.ComQualTextBox10.Location = New System.Drawing.Point(359, 228)
        Me.ComQualTextBox10.Name = "ComQualTextBox10"
        Me.ComQualTextBox10.Size = New System.Drawing.Size(130, 20)
        Me.ComQualTextBox10.TabIndex = 34
        '
        'ComQualLabel11
        '
        Me.ComQualLabel11.Location = New System.Drawing.Point(3, 253)
        Me.ComQualLabel11.Name = "ComQualLabel11"
        Me.ComQualLabel11.Size = New System.Drawing.Size(85, 20)
        Me.ComQualLabel11.TabIndex = 35
        Me.ComQualLabel11.Text = "Com Qual 11"
        '
        'ComQualDateTimePicker04
        '
        Me.ComQualDateTimePicker04.Location = New System.Drawing.Point(203, 78)
        Me.ComQualDateTimePicker04.Name = "ComQualDateTimePicker04"
        Me.ComQualDateTimePicker04.Size = New System.Drawing.Size(150, 20)
        Me.ComQualDateTimePicker04.TabIndex = 36
        Me.ComQualDateTimePicker04.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ComQualCheckBox11
        '
        Me.ComQualCheckBox11.Location = New System.Drawing.Point(94, 253)
        Me.ComQualCheckBox11.Name = "ComQualCheckBox11"
        Me.ComQualCheckBox11.Size = New System.Drawing.Size(103, 22)
        Me.ComQualCheckBox11.TabIndex = 37
        Me.ComQualCheckBox11.Text = "Com Qual 11"
        Me.ComQualCheckBox11.UseVisualStyleBackColor = True
        '
        'ComQualDateTimePicker11
        '
        Me.ComQualDateTimePicker11.Location = New System.Drawing.Point(203, 253)
        Me.ComQualDateTimePicker11.Name = "ComQualDateTimePicker11"
        Me.ComQualDateTimePicker11.Size = New System.Drawing.Size(150, 20)
        Me.ComQualDateTimePicker11.TabIndex = 38
        Me.ComQualDateTimePicker11.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ComQualTextBox11
        '
        Me.ComQualTextBox11.Location = New System.Drawing.Point(359, 253)
        Me.ComQualTextBox11.Name = "ComQualTextBox11"
        Me.ComQualTextBox11.Size = New System.Drawing.Size(130, 20)
        Me.ComQualTextBox11.TabIndex = 39
        '
        'ComQualLabel12
        '
        Me.ComQualLabel12.Location = New System.Drawing.Point(3, 278)
        Me.ComQualLabel12.Name = "ComQualLabel12"
        Me.ComQualLabel12.Size = New System.Drawing.Size(85, 20)
        Me.ComQualLabel12.TabIndex = 40
        Me.ComQualLabel12.Text = "Com Qual 12"
        '
        'ComQualTextBox04
        '
        Me.ComQualTextBox04.Location = New System.Drawing.Point(359, 78)
        Me.ComQualTextBox04.Name = "ComQualTextBox04"
        Me.ComQualTextBox04.Size = New System.Drawing.Size(130, 20)
        Me.ComQualTextBox04.TabIndex = 41
        '
        'ComQualCheckBox12
        '
        Me.ComQualCheckBox12.Location = New System.Drawing.Point(94, 278)
        Me.ComQualCheckBox12.Name = "ComQualCheckBox12"
        Me.ComQualCheckBox12.Size = New System.Drawing.Size(103, 22)
        Me.ComQualCheckBox12.TabIndex = 42
        Me.ComQualCheckBox12.Text = "Com Qual 12"
        Me.ComQualCheckBox12.UseVisualStyleBackColor = True
        '
        'ComQualDateTimePicker12
        '
        Me.ComQualDateTimePicker12.Location = New System.Drawing.Point(203, 278)
        Me.ComQualDateTimePicker12.Name = "ComQualDateTimePicker12"
        Me.ComQualDateTimePicker12.Size = New System.Drawing.Size(150, 20)
        Me.ComQualDateTimePicker12.TabIndex = 43
        Me.ComQualDateTimePicker12.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ComQualTextBox12
        '
        Me.ComQualTextBox12.Location = New System.Drawing.Point(359, 278)
        Me.ComQualTextBox12.Name = "ComQualTextBox12"
        Me.ComQualTextBox12.Size = New System.Drawing.Size(130, 20)
        Me.ComQualTextBox12.TabIndex = 44
        '
        'ComQualLabel13
        '
        Me.ComQualLabel13.Location = New System.Drawing.Point(3, 303)
        Me.ComQualLabel13.Name = "ComQualLabel13"
        Me.ComQualLabel13.Size = New System.Drawing.Size(85, 20)
        Me.ComQualLabel13.TabIndex = 45
        Me.ComQualLabel13.Text = "Com Qual 13"
        '
        'ComQualCheckBox05
        '
        Me.ComQualCheckBox05.Location = New System.Drawing.Point(94, 103)
        Me.ComQualCheckBox05.Name = "ComQualCheckBox05"
        Me.ComQualCheckBox05.Size = New System.Drawing.Size(96, 22)
        Me.ComQualCheckBox05.TabIndex = 46
        Me.ComQualCheckBox05.Text = "Com Qual 5"
        Me.ComQualCheckBox05.UseVisualStyleBackColor = True
        '
        'ComQualCheckBox13
        '
        Me.ComQualCheckBox13.Location = New System.Drawing.Point(94, 303)
        Me.ComQualCheckBox13.Name = "ComQualCheckBox13"
        Me.ComQualCheckBox13.Size = New System.Drawing.Size(103, 22)
        Me.ComQualCheckBox13.TabIndex = 47
        Me.ComQualCheckBox13.Text = "Com Qual 13"
        Me.ComQualCheckBox13.UseVisualStyleBackColor = True
        '
        'ComQualDateTimePicker13
        '
        Me.ComQualDateTimePicker13.Location = New System.Drawing.Point(203, 303)
        Me.ComQualDateTimePicker13.Name = "ComQualDateTimePicker13"
        Me.ComQualDateTimePicker13.Size = New System.Drawing.Size(150, 20)
        Me.ComQualDateTimePicker13.TabIndex = 48
        Me.ComQualDateTimePicker13.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ComQualTextBox13
        '
        Me.ComQualTextBox13.Location = New System.Drawing.Point(359, 303)
        Me.ComQualTextBox13.Name = "ComQualTextBox13"
        Me.ComQualTextBox13.Size = New System.Drawing.Size(130, 20)
        Me.ComQualTextBox13.TabIndex = 49
        '
        'ComQualLabel14
        '
        Me.ComQualLabel14.Location = New System.Drawing.Point(3, 328)
        Me.ComQualLabel14.Name = "ComQualLabel14"
        Me.ComQualLabel14.Size = New System.Drawing.Size(85, 20)
        Me.ComQualLabel14.TabIndex = 50
        Me.ComQualLabel14.Text = "Com Qual 14"
        '
        'ComQualDateTimePicker05
        '
        Me.ComQualDateTimePicker05.Location = New System.Drawing.Point(203, 103)
        Me.ComQualDateTimePicker05.Name = "ComQualDateTimePicker05"
        Me.ComQualDateTimePicker05.Size = New System.Drawing.Size(150, 20)
        Me.ComQualDateTimePicker05.TabIndex = 51
        Me.ComQualDateTimePicker05.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ComQualCheckBox14
        '
        Me.ComQualCheckBox14.Location = New System.Drawing.Point(94, 328)
        Me.ComQualCheckBox14.Name = "ComQualCheckBox14"
        Me.ComQualCheckBox14.Size = New System.Drawing.Size(103, 22)
        Me.ComQualCheckBox14.TabIndex = 52
        Me.ComQualCheckBox14.Text = "Com Qual 14"
        Me.ComQualCheckBox14.UseVisualStyleBackColor = True
        '
        'ComQualDateTimePicker14
        '
        Me.ComQualDateTimePicker14.Location = New System.Drawing.Point(203, 328)
        Me.ComQualDateTimePicker14.Name = "ComQualDateTimePicker14"
        Me.ComQualDateTimePicker14.Size = New System.Drawing.Size(150, 20)
        Me.ComQualDateTimePicker14.TabIndex = 53
        Me.ComQualDateTimePicker14.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ComQualTextBox14
        '
        Me.ComQualTextBox14.Location = New System.Drawing.Point(359, 328)
        Me.ComQualTextBox14.Name = "ComQualTextBox14"
        Me.ComQualTextBox14.Size = New System.Drawing.Size(130, 20)
        Me.ComQualTextBox14.TabIndex = 54
        '
        'ComQualLabel15
        '
        Me.ComQualLabel15.Location = New System.Drawing.Point(3, 353)
        Me.ComQualLabel15.Name = "ComQualLabel15"
        Me.ComQualLabel15.Size = New System.Drawing.Size(85, 20)
        Me.ComQualLabel15.TabIndex = 55
        Me.ComQualLabel15.Text = "Com Qual 15"
        '
        'ComQualTextBox05
        '
        Me.ComQualTextBox05.Location = New System.Drawing.Point(359, 103)
        Me.ComQualTextBox05.Name = "ComQualTextBox05"
        Me.ComQualTextBox05.Size = New System.Drawing.Size(130, 20)
        Me.ComQualTextBox05.TabIndex = 56
        '
        'ComQualCheckBox15
        '
        Me.ComQualCheckBox15.Location = New System.Drawing.Point(94, 353)
        Me.ComQualCheckBox15.Name = "ComQualCheckBox15"
        Me.ComQualCheckBox15.Size = New System.Drawing.Size(103, 22)
        Me.ComQualCheckBox15.TabIndex = 57
        Me.ComQualCheckBox15.Text = "Com Qual 15"
        Me.ComQualCheckBox15.UseVisualStyleBackColor = True
        '
        'ComQualDateTimePicker15
        '
        Me.ComQualDateTimePicker15.Location = New System.Drawing.Point(203, 353)
        Me.ComQualDateTimePicker15.Name = "ComQualDateTimePicker15"
        Me.ComQualDateTimePicker15.Size = New System.Drawing.Size(150, 20)
        Me.ComQualDateTimePicker15.TabIndex = 58
        Me.ComQualDateTimePicker15.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ComQualTextBox15
        '
        Me.ComQualTextBox15.Location = New System.Drawing.Point(359, 353)
        Me.ComQualTextBox15.Name = "ComQualTextBox15"
        Me.ComQualTextBox15.Size = New System.Drawing.Size(130, 20)
        Me.ComQualTextBox15.TabIndex = 59
        '
        'CavTrainingPanel
        '
        Me.CavTrainingPanel.Controls.Add(Me.CavQualLabel01)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualCheckBox01)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualLabel02)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualDateTimePicker01)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualLabel03)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualTextBox01)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualLabel04)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualCheckBox02)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualLabel05)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualDateTimePicker02)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualLabel06)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualTextBox02)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualCheckBox06)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualDateTimePicker06)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualTextBox06)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualLabel07)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualCheckBox03)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualCheckBox07)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualDateTimePicker07)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualTextBox07)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualLabel08)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualDateTimePicker03)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualCheckBox08)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualDateTimePicker08)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualTextBox08)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualLabel09)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualTextBox03)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualCheckBox09)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualDateTimePicker09)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualTextBox09)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualLabel10)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualCheckBox04)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualCheckBox10)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualDateTimePicker10)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualTextBox10)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualLabel11)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualDateTimePicker04)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualCheckBox11)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualDateTimePicker11)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualTextBox11)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualLabel12)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualTextBox04)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualCheckBox12)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualDateTimePicker12)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualTextBox12)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualLabel13)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualCheckBox05)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualCheckBox13)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualDateTimePicker13)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualTextBox13)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualLabel14)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualDateTimePicker05)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualCheckBox14)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualDateTimePicker14)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualTextBox14)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualLabel15)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualTextBox05)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualCheckBox15)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualDateTimePicker15)
        Me.CavTrainingPanel.Controls.Add(Me.CavQualTextBox15)
        Me.CavTrainingPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CavTrainingPanel.Location = New System.Drawing.Point(10, 30)
        Me.CavTrainingPanel.Name = "CavTrainingPanel"
        Me.CavTrainingPanel.Size = New System.Drawing.Size(742, 380)
        Me.CavTrainingPanel.TabIndex = 7
        Me.CavTrainingPanel.Visible = False
        '
        'CavQualLabel01
        '
        Me.CavQualLabel01.Location = New System.Drawing.Point(3, 3)
        Me.CavQualLabel01.Name = "CavQualLabel01"
        Me.CavQualLabel01.Size = New System.Drawing.Size(78, 20)
        Me.CavQualLabel01.TabIndex = 0
        Me.CavQualLabel01.Text = "Cav Qual 1"
        '
        'CavQualCheckBox01
        '
        Me.CavQualCheckBox01.Location = New System.Drawing.Point(94, 3)
        Me.CavQualCheckBox01.Name = "CavQualCheckBox01"
        Me.CavQualCheckBox01.Size = New System.Drawing.Size(96, 22)
        Me.CavQualCheckBox01.TabIndex = 1
        Me.CavQualCheckBox01.Text = "Cav Qual 1"
        Me.CavQualCheckBox01.UseVisualStyleBackColor = True
        '
        'CavQualLabel02
        '
        Me.CavQualLabel02.Location = New System.Drawing.Point(3, 28)
        Me.CavQualLabel02.Name = "CavQualLabel02"
        Me.CavQualLabel02.Size = New System.Drawing.Size(78, 20)
        Me.CavQualLabel02.TabIndex = 2
        Me.CavQualLabel02.Text = "Cav Qual 2"
        '
        'CavQualDateTimePicker01
        '
        Me.CavQualDateTimePicker01.Location = New System.Drawing.Point(203, 3)
        Me.CavQualDateTimePicker01.Name = "CavQualDateTimePicker01"
        Me.CavQualDateTimePicker01.Size = New System.Drawing.Size(150, 20)
        Me.CavQualDateTimePicker01.TabIndex = 3
        Me.CavQualDateTimePicker01.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'CavQualLabel03
        '
        Me.CavQualLabel03.Location = New System.Drawing.Point(3, 53)
        Me.CavQualLabel03.Name = "CavQualLabel03"
        Me.CavQualLabel03.Size = New System.Drawing.Size(78, 20)
        Me.CavQualLabel03.TabIndex = 4
        Me.CavQualLabel03.Text = "Cav Qual 3"
        '
        'CavQualTextBox01
        '
        Me.CavQualTextBox01.Location = New System.Drawing.Point(359, 3)
        Me.CavQualTextBox01.Name = "CavQualTextBox01"
        Me.CavQualTextBox01.Size = New System.Drawing.Size(130, 20)
        Me.CavQualTextBox01.TabIndex = 5
        '
        'CavQualLabel04
        '
        Me.CavQualLabel04.Location = New System.Drawing.Point(3, 78)
        Me.CavQualLabel04.Name = "CavQualLabel04"
        Me.CavQualLabel04.Size = New System.Drawing.Size(78, 20)
        Me.CavQualLabel04.TabIndex = 6
        Me.CavQualLabel04.Text = "Cav Qual 4"
        '
        'CavQualCheckBox02
        '
        Me.CavQualCheckBox02.Location = New System.Drawing.Point(94, 28)
        Me.CavQualCheckBox02.Name = "CavQualCheckBox02"
        Me.CavQualCheckBox02.Size = New System.Drawing.Size(96, 22)
        Me.CavQualCheckBox02.TabIndex = 7
        Me.CavQualCheckBox02.Text = "Cav Qual 2"
        Me.CavQualCheckBox02.UseVisualStyleBackColor = True
        '
        'CavQualLabel05
        '
        Me.CavQualLabel05.Location = New System.Drawing.Point(3, 103)
        Me.CavQualLabel05.Name = "CavQualLabel05"
        Me.CavQualLabel05.Size = New System.Drawing.Size(78, 20)
        Me.CavQualLabel05.TabIndex = 8
        Me.CavQualLabel05.Text = "Cav Qual 5"
        '
        'CavQualDateTimePicker02
        '
        Me.CavQualDateTimePicker02.Location = New System.Drawing.Point(203, 28)
        Me.CavQualDateTimePicker02.Name = "CavQualDateTimePicker02"
        Me.CavQualDateTimePicker02.Size = New System.Drawing.Size(150, 20)
        Me.CavQualDateTimePicker02.TabIndex = 9
        Me.CavQualDateTimePicker02.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'CavQualLabel06
        '
        Me.CavQualLabel06.Location = New System.Drawing.Point(3, 128)
        Me.CavQualLabel06.Name = "CavQualLabel06"
        Me.CavQualLabel06.Size = New System.Drawing.Size(78, 20)
        Me.CavQualLabel06.TabIndex = 10
        Me.CavQualLabel06.Text = "Cav Qual 6"
        '
        'CavQualTextBox02
        '
        Me.CavQualTextBox02.Location = New System.Drawing.Point(359, 28)
        Me.CavQualTextBox02.Name = "CavQualTextBox02"
        Me.CavQualTextBox02.Size = New System.Drawing.Size(130, 20)
        Me.CavQualTextBox02.TabIndex = 11
        '
        'CavQualCheckBox06
        '
        Me.CavQualCheckBox06.Location = New System.Drawing.Point(94, 128)
        Me.CavQualCheckBox06.Name = "CavQualCheckBox06"
        Me.CavQualCheckBox06.Size = New System.Drawing.Size(96, 22)
        Me.CavQualCheckBox06.TabIndex = 12
        Me.CavQualCheckBox06.Text = "Cav Qual 6"
        Me.CavQualCheckBox06.UseVisualStyleBackColor = True
        '
        'CavQualDateTimePicker06
        '
        Me.CavQualDateTimePicker06.Location = New System.Drawing.Point(203, 128)
        Me.CavQualDateTimePicker06.Name = "CavQualDateTimePicker06"
        Me.CavQualDateTimePicker06.Size = New System.Drawing.Size(150, 20)
        Me.CavQualDateTimePicker06.TabIndex = 13
        Me.CavQualDateTimePicker06.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'CavQualTextBox06
        '
        Me.CavQualTextBox06.Location = New System.Drawing.Point(359, 128)
        Me.CavQualTextBox06.Name = "CavQualTextBox06"
        Me.CavQualTextBox06.Size = New System.Drawing.Size(130, 20)
        Me.CavQualTextBox06.TabIndex = 14
        '
        'CavQualLabel07
        '
        Me.CavQualLabel07.Location = New System.Drawing.Point(3, 153)
        Me.CavQualLabel07.Name = "CavQualLabel07"
        Me.CavQualLabel07.Size = New System.Drawing.Size(78, 20)
        Me.CavQualLabel07.TabIndex = 15
        Me.CavQualLabel07.Text = "Cav Qual 7"
        '
        'CavQualCheckBox03
        '
        Me.CavQualCheckBox03.Location = New System.Drawing.Point(94, 53)
        Me.CavQualCheckBox03.Name = "CavQualCheckBox03"
        Me.CavQualCheckBox03.Size = New System.Drawing.Size(96, 22)
        Me.CavQualCheckBox03.TabIndex = 16
        Me.CavQualCheckBox03.Text = "Cav Qual 3"
        Me.CavQualCheckBox03.UseVisualStyleBackColor = True
        '
        'CavQualCheckBox07
        '
        Me.CavQualCheckBox07.Location = New System.Drawing.Point(94, 153)
        Me.CavQualCheckBox07.Name = "CavQualCheckBox07"
        Me.CavQualCheckBox07.Size = New System.Drawing.Size(96, 22)
        Me.CavQualCheckBox07.TabIndex = 17
        Me.CavQualCheckBox07.Text = "Cav Qual 7"
        Me.CavQualCheckBox07.UseVisualStyleBackColor = True
        '
        'CavQualDateTimePicker07
        '
        Me.CavQualDateTimePicker07.Location = New System.Drawing.Point(203, 153)
        Me.CavQualDateTimePicker07.Name = "CavQualDateTimePicker07"
        Me.CavQualDateTimePicker07.Size = New System.Drawing.Size(150, 20)
        Me.CavQualDateTimePicker07.TabIndex = 18
        Me.CavQualDateTimePicker07.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'CavQualTextBox07
        '
        Me.CavQualTextBox07.Location = New System.Drawing.Point(359, 153)
        Me.CavQualTextBox07.Name = "CavQualTextBox07"
        Me.CavQualTextBox07.Size = New System.Drawing.Size(130, 20)
        Me.CavQualTextBox07.TabIndex = 19
        '
        'CavQualLabel08
        '
        Me.CavQualLabel08.Location = New System.Drawing.Point(3, 178)
        Me.CavQualLabel08.Name = "CavQualLabel08"
        Me.CavQualLabel08.Size = New System.Drawing.Size(78, 20)
        Me.CavQualLabel08.TabIndex = 20
        Me.CavQualLabel08.Text = "Cav Qual 8"
        '
        'CavQualDateTimePicker03
        '
        Me.CavQualDateTimePicker03.Location = New System.Drawing.Point(203, 53)
        Me.CavQualDateTimePicker03.Name = "CavQualDateTimePicker03"
        Me.CavQualDateTimePicker03.Size = New System.Drawing.Size(150, 20)
        Me.CavQualDateTimePicker03.TabIndex = 21
        Me.CavQualDateTimePicker03.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'CavQualCheckBox08
        '
        Me.CavQualCheckBox08.Location = New System.Drawing.Point(94, 178)
        Me.CavQualCheckBox08.Name = "CavQualCheckBox08"
        Me.CavQualCheckBox08.Size = New System.Drawing.Size(96, 22)
        Me.CavQualCheckBox08.TabIndex = 22
        Me.CavQualCheckBox08.Text = "Cav Qual 8"
        Me.CavQualCheckBox08.UseVisualStyleBackColor = True
        '
        'CavQualDateTimePicker08
        '
        Me.CavQualDateTimePicker08.Location = New System.Drawing.Point(203, 178)
        Me.CavQualDateTimePicker08.Name = "CavQualDateTimePicker08"
        Me.CavQualDateTimePicker08.Size = New System.Drawing.Size(150, 20)
        Me.CavQualDateTimePicker08.TabIndex = 23
        Me.CavQualDateTimePicker08.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'CavQualTextBox08
        '
        Me.CavQualTextBox08.Location = New System.Drawing.Point(359, 178)
        Me.CavQualTextBox08.Name = "CavQualTextBox08"
        Me.CavQualTextBox08.Size = New System.Drawing.Size(130, 20)
        Me.CavQualTextBox08.TabIndex = 24
        '
        'CavQualLabel09
        '
        Me.CavQualLabel09.Location = New System.Drawing.Point(3, 203)
        Me.CavQualLabel09.Name = "CavQualLabel09"
        Me.CavQualLabel09.Size = New System.Drawing.Size(78, 20)
        Me.CavQualLabel09.TabIndex = 25
        Me.CavQualLabel09.Text = "Cav Qual 9"
        '
        'CavQualTextBox03
        '
        Me.CavQualTextBox03.Location = New System.Drawing.Point(359, 53)
        Me.CavQualTextBox03.Name = "CavQualTextBox03"
        Me.CavQualTextBox03.Size = New System.Drawing.Size(130, 20)
        Me.CavQualTextBox03.TabIndex = 26
        '
        'CavQualCheckBox09
        '
        Me.CavQualCheckBox09.Location = New System.Drawing.Point(94, 203)
        Me.CavQualCheckBox09.Name = "CavQualCheckBox09"
        Me.CavQualCheckBox09.Size = New System.Drawing.Size(96, 22)
        Me.CavQualCheckBox09.TabIndex = 27
        Me.CavQualCheckBox09.Text = "Cav Qual 9"
        Me.CavQualCheckBox09.UseVisualStyleBackColor = True
        '
        'CavQualDateTimePicker09
        '
        Me.CavQualDateTimePicker09.Location = New System.Drawing.Point(203, 203)
        Me.CavQualDateTimePicker09.Name = "CavQualDateTimePicker09"
        Me.CavQualDateTimePicker09.Size = New System.Drawing.Size(150, 20)
        Me.CavQualDateTimePicker09.TabIndex = 28
        Me.CavQualDateTimePicker09.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'CavQualTextBox09
        '
        Me.CavQualTextBox09.Location = New System.Drawing.Point(359, 203)
        Me.CavQualTextBox09.Name = "CavQualTextBox09"
        Me.CavQualTextBox09.Size = New System.Drawing.Size(130, 20)
        Me.CavQualTextBox09.TabIndex = 29
        '
        'CavQualLabel10
        '
        Me.CavQualLabel10.Location = New System.Drawing.Point(3, 228)
        Me.CavQualLabel10.Name = "CavQualLabel10"
        Me.CavQualLabel10.Size = New System.Drawing.Size(85, 20)
        Me.CavQualLabel10.TabIndex = 30
        Me.CavQualLabel10.Text = "Cav Qual 10"
        '
        'CavQualCheckBox04
        '
        Me.CavQualCheckBox04.Location = New System.Drawing.Point(94, 78)
        Me.CavQualCheckBox04.Name = "CavQualCheckBox04"
        Me.CavQualCheckBox04.Size = New System.Drawing.Size(96, 22)
        Me.CavQualCheckBox04.TabIndex = 31
        Me.CavQualCheckBox04.Text = "Cav Qual 4"
        Me.CavQualCheckBox04.UseVisualStyleBackColor = True
        '
        'CavQualCheckBox10
        '
        Me.CavQualCheckBox10.Location = New System.Drawing.Point(94, 228)
        Me.CavQualCheckBox10.Name = "CavQualCheckBox10"
        Me.CavQualCheckBox10.Size = New System.Drawing.Size(103, 22)
        Me.CavQualCheckBox10.TabIndex = 32
        Me.CavQualCheckBox10.Text = "Cav Qual 10"
        Me.CavQualCheckBox10.UseVisualStyleBackColor = True
        '
        'CavQualDateTimePicker10
        '
        Me.CavQualDateTimePicker10.Location = New System.Drawing.Point(203, 228)
        Me.CavQualDateTimePicker10.Name = "CavQualDateTimePicker10"
        Me.CavQualDateTimePicker10.Size = New System.Drawing.Size(150, 20)
        Me.CavQualDateTimePicker10.TabIndex = 33
        Me.CavQualDateTimePicker10.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'CavQualTextBox10
        '
        Me.CavQualTextBox10.Location = New System.Drawing.Point(359, 228)
        Me.CavQualTextBox10.Name = "CavQualTextBox10"
        Me.CavQualTextBox10.Size = New System.Drawing.Size(130, 20)
        Me.CavQualTextBox10.TabIndex = 34
        '
        'CavQualLabel11
        '
        Me.CavQualLabel11.Location = New System.Drawing.Point(3, 253)
        Me.CavQualLabel11.Name = "CavQualLabel11"
        Me.CavQualLabel11.Size = New System.Drawing.Size(85, 20)
        Me.CavQualLabel11.TabIndex = 35
        Me.CavQualLabel11.Text = "Cav Qual 11"
        '
        'CavQualDateTimePicker04
        '
        Me.CavQualDateTimePicker04.Location = New System.Drawing.Point(203, 78)
        Me.CavQualDateTimePicker04.Name = "CavQualDateTimePicker04"
        Me.CavQualDateTimePicker04.Size = New System.Drawing.Size(150, 20)
        Me.CavQualDateTimePicker04.TabIndex = 36
        Me.CavQualDateTimePicker04.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'CavQualCheckBox11
        '
        Me.CavQualCheckBox11.Location = New System.Drawing.Point(94, 253)
        Me.CavQualCheckBox11.Name = "CavQualCheckBox11"
        Me.CavQualCheckBox11.Size = New System.Drawing.Size(103, 22)
        Me.CavQualCheckBox11.TabIndex = 37
        Me.CavQualCheckBox11.Text = "Cav Qual 11"
        Me.CavQualCheckBox11.UseVisualStyleBackColor = True
        '
        'CavQualDateTimePicker11
        '
        Me.CavQualDateTimePicker11.Location = New System.Drawing.Point(203, 253)
        Me.CavQualDateTimePicker11.Name = "CavQualDateTimePicker11"
        Me.CavQualDateTimePicker11.Size = New System.Drawing.Size(150, 20)
        Me.CavQualDateTimePicker11.TabIndex = 38
        Me.CavQualDateTimePicker11.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'CavQualTextBox11
        '
        Me.CavQualTextBox11.Location = New System.Drawing.Point(359, 253)
        Me.CavQualTextBox11.Name = "CavQualTextBox11"
        Me.CavQualTextBox11.Size = New System.Drawing.Size(130, 20)
        Me.CavQualTextBox11.TabIndex = 39
        '
        'CavQualLabel12
        '
        Me.CavQualLabel12.Location = New System.Drawing.Point(3, 278)
        Me.CavQualLabel12.Name = "CavQualLabel12"
        Me.CavQualLabel12.Size = New System.Drawing.Size(85, 20)
        Me.CavQualLabel12.TabIndex = 40
        Me.CavQualLabel12.Text = "Cav Qual 12"
        '
        'CavQualTextBox04
        '
        Me.CavQualTextBox04.Location = New System.Drawing.Point(359, 78)
        Me.CavQualTextBox04.Name = "CavQualTextBox04"
        Me.CavQualTextBox04.Size = New System.Drawing.Size(130, 20)
        Me.CavQualTextBox04.TabIndex = 41
        '
        'CavQualCheckBox12
        '
        Me.CavQualCheckBox12.Location = New System.Drawing.Point(94, 278)
        Me.CavQualCheckBox12.Name = "CavQualCheckBox12"
        Me.CavQualCheckBox12.Size = New System.Drawing.Size(103, 22)
        Me.CavQualCheckBox12.TabIndex = 42
        Me.CavQualCheckBox12.Text = "Cav Qual 12"
        Me.CavQualCheckBox12.UseVisualStyleBackColor = True
        '
        'CavQualDateTimePicker12
        '
        Me.CavQualDateTimePicker12.Location = New System.Drawing.Point(203, 278)
        Me.CavQualDateTimePicker12.Name = "CavQualDateTimePicker12"
        Me.CavQualDateTimePicker12.Size = New System.Drawing.Size(150, 20)
        Me.CavQualDateTimePicker12.TabIndex = 43
        Me.CavQualDateTimePicker12.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'CavQualTextBox12
        '
        Me.CavQualTextBox12.Location = New System.Drawing.Point(359, 278)
        Me.CavQualTextBox12.Name = "CavQualTextBox12"
        Me.CavQualTextBox12.Size = New System.Drawing.Size(130, 20)
        Me.CavQualTextBox12.TabIndex = 44
        '
        'CavQualLabel13
        '
        Me.CavQualLabel13.Location = New System.Drawing.Point(3, 303)
        Me.CavQualLabel13.Name = "CavQualLabel13"
        Me.CavQualLabel13.Size = New System.Drawing.Size(85, 20)
        Me.CavQualLabel13.TabIndex = 45
        Me.CavQualLabel13.Text = "Cav Qual 13"
        '
        'CavQualCheckBox05
        '
        Me.CavQualCheckBox05.Location = New System.Drawing.Point(94, 103)
        Me.CavQualCheckBox05.Name = "CavQualCheckBox05"
        Me.CavQualCheckBox05.Size = New System.Drawing.Size(96, 22)
        Me.CavQualCheckBox05.TabIndex = 46
        Me.CavQualCheckBox05.Text = "Cav Qual 5"
        Me.CavQualCheckBox05.UseVisualStyleBackColor = True
        '
        'CavQualCheckBox13
        '
        Me.CavQualCheckBox13.Location = New System.Drawing.Point(94, 303)
        Me.CavQualCheckBox13.Name = "CavQualCheckBox13"
        Me.CavQualCheckBox13.Size = New System.Drawing.Size(103, 22)
        Me.CavQualCheckBox13.TabIndex = 47
        Me.CavQualCheckBox13.Text = "Cav Qual 13"
        Me.CavQualCheckBox13.UseVisualStyleBackColor = True
        '
        'CavQualDateTimePicker13
        '
        Me.CavQualDateTimePicker13.Location = New System.Drawing.Point(203, 303)
        Me.CavQualDateTimePicker13.Name = "CavQualDateTimePicker13"
        Me.CavQualDateTimePicker13.Size = New System.Drawing.Size(150, 20)
        Me.CavQualDateTimePicker13.TabIndex = 48
        Me.CavQualDateTimePicker13.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'CavQualTextBox13
        '
        Me.CavQualTextBox13.Location = New System.Drawing.Point(359, 303)
        Me.CavQualTextBox13.Name = "CavQualTextBox13"
        Me.CavQualTextBox13.Size = New System.Drawing.Size(130, 20)
        Me.CavQualTextBox13.TabIndex = 49
        '
        'CavQualLabel14
        '
        Me.CavQualLabel14.Location = New System.Drawing.Point(3, 328)
        Me.CavQualLabel14.Name = "CavQualLabel14"
        Me.CavQualLabel14.Size = New System.Drawing.Size(85, 20)
        Me.CavQualLabel14.TabIndex = 50
        Me.CavQualLabel14.Text = "Cav Qual 14"
        '
        'CavQualDateTimePicker05
        '
        Me.CavQualDateTimePicker05.Location = New System.Drawing.Point(203, 103)
        Me.CavQualDateTimePicker05.Name = "CavQualDateTimePicker05"
        Me.CavQualDateTimePicker05.Size = New System.Drawing.Size(150, 20)
        Me.CavQualDateTimePicker05.TabIndex = 51
        Me.CavQualDateTimePicker05.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'CavQualCheckBox14
        '
        Me.CavQualCheckBox14.Location = New System.Drawing.Point(94, 328)
        Me.CavQualCheckBox14.Name = "CavQualCheckBox14"
        Me.CavQualCheckBox14.Size = New System.Drawing.Size(103, 22)
        Me.CavQualCheckBox14.TabIndex = 52
        Me.CavQualCheckBox14.Text = "Cav Qual 14"
        Me.CavQualCheckBox14.UseVisualStyleBackColor = True
        '
        'CavQualDateTimePicker14
        '
        Me.CavQualDateTimePicker14.Location = New System.Drawing.Point(203, 328)
        Me.CavQualDateTimePicker14.Name = "CavQualDateTimePicker14"
        Me.CavQualDateTimePicker14.Size = New System.Drawing.Size(150, 20)
        Me.CavQualDateTimePicker14.TabIndex = 53
        Me.CavQualDateTimePicker14.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'CavQualTextBox14
        '
        Me.CavQualTextBox14.Location = New System.Drawing.Point(359, 328)
        Me.CavQualTextBox14.Name = "CavQualTextBox14"
        Me.CavQualTextBox14.Size = New System.Drawing.Size(130, 20)
        Me.CavQualTextBox14.TabIndex = 54
        '
        'CavQualLabel15
        '
        Me.CavQualLabel15.Location = New System.Drawing.Point(3, 353)
        Me.CavQualLabel15.Name = "CavQualLabel15"
        Me.CavQualLabel15.Size = New System.Drawing.Size(85, 20)
        Me.CavQualLabel15.TabIndex = 55
        Me.CavQualLabel15.Text = "Cav Qual 15"
        '
        'CavQualTextBox05
        '
        Me.CavQualTextBox05.Location = New System.Drawing.Point(359, 103)
        Me.CavQualTextBox05.Name = "CavQualTextBox05"
        Me.CavQualTextBox05.Size = New System.Drawing.Size(130, 20)
        Me.CavQualTextBox05.TabIndex = 56
        '
        'CavQualCheckBox15
        '
        Me.CavQualCheckBox15.Location = New System.Drawing.Point(94, 353)
        Me.CavQualCheckBox15.Name = "CavQualCheckBox15"
        Me.CavQualCheckBox15.Size = New System.Drawing.Size(103, 22)
        Me.CavQualCheckBox15.TabIndex = 57
        Me.CavQualCheckBox15.Text = "Cav Qual 15"
        Me.CavQualCheckBox15.UseVisualStyleBackColor = True
        '
        'CavQualDateTimePicker15
        '
        Me.CavQualDateTimePicker15.Location = New System.Drawing.Point(203, 353)
        Me.CavQualDateTimePicker15.Name = "CavQualDateTimePicker15"
        Me.CavQualDateTimePicker15.Size = New System.Drawing.Size(150, 20)
        Me.CavQualDateTimePicker15.TabIndex = 58
        Me.CavQualDateTimePicker15.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'CavQualTextBox15
        '
        Me.CavQualTextBox15.Location = New System.Drawing.Point(359, 353)
        Me.CavQualTextBox15.Name = "CavQualTextBox15"
        Me.CavQualTextBox15.Size = New System.Drawing.Size(130, 20)
        Me.CavQualTextBox15.TabIndex = 59
        '
        'TecTrainingPanel
        '
        Me.TecTrainingPanel.Controls.Add(Me.TecQualLabel01)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualCheckBox01)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualLabel02)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualDateTimePicker01)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualLabel03)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualTextBox01)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualLabel04)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualCheckBox02)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualLabel05)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualDateTimePicker02)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualLabel06)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualTextBox02)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualCheckBox06)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualDateTimePicker06)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualTextBox06)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualLabel07)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualCheckBox03)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualCheckBox07)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualDateTimePicker07)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualTextBox07)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualLabel08)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualDateTimePicker03)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualCheckBox08)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualDateTimePicker08)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualTextBox08)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualLabel09)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualTextBox03)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualCheckBox09)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualDateTimePicker09)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualTextBox09)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualLabel10)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualCheckBox04)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualCheckBox10)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualDateTimePicker10)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualTextBox10)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualLabel11)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualDateTimePicker04)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualCheckBox11)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualDateTimePicker11)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualTextBox11)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualLabel12)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualTextBox04)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualCheckBox12)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualDateTimePicker12)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualTextBox12)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualLabel13)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualCheckBox05)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualCheckBox13)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualDateTimePicker13)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualTextBox13)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualLabel14)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualDateTimePicker05)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualCheckBox14)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualDateTimePicker14)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualTextBox14)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualLabel15)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualTextBox05)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualCheckBox15)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualDateTimePicker15)
        Me.TecTrainingPanel.Controls.Add(Me.TecQualTextBox15)
        Me.TecTrainingPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TecTrainingPanel.Location = New System.Drawing.Point(10, 30)
        Me.TecTrainingPanel.Name = "TecTrainingPanel"
        Me.TecTrainingPanel.Size = New System.Drawing.Size(742, 380)
        Me.TecTrainingPanel.TabIndex = 8
        Me.TecTrainingPanel.Visible = False
        '
        'TecQualLabel01
        '
        Me.TecQualLabel01.Location = New System.Drawing.Point(3, 3)
        Me.TecQualLabel01.Name = "TecQualLabel01"
        Me.TecQualLabel01.Size = New System.Drawing.Size(78, 20)
        Me.TecQualLabel01.TabIndex = 0
        Me.TecQualLabel01.Text = "Tec Qual 1"
        '
        'TecQualCheckBox01
        '
        Me.TecQualCheckBox01.Location = New System.Drawing.Point(94, 3)
        Me.TecQualCheckBox01.Name = "TecQualCheckBox01"
        Me.TecQualCheckBox01.Size = New System.Drawing.Size(96, 22)
        Me.TecQualCheckBox01.TabIndex = 1
        Me.TecQualCheckBox01.Text = "Tec Qual 1"
        Me.TecQualCheckBox01.UseVisualStyleBackColor = True
        '
        'TecQualLabel02
        '
        Me.TecQualLabel02.Location = New System.Drawing.Point(3, 28)
        Me.TecQualLabel02.Name = "TecQualLabel02"
        Me.TecQualLabel02.Size = New System.Drawing.Size(78, 20)
        Me.TecQualLabel02.TabIndex = 2
        Me.TecQualLabel02.Text = "Tec Qual 2"
        '
        'TecQualDateTimePicker01
        '
        Me.TecQualDateTimePicker01.Location = New System.Drawing.Point(203, 3)
        Me.TecQualDateTimePicker01.Name = "TecQualDateTimePicker01"
        Me.TecQualDateTimePicker01.Size = New System.Drawing.Size(150, 20)
        Me.TecQualDateTimePicker01.TabIndex = 3
        Me.TecQualDateTimePicker01.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'TecQualLabel03
        '
        Me.TecQualLabel03.Location = New System.Drawing.Point(3, 53)
        Me.TecQualLabel03.Name = "TecQualLabel03"
        Me.TecQualLabel03.Size = New System.Drawing.Size(78, 20)
        Me.TecQualLabel03.TabIndex = 4
        Me.TecQualLabel03.Text = "Tec Qual 3"
        '
        'TecQualTextBox01
        '
        Me.TecQualTextBox01.Location = New System.Drawing.Point(359, 3)
        Me.TecQualTextBox01.Name = "TecQualTextBox01"
        Me.TecQualTextBox01.Size = New System.Drawing.Size(130, 20)
        Me.TecQualTextBox01.TabIndex = 5
        '
        'TecQualLabel04
        '
        Me.TecQualLabel04.Location = New System.Drawing.Point(3, 78)
        Me.TecQualLabel04.Name = "TecQualLabel04"
        Me.TecQualLabel04.Size = New System.Drawing.Size(78, 20)
        Me.TecQualLabel04.TabIndex = 6
        Me.TecQualLabel04.Text = "Tec Qual 4"
        '
        'TecQualCheckBox02
        '
        Me.TecQualCheckBox02.Location = New System.Drawing.Point(94, 28)
        Me.TecQualCheckBox02.Name = "TecQualCheckBox02"
        Me.TecQualCheckBox02.Size = New System.Drawing.Size(96, 22)
        Me.TecQualCheckBox02.TabIndex = 7
        Me.TecQualCheckBox02.Text = "Tec Qual 2"
        Me.TecQualCheckBox02.UseVisualStyleBackColor = True
        '
        'TecQualLabel05
        '
        Me.TecQualLabel05.Location = New System.Drawing.Point(3, 103)
        Me.TecQualLabel05.Name = "TecQualLabel05"
        Me.TecQualLabel05.Size = New System.Drawing.Size(78, 20)
        Me.TecQualLabel05.TabIndex = 8
        Me.TecQualLabel05.Text = "Tec Qual 5"
        '
        'TecQualDateTimePicker02
        '
        Me.TecQualDateTimePicker02.Location = New System.Drawing.Point(203, 28)
        Me.TecQualDateTimePicker02.Name = "TecQualDateTimePicker02"
        Me.TecQualDateTimePicker02.Size = New System.Drawing.Size(150, 20)
        Me.TecQualDateTimePicker02.TabIndex = 9
        Me.TecQualDateTimePicker02.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'TecQualLabel06
        '
        Me.TecQualLabel06.Location = New System.Drawing.Point(3, 128)
        Me.TecQualLabel06.Name = "TecQualLabel06"
        Me.TecQualLabel06.Size = New System.Drawing.Size(78, 20)
        Me.TecQualLabel06.TabIndex = 10
        Me.TecQualLabel06.Text = "Tec Qual 6"
        '
        'TecQualTextBox02
        '
        Me.TecQualTextBox02.Location = New System.Drawing.Point(359, 28)
        Me.TecQualTextBox02.Name = "TecQualTextBox02"
        Me.TecQualTextBox02.Size = New System.Drawing.Size(130, 20)
        Me.TecQualTextBox02.TabIndex = 11
        '
        'TecQualCheckBox06
        '
        Me.TecQualCheckBox06.Location = New System.Drawing.Point(94, 128)
        Me.TecQualCheckBox06.Name = "TecQualCheckBox06"
        Me.TecQualCheckBox06.Size = New System.Drawing.Size(96, 22)
        Me.TecQualCheckBox06.TabIndex = 12
        Me.TecQualCheckBox06.Text = "Tec Qual 6"
        Me.TecQualCheckBox06.UseVisualStyleBackColor = True
        '
        'TecQualDateTimePicker06
        '
        Me.TecQualDateTimePicker06.Location = New System.Drawing.Point(203, 128)
        Me.TecQualDateTimePicker06.Name = "TecQualDateTimePicker06"
        Me.TecQualDateTimePicker06.Size = New System.Drawing.Size(150, 20)
        Me.TecQualDateTimePicker06.TabIndex = 13
        Me.TecQualDateTimePicker06.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'TecQualTextBox06
        '
        Me.TecQualTextBox06.Location = New System.Drawing.Point(359, 128)
        Me.TecQualTextBox06.Name = "TecQualTextBox06"
        Me.TecQualTextBox06.Size = New System.Drawing.Size(130, 20)
        Me.TecQualTextBox06.TabIndex = 14
        '
        'TecQualLabel07
        '
        Me.TecQualLabel07.Location = New System.Drawing.Point(3, 153)
        Me.TecQualLabel07.Name = "TecQualLabel07"
        Me.TecQualLabel07.Size = New System.Drawing.Size(78, 20)
        Me.TecQualLabel07.TabIndex = 15
        Me.TecQualLabel07.Text = "Tec Qual 7"
        '
        'TecQualCheckBox03
        '
        Me.TecQualCheckBox03.Location = New System.Drawing.Point(94, 53)
        Me.TecQualCheckBox03.Name = "TecQualCheckBox03"
        Me.TecQualCheckBox03.Size = New System.Drawing.Size(96, 22)
        Me.TecQualCheckBox03.TabIndex = 16
        Me.TecQualCheckBox03.Text = "Tec Qual 3"
        Me.TecQualCheckBox03.UseVisualStyleBackColor = True
        '
        'TecQualCheckBox07
        '
        Me.TecQualCheckBox07.Location = New System.Drawing.Point(94, 153)
        Me.TecQualCheckBox07.Name = "TecQualCheckBox07"
        Me.TecQualCheckBox07.Size = New System.Drawing.Size(96, 22)
        Me.TecQualCheckBox07.TabIndex = 17
        Me.TecQualCheckBox07.Text = "Tec Qual 7"
        Me.TecQualCheckBox07.UseVisualStyleBackColor = True
        '
        'TecQualDateTimePicker07
        '
        Me.TecQualDateTimePicker07.Location = New System.Drawing.Point(203, 153)
        Me.TecQualDateTimePicker07.Name = "TecQualDateTimePicker07"
        Me.TecQualDateTimePicker07.Size = New System.Drawing.Size(150, 20)
        Me.TecQualDateTimePicker07.TabIndex = 18
        Me.TecQualDateTimePicker07.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'TecQualTextBox07
        '
        Me.TecQualTextBox07.Location = New System.Drawing.Point(359, 153)
        Me.TecQualTextBox07.Name = "TecQualTextBox07"
        Me.TecQualTextBox07.Size = New System.Drawing.Size(130, 20)
        Me.TecQualTextBox07.TabIndex = 19
        '
        'TecQualLabel08
        '
        Me.TecQualLabel08.Location = New System.Drawing.Point(3, 178)
        Me.TecQualLabel08.Name = "TecQualLabel08"
        Me.TecQualLabel08.Size = New System.Drawing.Size(78, 20)
        Me.TecQualLabel08.TabIndex = 20
        Me.TecQualLabel08.Text = "Tec Qual 8"
        '
        'TecQualDateTimePicker03
        '
        Me.TecQualDateTimePicker03.Location = New System.Drawing.Point(203, 53)
        Me.TecQualDateTimePicker03.Name = "TecQualDateTimePicker03"
        Me.TecQualDateTimePicker03.Size = New System.Drawing.Size(150, 20)
        Me.TecQualDateTimePicker03.TabIndex = 21
        Me.TecQualDateTimePicker03.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'TecQualCheckBox08
        '
        Me.TecQualCheckBox08.Location = New System.Drawing.Point(94, 178)
        Me.TecQualCheckBox08.Name = "TecQualCheckBox08"
        Me.TecQualCheckBox08.Size = New System.Drawing.Size(96, 22)
        Me.TecQualCheckBox08.TabIndex = 22
        Me.TecQualCheckBox08.Text = "Tec Qual 8"
        Me.TecQualCheckBox08.UseVisualStyleBackColor = True
        '
        'TecQualDateTimePicker08
        '
        Me.TecQualDateTimePicker08.Location = New System.Drawing.Point(203, 178)
        Me.TecQualDateTimePicker08.Name = "TecQualDateTimePicker08"
        Me.TecQualDateTimePicker08.Size = New System.Drawing.Size(150, 20)
        Me.TecQualDateTimePicker08.TabIndex = 23
        Me.TecQualDateTimePicker08.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'TecQualTextBox08
        '
        Me.TecQualTextBox08.Location = New System.Drawing.Point(359, 178)
        Me.TecQualTextBox08.Name = "TecQualTextBox08"
        Me.TecQualTextBox08.Size = New System.Drawing.Size(130, 20)
        Me.TecQualTextBox08.TabIndex = 24
        '
        'TecQualLabel09
        '
        Me.TecQualLabel09.Location = New System.Drawing.Point(3, 203)
        Me.TecQualLabel09.Name = "TecQualLabel09"
        Me.TecQualLabel09.Size = New System.Drawing.Size(78, 20)
        Me.TecQualLabel09.TabIndex = 25
        Me.TecQualLabel09.Text = "Tec Qual 9"
        '
        'TecQualTextBox03
        '
        Me.TecQualTextBox03.Location = New System.Drawing.Point(359, 53)
        Me.TecQualTextBox03.Name = "TecQualTextBox03"
        Me.TecQualTextBox03.Size = New System.Drawing.Size(130, 20)
        Me.TecQualTextBox03.TabIndex = 26
        '
        'TecQualCheckBox09
        '
        Me.TecQualCheckBox09.Location = New System.Drawing.Point(94, 203)
        Me.TecQualCheckBox09.Name = "TecQualCheckBox09"
        Me.TecQualCheckBox09.Size = New System.Drawing.Size(96, 22)
        Me.TecQualCheckBox09.TabIndex = 27
        Me.TecQualCheckBox09.Text = "Tec Qual 9"
        Me.TecQualCheckBox09.UseVisualStyleBackColor = True
        '
        'TecQualDateTimePicker09
        '
        Me.TecQualDateTimePicker09.Location = New System.Drawing.Point(203, 203)
        Me.TecQualDateTimePicker09.Name = "TecQualDateTimePicker09"
        Me.TecQualDateTimePicker09.Size = New System.Drawing.Size(150, 20)
        Me.TecQualDateTimePicker09.TabIndex = 28
        Me.TecQualDateTimePicker09.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'TecQualTextBox09
        '
        Me.TecQualTextBox09.Location = New System.Drawing.Point(359, 203)
        Me.TecQualTextBox09.Name = "TecQualTextBox09"
        Me.TecQualTextBox09.Size = New System.Drawing.Size(130, 20)
        Me.TecQualTextBox09.TabIndex = 29
        '
        'TecQualLabel10
        '
        Me.TecQualLabel10.Location = New System.Drawing.Point(3, 228)
        Me.TecQualLabel10.Name = "TecQualLabel10"
        Me.TecQualLabel10.Size = New System.Drawing.Size(85, 20)
        Me.TecQualLabel10.TabIndex = 30
        Me.TecQualLabel10.Text = "Tec Qual 10"
        '
        'TecQualCheckBox04
        '
        Me.TecQualCheckBox04.Location = New System.Drawing.Point(94, 78)
        Me.TecQualCheckBox04.Name = "TecQualCheckBox04"
        Me.TecQualCheckBox04.Size = New System.Drawing.Size(96, 22)
        Me.TecQualCheckBox04.TabIndex = 31
        Me.TecQualCheckBox04.Text = "Tec Qual 4"
        Me.TecQualCheckBox04.UseVisualStyleBackColor = True
        '
        'TecQualCheckBox10
        '
        Me.TecQualCheckBox10.Location = New System.Drawing.Point(94, 228)
        Me.TecQualCheckBox10.Name = "TecQualCheckBox10"
        Me.TecQualCheckBox10.Size = New System.Drawing.Size(103, 22)
        Me.TecQualCheckBox10.TabIndex = 32
        Me.TecQualCheckBox10.Text = "Tec Qual 10"
        Me.TecQualCheckBox10.UseVisualStyleBackColor = True
        '
        'TecQualDateTimePicker10
        '
        Me.TecQualDateTimePicker10.Location = New System.Drawing.Point(203, 228)
        Me.TecQualDateTimePicker10.Name = "TecQualDateTimePicker10"
        Me.TecQualDateTimePicker10.Size = New System.Drawing.Size(150, 20)
        Me.TecQualDateTimePicker10.TabIndex = 33
        Me.TecQualDateTimePicker10.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'TecQualTextBox10
        '
        Me.TecQualTextBox10.Location = New System.Drawing.Point(359, 228)
        Me.TecQualTextBox10.Name = "TecQualTextBox10"
        Me.TecQualTextBox10.Size = New System.Drawing.Size(130, 20)
        Me.TecQualTextBox10.TabIndex = 34
        '
        'TecQualLabel11
        '
        Me.TecQualLabel11.Location = New System.Drawing.Point(3, 253)
        Me.TecQualLabel11.Name = "TecQualLabel11"
        Me.TecQualLabel11.Size = New System.Drawing.Size(85, 20)
        Me.TecQualLabel11.TabIndex = 35
        Me.TecQualLabel11.Text = "Tec Qual 11"
        '
        'TecQualDateTimePicker04
        '
        Me.TecQualDateTimePicker04.Location = New System.Drawing.Point(203, 78)
        Me.TecQualDateTimePicker04.Name = "TecQualDateTimePicker04"
        Me.TecQualDateTimePicker04.Size = New System.Drawing.Size(150, 20)
        Me.TecQualDateTimePicker04.TabIndex = 36
        Me.TecQualDateTimePicker04.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'TecQualCheckBox11
        '
        Me.TecQualCheckBox11.Location = New System.Drawing.Point(94, 253)
        Me.TecQualCheckBox11.Name = "TecQualCheckBox11"
        Me.TecQualCheckBox11.Size = New System.Drawing.Size(103, 22)
        Me.TecQualCheckBox11.TabIndex = 37
        Me.TecQualCheckBox11.Text = "Tec Qual 11"
        Me.TecQualCheckBox11.UseVisualStyleBackColor = True
        '
        'TecQualDateTimePicker11
        '
        Me.TecQualDateTimePicker11.Location = New System.Drawing.Point(203, 253)
        Me.TecQualDateTimePicker11.Name = "TecQualDateTimePicker11"
        Me.TecQualDateTimePicker11.Size = New System.Drawing.Size(150, 20)
        Me.TecQualDateTimePicker11.TabIndex = 38
        Me.TecQualDateTimePicker11.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'TecQualTextBox11
        '
        Me.TecQualTextBox11.Location = New System.Drawing.Point(359, 253)
        Me.TecQualTextBox11.Name = "TecQualTextBox11"
        Me.TecQualTextBox11.Size = New System.Drawing.Size(130, 20)
        Me.TecQualTextBox11.TabIndex = 39
        '
        'TecQualLabel12
        '
        Me.TecQualLabel12.Location = New System.Drawing.Point(3, 278)
        Me.TecQualLabel12.Name = "TecQualLabel12"
        Me.TecQualLabel12.Size = New System.Drawing.Size(85, 20)
        Me.TecQualLabel12.TabIndex = 40
        Me.TecQualLabel12.Text = "Tec Qual 12"
        '
        'TecQualTextBox04
        '
        Me.TecQualTextBox04.Location = New System.Drawing.Point(359, 78)
        Me.TecQualTextBox04.Name = "TecQualTextBox04"
        Me.TecQualTextBox04.Size = New System.Drawing.Size(130, 20)
        Me.TecQualTextBox04.TabIndex = 41
        '
        'TecQualCheckBox12
        '
        Me.TecQualCheckBox12.Location = New System.Drawing.Point(94, 278)
        Me.TecQualCheckBox12.Name = "TecQualCheckBox12"
        Me.TecQualCheckBox12.Size = New System.Drawing.Size(103, 22)
        Me.TecQualCheckBox12.TabIndex = 42
        Me.TecQualCheckBox12.Text = "Tec Qual 12"
        Me.TecQualCheckBox12.UseVisualStyleBackColor = True
        '
        'TecQualDateTimePicker12
        '
        Me.TecQualDateTimePicker12.Location = New System.Drawing.Point(203, 278)
        Me.TecQualDateTimePicker12.Name = "TecQualDateTimePicker12"
        Me.TecQualDateTimePicker12.Size = New System.Drawing.Size(150, 20)
        Me.TecQualDateTimePicker12.TabIndex = 43
        Me.TecQualDateTimePicker12.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'TecQualTextBox12
        '
        Me.TecQualTextBox12.Location = New System.Drawing.Point(359, 278)
        Me.TecQualTextBox12.Name = "TecQualTextBox12"
        Me.TecQualTextBox12.Size = New System.Drawing.Size(130, 20)
        Me.TecQualTextBox12.TabIndex = 44
        '
        'TecQualLabel13
        '
        Me.TecQualLabel13.Location = New System.Drawing.Point(3, 303)
        Me.TecQualLabel13.Name = "TecQualLabel13"
        Me.TecQualLabel13.Size = New System.Drawing.Size(85, 20)
        Me.TecQualLabel13.TabIndex = 45
        Me.TecQualLabel13.Text = "Tec Qual 13"
        '
        'TecQualCheckBox05
        '
        Me.TecQualCheckBox05.Location = New System.Drawing.Point(94, 103)
        Me.TecQualCheckBox05.Name = "TecQualCheckBox05"
        Me.TecQualCheckBox05.Size = New System.Drawing.Size(96, 22)
        Me.TecQualCheckBox05.TabIndex = 46
        Me.TecQualCheckBox05.Text = "Tec Qual 5"
        Me.TecQualCheckBox05.UseVisualStyleBackColor = True
        '
        'TecQualCheckBox13
        '
        Me.TecQualCheckBox13.Location = New System.Drawing.Point(94, 303)
        Me.TecQualCheckBox13.Name = "TecQualCheckBox13"
        Me.TecQualCheckBox13.Size = New System.Drawing.Size(103, 22)
        Me.TecQualCheckBox13.TabIndex = 47
        Me.TecQualCheckBox13.Text = "Tec Qual 13"
        Me.TecQualCheckBox13.UseVisualStyleBackColor = True
        '
        'TecQualDateTimePicker13
        '
        Me.TecQualDateTimePicker13.Location = New System.Drawing.Point(203, 303)
        Me.TecQualDateTimePicker13.Name = "TecQualDateTimePicker13"
        Me.TecQualDateTimePicker13.Size = New System.Drawing.Size(150, 20)
        Me.TecQualDateTimePicker13.TabIndex = 48
        Me.TecQualDateTimePicker13.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'TecQualTextBox13
        '
        Me.TecQualTextBox13.Location = New System.Drawing.Point(359, 303)
        Me.TecQualTextBox13.Name = "TecQualTextBox13"
        Me.TecQualTextBox13.Size = New System.Drawing.Size(130, 20)
        Me.TecQualTextBox13.TabIndex = 49
        '
        'TecQualLabel14
        '
        Me.TecQualLabel14.Location = New System.Drawing.Point(3, 328)
        Me.TecQualLabel14.Name = "TecQualLabel14"
        Me.TecQualLabel14.Size = New System.Drawing.Size(85, 20)
        Me.TecQualLabel14.TabIndex = 50
        Me.TecQualLabel14.Text = "Tec Qual 14"
        '
        'TecQualDateTimePicker05
        '
        Me.TecQualDateTimePicker05.Location = New System.Drawing.Point(203, 103)
        Me.TecQualDateTimePicker05.Name = "TecQualDateTimePicker05"
        Me.TecQualDateTimePicker05.Size = New System.Drawing.Size(150, 20)
        Me.TecQualDateTimePicker05.TabIndex = 51
        Me.TecQualDateTimePicker05.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'TecQualCheckBox14
        '
        Me.TecQualCheckBox14.Location = New System.Drawing.Point(94, 328)
        Me.TecQualCheckBox14.Name = "TecQualCheckBox14"
        Me.TecQualCheckBox14.Size = New System.Drawing.Size(103, 22)
        Me.TecQualCheckBox14.TabIndex = 52
        Me.TecQualCheckBox14.Text = "Tec Qual 14"
        Me.TecQualCheckBox14.UseVisualStyleBackColor = True
        '
        'TecQualDateTimePicker14
        '
        Me.TecQualDateTimePicker14.Location = New System.Drawing.Point(203, 328)
        Me.TecQualDateTimePicker14.Name = "TecQualDateTimePicker14"
        Me.TecQualDateTimePicker14.Size = New System.Drawing.Size(150, 20)
        Me.TecQualDateTimePicker14.TabIndex = 53
        Me.TecQualDateTimePicker14.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'TecQualTextBox14
        '
        Me.TecQualTextBox14.Location = New System.Drawing.Point(359, 328)
        Me.TecQualTextBox14.Name = "TecQualTextBox14"
        Me.TecQualTextBox14.Size = New System.Drawing.Size(130, 20)
        Me.TecQualTextBox14.TabIndex = 54
        '
        'TecQualLabel15
        '
        Me.TecQualLabel15.Location = New System.Drawing.Point(3, 353)
        Me.TecQualLabel15.Name = "TecQualLabel15"
        Me.TecQualLabel15.Size = New System.Drawing.Size(85, 20)
        Me.TecQualLabel15.TabIndex = 55
        Me.TecQualLabel15.Text = "Tec Qual 15"
        '
        'TecQualTextBox05
        '
        Me.TecQualTextBox05.Location = New System.Drawing.Point(359, 103)
        Me.TecQualTextBox05.Name = "TecQualTextBox05"
        Me.TecQualTextBox05.Size = New System.Drawing.Size(130, 20)
        Me.TecQualTextBox05.TabIndex = 56
        '
        'TecQualCheckBox15
        '
        Me.TecQualCheckBox15.Location = New System.Drawing.Point(94, 353)
        Me.TecQualCheckBox15.Name = "TecQualCheckBox15"
        Me.TecQualCheckBox15.Size = New System.Drawing.Size(103, 22)
        Me.TecQualCheckBox15.TabIndex = 57
        Me.TecQualCheckBox15.Text = "Tec Qual 15"
        Me.TecQualCheckBox15.UseVisualStyleBackColor = True
        '
        'TecQualDateTimePicker15
        '
        Me.TecQualDateTimePicker15.Location = New System.Drawing.Point(203, 353)
        Me.TecQualDateTimePicker15.Name = "TecQualDateTimePicker15"
        Me.TecQualDateTimePicker15.Size = New System.Drawing.Size(150, 20)
        Me.TecQualDateTimePicker15.TabIndex = 58
        Me.TecQualDateTimePicker15.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'TecQualTextBox15
        '
        Me.TecQualTextBox15.Location = New System.Drawing.Point(359, 353)
        Me.TecQualTextBox15.Name = "TecQualTextBox15"
        Me.TecQualTextBox15.Size = New System.Drawing.Size(130, 20)
        Me.TecQualTextBox15.TabIndex = 59
        '
        'RecTrainingPanelPanel
        '
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualLabel01)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualCheckBox01)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualLabel02)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualDateTimePicker01)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualLabel03)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualTextBox01)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualLabel04)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualCheckBox02)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualLabel05)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualDateTimePicker02)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualLabel06)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualTextBox02)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualCheckBox06)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualDateTimePicker06)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualTextBox06)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualLabel07)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualCheckBox03)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualCheckBox07)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualDateTimePicker07)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualTextBox07)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualLabel08)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualDateTimePicker03)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualCheckBox08)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualDateTimePicker08)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualTextBox08)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualLabel09)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualTextBox03)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualCheckBox09)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualDateTimePicker09)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualTextBox09)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualLabel10)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualCheckBox04)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualCheckBox10)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualDateTimePicker10)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualTextBox10)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualLabel11)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualDateTimePicker04)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualCheckBox11)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualDateTimePicker11)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualTextBox11)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualLabel12)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualTextBox04)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualCheckBox12)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualDateTimePicker12)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualTextBox12)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualLabel13)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualCheckBox05)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualCheckBox13)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualDateTimePicker13)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualTextBox13)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualLabel14)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualDateTimePicker05)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualCheckBox14)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualDateTimePicker14)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualTextBox14)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualLabel15)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualTextBox05)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualCheckBox15)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualDateTimePicker15)
        Me.RecTrainingPanelPanel.Controls.Add(Me.RecQualTextBox15)
        Me.RecTrainingPanelPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecTrainingPanelPanel.Location = New System.Drawing.Point(10, 30)
        Me.RecTrainingPanelPanel.Name = "RecTrainingPanelPanel"
        Me.RecTrainingPanelPanel.Size = New System.Drawing.Size(742, 380)
        Me.RecTrainingPanelPanel.TabIndex = 9
        Me.RecTrainingPanelPanel.Visible = False
        '
        'RecQualLabel01
        '
        Me.RecQualLabel01.Location = New System.Drawing.Point(3, 3)
        Me.RecQualLabel01.Name = "RecQualLabel01"
        Me.RecQualLabel01.Size = New System.Drawing.Size(78, 20)
        Me.RecQualLabel01.TabIndex = 0
        Me.RecQualLabel01.Text = "Rec Qual 1"
        '
        'RecQualCheckBox01
        '
        Me.RecQualCheckBox01.Location = New System.Drawing.Point(94, 3)
        Me.RecQualCheckBox01.Name = "RecQualCheckBox01"
        Me.RecQualCheckBox01.Size = New System.Drawing.Size(96, 22)
        Me.RecQualCheckBox01.TabIndex = 1
        Me.RecQualCheckBox01.Text = "Rec Qual 1"
        Me.RecQualCheckBox01.UseVisualStyleBackColor = True
        '
        'RecQualLabel02
        '
        Me.RecQualLabel02.Location = New System.Drawing.Point(3, 28)
        Me.RecQualLabel02.Name = "RecQualLabel02"
        Me.RecQualLabel02.Size = New System.Drawing.Size(78, 20)
        Me.RecQualLabel02.TabIndex = 2
        Me.RecQualLabel02.Text = "Rec Qual 2"
        '
        'RecQualDateTimePicker01
        '
        Me.RecQualDateTimePicker01.Location = New System.Drawing.Point(203, 3)
        Me.RecQualDateTimePicker01.Name = "RecQualDateTimePicker01"
        Me.RecQualDateTimePicker01.Size = New System.Drawing.Size(150, 20)
        Me.RecQualDateTimePicker01.TabIndex = 3
        Me.RecQualDateTimePicker01.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'RecQualLabel03
        '
        Me.RecQualLabel03.Location = New System.Drawing.Point(3, 53)
        Me.RecQualLabel03.Name = "RecQualLabel03"
        Me.RecQualLabel03.Size = New System.Drawing.Size(78, 20)
        Me.RecQualLabel03.TabIndex = 4
        Me.RecQualLabel03.Text = "Rec Qual 3"
        '
        'RecQualTextBox01
        '
        Me.RecQualTextBox01.Location = New System.Drawing.Point(359, 3)
        Me.RecQualTextBox01.Name = "RecQualTextBox01"
        Me.RecQualTextBox01.Size = New System.Drawing.Size(130, 20)
        Me.RecQualTextBox01.TabIndex = 5
        '
        'RecQualLabel04
        '
        Me.RecQualLabel04.Location = New System.Drawing.Point(3, 78)
        Me.RecQualLabel04.Name = "RecQualLabel04"
        Me.RecQualLabel04.Size = New System.Drawing.Size(78, 20)
        Me.RecQualLabel04.TabIndex = 6
        Me.RecQualLabel04.Text = "Rec Qual 4"
        '
        'RecQualCheckBox02
        '
        Me.RecQualCheckBox02.Location = New System.Drawing.Point(94, 28)
        Me.RecQualCheckBox02.Name = "RecQualCheckBox02"
        Me.RecQualCheckBox02.Size = New System.Drawing.Size(96, 22)
        Me.RecQualCheckBox02.TabIndex = 7
        Me.RecQualCheckBox02.Text = "Rec Qual 2"
        Me.RecQualCheckBox02.UseVisualStyleBackColor = True
        '
        'RecQualLabel05
        '
        Me.RecQualLabel05.Location = New System.Drawing.Point(3, 103)
        Me.RecQualLabel05.Name = "RecQualLabel05"
        Me.RecQualLabel05.Size = New System.Drawing.Size(78, 20)
        Me.RecQualLabel05.TabIndex = 8
        Me.RecQualLabel05.Text = "Rec Qual 5"
        '
        'RecQualDateTimePicker02
        '
        Me.RecQualDateTimePicker02.Location = New System.Drawing.Point(203, 28)
        Me.RecQualDateTimePicker02.Name = "RecQualDateTimePicker02"
        Me.RecQualDateTimePicker02.Size = New System.Drawing.Size(150, 20)
        Me.RecQualDateTimePicker02.TabIndex = 9
        Me.RecQualDateTimePicker02.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'RecQualLabel06
        '
        Me.RecQualLabel06.Location = New System.Drawing.Point(3, 128)
        Me.RecQualLabel06.Name = "RecQualLabel06"
        Me.RecQualLabel06.Size = New System.Drawing.Size(78, 20)
        Me.RecQualLabel06.TabIndex = 10
        Me.RecQualLabel06.Text = "Rec Qual 6"
        '
        'RecQualTextBox02
        '
        Me.RecQualTextBox02.Location = New System.Drawing.Point(359, 28)
        Me.RecQualTextBox02.Name = "RecQualTextBox02"
        Me.RecQualTextBox02.Size = New System.Drawing.Size(130, 20)
        Me.RecQualTextBox02.TabIndex = 11
        '
        'RecQualCheckBox06
        '
        Me.RecQualCheckBox06.Location = New System.Drawing.Point(94, 128)
        Me.RecQualCheckBox06.Name = "RecQualCheckBox06"
        Me.RecQualCheckBox06.Size = New System.Drawing.Size(96, 22)
        Me.RecQualCheckBox06.TabIndex = 12
        Me.RecQualCheckBox06.Text = "Rec Qual 6"
        Me.RecQualCheckBox06.UseVisualStyleBackColor = True
        '
        'RecQualDateTimePicker06
        '
        Me.RecQualDateTimePicker06.Location = New System.Drawing.Point(203, 128)
        Me.RecQualDateTimePicker06.Name = "RecQualDateTimePicker06"
        Me.RecQualDateTimePicker06.Size = New System.Drawing.Size(150, 20)
        Me.RecQualDateTimePicker06.TabIndex = 13
        Me.RecQualDateTimePicker06.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'RecQualTextBox06
        '
        Me.RecQualTextBox06.Location = New System.Drawing.Point(359, 128)
        Me.RecQualTextBox06.Name = "RecQualTextBox06"
        Me.RecQualTextBox06.Size = New System.Drawing.Size(130, 20)
        Me.RecQualTextBox06.TabIndex = 14
        '
        'RecQualLabel07
        '
        Me.RecQualLabel07.Location = New System.Drawing.Point(3, 153)
        Me.RecQualLabel07.Name = "RecQualLabel07"
        Me.RecQualLabel07.Size = New System.Drawing.Size(78, 20)
        Me.RecQualLabel07.TabIndex = 15
        Me.RecQualLabel07.Text = "Rec Qual 7"
        '
        'RecQualCheckBox03
        '
        Me.RecQualCheckBox03.Location = New System.Drawing.Point(94, 53)
        Me.RecQualCheckBox03.Name = "RecQualCheckBox03"
        Me.RecQualCheckBox03.Size = New System.Drawing.Size(96, 22)
        Me.RecQualCheckBox03.TabIndex = 16
        Me.RecQualCheckBox03.Text = "Rec Qual 3"
        Me.RecQualCheckBox03.UseVisualStyleBackColor = True
        '
        'RecQualCheckBox07
        '
        Me.RecQualCheckBox07.Location = New System.Drawing.Point(94, 153)
        Me.RecQualCheckBox07.Name = "RecQualCheckBox07"
        Me.RecQualCheckBox07.Size = New System.Drawing.Size(96, 22)
        Me.RecQualCheckBox07.TabIndex = 17
        Me.RecQualCheckBox07.Text = "Rec Qual 7"
        Me.RecQualCheckBox07.UseVisualStyleBackColor = True
        '
        'RecQualDateTimePicker07
        '
        Me.RecQualDateTimePicker07.Location = New System.Drawing.Point(203, 153)
        Me.RecQualDateTimePicker07.Name = "RecQualDateTimePicker07"
        Me.RecQualDateTimePicker07.Size = New System.Drawing.Size(150, 20)
        Me.RecQualDateTimePicker07.TabIndex = 18
        Me.RecQualDateTimePicker07.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'RecQualTextBox07
        '
        Me.RecQualTextBox07.Location = New System.Drawing.Point(359, 153)
        Me.RecQualTextBox07.Name = "RecQualTextBox07"
        Me.RecQualTextBox07.Size = New System.Drawing.Size(130, 20)
        Me.RecQualTextBox07.TabIndex = 19
        '
        'RecQualLabel08
        '
        Me.RecQualLabel08.Location = New System.Drawing.Point(3, 178)
        Me.RecQualLabel08.Name = "RecQualLabel08"
        Me.RecQualLabel08.Size = New System.Drawing.Size(78, 20)
        Me.RecQualLabel08.TabIndex = 20
        Me.RecQualLabel08.Text = "Rec Qual 8"
        '
        'RecQualDateTimePicker03
        '
        Me.RecQualDateTimePicker03.Location = New System.Drawing.Point(203, 53)
        Me.RecQualDateTimePicker03.Name = "RecQualDateTimePicker03"
        Me.RecQualDateTimePicker03.Size = New System.Drawing.Size(150, 20)
        Me.RecQualDateTimePicker03.TabIndex = 21
        Me.RecQualDateTimePicker03.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'RecQualCheckBox08
        '
        Me.RecQualCheckBox08.Location = New System.Drawing.Point(94, 178)
        Me.RecQualCheckBox08.Name = "RecQualCheckBox08"
        Me.RecQualCheckBox08.Size = New System.Drawing.Size(96, 22)
        Me.RecQualCheckBox08.TabIndex = 22
        Me.RecQualCheckBox08.Text = "Rec Qual 8"
        Me.RecQualCheckBox08.UseVisualStyleBackColor = True
        '
        'RecQualDateTimePicker08
        '
        Me.RecQualDateTimePicker08.Location = New System.Drawing.Point(203, 178)
        Me.RecQualDateTimePicker08.Name = "RecQualDateTimePicker08"
        Me.RecQualDateTimePicker08.Size = New System.Drawing.Size(150, 20)
        Me.RecQualDateTimePicker08.TabIndex = 23
        Me.RecQualDateTimePicker08.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'RecQualTextBox08
        '
        Me.RecQualTextBox08.Location = New System.Drawing.Point(359, 178)
        Me.RecQualTextBox08.Name = "RecQualTextBox08"
        Me.RecQualTextBox08.Size = New System.Drawing.Size(130, 20)
        Me.RecQualTextBox08.TabIndex = 24
        '
        'RecQualLabel09
        '
        Me.RecQualLabel09.Location = New System.Drawing.Point(3, 203)
        Me.RecQualLabel09.Name = "RecQualLabel09"
        Me.RecQualLabel09.Size = New System.Drawing.Size(78, 20)
        Me.RecQualLabel09.TabIndex = 25
        Me.RecQualLabel09.Text = "Rec Qual 9"
        '
        'RecQualTextBox03
        '
        Me.RecQualTextBox03.Location = New System.Drawing.Point(359, 53)
        Me.RecQualTextBox03.Name = "RecQualTextBox03"
        Me.RecQualTextBox03.Size = New System.Drawing.Size(130, 20)
        Me.RecQualTextBox03.TabIndex = 26
        '
        'RecQualCheckBox09
        '
        Me.RecQualCheckBox09.Location = New System.Drawing.Point(94, 203)
        Me.RecQualCheckBox09.Name = "RecQualCheckBox09"
        Me.RecQualCheckBox09.Size = New System.Drawing.Size(96, 22)
        Me.RecQualCheckBox09.TabIndex = 27
        Me.RecQualCheckBox09.Text = "Rec Qual 9"
        Me.RecQualCheckBox09.UseVisualStyleBackColor = True
        '
        'RecQualDateTimePicker09
        '
        Me.RecQualDateTimePicker09.Location = New System.Drawing.Point(203, 203)
        Me.RecQualDateTimePicker09.Name = "RecQualDateTimePicker09"
        Me.RecQualDateTimePicker09.Size = New System.Drawing.Size(150, 20)
        Me.RecQualDateTimePicker09.TabIndex = 28
        Me.RecQualDateTimePicker09.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'RecQualTextBox09
        '
        Me.RecQualTextBox09.Location = New System.Drawing.Point(359, 203)
        Me.RecQualTextBox09.Name = "RecQualTextBox09"
        Me.RecQualTextBox09.Size = New System.Drawing.Size(130, 20)
        Me.RecQualTextBox09.TabIndex = 29
        '
        'RecQualLabel10
        '
        Me.RecQualLabel10.Location = New System.Drawing.Point(3, 228)
        Me.RecQualLabel10.Name = "RecQualLabel10"
        Me.RecQualLabel10.Size = New System.Drawing.Size(85, 20)
        Me.RecQualLabel10.TabIndex = 30
        Me.RecQualLabel10.Text = "Rec Qual 10"
        '
        'RecQualCheckBox04
        '
        Me.RecQualCheckBox04.Location = New System.Drawing.Point(94, 78)
        Me.RecQualCheckBox04.Name = "RecQualCheckBox04"
        Me.RecQualCheckBox04.Size = New System.Drawing.Size(96, 22)
        Me.RecQualCheckBox04.TabIndex = 31
        Me.RecQualCheckBox04.Text = "Rec Qual 4"
        Me.RecQualCheckBox04.UseVisualStyleBackColor = True
        '
        'RecQualCheckBox10
        '
        Me.RecQualCheckBox10.Location = New System.Drawing.Point(94, 228)
        Me.RecQualCheckBox10.Name = "RecQualCheckBox10"
        Me.RecQualCheckBox10.Size = New System.Drawing.Size(103, 22)
        Me.RecQualCheckBox10.TabIndex = 32
        Me.RecQualCheckBox10.Text = "Rec Qual 10"
        Me.RecQualCheckBox10.UseVisualStyleBackColor = True
        '
        'RecQualDateTimePicker10
        '
        Me.RecQualDateTimePicker10.Location = New System.Drawing.Point(203, 228)
        Me.RecQualDateTimePicker10.Name = "RecQualDateTimePicker10"
        Me.RecQualDateTimePicker10.Size = New System.Drawing.Size(150, 20)
        Me.RecQualDateTimePicker10.TabIndex = 33
        Me.RecQualDateTimePicker10.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'RecQualTextBox10
        '
        Me.RecQualTextBox10.Location = New System.Drawing.Point(359, 228)
        Me.RecQualTextBox10.Name = "RecQualTextBox10"
        Me.RecQualTextBox10.Size = New System.Drawing.Size(130, 20)
        Me.RecQualTextBox10.TabIndex = 34
        '
        'RecQualLabel11
        '
        Me.RecQualLabel11.Location = New System.Drawing.Point(3, 253)
        Me.RecQualLabel11.Name = "RecQualLabel11"
        Me.RecQualLabel11.Size = New System.Drawing.Size(85, 20)
        Me.RecQualLabel11.TabIndex = 35
        Me.RecQualLabel11.Text = "Rec Qual 11"
        '
        'RecQualDateTimePicker04
        '
        Me.RecQualDateTimePicker04.Location = New System.Drawing.Point(203, 78)
        Me.RecQualDateTimePicker04.Name = "RecQualDateTimePicker04"
        Me.RecQualDateTimePicker04.Size = New System.Drawing.Size(150, 20)
        Me.RecQualDateTimePicker04.TabIndex = 36
        Me.RecQualDateTimePicker04.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'RecQualCheckBox11
        '
        Me.RecQualCheckBox11.Location = New System.Drawing.Point(94, 253)
        Me.RecQualCheckBox11.Name = "RecQualCheckBox11"
        Me.RecQualCheckBox11.Size = New System.Drawing.Size(103, 22)
        Me.RecQualCheckBox11.TabIndex = 37
        Me.RecQualCheckBox11.Text = "Rec Qual 11"
        Me.RecQualCheckBox11.UseVisualStyleBackColor = True
        '
        'RecQualDateTimePicker11
        '
        Me.RecQualDateTimePicker11.Location = New System.Drawing.Point(203, 253)
        Me.RecQualDateTimePicker11.Name = "RecQualDateTimePicker11"
        Me.RecQualDateTimePicker11.Size = New System.Drawing.Size(150, 20)
        Me.RecQualDateTimePicker11.TabIndex = 38
        Me.RecQualDateTimePicker11.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'RecQualTextBox11
        '
        Me.RecQualTextBox11.Location = New System.Drawing.Point(359, 253)
        Me.RecQualTextBox11.Name = "RecQualTextBox11"
        Me.RecQualTextBox11.Size = New System.Drawing.Size(130, 20)
        Me.RecQualTextBox11.TabIndex = 39
        '
        'RecQualLabel12
        '
        Me.RecQualLabel12.Location = New System.Drawing.Point(3, 278)
        Me.RecQualLabel12.Name = "RecQualLabel12"
        Me.RecQualLabel12.Size = New System.Drawing.Size(85, 20)
        Me.RecQualLabel12.TabIndex = 40
        Me.RecQualLabel12.Text = "Rec Qual 12"
        '
        'RecQualTextBox04
        '
        Me.RecQualTextBox04.Location = New System.Drawing.Point(359, 78)
        Me.RecQualTextBox04.Name = "RecQualTextBox04"
        Me.RecQualTextBox04.Size = New System.Drawing.Size(130, 20)
        Me.RecQualTextBox04.TabIndex = 41
        '
        'RecQualCheckBox12
        '
        Me.RecQualCheckBox12.Location = New System.Drawing.Point(94, 278)
        Me.RecQualCheckBox12.Name = "RecQualCheckBox12"
        Me.RecQualCheckBox12.Size = New System.Drawing.Size(103, 22)
        Me.RecQualCheckBox12.TabIndex = 42
        Me.RecQualCheckBox12.Text = "Rec Qual 12"
        Me.RecQualCheckBox12.UseVisualStyleBackColor = True
        '
        'RecQualDateTimePicker12
        '
        Me.RecQualDateTimePicker12.Location = New System.Drawing.Point(203, 278)
        Me.RecQualDateTimePicker12.Name = "RecQualDateTimePicker12"
        Me.RecQualDateTimePicker12.Size = New System.Drawing.Size(150, 20)
        Me.RecQualDateTimePicker12.TabIndex = 43
        Me.RecQualDateTimePicker12.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'RecQualTextBox12
        '
        Me.RecQualTextBox12.Location = New System.Drawing.Point(359, 278)
        Me.RecQualTextBox12.Name = "RecQualTextBox12"
        Me.RecQualTextBox12.Size = New System.Drawing.Size(130, 20)
        Me.RecQualTextBox12.TabIndex = 44
        '
        'RecQualLabel13
        '
        Me.RecQualLabel13.Location = New System.Drawing.Point(3, 303)
        Me.RecQualLabel13.Name = "RecQualLabel13"
        Me.RecQualLabel13.Size = New System.Drawing.Size(85, 20)
        Me.RecQualLabel13.TabIndex = 45
        Me.RecQualLabel13.Text = "Rec Qual 13"
        '
        'RecQualCheckBox05
        '
        Me.RecQualCheckBox05.Location = New System.Drawing.Point(94, 103)
        Me.RecQualCheckBox05.Name = "RecQualCheckBox05"
        Me.RecQualCheckBox05.Size = New System.Drawing.Size(96, 22)
        Me.RecQualCheckBox05.TabIndex = 46
        Me.RecQualCheckBox05.Text = "Rec Qual 5"
        Me.RecQualCheckBox05.UseVisualStyleBackColor = True
        '
        'RecQualCheckBox13
        '
        Me.RecQualCheckBox13.Location = New System.Drawing.Point(94, 303)
        Me.RecQualCheckBox13.Name = "RecQualCheckBox13"
        Me.RecQualCheckBox13.Size = New System.Drawing.Size(103, 22)
        Me.RecQualCheckBox13.TabIndex = 47
        Me.RecQualCheckBox13.Text = "Rec Qual 13"
        Me.RecQualCheckBox13.UseVisualStyleBackColor = True
        '
        'RecQualDateTimePicker13
        '
        Me.RecQualDateTimePicker13.Location = New System.Drawing.Point(203, 303)
        Me.RecQualDateTimePicker13.Name = "RecQualDateTimePicker13"
        Me.RecQualDateTimePicker13.Size = New System.Drawing.Size(150, 20)
        Me.RecQualDateTimePicker13.TabIndex = 48
        Me.RecQualDateTimePicker13.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'RecQualTextBox13
        '
        Me.RecQualTextBox13.Location = New System.Drawing.Point(359, 303)
        Me.RecQualTextBox13.Name = "RecQualTextBox13"
        Me.RecQualTextBox13.Size = New System.Drawing.Size(130, 20)
        Me.RecQualTextBox13.TabIndex = 49
        '
        'RecQualLabel14
        '
        Me.RecQualLabel14.Location = New System.Drawing.Point(3, 328)
        Me.RecQualLabel14.Name = "RecQualLabel14"
        Me.RecQualLabel14.Size = New System.Drawing.Size(85, 20)
        Me.RecQualLabel14.TabIndex = 50
        Me.RecQualLabel14.Text = "Rec Qual 14"
        '
        'RecQualDateTimePicker05
        '
        Me.RecQualDateTimePicker05.Location = New System.Drawing.Point(203, 103)
        Me.RecQualDateTimePicker05.Name = "RecQualDateTimePicker05"
        Me.RecQualDateTimePicker05.Size = New System.Drawing.Size(150, 20)
        Me.RecQualDateTimePicker05.TabIndex = 51
        Me.RecQualDateTimePicker05.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'RecQualCheckBox14
        '
        Me.RecQualCheckBox14.Location = New System.Drawing.Point(94, 328)
        Me.RecQualCheckBox14.Name = "RecQualCheckBox14"
        Me.RecQualCheckBox14.Size = New System.Drawing.Size(103, 22)
        Me.RecQualCheckBox14.TabIndex = 52
        Me.RecQualCheckBox14.Text = "Rec Qual 14"
        Me.RecQualCheckBox14.UseVisualStyleBackColor = True
        '
        'RecQualDateTimePicker14
        '
        Me.RecQualDateTimePicker14.Location = New System.Drawing.Point(203, 328)
        Me.RecQualDateTimePicker14.Name = "RecQualDateTimePicker14"
        Me.RecQualDateTimePicker14.Size = New System.Drawing.Size(150, 20)
        Me.RecQualDateTimePicker14.TabIndex = 53
        Me.RecQualDateTimePicker14.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'RecQualTextBox14
        '
        Me.RecQualTextBox14.Location = New System.Drawing.Point(359, 328)
        Me.RecQualTextBox14.Name = "RecQualTextBox14"
        Me.RecQualTextBox14.Size = New System.Drawing.Size(130, 20)
        Me.RecQualTextBox14.TabIndex = 54
        '
        'RecQualLabel15
        '
        Me.RecQualLabel15.Location = New System.Drawing.Point(3, 353)
        Me.RecQualLabel15.Name = "RecQualLabel15"
        Me.RecQualLabel15.Size = New System.Drawing.Size(85, 20)
        Me.RecQualLabel15.TabIndex = 55
        Me.RecQualLabel15.Text = "Rec Qual 15"
        '
        'RecQualTextBox05
        '
        Me.RecQualTextBox05.Location = New System.Drawing.Point(359, 103)
        Me.RecQualTextBox05.Name = "RecQualTextBox05"
        Me.RecQualTextBox05.Size = New System.Drawing.Size(130, 20)
        Me.RecQualTextBox05.TabIndex = 56
        '
        'RecQualCheckBox15
        '
        Me.RecQualCheckBox15.Location = New System.Drawing.Point(94, 353)
        Me.RecQualCheckBox15.Name = "RecQualCheckBox15"
        Me.RecQualCheckBox15.Size = New System.Drawing.Size(103, 22)
        Me.RecQualCheckBox15.TabIndex = 57
        Me.RecQualCheckBox15.Text = "Rec Qual 15"
        Me.RecQualCheckBox15.UseVisualStyleBackColor = True
        '
        'RecQualDateTimePicker15
        '
        Me.RecQualDateTimePicker15.Location = New System.Drawing.Point(203, 353)
        Me.RecQualDateTimePicker15.Name = "RecQualDateTimePicker15"
        Me.RecQualDateTimePicker15.Size = New System.Drawing.Size(150, 20)
        Me.RecQualDateTimePicker15.TabIndex = 58
        Me.RecQualDateTimePicker15.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'RecQualTextBox15
        '
        Me.RecQualTextBox15.Location = New System.Drawing.Point(359, 353)
        Me.RecQualTextBox15.Name = "RecQualTextBox15"
        Me.RecQualTextBox15.Size = New System.Drawing.Size(130, 20)
        Me.RecQualTextBox15.TabIndex = 59
        '
        'ProTrainingPanel
        '
        Me.ProTrainingPanel.Controls.Add(Me.ProQualLabel01)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualCheckBox01)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualLabel02)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualDateTimePicker01)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualLabel03)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualTextBox01)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualLabel04)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualCheckBox02)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualLabel05)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualDateTimePicker02)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualLabel06)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualTextBox02)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualCheckBox06)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualDateTimePicker06)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualTextBox06)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualLabel07)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualCheckBox03)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualCheckBox07)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualDateTimePicker07)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualTextBox07)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualLabel08)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualDateTimePicker03)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualCheckBox08)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualDateTimePicker08)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualTextBox08)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualLabel09)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualTextBox03)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualCheckBox09)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualDateTimePicker09)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualTextBox09)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualLabel10)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualCheckBox04)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualCheckBox10)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualDateTimePicker10)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualTextBox10)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualLabel11)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualDateTimePicker04)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualCheckBox11)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualDateTimePicker11)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualTextBox11)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualLabel12)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualTextBox04)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualCheckBox12)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualDateTimePicker12)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualTextBox12)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualLabel13)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualCheckBox05)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualCheckBox13)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualDateTimePicker13)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualTextBox13)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualLabel14)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualDateTimePicker05)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualCheckBox14)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualDateTimePicker14)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualTextBox14)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualLabel15)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualTextBox05)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualCheckBox15)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualDateTimePicker15)
        Me.ProTrainingPanel.Controls.Add(Me.ProQualTextBox15)
        Me.ProTrainingPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProTrainingPanel.Location = New System.Drawing.Point(10, 30)
        Me.ProTrainingPanel.Name = "ProTrainingPanel"
        Me.ProTrainingPanel.Size = New System.Drawing.Size(742, 380)
        Me.ProTrainingPanel.TabIndex = 10
        Me.ProTrainingPanel.Visible = False
        '
        'ProQualLabel01
        '
        Me.ProQualLabel01.Location = New System.Drawing.Point(3, 3)
        Me.ProQualLabel01.Name = "ProQualLabel01"
        Me.ProQualLabel01.Size = New System.Drawing.Size(78, 20)
        Me.ProQualLabel01.TabIndex = 0
        Me.ProQualLabel01.Text = "Pro Qual 1"
        '
        'ProQualCheckBox01
        '
        Me.ProQualCheckBox01.Location = New System.Drawing.Point(94, 3)
        Me.ProQualCheckBox01.Name = "ProQualCheckBox01"
        Me.ProQualCheckBox01.Size = New System.Drawing.Size(96, 22)
        Me.ProQualCheckBox01.TabIndex = 1
        Me.ProQualCheckBox01.Text = "Pro Qual 1"
        Me.ProQualCheckBox01.UseVisualStyleBackColor = True
        '
        'ProQualLabel02
        '
        Me.ProQualLabel02.Location = New System.Drawing.Point(3, 28)
        Me.ProQualLabel02.Name = "ProQualLabel02"
        Me.ProQualLabel02.Size = New System.Drawing.Size(78, 20)
        Me.ProQualLabel02.TabIndex = 2
        Me.ProQualLabel02.Text = "Pro Qual 2"
        '
        'ProQualDateTimePicker01
        '
        Me.ProQualDateTimePicker01.Location = New System.Drawing.Point(203, 3)
        Me.ProQualDateTimePicker01.Name = "ProQualDateTimePicker01"
        Me.ProQualDateTimePicker01.Size = New System.Drawing.Size(150, 20)
        Me.ProQualDateTimePicker01.TabIndex = 3
        Me.ProQualDateTimePicker01.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ProQualLabel03
        '
        Me.ProQualLabel03.Location = New System.Drawing.Point(3, 53)
        Me.ProQualLabel03.Name = "ProQualLabel03"
        Me.ProQualLabel03.Size = New System.Drawing.Size(78, 20)
        Me.ProQualLabel03.TabIndex = 4
        Me.ProQualLabel03.Text = "Pro Qual 3"
        '
        'ProQualTextBox01
        '
        Me.ProQualTextBox01.Location = New System.Drawing.Point(359, 3)
        Me.ProQualTextBox01.Name = "ProQualTextBox01"
        Me.ProQualTextBox01.Size = New System.Drawing.Size(130, 20)
        Me.ProQualTextBox01.TabIndex = 5
        '
        'ProQualLabel04
        '
        Me.ProQualLabel04.Location = New System.Drawing.Point(3, 78)
        Me.ProQualLabel04.Name = "ProQualLabel04"
        Me.ProQualLabel04.Size = New System.Drawing.Size(78, 20)
        Me.ProQualLabel04.TabIndex = 6
        Me.ProQualLabel04.Text = "Pro Qual 4"
        '
        'ProQualCheckBox02
        '
        Me.ProQualCheckBox02.Location = New System.Drawing.Point(94, 28)
        Me.ProQualCheckBox02.Name = "ProQualCheckBox02"
        Me.ProQualCheckBox02.Size = New System.Drawing.Size(96, 22)
        Me.ProQualCheckBox02.TabIndex = 7
        Me.ProQualCheckBox02.Text = "Pro Qual 2"
        Me.ProQualCheckBox02.UseVisualStyleBackColor = True
        '
        'ProQualLabel05
        '
        Me.ProQualLabel05.Location = New System.Drawing.Point(3, 103)
        Me.ProQualLabel05.Name = "ProQualLabel05"
        Me.ProQualLabel05.Size = New System.Drawing.Size(78, 20)
        Me.ProQualLabel05.TabIndex = 8
        Me.ProQualLabel05.Text = "Pro Qual 5"
        '
        'ProQualDateTimePicker02
        '
        Me.ProQualDateTimePicker02.Location = New System.Drawing.Point(203, 28)
        Me.ProQualDateTimePicker02.Name = "ProQualDateTimePicker02"
        Me.ProQualDateTimePicker02.Size = New System.Drawing.Size(150, 20)
        Me.ProQualDateTimePicker02.TabIndex = 9
        Me.ProQualDateTimePicker02.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ProQualLabel06
        '
        Me.ProQualLabel06.Location = New System.Drawing.Point(3, 128)
        Me.ProQualLabel06.Name = "ProQualLabel06"
        Me.ProQualLabel06.Size = New System.Drawing.Size(78, 20)
        Me.ProQualLabel06.TabIndex = 10
        Me.ProQualLabel06.Text = "Pro Qual 6"
        '
        'ProQualTextBox02
        '
        Me.ProQualTextBox02.Location = New System.Drawing.Point(359, 28)
        Me.ProQualTextBox02.Name = "ProQualTextBox02"
        Me.ProQualTextBox02.Size = New System.Drawing.Size(130, 20)
        Me.ProQualTextBox02.TabIndex = 11
        '
        'ProQualCheckBox06
        '
        Me.ProQualCheckBox06.Location = New System.Drawing.Point(94, 128)
        Me.ProQualCheckBox06.Name = "ProQualCheckBox06"
        Me.ProQualCheckBox06.Size = New System.Drawing.Size(96, 22)
        Me.ProQualCheckBox06.TabIndex = 12
        Me.ProQualCheckBox06.Text = "Pro Qual 6"
        Me.ProQualCheckBox06.UseVisualStyleBackColor = True
        '
        'ProQualDateTimePicker06
        '
        Me.ProQualDateTimePicker06.Location = New System.Drawing.Point(203, 128)
        Me.ProQualDateTimePicker06.Name = "ProQualDateTimePicker06"
        Me.ProQualDateTimePicker06.Size = New System.Drawing.Size(150, 20)
        Me.ProQualDateTimePicker06.TabIndex = 13
        Me.ProQualDateTimePicker06.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ProQualTextBox06
        '
        Me.ProQualTextBox06.Location = New System.Drawing.Point(359, 128)
        Me.ProQualTextBox06.Name = "ProQualTextBox06"
        Me.ProQualTextBox06.Size = New System.Drawing.Size(130, 20)
        Me.ProQualTextBox06.TabIndex = 14
        '
        'ProQualLabel07
        '
        Me.ProQualLabel07.Location = New System.Drawing.Point(3, 153)
        Me.ProQualLabel07.Name = "ProQualLabel07"
        Me.ProQualLabel07.Size = New System.Drawing.Size(78, 20)
        Me.ProQualLabel07.TabIndex = 15
        Me.ProQualLabel07.Text = "Pro Qual 7"
        '
        'ProQualCheckBox03
        '
        Me.ProQualCheckBox03.Location = New System.Drawing.Point(94, 53)
        Me.ProQualCheckBox03.Name = "ProQualCheckBox03"
        Me.ProQualCheckBox03.Size = New System.Drawing.Size(96, 22)
        Me.ProQualCheckBox03.TabIndex = 16
        Me.ProQualCheckBox03.Text = "Pro Qual 3"
        Me.ProQualCheckBox03.UseVisualStyleBackColor = True
        '
        'ProQualCheckBox07
        '
        Me.ProQualCheckBox07.Location = New System.Drawing.Point(94, 153)
        Me.ProQualCheckBox07.Name = "ProQualCheckBox07"
        Me.ProQualCheckBox07.Size = New System.Drawing.Size(96, 22)
        Me.ProQualCheckBox07.TabIndex = 17
        Me.ProQualCheckBox07.Text = "Pro Qual 7"
        Me.ProQualCheckBox07.UseVisualStyleBackColor = True
        '
        'ProQualDateTimePicker07
        '
        Me.ProQualDateTimePicker07.Location = New System.Drawing.Point(203, 153)
        Me.ProQualDateTimePicker07.Name = "ProQualDateTimePicker07"
        Me.ProQualDateTimePicker07.Size = New System.Drawing.Size(150, 20)
        Me.ProQualDateTimePicker07.TabIndex = 18
        Me.ProQualDateTimePicker07.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ProQualTextBox07
        '
        Me.ProQualTextBox07.Location = New System.Drawing.Point(359, 153)
        Me.ProQualTextBox07.Name = "ProQualTextBox07"
        Me.ProQualTextBox07.Size = New System.Drawing.Size(130, 20)
        Me.ProQualTextBox07.TabIndex = 19
        '
        'ProQualLabel08
        '
        Me.ProQualLabel08.Location = New System.Drawing.Point(3, 178)
        Me.ProQualLabel08.Name = "ProQualLabel08"
        Me.ProQualLabel08.Size = New System.Drawing.Size(78, 20)
        Me.ProQualLabel08.TabIndex = 20
        Me.ProQualLabel08.Text = "Pro Qual 8"
        '
        'ProQualDateTimePicker03
        '
        Me.ProQualDateTimePicker03.Location = New System.Drawing.Point(203, 53)
        Me.ProQualDateTimePicker03.Name = "ProQualDateTimePicker03"
        Me.ProQualDateTimePicker03.Size = New System.Drawing.Size(150, 20)
        Me.ProQualDateTimePicker03.TabIndex = 21
        Me.ProQualDateTimePicker03.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ProQualCheckBox08
        '
        Me.ProQualCheckBox08.Location = New System.Drawing.Point(94, 178)
        Me.ProQualCheckBox08.Name = "ProQualCheckBox08"
        Me.ProQualCheckBox08.Size = New System.Drawing.Size(96, 22)
        Me.ProQualCheckBox08.TabIndex = 22
        Me.ProQualCheckBox08.Text = "Pro Qual 8"
        Me.ProQualCheckBox08.UseVisualStyleBackColor = True
        '
        'ProQualDateTimePicker08
        '
        Me.ProQualDateTimePicker08.Location = New System.Drawing.Point(203, 178)
        Me.ProQualDateTimePicker08.Name = "ProQualDateTimePicker08"
        Me.ProQualDateTimePicker08.Size = New System.Drawing.Size(150, 20)
        Me.ProQualDateTimePicker08.TabIndex = 23
        Me.ProQualDateTimePicker08.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ProQualTextBox08
        '
        Me.ProQualTextBox08.Location = New System.Drawing.Point(359, 178)
        Me.ProQualTextBox08.Name = "ProQualTextBox08"
        Me.ProQualTextBox08.Size = New System.Drawing.Size(130, 20)
        Me.ProQualTextBox08.TabIndex = 24
        '
        'ProQualLabel09
        '
        Me.ProQualLabel09.Location = New System.Drawing.Point(3, 203)
        Me.ProQualLabel09.Name = "ProQualLabel09"
        Me.ProQualLabel09.Size = New System.Drawing.Size(78, 20)
        Me.ProQualLabel09.TabIndex = 25
        Me.ProQualLabel09.Text = "Pro Qual 9"
        '
        'ProQualTextBox03
        '
        Me.ProQualTextBox03.Location = New System.Drawing.Point(359, 53)
        Me.ProQualTextBox03.Name = "ProQualTextBox03"
        Me.ProQualTextBox03.Size = New System.Drawing.Size(130, 20)
        Me.ProQualTextBox03.TabIndex = 26
        '
        'ProQualCheckBox09
        '
        Me.ProQualCheckBox09.Location = New System.Drawing.Point(94, 203)
        Me.ProQualCheckBox09.Name = "ProQualCheckBox09"
        Me.ProQualCheckBox09.Size = New System.Drawing.Size(96, 22)
        Me.ProQualCheckBox09.TabIndex = 27
        Me.ProQualCheckBox09.Text = "Pro Qual 9"
        Me.ProQualCheckBox09.UseVisualStyleBackColor = True
        '
        'ProQualDateTimePicker09
        '
        Me.ProQualDateTimePicker09.Location = New System.Drawing.Point(203, 203)
        Me.ProQualDateTimePicker09.Name = "ProQualDateTimePicker09"
        Me.ProQualDateTimePicker09.Size = New System.Drawing.Size(150, 20)
        Me.ProQualDateTimePicker09.TabIndex = 28
        Me.ProQualDateTimePicker09.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ProQualTextBox09
        '
        Me.ProQualTextBox09.Location = New System.Drawing.Point(359, 203)
        Me.ProQualTextBox09.Name = "ProQualTextBox09"
        Me.ProQualTextBox09.Size = New System.Drawing.Size(130, 20)
        Me.ProQualTextBox09.TabIndex = 29
        '
        'ProQualLabel10
        '
        Me.ProQualLabel10.Location = New System.Drawing.Point(3, 228)
        Me.ProQualLabel10.Name = "ProQualLabel10"
        Me.ProQualLabel10.Size = New System.Drawing.Size(85, 20)
        Me.ProQualLabel10.TabIndex = 30
        Me.ProQualLabel10.Text = "Pro Qual 10"
        '
        'ProQualCheckBox04
        '
        Me.ProQualCheckBox04.Location = New System.Drawing.Point(94, 78)
        Me.ProQualCheckBox04.Name = "ProQualCheckBox04"
        Me.ProQualCheckBox04.Size = New System.Drawing.Size(96, 22)
        Me.ProQualCheckBox04.TabIndex = 31
        Me.ProQualCheckBox04.Text = "Pro Qual 4"
        Me.ProQualCheckBox04.UseVisualStyleBackColor = True
        '
        'ProQualCheckBox10
        '
        Me.ProQualCheckBox10.Location = New System.Drawing.Point(94, 228)
        Me.ProQualCheckBox10.Name = "ProQualCheckBox10"
        Me.ProQualCheckBox10.Size = New System.Drawing.Size(103, 22)
        Me.ProQualCheckBox10.TabIndex = 32
        Me.ProQualCheckBox10.Text = "Pro Qual 10"
        Me.ProQualCheckBox10.UseVisualStyleBackColor = True
        '
        'ProQualDateTimePicker10
        '
        Me.ProQualDateTimePicker10.Location = New System.Drawing.Point(203, 228)
        Me.ProQualDateTimePicker10.Name = "ProQualDateTimePicker10"
        Me.ProQualDateTimePicker10.Size = New System.Drawing.Size(150, 20)
        Me.ProQualDateTimePicker10.TabIndex = 33
        Me.ProQualDateTimePicker10.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ProQualTextBox10
        '
        Me.ProQualTextBox10.Location = New System.Drawing.Point(359, 228)
        Me.ProQualTextBox10.Name = "ProQualTextBox10"
        Me.ProQualTextBox10.Size = New System.Drawing.Size(130, 20)
        Me.ProQualTextBox10.TabIndex = 34
        '
        'ProQualLabel11
        '
        Me.ProQualLabel11.Location = New System.Drawing.Point(3, 253)
        Me.ProQualLabel11.Name = "ProQualLabel11"
        Me.ProQualLabel11.Size = New System.Drawing.Size(85, 20)
        Me.ProQualLabel11.TabIndex = 35
        Me.ProQualLabel11.Text = "Pro Qual 11"
        '
        'ProQualDateTimePicker04
        '
        Me.ProQualDateTimePicker04.Location = New System.Drawing.Point(203, 78)
        Me.ProQualDateTimePicker04.Name = "ProQualDateTimePicker04"
        Me.ProQualDateTimePicker04.Size = New System.Drawing.Size(150, 20)
        Me.ProQualDateTimePicker04.TabIndex = 36
        Me.ProQualDateTimePicker04.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ProQualCheckBox11
        '
        Me.ProQualCheckBox11.Location = New System.Drawing.Point(94, 253)
        Me.ProQualCheckBox11.Name = "ProQualCheckBox11"
        Me.ProQualCheckBox11.Size = New System.Drawing.Size(103, 22)
        Me.ProQualCheckBox11.TabIndex = 37
        Me.ProQualCheckBox11.Text = "Pro Qual 11"
        Me.ProQualCheckBox11.UseVisualStyleBackColor = True
        '
        'ProQualDateTimePicker11
        '
        Me.ProQualDateTimePicker11.Location = New System.Drawing.Point(203, 253)
        Me.ProQualDateTimePicker11.Name = "ProQualDateTimePicker11"
        Me.ProQualDateTimePicker11.Size = New System.Drawing.Size(150, 20)
        Me.ProQualDateTimePicker11.TabIndex = 38
        Me.ProQualDateTimePicker11.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ProQualTextBox11
        '
        Me.ProQualTextBox11.Location = New System.Drawing.Point(359, 253)
        Me.ProQualTextBox11.Name = "ProQualTextBox11"
        Me.ProQualTextBox11.Size = New System.Drawing.Size(130, 20)
        Me.ProQualTextBox11.TabIndex = 39
        '
        'ProQualLabel12
        '
        Me.ProQualLabel12.Location = New System.Drawing.Point(3, 278)
        Me.ProQualLabel12.Name = "ProQualLabel12"
        Me.ProQualLabel12.Size = New System.Drawing.Size(85, 20)
        Me.ProQualLabel12.TabIndex = 40
        Me.ProQualLabel12.Text = "Pro Qual 12"
        '
        'ProQualTextBox04
        '
        Me.ProQualTextBox04.Location = New System.Drawing.Point(359, 78)
        Me.ProQualTextBox04.Name = "ProQualTextBox04"
        Me.ProQualTextBox04.Size = New System.Drawing.Size(130, 20)
        Me.ProQualTextBox04.TabIndex = 41
        '
        'ProQualCheckBox12
        '
        Me.ProQualCheckBox12.Location = New System.Drawing.Point(94, 278)
        Me.ProQualCheckBox12.Name = "ProQualCheckBox12"
        Me.ProQualCheckBox12.Size = New System.Drawing.Size(103, 22)
        Me.ProQualCheckBox12.TabIndex = 42
        Me.ProQualCheckBox12.Text = "Pro Qual 12"
        Me.ProQualCheckBox12.UseVisualStyleBackColor = True
        '
        'ProQualDateTimePicker12
        '
        Me.ProQualDateTimePicker12.Location = New System.Drawing.Point(203, 278)
        Me.ProQualDateTimePicker12.Name = "ProQualDateTimePicker12"
        Me.ProQualDateTimePicker12.Size = New System.Drawing.Size(150, 20)
        Me.ProQualDateTimePicker12.TabIndex = 43
        Me.ProQualDateTimePicker12.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ProQualTextBox12
        '
        Me.ProQualTextBox12.Location = New System.Drawing.Point(359, 278)
        Me.ProQualTextBox12.Name = "ProQualTextBox12"
        Me.ProQualTextBox12.Size = New System.Drawing.Size(130, 20)
        Me.ProQualTextBox12.TabIndex = 44
        '
        'ProQualLabel13
        '
        Me.ProQualLabel13.Location = New System.Drawing.Point(3, 303)
        Me.ProQualLabel13.Name = "ProQualLabel13"
        Me.ProQualLabel13.Size = New System.Drawing.Size(85, 20)
        Me.ProQualLabel13.TabIndex = 45
        Me.ProQualLabel13.Text = "Pro Qual 13"
        '
        'ProQualCheckBox05
        '
        Me.ProQualCheckBox05.Location = New System.Drawing.Point(94, 103)
        Me.ProQualCheckBox05.Name = "ProQualCheckBox05"
        Me.ProQualCheckBox05.Size = New System.Drawing.Size(96, 22)
        Me.ProQualCheckBox05.TabIndex = 46
        Me.ProQualCheckBox05.Text = "Pro Qual 5"
        Me.ProQualCheckBox05.UseVisualStyleBackColor = True
        '
        'ProQualCheckBox13
        '
        Me.ProQualCheckBox13.Location = New System.Drawing.Point(94, 303)
        Me.ProQualCheckBox13.Name = "ProQualCheckBox13"
        Me.ProQualCheckBox13.Size = New System.Drawing.Size(103, 22)
        Me.ProQualCheckBox13.TabIndex = 47
        Me.ProQualCheckBox13.Text = "Pro Qual 13"
        Me.ProQualCheckBox13.UseVisualStyleBackColor = True
        '
        'ProQualDateTimePicker13
        '
        Me.ProQualDateTimePicker13.Location = New System.Drawing.Point(203, 303)
        Me.ProQualDateTimePicker13.Name = "ProQualDateTimePicker13"
        Me.ProQualDateTimePicker13.Size = New System.Drawing.Size(150, 20)
        Me.ProQualDateTimePicker13.TabIndex = 48
        Me.ProQualDateTimePicker13.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ProQualTextBox13
        '
        Me.ProQualTextBox13.Location = New System.Drawing.Point(359, 303)
        Me.ProQualTextBox13.Name = "ProQualTextBox13"
        Me.ProQualTextBox13.Size = New System.Drawing.Size(130, 20)
        Me.ProQualTextBox13.TabIndex = 49
        '
        'ProQualLabel14
        '
        Me.ProQualLabel14.Location = New System.Drawing.Point(3, 328)
        Me.ProQualLabel14.Name = "ProQualLabel14"
        Me.ProQualLabel14.Size = New System.Drawing.Size(85, 20)
        Me.ProQualLabel14.TabIndex = 50
        Me.ProQualLabel14.Text = "Pro Qual 14"
        '
        'ProQualDateTimePicker05
        '
        Me.ProQualDateTimePicker05.Location = New System.Drawing.Point(203, 103)
        Me.ProQualDateTimePicker05.Name = "ProQualDateTimePicker05"
        Me.ProQualDateTimePicker05.Size = New System.Drawing.Size(150, 20)
        Me.ProQualDateTimePicker05.TabIndex = 51
        Me.ProQualDateTimePicker05.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ProQualCheckBox14
        '
        Me.ProQualCheckBox14.Location = New System.Drawing.Point(94, 328)
        Me.ProQualCheckBox14.Name = "ProQualCheckBox14"
        Me.ProQualCheckBox14.Size = New System.Drawing.Size(103, 22)
        Me.ProQualCheckBox14.TabIndex = 52
        Me.ProQualCheckBox14.Text = "Pro Qual 14"
        Me.ProQualCheckBox14.UseVisualStyleBackColor = True
        '
        'ProQualDateTimePicker14
        '
        Me.ProQualDateTimePicker14.Location = New System.Drawing.Point(203, 328)
        Me.ProQualDateTimePicker14.Name = "ProQualDateTimePicker14"
        Me.ProQualDateTimePicker14.Size = New System.Drawing.Size(150, 20)
        Me.ProQualDateTimePicker14.TabIndex = 53
        Me.ProQualDateTimePicker14.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ProQualTextBox14
        '
        Me.ProQualTextBox14.Location = New System.Drawing.Point(359, 328)
        Me.ProQualTextBox14.Name = "ProQualTextBox14"
        Me.ProQualTextBox14.Size = New System.Drawing.Size(130, 20)
        Me.ProQualTextBox14.TabIndex = 54
        '
        'ProQualLabel15
        '
        Me.ProQualLabel15.Location = New System.Drawing.Point(3, 353)
        Me.ProQualLabel15.Name = "ProQualLabel15"
        Me.ProQualLabel15.Size = New System.Drawing.Size(85, 20)
        Me.ProQualLabel15.TabIndex = 55
        Me.ProQualLabel15.Text = "Pro Qual 15"
        '
        'ProQualTextBox05
        '
        Me.ProQualTextBox05.Location = New System.Drawing.Point(359, 103)
        Me.ProQualTextBox05.Name = "ProQualTextBox05"
        Me.ProQualTextBox05.Size = New System.Drawing.Size(130, 20)
        Me.ProQualTextBox05.TabIndex = 56
        '
        'ProQualCheckBox15
        '
        Me.ProQualCheckBox15.Location = New System.Drawing.Point(94, 353)
        Me.ProQualCheckBox15.Name = "ProQualCheckBox15"
        Me.ProQualCheckBox15.Size = New System.Drawing.Size(103, 22)
        Me.ProQualCheckBox15.TabIndex = 57
        Me.ProQualCheckBox15.Text = "Pro Qual 15"
        Me.ProQualCheckBox15.UseVisualStyleBackColor = True
        '
        'ProQualDateTimePicker15
        '
        Me.ProQualDateTimePicker15.Location = New System.Drawing.Point(203, 353)
        Me.ProQualDateTimePicker15.Name = "ProQualDateTimePicker15"
        Me.ProQualDateTimePicker15.Size = New System.Drawing.Size(150, 20)
        Me.ProQualDateTimePicker15.TabIndex = 58
        Me.ProQualDateTimePicker15.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'ProQualTextBox15
        '
        Me.ProQualTextBox15.Location = New System.Drawing.Point(359, 353)
        Me.ProQualTextBox15.Name = "ProQualTextBox15"
        Me.ProQualTextBox15.Size = New System.Drawing.Size(130, 20)
        Me.ProQualTextBox15.TabIndex = 59
        '
        'SpecTrainingPanelPanel
        '
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecCheckBox01)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecDateTimePicker01)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecCheckBox02)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecDateTimePicker02)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecCheckBox03)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecDateTimePicker03)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecCheckBox04)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecDateTimePicker04)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecCheckBox05)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecDateTimePicker05)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecCheckBox06)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecDateTimePicker06)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecCheckBox07)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecDateTimePicker07)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecCheckBox08)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecDateTimePicker08)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecCheckBox09)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecDateTimePicker09)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecCheckBox10)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecDateTimePicker10)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecCheckBox11)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecDateTimePicker11)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecCheckBox12)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecDateTimePicker12)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecCheckBox13)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecDateTimePicker13)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecCheckBox14)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecDateTimePicker14)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecCheckBox15)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecDateTimePicker15)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecCheckBox16)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecDateTimePicker16)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecCheckBox17)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecDateTimePicker17)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecCheckBox18)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecDateTimePicker18)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecCheckBox19)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecDateTimePicker19)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecCheckBox20)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecDateTimePicker20)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecCheckBox21)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecDateTimePicker21)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecCheckBox22)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecDateTimePicker22)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecCheckBox23)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecDateTimePicker23)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecCheckBox24)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecDateTimePicker24)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecCheckBox25)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecDateTimePicker25)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecCheckBox26)
        Me.SpecTrainingPanelPanel.Controls.Add(Me.SpecDateTimePicker26)
        Me.SpecTrainingPanelPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpecTrainingPanelPanel.Location = New System.Drawing.Point(10, 30)
        Me.SpecTrainingPanelPanel.Name = "SpecTrainingPanelPanel"
        Me.SpecTrainingPanelPanel.Size = New System.Drawing.Size(742, 380)
        Me.SpecTrainingPanelPanel.TabIndex = 11
        Me.SpecTrainingPanelPanel.Visible = False
        '
        'SpecCheckBox01
        '
        Me.SpecCheckBox01.Location = New System.Drawing.Point(3, 3)
        Me.SpecCheckBox01.Name = "SpecCheckBox01"
        Me.SpecCheckBox01.Size = New System.Drawing.Size(68, 22)
        Me.SpecCheckBox01.TabIndex = 0
        Me.SpecCheckBox01.Text = "Spec 1"
        Me.SpecCheckBox01.UseVisualStyleBackColor = True
        '
        'SpecDateTimePicker01
        '
        Me.SpecDateTimePicker01.Location = New System.Drawing.Point(77, 3)
        Me.SpecDateTimePicker01.Name = "SpecDateTimePicker01"
        Me.SpecDateTimePicker01.Size = New System.Drawing.Size(150, 20)
        Me.SpecDateTimePicker01.TabIndex = 1
        Me.SpecDateTimePicker01.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'SpecCheckBox02
        '
        Me.SpecCheckBox02.Location = New System.Drawing.Point(233, 3)
        Me.SpecCheckBox02.Name = "SpecCheckBox02"
        Me.SpecCheckBox02.Size = New System.Drawing.Size(68, 22)
        Me.SpecCheckBox02.TabIndex = 2
        Me.SpecCheckBox02.Text = "Spec 2"
        Me.SpecCheckBox02.UseVisualStyleBackColor = True
        '
        'SpecDateTimePicker02
        '
        Me.SpecDateTimePicker02.Location = New System.Drawing.Point(307, 3)
        Me.SpecDateTimePicker02.Name = "SpecDateTimePicker02"
        Me.SpecDateTimePicker02.Size = New System.Drawing.Size(150, 20)
        Me.SpecDateTimePicker02.TabIndex = 3
        Me.SpecDateTimePicker02.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'SpecCheckBox03
        '
        Me.SpecCheckBox03.Location = New System.Drawing.Point(463, 3)
        Me.SpecCheckBox03.Name = "SpecCheckBox03"
        Me.SpecCheckBox03.Size = New System.Drawing.Size(68, 22)
        Me.SpecCheckBox03.TabIndex = 4
        Me.SpecCheckBox03.Text = "Spec 3"
        Me.SpecCheckBox03.UseVisualStyleBackColor = True
        '
        'SpecDateTimePicker03
        '
        Me.SpecDateTimePicker03.Location = New System.Drawing.Point(537, 3)
        Me.SpecDateTimePicker03.Name = "SpecDateTimePicker03"
        Me.SpecDateTimePicker03.Size = New System.Drawing.Size(150, 20)
        Me.SpecDateTimePicker03.TabIndex = 5
        Me.SpecDateTimePicker03.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'SpecCheckBox04
        '
        Me.SpecCheckBox04.Location = New System.Drawing.Point(3, 31)
        Me.SpecCheckBox04.Name = "SpecCheckBox04"
        Me.SpecCheckBox04.Size = New System.Drawing.Size(68, 22)
        Me.SpecCheckBox04.TabIndex = 6
        Me.SpecCheckBox04.Text = "Spec 4"
        Me.SpecCheckBox04.UseVisualStyleBackColor = True
        '
        'SpecDateTimePicker04
        '
        Me.SpecDateTimePicker04.Location = New System.Drawing.Point(77, 31)
        Me.SpecDateTimePicker04.Name = "SpecDateTimePicker04"
        Me.SpecDateTimePicker04.Size = New System.Drawing.Size(150, 20)
        Me.SpecDateTimePicker04.TabIndex = 7
        Me.SpecDateTimePicker04.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'SpecCheckBox05
        '
        Me.SpecCheckBox05.Location = New System.Drawing.Point(233, 31)
        Me.SpecCheckBox05.Name = "SpecCheckBox05"
        Me.SpecCheckBox05.Size = New System.Drawing.Size(68, 22)
        Me.SpecCheckBox05.TabIndex = 8
        Me.SpecCheckBox05.Text = "Spec 5"
        Me.SpecCheckBox05.UseVisualStyleBackColor = True
        '
        'SpecDateTimePicker05
        '
        Me.SpecDateTimePicker05.Location = New System.Drawing.Point(307, 31)
        Me.SpecDateTimePicker05.Name = "SpecDateTimePicker05"
        Me.SpecDateTimePicker05.Size = New System.Drawing.Size(150, 20)
        Me.SpecDateTimePicker05.TabIndex = 9
        Me.SpecDateTimePicker05.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'SpecCheckBox06
        '
        Me.SpecCheckBox06.Location = New System.Drawing.Point(463, 31)
        Me.SpecCheckBox06.Name = "SpecCheckBox06"
        Me.SpecCheckBox06.Size = New System.Drawing.Size(68, 22)
        Me.SpecCheckBox06.TabIndex = 10
        Me.SpecCheckBox06.Text = "Spec 6"
        Me.SpecCheckBox06.UseVisualStyleBackColor = True
        '
        'SpecDateTimePicker06
        '
        Me.SpecDateTimePicker06.Location = New System.Drawing.Point(537, 31)
        Me.SpecDateTimePicker06.Name = "SpecDateTimePicker06"
        Me.SpecDateTimePicker06.Size = New System.Drawing.Size(150, 20)
        Me.SpecDateTimePicker06.TabIndex = 11
        Me.SpecDateTimePicker06.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'SpecCheckBox07
        '
        Me.SpecCheckBox07.Location = New System.Drawing.Point(3, 59)
        Me.SpecCheckBox07.Name = "SpecCheckBox07"
        Me.SpecCheckBox07.Size = New System.Drawing.Size(68, 22)
        Me.SpecCheckBox07.TabIndex = 12
        Me.SpecCheckBox07.Text = "Spec 7"
        Me.SpecCheckBox07.UseVisualStyleBackColor = True
        '
        'SpecDateTimePicker07
        '
        Me.SpecDateTimePicker07.Location = New System.Drawing.Point(77, 59)
        Me.SpecDateTimePicker07.Name = "SpecDateTimePicker07"
        Me.SpecDateTimePicker07.Size = New System.Drawing.Size(150, 20)
        Me.SpecDateTimePicker07.TabIndex = 13
        Me.SpecDateTimePicker07.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'SpecCheckBox08
        '
        Me.SpecCheckBox08.Location = New System.Drawing.Point(233, 59)
        Me.SpecCheckBox08.Name = "SpecCheckBox08"
        Me.SpecCheckBox08.Size = New System.Drawing.Size(68, 22)
        Me.SpecCheckBox08.TabIndex = 14
        Me.SpecCheckBox08.Text = "Spec 8"
        Me.SpecCheckBox08.UseVisualStyleBackColor = True
        '
        'SpecDateTimePicker08
        '
        Me.SpecDateTimePicker08.Location = New System.Drawing.Point(307, 59)
        Me.SpecDateTimePicker08.Name = "SpecDateTimePicker08"
        Me.SpecDateTimePicker08.Size = New System.Drawing.Size(150, 20)
        Me.SpecDateTimePicker08.TabIndex = 15
        Me.SpecDateTimePicker08.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'SpecCheckBox09
        '
        Me.SpecCheckBox09.Location = New System.Drawing.Point(463, 59)
        Me.SpecCheckBox09.Name = "SpecCheckBox09"
        Me.SpecCheckBox09.Size = New System.Drawing.Size(68, 22)
        Me.SpecCheckBox09.TabIndex = 16
        Me.SpecCheckBox09.Text = "Spec 9"
        Me.SpecCheckBox09.UseVisualStyleBackColor = True
        '
        'SpecDateTimePicker09
        '
        Me.SpecDateTimePicker09.Location = New System.Drawing.Point(537, 59)
        Me.SpecDateTimePicker09.Name = "SpecDateTimePicker09"
        Me.SpecDateTimePicker09.Size = New System.Drawing.Size(150, 20)
        Me.SpecDateTimePicker09.TabIndex = 17
        Me.SpecDateTimePicker09.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'SpecCheckBox10
        '
        Me.SpecCheckBox10.Location = New System.Drawing.Point(3, 87)
        Me.SpecCheckBox10.Name = "SpecCheckBox10"
        Me.SpecCheckBox10.Size = New System.Drawing.Size(75, 22)
        Me.SpecCheckBox10.TabIndex = 18
        Me.SpecCheckBox10.Text = "Spec 10"
        Me.SpecCheckBox10.UseVisualStyleBackColor = True
        '
        'SpecDateTimePicker10
        '
        Me.SpecDateTimePicker10.Location = New System.Drawing.Point(84, 87)
        Me.SpecDateTimePicker10.Name = "SpecDateTimePicker10"
        Me.SpecDateTimePicker10.Size = New System.Drawing.Size(150, 20)
        Me.SpecDateTimePicker10.TabIndex = 19
        Me.SpecDateTimePicker10.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'SpecCheckBox11
        '
        Me.SpecCheckBox11.Location = New System.Drawing.Point(240, 87)
        Me.SpecCheckBox11.Name = "SpecCheckBox11"
        Me.SpecCheckBox11.Size = New System.Drawing.Size(75, 22)
        Me.SpecCheckBox11.TabIndex = 20
        Me.SpecCheckBox11.Text = "Spec 11"
        Me.SpecCheckBox11.UseVisualStyleBackColor = True
        '
        'SpecDateTimePicker11
        '
        Me.SpecDateTimePicker11.Location = New System.Drawing.Point(321, 87)
        Me.SpecDateTimePicker11.Name = "SpecDateTimePicker11"
        Me.SpecDateTimePicker11.Size = New System.Drawing.Size(150, 20)
        Me.SpecDateTimePicker11.TabIndex = 21
        Me.SpecDateTimePicker11.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'SpecCheckBox12
        '
        Me.SpecCheckBox12.Location = New System.Drawing.Point(477, 87)
        Me.SpecCheckBox12.Name = "SpecCheckBox12"
        Me.SpecCheckBox12.Size = New System.Drawing.Size(75, 22)
        Me.SpecCheckBox12.TabIndex = 22
        Me.SpecCheckBox12.Text = "Spec 12"
        Me.SpecCheckBox12.UseVisualStyleBackColor = True
        '
        'SpecDateTimePicker12
        '
        Me.SpecDateTimePicker12.Location = New System.Drawing.Point(558, 87)
        Me.SpecDateTimePicker12.Name = "SpecDateTimePicker12"
        Me.SpecDateTimePicker12.Size = New System.Drawing.Size(150, 20)
        Me.SpecDateTimePicker12.TabIndex = 23
        Me.SpecDateTimePicker12.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'SpecCheckBox13
        '
        Me.SpecCheckBox13.Location = New System.Drawing.Point(3, 115)
        Me.SpecCheckBox13.Name = "SpecCheckBox13"
        Me.SpecCheckBox13.Size = New System.Drawing.Size(75, 22)
        Me.SpecCheckBox13.TabIndex = 24
        Me.SpecCheckBox13.Text = "Spec 13"
        Me.SpecCheckBox13.UseVisualStyleBackColor = True
        '
        'SpecDateTimePicker13
        '
        Me.SpecDateTimePicker13.Location = New System.Drawing.Point(84, 115)
        Me.SpecDateTimePicker13.Name = "SpecDateTimePicker13"
        Me.SpecDateTimePicker13.Size = New System.Drawing.Size(150, 20)
        Me.SpecDateTimePicker13.TabIndex = 25
        Me.SpecDateTimePicker13.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'SpecCheckBox14
        '
        Me.SpecCheckBox14.Location = New System.Drawing.Point(240, 115)
        Me.SpecCheckBox14.Name = "SpecCheckBox14"
        Me.SpecCheckBox14.Size = New System.Drawing.Size(75, 22)
        Me.SpecCheckBox14.TabIndex = 26
        Me.SpecCheckBox14.Text = "Spec 14"
        Me.SpecCheckBox14.UseVisualStyleBackColor = True
        '
        'SpecDateTimePicker14
        '
        Me.SpecDateTimePicker14.Location = New System.Drawing.Point(321, 115)
        Me.SpecDateTimePicker14.Name = "SpecDateTimePicker14"
        Me.SpecDateTimePicker14.Size = New System.Drawing.Size(150, 20)
        Me.SpecDateTimePicker14.TabIndex = 27
        Me.SpecDateTimePicker14.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'SpecCheckBox15
        '
        Me.SpecCheckBox15.Location = New System.Drawing.Point(477, 115)
        Me.SpecCheckBox15.Name = "SpecCheckBox15"
        Me.SpecCheckBox15.Size = New System.Drawing.Size(75, 22)
        Me.SpecCheckBox15.TabIndex = 28
        Me.SpecCheckBox15.Text = "Spec 15"
        Me.SpecCheckBox15.UseVisualStyleBackColor = True
        '
        'SpecDateTimePicker15
        '
        Me.SpecDateTimePicker15.Location = New System.Drawing.Point(558, 115)
        Me.SpecDateTimePicker15.Name = "SpecDateTimePicker15"
        Me.SpecDateTimePicker15.Size = New System.Drawing.Size(150, 20)
        Me.SpecDateTimePicker15.TabIndex = 29
        Me.SpecDateTimePicker15.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'SpecCheckBox16
        '
        Me.SpecCheckBox16.Location = New System.Drawing.Point(3, 143)
        Me.SpecCheckBox16.Name = "SpecCheckBox16"
        Me.SpecCheckBox16.Size = New System.Drawing.Size(75, 22)
        Me.SpecCheckBox16.TabIndex = 30
        Me.SpecCheckBox16.Text = "Spec 16"
        Me.SpecCheckBox16.UseVisualStyleBackColor = True
        '
        'SpecDateTimePicker16
        '
        Me.SpecDateTimePicker16.Location = New System.Drawing.Point(84, 143)
        Me.SpecDateTimePicker16.Name = "SpecDateTimePicker16"
        Me.SpecDateTimePicker16.Size = New System.Drawing.Size(150, 20)
        Me.SpecDateTimePicker16.TabIndex = 31
        Me.SpecDateTimePicker16.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'SpecCheckBox17
        '
        Me.SpecCheckBox17.Location = New System.Drawing.Point(240, 143)
        Me.SpecCheckBox17.Name = "SpecCheckBox17"
        Me.SpecCheckBox17.Size = New System.Drawing.Size(75, 22)
        Me.SpecCheckBox17.TabIndex = 32
        Me.SpecCheckBox17.Text = "Spec 17"
        Me.SpecCheckBox17.UseVisualStyleBackColor = True
        '
        'SpecDateTimePicker17
        '
        Me.SpecDateTimePicker17.Location = New System.Drawing.Point(321, 143)
        Me.SpecDateTimePicker17.Name = "SpecDateTimePicker17"
        Me.SpecDateTimePicker17.Size = New System.Drawing.Size(150, 20)
        Me.SpecDateTimePicker17.TabIndex = 33
        Me.SpecDateTimePicker17.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'SpecCheckBox18
        '
        Me.SpecCheckBox18.Location = New System.Drawing.Point(477, 143)
        Me.SpecCheckBox18.Name = "SpecCheckBox18"
        Me.SpecCheckBox18.Size = New System.Drawing.Size(75, 22)
        Me.SpecCheckBox18.TabIndex = 34
        Me.SpecCheckBox18.Text = "Spec 18"
        Me.SpecCheckBox18.UseVisualStyleBackColor = True
        '
        'SpecDateTimePicker18
        '
        Me.SpecDateTimePicker18.Location = New System.Drawing.Point(558, 143)
        Me.SpecDateTimePicker18.Name = "SpecDateTimePicker18"
        Me.SpecDateTimePicker18.Size = New System.Drawing.Size(150, 20)
        Me.SpecDateTimePicker18.TabIndex = 35
        Me.SpecDateTimePicker18.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'SpecCheckBox19
        '
        Me.SpecCheckBox19.Location = New System.Drawing.Point(3, 171)
        Me.SpecCheckBox19.Name = "SpecCheckBox19"
        Me.SpecCheckBox19.Size = New System.Drawing.Size(75, 22)
        Me.SpecCheckBox19.TabIndex = 36
        Me.SpecCheckBox19.Text = "Spec 19"
        Me.SpecCheckBox19.UseVisualStyleBackColor = True
        '
        'SpecDateTimePicker19
        '
        Me.SpecDateTimePicker19.Location = New System.Drawing.Point(84, 171)
        Me.SpecDateTimePicker19.Name = "SpecDateTimePicker19"
        Me.SpecDateTimePicker19.Size = New System.Drawing.Size(150, 20)
        Me.SpecDateTimePicker19.TabIndex = 37
        Me.SpecDateTimePicker19.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'SpecCheckBox20
        '
        Me.SpecCheckBox20.Location = New System.Drawing.Point(240, 171)
        Me.SpecCheckBox20.Name = "SpecCheckBox20"
        Me.SpecCheckBox20.Size = New System.Drawing.Size(75, 22)
        Me.SpecCheckBox20.TabIndex = 38
        Me.SpecCheckBox20.Text = "Spec 20"
        Me.SpecCheckBox20.UseVisualStyleBackColor = True
        '
        'SpecDateTimePicker20
        '
        Me.SpecDateTimePicker20.Location = New System.Drawing.Point(321, 171)
        Me.SpecDateTimePicker20.Name = "SpecDateTimePicker20"
        Me.SpecDateTimePicker20.Size = New System.Drawing.Size(150, 20)
        Me.SpecDateTimePicker20.TabIndex = 39
        Me.SpecDateTimePicker20.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'SpecCheckBox21
        '
        Me.SpecCheckBox21.Location = New System.Drawing.Point(477, 171)
        Me.SpecCheckBox21.Name = "SpecCheckBox21"
        Me.SpecCheckBox21.Size = New System.Drawing.Size(75, 22)
        Me.SpecCheckBox21.TabIndex = 40
        Me.SpecCheckBox21.Text = "Spec 21"
        Me.SpecCheckBox21.UseVisualStyleBackColor = True
        '
        'SpecDateTimePicker21
        '
        Me.SpecDateTimePicker21.Location = New System.Drawing.Point(558, 171)
        Me.SpecDateTimePicker21.Name = "SpecDateTimePicker21"
        Me.SpecDateTimePicker21.Size = New System.Drawing.Size(150, 20)
        Me.SpecDateTimePicker21.TabIndex = 41
        Me.SpecDateTimePicker21.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'SpecCheckBox22
        '
        Me.SpecCheckBox22.Location = New System.Drawing.Point(3, 199)
        Me.SpecCheckBox22.Name = "SpecCheckBox22"
        Me.SpecCheckBox22.Size = New System.Drawing.Size(75, 22)
        Me.SpecCheckBox22.TabIndex = 42
        Me.SpecCheckBox22.Text = "Spec 22"
        Me.SpecCheckBox22.UseVisualStyleBackColor = True
        '
        'SpecDateTimePicker22
        '
        Me.SpecDateTimePicker22.Location = New System.Drawing.Point(84, 199)
        Me.SpecDateTimePicker22.Name = "SpecDateTimePicker22"
        Me.SpecDateTimePicker22.Size = New System.Drawing.Size(150, 20)
        Me.SpecDateTimePicker22.TabIndex = 43
        Me.SpecDateTimePicker22.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'SpecCheckBox23
        '
        Me.SpecCheckBox23.Location = New System.Drawing.Point(240, 199)
        Me.SpecCheckBox23.Name = "SpecCheckBox23"
        Me.SpecCheckBox23.Size = New System.Drawing.Size(75, 22)
        Me.SpecCheckBox23.TabIndex = 44
        Me.SpecCheckBox23.Text = "Spec 23"
        Me.SpecCheckBox23.UseVisualStyleBackColor = True
        '
        'SpecDateTimePicker23
        '
        Me.SpecDateTimePicker23.Location = New System.Drawing.Point(321, 199)
        Me.SpecDateTimePicker23.Name = "SpecDateTimePicker23"
        Me.SpecDateTimePicker23.Size = New System.Drawing.Size(150, 20)
        Me.SpecDateTimePicker23.TabIndex = 45
        Me.SpecDateTimePicker23.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'SpecCheckBox24
        '
        Me.SpecCheckBox24.Location = New System.Drawing.Point(477, 199)
        Me.SpecCheckBox24.Name = "SpecCheckBox24"
        Me.SpecCheckBox24.Size = New System.Drawing.Size(75, 22)
        Me.SpecCheckBox24.TabIndex = 46
        Me.SpecCheckBox24.Text = "Spec 24"
        Me.SpecCheckBox24.UseVisualStyleBackColor = True
        '
        'SpecDateTimePicker24
        '
        Me.SpecDateTimePicker24.Location = New System.Drawing.Point(558, 199)
        Me.SpecDateTimePicker24.Name = "SpecDateTimePicker24"
        Me.SpecDateTimePicker24.Size = New System.Drawing.Size(150, 20)
        Me.SpecDateTimePicker24.TabIndex = 47
        Me.SpecDateTimePicker24.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'SpecCheckBox25
        '
        Me.SpecCheckBox25.Location = New System.Drawing.Point(3, 227)
        Me.SpecCheckBox25.Name = "SpecCheckBox25"
        Me.SpecCheckBox25.Size = New System.Drawing.Size(75, 22)
        Me.SpecCheckBox25.TabIndex = 48
        Me.SpecCheckBox25.Text = "Spec 25"
        Me.SpecCheckBox25.UseVisualStyleBackColor = True
        '
        'SpecDateTimePicker25
        '
        Me.SpecDateTimePicker25.Location = New System.Drawing.Point(84, 227)
        Me.SpecDateTimePicker25.Name = "SpecDateTimePicker25"
        Me.SpecDateTimePicker25.Size = New System.Drawing.Size(150, 20)
        Me.SpecDateTimePicker25.TabIndex = 49
        Me.SpecDateTimePicker25.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'SpecCheckBox26
        '
        Me.SpecCheckBox26.Location = New System.Drawing.Point(240, 227)
        Me.SpecCheckBox26.Name = "SpecCheckBox26"
        Me.SpecCheckBox26.Size = New System.Drawing.Size(75, 22)
        Me.SpecCheckBox26.TabIndex = 50
        Me.SpecCheckBox26.Text = "Spec 26"
        Me.SpecCheckBox26.UseVisualStyleBackColor = True
        '
        'SpecDateTimePicker26
        '
        Me.SpecDateTimePicker26.Location = New System.Drawing.Point(321, 227)
        Me.SpecDateTimePicker26.Name = "SpecDateTimePicker26"
        Me.SpecDateTimePicker26.Size = New System.Drawing.Size(150, 20)
        Me.SpecDateTimePicker26.TabIndex = 51
        Me.SpecDateTimePicker26.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'PrintTrainingButton
        '
        Me.PrintTrainingButton.Location = New System.Drawing.Point(10, 420)
        Me.PrintTrainingButton.Name = "PrintTrainingButton"
        Me.PrintTrainingButton.Size = New System.Drawing.Size(220, 25)
        Me.PrintTrainingButton.TabIndex = 12
        Me.PrintTrainingButton.Text = "Print Training"
        Me.PrintTrainingButton.UseVisualStyleBackColor = True
        '
        'TrainingPreviewButton
        '
        Me.TrainingPreviewButton.Location = New System.Drawing.Point(236, 420)
        Me.TrainingPreviewButton.Name = "TrainingPreviewButton"
        Me.TrainingPreviewButton.Size = New System.Drawing.Size(132, 25)
        Me.TrainingPreviewButton.TabIndex = 13
        Me.TrainingPreviewButton.Text = "Training Preview"
        Me.TrainingPreviewButton.UseVisualStyleBackColor = True
        '
        'PrintAllOrgTrainingButton
        '
        Me.PrintAllOrgTrainingButton.Location = New System.Drawing.Point(374, 420)
        Me.PrintAllOrgTrainingButton.Name = "PrintAllOrgTrainingButton"
        Me.PrintAllOrgTrainingButton.Size = New System.Drawing.Size(220, 25)
        Me.PrintAllOrgTrainingButton.TabIndex = 14
        Me.PrintAllOrgTrainingButton.Text = "Print All Org Training"
        Me.PrintAllOrgTrainingButton.UseVisualStyleBackColor = True
        '
        'AllTrainingPreviewButton
        '
        Me.AllTrainingPreviewButton.Location = New System.Drawing.Point(600, 420)
        Me.AllTrainingPreviewButton.Name = "AllTrainingPreviewButton"
        Me.AllTrainingPreviewButton.Size = New System.Drawing.Size(160, 25)
        Me.AllTrainingPreviewButton.TabIndex = 15
        Me.AllTrainingPreviewButton.Text = "All Training Preview"
        Me.AllTrainingPreviewButton.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(766, 420)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(20, 20)
        Me.Label44.TabIndex = 16
        Me.Label44.Text = ""
        '
        'EquipmentPanel
        '
        Me.EquipmentPanel.Controls.Add(Me.KitSizeLabel1)
        Me.EquipmentPanel.Controls.Add(Me.KitSizeTextBox1)
        Me.EquipmentPanel.Controls.Add(Me.KitSizeLabel2)
        Me.EquipmentPanel.Controls.Add(Me.KitSizeTextBox2)
        Me.EquipmentPanel.Controls.Add(Me.KitSizeLabel3)
        Me.EquipmentPanel.Controls.Add(Me.KitSizeNumericUpDown3)
        Me.EquipmentPanel.Controls.Add(Me.KitIDLabel)
        Me.EquipmentPanel.Controls.Add(Me.KitSizeLabel4)
        Me.EquipmentPanel.Controls.Add(Me.KitTypeAndIDLabel)
        Me.EquipmentPanel.Controls.Add(Me.KitMakeTextBox)
        Me.EquipmentPanel.Controls.Add(Me.KitModelTextBox)
        Me.EquipmentPanel.Controls.Add(Me.KitNotesTextBox)
        Me.EquipmentPanel.Controls.Add(Me.KitPurchasedDateTimePicker)
        Me.EquipmentPanel.Controls.Add(Me.KitPurchasedFromTextBox)
        Me.EquipmentPanel.Controls.Add(Me.KitSerialaNumberTextBox)
        Me.EquipmentPanel.Controls.Add(Me.KitServiceTextBox)
        Me.EquipmentPanel.Controls.Add(Me.KitTypeTextBox)
        Me.EquipmentPanel.Controls.Add(Me.KitAllListPreviewButton)
        Me.EquipmentPanel.Controls.Add(Me.KitDefaultListPreviewButton)
        Me.EquipmentPanel.Controls.Add(Me.KitPreviewButton)
        Me.EquipmentPanel.Controls.Add(Me.PrintDefaultKitListButton)
        Me.EquipmentPanel.Controls.Add(Me.PrintKitCheckListButton)
        Me.EquipmentPanel.Controls.Add(Me.PrintKitCheckListPreviewButton)
        Me.EquipmentPanel.Controls.Add(Me.PrintKitDetailsButton)
        Me.EquipmentPanel.Controls.Add(Me.PrintKitListButton)
        Me.EquipmentPanel.Controls.Add(Me.Panel17)
        Me.EquipmentPanel.Controls.Add(Me.EquipmentListEditPanel)
        Me.EquipmentPanel.Controls.Add(Me.KitHoursPanel)
        Me.EquipmentPanel.Controls.Add(Me.KitInspectionPanel)
        Me.EquipmentPanel.Controls.Add(Me.KitOptionsPanel)
        Me.EquipmentPanel.Controls.Add(Me.Label114)
        Me.EquipmentPanel.Controls.Add(Me.Label117)
        Me.EquipmentPanel.Controls.Add(Me.Label119)
        Me.EquipmentPanel.Controls.Add(Me.Label120)
        Me.EquipmentPanel.Controls.Add(Me.Label123)
        Me.EquipmentPanel.Controls.Add(Me.Label136)
        Me.EquipmentPanel.Controls.Add(Me.Label138)
        Me.EquipmentPanel.Controls.Add(Me.Label152)
        Me.EquipmentPanel.Controls.Add(Me.Label158)
        Me.EquipmentPanel.Controls.Add(Me.Label161)
        Me.EquipmentPanel.AutoScroll = True
        Me.EquipmentPanel.Location = New System.Drawing.Point(4, 57)
        Me.EquipmentPanel.Name = "EquipmentPanel"
        Me.EquipmentPanel.Size = New System.Drawing.Size(762, 493)
        Me.EquipmentPanel.TabIndex = 4
        '
        'KitSizeLabel1
        '
        Me.KitSizeLabel1.Location = New System.Drawing.Point(3, 3)
        Me.KitSizeLabel1.Name = "KitSizeLabel1"
        Me.KitSizeLabel1.Size = New System.Drawing.Size(78, 20)
        Me.KitSizeLabel1.TabIndex = 0
        Me.KitSizeLabel1.Text = "Kit Size 1"
        '
        'KitSizeTextBox1
        '
        Me.KitSizeTextBox1.Location = New System.Drawing.Point(87, 3)
        Me.KitSizeTextBox1.Name = "KitSizeTextBox1"
        Me.KitSizeTextBox1.Size = New System.Drawing.Size(130, 20)
        Me.KitSizeTextBox1.TabIndex = 1
        '
        'KitSizeLabel2
        '
        Me.KitSizeLabel2.Location = New System.Drawing.Point(223, 3)
        Me.KitSizeLabel2.Name = "KitSizeLabel2"
        Me.KitSizeLabel2.Size = New System.Drawing.Size(78, 20)
        Me.KitSizeLabel2.TabIndex = 2
        Me.KitSizeLabel2.Text = "Kit Size 2"
        '
        'KitSizeTextBox2
        '
        Me.KitSizeTextBox2.Location = New System.Drawing.Point(307, 3)
        Me.KitSizeTextBox2.Name = "KitSizeTextBox2"
        Me.KitSizeTextBox2.Size = New System.Drawing.Size(130, 20)
        Me.KitSizeTextBox2.TabIndex = 3
        '
        'KitSizeLabel3
        '
        Me.KitSizeLabel3.Location = New System.Drawing.Point(443, 3)
        Me.KitSizeLabel3.Name = "KitSizeLabel3"
        Me.KitSizeLabel3.Size = New System.Drawing.Size(78, 20)
        Me.KitSizeLabel3.TabIndex = 4
        Me.KitSizeLabel3.Text = "Kit Size 3"
        '
        'KitSizeNumericUpDown3
        '
        Me.KitSizeNumericUpDown3.Location = New System.Drawing.Point(527, 3)
        Me.KitSizeNumericUpDown3.Name = "KitSizeNumericUpDown3"
        Me.KitSizeNumericUpDown3.Size = New System.Drawing.Size(60, 20)
        Me.KitSizeNumericUpDown3.TabIndex = 5
        Me.KitSizeNumericUpDown3.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'KitIDLabel
        '
        Me.KitIDLabel.Location = New System.Drawing.Point(119, 29)
        Me.KitIDLabel.Name = "KitIDLabel"
        Me.KitIDLabel.Size = New System.Drawing.Size(50, 20)
        Me.KitIDLabel.TabIndex = 6
        Me.KitIDLabel.Text = "Kit ID"
        '
        'KitSizeLabel4
        '
        Me.KitSizeLabel4.Location = New System.Drawing.Point(593, 3)
        Me.KitSizeLabel4.Name = "KitSizeLabel4"
        Me.KitSizeLabel4.Size = New System.Drawing.Size(30, 20)
        Me.KitSizeLabel4.TabIndex = 7
        Me.KitSizeLabel4.Text = "Kg"
        '
        'KitTypeAndIDLabel
        '
        Me.KitTypeAndIDLabel.Location = New System.Drawing.Point(3, 29)
        Me.KitTypeAndIDLabel.Name = "KitTypeAndIDLabel"
        Me.KitTypeAndIDLabel.Size = New System.Drawing.Size(113, 20)
        Me.KitTypeAndIDLabel.TabIndex = 8
        Me.KitTypeAndIDLabel.Text = "Kit Type And ID"
        '
        'KitMakeTextBox
        '
        Me.KitMakeTextBox.Location = New System.Drawing.Point(119, 55)
        Me.KitMakeTextBox.Name = "KitMakeTextBox"
        Me.KitMakeTextBox.Size = New System.Drawing.Size(130, 20)
        Me.KitMakeTextBox.TabIndex = 9
        '
        'KitModelTextBox
        '
        Me.KitModelTextBox.Location = New System.Drawing.Point(398, 55)
        Me.KitModelTextBox.Name = "KitModelTextBox"
        Me.KitModelTextBox.Size = New System.Drawing.Size(130, 20)
        Me.KitModelTextBox.TabIndex = 10
        '
        'KitNotesTextBox
        '
        Me.KitNotesTextBox.Location = New System.Drawing.Point(398, 133)
        Me.KitNotesTextBox.Name = "KitNotesTextBox"
        Me.KitNotesTextBox.Size = New System.Drawing.Size(260, 60)
        Me.KitNotesTextBox.TabIndex = 11
        Me.KitNotesTextBox.Multiline = True
        Me.KitNotesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'KitPurchasedDateTimePicker
        '
        Me.KitPurchasedDateTimePicker.Location = New System.Drawing.Point(119, 107)
        Me.KitPurchasedDateTimePicker.Name = "KitPurchasedDateTimePicker"
        Me.KitPurchasedDateTimePicker.Size = New System.Drawing.Size(150, 20)
        Me.KitPurchasedDateTimePicker.TabIndex = 12
        Me.KitPurchasedDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'KitPurchasedFromTextBox
        '
        Me.KitPurchasedFromTextBox.Location = New System.Drawing.Point(398, 107)
        Me.KitPurchasedFromTextBox.Name = "KitPurchasedFromTextBox"
        Me.KitPurchasedFromTextBox.Size = New System.Drawing.Size(130, 20)
        Me.KitPurchasedFromTextBox.TabIndex = 13
        '
        'KitSerialaNumberTextBox
        '
        Me.KitSerialaNumberTextBox.Location = New System.Drawing.Point(119, 81)
        Me.KitSerialaNumberTextBox.Name = "KitSerialaNumberTextBox"
        Me.KitSerialaNumberTextBox.Size = New System.Drawing.Size(130, 20)
        Me.KitSerialaNumberTextBox.TabIndex = 14
        '
        'KitServiceTextBox
        '
        Me.KitServiceTextBox.Location = New System.Drawing.Point(119, 133)
        Me.KitServiceTextBox.Name = "KitServiceTextBox"
        Me.KitServiceTextBox.Size = New System.Drawing.Size(130, 20)
        Me.KitServiceTextBox.TabIndex = 15
        '
        'KitTypeTextBox
        '
        Me.KitTypeTextBox.Location = New System.Drawing.Point(398, 81)
        Me.KitTypeTextBox.Name = "KitTypeTextBox"
        Me.KitTypeTextBox.Size = New System.Drawing.Size(130, 20)
        Me.KitTypeTextBox.TabIndex = 16
        '
        'KitAllListPreviewButton
        '
        Me.KitAllListPreviewButton.Location = New System.Drawing.Point(3, 199)
        Me.KitAllListPreviewButton.Name = "KitAllListPreviewButton"
        Me.KitAllListPreviewButton.Size = New System.Drawing.Size(160, 25)
        Me.KitAllListPreviewButton.TabIndex = 17
        Me.KitAllListPreviewButton.Text = "Kit All List Preview"
        Me.KitAllListPreviewButton.UseVisualStyleBackColor = True
        '
        'KitDefaultListPreviewButton
        '
        Me.KitDefaultListPreviewButton.Location = New System.Drawing.Point(169, 199)
        Me.KitDefaultListPreviewButton.Name = "KitDefaultListPreviewButton"
        Me.KitDefaultListPreviewButton.Size = New System.Drawing.Size(188, 25)
        Me.KitDefaultListPreviewButton.TabIndex = 18
        Me.KitDefaultListPreviewButton.Text = "Kit Default List Preview"
        Me.KitDefaultListPreviewButton.UseVisualStyleBackColor = True
        '
        'KitPreviewButton
        '
        Me.KitPreviewButton.Location = New System.Drawing.Point(363, 199)
        Me.KitPreviewButton.Name = "KitPreviewButton"
        Me.KitPreviewButton.Size = New System.Drawing.Size(97, 25)
        Me.KitPreviewButton.TabIndex = 19
        Me.KitPreviewButton.Text = "Kit Preview"
        Me.KitPreviewButton.UseVisualStyleBackColor = True
        '
        'PrintDefaultKitListButton
        '
        Me.PrintDefaultKitListButton.Location = New System.Drawing.Point(466, 199)
        Me.PrintDefaultKitListButton.Name = "PrintDefaultKitListButton"
        Me.PrintDefaultKitListButton.Size = New System.Drawing.Size(174, 25)
        Me.PrintDefaultKitListButton.TabIndex = 20
        Me.PrintDefaultKitListButton.Text = "Print Default Kit List"
        Me.PrintDefaultKitListButton.UseVisualStyleBackColor = True
        '
        'PrintKitCheckListButton
        '
        Me.PrintKitCheckListButton.Location = New System.Drawing.Point(3, 230)
        Me.PrintKitCheckListButton.Name = "PrintKitCheckListButton"
        Me.PrintKitCheckListButton.Size = New System.Drawing.Size(160, 25)
        Me.PrintKitCheckListButton.TabIndex = 21
        Me.PrintKitCheckListButton.Text = "Print Kit Check List"
        Me.PrintKitCheckListButton.UseVisualStyleBackColor = True
        '
        'PrintKitCheckListPreviewButton
        '
        Me.PrintKitCheckListPreviewButton.Location = New System.Drawing.Point(169, 230)
        Me.PrintKitCheckListPreviewButton.Name = "PrintKitCheckListPreviewButton"
        Me.PrintKitCheckListPreviewButton.Size = New System.Drawing.Size(216, 25)
        Me.PrintKitCheckListPreviewButton.TabIndex = 22
        Me.PrintKitCheckListPreviewButton.Text = "Print Kit Check List Preview"
        Me.PrintKitCheckListPreviewButton.UseVisualStyleBackColor = True
        '
        'PrintKitDetailsButton
        '
        Me.PrintKitDetailsButton.Location = New System.Drawing.Point(391, 230)
        Me.PrintKitDetailsButton.Name = "PrintKitDetailsButton"
        Me.PrintKitDetailsButton.Size = New System.Drawing.Size(139, 25)
        Me.PrintKitDetailsButton.TabIndex = 23
        Me.PrintKitDetailsButton.Text = "Print Kit Details"
        Me.PrintKitDetailsButton.UseVisualStyleBackColor = True
        '
        'PrintKitListButton
        '
        Me.PrintKitListButton.Location = New System.Drawing.Point(536, 230)
        Me.PrintKitListButton.Name = "PrintKitListButton"
        Me.PrintKitListButton.Size = New System.Drawing.Size(118, 25)
        Me.PrintKitListButton.TabIndex = 24
        Me.PrintKitListButton.Text = "Print Kit List"
        Me.PrintKitListButton.UseVisualStyleBackColor = True
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.KitDetailsListBox)
        Me.Panel17.Controls.Add(Me.KitTypeComboBox)
        Me.Panel17.Controls.Add(Me.AddKitDetailsButton)
        Me.Panel17.Controls.Add(Me.RemoveKitButton)
        Me.Panel17.Controls.Add(Me.Label113)
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Location = New System.Drawing.Point(3, 261)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(295, 223)
        Me.Panel17.TabIndex = 25
        '
        'KitDetailsListBox
        '
        Me.KitDetailsListBox.Location = New System.Drawing.Point(3, 3)
        Me.KitDetailsListBox.Name = "KitDetailsListBox"
        Me.KitDetailsListBox.Size = New System.Drawing.Size(150, 160)
        Me.KitDetailsListBox.TabIndex = 0
        Me.KitDetailsListBox.FormattingEnabled = True
        '
        'KitTypeComboBox
        '
        Me.KitTypeComboBox.Location = New System.Drawing.Point(159, 26)
        Me.KitTypeComboBox.Name = "KitTypeComboBox"
        Me.KitTypeComboBox.Size = New System.Drawing.Size(130, 21)
        Me.KitTypeComboBox.TabIndex = 1
        '
        'AddKitDetailsButton
        '
        Me.AddKitDetailsButton.Location = New System.Drawing.Point(3, 169)
        Me.AddKitDetailsButton.Name = "AddKitDetailsButton"
        Me.AddKitDetailsButton.Size = New System.Drawing.Size(125, 25)
        Me.AddKitDetailsButton.TabIndex = 2
        Me.AddKitDetailsButton.Text = "Add Kit Details"
        Me.AddKitDetailsButton.UseVisualStyleBackColor = True
        '
        'RemoveKitButton
        '
        Me.RemoveKitButton.Location = New System.Drawing.Point(134, 169)
        Me.RemoveKitButton.Name = "RemoveKitButton"
        Me.RemoveKitButton.Size = New System.Drawing.Size(90, 25)
        Me.RemoveKitButton.TabIndex = 3
        Me.RemoveKitButton.Text = "Remove Kit"
        Me.RemoveKitButton.UseVisualStyleBackColor = True
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(159, 3)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(130, 20)
        Me.Label113.TabIndex = 4
        Me.Label113.Text = "Kit Type"
        '
        'EquipmentListEditPanel
        '
        Me.EquipmentListEditPanel.Controls.Add(Me.EditEquipmentListComboBox)
        Me.EquipmentListEditPanel.Controls.Add(Me.EditEquipmentListTextBox)
        Me.EquipmentListEditPanel.Controls.Add(Me.EditEquipmentListAddButton)
        Me.EquipmentListEditPanel.Controls.Add(Me.EditEquipmentListRemoveButton)
        Me.EquipmentListEditPanel.Controls.Add(Me.Label31)
        Me.EquipmentListEditPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EquipmentListEditPanel.Location = New System.Drawing.Point(3, 490)
        Me.EquipmentListEditPanel.Name = "EquipmentListEditPanel"
        Me.EquipmentListEditPanel.Size = New System.Drawing.Size(396, 84)
        Me.EquipmentListEditPanel.TabIndex = 26
        '
        'EditEquipmentListComboBox
        '
        Me.EditEquipmentListComboBox.Location = New System.Drawing.Point(3, 3)
        Me.EditEquipmentListComboBox.Name = "EditEquipmentListComboBox"
        Me.EditEquipmentListComboBox.Size = New System.Drawing.Size(130, 21)
        Me.EditEquipmentListComboBox.TabIndex = 0
        '
        'EditEquipmentListTextBox
        '
        Me.EditEquipmentListTextBox.Location = New System.Drawing.Point(139, 3)
        Me.EditEquipmentListTextBox.Name = "EditEquipmentListTextBox"
        Me.EditEquipmentListTextBox.Size = New System.Drawing.Size(130, 20)
        Me.EditEquipmentListTextBox.TabIndex = 1
        '
        'EditEquipmentListAddButton
        '
        Me.EditEquipmentListAddButton.Location = New System.Drawing.Point(3, 30)
        Me.EditEquipmentListAddButton.Name = "EditEquipmentListAddButton"
        Me.EditEquipmentListAddButton.Size = New System.Drawing.Size(181, 25)
        Me.EditEquipmentListAddButton.TabIndex = 2
        Me.EditEquipmentListAddButton.Text = "Edit Equipment List Add"
        Me.EditEquipmentListAddButton.UseVisualStyleBackColor = True
        '
        'EditEquipmentListRemoveButton
        '
        Me.EditEquipmentListRemoveButton.Location = New System.Drawing.Point(190, 30)
        Me.EditEquipmentListRemoveButton.Name = "EditEquipmentListRemoveButton"
        Me.EditEquipmentListRemoveButton.Size = New System.Drawing.Size(200, 25)
        Me.EditEquipmentListRemoveButton.TabIndex = 3
        Me.EditEquipmentListRemoveButton.Text = "Edit Equipment List Remove"
        Me.EditEquipmentListRemoveButton.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(3, 61)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(20, 20)
        Me.Label31.TabIndex = 4
        Me.Label31.Text = ""
        '
        'KitHoursPanel
        '
        Me.KitHoursPanel.Controls.Add(Me.KitHoursSinceMecInsLabel)
        Me.KitHoursPanel.Controls.Add(Me.KitHoursSinceSerInsLabel)
        Me.KitHoursPanel.Controls.Add(Me.KitHoursSinceVisInsLabel)
        Me.KitHoursPanel.Controls.Add(Me.KitTotalDivedHoursLabel)
        Me.KitHoursPanel.Controls.Add(Me.KitHoursButton)
        Me.KitHoursPanel.Controls.Add(Me.Label149)
        Me.KitHoursPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KitHoursPanel.Location = New System.Drawing.Point(3, 690)
        Me.KitHoursPanel.Name = "KitHoursPanel"
        Me.KitHoursPanel.Size = New System.Drawing.Size(723, 60)
        Me.KitHoursPanel.TabIndex = 27
        '
        'KitHoursSinceMecInsLabel
        '
        Me.KitHoursSinceMecInsLabel.Location = New System.Drawing.Point(101, 3)
        Me.KitHoursSinceMecInsLabel.Name = "KitHoursSinceMecInsLabel"
        Me.KitHoursSinceMecInsLabel.Size = New System.Drawing.Size(150, 20)
        Me.KitHoursSinceMecInsLabel.TabIndex = 0
        Me.KitHoursSinceMecInsLabel.Text = "Kit Hours Since Mec Ins"
        '
        'KitHoursSinceSerInsLabel
        '
        Me.KitHoursSinceSerInsLabel.Location = New System.Drawing.Point(257, 3)
        Me.KitHoursSinceSerInsLabel.Name = "KitHoursSinceSerInsLabel"
        Me.KitHoursSinceSerInsLabel.Size = New System.Drawing.Size(150, 20)
        Me.KitHoursSinceSerInsLabel.TabIndex = 1
        Me.KitHoursSinceSerInsLabel.Text = "Kit Hours Since Ser Ins"
        '
        'KitHoursSinceVisInsLabel
        '
        Me.KitHoursSinceVisInsLabel.Location = New System.Drawing.Point(413, 3)
        Me.KitHoursSinceVisInsLabel.Name = "KitHoursSinceVisInsLabel"
        Me.KitHoursSinceVisInsLabel.Size = New System.Drawing.Size(150, 20)
        Me.KitHoursSinceVisInsLabel.TabIndex = 2
        Me.KitHoursSinceVisInsLabel.Text = "Kit Hours Since Vis Ins"
        '
        'KitTotalDivedHoursLabel
        '
        Me.KitTotalDivedHoursLabel.Location = New System.Drawing.Point(569, 3)
        Me.KitTotalDivedHoursLabel.Name = "KitTotalDivedHoursLabel"
        Me.KitTotalDivedHoursLabel.Size = New System.Drawing.Size(150, 20)
        Me.KitTotalDivedHoursLabel.TabIndex = 3
        Me.KitTotalDivedHoursLabel.Text = "Kit Total Dived Hours"
        '
        'KitHoursButton
        '
        Me.KitHoursButton.Location = New System.Drawing.Point(3, 29)
        Me.KitHoursButton.Name = "KitHoursButton"
        Me.KitHoursButton.Size = New System.Drawing.Size(83, 25)
        Me.KitHoursButton.TabIndex = 4
        Me.KitHoursButton.Text = "Kit Hours"
        Me.KitHoursButton.UseVisualStyleBackColor = True
        '
        'Label149
        '
        Me.Label149.Location = New System.Drawing.Point(3, 3)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(95, 20)
        Me.Label149.TabIndex = 5
        Me.Label149.Text = "Dive Hours Since"
        '
        'KitInspectionPanel
        '
        Me.KitInspectionPanel.Controls.Add(Me.KitLastMecDateTimePicker)
        Me.KitInspectionPanel.Controls.Add(Me.KitLastSerDateTimePicker)
        Me.KitInspectionPanel.Controls.Add(Me.KitLastVisDateTimePicker)
        Me.KitInspectionPanel.Controls.Add(Me.KitNextMecDateTimePicker)
        Me.KitInspectionPanel.Controls.Add(Me.KitNextSerDateTimePicker)
        Me.KitInspectionPanel.Controls.Add(Me.KitNextVisDateTimePicker)
        Me.KitInspectionPanel.Controls.Add(Me.KitRecMecComboBox)
        Me.KitInspectionPanel.Controls.Add(Me.KitRecSerComboBox)
        Me.KitInspectionPanel.Controls.Add(Me.KitRecVisComboBox)
        Me.KitInspectionPanel.Controls.Add(Me.Label139)
        Me.KitInspectionPanel.Controls.Add(Me.Label140)
        Me.KitInspectionPanel.Controls.Add(Me.Label141)
        Me.KitInspectionPanel.Controls.Add(Me.Label142)
        Me.KitInspectionPanel.Controls.Add(Me.Label143)
        Me.KitInspectionPanel.Controls.Add(Me.Label144)
        Me.KitInspectionPanel.Controls.Add(Me.Label147)
        Me.KitInspectionPanel.Controls.Add(Me.Label148)
        Me.KitInspectionPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KitInspectionPanel.Location = New System.Drawing.Point(3, 580)
        Me.KitInspectionPanel.Name = "KitInspectionPanel"
        Me.KitInspectionPanel.Size = New System.Drawing.Size(723, 104)
        Me.KitInspectionPanel.TabIndex = 28
        '
        'KitLastMecDateTimePicker
        '
        Me.KitLastMecDateTimePicker.Location = New System.Drawing.Point(101, 26)
        Me.KitLastMecDateTimePicker.Name = "KitLastMecDateTimePicker"
        Me.KitLastMecDateTimePicker.Size = New System.Drawing.Size(150, 20)
        Me.KitLastMecDateTimePicker.TabIndex = 0
        Me.KitLastMecDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'KitLastSerDateTimePicker
        '
        Me.KitLastSerDateTimePicker.Location = New System.Drawing.Point(257, 26)
        Me.KitLastSerDateTimePicker.Name = "KitLastSerDateTimePicker"
        Me.KitLastSerDateTimePicker.Size = New System.Drawing.Size(150, 20)
        Me.KitLastSerDateTimePicker.TabIndex = 1
        Me.KitLastSerDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'KitLastVisDateTimePicker
        '
        Me.KitLastVisDateTimePicker.Location = New System.Drawing.Point(413, 26)
        Me.KitLastVisDateTimePicker.Name = "KitLastVisDateTimePicker"
        Me.KitLastVisDateTimePicker.Size = New System.Drawing.Size(150, 20)
        Me.KitLastVisDateTimePicker.TabIndex = 2
        Me.KitLastVisDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'KitNextMecDateTimePicker
        '
        Me.KitNextMecDateTimePicker.Location = New System.Drawing.Point(101, 78)
        Me.KitNextMecDateTimePicker.Name = "KitNextMecDateTimePicker"
        Me.KitNextMecDateTimePicker.Size = New System.Drawing.Size(150, 20)
        Me.KitNextMecDateTimePicker.TabIndex = 3
        Me.KitNextMecDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'KitNextSerDateTimePicker
        '
        Me.KitNextSerDateTimePicker.Location = New System.Drawing.Point(257, 78)
        Me.KitNextSerDateTimePicker.Name = "KitNextSerDateTimePicker"
        Me.KitNextSerDateTimePicker.Size = New System.Drawing.Size(150, 20)
        Me.KitNextSerDateTimePicker.TabIndex = 4
        Me.KitNextSerDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'KitNextVisDateTimePicker
        '
        Me.KitNextVisDateTimePicker.Location = New System.Drawing.Point(413, 78)
        Me.KitNextVisDateTimePicker.Name = "KitNextVisDateTimePicker"
        Me.KitNextVisDateTimePicker.Size = New System.Drawing.Size(150, 20)
        Me.KitNextVisDateTimePicker.TabIndex = 5
        Me.KitNextVisDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'KitRecMecComboBox
        '
        Me.KitRecMecComboBox.Location = New System.Drawing.Point(101, 52)
        Me.KitRecMecComboBox.Name = "KitRecMecComboBox"
        Me.KitRecMecComboBox.Size = New System.Drawing.Size(130, 21)
        Me.KitRecMecComboBox.TabIndex = 6
        '
        'KitRecSerComboBox
        '
        Me.KitRecSerComboBox.Location = New System.Drawing.Point(257, 52)
        Me.KitRecSerComboBox.Name = "KitRecSerComboBox"
        Me.KitRecSerComboBox.Size = New System.Drawing.Size(130, 21)
        Me.KitRecSerComboBox.TabIndex = 7
        '
        'KitRecVisComboBox
        '
        Me.KitRecVisComboBox.Location = New System.Drawing.Point(413, 52)
        Me.KitRecVisComboBox.Name = "KitRecVisComboBox"
        Me.KitRecVisComboBox.Size = New System.Drawing.Size(130, 21)
        Me.KitRecVisComboBox.TabIndex = 8
        '
        'Label139
        '
        Me.Label139.Location = New System.Drawing.Point(101, 3)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(150, 20)
        Me.Label139.TabIndex = 9
        Me.Label139.Text = "Mechanical"
        '
        'Label140
        '
        Me.Label140.Location = New System.Drawing.Point(257, 3)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(150, 20)
        Me.Label140.TabIndex = 10
        Me.Label140.Text = "Service"
        '
        'Label141
        '
        Me.Label141.Location = New System.Drawing.Point(413, 3)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(150, 20)
        Me.Label141.TabIndex = 11
        Me.Label141.Text = "Visual"
        '
        'Label142
        '
        Me.Label142.Location = New System.Drawing.Point(3, 26)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(95, 20)
        Me.Label142.TabIndex = 12
        Me.Label142.Text = "Last"
        '
        'Label143
        '
        Me.Label143.Location = New System.Drawing.Point(3, 52)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(95, 20)
        Me.Label143.TabIndex = 13
        Me.Label143.Text = "Interval"
        '
        'Label144
        '
        Me.Label144.Location = New System.Drawing.Point(3, 78)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(95, 20)
        Me.Label144.TabIndex = 14
        Me.Label144.Text = "Next"
        '
        'Label147
        '
        Me.Label147.Location = New System.Drawing.Point(569, 3)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(150, 20)
        Me.Label147.TabIndex = 15
        Me.Label147.Text = "Total Dived Hours"
        '
        'Label148
        '
        Me.Label148.Location = New System.Drawing.Point(185, 56)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(20, 20)
        Me.Label148.TabIndex = 16
        Me.Label148.Text = ""
        '
        'KitOptionsPanel
        '
        Me.KitOptionsPanel.Controls.Add(Me.KitCheckListCheckBox)
        Me.KitOptionsPanel.Controls.Add(Me.KitDispossessedCheckBox)
        Me.KitOptionsPanel.Controls.Add(Me.KitDispossessedDateTimePicker)
        Me.KitOptionsPanel.Controls.Add(Me.KitPartOfDefaultCheckBox)
        Me.KitOptionsPanel.Controls.Add(Me.Label153)
        Me.KitOptionsPanel.Controls.Add(Me.Label154)
        Me.KitOptionsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KitOptionsPanel.Location = New System.Drawing.Point(3, 754)
        Me.KitOptionsPanel.Name = "KitOptionsPanel"
        Me.KitOptionsPanel.Size = New System.Drawing.Size(598, 54)
        Me.KitOptionsPanel.TabIndex = 29
        '
        'KitCheckListCheckBox
        '
        Me.KitCheckListCheckBox.Location = New System.Drawing.Point(3, 3)
        Me.KitCheckListCheckBox.Name = "KitCheckListCheckBox"
        Me.KitCheckListCheckBox.Size = New System.Drawing.Size(124, 22)
        Me.KitCheckListCheckBox.TabIndex = 0
        Me.KitCheckListCheckBox.Text = "Kit Check List"
        Me.KitCheckListCheckBox.UseVisualStyleBackColor = True
        '
        'KitDispossessedCheckBox
        '
        Me.KitDispossessedCheckBox.Location = New System.Drawing.Point(133, 3)
        Me.KitDispossessedCheckBox.Name = "KitDispossessedCheckBox"
        Me.KitDispossessedCheckBox.Size = New System.Drawing.Size(138, 22)
        Me.KitDispossessedCheckBox.TabIndex = 1
        Me.KitDispossessedCheckBox.Text = "Kit Dispossessed"
        Me.KitDispossessedCheckBox.UseVisualStyleBackColor = True
        '
        'KitDispossessedDateTimePicker
        '
        Me.KitDispossessedDateTimePicker.Location = New System.Drawing.Point(277, 3)
        Me.KitDispossessedDateTimePicker.Name = "KitDispossessedDateTimePicker"
        Me.KitDispossessedDateTimePicker.Size = New System.Drawing.Size(150, 20)
        Me.KitDispossessedDateTimePicker.TabIndex = 2
        Me.KitDispossessedDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'KitPartOfDefaultCheckBox
        '
        Me.KitPartOfDefaultCheckBox.Location = New System.Drawing.Point(433, 3)
        Me.KitPartOfDefaultCheckBox.Name = "KitPartOfDefaultCheckBox"
        Me.KitPartOfDefaultCheckBox.Size = New System.Drawing.Size(159, 22)
        Me.KitPartOfDefaultCheckBox.TabIndex = 3
        Me.KitPartOfDefaultCheckBox.Text = "Kit Part Of Default"
        Me.KitPartOfDefaultCheckBox.UseVisualStyleBackColor = True
        '
        'Label153
        '
        Me.Label153.Location = New System.Drawing.Point(3, 31)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(20, 20)
        Me.Label153.TabIndex = 4
        Me.Label153.Text = ""
        '
        'Label154
        '
        Me.Label154.Location = New System.Drawing.Point(29, 31)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(20, 20)
        Me.Label154.TabIndex = 5
        Me.Label154.Text = ""
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(3, 55)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(110, 20)
        Me.Label114.TabIndex = 30
        Me.Label114.Text = "Make"
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(285, 55)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(110, 20)
        Me.Label117.TabIndex = 31
        Me.Label117.Text = "Model"
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(3, 81)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(110, 20)
        Me.Label119.TabIndex = 32
        Me.Label119.Text = "Serial Number"
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(285, 81)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(110, 20)
        Me.Label120.TabIndex = 33
        Me.Label120.Text = "Type"
        '
        'Label123
        '
        Me.Label123.Location = New System.Drawing.Point(3, 107)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(110, 20)
        Me.Label123.TabIndex = 34
        Me.Label123.Text = "Date Purchased"
        '
        'Label136
        '
        Me.Label136.Location = New System.Drawing.Point(285, 107)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(110, 20)
        Me.Label136.TabIndex = 35
        Me.Label136.Text = "Purchased From"
        '
        'Label138
        '
        Me.Label138.Location = New System.Drawing.Point(3, 133)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(110, 20)
        Me.Label138.TabIndex = 36
        Me.Label138.Text = "Service Instructions"
        '
        'Label152
        '
        Me.Label152.Location = New System.Drawing.Point(285, 133)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(110, 20)
        Me.Label152.TabIndex = 37
        Me.Label152.Text = "Notes"
        '
        'Label158
        '
        Me.Label158.Location = New System.Drawing.Point(211, 814)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(20, 20)
        Me.Label158.TabIndex = 38
        Me.Label158.Text = ""
        '
        'Label161
        '
        Me.Label161.Location = New System.Drawing.Point(237, 814)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(20, 20)
        Me.Label161.TabIndex = 39
        Me.Label161.Text = ""
        '
        'BuddyPanel
        '
        Me.BuddyPanel.Controls.Add(Me.BuddyCountryLabel)
        Me.BuddyPanel.Controls.Add(Me.BuddyCountryTextBox)
        Me.BuddyPanel.Controls.Add(Me.BuddyCountyLabel)
        Me.BuddyPanel.Controls.Add(Me.BuddyCountyTextBox)
        Me.BuddyPanel.Controls.Add(Me.BuddyHouseNumberLabel)
        Me.BuddyPanel.Controls.Add(Me.BuddyHouseNumberTextBox)
        Me.BuddyPanel.Controls.Add(Me.BuddyMobileNumberLabel)
        Me.BuddyPanel.Controls.Add(Me.BuddyMobileNumberTextBox)
        Me.BuddyPanel.Controls.Add(Me.BuddyPostCodeLabel)
        Me.BuddyPanel.Controls.Add(Me.BuddyPostCodeTextBox)
        Me.BuddyPanel.Controls.Add(Me.BuddyStreetLabel)
        Me.BuddyPanel.Controls.Add(Me.BuddyStreetTextBox)
        Me.BuddyPanel.Controls.Add(Me.BuddyTownLabel)
        Me.BuddyPanel.Controls.Add(Me.BuddyTownTextBox)
        Me.BuddyPanel.Controls.Add(Me.BuddyPhotoLocationLabel)
        Me.BuddyPanel.Controls.Add(Me.FirstAndLastNameLabel)
        Me.BuddyPanel.Controls.Add(Me.BuddyListBox)
        Me.BuddyPanel.Controls.Add(Me.BuddyPictureBox)
        Me.BuddyPanel.Controls.Add(Me.BuddyAddressTextBox)
        Me.BuddyPanel.Controls.Add(Me.BuddyCertificationTextBox)
        Me.BuddyPanel.Controls.Add(Me.BuddyClubAddressTextBox)
        Me.BuddyPanel.Controls.Add(Me.BuddyClubEMailTextBox)
        Me.BuddyPanel.Controls.Add(Me.BuddyClubNameTextBox)
        Me.BuddyPanel.Controls.Add(Me.BuddyClubPhoneNumberTextBox)
        Me.BuddyPanel.Controls.Add(Me.BuddyClubWebPageTextBox)
        Me.BuddyPanel.Controls.Add(Me.BuddyEMailTextBox)
        Me.BuddyPanel.Controls.Add(Me.BuddyFirstNameTextBox)
        Me.BuddyPanel.Controls.Add(Me.BuddyLastNameTextBox)
        Me.BuddyPanel.Controls.Add(Me.BuddyNotesTextBox)
        Me.BuddyPanel.Controls.Add(Me.BuddyOganizationComboBox)
        Me.BuddyPanel.Controls.Add(Me.BuddyPhoneNumberTextBox)
        Me.BuddyPanel.Controls.Add(Me.BuddyQualificationComboBox)
        Me.BuddyPanel.Controls.Add(Me.BuddyWebPageTextBox)
        Me.BuddyPanel.Controls.Add(Me.BuddyMailToButton)
        Me.BuddyPanel.Controls.Add(Me.BuddyMapButton)
        Me.BuddyPanel.Controls.Add(Me.BuddyWebLinkButton)
        Me.BuddyPanel.Controls.Add(Me.ChooseClubButton)
        Me.BuddyPanel.Controls.Add(Me.LoadBuddyPhotoButton)
        Me.BuddyPanel.Controls.Add(Me.PreviewBuddyDetailsButton)
        Me.BuddyPanel.Controls.Add(Me.PreviewBuddyListButton)
        Me.BuddyPanel.Controls.Add(Me.PrintBuddyDetailsButton)
        Me.BuddyPanel.Controls.Add(Me.PrintBuddyListButton)
        Me.BuddyPanel.Controls.Add(Me.RemoveBuddyPhotoButton)
        Me.BuddyPanel.Controls.Add(Me.Label26)
        Me.BuddyPanel.Controls.Add(Me.Label28)
        Me.BuddyPanel.Controls.Add(Me.Label29)
        Me.BuddyPanel.Controls.Add(Me.BuddyListToolStrip)
        '
        'BuddyListToolStrip
        '
        Me.BuddyListToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.BuddyListToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BuddyListToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BuddyListBindingNavigatorMoveFirstItem, Me.BuddyListBindingNavigatorMovePreviousItem, Me.BuddyListBindingNavigatorToolStripSeparator1, Me.BuddyListBindingNavigatorCurrentPositionItem, Me.BuddyListBindingNavigatorToalNumberOfItems, Me.BuddyListBindingNavigatorToolStripSeparator2, Me.BuddyListBindingNavigatorMoveNextItem, Me.BuddyListBindingNavigatorMoveLastItem, Me.BuddyListBindingNavigatorToolStripSeparator3, Me.BuddyListBindingNavigatorAddNewItem, Me.BuddyListBindingNavigatorDeleteItem})
        Me.BuddyListToolStrip.Location = New System.Drawing.Point(8, 512)
        Me.BuddyListToolStrip.Name = "BuddyListToolStrip"
        Me.BuddyListToolStrip.Size = New System.Drawing.Size(400, 25)
        Me.BuddyListToolStrip.Text = "Buddies"
        'The buddy list's navigator (DiveLogVariables) works through these items.
        BuddyListBindingNavigator.MoveFirstItem = Me.BuddyListBindingNavigatorMoveFirstItem
        BuddyListBindingNavigator.MovePreviousItem = Me.BuddyListBindingNavigatorMovePreviousItem
        BuddyListBindingNavigator.PositionItem = Me.BuddyListBindingNavigatorCurrentPositionItem
        BuddyListBindingNavigator.CountItem = Me.BuddyListBindingNavigatorToalNumberOfItems
        BuddyListBindingNavigator.MoveNextItem = Me.BuddyListBindingNavigatorMoveNextItem
        BuddyListBindingNavigator.MoveLastItem = Me.BuddyListBindingNavigatorMoveLastItem
        BuddyListBindingNavigator.AddNewItem = Me.BuddyListBindingNavigatorAddNewItem
        BuddyListBindingNavigator.DeleteItem = Me.BuddyListBindingNavigatorDeleteItem
        Me.BuddyPanel.AutoScroll = True
        Me.BuddyPanel.Location = New System.Drawing.Point(4, 57)
        Me.BuddyPanel.Name = "BuddyPanel"
        Me.BuddyPanel.Size = New System.Drawing.Size(762, 493)
        Me.BuddyPanel.TabIndex = 5
        '
        'BuddyCountryLabel
        '
        Me.BuddyCountryLabel.Location = New System.Drawing.Point(3, 3)
        Me.BuddyCountryLabel.Name = "BuddyCountryLabel"
        Me.BuddyCountryLabel.Size = New System.Drawing.Size(99, 20)
        Me.BuddyCountryLabel.TabIndex = 0
        Me.BuddyCountryLabel.Text = "Buddy Country"
        '
        'BuddyCountryTextBox
        '
        Me.BuddyCountryTextBox.Location = New System.Drawing.Point(108, 3)
        Me.BuddyCountryTextBox.Name = "BuddyCountryTextBox"
        Me.BuddyCountryTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BuddyCountryTextBox.TabIndex = 1
        '
        'BuddyCountyLabel
        '
        Me.BuddyCountyLabel.Location = New System.Drawing.Point(244, 3)
        Me.BuddyCountyLabel.Name = "BuddyCountyLabel"
        Me.BuddyCountyLabel.Size = New System.Drawing.Size(57, 20)
        Me.BuddyCountyLabel.TabIndex = 2
        Me.BuddyCountyLabel.Text = "County:"
        '
        'BuddyCountyTextBox
        '
        Me.BuddyCountyTextBox.Location = New System.Drawing.Point(307, 3)
        Me.BuddyCountyTextBox.Name = "BuddyCountyTextBox"
        Me.BuddyCountyTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BuddyCountyTextBox.TabIndex = 3
        '
        'BuddyHouseNumberLabel
        '
        Me.BuddyHouseNumberLabel.Location = New System.Drawing.Point(443, 3)
        Me.BuddyHouseNumberLabel.Name = "BuddyHouseNumberLabel"
        Me.BuddyHouseNumberLabel.Size = New System.Drawing.Size(134, 20)
        Me.BuddyHouseNumberLabel.TabIndex = 4
        Me.BuddyHouseNumberLabel.Text = "Buddy House Number"
        '
        'BuddyHouseNumberTextBox
        '
        Me.BuddyHouseNumberTextBox.Location = New System.Drawing.Point(583, 3)
        Me.BuddyHouseNumberTextBox.Name = "BuddyHouseNumberTextBox"
        Me.BuddyHouseNumberTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BuddyHouseNumberTextBox.TabIndex = 5
        '
        'BuddyMobileNumberLabel
        '
        Me.BuddyMobileNumberLabel.Location = New System.Drawing.Point(3, 29)
        Me.BuddyMobileNumberLabel.Name = "BuddyMobileNumberLabel"
        Me.BuddyMobileNumberLabel.Size = New System.Drawing.Size(141, 20)
        Me.BuddyMobileNumberLabel.TabIndex = 6
        Me.BuddyMobileNumberLabel.Text = "Buddy Mobile Number"
        '
        'BuddyMobileNumberTextBox
        '
        Me.BuddyMobileNumberTextBox.Location = New System.Drawing.Point(150, 29)
        Me.BuddyMobileNumberTextBox.Name = "BuddyMobileNumberTextBox"
        Me.BuddyMobileNumberTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BuddyMobileNumberTextBox.TabIndex = 7
        '
        'BuddyPostCodeLabel
        '
        Me.BuddyPostCodeLabel.Location = New System.Drawing.Point(286, 29)
        Me.BuddyPostCodeLabel.Name = "BuddyPostCodeLabel"
        Me.BuddyPostCodeLabel.Size = New System.Drawing.Size(71, 20)
        Me.BuddyPostCodeLabel.TabIndex = 8
        Me.BuddyPostCodeLabel.Text = "Post Code"
        '
        'BuddyPostCodeTextBox
        '
        Me.BuddyPostCodeTextBox.Location = New System.Drawing.Point(363, 29)
        Me.BuddyPostCodeTextBox.Name = "BuddyPostCodeTextBox"
        Me.BuddyPostCodeTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BuddyPostCodeTextBox.TabIndex = 9
        '
        'BuddyStreetLabel
        '
        Me.BuddyStreetLabel.Location = New System.Drawing.Point(499, 29)
        Me.BuddyStreetLabel.Name = "BuddyStreetLabel"
        Me.BuddyStreetLabel.Size = New System.Drawing.Size(92, 20)
        Me.BuddyStreetLabel.TabIndex = 10
        Me.BuddyStreetLabel.Text = "Buddy Street"
        '
        'BuddyStreetTextBox
        '
        Me.BuddyStreetTextBox.Location = New System.Drawing.Point(597, 29)
        Me.BuddyStreetTextBox.Name = "BuddyStreetTextBox"
        Me.BuddyStreetTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BuddyStreetTextBox.TabIndex = 11
        '
        'BuddyTownLabel
        '
        Me.BuddyTownLabel.Location = New System.Drawing.Point(3, 55)
        Me.BuddyTownLabel.Name = "BuddyTownLabel"
        Me.BuddyTownLabel.Size = New System.Drawing.Size(43, 20)
        Me.BuddyTownLabel.TabIndex = 12
        Me.BuddyTownLabel.Text = "Town:"
        '
        'BuddyTownTextBox
        '
        Me.BuddyTownTextBox.Location = New System.Drawing.Point(52, 55)
        Me.BuddyTownTextBox.Name = "BuddyTownTextBox"
        Me.BuddyTownTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BuddyTownTextBox.TabIndex = 13
        '
        'BuddyPhotoLocationLabel
        '
        Me.BuddyPhotoLocationLabel.Location = New System.Drawing.Point(3, 81)
        Me.BuddyPhotoLocationLabel.Name = "BuddyPhotoLocationLabel"
        Me.BuddyPhotoLocationLabel.Size = New System.Drawing.Size(148, 20)
        Me.BuddyPhotoLocationLabel.TabIndex = 14
        Me.BuddyPhotoLocationLabel.Text = "Buddy Photo Location"
        '
        'FirstAndLastNameLabel
        '
        Me.FirstAndLastNameLabel.Location = New System.Drawing.Point(157, 81)
        Me.FirstAndLastNameLabel.Name = "FirstAndLastNameLabel"
        Me.FirstAndLastNameLabel.Size = New System.Drawing.Size(141, 20)
        Me.FirstAndLastNameLabel.TabIndex = 15
        Me.FirstAndLastNameLabel.Text = "First And Last Name"
        '
        'BuddyListBox
        '
        Me.BuddyListBox.Location = New System.Drawing.Point(3, 107)
        Me.BuddyListBox.Name = "BuddyListBox"
        Me.BuddyListBox.Size = New System.Drawing.Size(150, 160)
        Me.BuddyListBox.TabIndex = 16
        Me.BuddyListBox.FormattingEnabled = True
        '
        'BuddyPictureBox
        '
        Me.BuddyPictureBox.Location = New System.Drawing.Point(159, 107)
        Me.BuddyPictureBox.Name = "BuddyPictureBox"
        Me.BuddyPictureBox.Size = New System.Drawing.Size(120, 150)
        Me.BuddyPictureBox.TabIndex = 17
        Me.BuddyPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BuddyPictureBox.TabStop = False
        '
        'BuddyAddressTextBox
        '
        Me.BuddyAddressTextBox.Location = New System.Drawing.Point(285, 107)
        Me.BuddyAddressTextBox.Name = "BuddyAddressTextBox"
        Me.BuddyAddressTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BuddyAddressTextBox.TabIndex = 18
        '
        'BuddyCertificationTextBox
        '
        Me.BuddyCertificationTextBox.Location = New System.Drawing.Point(421, 107)
        Me.BuddyCertificationTextBox.Name = "BuddyCertificationTextBox"
        Me.BuddyCertificationTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BuddyCertificationTextBox.TabIndex = 19
        '
        'BuddyClubAddressTextBox
        '
        Me.BuddyClubAddressTextBox.Location = New System.Drawing.Point(557, 107)
        Me.BuddyClubAddressTextBox.Name = "BuddyClubAddressTextBox"
        Me.BuddyClubAddressTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BuddyClubAddressTextBox.TabIndex = 20
        '
        'BuddyClubEMailTextBox
        '
        Me.BuddyClubEMailTextBox.Location = New System.Drawing.Point(3, 273)
        Me.BuddyClubEMailTextBox.Name = "BuddyClubEMailTextBox"
        Me.BuddyClubEMailTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BuddyClubEMailTextBox.TabIndex = 21
        '
        'BuddyClubNameTextBox
        '
        Me.BuddyClubNameTextBox.Location = New System.Drawing.Point(139, 273)
        Me.BuddyClubNameTextBox.Name = "BuddyClubNameTextBox"
        Me.BuddyClubNameTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BuddyClubNameTextBox.TabIndex = 22
        '
        'BuddyClubPhoneNumberTextBox
        '
        Me.BuddyClubPhoneNumberTextBox.Location = New System.Drawing.Point(275, 273)
        Me.BuddyClubPhoneNumberTextBox.Name = "BuddyClubPhoneNumberTextBox"
        Me.BuddyClubPhoneNumberTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BuddyClubPhoneNumberTextBox.TabIndex = 23
        '
        'BuddyClubWebPageTextBox
        '
        Me.BuddyClubWebPageTextBox.Location = New System.Drawing.Point(411, 273)
        Me.BuddyClubWebPageTextBox.Name = "BuddyClubWebPageTextBox"
        Me.BuddyClubWebPageTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BuddyClubWebPageTextBox.TabIndex = 24
        '
        'BuddyEMailTextBox
        '
        Me.BuddyEMailTextBox.Location = New System.Drawing.Point(547, 273)
        Me.BuddyEMailTextBox.Name = "BuddyEMailTextBox"
        Me.BuddyEMailTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BuddyEMailTextBox.TabIndex = 25
        '
        'BuddyFirstNameTextBox
        '
        Me.BuddyFirstNameTextBox.Location = New System.Drawing.Point(3, 299)
        Me.BuddyFirstNameTextBox.Name = "BuddyFirstNameTextBox"
        Me.BuddyFirstNameTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BuddyFirstNameTextBox.TabIndex = 26
        '
        'BuddyLastNameTextBox
        '
        Me.BuddyLastNameTextBox.Location = New System.Drawing.Point(139, 299)
        Me.BuddyLastNameTextBox.Name = "BuddyLastNameTextBox"
        Me.BuddyLastNameTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BuddyLastNameTextBox.TabIndex = 27
        '
        'BuddyNotesTextBox
        '
        Me.BuddyNotesTextBox.Location = New System.Drawing.Point(275, 299)
        Me.BuddyNotesTextBox.Name = "BuddyNotesTextBox"
        Me.BuddyNotesTextBox.Size = New System.Drawing.Size(260, 60)
        Me.BuddyNotesTextBox.TabIndex = 28
        Me.BuddyNotesTextBox.Multiline = True
        Me.BuddyNotesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'BuddyOganizationComboBox
        '
        Me.BuddyOganizationComboBox.Location = New System.Drawing.Point(541, 299)
        Me.BuddyOganizationComboBox.Name = "BuddyOganizationComboBox"
        Me.BuddyOganizationComboBox.Size = New System.Drawing.Size(130, 21)
        Me.BuddyOganizationComboBox.TabIndex = 29
        '
        'BuddyPhoneNumberTextBox
        '
        Me.BuddyPhoneNumberTextBox.Location = New System.Drawing.Point(3, 365)
        Me.BuddyPhoneNumberTextBox.Name = "BuddyPhoneNumberTextBox"
        Me.BuddyPhoneNumberTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BuddyPhoneNumberTextBox.TabIndex = 30
        '
        'BuddyQualificationComboBox
        '
        Me.BuddyQualificationComboBox.Location = New System.Drawing.Point(139, 365)
        Me.BuddyQualificationComboBox.Name = "BuddyQualificationComboBox"
        Me.BuddyQualificationComboBox.Size = New System.Drawing.Size(130, 21)
        Me.BuddyQualificationComboBox.TabIndex = 31
        '
        'BuddyWebPageTextBox
        '
        Me.BuddyWebPageTextBox.Location = New System.Drawing.Point(275, 365)
        Me.BuddyWebPageTextBox.Name = "BuddyWebPageTextBox"
        Me.BuddyWebPageTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BuddyWebPageTextBox.TabIndex = 32
        '
        'BuddyMailToButton
        '
        Me.BuddyMailToButton.Location = New System.Drawing.Point(3, 392)
        Me.BuddyMailToButton.Name = "BuddyMailToButton"
        Me.BuddyMailToButton.Size = New System.Drawing.Size(111, 25)
        Me.BuddyMailToButton.TabIndex = 33
        Me.BuddyMailToButton.Text = "Buddy Mail To"
        Me.BuddyMailToButton.UseVisualStyleBackColor = True
        '
        'BuddyMapButton
        '
        Me.BuddyMapButton.Location = New System.Drawing.Point(120, 392)
        Me.BuddyMapButton.Name = "BuddyMapButton"
        Me.BuddyMapButton.Size = New System.Drawing.Size(83, 25)
        Me.BuddyMapButton.TabIndex = 34
        Me.BuddyMapButton.Text = "Buddy Map"
        Me.BuddyMapButton.UseVisualStyleBackColor = True
        '
        'BuddyWebLinkButton
        '
        Me.BuddyWebLinkButton.Location = New System.Drawing.Point(209, 392)
        Me.BuddyWebLinkButton.Name = "BuddyWebLinkButton"
        Me.BuddyWebLinkButton.Size = New System.Drawing.Size(118, 25)
        Me.BuddyWebLinkButton.TabIndex = 35
        Me.BuddyWebLinkButton.Text = "Buddy Web Link"
        Me.BuddyWebLinkButton.UseVisualStyleBackColor = True
        '
        'ChooseClubButton
        '
        Me.ChooseClubButton.Location = New System.Drawing.Point(333, 392)
        Me.ChooseClubButton.Name = "ChooseClubButton"
        Me.ChooseClubButton.Size = New System.Drawing.Size(97, 25)
        Me.ChooseClubButton.TabIndex = 36
        Me.ChooseClubButton.Text = "Choose Club"
        Me.ChooseClubButton.UseVisualStyleBackColor = True
        '
        'LoadBuddyPhotoButton
        '
        Me.LoadBuddyPhotoButton.Location = New System.Drawing.Point(436, 392)
        Me.LoadBuddyPhotoButton.Name = "LoadBuddyPhotoButton"
        Me.LoadBuddyPhotoButton.Size = New System.Drawing.Size(132, 25)
        Me.LoadBuddyPhotoButton.TabIndex = 37
        Me.LoadBuddyPhotoButton.Text = "Load Buddy Photo"
        Me.LoadBuddyPhotoButton.UseVisualStyleBackColor = True
        '
        'PreviewBuddyDetailsButton
        '
        Me.PreviewBuddyDetailsButton.Location = New System.Drawing.Point(3, 423)
        Me.PreviewBuddyDetailsButton.Name = "PreviewBuddyDetailsButton"
        Me.PreviewBuddyDetailsButton.Size = New System.Drawing.Size(167, 25)
        Me.PreviewBuddyDetailsButton.TabIndex = 38
        Me.PreviewBuddyDetailsButton.Text = "Preview Buddy Details"
        Me.PreviewBuddyDetailsButton.UseVisualStyleBackColor = True
        '
        'PreviewBuddyListButton
        '
        Me.PreviewBuddyListButton.Location = New System.Drawing.Point(176, 423)
        Me.PreviewBuddyListButton.Name = "PreviewBuddyListButton"
        Me.PreviewBuddyListButton.Size = New System.Drawing.Size(146, 25)
        Me.PreviewBuddyListButton.TabIndex = 39
        Me.PreviewBuddyListButton.Text = "Preview Buddy List"
        Me.PreviewBuddyListButton.UseVisualStyleBackColor = True
        '
        'PrintBuddyDetailsButton
        '
        Me.PrintBuddyDetailsButton.Location = New System.Drawing.Point(328, 423)
        Me.PrintBuddyDetailsButton.Name = "PrintBuddyDetailsButton"
        Me.PrintBuddyDetailsButton.Size = New System.Drawing.Size(153, 25)
        Me.PrintBuddyDetailsButton.TabIndex = 40
        Me.PrintBuddyDetailsButton.Text = "Print Buddy Details"
        Me.PrintBuddyDetailsButton.UseVisualStyleBackColor = True
        '
        'PrintBuddyListButton
        '
        Me.PrintBuddyListButton.Location = New System.Drawing.Point(487, 423)
        Me.PrintBuddyListButton.Name = "PrintBuddyListButton"
        Me.PrintBuddyListButton.Size = New System.Drawing.Size(132, 25)
        Me.PrintBuddyListButton.TabIndex = 41
        Me.PrintBuddyListButton.Text = "Print Buddy List"
        Me.PrintBuddyListButton.UseVisualStyleBackColor = True
        '
        'RemoveBuddyPhotoButton
        '
        Me.RemoveBuddyPhotoButton.Location = New System.Drawing.Point(3, 454)
        Me.RemoveBuddyPhotoButton.Name = "RemoveBuddyPhotoButton"
        Me.RemoveBuddyPhotoButton.Size = New System.Drawing.Size(146, 25)
        Me.RemoveBuddyPhotoButton.TabIndex = 42
        Me.RemoveBuddyPhotoButton.Text = "Remove Buddy Photo"
        Me.RemoveBuddyPhotoButton.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(3, 485)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(20, 20)
        Me.Label26.TabIndex = 43
        Me.Label26.Text = ""
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(29, 485)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(20, 20)
        Me.Label28.TabIndex = 44
        Me.Label28.Text = ""
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(55, 485)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(20, 20)
        Me.Label29.TabIndex = 45
        Me.Label29.Text = ""
        '
        'SettingsPanel
        '
        Me.SettingsPanel.Controls.Add(Me.CheckBox2)
        Me.SettingsPanel.Controls.Add(Me.FlagRadioButton1)
        Me.SettingsPanel.Controls.Add(Me.FlagRadioButton2)
        Me.SettingsPanel.Controls.Add(Me.Button4)
        Me.SettingsPanel.Controls.Add(Me.FlagPictureBox)
        Me.SettingsPanel.Controls.Add(Me.Panel3)
        Me.SettingsPanel.Controls.Add(Me.Panel6)
        Me.SettingsPanel.Controls.Add(Me.SetRegistrationPanel)
        Me.SettingsPanel.AutoScroll = True
        Me.SettingsPanel.Location = New System.Drawing.Point(4, 57)
        Me.SettingsPanel.Name = "SettingsPanel"
        Me.SettingsPanel.Size = New System.Drawing.Size(762, 493)
        Me.SettingsPanel.TabIndex = 6
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(3, 3)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(40, 22)
        Me.CheckBox2.TabIndex = 0
        Me.CheckBox2.Text = ""
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'FlagRadioButton1
        '
        Me.FlagRadioButton1.Location = New System.Drawing.Point(49, 3)
        Me.FlagRadioButton1.Name = "FlagRadioButton1"
        Me.FlagRadioButton1.Size = New System.Drawing.Size(75, 22)
        Me.FlagRadioButton1.TabIndex = 1
        Me.FlagRadioButton1.Text = "UK Flag"
        Me.FlagRadioButton1.UseVisualStyleBackColor = True
        '
        'FlagRadioButton2
        '
        Me.FlagRadioButton2.Location = New System.Drawing.Point(130, 3)
        Me.FlagRadioButton2.Name = "FlagRadioButton2"
        Me.FlagRadioButton2.Size = New System.Drawing.Size(75, 22)
        Me.FlagRadioButton2.TabIndex = 2
        Me.FlagRadioButton2.Text = "US Flag"
        Me.FlagRadioButton2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(3, 31)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(60, 25)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = ""
        Me.Button4.UseVisualStyleBackColor = True
        '
        'FlagPictureBox
        '
        Me.FlagPictureBox.Location = New System.Drawing.Point(3, 62)
        Me.FlagPictureBox.Name = "FlagPictureBox"
        Me.FlagPictureBox.Size = New System.Drawing.Size(60, 40)
        Me.FlagPictureBox.TabIndex = 4
        Me.FlagPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.FlagPictureBox.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.SetMesurementRadioButton1)
        Me.Panel3.Controls.Add(Me.SetMesurementRadioButton2)
        Me.Panel3.Controls.Add(Me.ChosenMesurementLabel)
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(3, 108)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(165, 54)
        Me.Panel3.TabIndex = 5
        '
        'SetMesurementRadioButton1
        '
        Me.SetMesurementRadioButton1.Location = New System.Drawing.Point(3, 3)
        Me.SetMesurementRadioButton1.Name = "SetMesurementRadioButton1"
        Me.SetMesurementRadioButton1.Size = New System.Drawing.Size(68, 22)
        Me.SetMesurementRadioButton1.TabIndex = 0
        Me.SetMesurementRadioButton1.Text = "Metric"
        Me.SetMesurementRadioButton1.UseVisualStyleBackColor = True
        '
        'SetMesurementRadioButton2
        '
        Me.SetMesurementRadioButton2.Location = New System.Drawing.Point(77, 3)
        Me.SetMesurementRadioButton2.Name = "SetMesurementRadioButton2"
        Me.SetMesurementRadioButton2.Size = New System.Drawing.Size(82, 22)
        Me.SetMesurementRadioButton2.TabIndex = 1
        Me.SetMesurementRadioButton2.Text = "Imperial"
        Me.SetMesurementRadioButton2.UseVisualStyleBackColor = True
        '
        'ChosenMesurementLabel
        '
        Me.ChosenMesurementLabel.Location = New System.Drawing.Point(3, 31)
        Me.ChosenMesurementLabel.Name = "ChosenMesurementLabel"
        Me.ChosenMesurementLabel.Size = New System.Drawing.Size(127, 20)
        Me.ChosenMesurementLabel.TabIndex = 2
        Me.ChosenMesurementLabel.Text = "Chosen Mesurement"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.ExplorerRadioButton1)
        Me.Panel6.Controls.Add(Me.ExplorerRadioButton2)
        Me.Panel6.Controls.Add(Me.ExplorerLocationLabel)
        Me.Panel6.Controls.Add(Me.ChoseExplorerButton)
        Me.Panel6.Controls.Add(Me.Label37)
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Location = New System.Drawing.Point(174, 108)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(207, 111)
        Me.Panel6.TabIndex = 6
        '
        'ExplorerRadioButton1
        '
        Me.ExplorerRadioButton1.Location = New System.Drawing.Point(3, 3)
        Me.ExplorerRadioButton1.Name = "ExplorerRadioButton1"
        Me.ExplorerRadioButton1.Size = New System.Drawing.Size(96, 22)
        Me.ExplorerRadioButton1.TabIndex = 0
        Me.ExplorerRadioButton1.Text = "Explorer 1"
        Me.ExplorerRadioButton1.UseVisualStyleBackColor = True
        '
        'ExplorerRadioButton2
        '
        Me.ExplorerRadioButton2.Location = New System.Drawing.Point(105, 3)
        Me.ExplorerRadioButton2.Name = "ExplorerRadioButton2"
        Me.ExplorerRadioButton2.Size = New System.Drawing.Size(96, 22)
        Me.ExplorerRadioButton2.TabIndex = 1
        Me.ExplorerRadioButton2.Text = "Explorer 2"
        Me.ExplorerRadioButton2.UseVisualStyleBackColor = True
        '
        'ExplorerLocationLabel
        '
        Me.ExplorerLocationLabel.Location = New System.Drawing.Point(3, 31)
        Me.ExplorerLocationLabel.Name = "ExplorerLocationLabel"
        Me.ExplorerLocationLabel.Size = New System.Drawing.Size(127, 20)
        Me.ExplorerLocationLabel.TabIndex = 2
        Me.ExplorerLocationLabel.Text = "Explorer Location"
        '
        'ChoseExplorerButton
        '
        Me.ChoseExplorerButton.Location = New System.Drawing.Point(3, 57)
        Me.ChoseExplorerButton.Name = "ChoseExplorerButton"
        Me.ChoseExplorerButton.Size = New System.Drawing.Size(118, 25)
        Me.ChoseExplorerButton.TabIndex = 3
        Me.ChoseExplorerButton.Text = "Chose Explorer"
        Me.ChoseExplorerButton.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(3, 88)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(20, 20)
        Me.Label37.TabIndex = 4
        Me.Label37.Text = ""
        '
        'SetRegistrationPanel
        '
        Me.SetRegistrationPanel.Controls.Add(Me.SetFirstNameLabel)
        Me.SetRegistrationPanel.Controls.Add(Me.SetFirstNameTextBox)
        Me.SetRegistrationPanel.Controls.Add(Me.SetLastNameLabel)
        Me.SetRegistrationPanel.Controls.Add(Me.SetLastNameTextBox)
        Me.SetRegistrationPanel.Controls.Add(Me.SetRegistrationLabel)
        Me.SetRegistrationPanel.Controls.Add(Me.SetSerialLabel)
        Me.SetRegistrationPanel.Controls.Add(Me.SetAddressTextBox)
        Me.SetRegistrationPanel.Controls.Add(Me.SetEMailTextBox)
        Me.SetRegistrationPanel.Controls.Add(Me.SetMobileNumberTextBox)
        Me.SetRegistrationPanel.Controls.Add(Me.SetPhoneNumberTextBox)
        Me.SetRegistrationPanel.Controls.Add(Me.SetSerialNumberTextBox)
        Me.SetRegistrationPanel.Controls.Add(Me.Label49)
        Me.SetRegistrationPanel.Controls.Add(Me.Label51)
        Me.SetRegistrationPanel.Controls.Add(Me.Label53)
        Me.SetRegistrationPanel.Controls.Add(Me.Label55)
        Me.SetRegistrationPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SetRegistrationPanel.Location = New System.Drawing.Point(3, 225)
        Me.SetRegistrationPanel.Name = "SetRegistrationPanel"
        Me.SetRegistrationPanel.Size = New System.Drawing.Size(683, 104)
        Me.SetRegistrationPanel.TabIndex = 7
        '
        'SetFirstNameLabel
        '
        Me.SetFirstNameLabel.Location = New System.Drawing.Point(3, 3)
        Me.SetFirstNameLabel.Name = "SetFirstNameLabel"
        Me.SetFirstNameLabel.Size = New System.Drawing.Size(106, 20)
        Me.SetFirstNameLabel.TabIndex = 0
        Me.SetFirstNameLabel.Text = "Set First Name"
        '
        'SetFirstNameTextBox
        '
        Me.SetFirstNameTextBox.Location = New System.Drawing.Point(115, 3)
        Me.SetFirstNameTextBox.Name = "SetFirstNameTextBox"
        Me.SetFirstNameTextBox.Size = New System.Drawing.Size(130, 20)
        Me.SetFirstNameTextBox.TabIndex = 1
        '
        'SetLastNameLabel
        '
        Me.SetLastNameLabel.Location = New System.Drawing.Point(251, 3)
        Me.SetLastNameLabel.Name = "SetLastNameLabel"
        Me.SetLastNameLabel.Size = New System.Drawing.Size(99, 20)
        Me.SetLastNameLabel.TabIndex = 2
        Me.SetLastNameLabel.Text = "Set Last Name"
        '
        'SetLastNameTextBox
        '
        Me.SetLastNameTextBox.Location = New System.Drawing.Point(356, 3)
        Me.SetLastNameTextBox.Name = "SetLastNameTextBox"
        Me.SetLastNameTextBox.Size = New System.Drawing.Size(130, 20)
        Me.SetLastNameTextBox.TabIndex = 3
        '
        'SetRegistrationLabel
        '
        Me.SetRegistrationLabel.Location = New System.Drawing.Point(3, 29)
        Me.SetRegistrationLabel.Name = "SetRegistrationLabel"
        Me.SetRegistrationLabel.Size = New System.Drawing.Size(120, 20)
        Me.SetRegistrationLabel.TabIndex = 4
        Me.SetRegistrationLabel.Text = "Set Registration"
        '
        'SetSerialLabel
        '
        Me.SetSerialLabel.Location = New System.Drawing.Point(129, 29)
        Me.SetSerialLabel.Name = "SetSerialLabel"
        Me.SetSerialLabel.Size = New System.Drawing.Size(78, 20)
        Me.SetSerialLabel.TabIndex = 5
        Me.SetSerialLabel.Text = "Set Serial"
        '
        'SetAddressTextBox
        '
        Me.SetAddressTextBox.Location = New System.Drawing.Point(3, 55)
        Me.SetAddressTextBox.Name = "SetAddressTextBox"
        Me.SetAddressTextBox.Size = New System.Drawing.Size(130, 20)
        Me.SetAddressTextBox.TabIndex = 6
        '
        'SetEMailTextBox
        '
        Me.SetEMailTextBox.Location = New System.Drawing.Point(139, 55)
        Me.SetEMailTextBox.Name = "SetEMailTextBox"
        Me.SetEMailTextBox.Size = New System.Drawing.Size(130, 20)
        Me.SetEMailTextBox.TabIndex = 7
        '
        'SetMobileNumberTextBox
        '
        Me.SetMobileNumberTextBox.Location = New System.Drawing.Point(275, 55)
        Me.SetMobileNumberTextBox.Name = "SetMobileNumberTextBox"
        Me.SetMobileNumberTextBox.Size = New System.Drawing.Size(130, 20)
        Me.SetMobileNumberTextBox.TabIndex = 8
        '
        'SetPhoneNumberTextBox
        '
        Me.SetPhoneNumberTextBox.Location = New System.Drawing.Point(411, 55)
        Me.SetPhoneNumberTextBox.Name = "SetPhoneNumberTextBox"
        Me.SetPhoneNumberTextBox.Size = New System.Drawing.Size(130, 20)
        Me.SetPhoneNumberTextBox.TabIndex = 9
        '
        'SetSerialNumberTextBox
        '
        Me.SetSerialNumberTextBox.Location = New System.Drawing.Point(547, 55)
        Me.SetSerialNumberTextBox.Name = "SetSerialNumberTextBox"
        Me.SetSerialNumberTextBox.Size = New System.Drawing.Size(130, 20)
        Me.SetSerialNumberTextBox.TabIndex = 10
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(3, 81)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(20, 20)
        Me.Label49.TabIndex = 11
        Me.Label49.Text = ""
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(29, 81)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(20, 20)
        Me.Label51.TabIndex = 12
        Me.Label51.Text = ""
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(55, 81)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(20, 20)
        Me.Label53.TabIndex = 13
        Me.Label53.Text = ""
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(81, 81)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(20, 20)
        Me.Label55.TabIndex = 14
        Me.Label55.Text = ""
        '
        'SiteButton
        '
        Me.SiteButton.Location = New System.Drawing.Point(170, 59)
        Me.SiteButton.Name = "SiteButton"
        Me.SiteButton.Size = New System.Drawing.Size(84, 28)
        Me.SiteButton.TabIndex = 7
        Me.SiteButton.Text = "Site"
        Me.SiteButton.UseVisualStyleBackColor = True
        '
        'KitButton
        '
        Me.KitButton.Location = New System.Drawing.Point(256, 59)
        Me.KitButton.Name = "KitButton"
        Me.KitButton.Size = New System.Drawing.Size(84, 28)
        Me.KitButton.TabIndex = 8
        Me.KitButton.Text = "Kit"
        Me.KitButton.UseVisualStyleBackColor = True
        '
        'ProfileButton
        '
        Me.ProfileButton.Location = New System.Drawing.Point(342, 59)
        Me.ProfileButton.Name = "ProfileButton"
        Me.ProfileButton.Size = New System.Drawing.Size(84, 28)
        Me.ProfileButton.TabIndex = 9
        Me.ProfileButton.Text = "Profile"
        Me.ProfileButton.UseVisualStyleBackColor = True
        '
        'PrintButton
        '
        Me.PrintButton.Location = New System.Drawing.Point(428, 59)
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Size = New System.Drawing.Size(84, 28)
        Me.PrintButton.TabIndex = 10
        Me.PrintButton.Text = "Print"
        Me.PrintButton.UseVisualStyleBackColor = True
        '
        'ImportButton
        '
        Me.ImportButton.Location = New System.Drawing.Point(514, 59)
        Me.ImportButton.Name = "ImportButton"
        Me.ImportButton.Size = New System.Drawing.Size(84, 28)
        Me.ImportButton.TabIndex = 11
        Me.ImportButton.Text = "Import"
        Me.ImportButton.UseVisualStyleBackColor = True
        '
        'DownloadButton
        '
        Me.DownloadButton.Location = New System.Drawing.Point(600, 59)
        Me.DownloadButton.Name = "DownloadButton"
        Me.DownloadButton.Size = New System.Drawing.Size(84, 28)
        Me.DownloadButton.TabIndex = 12
        Me.DownloadButton.Text = "PDA"
        Me.DownloadButton.UseVisualStyleBackColor = True
        '
        'PhotosButton
        '
        Me.PhotosButton.Location = New System.Drawing.Point(686, 59)
        Me.PhotosButton.Name = "PhotosButton"
        Me.PhotosButton.Size = New System.Drawing.Size(84, 28)
        Me.PhotosButton.TabIndex = 13
        Me.PhotosButton.Text = "Photos"
        Me.PhotosButton.UseVisualStyleBackColor = True
        '
        'UserNameTextLabel
        '
        Me.UserNameTextLabel.Location = New System.Drawing.Point(4, 60)
        Me.UserNameTextLabel.Name = "UserNameTextLabel"
        Me.UserNameTextLabel.Size = New System.Drawing.Size(160, 20)
        Me.UserNameTextLabel.TabIndex = 14
        Me.UserNameTextLabel.Text = "User Name Text"
        '
        'DatabaseNameLabel
        '
        Me.DatabaseNameLabel.Location = New System.Drawing.Point(4, 84)
        Me.DatabaseNameLabel.Name = "DatabaseNameLabel"
        Me.DatabaseNameLabel.Size = New System.Drawing.Size(160, 20)
        Me.DatabaseNameLabel.TabIndex = 15
        Me.DatabaseNameLabel.Text = "Database Name"
        '
        'ProfilePanel
        '
        Me.ProfilePanel.Controls.Add(Me.UnitsOfMeshureLabel)
        Me.ProfilePanel.Controls.Add(Me.UnitsOfMesureLabel)
        Me.ProfilePanel.Controls.Add(Me.SetOrganizationProfileComboBox)
        Me.ProfilePanel.Controls.Add(Me.CalcPG_Button)
        Me.ProfilePanel.Controls.Add(Me.DiveProfilePictureBox)
        Me.ProfilePanel.Controls.Add(Me.Panel7)
        Me.ProfilePanel.Controls.Add(Me.DiveProfilePanel)
        Me.ProfilePanel.Controls.Add(Me.EndOfDivePanel)
        Me.ProfilePanel.Controls.Add(Me.PadiRecProfilePanel)
        Me.ProfilePanel.Controls.Add(Me.ProTankFO2StartEndPanel)
        Me.ProfilePanel.Controls.Add(Me.ProfileTypePanel)
        Me.ProfilePanel.AutoScroll = True
        Me.ProfilePanel.Location = New System.Drawing.Point(170, 90)
        Me.ProfilePanel.Name = "ProfilePanel"
        Me.ProfilePanel.Size = New System.Drawing.Size(600, 450)
        Me.ProfilePanel.TabIndex = 16
        '
        'UnitsOfMeshureLabel
        '
        Me.UnitsOfMeshureLabel.Location = New System.Drawing.Point(3, 3)
        Me.UnitsOfMeshureLabel.Name = "UnitsOfMeshureLabel"
        Me.UnitsOfMeshureLabel.Size = New System.Drawing.Size(120, 20)
        Me.UnitsOfMeshureLabel.TabIndex = 0
        Me.UnitsOfMeshureLabel.Text = "Units Of Meshure"
        '
        'UnitsOfMesureLabel
        '
        Me.UnitsOfMesureLabel.Location = New System.Drawing.Point(129, 3)
        Me.UnitsOfMesureLabel.Name = "UnitsOfMesureLabel"
        Me.UnitsOfMesureLabel.Size = New System.Drawing.Size(113, 20)
        Me.UnitsOfMesureLabel.TabIndex = 1
        Me.UnitsOfMesureLabel.Text = "Units Of Mesure"
        '
        'SetOrganizationProfileComboBox
        '
        Me.SetOrganizationProfileComboBox.Location = New System.Drawing.Point(3, 29)
        Me.SetOrganizationProfileComboBox.Name = "SetOrganizationProfileComboBox"
        Me.SetOrganizationProfileComboBox.Size = New System.Drawing.Size(130, 21)
        Me.SetOrganizationProfileComboBox.TabIndex = 2
        '
        'CalcPG_Button
        '
        Me.CalcPG_Button.Location = New System.Drawing.Point(3, 56)
        Me.CalcPG_Button.Name = "CalcPG_Button"
        Me.CalcPG_Button.Size = New System.Drawing.Size(83, 25)
        Me.CalcPG_Button.TabIndex = 3
        Me.CalcPG_Button.Text = "Calculate"
        Me.CalcPG_Button.UseVisualStyleBackColor = True
        '
        'DiveProfilePictureBox
        '
        Me.DiveProfilePictureBox.Location = New System.Drawing.Point(3, 87)
        Me.DiveProfilePictureBox.Name = "DiveProfilePictureBox"
        Me.DiveProfilePictureBox.Size = New System.Drawing.Size(120, 60)
        Me.DiveProfilePictureBox.TabIndex = 4
        Me.DiveProfilePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DiveProfilePictureBox.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.HoursLabel)
        Me.Panel7.Controls.Add(Me.MinutesLabel)
        Me.Panel7.Controls.Add(Me.TotalDiveTimeLabel)
        Me.Panel7.Controls.Add(Me.TotalHoursLabel)
        Me.Panel7.Controls.Add(Me.TotalMinutesLabel)
        Me.Panel7.Controls.Add(Me.Label150)
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Location = New System.Drawing.Point(3, 153)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(430, 52)
        Me.Panel7.TabIndex = 5
        '
        'HoursLabel
        '
        Me.HoursLabel.Location = New System.Drawing.Point(3, 3)
        Me.HoursLabel.Name = "HoursLabel"
        Me.HoursLabel.Size = New System.Drawing.Size(43, 20)
        Me.HoursLabel.TabIndex = 0
        Me.HoursLabel.Text = "Hours"
        '
        'MinutesLabel
        '
        Me.MinutesLabel.Location = New System.Drawing.Point(52, 3)
        Me.MinutesLabel.Name = "MinutesLabel"
        Me.MinutesLabel.Size = New System.Drawing.Size(57, 20)
        Me.MinutesLabel.TabIndex = 1
        Me.MinutesLabel.Text = "Minutes"
        '
        'TotalDiveTimeLabel
        '
        Me.TotalDiveTimeLabel.Location = New System.Drawing.Point(115, 3)
        Me.TotalDiveTimeLabel.Name = "TotalDiveTimeLabel"
        Me.TotalDiveTimeLabel.Size = New System.Drawing.Size(113, 20)
        Me.TotalDiveTimeLabel.TabIndex = 2
        Me.TotalDiveTimeLabel.Text = "Total Dive Time"
        '
        'TotalHoursLabel
        '
        Me.TotalHoursLabel.Location = New System.Drawing.Point(234, 3)
        Me.TotalHoursLabel.Name = "TotalHoursLabel"
        Me.TotalHoursLabel.Size = New System.Drawing.Size(85, 20)
        Me.TotalHoursLabel.TabIndex = 3
        Me.TotalHoursLabel.Text = "Total Hours"
        '
        'TotalMinutesLabel
        '
        Me.TotalMinutesLabel.Location = New System.Drawing.Point(325, 3)
        Me.TotalMinutesLabel.Name = "TotalMinutesLabel"
        Me.TotalMinutesLabel.Size = New System.Drawing.Size(99, 20)
        Me.TotalMinutesLabel.TabIndex = 4
        Me.TotalMinutesLabel.Text = "Total Minutes"
        '
        'Label150
        '
        Me.Label150.Location = New System.Drawing.Point(3, 29)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(20, 20)
        Me.Label150.TabIndex = 5
        Me.Label150.Text = ""
        '
        'DiveProfilePanel
        '
        Me.DiveProfilePanel.Controls.Add(Me.CPDepthLabel)
        Me.DiveProfilePanel.Controls.Add(Me.CPN2Label)
        Me.DiveProfilePanel.Controls.Add(Me.CPO2Label)
        Me.DiveProfilePanel.Controls.Add(Me.CPTempLabel)
        Me.DiveProfilePanel.Controls.Add(Me.CPTimeLabel)
        Me.DiveProfilePanel.Controls.Add(Me.DCDiveProfileLabel)
        Me.DiveProfilePanel.Controls.Add(Me.DCO2LoadingLabel)
        Me.DiveProfilePanel.Controls.Add(Me.DCTissueLoadingLabel)
        Me.DiveProfilePanel.Controls.Add(Me.DCWaterTemperatureLabel)
        Me.DiveProfilePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DiveProfilePanel.Location = New System.Drawing.Point(3, 211)
        Me.DiveProfilePanel.Name = "DiveProfilePanel"
        Me.DiveProfilePanel.Size = New System.Drawing.Size(585, 140)
        Me.DiveProfilePanel.TabIndex = 6
        '
        'CPDepthLabel
        '
        Me.CPDepthLabel.Location = New System.Drawing.Point(3, 3)
        Me.CPDepthLabel.Name = "CPDepthLabel"
        Me.CPDepthLabel.Size = New System.Drawing.Size(64, 20)
        Me.CPDepthLabel.TabIndex = 0
        Me.CPDepthLabel.Text = "CP Depth"
        '
        'CPN2Label
        '
        Me.CPN2Label.Location = New System.Drawing.Point(73, 3)
        Me.CPN2Label.Name = "CPN2Label"
        Me.CPN2Label.Size = New System.Drawing.Size(36, 20)
        Me.CPN2Label.TabIndex = 1
        Me.CPN2Label.Text = "CPN2"
        '
        'CPO2Label
        '
        Me.CPO2Label.Location = New System.Drawing.Point(115, 3)
        Me.CPO2Label.Name = "CPO2Label"
        Me.CPO2Label.Size = New System.Drawing.Size(36, 20)
        Me.CPO2Label.TabIndex = 2
        Me.CPO2Label.Text = "CPO2"
        '
        'CPTempLabel
        '
        Me.CPTempLabel.Location = New System.Drawing.Point(157, 3)
        Me.CPTempLabel.Name = "CPTempLabel"
        Me.CPTempLabel.Size = New System.Drawing.Size(57, 20)
        Me.CPTempLabel.TabIndex = 3
        Me.CPTempLabel.Text = "CP Temp"
        '
        'CPTimeLabel
        '
        Me.CPTimeLabel.Location = New System.Drawing.Point(220, 3)
        Me.CPTimeLabel.Name = "CPTimeLabel"
        Me.CPTimeLabel.Size = New System.Drawing.Size(57, 20)
        Me.CPTimeLabel.TabIndex = 4
        Me.CPTimeLabel.Text = "CP Time"
        '
        'DCDiveProfileLabel
        '
        Me.DCDiveProfileLabel.Location = New System.Drawing.Point(283, 3)
        Me.DCDiveProfileLabel.Name = "DCDiveProfileLabel"
        Me.DCDiveProfileLabel.Size = New System.Drawing.Size(113, 20)
        Me.DCDiveProfileLabel.TabIndex = 5
        Me.DCDiveProfileLabel.Text = "DC Dive Profile"
        '
        'DCO2LoadingLabel
        '
        Me.DCO2LoadingLabel.Location = New System.Drawing.Point(402, 3)
        Me.DCO2LoadingLabel.Name = "DCO2LoadingLabel"
        Me.DCO2LoadingLabel.Size = New System.Drawing.Size(85, 20)
        Me.DCO2LoadingLabel.TabIndex = 6
        Me.DCO2LoadingLabel.Text = "DCO2Loading"
        '
        'DCTissueLoadingLabel
        '
        Me.DCTissueLoadingLabel.Location = New System.Drawing.Point(3, 29)
        Me.DCTissueLoadingLabel.Name = "DCTissueLoadingLabel"
        Me.DCTissueLoadingLabel.Size = New System.Drawing.Size(127, 20)
        Me.DCTissueLoadingLabel.TabIndex = 7
        Me.DCTissueLoadingLabel.Text = "DC Tissue Loading"
        '
        'DCWaterTemperatureLabel
        '
        Me.DCWaterTemperatureLabel.Location = New System.Drawing.Point(136, 29)
        Me.DCWaterTemperatureLabel.Name = "DCWaterTemperatureLabel"
        Me.DCWaterTemperatureLabel.Size = New System.Drawing.Size(148, 20)
        Me.DCWaterTemperatureLabel.TabIndex = 8
        Me.DCWaterTemperatureLabel.Text = "DC Water Temperature"
        '
        'EndOfDivePanel
        '
        Me.EndOfDivePanel.Controls.Add(Me.O2LoadingLabel)
        Me.EndOfDivePanel.Controls.Add(Me.O2LoadingProgressBar)
        Me.EndOfDivePanel.Controls.Add(Me.EndOfDiveLoadingsLabel)
        Me.EndOfDivePanel.Controls.Add(Me.O2ValTabLabel)
        Me.EndOfDivePanel.Controls.Add(Me.TLValTabLabel)
        Me.EndOfDivePanel.Controls.Add(Me.TisueLoadingLabel)
        Me.EndOfDivePanel.Controls.Add(Me.O2ValComNumericUpDown)
        Me.EndOfDivePanel.Controls.Add(Me.TLLoadingProgressBar)
        Me.EndOfDivePanel.Controls.Add(Me.TLValComNumericUpDown)
        Me.EndOfDivePanel.Controls.Add(Me.TypeOfLoadingPanel)
        Me.EndOfDivePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndOfDivePanel.Location = New System.Drawing.Point(3, 357)
        Me.EndOfDivePanel.Name = "EndOfDivePanel"
        Me.EndOfDivePanel.Size = New System.Drawing.Size(423, 112)
        Me.EndOfDivePanel.TabIndex = 7
        '
        'O2LoadingLabel
        '
        Me.O2LoadingLabel.Location = New System.Drawing.Point(3, 3)
        Me.O2LoadingLabel.Name = "O2LoadingLabel"
        Me.O2LoadingLabel.Size = New System.Drawing.Size(71, 20)
        Me.O2LoadingLabel.TabIndex = 0
        Me.O2LoadingLabel.Text = "O2Loading"
        '
        'O2LoadingProgressBar
        '
        Me.O2LoadingProgressBar.Location = New System.Drawing.Point(80, 3)
        Me.O2LoadingProgressBar.Name = "O2LoadingProgressBar"
        Me.O2LoadingProgressBar.Size = New System.Drawing.Size(200, 18)
        Me.O2LoadingProgressBar.TabIndex = 1
        Me.O2LoadingProgressBar.Maximum = 20
        '
        'EndOfDiveLoadingsLabel
        '
        Me.EndOfDiveLoadingsLabel.Location = New System.Drawing.Point(3, 29)
        Me.EndOfDiveLoadingsLabel.Name = "EndOfDiveLoadingsLabel"
        Me.EndOfDiveLoadingsLabel.Size = New System.Drawing.Size(148, 20)
        Me.EndOfDiveLoadingsLabel.TabIndex = 2
        Me.EndOfDiveLoadingsLabel.Text = "End Of Dive Loadings"
        '
        'O2ValTabLabel
        '
        Me.O2ValTabLabel.Location = New System.Drawing.Point(157, 29)
        Me.O2ValTabLabel.Name = "O2ValTabLabel"
        Me.O2ValTabLabel.Size = New System.Drawing.Size(71, 20)
        Me.O2ValTabLabel.TabIndex = 3
        Me.O2ValTabLabel.Text = "O2Val Tab"
        '
        'TLValTabLabel
        '
        Me.TLValTabLabel.Location = New System.Drawing.Point(234, 29)
        Me.TLValTabLabel.Name = "TLValTabLabel"
        Me.TLValTabLabel.Size = New System.Drawing.Size(78, 20)
        Me.TLValTabLabel.TabIndex = 4
        Me.TLValTabLabel.Text = "TL Val Tab"
        '
        'TisueLoadingLabel
        '
        Me.TisueLoadingLabel.Location = New System.Drawing.Point(318, 29)
        Me.TisueLoadingLabel.Name = "TisueLoadingLabel"
        Me.TisueLoadingLabel.Size = New System.Drawing.Size(99, 20)
        Me.TisueLoadingLabel.TabIndex = 5
        Me.TisueLoadingLabel.Text = "Tisue Loading"
        '
        'O2ValComNumericUpDown
        '
        Me.O2ValComNumericUpDown.Location = New System.Drawing.Point(3, 55)
        Me.O2ValComNumericUpDown.Name = "O2ValComNumericUpDown"
        Me.O2ValComNumericUpDown.Size = New System.Drawing.Size(60, 20)
        Me.O2ValComNumericUpDown.TabIndex = 6
        Me.O2ValComNumericUpDown.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'TLLoadingProgressBar
        '
        Me.TLLoadingProgressBar.Location = New System.Drawing.Point(69, 55)
        Me.TLLoadingProgressBar.Name = "TLLoadingProgressBar"
        Me.TLLoadingProgressBar.Size = New System.Drawing.Size(200, 18)
        Me.TLLoadingProgressBar.TabIndex = 7
        Me.TLLoadingProgressBar.Maximum = 20
        '
        'TLValComNumericUpDown
        '
        Me.TLValComNumericUpDown.Location = New System.Drawing.Point(275, 55)
        Me.TLValComNumericUpDown.Name = "TLValComNumericUpDown"
        Me.TLValComNumericUpDown.Size = New System.Drawing.Size(60, 20)
        Me.TLValComNumericUpDown.TabIndex = 8
        Me.TLValComNumericUpDown.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'TypeOfLoadingPanel
        '
        Me.TypeOfLoadingPanel.Controls.Add(Me.TissueLoadingTypeRadioButton1)
        Me.TypeOfLoadingPanel.Controls.Add(Me.TissueLoadingTypeRadioButton2)
        Me.TypeOfLoadingPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TypeOfLoadingPanel.Location = New System.Drawing.Point(3, 81)
        Me.TypeOfLoadingPanel.Name = "TypeOfLoadingPanel"
        Me.TypeOfLoadingPanel.Size = New System.Drawing.Size(361, 28)
        Me.TypeOfLoadingPanel.TabIndex = 9
        '
        'TissueLoadingTypeRadioButton1
        '
        Me.TissueLoadingTypeRadioButton1.Location = New System.Drawing.Point(3, 3)
        Me.TissueLoadingTypeRadioButton1.Name = "TissueLoadingTypeRadioButton1"
        Me.TissueLoadingTypeRadioButton1.Size = New System.Drawing.Size(173, 22)
        Me.TissueLoadingTypeRadioButton1.TabIndex = 0
        Me.TissueLoadingTypeRadioButton1.Text = "Tissue Loading Type 1"
        Me.TissueLoadingTypeRadioButton1.UseVisualStyleBackColor = True
        '
        'TissueLoadingTypeRadioButton2
        '
        Me.TissueLoadingTypeRadioButton2.Location = New System.Drawing.Point(182, 3)
        Me.TissueLoadingTypeRadioButton2.Name = "TissueLoadingTypeRadioButton2"
        Me.TissueLoadingTypeRadioButton2.Size = New System.Drawing.Size(173, 22)
        Me.TissueLoadingTypeRadioButton2.TabIndex = 1
        Me.TissueLoadingTypeRadioButton2.Text = "Tissue Loading Type 2"
        Me.TissueLoadingTypeRadioButton2.UseVisualStyleBackColor = True
        '
        'PadiRecProfilePanel
        '
        Me.PadiRecProfilePanel.Controls.Add(Me.TablesUsedLabel)
        Me.PadiRecProfilePanel.Controls.Add(Me.GetLastDiveInfoCheckBox)
        Me.PadiRecProfilePanel.Controls.Add(Me.SurfaceTimeLabel)
        Me.PadiRecProfilePanel.Controls.Add(Me.SurfaceIntervalDateTimePicker)
        Me.PadiRecProfilePanel.Controls.Add(Me.TimeInLabel)
        Me.PadiRecProfilePanel.Controls.Add(Me.TimeInDateTimePicker)
        Me.PadiRecProfilePanel.Controls.Add(Me.StartPGLabel)
        Me.PadiRecProfilePanel.Controls.Add(Me.StartPGComboBox)
        Me.PadiRecProfilePanel.Controls.Add(Me.StartO2NumericUpDown)
        Me.PadiRecProfilePanel.Controls.Add(Me.ProfileBottomTimeCheckBox)
        Me.PadiRecProfilePanel.Controls.Add(Me.ProfMinDepthLabel2)
        Me.PadiRecProfilePanel.Controls.Add(Me.ProfMinDepthLabel3)
        Me.PadiRecProfilePanel.Controls.Add(Me.ProfDepthLabel1)
        Me.PadiRecProfilePanel.Controls.Add(Me.ProfDepthLabel2)
        Me.PadiRecProfilePanel.Controls.Add(Me.ProfDepthLabel3)
        Me.PadiRecProfilePanel.Controls.Add(Me.ProfDepthLabel)
        Me.PadiRecProfilePanel.Controls.Add(Me.DepthNumericUpDown1)
        Me.PadiRecProfilePanel.Controls.Add(Me.DepthNumericUpDown2)
        Me.PadiRecProfilePanel.Controls.Add(Me.DepthNumericUpDown3)
        Me.PadiRecProfilePanel.Controls.Add(Me.ProfDepthMesurmentLabel)
        Me.PadiRecProfilePanel.Controls.Add(Me.ProfBottomTimeLabel)
        Me.PadiRecProfilePanel.Controls.Add(Me.BottomTimePicker1)
        Me.PadiRecProfilePanel.Controls.Add(Me.BottomTimePicker2)
        Me.PadiRecProfilePanel.Controls.Add(Me.BottomTimePicker3)
        Me.PadiRecProfilePanel.Controls.Add(Me.ProfHourMinLabel)
        Me.PadiRecProfilePanel.Controls.Add(Me.LockBTButtonPictureBox)
        Me.PadiRecProfilePanel.Controls.Add(Me.ProfPGLabel)
        Me.PadiRecProfilePanel.Controls.Add(Me.EndPGComboBox1)
        Me.PadiRecProfilePanel.Controls.Add(Me.EndPGComboBox2)
        Me.PadiRecProfilePanel.Controls.Add(Me.EndPGComboBox3)
        Me.PadiRecProfilePanel.Controls.Add(Me.ProfTablesLabel)
        Me.PadiRecProfilePanel.Controls.Add(Me.O2Label)
        Me.PadiRecProfilePanel.Controls.Add(Me.EndO2NumericUpDown1)
        Me.PadiRecProfilePanel.Controls.Add(Me.EndO2NumericUpDown2)
        Me.PadiRecProfilePanel.Controls.Add(Me.EndO2NumericUpDown3)
        Me.PadiRecProfilePanel.Controls.Add(Me.ProO2ValueLabel)
        Me.PadiRecProfilePanel.Controls.Add(Me.ProfileRNTLabel)
        Me.PadiRecProfilePanel.Controls.Add(Me.DiveRNTLabel1)
        Me.PadiRecProfilePanel.Controls.Add(Me.DiveRNTLabel2)
        Me.PadiRecProfilePanel.Controls.Add(Me.DiveRNTLabel3)
        Me.PadiRecProfilePanel.Controls.Add(Me.ProfileNoStopLabel)
        Me.PadiRecProfilePanel.Controls.Add(Me.DiveNStopBTLLabel1)
        Me.PadiRecProfilePanel.Controls.Add(Me.DiveNStopBTLLabel2)
        Me.PadiRecProfilePanel.Controls.Add(Me.DiveNStopBTLLabel3)
        Me.PadiRecProfilePanel.Controls.Add(Me.ProfileWithStopLabel)
        Me.PadiRecProfilePanel.Controls.Add(Me.DiveWStopBTLLabel1)
        Me.PadiRecProfilePanel.Controls.Add(Me.DiveWStopBTLLabel2)
        Me.PadiRecProfilePanel.Controls.Add(Me.DiveWStopBTLLabel3)
        Me.PadiRecProfilePanel.Controls.Add(Me.SafetyStopDateTimePicker01)
        Me.PadiRecProfilePanel.Controls.Add(Me.StopLabelValue01)
        Me.PadiRecProfilePanel.Controls.Add(Me.StopLabelUnit01)
        Me.PadiRecProfilePanel.Controls.Add(Me.SafetyStopDateTimePicker02)
        Me.PadiRecProfilePanel.Controls.Add(Me.StopLabelValue02)
        Me.PadiRecProfilePanel.Controls.Add(Me.StopLabelUnit02)
        Me.PadiRecProfilePanel.Controls.Add(Me.SafetyStopPictureBox02)
        Me.PadiRecProfilePanel.Controls.Add(Me.TimeOutLabel)
        Me.PadiRecProfilePanel.Controls.Add(Me.TimeOutDateTimePicker)
        Me.PadiRecProfilePanel.Controls.Add(Me.ProfileTNTLabel)
        Me.PadiRecProfilePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PadiRecProfilePanel.Location = New System.Drawing.Point(3, 475)
        Me.PadiRecProfilePanel.Name = "PadiRecProfilePanel"
        Me.PadiRecProfilePanel.Size = New System.Drawing.Size(332, 466)
        Me.PadiRecProfilePanel.TabIndex = 8
        '
        'TablesUsedLabel
        '
        Me.TablesUsedLabel.Location = New System.Drawing.Point(3, 3)
        Me.TablesUsedLabel.Name = "TablesUsedLabel"
        Me.TablesUsedLabel.Size = New System.Drawing.Size(300, 20)
        Me.TablesUsedLabel.TabIndex = 0
        Me.TablesUsedLabel.Text = "Tables Used"
        '
        'GetLastDiveInfoCheckBox
        '
        Me.GetLastDiveInfoCheckBox.Location = New System.Drawing.Point(3, 25)
        Me.GetLastDiveInfoCheckBox.Name = "GetLastDiveInfoCheckBox"
        Me.GetLastDiveInfoCheckBox.Size = New System.Drawing.Size(220, 22)
        Me.GetLastDiveInfoCheckBox.TabIndex = 1
        Me.GetLastDiveInfoCheckBox.Text = "Get Last Dive Info"
        Me.GetLastDiveInfoCheckBox.UseVisualStyleBackColor = True
        '
        'SurfaceTimeLabel
        '
        Me.SurfaceTimeLabel.Location = New System.Drawing.Point(3, 50)
        Me.SurfaceTimeLabel.Name = "SurfaceTimeLabel"
        Me.SurfaceTimeLabel.Size = New System.Drawing.Size(117, 20)
        Me.SurfaceTimeLabel.TabIndex = 2
        Me.SurfaceTimeLabel.Text = "SI"
        '
        'SurfaceIntervalDateTimePicker
        '
        Me.SurfaceIntervalDateTimePicker.Location = New System.Drawing.Point(127, 50)
        Me.SurfaceIntervalDateTimePicker.Name = "SurfaceIntervalDateTimePicker"
        Me.SurfaceIntervalDateTimePicker.Size = New System.Drawing.Size(70, 20)
        Me.SurfaceIntervalDateTimePicker.TabIndex = 3
        Me.SurfaceIntervalDateTimePicker.CustomFormat = "HH:mm"
        Me.SurfaceIntervalDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SurfaceIntervalDateTimePicker.ShowUpDown = True
        '
        'TimeInLabel
        '
        Me.TimeInLabel.Location = New System.Drawing.Point(3, 75)
        Me.TimeInLabel.Name = "TimeInLabel"
        Me.TimeInLabel.Size = New System.Drawing.Size(117, 20)
        Me.TimeInLabel.TabIndex = 4
        Me.TimeInLabel.Text = "Time In"
        '
        'TimeInDateTimePicker
        '
        Me.TimeInDateTimePicker.Location = New System.Drawing.Point(127, 75)
        Me.TimeInDateTimePicker.Name = "TimeInDateTimePicker"
        Me.TimeInDateTimePicker.Size = New System.Drawing.Size(70, 20)
        Me.TimeInDateTimePicker.TabIndex = 5
        Me.TimeInDateTimePicker.CustomFormat = "HH:mm"
        Me.TimeInDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TimeInDateTimePicker.ShowUpDown = True
        '
        'StartPGLabel
        '
        Me.StartPGLabel.Location = New System.Drawing.Point(3, 100)
        Me.StartPGLabel.Name = "StartPGLabel"
        Me.StartPGLabel.Size = New System.Drawing.Size(117, 20)
        Me.StartPGLabel.TabIndex = 6
        Me.StartPGLabel.Text = "Start PG"
        '
        'StartPGComboBox
        '
        Me.StartPGComboBox.Location = New System.Drawing.Point(127, 100)
        Me.StartPGComboBox.Name = "StartPGComboBox"
        Me.StartPGComboBox.Size = New System.Drawing.Size(50, 21)
        Me.StartPGComboBox.TabIndex = 7
        '
        'StartO2NumericUpDown
        '
        Me.StartO2NumericUpDown.Location = New System.Drawing.Point(127, 122)
        Me.StartO2NumericUpDown.Name = "StartO2NumericUpDown"
        Me.StartO2NumericUpDown.Size = New System.Drawing.Size(48, 20)
        Me.StartO2NumericUpDown.TabIndex = 8
        Me.StartO2NumericUpDown.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'ProfileBottomTimeCheckBox
        '
        Me.ProfileBottomTimeCheckBox.Location = New System.Drawing.Point(200, 122)
        Me.ProfileBottomTimeCheckBox.Name = "ProfileBottomTimeCheckBox"
        Me.ProfileBottomTimeCheckBox.Size = New System.Drawing.Size(120, 22)
        Me.ProfileBottomTimeCheckBox.TabIndex = 9
        Me.ProfileBottomTimeCheckBox.Text = "Profile Bottom Time"
        Me.ProfileBottomTimeCheckBox.UseVisualStyleBackColor = True
        '
        'ProfMinDepthLabel2
        '
        Me.ProfMinDepthLabel2.Location = New System.Drawing.Point(127, 146)
        Me.ProfMinDepthLabel2.Name = "ProfMinDepthLabel2"
        Me.ProfMinDepthLabel2.Size = New System.Drawing.Size(48, 20)
        Me.ProfMinDepthLabel2.TabIndex = 10
        Me.ProfMinDepthLabel2.Text = "Prof Min Depth 2"
        '
        'ProfMinDepthLabel3
        '
        Me.ProfMinDepthLabel3.Location = New System.Drawing.Point(177, 146)
        Me.ProfMinDepthLabel3.Name = "ProfMinDepthLabel3"
        Me.ProfMinDepthLabel3.Size = New System.Drawing.Size(48, 20)
        Me.ProfMinDepthLabel3.TabIndex = 11
        Me.ProfMinDepthLabel3.Text = "Prof Min Depth 3"
        '
        'ProfDepthLabel1
        '
        Me.ProfDepthLabel1.Location = New System.Drawing.Point(77, 168)
        Me.ProfDepthLabel1.Name = "ProfDepthLabel1"
        Me.ProfDepthLabel1.Size = New System.Drawing.Size(48, 20)
        Me.ProfDepthLabel1.TabIndex = 12
        Me.ProfDepthLabel1.Text = "D1"
        '
        'ProfDepthLabel2
        '
        Me.ProfDepthLabel2.Location = New System.Drawing.Point(127, 168)
        Me.ProfDepthLabel2.Name = "ProfDepthLabel2"
        Me.ProfDepthLabel2.Size = New System.Drawing.Size(48, 20)
        Me.ProfDepthLabel2.TabIndex = 13
        Me.ProfDepthLabel2.Text = "Prof Depth 2"
        '
        'ProfDepthLabel3
        '
        Me.ProfDepthLabel3.Location = New System.Drawing.Point(177, 168)
        Me.ProfDepthLabel3.Name = "ProfDepthLabel3"
        Me.ProfDepthLabel3.Size = New System.Drawing.Size(48, 20)
        Me.ProfDepthLabel3.TabIndex = 14
        Me.ProfDepthLabel3.Text = "Prof Depth 3"
        '
        'ProfDepthLabel
        '
        Me.ProfDepthLabel.Location = New System.Drawing.Point(3, 190)
        Me.ProfDepthLabel.Name = "ProfDepthLabel"
        Me.ProfDepthLabel.Size = New System.Drawing.Size(72, 20)
        Me.ProfDepthLabel.TabIndex = 15
        Me.ProfDepthLabel.Text = "Prof Depth"
        '
        'DepthNumericUpDown1
        '
        Me.DepthNumericUpDown1.Location = New System.Drawing.Point(77, 190)
        Me.DepthNumericUpDown1.Name = "DepthNumericUpDown1"
        Me.DepthNumericUpDown1.Size = New System.Drawing.Size(48, 20)
        Me.DepthNumericUpDown1.TabIndex = 16
        Me.DepthNumericUpDown1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'DepthNumericUpDown2
        '
        Me.DepthNumericUpDown2.Location = New System.Drawing.Point(127, 190)
        Me.DepthNumericUpDown2.Name = "DepthNumericUpDown2"
        Me.DepthNumericUpDown2.Size = New System.Drawing.Size(48, 20)
        Me.DepthNumericUpDown2.TabIndex = 17
        Me.DepthNumericUpDown2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'DepthNumericUpDown3
        '
        Me.DepthNumericUpDown3.Location = New System.Drawing.Point(177, 190)
        Me.DepthNumericUpDown3.Name = "DepthNumericUpDown3"
        Me.DepthNumericUpDown3.Size = New System.Drawing.Size(48, 20)
        Me.DepthNumericUpDown3.TabIndex = 18
        Me.DepthNumericUpDown3.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'ProfDepthMesurmentLabel
        '
        Me.ProfDepthMesurmentLabel.Location = New System.Drawing.Point(250, 190)
        Me.ProfDepthMesurmentLabel.Name = "ProfDepthMesurmentLabel"
        Me.ProfDepthMesurmentLabel.Size = New System.Drawing.Size(50, 20)
        Me.ProfDepthMesurmentLabel.TabIndex = 19
        Me.ProfDepthMesurmentLabel.Text = " -   Meters"
        '
        'ProfBottomTimeLabel
        '
        Me.ProfBottomTimeLabel.Location = New System.Drawing.Point(3, 212)
        Me.ProfBottomTimeLabel.Name = "ProfBottomTimeLabel"
        Me.ProfBottomTimeLabel.Size = New System.Drawing.Size(72, 20)
        Me.ProfBottomTimeLabel.TabIndex = 20
        Me.ProfBottomTimeLabel.Text = "Dive Time -"
        '
        'BottomTimePicker1
        '
        Me.BottomTimePicker1.Location = New System.Drawing.Point(77, 212)
        Me.BottomTimePicker1.Name = "BottomTimePicker1"
        Me.BottomTimePicker1.Size = New System.Drawing.Size(48, 20)
        Me.BottomTimePicker1.TabIndex = 21
        Me.BottomTimePicker1.CustomFormat = "HH:mm"
        Me.BottomTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.BottomTimePicker1.ShowUpDown = True
        '
        'BottomTimePicker2
        '
        Me.BottomTimePicker2.Location = New System.Drawing.Point(127, 212)
        Me.BottomTimePicker2.Name = "BottomTimePicker2"
        Me.BottomTimePicker2.Size = New System.Drawing.Size(48, 20)
        Me.BottomTimePicker2.TabIndex = 22
        Me.BottomTimePicker2.CustomFormat = "HH:mm"
        Me.BottomTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.BottomTimePicker2.ShowUpDown = True
        '
        'BottomTimePicker3
        '
        Me.BottomTimePicker3.Location = New System.Drawing.Point(177, 212)
        Me.BottomTimePicker3.Name = "BottomTimePicker3"
        Me.BottomTimePicker3.Size = New System.Drawing.Size(48, 20)
        Me.BottomTimePicker3.TabIndex = 23
        Me.BottomTimePicker3.CustomFormat = "HH:mm"
        Me.BottomTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.BottomTimePicker3.ShowUpDown = True
        '
        'ProfHourMinLabel
        '
        Me.ProfHourMinLabel.Location = New System.Drawing.Point(250, 212)
        Me.ProfHourMinLabel.Name = "ProfHourMinLabel"
        Me.ProfHourMinLabel.Size = New System.Drawing.Size(50, 20)
        Me.ProfHourMinLabel.TabIndex = 24
        Me.ProfHourMinLabel.Text = "Prof Hour Min"
        '
        'LockBTButtonPictureBox
        '
        Me.LockBTButtonPictureBox.Location = New System.Drawing.Point(302, 212)
        Me.LockBTButtonPictureBox.Name = "LockBTButtonPictureBox"
        Me.LockBTButtonPictureBox.Size = New System.Drawing.Size(24, 24)
        Me.LockBTButtonPictureBox.TabIndex = 25
        Me.LockBTButtonPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LockBTButtonPictureBox.TabStop = False
        '
        'ProfPGLabel
        '
        Me.ProfPGLabel.Location = New System.Drawing.Point(3, 238)
        Me.ProfPGLabel.Name = "ProfPGLabel"
        Me.ProfPGLabel.Size = New System.Drawing.Size(72, 20)
        Me.ProfPGLabel.TabIndex = 26
        Me.ProfPGLabel.Text = "Surfacing Code -"
        '
        'EndPGComboBox1
        '
        Me.EndPGComboBox1.Location = New System.Drawing.Point(76, 238)
        Me.EndPGComboBox1.Name = "EndPGComboBox1"
        Me.EndPGComboBox1.Size = New System.Drawing.Size(48, 21)
        Me.EndPGComboBox1.TabIndex = 27
        '
        'EndPGComboBox2
        '
        Me.EndPGComboBox2.Location = New System.Drawing.Point(127, 238)
        Me.EndPGComboBox2.Name = "EndPGComboBox2"
        Me.EndPGComboBox2.Size = New System.Drawing.Size(48, 21)
        Me.EndPGComboBox2.TabIndex = 28
        '
        'EndPGComboBox3
        '
        Me.EndPGComboBox3.Location = New System.Drawing.Point(177, 238)
        Me.EndPGComboBox3.Name = "EndPGComboBox3"
        Me.EndPGComboBox3.Size = New System.Drawing.Size(48, 21)
        Me.EndPGComboBox3.TabIndex = 29
        '
        'ProfTablesLabel
        '
        Me.ProfTablesLabel.Location = New System.Drawing.Point(250, 238)
        Me.ProfTablesLabel.Name = "ProfTablesLabel"
        Me.ProfTablesLabel.Size = New System.Drawing.Size(50, 20)
        Me.ProfTablesLabel.TabIndex = 30
        Me.ProfTablesLabel.Text = "Prof Tables"
        '
        'O2Label
        '
        Me.O2Label.Location = New System.Drawing.Point(3, 265)
        Me.O2Label.Name = "O2Label"
        Me.O2Label.Size = New System.Drawing.Size(72, 20)
        Me.O2Label.TabIndex = 31
        Me.O2Label.Text = "O2"
        '
        'EndO2NumericUpDown1
        '
        Me.EndO2NumericUpDown1.Location = New System.Drawing.Point(77, 265)
        Me.EndO2NumericUpDown1.Name = "EndO2NumericUpDown1"
        Me.EndO2NumericUpDown1.Size = New System.Drawing.Size(48, 20)
        Me.EndO2NumericUpDown1.TabIndex = 32
        Me.EndO2NumericUpDown1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'EndO2NumericUpDown2
        '
        Me.EndO2NumericUpDown2.Location = New System.Drawing.Point(127, 265)
        Me.EndO2NumericUpDown2.Name = "EndO2NumericUpDown2"
        Me.EndO2NumericUpDown2.Size = New System.Drawing.Size(48, 20)
        Me.EndO2NumericUpDown2.TabIndex = 33
        Me.EndO2NumericUpDown2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'EndO2NumericUpDown3
        '
        Me.EndO2NumericUpDown3.Location = New System.Drawing.Point(177, 265)
        Me.EndO2NumericUpDown3.Name = "EndO2NumericUpDown3"
        Me.EndO2NumericUpDown3.Size = New System.Drawing.Size(48, 20)
        Me.EndO2NumericUpDown3.TabIndex = 34
        Me.EndO2NumericUpDown3.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'ProO2ValueLabel
        '
        Me.ProO2ValueLabel.Location = New System.Drawing.Point(250, 265)
        Me.ProO2ValueLabel.Name = "ProO2ValueLabel"
        Me.ProO2ValueLabel.Size = New System.Drawing.Size(50, 20)
        Me.ProO2ValueLabel.TabIndex = 35
        Me.ProO2ValueLabel.Text = "Pro O2Value"
        '
        'ProfileRNTLabel
        '
        Me.ProfileRNTLabel.Location = New System.Drawing.Point(3, 292)
        Me.ProfileRNTLabel.Name = "ProfileRNTLabel"
        Me.ProfileRNTLabel.Size = New System.Drawing.Size(72, 20)
        Me.ProfileRNTLabel.TabIndex = 36
        Me.ProfileRNTLabel.Text = "Max Depth"
        '
        'DiveRNTLabel1
        '
        Me.DiveRNTLabel1.Location = New System.Drawing.Point(77, 292)
        Me.DiveRNTLabel1.Name = "DiveRNTLabel1"
        Me.DiveRNTLabel1.Size = New System.Drawing.Size(48, 20)
        Me.DiveRNTLabel1.TabIndex = 37
        Me.DiveRNTLabel1.Text = "Dive RNT 1"
        '
        'DiveRNTLabel2
        '
        Me.DiveRNTLabel2.Location = New System.Drawing.Point(127, 292)
        Me.DiveRNTLabel2.Name = "DiveRNTLabel2"
        Me.DiveRNTLabel2.Size = New System.Drawing.Size(48, 20)
        Me.DiveRNTLabel2.TabIndex = 38
        Me.DiveRNTLabel2.Text = "Dive RNT 2"
        '
        'DiveRNTLabel3
        '
        Me.DiveRNTLabel3.Location = New System.Drawing.Point(177, 292)
        Me.DiveRNTLabel3.Name = "DiveRNTLabel3"
        Me.DiveRNTLabel3.Size = New System.Drawing.Size(48, 20)
        Me.DiveRNTLabel3.TabIndex = 39
        Me.DiveRNTLabel3.Text = "Dive RNT 3"
        '
        'ProfileNoStopLabel
        '
        Me.ProfileNoStopLabel.Location = New System.Drawing.Point(3, 314)
        Me.ProfileNoStopLabel.Name = "ProfileNoStopLabel"
        Me.ProfileNoStopLabel.Size = New System.Drawing.Size(72, 20)
        Me.ProfileNoStopLabel.TabIndex = 40
        Me.ProfileNoStopLabel.Text = "Max No Stop Time"
        '
        'DiveNStopBTLLabel1
        '
        Me.DiveNStopBTLLabel1.Location = New System.Drawing.Point(77, 314)
        Me.DiveNStopBTLLabel1.Name = "DiveNStopBTLLabel1"
        Me.DiveNStopBTLLabel1.Size = New System.Drawing.Size(48, 20)
        Me.DiveNStopBTLLabel1.TabIndex = 41
        Me.DiveNStopBTLLabel1.Text = "Dive N Stop BTL 1"
        '
        'DiveNStopBTLLabel2
        '
        Me.DiveNStopBTLLabel2.Location = New System.Drawing.Point(127, 314)
        Me.DiveNStopBTLLabel2.Name = "DiveNStopBTLLabel2"
        Me.DiveNStopBTLLabel2.Size = New System.Drawing.Size(48, 20)
        Me.DiveNStopBTLLabel2.TabIndex = 42
        Me.DiveNStopBTLLabel2.Text = "Dive N Stop BTL 2"
        '
        'DiveNStopBTLLabel3
        '
        Me.DiveNStopBTLLabel3.Location = New System.Drawing.Point(177, 314)
        Me.DiveNStopBTLLabel3.Name = "DiveNStopBTLLabel3"
        Me.DiveNStopBTLLabel3.Size = New System.Drawing.Size(48, 20)
        Me.DiveNStopBTLLabel3.TabIndex = 43
        Me.DiveNStopBTLLabel3.Text = "Dive N Stop BTL 3"
        '
        'ProfileWithStopLabel
        '
        Me.ProfileWithStopLabel.Location = New System.Drawing.Point(3, 336)
        Me.ProfileWithStopLabel.Name = "ProfileWithStopLabel"
        Me.ProfileWithStopLabel.Size = New System.Drawing.Size(72, 20)
        Me.ProfileWithStopLabel.TabIndex = 44
        Me.ProfileWithStopLabel.Text = "Max Deco Stop Time"
        '
        'DiveWStopBTLLabel1
        '
        Me.DiveWStopBTLLabel1.Location = New System.Drawing.Point(77, 336)
        Me.DiveWStopBTLLabel1.Name = "DiveWStopBTLLabel1"
        Me.DiveWStopBTLLabel1.Size = New System.Drawing.Size(48, 20)
        Me.DiveWStopBTLLabel1.TabIndex = 45
        Me.DiveWStopBTLLabel1.Text = "Dive W Stop BTL 1"
        '
        'DiveWStopBTLLabel2
        '
        Me.DiveWStopBTLLabel2.Location = New System.Drawing.Point(127, 336)
        Me.DiveWStopBTLLabel2.Name = "DiveWStopBTLLabel2"
        Me.DiveWStopBTLLabel2.Size = New System.Drawing.Size(48, 20)
        Me.DiveWStopBTLLabel2.TabIndex = 46
        Me.DiveWStopBTLLabel2.Text = "Dive W Stop BTL 2"
        '
        'DiveWStopBTLLabel3
        '
        Me.DiveWStopBTLLabel3.Location = New System.Drawing.Point(177, 336)
        Me.DiveWStopBTLLabel3.Name = "DiveWStopBTLLabel3"
        Me.DiveWStopBTLLabel3.Size = New System.Drawing.Size(48, 20)
        Me.DiveWStopBTLLabel3.TabIndex = 47
        Me.DiveWStopBTLLabel3.Text = "Dive W Stop BTL 3"
        '
        'SafetyStopDateTimePicker01
        '
        Me.SafetyStopDateTimePicker01.Location = New System.Drawing.Point(77, 360)
        Me.SafetyStopDateTimePicker01.Name = "SafetyStopDateTimePicker01"
        Me.SafetyStopDateTimePicker01.Size = New System.Drawing.Size(70, 20)
        Me.SafetyStopDateTimePicker01.TabIndex = 48
        Me.SafetyStopDateTimePicker01.CustomFormat = "HH:mm"
        Me.SafetyStopDateTimePicker01.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SafetyStopDateTimePicker01.ShowUpDown = True
        '
        'StopLabelValue01
        '
        Me.StopLabelValue01.Location = New System.Drawing.Point(177, 360)
        Me.StopLabelValue01.Name = "StopLabelValue01"
        Me.StopLabelValue01.Size = New System.Drawing.Size(30, 20)
        Me.StopLabelValue01.TabIndex = 49
        Me.StopLabelValue01.Text = "Stop Value 1"
        '
        'StopLabelUnit01
        '
        Me.StopLabelUnit01.Location = New System.Drawing.Point(212, 360)
        Me.StopLabelUnit01.Name = "StopLabelUnit01"
        Me.StopLabelUnit01.Size = New System.Drawing.Size(30, 20)
        Me.StopLabelUnit01.TabIndex = 50
        Me.StopLabelUnit01.Text = "m"
        '
        'SafetyStopDateTimePicker02
        '
        Me.SafetyStopDateTimePicker02.Location = New System.Drawing.Point(77, 386)
        Me.SafetyStopDateTimePicker02.Name = "SafetyStopDateTimePicker02"
        Me.SafetyStopDateTimePicker02.Size = New System.Drawing.Size(70, 20)
        Me.SafetyStopDateTimePicker02.TabIndex = 51
        Me.SafetyStopDateTimePicker02.CustomFormat = "HH:mm"
        Me.SafetyStopDateTimePicker02.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SafetyStopDateTimePicker02.ShowUpDown = True
        '
        'StopLabelValue02
        '
        Me.StopLabelValue02.Location = New System.Drawing.Point(177, 386)
        Me.StopLabelValue02.Name = "StopLabelValue02"
        Me.StopLabelValue02.Size = New System.Drawing.Size(30, 20)
        Me.StopLabelValue02.TabIndex = 52
        Me.StopLabelValue02.Text = "Stop Value 2"
        '
        'StopLabelUnit02
        '
        Me.StopLabelUnit02.Location = New System.Drawing.Point(212, 386)
        Me.StopLabelUnit02.Name = "StopLabelUnit02"
        Me.StopLabelUnit02.Size = New System.Drawing.Size(30, 20)
        Me.StopLabelUnit02.TabIndex = 53
        Me.StopLabelUnit02.Text = "m"
        '
        'SafetyStopPictureBox02
        '
        Me.SafetyStopPictureBox02.Location = New System.Drawing.Point(250, 386)
        Me.SafetyStopPictureBox02.Name = "SafetyStopPictureBox02"
        Me.SafetyStopPictureBox02.Size = New System.Drawing.Size(24, 24)
        Me.SafetyStopPictureBox02.TabIndex = 54
        Me.SafetyStopPictureBox02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.SafetyStopPictureBox02.TabStop = False
        '
        'TimeOutLabel
        '
        Me.TimeOutLabel.Location = New System.Drawing.Point(3, 414)
        Me.TimeOutLabel.Name = "TimeOutLabel"
        Me.TimeOutLabel.Size = New System.Drawing.Size(117, 20)
        Me.TimeOutLabel.TabIndex = 55
        Me.TimeOutLabel.Text = "Time Out"
        '
        'TimeOutDateTimePicker
        '
        Me.TimeOutDateTimePicker.Location = New System.Drawing.Point(127, 414)
        Me.TimeOutDateTimePicker.Name = "TimeOutDateTimePicker"
        Me.TimeOutDateTimePicker.Size = New System.Drawing.Size(70, 20)
        Me.TimeOutDateTimePicker.TabIndex = 56
        Me.TimeOutDateTimePicker.CustomFormat = "HH:mm"
        Me.TimeOutDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TimeOutDateTimePicker.ShowUpDown = True
        '
        'ProfileTNTLabel
        '
        Me.ProfileTNTLabel.Location = New System.Drawing.Point(3, 440)
        Me.ProfileTNTLabel.Name = "ProfileTNTLabel"
        Me.ProfileTNTLabel.Size = New System.Drawing.Size(200, 20)
        Me.ProfileTNTLabel.TabIndex = 57
        Me.ProfileTNTLabel.Text = "Profile TNT"
        '
        'ProTankFO2StartEndPanel
        '
        Me.ProTankFO2StartEndPanel.Controls.Add(Me.DC1Label)
        Me.ProTankFO2StartEndPanel.Controls.Add(Me.DC2Label)
        Me.ProTankFO2StartEndPanel.Controls.Add(Me.MainTankLabel)
        Me.ProTankFO2StartEndPanel.Controls.Add(Me.MainTankSACLabel)
        Me.ProTankFO2StartEndPanel.Controls.Add(Me.PonyLabel)
        Me.ProTankFO2StartEndPanel.Controls.Add(Me.ProTanksLabel)
        Me.ProTankFO2StartEndPanel.Controls.Add(Me.SACLabel)
        Me.ProTankFO2StartEndPanel.Controls.Add(Me.StartO2Label)
        Me.ProTankFO2StartEndPanel.Controls.Add(Me.ProEndPresuePanel)
        Me.ProTankFO2StartEndPanel.Controls.Add(Me.ProFO2Panel)
        Me.ProTankFO2StartEndPanel.Controls.Add(Me.ProStartPresuePanel)
        Me.ProTankFO2StartEndPanel.Controls.Add(Me.ProUsedPresuePanel)
        Me.ProTankFO2StartEndPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProTankFO2StartEndPanel.Location = New System.Drawing.Point(3, 947)
        Me.ProTankFO2StartEndPanel.Name = "ProTankFO2StartEndPanel"
        Me.ProTankFO2StartEndPanel.Size = New System.Drawing.Size(566, 285)
        Me.ProTankFO2StartEndPanel.TabIndex = 9
        '
        'DC1Label
        '
        Me.DC1Label.Location = New System.Drawing.Point(3, 3)
        Me.DC1Label.Name = "DC1Label"
        Me.DC1Label.Size = New System.Drawing.Size(30, 20)
        Me.DC1Label.TabIndex = 0
        Me.DC1Label.Text = "DC1"
        '
        'DC2Label
        '
        Me.DC2Label.Location = New System.Drawing.Point(39, 3)
        Me.DC2Label.Name = "DC2Label"
        Me.DC2Label.Size = New System.Drawing.Size(30, 20)
        Me.DC2Label.TabIndex = 1
        Me.DC2Label.Text = "DC2"
        '
        'MainTankLabel
        '
        Me.MainTankLabel.Location = New System.Drawing.Point(75, 3)
        Me.MainTankLabel.Name = "MainTankLabel"
        Me.MainTankLabel.Size = New System.Drawing.Size(71, 20)
        Me.MainTankLabel.TabIndex = 2
        Me.MainTankLabel.Text = "Main Tank"
        '
        'MainTankSACLabel
        '
        Me.MainTankSACLabel.Location = New System.Drawing.Point(152, 3)
        Me.MainTankSACLabel.Name = "MainTankSACLabel"
        Me.MainTankSACLabel.Size = New System.Drawing.Size(99, 20)
        Me.MainTankSACLabel.TabIndex = 3
        Me.MainTankSACLabel.Text = "Main Tank SAC"
        '
        'PonyLabel
        '
        Me.PonyLabel.Location = New System.Drawing.Point(257, 3)
        Me.PonyLabel.Name = "PonyLabel"
        Me.PonyLabel.Size = New System.Drawing.Size(36, 20)
        Me.PonyLabel.TabIndex = 4
        Me.PonyLabel.Text = "Pony"
        '
        'ProTanksLabel
        '
        Me.ProTanksLabel.Location = New System.Drawing.Point(299, 3)
        Me.ProTanksLabel.Name = "ProTanksLabel"
        Me.ProTanksLabel.Size = New System.Drawing.Size(225, 20)
        Me.ProTanksLabel.TabIndex = 5
        Me.ProTanksLabel.Text = "Tanks FO2 (%) and Presure (Bar)"
        '
        'SACLabel
        '
        Me.SACLabel.Location = New System.Drawing.Point(530, 3)
        Me.SACLabel.Name = "SACLabel"
        Me.SACLabel.Size = New System.Drawing.Size(30, 20)
        Me.SACLabel.TabIndex = 6
        Me.SACLabel.Text = "SAC"
        '
        'StartO2Label
        '
        Me.StartO2Label.Location = New System.Drawing.Point(3, 29)
        Me.StartO2Label.Name = "StartO2Label"
        Me.StartO2Label.Size = New System.Drawing.Size(64, 20)
        Me.StartO2Label.TabIndex = 7
        Me.StartO2Label.Text = "Start O2"
        '
        'ProEndPresuePanel
        '
        Me.ProEndPresuePanel.Controls.Add(Me.ProEndLabel)
        Me.ProEndPresuePanel.Controls.Add(Me.Decon1TankEndPressureTextBox)
        Me.ProEndPresuePanel.Controls.Add(Me.Decon2TankEndPressureTextBox)
        Me.ProEndPresuePanel.Controls.Add(Me.MainTankEndPressureTextBox)
        Me.ProEndPresuePanel.Controls.Add(Me.PonyTankEndPressureTextBox)
        Me.ProEndPresuePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProEndPresuePanel.Location = New System.Drawing.Point(3, 55)
        Me.ProEndPresuePanel.Name = "ProEndPresuePanel"
        Me.ProEndPresuePanel.Size = New System.Drawing.Size(547, 52)
        Me.ProEndPresuePanel.TabIndex = 8
        '
        'ProEndLabel
        '
        Me.ProEndLabel.Location = New System.Drawing.Point(3, 3)
        Me.ProEndLabel.Name = "ProEndLabel"
        Me.ProEndLabel.Size = New System.Drawing.Size(57, 20)
        Me.ProEndLabel.TabIndex = 0
        Me.ProEndLabel.Text = "Pro End"
        '
        'Decon1TankEndPressureTextBox
        '
        Me.Decon1TankEndPressureTextBox.Location = New System.Drawing.Point(3, 29)
        Me.Decon1TankEndPressureTextBox.Name = "Decon1TankEndPressureTextBox"
        Me.Decon1TankEndPressureTextBox.Size = New System.Drawing.Size(130, 20)
        Me.Decon1TankEndPressureTextBox.TabIndex = 1
        '
        'Decon2TankEndPressureTextBox
        '
        Me.Decon2TankEndPressureTextBox.Location = New System.Drawing.Point(139, 29)
        Me.Decon2TankEndPressureTextBox.Name = "Decon2TankEndPressureTextBox"
        Me.Decon2TankEndPressureTextBox.Size = New System.Drawing.Size(130, 20)
        Me.Decon2TankEndPressureTextBox.TabIndex = 2
        '
        'MainTankEndPressureTextBox
        '
        Me.MainTankEndPressureTextBox.Location = New System.Drawing.Point(275, 29)
        Me.MainTankEndPressureTextBox.Name = "MainTankEndPressureTextBox"
        Me.MainTankEndPressureTextBox.Size = New System.Drawing.Size(130, 20)
        Me.MainTankEndPressureTextBox.TabIndex = 3
        '
        'PonyTankEndPressureTextBox
        '
        Me.PonyTankEndPressureTextBox.Location = New System.Drawing.Point(411, 29)
        Me.PonyTankEndPressureTextBox.Name = "PonyTankEndPressureTextBox"
        Me.PonyTankEndPressureTextBox.Size = New System.Drawing.Size(130, 20)
        Me.PonyTankEndPressureTextBox.TabIndex = 4
        '
        'ProFO2Panel
        '
        Me.ProFO2Panel.Controls.Add(Me.ProFO2Label)
        Me.ProFO2Panel.Controls.Add(Me.Decon1FO2ComboBox)
        Me.ProFO2Panel.Controls.Add(Me.Decon2FO2ComboBox)
        Me.ProFO2Panel.Controls.Add(Me.MainTankFO2ComboBox)
        Me.ProFO2Panel.Controls.Add(Me.PonyTankFO2ComboBox)
        Me.ProFO2Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProFO2Panel.Location = New System.Drawing.Point(3, 113)
        Me.ProFO2Panel.Name = "ProFO2Panel"
        Me.ProFO2Panel.Size = New System.Drawing.Size(547, 53)
        Me.ProFO2Panel.TabIndex = 9
        '
        'ProFO2Label
        '
        Me.ProFO2Label.Location = New System.Drawing.Point(3, 3)
        Me.ProFO2Label.Name = "ProFO2Label"
        Me.ProFO2Label.Size = New System.Drawing.Size(57, 20)
        Me.ProFO2Label.TabIndex = 0
        Me.ProFO2Label.Text = "Pro FO2"
        '
        'Decon1FO2ComboBox
        '
        Me.Decon1FO2ComboBox.Location = New System.Drawing.Point(3, 29)
        Me.Decon1FO2ComboBox.Name = "Decon1FO2ComboBox"
        Me.Decon1FO2ComboBox.Size = New System.Drawing.Size(130, 21)
        Me.Decon1FO2ComboBox.TabIndex = 1
        '
        'Decon2FO2ComboBox
        '
        Me.Decon2FO2ComboBox.Location = New System.Drawing.Point(139, 29)
        Me.Decon2FO2ComboBox.Name = "Decon2FO2ComboBox"
        Me.Decon2FO2ComboBox.Size = New System.Drawing.Size(130, 21)
        Me.Decon2FO2ComboBox.TabIndex = 2
        '
        'MainTankFO2ComboBox
        '
        Me.MainTankFO2ComboBox.Location = New System.Drawing.Point(275, 29)
        Me.MainTankFO2ComboBox.Name = "MainTankFO2ComboBox"
        Me.MainTankFO2ComboBox.Size = New System.Drawing.Size(130, 21)
        Me.MainTankFO2ComboBox.TabIndex = 3
        '
        'PonyTankFO2ComboBox
        '
        Me.PonyTankFO2ComboBox.Location = New System.Drawing.Point(411, 29)
        Me.PonyTankFO2ComboBox.Name = "PonyTankFO2ComboBox"
        Me.PonyTankFO2ComboBox.Size = New System.Drawing.Size(130, 21)
        Me.PonyTankFO2ComboBox.TabIndex = 4
        '
        'ProStartPresuePanel
        '
        Me.ProStartPresuePanel.Controls.Add(Me.ProStartLabel)
        Me.ProStartPresuePanel.Controls.Add(Me.Decon1TankStartPressureTextBox)
        Me.ProStartPresuePanel.Controls.Add(Me.Decon2TankStartPressureTextBox)
        Me.ProStartPresuePanel.Controls.Add(Me.MainTankStartPressureTextBox)
        Me.ProStartPresuePanel.Controls.Add(Me.PonyTankStartPressureTextBox)
        Me.ProStartPresuePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProStartPresuePanel.Location = New System.Drawing.Point(3, 172)
        Me.ProStartPresuePanel.Name = "ProStartPresuePanel"
        Me.ProStartPresuePanel.Size = New System.Drawing.Size(547, 52)
        Me.ProStartPresuePanel.TabIndex = 10
        '
        'ProStartLabel
        '
        Me.ProStartLabel.Location = New System.Drawing.Point(3, 3)
        Me.ProStartLabel.Name = "ProStartLabel"
        Me.ProStartLabel.Size = New System.Drawing.Size(71, 20)
        Me.ProStartLabel.TabIndex = 0
        Me.ProStartLabel.Text = "Pro Start"
        '
        'Decon1TankStartPressureTextBox
        '
        Me.Decon1TankStartPressureTextBox.Location = New System.Drawing.Point(3, 29)
        Me.Decon1TankStartPressureTextBox.Name = "Decon1TankStartPressureTextBox"
        Me.Decon1TankStartPressureTextBox.Size = New System.Drawing.Size(130, 20)
        Me.Decon1TankStartPressureTextBox.TabIndex = 1
        '
        'Decon2TankStartPressureTextBox
        '
        Me.Decon2TankStartPressureTextBox.Location = New System.Drawing.Point(139, 29)
        Me.Decon2TankStartPressureTextBox.Name = "Decon2TankStartPressureTextBox"
        Me.Decon2TankStartPressureTextBox.Size = New System.Drawing.Size(130, 20)
        Me.Decon2TankStartPressureTextBox.TabIndex = 2
        '
        'MainTankStartPressureTextBox
        '
        Me.MainTankStartPressureTextBox.Location = New System.Drawing.Point(275, 29)
        Me.MainTankStartPressureTextBox.Name = "MainTankStartPressureTextBox"
        Me.MainTankStartPressureTextBox.Size = New System.Drawing.Size(130, 20)
        Me.MainTankStartPressureTextBox.TabIndex = 3
        '
        'PonyTankStartPressureTextBox
        '
        Me.PonyTankStartPressureTextBox.Location = New System.Drawing.Point(411, 29)
        Me.PonyTankStartPressureTextBox.Name = "PonyTankStartPressureTextBox"
        Me.PonyTankStartPressureTextBox.Size = New System.Drawing.Size(130, 20)
        Me.PonyTankStartPressureTextBox.TabIndex = 4
        '
        'ProUsedPresuePanel
        '
        Me.ProUsedPresuePanel.Controls.Add(Me.Decon1TankUsedPressureLabel)
        Me.ProUsedPresuePanel.Controls.Add(Me.Decon2TankUsedPressureLabel)
        Me.ProUsedPresuePanel.Controls.Add(Me.MainTankUsedPressureLabel)
        Me.ProUsedPresuePanel.Controls.Add(Me.PonyTankUsedPressureLabel)
        Me.ProUsedPresuePanel.Controls.Add(Me.ProUsedLabel)
        Me.ProUsedPresuePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProUsedPresuePanel.Location = New System.Drawing.Point(3, 230)
        Me.ProUsedPresuePanel.Name = "ProUsedPresuePanel"
        Me.ProUsedPresuePanel.Size = New System.Drawing.Size(556, 52)
        Me.ProUsedPresuePanel.TabIndex = 11
        '
        'Decon1TankUsedPressureLabel
        '
        Me.Decon1TankUsedPressureLabel.Location = New System.Drawing.Point(3, 3)
        Me.Decon1TankUsedPressureLabel.Name = "Decon1TankUsedPressureLabel"
        Me.Decon1TankUsedPressureLabel.Size = New System.Drawing.Size(183, 20)
        Me.Decon1TankUsedPressureLabel.TabIndex = 0
        Me.Decon1TankUsedPressureLabel.Text = "Decon 1Tank Used Pressure"
        '
        'Decon2TankUsedPressureLabel
        '
        Me.Decon2TankUsedPressureLabel.Location = New System.Drawing.Point(192, 3)
        Me.Decon2TankUsedPressureLabel.Name = "Decon2TankUsedPressureLabel"
        Me.Decon2TankUsedPressureLabel.Size = New System.Drawing.Size(183, 20)
        Me.Decon2TankUsedPressureLabel.TabIndex = 1
        Me.Decon2TankUsedPressureLabel.Text = "Decon 2Tank Used Pressure"
        '
        'MainTankUsedPressureLabel
        '
        Me.MainTankUsedPressureLabel.Location = New System.Drawing.Point(381, 3)
        Me.MainTankUsedPressureLabel.Name = "MainTankUsedPressureLabel"
        Me.MainTankUsedPressureLabel.Size = New System.Drawing.Size(169, 20)
        Me.MainTankUsedPressureLabel.TabIndex = 2
        Me.MainTankUsedPressureLabel.Text = "Main Tank Used Pressure"
        '
        'PonyTankUsedPressureLabel
        '
        Me.PonyTankUsedPressureLabel.Location = New System.Drawing.Point(3, 29)
        Me.PonyTankUsedPressureLabel.Name = "PonyTankUsedPressureLabel"
        Me.PonyTankUsedPressureLabel.Size = New System.Drawing.Size(169, 20)
        Me.PonyTankUsedPressureLabel.TabIndex = 3
        Me.PonyTankUsedPressureLabel.Text = "Pony Tank Used Pressure"
        '
        'ProUsedLabel
        '
        Me.ProUsedLabel.Location = New System.Drawing.Point(178, 29)
        Me.ProUsedLabel.Name = "ProUsedLabel"
        Me.ProUsedLabel.Size = New System.Drawing.Size(64, 20)
        Me.ProUsedLabel.TabIndex = 4
        Me.ProUsedLabel.Text = "Pro Used"
        '
        'ProfileTypePanel
        '
        Me.ProfileTypePanel.Controls.Add(Me.ProfileTypeLabel)
        Me.ProfileTypePanel.Controls.Add(Me.ProfileTypeRadioButton1)
        Me.ProfileTypePanel.Controls.Add(Me.ProfileTypeRadioButton2)
        Me.ProfileTypePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProfileTypePanel.Location = New System.Drawing.Point(3, 1238)
        Me.ProfileTypePanel.Name = "ProfileTypePanel"
        Me.ProfileTypePanel.Size = New System.Drawing.Size(231, 56)
        Me.ProfileTypePanel.TabIndex = 10
        '
        'ProfileTypeLabel
        '
        Me.ProfileTypeLabel.Location = New System.Drawing.Point(3, 3)
        Me.ProfileTypeLabel.Name = "ProfileTypeLabel"
        Me.ProfileTypeLabel.Size = New System.Drawing.Size(92, 20)
        Me.ProfileTypeLabel.TabIndex = 0
        Me.ProfileTypeLabel.Text = "Profile Type"
        '
        'ProfileTypeRadioButton1
        '
        Me.ProfileTypeRadioButton1.Location = New System.Drawing.Point(101, 3)
        Me.ProfileTypeRadioButton1.Name = "ProfileTypeRadioButton1"
        Me.ProfileTypeRadioButton1.Size = New System.Drawing.Size(124, 22)
        Me.ProfileTypeRadioButton1.TabIndex = 1
        Me.ProfileTypeRadioButton1.Text = "Profile Type 1"
        Me.ProfileTypeRadioButton1.UseVisualStyleBackColor = True
        '
        'ProfileTypeRadioButton2
        '
        Me.ProfileTypeRadioButton2.Location = New System.Drawing.Point(3, 31)
        Me.ProfileTypeRadioButton2.Name = "ProfileTypeRadioButton2"
        Me.ProfileTypeRadioButton2.Size = New System.Drawing.Size(124, 22)
        Me.ProfileTypeRadioButton2.TabIndex = 2
        Me.ProfileTypeRadioButton2.Text = "Profile Type 2"
        Me.ProfileTypeRadioButton2.UseVisualStyleBackColor = True
        '
        'KitPanel
        '
        Me.KitPanel.Controls.Add(Me.BCDCheckBox)
        Me.KitPanel.Controls.Add(Me.BootsCheckBox)
        Me.KitPanel.Controls.Add(Me.DepthGuageCheckBox)
        Me.KitPanel.Controls.Add(Me.DiveKitCheckBox1)
        Me.KitPanel.Controls.Add(Me.DiveKitCheckBox2)
        Me.KitPanel.Controls.Add(Me.DiveKitCheckBox3)
        Me.KitPanel.Controls.Add(Me.DiveKitCheckBox4)
        Me.KitPanel.Controls.Add(Me.DiveKitCheckBox5)
        Me.KitPanel.Controls.Add(Me.DiveKitCheckBox6)
        Me.KitPanel.Controls.Add(Me.DiveKitCheckBox7)
        Me.KitPanel.Controls.Add(Me.DiveKitCheckBox8)
        Me.KitPanel.Controls.Add(Me.DiveKitCheckBox9)
        Me.KitPanel.Controls.Add(Me.DiveKitCheckBox10)
        Me.KitPanel.Controls.Add(Me.DiveKitCheckBox11)
        Me.KitPanel.Controls.Add(Me.DiveKitCheckBox12)
        Me.KitPanel.Controls.Add(Me.DiveKitCheckBox13)
        Me.KitPanel.Controls.Add(Me.DiveKitCheckBox14)
        Me.KitPanel.Controls.Add(Me.DiveKitCheckBox15)
        Me.KitPanel.Controls.Add(Me.DiveKitCheckBox16)
        Me.KitPanel.Controls.Add(Me.FinsCheckBox)
        Me.KitPanel.Controls.Add(Me.GlovesCheckBox)
        Me.KitPanel.Controls.Add(Me.HoodCheckBox)
        Me.KitPanel.Controls.Add(Me.KnifeCheckBox)
        Me.KitPanel.Controls.Add(Me.MaskCheckBox)
        Me.KitPanel.Controls.Add(Me.MittensCheckBox)
        Me.KitPanel.Controls.Add(Me.SPGCheckBox)
        Me.KitPanel.Controls.Add(Me.SnorkelCheckBox)
        Me.KitPanel.Controls.Add(Me.WeightCheckBox)
        Me.KitPanel.Controls.Add(Me.ClearSelectionButton)
        Me.KitPanel.Controls.Add(Me.LoadKitButton)
        Me.KitPanel.Controls.Add(Me.BackBCDPictureBox)
        Me.KitPanel.Controls.Add(Me.BackFeetPictureBox)
        Me.KitPanel.Controls.Add(Me.BackHeadPictureBox)
        Me.KitPanel.Controls.Add(Me.BackLHandPictureBox)
        Me.KitPanel.Controls.Add(Me.BackNifePictureBox)
        Me.KitPanel.Controls.Add(Me.BackRHandPictureBox)
        Me.KitPanel.Controls.Add(Me.BackWeightPictureBox)
        Me.KitPanel.Controls.Add(Me.FrontBCDPictureBox)
        Me.KitPanel.Controls.Add(Me.FrontFeetPictureBox)
        Me.KitPanel.Controls.Add(Me.FrontHeadPictureBox)
        Me.KitPanel.Controls.Add(Me.FrontLHandPictureBox)
        Me.KitPanel.Controls.Add(Me.FrontNifePictureBox)
        Me.KitPanel.Controls.Add(Me.FrontRHandPictureBox)
        Me.KitPanel.Controls.Add(Me.FrontWeightPictureBox)
        Me.KitPanel.Controls.Add(Me.Panel26)
        Me.KitPanel.Controls.Add(Me.DiveSuitPanel)
        Me.KitPanel.Controls.Add(Me.RegulatorPanel)
        Me.KitPanel.Controls.Add(Me.TanksPanel)
        Me.KitPanel.Controls.Add(Me.WeightsPanel)
        Me.KitPanel.AutoScroll = True
        Me.KitPanel.Location = New System.Drawing.Point(170, 90)
        Me.KitPanel.Name = "KitPanel"
        Me.KitPanel.Size = New System.Drawing.Size(600, 450)
        Me.KitPanel.TabIndex = 17
        '
        'BCDCheckBox
        '
        Me.BCDCheckBox.Location = New System.Drawing.Point(3, 3)
        Me.BCDCheckBox.Name = "BCDCheckBox"
        Me.BCDCheckBox.Size = New System.Drawing.Size(47, 22)
        Me.BCDCheckBox.TabIndex = 0
        Me.BCDCheckBox.Text = "BCD"
        Me.BCDCheckBox.UseVisualStyleBackColor = True
        '
        'BootsCheckBox
        '
        Me.BootsCheckBox.Location = New System.Drawing.Point(56, 3)
        Me.BootsCheckBox.Name = "BootsCheckBox"
        Me.BootsCheckBox.Size = New System.Drawing.Size(61, 22)
        Me.BootsCheckBox.TabIndex = 1
        Me.BootsCheckBox.Text = "Boots"
        Me.BootsCheckBox.UseVisualStyleBackColor = True
        '
        'DepthGuageCheckBox
        '
        Me.DepthGuageCheckBox.Location = New System.Drawing.Point(123, 3)
        Me.DepthGuageCheckBox.Name = "DepthGuageCheckBox"
        Me.DepthGuageCheckBox.Size = New System.Drawing.Size(160, 40)
        Me.DepthGuageCheckBox.TabIndex = 2
        Me.DepthGuageCheckBox.Text = "Depth Guage"
        Me.DepthGuageCheckBox.UseVisualStyleBackColor = True
        Me.DepthGuageCheckBox.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'DiveKitCheckBox1
        '
        Me.DiveKitCheckBox1.Location = New System.Drawing.Point(3, 49)
        Me.DiveKitCheckBox1.Name = "DiveKitCheckBox1"
        Me.DiveKitCheckBox1.Size = New System.Drawing.Size(160, 40)
        Me.DiveKitCheckBox1.TabIndex = 3
        Me.DiveKitCheckBox1.Text = "Compass"
        Me.DiveKitCheckBox1.UseVisualStyleBackColor = True
        Me.DiveKitCheckBox1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'DiveKitCheckBox2
        '
        Me.DiveKitCheckBox2.Location = New System.Drawing.Point(169, 49)
        Me.DiveKitCheckBox2.Name = "DiveKitCheckBox2"
        Me.DiveKitCheckBox2.Size = New System.Drawing.Size(160, 40)
        Me.DiveKitCheckBox2.TabIndex = 4
        Me.DiveKitCheckBox2.Text = "Computer"
        Me.DiveKitCheckBox2.UseVisualStyleBackColor = True
        Me.DiveKitCheckBox2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'DiveKitCheckBox3
        '
        Me.DiveKitCheckBox3.Location = New System.Drawing.Point(335, 49)
        Me.DiveKitCheckBox3.Name = "DiveKitCheckBox3"
        Me.DiveKitCheckBox3.Size = New System.Drawing.Size(160, 40)
        Me.DiveKitCheckBox3.TabIndex = 5
        Me.DiveKitCheckBox3.Text = "Strobe"
        Me.DiveKitCheckBox3.UseVisualStyleBackColor = True
        Me.DiveKitCheckBox3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'DiveKitCheckBox4
        '
        Me.DiveKitCheckBox4.Location = New System.Drawing.Point(3, 95)
        Me.DiveKitCheckBox4.Name = "DiveKitCheckBox4"
        Me.DiveKitCheckBox4.Size = New System.Drawing.Size(160, 40)
        Me.DiveKitCheckBox4.TabIndex = 6
        Me.DiveKitCheckBox4.Text = "Small Flashlight"
        Me.DiveKitCheckBox4.UseVisualStyleBackColor = True
        Me.DiveKitCheckBox4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'DiveKitCheckBox5
        '
        Me.DiveKitCheckBox5.Location = New System.Drawing.Point(169, 95)
        Me.DiveKitCheckBox5.Name = "DiveKitCheckBox5"
        Me.DiveKitCheckBox5.Size = New System.Drawing.Size(160, 40)
        Me.DiveKitCheckBox5.TabIndex = 7
        Me.DiveKitCheckBox5.Text = "Large Flashlight"
        Me.DiveKitCheckBox5.UseVisualStyleBackColor = True
        Me.DiveKitCheckBox5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'DiveKitCheckBox6
        '
        Me.DiveKitCheckBox6.Location = New System.Drawing.Point(335, 95)
        Me.DiveKitCheckBox6.Name = "DiveKitCheckBox6"
        Me.DiveKitCheckBox6.Size = New System.Drawing.Size(160, 40)
        Me.DiveKitCheckBox6.TabIndex = 8
        Me.DiveKitCheckBox6.Text = "Buoy"
        Me.DiveKitCheckBox6.UseVisualStyleBackColor = True
        Me.DiveKitCheckBox6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'DiveKitCheckBox7
        '
        Me.DiveKitCheckBox7.Location = New System.Drawing.Point(3, 141)
        Me.DiveKitCheckBox7.Name = "DiveKitCheckBox7"
        Me.DiveKitCheckBox7.Size = New System.Drawing.Size(160, 40)
        Me.DiveKitCheckBox7.TabIndex = 9
        Me.DiveKitCheckBox7.Text = "Reel"
        Me.DiveKitCheckBox7.UseVisualStyleBackColor = True
        Me.DiveKitCheckBox7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'DiveKitCheckBox8
        '
        Me.DiveKitCheckBox8.Location = New System.Drawing.Point(169, 141)
        Me.DiveKitCheckBox8.Name = "DiveKitCheckBox8"
        Me.DiveKitCheckBox8.Size = New System.Drawing.Size(160, 40)
        Me.DiveKitCheckBox8.TabIndex = 10
        Me.DiveKitCheckBox8.Text = "Net"
        Me.DiveKitCheckBox8.UseVisualStyleBackColor = True
        Me.DiveKitCheckBox8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'DiveKitCheckBox9
        '
        Me.DiveKitCheckBox9.Location = New System.Drawing.Point(335, 141)
        Me.DiveKitCheckBox9.Name = "DiveKitCheckBox9"
        Me.DiveKitCheckBox9.Size = New System.Drawing.Size(160, 40)
        Me.DiveKitCheckBox9.TabIndex = 11
        Me.DiveKitCheckBox9.Text = "Slate"
        Me.DiveKitCheckBox9.UseVisualStyleBackColor = True
        Me.DiveKitCheckBox9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'DiveKitCheckBox10
        '
        Me.DiveKitCheckBox10.Location = New System.Drawing.Point(3, 187)
        Me.DiveKitCheckBox10.Name = "DiveKitCheckBox10"
        Me.DiveKitCheckBox10.Size = New System.Drawing.Size(160, 40)
        Me.DiveKitCheckBox10.TabIndex = 12
        Me.DiveKitCheckBox10.Text = "Camera"
        Me.DiveKitCheckBox10.UseVisualStyleBackColor = True
        Me.DiveKitCheckBox10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'DiveKitCheckBox11
        '
        Me.DiveKitCheckBox11.Location = New System.Drawing.Point(169, 187)
        Me.DiveKitCheckBox11.Name = "DiveKitCheckBox11"
        Me.DiveKitCheckBox11.Size = New System.Drawing.Size(160, 40)
        Me.DiveKitCheckBox11.TabIndex = 13
        Me.DiveKitCheckBox11.Text = "Video"
        Me.DiveKitCheckBox11.UseVisualStyleBackColor = True
        Me.DiveKitCheckBox11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'DiveKitCheckBox12
        '
        Me.DiveKitCheckBox12.Location = New System.Drawing.Point(335, 187)
        Me.DiveKitCheckBox12.Name = "DiveKitCheckBox12"
        Me.DiveKitCheckBox12.Size = New System.Drawing.Size(160, 40)
        Me.DiveKitCheckBox12.TabIndex = 14
        Me.DiveKitCheckBox12.Text = "Spear Gun"
        Me.DiveKitCheckBox12.UseVisualStyleBackColor = True
        Me.DiveKitCheckBox12.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'DiveKitCheckBox13
        '
        Me.DiveKitCheckBox13.Location = New System.Drawing.Point(3, 233)
        Me.DiveKitCheckBox13.Name = "DiveKitCheckBox13"
        Me.DiveKitCheckBox13.Size = New System.Drawing.Size(160, 40)
        Me.DiveKitCheckBox13.TabIndex = 15
        Me.DiveKitCheckBox13.Text = "Scooter"
        Me.DiveKitCheckBox13.UseVisualStyleBackColor = True
        Me.DiveKitCheckBox13.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'DiveKitCheckBox14
        '
        Me.DiveKitCheckBox14.Location = New System.Drawing.Point(169, 233)
        Me.DiveKitCheckBox14.Name = "DiveKitCheckBox14"
        Me.DiveKitCheckBox14.Size = New System.Drawing.Size(160, 40)
        Me.DiveKitCheckBox14.TabIndex = 16
        Me.DiveKitCheckBox14.Text = "Buddy Line"
        Me.DiveKitCheckBox14.UseVisualStyleBackColor = True
        Me.DiveKitCheckBox14.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'DiveKitCheckBox15
        '
        Me.DiveKitCheckBox15.Location = New System.Drawing.Point(335, 233)
        Me.DiveKitCheckBox15.Name = "DiveKitCheckBox15"
        Me.DiveKitCheckBox15.Size = New System.Drawing.Size(160, 40)
        Me.DiveKitCheckBox15.TabIndex = 17
        Me.DiveKitCheckBox15.Text = "Flag"
        Me.DiveKitCheckBox15.UseVisualStyleBackColor = True
        Me.DiveKitCheckBox15.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'DiveKitCheckBox16
        '
        Me.DiveKitCheckBox16.Location = New System.Drawing.Point(3, 279)
        Me.DiveKitCheckBox16.Name = "DiveKitCheckBox16"
        Me.DiveKitCheckBox16.Size = New System.Drawing.Size(160, 40)
        Me.DiveKitCheckBox16.TabIndex = 18
        Me.DiveKitCheckBox16.Text = "First Aid"
        Me.DiveKitCheckBox16.UseVisualStyleBackColor = True
        Me.DiveKitCheckBox16.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'FinsCheckBox
        '
        Me.FinsCheckBox.Location = New System.Drawing.Point(3, 325)
        Me.FinsCheckBox.Name = "FinsCheckBox"
        Me.FinsCheckBox.Size = New System.Drawing.Size(54, 22)
        Me.FinsCheckBox.TabIndex = 19
        Me.FinsCheckBox.Text = "Fins"
        Me.FinsCheckBox.UseVisualStyleBackColor = True
        '
        'GlovesCheckBox
        '
        Me.GlovesCheckBox.Location = New System.Drawing.Point(63, 325)
        Me.GlovesCheckBox.Name = "GlovesCheckBox"
        Me.GlovesCheckBox.Size = New System.Drawing.Size(68, 22)
        Me.GlovesCheckBox.TabIndex = 20
        Me.GlovesCheckBox.Text = "Gloves"
        Me.GlovesCheckBox.UseVisualStyleBackColor = True
        '
        'HoodCheckBox
        '
        Me.HoodCheckBox.Location = New System.Drawing.Point(137, 325)
        Me.HoodCheckBox.Name = "HoodCheckBox"
        Me.HoodCheckBox.Size = New System.Drawing.Size(160, 40)
        Me.HoodCheckBox.TabIndex = 21
        Me.HoodCheckBox.Text = "Hood"
        Me.HoodCheckBox.UseVisualStyleBackColor = True
        Me.HoodCheckBox.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.HoodCheckBox.Image = Global.ObvaBex.My.Resources.Resources.NoTickBox
        '
        'KnifeCheckBox
        '
        Me.KnifeCheckBox.Location = New System.Drawing.Point(303, 325)
        Me.KnifeCheckBox.Name = "KnifeCheckBox"
        Me.KnifeCheckBox.Size = New System.Drawing.Size(61, 22)
        Me.KnifeCheckBox.TabIndex = 22
        Me.KnifeCheckBox.Text = "Knife"
        Me.KnifeCheckBox.UseVisualStyleBackColor = True
        '
        'MaskCheckBox
        '
        Me.MaskCheckBox.Location = New System.Drawing.Point(370, 325)
        Me.MaskCheckBox.Name = "MaskCheckBox"
        Me.MaskCheckBox.Size = New System.Drawing.Size(54, 22)
        Me.MaskCheckBox.TabIndex = 23
        Me.MaskCheckBox.Text = "Mask"
        Me.MaskCheckBox.UseVisualStyleBackColor = True
        '
        'MittensCheckBox
        '
        Me.MittensCheckBox.Location = New System.Drawing.Point(430, 325)
        Me.MittensCheckBox.Name = "MittensCheckBox"
        Me.MittensCheckBox.Size = New System.Drawing.Size(75, 22)
        Me.MittensCheckBox.TabIndex = 24
        Me.MittensCheckBox.Text = "Mittens"
        Me.MittensCheckBox.UseVisualStyleBackColor = True
        '
        'SPGCheckBox
        '
        Me.SPGCheckBox.Location = New System.Drawing.Point(3, 371)
        Me.SPGCheckBox.Name = "SPGCheckBox"
        Me.SPGCheckBox.Size = New System.Drawing.Size(160, 40)
        Me.SPGCheckBox.TabIndex = 25
        Me.SPGCheckBox.Text = "SPG"
        Me.SPGCheckBox.UseVisualStyleBackColor = True
        Me.SPGCheckBox.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'SnorkelCheckBox
        '
        Me.SnorkelCheckBox.Location = New System.Drawing.Point(169, 371)
        Me.SnorkelCheckBox.Name = "SnorkelCheckBox"
        Me.SnorkelCheckBox.Size = New System.Drawing.Size(75, 22)
        Me.SnorkelCheckBox.TabIndex = 26
        Me.SnorkelCheckBox.Text = "Snorkel"
        Me.SnorkelCheckBox.UseVisualStyleBackColor = True
        '
        'WeightCheckBox
        '
        Me.WeightCheckBox.Location = New System.Drawing.Point(250, 371)
        Me.WeightCheckBox.Name = "WeightCheckBox"
        Me.WeightCheckBox.Size = New System.Drawing.Size(68, 22)
        Me.WeightCheckBox.TabIndex = 27
        Me.WeightCheckBox.Text = "Weight"
        Me.WeightCheckBox.UseVisualStyleBackColor = True
        '
        'ClearSelectionButton
        '
        Me.ClearSelectionButton.Location = New System.Drawing.Point(3, 417)
        Me.ClearSelectionButton.Name = "ClearSelectionButton"
        Me.ClearSelectionButton.Size = New System.Drawing.Size(125, 25)
        Me.ClearSelectionButton.TabIndex = 28
        Me.ClearSelectionButton.Text = "Clear Selection"
        Me.ClearSelectionButton.UseVisualStyleBackColor = True
        '
        'LoadKitButton
        '
        Me.LoadKitButton.Location = New System.Drawing.Point(134, 417)
        Me.LoadKitButton.Name = "LoadKitButton"
        Me.LoadKitButton.Size = New System.Drawing.Size(76, 25)
        Me.LoadKitButton.TabIndex = 29
        Me.LoadKitButton.Text = "Load Kit"
        Me.LoadKitButton.UseVisualStyleBackColor = True
        '
        'BackBCDPictureBox
        '
        Me.BackBCDPictureBox.Location = New System.Drawing.Point(3, 448)
        Me.BackBCDPictureBox.Name = "BackBCDPictureBox"
        Me.BackBCDPictureBox.Size = New System.Drawing.Size(60, 110)
        Me.BackBCDPictureBox.TabIndex = 30
        Me.BackBCDPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BackBCDPictureBox.TabStop = False
        '
        'BackFeetPictureBox
        '
        Me.BackFeetPictureBox.Location = New System.Drawing.Point(69, 448)
        Me.BackFeetPictureBox.Name = "BackFeetPictureBox"
        Me.BackFeetPictureBox.Size = New System.Drawing.Size(60, 110)
        Me.BackFeetPictureBox.TabIndex = 31
        Me.BackFeetPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BackFeetPictureBox.TabStop = False
        '
        'BackHeadPictureBox
        '
        Me.BackHeadPictureBox.Location = New System.Drawing.Point(135, 448)
        Me.BackHeadPictureBox.Name = "BackHeadPictureBox"
        Me.BackHeadPictureBox.Size = New System.Drawing.Size(60, 110)
        Me.BackHeadPictureBox.TabIndex = 32
        Me.BackHeadPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BackHeadPictureBox.TabStop = False
        '
        'BackLHandPictureBox
        '
        Me.BackLHandPictureBox.Location = New System.Drawing.Point(201, 448)
        Me.BackLHandPictureBox.Name = "BackLHandPictureBox"
        Me.BackLHandPictureBox.Size = New System.Drawing.Size(60, 110)
        Me.BackLHandPictureBox.TabIndex = 33
        Me.BackLHandPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BackLHandPictureBox.TabStop = False
        '
        'BackNifePictureBox
        '
        Me.BackNifePictureBox.Location = New System.Drawing.Point(267, 448)
        Me.BackNifePictureBox.Name = "BackNifePictureBox"
        Me.BackNifePictureBox.Size = New System.Drawing.Size(60, 110)
        Me.BackNifePictureBox.TabIndex = 34
        Me.BackNifePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BackNifePictureBox.TabStop = False
        '
        'BackRHandPictureBox
        '
        Me.BackRHandPictureBox.Location = New System.Drawing.Point(333, 448)
        Me.BackRHandPictureBox.Name = "BackRHandPictureBox"
        Me.BackRHandPictureBox.Size = New System.Drawing.Size(60, 110)
        Me.BackRHandPictureBox.TabIndex = 35
        Me.BackRHandPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BackRHandPictureBox.TabStop = False
        '
        'BackWeightPictureBox
        '
        Me.BackWeightPictureBox.Location = New System.Drawing.Point(399, 448)
        Me.BackWeightPictureBox.Name = "BackWeightPictureBox"
        Me.BackWeightPictureBox.Size = New System.Drawing.Size(60, 110)
        Me.BackWeightPictureBox.TabIndex = 36
        Me.BackWeightPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BackWeightPictureBox.TabStop = False
        '
        'FrontBCDPictureBox
        '
        Me.FrontBCDPictureBox.Location = New System.Drawing.Point(465, 448)
        Me.FrontBCDPictureBox.Name = "FrontBCDPictureBox"
        Me.FrontBCDPictureBox.Size = New System.Drawing.Size(60, 110)
        Me.FrontBCDPictureBox.TabIndex = 37
        Me.FrontBCDPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.FrontBCDPictureBox.TabStop = False
        '
        'FrontFeetPictureBox
        '
        Me.FrontFeetPictureBox.Location = New System.Drawing.Point(3, 564)
        Me.FrontFeetPictureBox.Name = "FrontFeetPictureBox"
        Me.FrontFeetPictureBox.Size = New System.Drawing.Size(60, 110)
        Me.FrontFeetPictureBox.TabIndex = 38
        Me.FrontFeetPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.FrontFeetPictureBox.TabStop = False
        '
        'FrontHeadPictureBox
        '
        Me.FrontHeadPictureBox.Location = New System.Drawing.Point(69, 564)
        Me.FrontHeadPictureBox.Name = "FrontHeadPictureBox"
        Me.FrontHeadPictureBox.Size = New System.Drawing.Size(60, 110)
        Me.FrontHeadPictureBox.TabIndex = 39
        Me.FrontHeadPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.FrontHeadPictureBox.TabStop = False
        '
        'FrontLHandPictureBox
        '
        Me.FrontLHandPictureBox.Location = New System.Drawing.Point(135, 564)
        Me.FrontLHandPictureBox.Name = "FrontLHandPictureBox"
        Me.FrontLHandPictureBox.Size = New System.Drawing.Size(60, 110)
        Me.FrontLHandPictureBox.TabIndex = 40
        Me.FrontLHandPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.FrontLHandPictureBox.TabStop = False
        '
        'FrontNifePictureBox
        '
        Me.FrontNifePictureBox.Location = New System.Drawing.Point(201, 564)
        Me.FrontNifePictureBox.Name = "FrontNifePictureBox"
        Me.FrontNifePictureBox.Size = New System.Drawing.Size(60, 110)
        Me.FrontNifePictureBox.TabIndex = 41
        Me.FrontNifePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.FrontNifePictureBox.TabStop = False
        '
        'FrontRHandPictureBox
        '
        Me.FrontRHandPictureBox.Location = New System.Drawing.Point(267, 564)
        Me.FrontRHandPictureBox.Name = "FrontRHandPictureBox"
        Me.FrontRHandPictureBox.Size = New System.Drawing.Size(60, 110)
        Me.FrontRHandPictureBox.TabIndex = 42
        Me.FrontRHandPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.FrontRHandPictureBox.TabStop = False
        '
        'FrontWeightPictureBox
        '
        Me.FrontWeightPictureBox.Location = New System.Drawing.Point(333, 564)
        Me.FrontWeightPictureBox.Name = "FrontWeightPictureBox"
        Me.FrontWeightPictureBox.Size = New System.Drawing.Size(60, 110)
        Me.FrontWeightPictureBox.TabIndex = 43
        Me.FrontWeightPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.FrontWeightPictureBox.TabStop = False
        '
        'Panel26
        '
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Location = New System.Drawing.Point(3, 680)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(40, 20)
        Me.Panel26.TabIndex = 44
        '
        'DiveSuitPanel
        '
        Me.DiveSuitPanel.Controls.Add(Me.DiveSuitLabel)
        Me.DiveSuitPanel.Controls.Add(Me.DiveSuitRadioButton1)
        Me.DiveSuitPanel.Controls.Add(Me.DiveSuitRadioButton2)
        Me.DiveSuitPanel.Controls.Add(Me.DiveSuitRadioButton3)
        Me.DiveSuitPanel.Controls.Add(Me.DiveSuitRadioButton4)
        Me.DiveSuitPanel.Controls.Add(Me.DiveSuitRadioButton5)
        Me.DiveSuitPanel.Controls.Add(Me.ThermalsCheckBox)
        Me.DiveSuitPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DiveSuitPanel.Location = New System.Drawing.Point(3, 706)
        Me.DiveSuitPanel.Name = "DiveSuitPanel"
        Me.DiveSuitPanel.Size = New System.Drawing.Size(516, 84)
        Me.DiveSuitPanel.TabIndex = 45
        '
        'DiveSuitLabel
        '
        Me.DiveSuitLabel.Location = New System.Drawing.Point(3, 3)
        Me.DiveSuitLabel.Name = "DiveSuitLabel"
        Me.DiveSuitLabel.Size = New System.Drawing.Size(71, 20)
        Me.DiveSuitLabel.TabIndex = 0
        Me.DiveSuitLabel.Text = "Dive Suit"
        '
        'DiveSuitRadioButton1
        '
        Me.DiveSuitRadioButton1.Location = New System.Drawing.Point(80, 3)
        Me.DiveSuitRadioButton1.Name = "DiveSuitRadioButton1"
        Me.DiveSuitRadioButton1.Size = New System.Drawing.Size(131, 22)
        Me.DiveSuitRadioButton1.TabIndex = 1
        Me.DiveSuitRadioButton1.Text = "Suit (Swim) 001"
        Me.DiveSuitRadioButton1.UseVisualStyleBackColor = True
        '
        'DiveSuitRadioButton2
        '
        Me.DiveSuitRadioButton2.Location = New System.Drawing.Point(3, 31)
        Me.DiveSuitRadioButton2.Name = "DiveSuitRadioButton2"
        Me.DiveSuitRadioButton2.Size = New System.Drawing.Size(131, 22)
        Me.DiveSuitRadioButton2.TabIndex = 2
        Me.DiveSuitRadioButton2.Text = "Suit (Half Wet)"
        Me.DiveSuitRadioButton2.UseVisualStyleBackColor = True
        '
        'DiveSuitRadioButton3
        '
        Me.DiveSuitRadioButton3.Location = New System.Drawing.Point(140, 31)
        Me.DiveSuitRadioButton3.Name = "DiveSuitRadioButton3"
        Me.DiveSuitRadioButton3.Size = New System.Drawing.Size(131, 22)
        Me.DiveSuitRadioButton3.TabIndex = 3
        Me.DiveSuitRadioButton3.Text = "Suit (Full Wet)"
        Me.DiveSuitRadioButton3.UseVisualStyleBackColor = True
        '
        'DiveSuitRadioButton4
        '
        Me.DiveSuitRadioButton4.Location = New System.Drawing.Point(277, 31)
        Me.DiveSuitRadioButton4.Name = "DiveSuitRadioButton4"
        Me.DiveSuitRadioButton4.Size = New System.Drawing.Size(131, 22)
        Me.DiveSuitRadioButton4.TabIndex = 4
        Me.DiveSuitRadioButton4.Text = "Suit (Semi-Dry)"
        Me.DiveSuitRadioButton4.UseVisualStyleBackColor = True
        '
        'DiveSuitRadioButton5
        '
        Me.DiveSuitRadioButton5.Location = New System.Drawing.Point(414, 31)
        Me.DiveSuitRadioButton5.Name = "DiveSuitRadioButton5"
        Me.DiveSuitRadioButton5.Size = New System.Drawing.Size(96, 22)
        Me.DiveSuitRadioButton5.TabIndex = 5
        Me.DiveSuitRadioButton5.Text = "Suit (Dry)"
        Me.DiveSuitRadioButton5.UseVisualStyleBackColor = True
        '
        'ThermalsCheckBox
        '
        Me.ThermalsCheckBox.Location = New System.Drawing.Point(3, 59)
        Me.ThermalsCheckBox.Name = "ThermalsCheckBox"
        Me.ThermalsCheckBox.Size = New System.Drawing.Size(82, 22)
        Me.ThermalsCheckBox.TabIndex = 6
        Me.ThermalsCheckBox.Text = "Thermals"
        Me.ThermalsCheckBox.UseVisualStyleBackColor = True
        '
        'RegulatorPanel
        '
        Me.RegulatorPanel.Controls.Add(Me.PriRegCheckBox1)
        Me.RegulatorPanel.Controls.Add(Me.PriRegCheckBox2)
        Me.RegulatorPanel.Controls.Add(Me.PriRegCheckBox3)
        Me.RegulatorPanel.Controls.Add(Me.PriRegCheckBox4)
        Me.RegulatorPanel.Controls.Add(Me.PriRegCheckBox5)
        Me.RegulatorPanel.Controls.Add(Me.SecRegCheckBox1)
        Me.RegulatorPanel.Controls.Add(Me.SecRegCheckBox2)
        Me.RegulatorPanel.Controls.Add(Me.SecRegCheckBox3)
        Me.RegulatorPanel.Controls.Add(Me.SecRegCheckBox4)
        Me.RegulatorPanel.Controls.Add(Me.SecRegCheckBox5)
        Me.RegulatorPanel.Controls.Add(Me.Label27)
        Me.RegulatorPanel.Controls.Add(Me.Label38)
        Me.RegulatorPanel.Controls.Add(Me.Label39)
        Me.RegulatorPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RegulatorPanel.Location = New System.Drawing.Point(3, 796)
        Me.RegulatorPanel.Name = "RegulatorPanel"
        Me.RegulatorPanel.Size = New System.Drawing.Size(573, 82)
        Me.RegulatorPanel.TabIndex = 46
        '
        'PriRegCheckBox1
        '
        Me.PriRegCheckBox1.Location = New System.Drawing.Point(3, 3)
        Me.PriRegCheckBox1.Name = "PriRegCheckBox1"
        Me.PriRegCheckBox1.Size = New System.Drawing.Size(89, 22)
        Me.PriRegCheckBox1.TabIndex = 0
        Me.PriRegCheckBox1.Text = "Pri Reg 1"
        Me.PriRegCheckBox1.UseVisualStyleBackColor = True
        '
        'PriRegCheckBox2
        '
        Me.PriRegCheckBox2.Location = New System.Drawing.Point(98, 3)
        Me.PriRegCheckBox2.Name = "PriRegCheckBox2"
        Me.PriRegCheckBox2.Size = New System.Drawing.Size(89, 22)
        Me.PriRegCheckBox2.TabIndex = 1
        Me.PriRegCheckBox2.Text = "Pri Reg 2"
        Me.PriRegCheckBox2.UseVisualStyleBackColor = True
        '
        'PriRegCheckBox3
        '
        Me.PriRegCheckBox3.Location = New System.Drawing.Point(193, 3)
        Me.PriRegCheckBox3.Name = "PriRegCheckBox3"
        Me.PriRegCheckBox3.Size = New System.Drawing.Size(89, 22)
        Me.PriRegCheckBox3.TabIndex = 2
        Me.PriRegCheckBox3.Text = "Pri Reg 3"
        Me.PriRegCheckBox3.UseVisualStyleBackColor = True
        '
        'PriRegCheckBox4
        '
        Me.PriRegCheckBox4.Location = New System.Drawing.Point(288, 3)
        Me.PriRegCheckBox4.Name = "PriRegCheckBox4"
        Me.PriRegCheckBox4.Size = New System.Drawing.Size(89, 22)
        Me.PriRegCheckBox4.TabIndex = 3
        Me.PriRegCheckBox4.Text = "Pri Reg 4"
        Me.PriRegCheckBox4.UseVisualStyleBackColor = True
        '
        'PriRegCheckBox5
        '
        Me.PriRegCheckBox5.Location = New System.Drawing.Point(383, 3)
        Me.PriRegCheckBox5.Name = "PriRegCheckBox5"
        Me.PriRegCheckBox5.Size = New System.Drawing.Size(89, 22)
        Me.PriRegCheckBox5.TabIndex = 4
        Me.PriRegCheckBox5.Text = "Pri Reg 5"
        Me.PriRegCheckBox5.UseVisualStyleBackColor = True
        '
        'SecRegCheckBox1
        '
        Me.SecRegCheckBox1.Location = New System.Drawing.Point(478, 3)
        Me.SecRegCheckBox1.Name = "SecRegCheckBox1"
        Me.SecRegCheckBox1.Size = New System.Drawing.Size(89, 22)
        Me.SecRegCheckBox1.TabIndex = 5
        Me.SecRegCheckBox1.Text = "Sec Reg 1"
        Me.SecRegCheckBox1.UseVisualStyleBackColor = True
        '
        'SecRegCheckBox2
        '
        Me.SecRegCheckBox2.Location = New System.Drawing.Point(3, 31)
        Me.SecRegCheckBox2.Name = "SecRegCheckBox2"
        Me.SecRegCheckBox2.Size = New System.Drawing.Size(89, 22)
        Me.SecRegCheckBox2.TabIndex = 6
        Me.SecRegCheckBox2.Text = "Sec Reg 2"
        Me.SecRegCheckBox2.UseVisualStyleBackColor = True
        '
        'SecRegCheckBox3
        '
        Me.SecRegCheckBox3.Location = New System.Drawing.Point(98, 31)
        Me.SecRegCheckBox3.Name = "SecRegCheckBox3"
        Me.SecRegCheckBox3.Size = New System.Drawing.Size(89, 22)
        Me.SecRegCheckBox3.TabIndex = 7
        Me.SecRegCheckBox3.Text = "Sec Reg 3"
        Me.SecRegCheckBox3.UseVisualStyleBackColor = True
        '
        'SecRegCheckBox4
        '
        Me.SecRegCheckBox4.Location = New System.Drawing.Point(193, 31)
        Me.SecRegCheckBox4.Name = "SecRegCheckBox4"
        Me.SecRegCheckBox4.Size = New System.Drawing.Size(89, 22)
        Me.SecRegCheckBox4.TabIndex = 8
        Me.SecRegCheckBox4.Text = "Sec Reg 4"
        Me.SecRegCheckBox4.UseVisualStyleBackColor = True
        '
        'SecRegCheckBox5
        '
        Me.SecRegCheckBox5.Location = New System.Drawing.Point(288, 31)
        Me.SecRegCheckBox5.Name = "SecRegCheckBox5"
        Me.SecRegCheckBox5.Size = New System.Drawing.Size(89, 22)
        Me.SecRegCheckBox5.TabIndex = 9
        Me.SecRegCheckBox5.Text = "Sec Reg 5"
        Me.SecRegCheckBox5.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(3, 59)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(20, 20)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = ""
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(29, 59)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(20, 20)
        Me.Label38.TabIndex = 11
        Me.Label38.Text = ""
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(55, 59)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(20, 20)
        Me.Label39.TabIndex = 12
        Me.Label39.Text = ""
        '
        'TanksPanel
        '
        Me.TanksPanel.Controls.Add(Me.DeconTank1CheckBox)
        Me.TanksPanel.Controls.Add(Me.DeconTank2CheckBox)
        Me.TanksPanel.Controls.Add(Me.MainTankCheckBox1)
        Me.TanksPanel.Controls.Add(Me.MainTankCheckBox2)
        Me.TanksPanel.Controls.Add(Me.PonyTankCheckBox)
        Me.TanksPanel.Controls.Add(Me.PPDeConSize1Label)
        Me.TanksPanel.Controls.Add(Me.PPDeConSize2Label)
        Me.TanksPanel.Controls.Add(Me.PPMainSizeLabel1)
        Me.TanksPanel.Controls.Add(Me.PPMainSizeLabel2)
        Me.TanksPanel.Controls.Add(Me.PPPonySizeLabel)
        Me.TanksPanel.Controls.Add(Me.TankUnitLabel01)
        Me.TanksPanel.Controls.Add(Me.TankUnitLabel02)
        Me.TanksPanel.Controls.Add(Me.TankUnitLabel03)
        Me.TanksPanel.Controls.Add(Me.TankUnitLabel04)
        Me.TanksPanel.Controls.Add(Me.TankUnitLabel05)
        Me.TanksPanel.Controls.Add(Me.TanksLabel)
        Me.TanksPanel.Controls.Add(Me.DCTankWPTextBox1)
        Me.TanksPanel.Controls.Add(Me.DCTankWPTextBox2)
        Me.TanksPanel.Controls.Add(Me.MainTankWPTextBox1)
        Me.TanksPanel.Controls.Add(Me.MainTankWPTextBox2)
        Me.TanksPanel.Controls.Add(Me.PonyTankWPTextBox)
        Me.TanksPanel.Controls.Add(Me.Label145)
        Me.TanksPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TanksPanel.Location = New System.Drawing.Point(3, 884)
        Me.TanksPanel.Name = "TanksPanel"
        Me.TanksPanel.Size = New System.Drawing.Size(547, 292)
        Me.TanksPanel.TabIndex = 47
        '
        'DeconTank1CheckBox
        '
        Me.DeconTank1CheckBox.Location = New System.Drawing.Point(3, 3)
        Me.DeconTank1CheckBox.Name = "DeconTank1CheckBox"
        Me.DeconTank1CheckBox.Size = New System.Drawing.Size(61, 22)
        Me.DeconTank1CheckBox.TabIndex = 0
        Me.DeconTank1CheckBox.Text = "DC(1)"
        Me.DeconTank1CheckBox.UseVisualStyleBackColor = True
        '
        'DeconTank2CheckBox
        '
        Me.DeconTank2CheckBox.Location = New System.Drawing.Point(70, 3)
        Me.DeconTank2CheckBox.Name = "DeconTank2CheckBox"
        Me.DeconTank2CheckBox.Size = New System.Drawing.Size(61, 22)
        Me.DeconTank2CheckBox.TabIndex = 1
        Me.DeconTank2CheckBox.Text = "DC(2)"
        Me.DeconTank2CheckBox.UseVisualStyleBackColor = True
        '
        'MainTankCheckBox1
        '
        Me.MainTankCheckBox1.Location = New System.Drawing.Point(3, 31)
        Me.MainTankCheckBox1.Name = "MainTankCheckBox1"
        Me.MainTankCheckBox1.Size = New System.Drawing.Size(75, 22)
        Me.MainTankCheckBox1.TabIndex = 2
        Me.MainTankCheckBox1.Text = "Tank(1)"
        Me.MainTankCheckBox1.UseVisualStyleBackColor = True
        '
        'MainTankCheckBox2
        '
        Me.MainTankCheckBox2.Location = New System.Drawing.Point(84, 31)
        Me.MainTankCheckBox2.Name = "MainTankCheckBox2"
        Me.MainTankCheckBox2.Size = New System.Drawing.Size(75, 22)
        Me.MainTankCheckBox2.TabIndex = 3
        Me.MainTankCheckBox2.Text = "Tank(2)"
        Me.MainTankCheckBox2.UseVisualStyleBackColor = True
        '
        'PonyTankCheckBox
        '
        Me.PonyTankCheckBox.Location = New System.Drawing.Point(3, 59)
        Me.PonyTankCheckBox.Name = "PonyTankCheckBox"
        Me.PonyTankCheckBox.Size = New System.Drawing.Size(54, 22)
        Me.PonyTankCheckBox.TabIndex = 4
        Me.PonyTankCheckBox.Text = "Pony"
        Me.PonyTankCheckBox.UseVisualStyleBackColor = True
        '
        'PPDeConSize1Label
        '
        Me.PPDeConSize1Label.Location = New System.Drawing.Point(3, 87)
        Me.PPDeConSize1Label.Name = "PPDeConSize1Label"
        Me.PPDeConSize1Label.Size = New System.Drawing.Size(120, 20)
        Me.PPDeConSize1Label.TabIndex = 5
        Me.PPDeConSize1Label.Text = "PP De Con Size 1"
        '
        'PPDeConSize2Label
        '
        Me.PPDeConSize2Label.Location = New System.Drawing.Point(129, 87)
        Me.PPDeConSize2Label.Name = "PPDeConSize2Label"
        Me.PPDeConSize2Label.Size = New System.Drawing.Size(120, 20)
        Me.PPDeConSize2Label.TabIndex = 6
        Me.PPDeConSize2Label.Text = "PP De Con Size 2"
        '
        'PPMainSizeLabel1
        '
        Me.PPMainSizeLabel1.Location = New System.Drawing.Point(3, 113)
        Me.PPMainSizeLabel1.Name = "PPMainSizeLabel1"
        Me.PPMainSizeLabel1.Size = New System.Drawing.Size(106, 20)
        Me.PPMainSizeLabel1.TabIndex = 7
        Me.PPMainSizeLabel1.Text = "PP Main Size 1"
        '
        'PPMainSizeLabel2
        '
        Me.PPMainSizeLabel2.Location = New System.Drawing.Point(115, 113)
        Me.PPMainSizeLabel2.Name = "PPMainSizeLabel2"
        Me.PPMainSizeLabel2.Size = New System.Drawing.Size(106, 20)
        Me.PPMainSizeLabel2.TabIndex = 8
        Me.PPMainSizeLabel2.Text = "PP Main Size 2"
        '
        'PPPonySizeLabel
        '
        Me.PPPonySizeLabel.Location = New System.Drawing.Point(3, 139)
        Me.PPPonySizeLabel.Name = "PPPonySizeLabel"
        Me.PPPonySizeLabel.Size = New System.Drawing.Size(92, 20)
        Me.PPPonySizeLabel.TabIndex = 9
        Me.PPPonySizeLabel.Text = "PP Pony Size"
        '
        'TankUnitLabel01
        '
        Me.TankUnitLabel01.Location = New System.Drawing.Point(3, 165)
        Me.TankUnitLabel01.Name = "TankUnitLabel01"
        Me.TankUnitLabel01.Size = New System.Drawing.Size(30, 20)
        Me.TankUnitLabel01.TabIndex = 10
        Me.TankUnitLabel01.Text = "L"
        '
        'TankUnitLabel02
        '
        Me.TankUnitLabel02.Location = New System.Drawing.Point(39, 165)
        Me.TankUnitLabel02.Name = "TankUnitLabel02"
        Me.TankUnitLabel02.Size = New System.Drawing.Size(30, 20)
        Me.TankUnitLabel02.TabIndex = 11
        Me.TankUnitLabel02.Text = "L"
        '
        'TankUnitLabel03
        '
        Me.TankUnitLabel03.Location = New System.Drawing.Point(75, 165)
        Me.TankUnitLabel03.Name = "TankUnitLabel03"
        Me.TankUnitLabel03.Size = New System.Drawing.Size(30, 20)
        Me.TankUnitLabel03.TabIndex = 12
        Me.TankUnitLabel03.Text = "L"
        '
        'TankUnitLabel04
        '
        Me.TankUnitLabel04.Location = New System.Drawing.Point(111, 165)
        Me.TankUnitLabel04.Name = "TankUnitLabel04"
        Me.TankUnitLabel04.Size = New System.Drawing.Size(30, 20)
        Me.TankUnitLabel04.TabIndex = 13
        Me.TankUnitLabel04.Text = "L"
        '
        'TankUnitLabel05
        '
        Me.TankUnitLabel05.Location = New System.Drawing.Point(147, 165)
        Me.TankUnitLabel05.Name = "TankUnitLabel05"
        Me.TankUnitLabel05.Size = New System.Drawing.Size(30, 20)
        Me.TankUnitLabel05.TabIndex = 14
        Me.TankUnitLabel05.Text = "L"
        '
        'TanksLabel
        '
        Me.TanksLabel.Location = New System.Drawing.Point(3, 191)
        Me.TanksLabel.Name = "TanksLabel"
        Me.TanksLabel.Size = New System.Drawing.Size(43, 20)
        Me.TanksLabel.TabIndex = 15
        Me.TanksLabel.Text = "Tanks"
        '
        'DCTankWPTextBox1
        '
        Me.DCTankWPTextBox1.Location = New System.Drawing.Point(3, 217)
        Me.DCTankWPTextBox1.Name = "DCTankWPTextBox1"
        Me.DCTankWPTextBox1.Size = New System.Drawing.Size(130, 20)
        Me.DCTankWPTextBox1.TabIndex = 16
        '
        'DCTankWPTextBox2
        '
        Me.DCTankWPTextBox2.Location = New System.Drawing.Point(139, 217)
        Me.DCTankWPTextBox2.Name = "DCTankWPTextBox2"
        Me.DCTankWPTextBox2.Size = New System.Drawing.Size(130, 20)
        Me.DCTankWPTextBox2.TabIndex = 17
        '
        'MainTankWPTextBox1
        '
        Me.MainTankWPTextBox1.Location = New System.Drawing.Point(275, 217)
        Me.MainTankWPTextBox1.Name = "MainTankWPTextBox1"
        Me.MainTankWPTextBox1.Size = New System.Drawing.Size(130, 20)
        Me.MainTankWPTextBox1.TabIndex = 18
        '
        'MainTankWPTextBox2
        '
        Me.MainTankWPTextBox2.Location = New System.Drawing.Point(411, 217)
        Me.MainTankWPTextBox2.Name = "MainTankWPTextBox2"
        Me.MainTankWPTextBox2.Size = New System.Drawing.Size(130, 20)
        Me.MainTankWPTextBox2.TabIndex = 19
        '
        'PonyTankWPTextBox
        '
        Me.PonyTankWPTextBox.Location = New System.Drawing.Point(3, 243)
        Me.PonyTankWPTextBox.Name = "PonyTankWPTextBox"
        Me.PonyTankWPTextBox.Size = New System.Drawing.Size(130, 20)
        Me.PonyTankWPTextBox.TabIndex = 20
        '
        'Label145
        '
        Me.Label145.Location = New System.Drawing.Point(3, 269)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(20, 20)
        Me.Label145.TabIndex = 21
        Me.Label145.Text = ""
        '
        'WeightsPanel
        '
        Me.WeightsPanel.Controls.Add(Me.WeightsLabel)
        Me.WeightsPanel.Controls.Add(Me.WeightsRadioButton1)
        Me.WeightsPanel.Controls.Add(Me.WeightsRadioButton2)
        Me.WeightsPanel.Controls.Add(Me.WeightLabel)
        Me.WeightsPanel.Controls.Add(Me.WeightValueUpDown)
        Me.WeightsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WeightsPanel.Location = New System.Drawing.Point(3, 1182)
        Me.WeightsPanel.Name = "WeightsPanel"
        Me.WeightsPanel.Size = New System.Drawing.Size(161, 108)
        Me.WeightsPanel.TabIndex = 48
        '
        'WeightsLabel
        '
        Me.WeightsLabel.Location = New System.Drawing.Point(3, 3)
        Me.WeightsLabel.Name = "WeightsLabel"
        Me.WeightsLabel.Size = New System.Drawing.Size(57, 20)
        Me.WeightsLabel.TabIndex = 0
        Me.WeightsLabel.Text = "Weights"
        '
        'WeightsRadioButton1
        '
        Me.WeightsRadioButton1.Location = New System.Drawing.Point(66, 3)
        Me.WeightsRadioButton1.Name = "WeightsRadioButton1"
        Me.WeightsRadioButton1.Size = New System.Drawing.Size(89, 22)
        Me.WeightsRadioButton1.TabIndex = 1
        Me.WeightsRadioButton1.Text = "Weights 1"
        Me.WeightsRadioButton1.UseVisualStyleBackColor = True
        '
        'WeightsRadioButton2
        '
        Me.WeightsRadioButton2.Location = New System.Drawing.Point(3, 31)
        Me.WeightsRadioButton2.Name = "WeightsRadioButton2"
        Me.WeightsRadioButton2.Size = New System.Drawing.Size(89, 22)
        Me.WeightsRadioButton2.TabIndex = 2
        Me.WeightsRadioButton2.Text = "Weights 2"
        Me.WeightsRadioButton2.UseVisualStyleBackColor = True
        '
        'WeightLabel
        '
        Me.WeightLabel.Location = New System.Drawing.Point(3, 59)
        Me.WeightLabel.Name = "WeightLabel"
        Me.WeightLabel.Size = New System.Drawing.Size(30, 20)
        Me.WeightLabel.TabIndex = 3
        Me.WeightLabel.Text = "Kg"
        '
        'WeightValueUpDown
        '
        Me.WeightValueUpDown.Location = New System.Drawing.Point(3, 85)
        Me.WeightValueUpDown.Name = "WeightValueUpDown"
        Me.WeightValueUpDown.Size = New System.Drawing.Size(60, 20)
        Me.WeightValueUpDown.TabIndex = 4
        Me.WeightValueUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'PrintPanel
        '
        Me.PrintPanel.Controls.Add(Me.PrintBorderCheckBox)
        Me.PrintPanel.Controls.Add(Me.PrintDataCheckBox)
        Me.PrintPanel.Controls.Add(Me.PrintFormCheckBox)
        Me.PrintPanel.Controls.Add(Me.PrintPunchHolesCheckBox)
        Me.PrintPanel.Controls.Add(Me.PrintUpSideDownCheckBox)
        Me.PrintPanel.Controls.Add(Me.PPVLabel)
        Me.PrintPanel.Controls.Add(Me.TextBox1)
        Me.PrintPanel.Controls.Add(Me.LogPrintPreviewControl)
        Me.PrintPanel.Controls.Add(Me.LogCoverPreviewButton)
        Me.PrintPanel.Controls.Add(Me.LogCoverPrintButton)
        Me.PrintPanel.Controls.Add(Me.LogInNewWindowButton)
        Me.PrintPanel.Controls.Add(Me.PrintLogButton)
        Me.PrintPanel.Controls.Add(Me.PrintSettingsButton)
        Me.PrintPanel.Controls.Add(Me.Panel13)
        Me.PrintPanel.Controls.Add(Me.Label20)
        Me.PrintPanel.Controls.Add(Me.Label21)
        Me.PrintPanel.Controls.Add(Me.Label22)
        Me.PrintPanel.Controls.Add(Me.Label35)
        Me.PrintPanel.Controls.Add(Me.Label36)
        Me.PrintPanel.AutoScroll = True
        Me.PrintPanel.Location = New System.Drawing.Point(170, 90)
        Me.PrintPanel.Name = "PrintPanel"
        Me.PrintPanel.Size = New System.Drawing.Size(600, 450)
        Me.PrintPanel.TabIndex = 18
        '
        'PrintBorderCheckBox
        '
        Me.PrintBorderCheckBox.Location = New System.Drawing.Point(3, 3)
        Me.PrintBorderCheckBox.Name = "PrintBorderCheckBox"
        Me.PrintBorderCheckBox.Size = New System.Drawing.Size(110, 22)
        Me.PrintBorderCheckBox.TabIndex = 0
        Me.PrintBorderCheckBox.Text = "Print Border"
        Me.PrintBorderCheckBox.UseVisualStyleBackColor = True
        '
        'PrintDataCheckBox
        '
        Me.PrintDataCheckBox.Checked = True
        Me.PrintDataCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PrintDataCheckBox.Location = New System.Drawing.Point(119, 3)
        Me.PrintDataCheckBox.Name = "PrintDataCheckBox"
        Me.PrintDataCheckBox.Size = New System.Drawing.Size(96, 22)
        Me.PrintDataCheckBox.TabIndex = 1
        Me.PrintDataCheckBox.Text = "Print Data"
        Me.PrintDataCheckBox.UseVisualStyleBackColor = True
        '
        'PrintFormCheckBox
        '
        Me.PrintFormCheckBox.Checked = True
        Me.PrintFormCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PrintFormCheckBox.Location = New System.Drawing.Point(221, 3)
        Me.PrintFormCheckBox.Name = "PrintFormCheckBox"
        Me.PrintFormCheckBox.Size = New System.Drawing.Size(96, 22)
        Me.PrintFormCheckBox.TabIndex = 2
        Me.PrintFormCheckBox.Text = "Print Form"
        Me.PrintFormCheckBox.UseVisualStyleBackColor = True
        '
        'PrintPunchHolesCheckBox
        '
        Me.PrintPunchHolesCheckBox.Location = New System.Drawing.Point(323, 3)
        Me.PrintPunchHolesCheckBox.Name = "PrintPunchHolesCheckBox"
        Me.PrintPunchHolesCheckBox.Size = New System.Drawing.Size(145, 22)
        Me.PrintPunchHolesCheckBox.TabIndex = 3
        Me.PrintPunchHolesCheckBox.Text = "Print Punch Holes"
        Me.PrintPunchHolesCheckBox.UseVisualStyleBackColor = True
        '
        'PrintUpSideDownCheckBox
        '
        Me.PrintUpSideDownCheckBox.Location = New System.Drawing.Point(3, 31)
        Me.PrintUpSideDownCheckBox.Name = "PrintUpSideDownCheckBox"
        Me.PrintUpSideDownCheckBox.Size = New System.Drawing.Size(152, 22)
        Me.PrintUpSideDownCheckBox.TabIndex = 4
        Me.PrintUpSideDownCheckBox.Text = "Print Up Side Down"
        Me.PrintUpSideDownCheckBox.UseVisualStyleBackColor = True
        '
        'PPVLabel
        '
        Me.PPVLabel.Location = New System.Drawing.Point(3, 59)
        Me.PPVLabel.Name = "PPVLabel"
        Me.PPVLabel.Size = New System.Drawing.Size(30, 20)
        Me.PPVLabel.TabIndex = 5
        Me.PPVLabel.Text = "PPV"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(3, 85)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(260, 60)
        Me.TextBox1.TabIndex = 6
        Me.TextBox1.Multiline = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'LogPrintPreviewControl
        '
        Me.LogPrintPreviewControl.Location = New System.Drawing.Point(3, 151)
        Me.LogPrintPreviewControl.Name = "LogPrintPreviewControl"
        Me.LogPrintPreviewControl.Size = New System.Drawing.Size(330, 400)
        Me.LogPrintPreviewControl.TabIndex = 7
        '
        'LogCoverPreviewButton
        '
        Me.LogCoverPreviewButton.Location = New System.Drawing.Point(3, 557)
        Me.LogCoverPreviewButton.Name = "LogCoverPreviewButton"
        Me.LogCoverPreviewButton.Size = New System.Drawing.Size(139, 25)
        Me.LogCoverPreviewButton.TabIndex = 8
        Me.LogCoverPreviewButton.Text = "Log Cover Preview"
        Me.LogCoverPreviewButton.UseVisualStyleBackColor = True
        '
        'LogCoverPrintButton
        '
        Me.LogCoverPrintButton.Location = New System.Drawing.Point(148, 557)
        Me.LogCoverPrintButton.Name = "LogCoverPrintButton"
        Me.LogCoverPrintButton.Size = New System.Drawing.Size(125, 25)
        Me.LogCoverPrintButton.TabIndex = 9
        Me.LogCoverPrintButton.Text = "Log Cover Print"
        Me.LogCoverPrintButton.UseVisualStyleBackColor = True
        '
        'LogInNewWindowButton
        '
        Me.LogInNewWindowButton.Location = New System.Drawing.Point(279, 557)
        Me.LogInNewWindowButton.Name = "LogInNewWindowButton"
        Me.LogInNewWindowButton.Size = New System.Drawing.Size(139, 25)
        Me.LogInNewWindowButton.TabIndex = 10
        Me.LogInNewWindowButton.Text = "Log In New Window"
        Me.LogInNewWindowButton.UseVisualStyleBackColor = True
        '
        'PrintLogButton
        '
        Me.PrintLogButton.Location = New System.Drawing.Point(424, 557)
        Me.PrintLogButton.Name = "PrintLogButton"
        Me.PrintLogButton.Size = New System.Drawing.Size(83, 25)
        Me.PrintLogButton.TabIndex = 11
        Me.PrintLogButton.Text = "Print Log"
        Me.PrintLogButton.UseVisualStyleBackColor = True
        '
        'PrintSettingsButton
        '
        Me.PrintSettingsButton.Location = New System.Drawing.Point(3, 588)
        Me.PrintSettingsButton.Name = "PrintSettingsButton"
        Me.PrintSettingsButton.Size = New System.Drawing.Size(118, 25)
        Me.PrintSettingsButton.TabIndex = 12
        Me.PrintSettingsButton.Text = "Print Settings"
        Me.PrintSettingsButton.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.PrintMarginRadioButton1)
        Me.Panel13.Controls.Add(Me.PrintMarginRadioButton2)
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Location = New System.Drawing.Point(3, 619)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(263, 28)
        Me.Panel13.TabIndex = 13
        '
        'PrintMarginRadioButton1
        '
        Me.PrintMarginRadioButton1.Location = New System.Drawing.Point(3, 3)
        Me.PrintMarginRadioButton1.Name = "PrintMarginRadioButton1"
        Me.PrintMarginRadioButton1.Size = New System.Drawing.Size(124, 22)
        Me.PrintMarginRadioButton1.TabIndex = 0
        Me.PrintMarginRadioButton1.Text = "Print Margin 1"
        Me.PrintMarginRadioButton1.Checked = True
        Me.PrintMarginRadioButton1.UseVisualStyleBackColor = True
        '
        'PrintMarginRadioButton2
        '
        Me.PrintMarginRadioButton2.Location = New System.Drawing.Point(133, 3)
        Me.PrintMarginRadioButton2.Name = "PrintMarginRadioButton2"
        Me.PrintMarginRadioButton2.Size = New System.Drawing.Size(124, 22)
        Me.PrintMarginRadioButton2.TabIndex = 1
        Me.PrintMarginRadioButton2.Text = "Print Margin 2"
        Me.PrintMarginRadioButton2.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(3, 653)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(20, 20)
        Me.Label20.TabIndex = 14
        Me.Label20.Text = ""
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(29, 653)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(20, 20)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = ""
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(55, 653)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(20, 20)
        Me.Label22.TabIndex = 16
        Me.Label22.Text = ""
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(81, 653)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(20, 20)
        Me.Label35.TabIndex = 17
        Me.Label35.Text = ""
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(107, 653)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(20, 20)
        Me.Label36.TabIndex = 18
        Me.Label36.Text = ""
        '
        'ImportPanel
        '
        Me.ImportPanel.Controls.Add(Me.ImportLabel3)
        Me.ImportPanel.Controls.Add(Me.ImportListBox)
        Me.ImportPanel.Controls.Add(Me.DiveComputerTypeLabel)
        Me.ImportPanel.Controls.Add(Me.ImportLabel4)
        Me.ImportPanel.Controls.Add(Me.ImportLabel5)
        Me.ImportPanel.Controls.Add(Me.ImportLabel6)
        Me.ImportPanel.Controls.Add(Me.ImportLabel7)
        Me.ImportPanel.Controls.Add(Me.ImportLabel8)
        Me.ImportPanel.Controls.Add(Me.ImportLabel9)
        Me.ImportPanel.Controls.Add(Me.ImportLabel10)
        Me.ImportPanel.Controls.Add(Me.ImportAirCTempLabel)
        Me.ImportPanel.Controls.Add(Me.ImportAirFTempLabel)
        Me.ImportPanel.Controls.Add(Me.ImportBottomCTempLabel)
        Me.ImportPanel.Controls.Add(Me.ImportBottomFTempLabel)
        Me.ImportPanel.Controls.Add(Me.ImportBottomTimeLabel)
        Me.ImportPanel.Controls.Add(Me.ImportBottomTimeLabelVal)
        Me.ImportPanel.Controls.Add(Me.ImportDateLabel)
        Me.ImportPanel.Controls.Add(Me.ImportEndBARLabel1)
        Me.ImportPanel.Controls.Add(Me.ImportEndBARLabel2)
        Me.ImportPanel.Controls.Add(Me.ImportEndBARLabel3)
        Me.ImportPanel.Controls.Add(Me.ImportEndBARLabel1Val)
        Me.ImportPanel.Controls.Add(Me.ImportEndPSILabel1)
        Me.ImportPanel.Controls.Add(Me.ImportEndPSILabel2)
        Me.ImportPanel.Controls.Add(Me.ImportEndPSILabel3)
        Me.ImportPanel.Controls.Add(Me.ImportFO2_Label1)
        Me.ImportPanel.Controls.Add(Me.ImportFO2_Label2)
        Me.ImportPanel.Controls.Add(Me.ImportFO2_Label3)
        Me.ImportPanel.Controls.Add(Me.ImportFO2_Label1Val)
        Me.ImportPanel.Controls.Add(Me.ImportMaxDepthFLabel)
        Me.ImportPanel.Controls.Add(Me.ImportMaxDepthMLabel)
        Me.ImportPanel.Controls.Add(Me.ImportSILabel)
        Me.ImportPanel.Controls.Add(Me.ImportSILabelVal)
        Me.ImportPanel.Controls.Add(Me.ImportStartBARLabel1)
        Me.ImportPanel.Controls.Add(Me.ImportStartBARLabel2)
        Me.ImportPanel.Controls.Add(Me.ImportStartBARLabel3)
        Me.ImportPanel.Controls.Add(Me.ImportStartBARLabel1Val)
        Me.ImportPanel.Controls.Add(Me.ImportStartPSILabel1)
        Me.ImportPanel.Controls.Add(Me.ImportStartPSILabel2)
        Me.ImportPanel.Controls.Add(Me.ImportStartPSILabel3)
        Me.ImportPanel.Controls.Add(Me.ImportSurfaceCTempLabel)
        Me.ImportPanel.Controls.Add(Me.ImportSurfaceFTempLabel)
        Me.ImportPanel.Controls.Add(Me.ImportTimeInLabel)
        Me.ImportPanel.Controls.Add(Me.ImportTimeOutLabel)
        Me.ImportPanel.Controls.Add(Me.LogDataTextBox)
        Me.ImportPanel.Controls.Add(Me.ProfileDataTextBox)
        Me.ImportPanel.Controls.Add(Me.Panel9)
        Me.ImportPanel.Controls.Add(Me.ImpoertButtonPanel)
        Me.ImportPanel.Controls.Add(Me.ImportLocationPanel)
        Me.ImportPanel.Controls.Add(Me.ImportProfilePanel)
        Me.ImportPanel.Controls.Add(Me.OceanicPanel)
        Me.ImportPanel.Controls.Add(Me.Label54)
        Me.ImportPanel.Controls.Add(Me.Label77)
        Me.ImportPanel.Controls.Add(Me.Label79)
        Me.ImportPanel.Controls.Add(Me.Label83)
        Me.ImportPanel.Controls.Add(Me.Label90)
        Me.ImportPanel.Controls.Add(Me.Label92)
        Me.ImportPanel.Controls.Add(Me.Label93)
        Me.ImportPanel.Controls.Add(Me.Label94)
        Me.ImportPanel.Controls.Add(Me.Label95)
        Me.ImportPanel.Controls.Add(Me.Label97)
        Me.ImportPanel.Controls.Add(Me.Label98)
        Me.ImportPanel.Controls.Add(Me.Label99)
        Me.ImportPanel.Controls.Add(Me.Label100)
        Me.ImportPanel.Controls.Add(Me.Label101)
        Me.ImportPanel.Controls.Add(Me.Label103)
        Me.ImportPanel.AutoScroll = True
        Me.ImportPanel.Location = New System.Drawing.Point(170, 90)
        Me.ImportPanel.Name = "ImportPanel"
        Me.ImportPanel.Size = New System.Drawing.Size(600, 450)
        Me.ImportPanel.TabIndex = 19
        '
        'ImportLabel3
        '
        Me.ImportLabel3.Location = New System.Drawing.Point(3, 3)
        Me.ImportLabel3.Name = "ImportLabel3"
        Me.ImportLabel3.Size = New System.Drawing.Size(64, 20)
        Me.ImportLabel3.TabIndex = 0
        Me.ImportLabel3.Text = "Dives"
        '
        'ImportListBox
        '
        Me.ImportListBox.Location = New System.Drawing.Point(73, 3)
        Me.ImportListBox.Name = "ImportListBox"
        Me.ImportListBox.Size = New System.Drawing.Size(150, 160)
        Me.ImportListBox.TabIndex = 1
        Me.ImportListBox.FormattingEnabled = True
        '
        'DiveComputerTypeLabel
        '
        Me.DiveComputerTypeLabel.Location = New System.Drawing.Point(3, 169)
        Me.DiveComputerTypeLabel.Name = "DiveComputerTypeLabel"
        Me.DiveComputerTypeLabel.Size = New System.Drawing.Size(134, 20)
        Me.DiveComputerTypeLabel.TabIndex = 2
        Me.DiveComputerTypeLabel.Text = "Dive Computer Type"
        '
        'ImportLabel4
        '
        Me.ImportLabel4.Location = New System.Drawing.Point(3, 195)
        Me.ImportLabel4.Name = "ImportLabel4"
        Me.ImportLabel4.Size = New System.Drawing.Size(145, 20)
        Me.ImportLabel4.TabIndex = 3
        Me.ImportLabel4.Text = "Date"
        '
        'ImportLabel5
        '
        Me.ImportLabel5.Location = New System.Drawing.Point(320, 195)
        Me.ImportLabel5.Name = "ImportLabel5"
        Me.ImportLabel5.Size = New System.Drawing.Size(125, 20)
        Me.ImportLabel5.TabIndex = 4
        Me.ImportLabel5.Text = "Time In"
        '
        'ImportLabel6
        '
        Me.ImportLabel6.Location = New System.Drawing.Point(3, 221)
        Me.ImportLabel6.Name = "ImportLabel6"
        Me.ImportLabel6.Size = New System.Drawing.Size(145, 20)
        Me.ImportLabel6.TabIndex = 5
        Me.ImportLabel6.Text = "Time Out"
        '
        'ImportLabel7
        '
        Me.ImportLabel7.Location = New System.Drawing.Point(320, 221)
        Me.ImportLabel7.Name = "ImportLabel7"
        Me.ImportLabel7.Size = New System.Drawing.Size(125, 20)
        Me.ImportLabel7.TabIndex = 6
        Me.ImportLabel7.Text = "Surface Interval"
        '
        'ImportLabel8
        '
        Me.ImportLabel8.Location = New System.Drawing.Point(3, 247)
        Me.ImportLabel8.Name = "ImportLabel8"
        Me.ImportLabel8.Size = New System.Drawing.Size(145, 20)
        Me.ImportLabel8.TabIndex = 7
        Me.ImportLabel8.Text = "Bottom Time"
        '
        'ImportLabel9
        '
        Me.ImportLabel9.Location = New System.Drawing.Point(320, 247)
        Me.ImportLabel9.Name = "ImportLabel9"
        Me.ImportLabel9.Size = New System.Drawing.Size(125, 20)
        Me.ImportLabel9.TabIndex = 8
        Me.ImportLabel9.Text = "Max Depth (m / ft)"
        '
        'ImportLabel10
        '
        Me.ImportLabel10.Location = New System.Drawing.Point(3, 273)
        Me.ImportLabel10.Name = "ImportLabel10"
        Me.ImportLabel10.Size = New System.Drawing.Size(145, 20)
        Me.ImportLabel10.TabIndex = 9
        Me.ImportLabel10.Text = "Air Temp (C / F)"
        '
        'ImportAirCTempLabel
        '
        Me.ImportAirCTempLabel.Location = New System.Drawing.Point(151, 273)
        Me.ImportAirCTempLabel.Name = "ImportAirCTempLabel"
        Me.ImportAirCTempLabel.Size = New System.Drawing.Size(40, 20)
        Me.ImportAirCTempLabel.TabIndex = 10
        Me.ImportAirCTempLabel.Text = "Import Air C Temp"
        '
        'ImportAirFTempLabel
        '
        Me.ImportAirFTempLabel.Location = New System.Drawing.Point(197, 273)
        Me.ImportAirFTempLabel.Name = "ImportAirFTempLabel"
        Me.ImportAirFTempLabel.Size = New System.Drawing.Size(30, 20)
        Me.ImportAirFTempLabel.TabIndex = 11
        Me.ImportAirFTempLabel.Text = "0"
        '
        'ImportBottomCTempLabel
        '
        Me.ImportBottomCTempLabel.Location = New System.Drawing.Point(448, 299)
        Me.ImportBottomCTempLabel.Name = "ImportBottomCTempLabel"
        Me.ImportBottomCTempLabel.Size = New System.Drawing.Size(40, 20)
        Me.ImportBottomCTempLabel.TabIndex = 12
        Me.ImportBottomCTempLabel.Text = "Import Bottom C Temp"
        '
        'ImportBottomFTempLabel
        '
        Me.ImportBottomFTempLabel.Location = New System.Drawing.Point(494, 299)
        Me.ImportBottomFTempLabel.Name = "ImportBottomFTempLabel"
        Me.ImportBottomFTempLabel.Size = New System.Drawing.Size(30, 20)
        Me.ImportBottomFTempLabel.TabIndex = 13
        Me.ImportBottomFTempLabel.Text = "0"
        '
        'ImportBottomTimeLabel
        '
        Me.ImportBottomTimeLabel.Location = New System.Drawing.Point(151, 247)
        Me.ImportBottomTimeLabel.Name = "ImportBottomTimeLabel"
        Me.ImportBottomTimeLabel.Size = New System.Drawing.Size(43, 20)
        Me.ImportBottomTimeLabel.TabIndex = 14
        Me.ImportBottomTimeLabel.Text = "00:00"
        '
        'ImportBottomTimeLabelVal
        '
        Me.ImportBottomTimeLabelVal.Location = New System.Drawing.Point(200, 247)
        Me.ImportBottomTimeLabelVal.Name = "ImportBottomTimeLabelVal"
        Me.ImportBottomTimeLabelVal.Size = New System.Drawing.Size(60, 20)
        Me.ImportBottomTimeLabelVal.TabIndex = 15
        Me.ImportBottomTimeLabelVal.Text = ""
        '
        'ImportDateLabel
        '
        Me.ImportDateLabel.Location = New System.Drawing.Point(151, 195)
        Me.ImportDateLabel.Name = "ImportDateLabel"
        Me.ImportDateLabel.Size = New System.Drawing.Size(78, 20)
        Me.ImportDateLabel.TabIndex = 16
        Me.ImportDateLabel.Text = "09/03/1960"
        '
        'ImportEndBARLabel1
        '
        Me.ImportEndBARLabel1.Location = New System.Drawing.Point(151, 351)
        Me.ImportEndBARLabel1.Name = "ImportEndBARLabel1"
        Me.ImportEndBARLabel1.Size = New System.Drawing.Size(40, 20)
        Me.ImportEndBARLabel1.TabIndex = 17
        Me.ImportEndBARLabel1.Text = "Import End BAR 1"
        '
        'ImportEndBARLabel2
        '
        Me.ImportEndBARLabel2.Location = New System.Drawing.Point(197, 351)
        Me.ImportEndBARLabel2.Name = "ImportEndBARLabel2"
        Me.ImportEndBARLabel2.Size = New System.Drawing.Size(40, 20)
        Me.ImportEndBARLabel2.TabIndex = 18
        Me.ImportEndBARLabel2.Text = "Import End BAR 2"
        '
        'ImportEndBARLabel3
        '
        Me.ImportEndBARLabel3.Location = New System.Drawing.Point(243, 351)
        Me.ImportEndBARLabel3.Name = "ImportEndBARLabel3"
        Me.ImportEndBARLabel3.Size = New System.Drawing.Size(40, 20)
        Me.ImportEndBARLabel3.TabIndex = 19
        Me.ImportEndBARLabel3.Text = "Import End BAR 3"
        '
        'ImportEndBARLabel1Val
        '
        Me.ImportEndBARLabel1Val.Location = New System.Drawing.Point(415, 351)
        Me.ImportEndBARLabel1Val.Name = "ImportEndBARLabel1Val"
        Me.ImportEndBARLabel1Val.Size = New System.Drawing.Size(60, 20)
        Me.ImportEndBARLabel1Val.TabIndex = 20
        Me.ImportEndBARLabel1Val.Text = ""
        '
        'ImportEndPSILabel1
        '
        Me.ImportEndPSILabel1.Location = New System.Drawing.Point(289, 351)
        Me.ImportEndPSILabel1.Name = "ImportEndPSILabel1"
        Me.ImportEndPSILabel1.Size = New System.Drawing.Size(36, 20)
        Me.ImportEndPSILabel1.TabIndex = 21
        Me.ImportEndPSILabel1.Text = "0"
        '
        'ImportEndPSILabel2
        '
        Me.ImportEndPSILabel2.Location = New System.Drawing.Point(331, 351)
        Me.ImportEndPSILabel2.Name = "ImportEndPSILabel2"
        Me.ImportEndPSILabel2.Size = New System.Drawing.Size(36, 20)
        Me.ImportEndPSILabel2.TabIndex = 22
        Me.ImportEndPSILabel2.Text = "0"
        '
        'ImportEndPSILabel3
        '
        Me.ImportEndPSILabel3.Location = New System.Drawing.Point(373, 351)
        Me.ImportEndPSILabel3.Name = "ImportEndPSILabel3"
        Me.ImportEndPSILabel3.Size = New System.Drawing.Size(36, 20)
        Me.ImportEndPSILabel3.TabIndex = 23
        Me.ImportEndPSILabel3.Text = "0"
        '
        'ImportFO2_Label1
        '
        Me.ImportFO2_Label1.Location = New System.Drawing.Point(151, 299)
        Me.ImportFO2_Label1.Name = "ImportFO2_Label1"
        Me.ImportFO2_Label1.Size = New System.Drawing.Size(30, 20)
        Me.ImportFO2_Label1.TabIndex = 24
        Me.ImportFO2_Label1.Text = "21"
        '
        'ImportFO2_Label2
        '
        Me.ImportFO2_Label2.Location = New System.Drawing.Point(187, 299)
        Me.ImportFO2_Label2.Name = "ImportFO2_Label2"
        Me.ImportFO2_Label2.Size = New System.Drawing.Size(30, 20)
        Me.ImportFO2_Label2.TabIndex = 25
        Me.ImportFO2_Label2.Text = "21"
        '
        'ImportFO2_Label3
        '
        Me.ImportFO2_Label3.Location = New System.Drawing.Point(223, 299)
        Me.ImportFO2_Label3.Name = "ImportFO2_Label3"
        Me.ImportFO2_Label3.Size = New System.Drawing.Size(30, 20)
        Me.ImportFO2_Label3.TabIndex = 26
        Me.ImportFO2_Label3.Text = "21"
        '
        'ImportFO2_Label1Val
        '
        Me.ImportFO2_Label1Val.Location = New System.Drawing.Point(259, 299)
        Me.ImportFO2_Label1Val.Name = "ImportFO2_Label1Val"
        Me.ImportFO2_Label1Val.Size = New System.Drawing.Size(50, 20)
        Me.ImportFO2_Label1Val.TabIndex = 27
        Me.ImportFO2_Label1Val.Text = ""
        '
        'ImportMaxDepthFLabel
        '
        Me.ImportMaxDepthFLabel.Location = New System.Drawing.Point(494, 247)
        Me.ImportMaxDepthFLabel.Name = "ImportMaxDepthFLabel"
        Me.ImportMaxDepthFLabel.Size = New System.Drawing.Size(30, 20)
        Me.ImportMaxDepthFLabel.TabIndex = 28
        Me.ImportMaxDepthFLabel.Text = "0"
        '
        'ImportMaxDepthMLabel
        '
        Me.ImportMaxDepthMLabel.Location = New System.Drawing.Point(448, 247)
        Me.ImportMaxDepthMLabel.Name = "ImportMaxDepthMLabel"
        Me.ImportMaxDepthMLabel.Size = New System.Drawing.Size(40, 20)
        Me.ImportMaxDepthMLabel.TabIndex = 29
        Me.ImportMaxDepthMLabel.Text = "0.0"
        '
        'ImportSILabel
        '
        Me.ImportSILabel.Location = New System.Drawing.Point(448, 221)
        Me.ImportSILabel.Name = "ImportSILabel"
        Me.ImportSILabel.Size = New System.Drawing.Size(43, 20)
        Me.ImportSILabel.TabIndex = 30
        Me.ImportSILabel.Text = "00:00"
        '
        'ImportSILabelVal
        '
        Me.ImportSILabelVal.Location = New System.Drawing.Point(497, 221)
        Me.ImportSILabelVal.Name = "ImportSILabelVal"
        Me.ImportSILabelVal.Size = New System.Drawing.Size(60, 20)
        Me.ImportSILabelVal.TabIndex = 31
        Me.ImportSILabelVal.Text = ""
        '
        'ImportStartBARLabel1
        '
        Me.ImportStartBARLabel1.Location = New System.Drawing.Point(151, 325)
        Me.ImportStartBARLabel1.Name = "ImportStartBARLabel1"
        Me.ImportStartBARLabel1.Size = New System.Drawing.Size(40, 20)
        Me.ImportStartBARLabel1.TabIndex = 32
        Me.ImportStartBARLabel1.Text = "Import Start BAR 1"
        '
        'ImportStartBARLabel2
        '
        Me.ImportStartBARLabel2.Location = New System.Drawing.Point(197, 325)
        Me.ImportStartBARLabel2.Name = "ImportStartBARLabel2"
        Me.ImportStartBARLabel2.Size = New System.Drawing.Size(40, 20)
        Me.ImportStartBARLabel2.TabIndex = 33
        Me.ImportStartBARLabel2.Text = "Import Start BAR 2"
        '
        'ImportStartBARLabel3
        '
        Me.ImportStartBARLabel3.Location = New System.Drawing.Point(243, 325)
        Me.ImportStartBARLabel3.Name = "ImportStartBARLabel3"
        Me.ImportStartBARLabel3.Size = New System.Drawing.Size(40, 20)
        Me.ImportStartBARLabel3.TabIndex = 34
        Me.ImportStartBARLabel3.Text = "Import Start BAR 3"
        '
        'ImportStartBARLabel1Val
        '
        Me.ImportStartBARLabel1Val.Location = New System.Drawing.Point(415, 325)
        Me.ImportStartBARLabel1Val.Name = "ImportStartBARLabel1Val"
        Me.ImportStartBARLabel1Val.Size = New System.Drawing.Size(60, 20)
        Me.ImportStartBARLabel1Val.TabIndex = 35
        Me.ImportStartBARLabel1Val.Text = ""
        '
        'ImportStartPSILabel1
        '
        Me.ImportStartPSILabel1.Location = New System.Drawing.Point(289, 325)
        Me.ImportStartPSILabel1.Name = "ImportStartPSILabel1"
        Me.ImportStartPSILabel1.Size = New System.Drawing.Size(36, 20)
        Me.ImportStartPSILabel1.TabIndex = 36
        Me.ImportStartPSILabel1.Text = "0"
        '
        'ImportStartPSILabel2
        '
        Me.ImportStartPSILabel2.Location = New System.Drawing.Point(331, 325)
        Me.ImportStartPSILabel2.Name = "ImportStartPSILabel2"
        Me.ImportStartPSILabel2.Size = New System.Drawing.Size(36, 20)
        Me.ImportStartPSILabel2.TabIndex = 37
        Me.ImportStartPSILabel2.Text = "0"
        '
        'ImportStartPSILabel3
        '
        Me.ImportStartPSILabel3.Location = New System.Drawing.Point(373, 325)
        Me.ImportStartPSILabel3.Name = "ImportStartPSILabel3"
        Me.ImportStartPSILabel3.Size = New System.Drawing.Size(36, 20)
        Me.ImportStartPSILabel3.TabIndex = 38
        Me.ImportStartPSILabel3.Text = "0"
        '
        'ImportSurfaceCTempLabel
        '
        Me.ImportSurfaceCTempLabel.Location = New System.Drawing.Point(448, 273)
        Me.ImportSurfaceCTempLabel.Name = "ImportSurfaceCTempLabel"
        Me.ImportSurfaceCTempLabel.Size = New System.Drawing.Size(40, 20)
        Me.ImportSurfaceCTempLabel.TabIndex = 39
        Me.ImportSurfaceCTempLabel.Text = "Import Surface C Temp"
        '
        'ImportSurfaceFTempLabel
        '
        Me.ImportSurfaceFTempLabel.Location = New System.Drawing.Point(494, 273)
        Me.ImportSurfaceFTempLabel.Name = "ImportSurfaceFTempLabel"
        Me.ImportSurfaceFTempLabel.Size = New System.Drawing.Size(30, 20)
        Me.ImportSurfaceFTempLabel.TabIndex = 40
        Me.ImportSurfaceFTempLabel.Text = "0"
        '
        'ImportTimeInLabel
        '
        Me.ImportTimeInLabel.Location = New System.Drawing.Point(448, 195)
        Me.ImportTimeInLabel.Name = "ImportTimeInLabel"
        Me.ImportTimeInLabel.Size = New System.Drawing.Size(43, 20)
        Me.ImportTimeInLabel.TabIndex = 41
        Me.ImportTimeInLabel.Text = "00:00"
        '
        'ImportTimeOutLabel
        '
        Me.ImportTimeOutLabel.Location = New System.Drawing.Point(151, 221)
        Me.ImportTimeOutLabel.Name = "ImportTimeOutLabel"
        Me.ImportTimeOutLabel.Size = New System.Drawing.Size(43, 20)
        Me.ImportTimeOutLabel.TabIndex = 42
        Me.ImportTimeOutLabel.Text = "00:00"
        '
        'LogDataTextBox
        '
        Me.LogDataTextBox.Location = New System.Drawing.Point(3, 481)
        Me.LogDataTextBox.Name = "LogDataTextBox"
        Me.LogDataTextBox.Size = New System.Drawing.Size(260, 60)
        Me.LogDataTextBox.TabIndex = 43
        Me.LogDataTextBox.Multiline = True
        Me.LogDataTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'ProfileDataTextBox
        '
        Me.ProfileDataTextBox.Location = New System.Drawing.Point(269, 481)
        Me.ProfileDataTextBox.Name = "ProfileDataTextBox"
        Me.ProfileDataTextBox.Size = New System.Drawing.Size(260, 60)
        Me.ProfileDataTextBox.TabIndex = 44
        Me.ProfileDataTextBox.Multiline = True
        Me.ProfileDataTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.ImportN2Box01)
        Me.Panel9.Controls.Add(Me.ImportN2Box02)
        Me.Panel9.Controls.Add(Me.ImportN2Box03)
        Me.Panel9.Controls.Add(Me.ImportN2Box04)
        Me.Panel9.Controls.Add(Me.ImportN2Box05)
        Me.Panel9.Controls.Add(Me.ImportN2Box06)
        Me.Panel9.Controls.Add(Me.ImportN2Box07)
        Me.Panel9.Controls.Add(Me.ImportN2Box08)
        Me.Panel9.Controls.Add(Me.ImportN2Box09)
        Me.Panel9.Controls.Add(Me.ImportN2Box10)
        Me.Panel9.Controls.Add(Me.ImportN2Box11)
        Me.Panel9.Controls.Add(Me.ImportN2Box12)
        Me.Panel9.Controls.Add(Me.ImportN2Box13)
        Me.Panel9.Controls.Add(Me.ImportN2Box14)
        Me.Panel9.Controls.Add(Me.ImportN2Box15)
        Me.Panel9.Controls.Add(Me.ImportN2Box16)
        Me.Panel9.Controls.Add(Me.ImportN2Box17)
        Me.Panel9.Controls.Add(Me.ImportN2Box18)
        Me.Panel9.Controls.Add(Me.ImportN2Box19)
        Me.Panel9.Controls.Add(Me.ImportN2Box20)
        Me.Panel9.Controls.Add(Me.ImportO2Box01)
        Me.Panel9.Controls.Add(Me.ImportO2Box02)
        Me.Panel9.Controls.Add(Me.ImportO2Box03)
        Me.Panel9.Controls.Add(Me.ImportO2Box04)
        Me.Panel9.Controls.Add(Me.ImportO2Box05)
        Me.Panel9.Controls.Add(Me.ImportO2Box06)
        Me.Panel9.Controls.Add(Me.ImportO2Box07)
        Me.Panel9.Controls.Add(Me.ImportO2Box08)
        Me.Panel9.Controls.Add(Me.ImportO2Box09)
        Me.Panel9.Controls.Add(Me.ImportO2Box10)
        Me.Panel9.Controls.Add(Me.ImportO2Box11)
        Me.Panel9.Controls.Add(Me.ImportO2Box12)
        Me.Panel9.Controls.Add(Me.ImportO2Box13)
        Me.Panel9.Controls.Add(Me.ImportO2Box14)
        Me.Panel9.Controls.Add(Me.ImportO2Box15)
        Me.Panel9.Controls.Add(Me.ImportO2Box16)
        Me.Panel9.Controls.Add(Me.ImportO2Box17)
        Me.Panel9.Controls.Add(Me.ImportO2Box18)
        Me.Panel9.Controls.Add(Me.ImportO2Box19)
        Me.Panel9.Controls.Add(Me.ImportO2Box20)
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Location = New System.Drawing.Point(3, 547)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(411, 48)
        Me.Panel9.TabIndex = 45
        '
        'ImportN2Box01
        '
        Me.ImportN2Box01.Location = New System.Drawing.Point(3, 3)
        Me.ImportN2Box01.Name = "ImportN2Box01"
        Me.ImportN2Box01.Size = New System.Drawing.Size(18, 10)
        Me.ImportN2Box01.TabIndex = 0
        Me.ImportN2Box01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportN2Box01.TabStop = False
        '
        'ImportN2Box02
        '
        Me.ImportN2Box02.Location = New System.Drawing.Point(27, 3)
        Me.ImportN2Box02.Name = "ImportN2Box02"
        Me.ImportN2Box02.Size = New System.Drawing.Size(18, 10)
        Me.ImportN2Box02.TabIndex = 1
        Me.ImportN2Box02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportN2Box02.TabStop = False
        '
        'ImportN2Box03
        '
        Me.ImportN2Box03.Location = New System.Drawing.Point(51, 3)
        Me.ImportN2Box03.Name = "ImportN2Box03"
        Me.ImportN2Box03.Size = New System.Drawing.Size(18, 10)
        Me.ImportN2Box03.TabIndex = 2
        Me.ImportN2Box03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportN2Box03.TabStop = False
        '
        'ImportN2Box04
        '
        Me.ImportN2Box04.Location = New System.Drawing.Point(75, 3)
        Me.ImportN2Box04.Name = "ImportN2Box04"
        Me.ImportN2Box04.Size = New System.Drawing.Size(18, 10)
        Me.ImportN2Box04.TabIndex = 3
        Me.ImportN2Box04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportN2Box04.TabStop = False
        '
        'ImportN2Box05
        '
        Me.ImportN2Box05.Location = New System.Drawing.Point(99, 3)
        Me.ImportN2Box05.Name = "ImportN2Box05"
        Me.ImportN2Box05.Size = New System.Drawing.Size(18, 10)
        Me.ImportN2Box05.TabIndex = 4
        Me.ImportN2Box05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportN2Box05.TabStop = False
        '
        'ImportN2Box06
        '
        Me.ImportN2Box06.Location = New System.Drawing.Point(123, 3)
        Me.ImportN2Box06.Name = "ImportN2Box06"
        Me.ImportN2Box06.Size = New System.Drawing.Size(18, 10)
        Me.ImportN2Box06.TabIndex = 5
        Me.ImportN2Box06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportN2Box06.TabStop = False
        '
        'ImportN2Box07
        '
        Me.ImportN2Box07.Location = New System.Drawing.Point(147, 3)
        Me.ImportN2Box07.Name = "ImportN2Box07"
        Me.ImportN2Box07.Size = New System.Drawing.Size(18, 10)
        Me.ImportN2Box07.TabIndex = 6
        Me.ImportN2Box07.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportN2Box07.TabStop = False
        '
        'ImportN2Box08
        '
        Me.ImportN2Box08.Location = New System.Drawing.Point(171, 3)
        Me.ImportN2Box08.Name = "ImportN2Box08"
        Me.ImportN2Box08.Size = New System.Drawing.Size(18, 10)
        Me.ImportN2Box08.TabIndex = 7
        Me.ImportN2Box08.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportN2Box08.TabStop = False
        '
        'ImportN2Box09
        '
        Me.ImportN2Box09.Location = New System.Drawing.Point(195, 3)
        Me.ImportN2Box09.Name = "ImportN2Box09"
        Me.ImportN2Box09.Size = New System.Drawing.Size(18, 10)
        Me.ImportN2Box09.TabIndex = 8
        Me.ImportN2Box09.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportN2Box09.TabStop = False
        '
        'ImportN2Box10
        '
        Me.ImportN2Box10.Location = New System.Drawing.Point(219, 3)
        Me.ImportN2Box10.Name = "ImportN2Box10"
        Me.ImportN2Box10.Size = New System.Drawing.Size(18, 10)
        Me.ImportN2Box10.TabIndex = 9
        Me.ImportN2Box10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportN2Box10.TabStop = False
        '
        'ImportN2Box11
        '
        Me.ImportN2Box11.Location = New System.Drawing.Point(243, 3)
        Me.ImportN2Box11.Name = "ImportN2Box11"
        Me.ImportN2Box11.Size = New System.Drawing.Size(18, 10)
        Me.ImportN2Box11.TabIndex = 10
        Me.ImportN2Box11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportN2Box11.TabStop = False
        '
        'ImportN2Box12
        '
        Me.ImportN2Box12.Location = New System.Drawing.Point(267, 3)
        Me.ImportN2Box12.Name = "ImportN2Box12"
        Me.ImportN2Box12.Size = New System.Drawing.Size(18, 10)
        Me.ImportN2Box12.TabIndex = 11
        Me.ImportN2Box12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportN2Box12.TabStop = False
        '
        'ImportN2Box13
        '
        Me.ImportN2Box13.Location = New System.Drawing.Point(291, 3)
        Me.ImportN2Box13.Name = "ImportN2Box13"
        Me.ImportN2Box13.Size = New System.Drawing.Size(18, 10)
        Me.ImportN2Box13.TabIndex = 12
        Me.ImportN2Box13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportN2Box13.TabStop = False
        '
        'ImportN2Box14
        '
        Me.ImportN2Box14.Location = New System.Drawing.Point(315, 3)
        Me.ImportN2Box14.Name = "ImportN2Box14"
        Me.ImportN2Box14.Size = New System.Drawing.Size(18, 10)
        Me.ImportN2Box14.TabIndex = 13
        Me.ImportN2Box14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportN2Box14.TabStop = False
        '
        'ImportN2Box15
        '
        Me.ImportN2Box15.Location = New System.Drawing.Point(339, 3)
        Me.ImportN2Box15.Name = "ImportN2Box15"
        Me.ImportN2Box15.Size = New System.Drawing.Size(18, 10)
        Me.ImportN2Box15.TabIndex = 14
        Me.ImportN2Box15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportN2Box15.TabStop = False
        '
        'ImportN2Box16
        '
        Me.ImportN2Box16.Location = New System.Drawing.Point(363, 3)
        Me.ImportN2Box16.Name = "ImportN2Box16"
        Me.ImportN2Box16.Size = New System.Drawing.Size(18, 10)
        Me.ImportN2Box16.TabIndex = 15
        Me.ImportN2Box16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportN2Box16.TabStop = False
        '
        'ImportN2Box17
        '
        Me.ImportN2Box17.Location = New System.Drawing.Point(387, 3)
        Me.ImportN2Box17.Name = "ImportN2Box17"
        Me.ImportN2Box17.Size = New System.Drawing.Size(18, 10)
        Me.ImportN2Box17.TabIndex = 16
        Me.ImportN2Box17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportN2Box17.TabStop = False
        '
        'ImportN2Box18
        '
        Me.ImportN2Box18.Location = New System.Drawing.Point(3, 19)
        Me.ImportN2Box18.Name = "ImportN2Box18"
        Me.ImportN2Box18.Size = New System.Drawing.Size(18, 10)
        Me.ImportN2Box18.TabIndex = 17
        Me.ImportN2Box18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportN2Box18.TabStop = False
        '
        'ImportN2Box19
        '
        Me.ImportN2Box19.Location = New System.Drawing.Point(27, 19)
        Me.ImportN2Box19.Name = "ImportN2Box19"
        Me.ImportN2Box19.Size = New System.Drawing.Size(18, 10)
        Me.ImportN2Box19.TabIndex = 18
        Me.ImportN2Box19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportN2Box19.TabStop = False
        '
        'ImportN2Box20
        '
        Me.ImportN2Box20.Location = New System.Drawing.Point(51, 19)
        Me.ImportN2Box20.Name = "ImportN2Box20"
        Me.ImportN2Box20.Size = New System.Drawing.Size(18, 10)
        Me.ImportN2Box20.TabIndex = 19
        Me.ImportN2Box20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportN2Box20.TabStop = False
        '
        'ImportO2Box01
        '
        Me.ImportO2Box01.Location = New System.Drawing.Point(75, 19)
        Me.ImportO2Box01.Name = "ImportO2Box01"
        Me.ImportO2Box01.Size = New System.Drawing.Size(18, 10)
        Me.ImportO2Box01.TabIndex = 20
        Me.ImportO2Box01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportO2Box01.TabStop = False
        '
        'ImportO2Box02
        '
        Me.ImportO2Box02.Location = New System.Drawing.Point(99, 19)
        Me.ImportO2Box02.Name = "ImportO2Box02"
        Me.ImportO2Box02.Size = New System.Drawing.Size(18, 10)
        Me.ImportO2Box02.TabIndex = 21
        Me.ImportO2Box02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportO2Box02.TabStop = False
        '
        'ImportO2Box03
        '
        Me.ImportO2Box03.Location = New System.Drawing.Point(123, 19)
        Me.ImportO2Box03.Name = "ImportO2Box03"
        Me.ImportO2Box03.Size = New System.Drawing.Size(18, 10)
        Me.ImportO2Box03.TabIndex = 22
        Me.ImportO2Box03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportO2Box03.TabStop = False
        '
        'ImportO2Box04
        '
        Me.ImportO2Box04.Location = New System.Drawing.Point(147, 19)
        Me.ImportO2Box04.Name = "ImportO2Box04"
        Me.ImportO2Box04.Size = New System.Drawing.Size(18, 10)
        Me.ImportO2Box04.TabIndex = 23
        Me.ImportO2Box04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportO2Box04.TabStop = False
        '
        'ImportO2Box05
        '
        Me.ImportO2Box05.Location = New System.Drawing.Point(171, 19)
        Me.ImportO2Box05.Name = "ImportO2Box05"
        Me.ImportO2Box05.Size = New System.Drawing.Size(18, 10)
        Me.ImportO2Box05.TabIndex = 24
        Me.ImportO2Box05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportO2Box05.TabStop = False
        '
        'ImportO2Box06
        '
        Me.ImportO2Box06.Location = New System.Drawing.Point(195, 19)
        Me.ImportO2Box06.Name = "ImportO2Box06"
        Me.ImportO2Box06.Size = New System.Drawing.Size(18, 10)
        Me.ImportO2Box06.TabIndex = 25
        Me.ImportO2Box06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportO2Box06.TabStop = False
        '
        'ImportO2Box07
        '
        Me.ImportO2Box07.Location = New System.Drawing.Point(219, 19)
        Me.ImportO2Box07.Name = "ImportO2Box07"
        Me.ImportO2Box07.Size = New System.Drawing.Size(18, 10)
        Me.ImportO2Box07.TabIndex = 26
        Me.ImportO2Box07.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportO2Box07.TabStop = False
        '
        'ImportO2Box08
        '
        Me.ImportO2Box08.Location = New System.Drawing.Point(243, 19)
        Me.ImportO2Box08.Name = "ImportO2Box08"
        Me.ImportO2Box08.Size = New System.Drawing.Size(18, 10)
        Me.ImportO2Box08.TabIndex = 27
        Me.ImportO2Box08.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportO2Box08.TabStop = False
        '
        'ImportO2Box09
        '
        Me.ImportO2Box09.Location = New System.Drawing.Point(267, 19)
        Me.ImportO2Box09.Name = "ImportO2Box09"
        Me.ImportO2Box09.Size = New System.Drawing.Size(18, 10)
        Me.ImportO2Box09.TabIndex = 28
        Me.ImportO2Box09.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportO2Box09.TabStop = False
        '
        'ImportO2Box10
        '
        Me.ImportO2Box10.Location = New System.Drawing.Point(291, 19)
        Me.ImportO2Box10.Name = "ImportO2Box10"
        Me.ImportO2Box10.Size = New System.Drawing.Size(18, 10)
        Me.ImportO2Box10.TabIndex = 29
        Me.ImportO2Box10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportO2Box10.TabStop = False
        '
        'ImportO2Box11
        '
        Me.ImportO2Box11.Location = New System.Drawing.Point(315, 19)
        Me.ImportO2Box11.Name = "ImportO2Box11"
        Me.ImportO2Box11.Size = New System.Drawing.Size(18, 10)
        Me.ImportO2Box11.TabIndex = 30
        Me.ImportO2Box11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportO2Box11.TabStop = False
        '
        'ImportO2Box12
        '
        Me.ImportO2Box12.Location = New System.Drawing.Point(339, 19)
        Me.ImportO2Box12.Name = "ImportO2Box12"
        Me.ImportO2Box12.Size = New System.Drawing.Size(18, 10)
        Me.ImportO2Box12.TabIndex = 31
        Me.ImportO2Box12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportO2Box12.TabStop = False
        '
        'ImportO2Box13
        '
        Me.ImportO2Box13.Location = New System.Drawing.Point(363, 19)
        Me.ImportO2Box13.Name = "ImportO2Box13"
        Me.ImportO2Box13.Size = New System.Drawing.Size(18, 10)
        Me.ImportO2Box13.TabIndex = 32
        Me.ImportO2Box13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportO2Box13.TabStop = False
        '
        'ImportO2Box14
        '
        Me.ImportO2Box14.Location = New System.Drawing.Point(387, 19)
        Me.ImportO2Box14.Name = "ImportO2Box14"
        Me.ImportO2Box14.Size = New System.Drawing.Size(18, 10)
        Me.ImportO2Box14.TabIndex = 33
        Me.ImportO2Box14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportO2Box14.TabStop = False
        '
        'ImportO2Box15
        '
        Me.ImportO2Box15.Location = New System.Drawing.Point(3, 35)
        Me.ImportO2Box15.Name = "ImportO2Box15"
        Me.ImportO2Box15.Size = New System.Drawing.Size(18, 10)
        Me.ImportO2Box15.TabIndex = 34
        Me.ImportO2Box15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportO2Box15.TabStop = False
        '
        'ImportO2Box16
        '
        Me.ImportO2Box16.Location = New System.Drawing.Point(27, 35)
        Me.ImportO2Box16.Name = "ImportO2Box16"
        Me.ImportO2Box16.Size = New System.Drawing.Size(18, 10)
        Me.ImportO2Box16.TabIndex = 35
        Me.ImportO2Box16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportO2Box16.TabStop = False
        '
        'ImportO2Box17
        '
        Me.ImportO2Box17.Location = New System.Drawing.Point(51, 35)
        Me.ImportO2Box17.Name = "ImportO2Box17"
        Me.ImportO2Box17.Size = New System.Drawing.Size(18, 10)
        Me.ImportO2Box17.TabIndex = 36
        Me.ImportO2Box17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportO2Box17.TabStop = False
        '
        'ImportO2Box18
        '
        Me.ImportO2Box18.Location = New System.Drawing.Point(75, 35)
        Me.ImportO2Box18.Name = "ImportO2Box18"
        Me.ImportO2Box18.Size = New System.Drawing.Size(18, 10)
        Me.ImportO2Box18.TabIndex = 37
        Me.ImportO2Box18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportO2Box18.TabStop = False
        '
        'ImportO2Box19
        '
        Me.ImportO2Box19.Location = New System.Drawing.Point(99, 35)
        Me.ImportO2Box19.Name = "ImportO2Box19"
        Me.ImportO2Box19.Size = New System.Drawing.Size(18, 10)
        Me.ImportO2Box19.TabIndex = 38
        Me.ImportO2Box19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportO2Box19.TabStop = False
        '
        'ImportO2Box20
        '
        Me.ImportO2Box20.Location = New System.Drawing.Point(123, 35)
        Me.ImportO2Box20.Name = "ImportO2Box20"
        Me.ImportO2Box20.Size = New System.Drawing.Size(18, 10)
        Me.ImportO2Box20.TabIndex = 39
        Me.ImportO2Box20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImportO2Box20.TabStop = False
        '
        'ImpoertButtonPanel
        '
        Me.ImpoertButtonPanel.Controls.Add(Me.ImportLabel11)
        Me.ImpoertButtonPanel.Controls.Add(Me.ImportButton1)
        Me.ImpoertButtonPanel.Controls.Add(Me.ImportButton2)
        Me.ImpoertButtonPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ImpoertButtonPanel.Location = New System.Drawing.Point(3, 601)
        Me.ImpoertButtonPanel.Name = "ImpoertButtonPanel"
        Me.ImpoertButtonPanel.Size = New System.Drawing.Size(167, 57)
        Me.ImpoertButtonPanel.TabIndex = 46
        '
        'ImportLabel11
        '
        Me.ImportLabel11.Location = New System.Drawing.Point(3, 3)
        Me.ImportLabel11.Name = "ImportLabel11"
        Me.ImportLabel11.Size = New System.Drawing.Size(71, 20)
        Me.ImportLabel11.TabIndex = 0
        Me.ImportLabel11.Text = "Import 11"
        '
        'ImportButton1
        '
        Me.ImportButton1.Location = New System.Drawing.Point(3, 29)
        Me.ImportButton1.Name = "ImportButton1"
        Me.ImportButton1.Size = New System.Drawing.Size(76, 25)
        Me.ImportButton1.TabIndex = 1
        Me.ImportButton1.Text = "Import 1"
        Me.ImportButton1.UseVisualStyleBackColor = True
        '
        'ImportButton2
        '
        Me.ImportButton2.Location = New System.Drawing.Point(85, 29)
        Me.ImportButton2.Name = "ImportButton2"
        Me.ImportButton2.Size = New System.Drawing.Size(76, 25)
        Me.ImportButton2.TabIndex = 2
        Me.ImportButton2.Text = "Import 2"
        Me.ImportButton2.UseVisualStyleBackColor = True
        '
        'ImportLocationPanel
        '
        Me.ImportLocationPanel.Controls.Add(Me.DatabaseLocationLabel)
        Me.ImportLocationPanel.Controls.Add(Me.DatabaseLocationButton)
        Me.ImportLocationPanel.Controls.Add(Me.UserNameLabel)
        Me.ImportLocationPanel.Controls.Add(Me.UserNameLabelLabel)
        Me.ImportLocationPanel.Controls.Add(Me.DiveComputerMakesComboBox)
        Me.ImportLocationPanel.Controls.Add(Me.DiveComputerModelComboBox)
        Me.ImportLocationPanel.Controls.Add(Me.Label1)
        Me.ImportLocationPanel.Controls.Add(Me.Label4)
        Me.ImportLocationPanel.Controls.Add(Me.Label72)
        Me.ImportLocationPanel.Controls.Add(Me.Label73)
        Me.ImportLocationPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ImportLocationPanel.Location = New System.Drawing.Point(176, 601)
        Me.ImportLocationPanel.Name = "ImportLocationPanel"
        Me.ImportLocationPanel.Size = New System.Drawing.Size(281, 110)
        Me.ImportLocationPanel.TabIndex = 47
        '
        'DatabaseLocationLabel
        '
        Me.DatabaseLocationLabel.Location = New System.Drawing.Point(3, 3)
        Me.DatabaseLocationLabel.Name = "DatabaseLocationLabel"
        Me.DatabaseLocationLabel.Size = New System.Drawing.Size(127, 20)
        Me.DatabaseLocationLabel.TabIndex = 0
        Me.DatabaseLocationLabel.Text = "Database Location"
        '
        'DatabaseLocationButton
        '
        Me.DatabaseLocationButton.Location = New System.Drawing.Point(136, 3)
        Me.DatabaseLocationButton.Name = "DatabaseLocationButton"
        Me.DatabaseLocationButton.Size = New System.Drawing.Size(139, 25)
        Me.DatabaseLocationButton.TabIndex = 1
        Me.DatabaseLocationButton.Text = "Database Location"
        Me.DatabaseLocationButton.UseVisualStyleBackColor = True
        '
        'UserNameLabel
        '
        Me.UserNameLabel.Location = New System.Drawing.Point(3, 34)
        Me.UserNameLabel.Name = "UserNameLabel"
        Me.UserNameLabel.Size = New System.Drawing.Size(71, 20)
        Me.UserNameLabel.TabIndex = 2
        Me.UserNameLabel.Text = "User Name"
        '
        'UserNameLabelLabel
        '
        Me.UserNameLabelLabel.Location = New System.Drawing.Point(80, 34)
        Me.UserNameLabelLabel.Name = "UserNameLabelLabel"
        Me.UserNameLabelLabel.Size = New System.Drawing.Size(71, 20)
        Me.UserNameLabelLabel.TabIndex = 3
        Me.UserNameLabelLabel.Text = "User Name"
        '
        'DiveComputerMakesComboBox
        '
        Me.DiveComputerMakesComboBox.Location = New System.Drawing.Point(3, 60)
        Me.DiveComputerMakesComboBox.Name = "DiveComputerMakesComboBox"
        Me.DiveComputerMakesComboBox.Size = New System.Drawing.Size(130, 21)
        Me.DiveComputerMakesComboBox.TabIndex = 4
        '
        'DiveComputerModelComboBox
        '
        Me.DiveComputerModelComboBox.Location = New System.Drawing.Point(139, 60)
        Me.DiveComputerModelComboBox.Name = "DiveComputerModelComboBox"
        Me.DiveComputerModelComboBox.Size = New System.Drawing.Size(130, 21)
        Me.DiveComputerModelComboBox.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(3, 87)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 20)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(29, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 20)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = ""
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(55, 87)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(20, 20)
        Me.Label72.TabIndex = 8
        Me.Label72.Text = ""
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(81, 87)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(20, 20)
        Me.Label73.TabIndex = 9
        Me.Label73.Text = ""
        '
        'ImportProfilePanel
        '
        Me.ImportProfilePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ImportProfilePanel.Location = New System.Drawing.Point(3, 717)
        Me.ImportProfilePanel.Name = "ImportProfilePanel"
        Me.ImportProfilePanel.Size = New System.Drawing.Size(585, 140)
        Me.ImportProfilePanel.TabIndex = 48
        '
        'OceanicPanel
        '
        Me.OceanicPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OceanicPanel.Location = New System.Drawing.Point(3, 863)
        Me.OceanicPanel.Name = "OceanicPanel"
        Me.OceanicPanel.Size = New System.Drawing.Size(40, 20)
        Me.OceanicPanel.TabIndex = 49
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(320, 273)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(125, 20)
        Me.Label54.TabIndex = 50
        Me.Label54.Text = "Surface Temp (C / F)"
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(3, 299)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(145, 20)
        Me.Label77.TabIndex = 51
        Me.Label77.Text = "FO2 (%)"
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(320, 299)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(125, 20)
        Me.Label79.TabIndex = 52
        Me.Label79.Text = "Bottom Temp (C / F)"
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(3, 325)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(145, 20)
        Me.Label83.TabIndex = 53
        Me.Label83.Text = "Start Pressure (bar / psi)"
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(3, 351)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(145, 20)
        Me.Label90.TabIndex = 54
        Me.Label90.Text = "End Pressure (bar / psi)"
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(133, 889)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(20, 20)
        Me.Label92.TabIndex = 55
        Me.Label92.Text = ""
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(159, 889)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(20, 20)
        Me.Label93.TabIndex = 56
        Me.Label93.Text = ""
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(185, 889)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(20, 20)
        Me.Label94.TabIndex = 57
        Me.Label94.Text = ""
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(211, 889)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(20, 20)
        Me.Label95.TabIndex = 58
        Me.Label95.Text = ""
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(237, 889)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(20, 20)
        Me.Label97.TabIndex = 59
        Me.Label97.Text = ""
        '
        'Label98
        '
        Me.Label98.Location = New System.Drawing.Point(263, 889)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(20, 20)
        Me.Label98.TabIndex = 60
        Me.Label98.Text = ""
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(289, 889)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(20, 20)
        Me.Label99.TabIndex = 61
        Me.Label99.Text = ""
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(315, 889)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(20, 20)
        Me.Label100.TabIndex = 62
        Me.Label100.Text = ""
        '
        'Label101
        '
        Me.Label101.Location = New System.Drawing.Point(341, 889)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(20, 20)
        Me.Label101.TabIndex = 63
        Me.Label101.Text = ""
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(367, 889)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(20, 20)
        Me.Label103.TabIndex = 64
        Me.Label103.Text = ""
        '
        'DownloaddPanel
        '
        Me.DownloaddPanel.Controls.Add(Me.FileTransferProgressBar)
        Me.DownloaddPanel.Controls.Add(Me.ExportToPDAButton03)
        Me.DownloaddPanel.Controls.Add(Me.NewPDALogButton)
        Me.DownloaddPanel.Controls.Add(Me.TempFileButton)
        Me.DownloaddPanel.Controls.Add(Me.Panel2)
        Me.DownloaddPanel.Controls.Add(Me.Panel10)
        Me.DownloaddPanel.Controls.Add(Me.Panel14)
        Me.DownloaddPanel.Controls.Add(Me.PDADatabaseLocationPanel)
        Me.DownloaddPanel.AutoScroll = True
        Me.DownloaddPanel.Location = New System.Drawing.Point(170, 90)
        Me.DownloaddPanel.Name = "DownloaddPanel"
        Me.DownloaddPanel.Size = New System.Drawing.Size(600, 450)
        Me.DownloaddPanel.TabIndex = 20
        '
        'FileTransferProgressBar
        '
        Me.FileTransferProgressBar.Location = New System.Drawing.Point(3, 3)
        Me.FileTransferProgressBar.Name = "FileTransferProgressBar"
        Me.FileTransferProgressBar.Size = New System.Drawing.Size(200, 18)
        Me.FileTransferProgressBar.TabIndex = 0
        '
        'ExportToPDAButton03
        '
        Me.ExportToPDAButton03.Location = New System.Drawing.Point(3, 27)
        Me.ExportToPDAButton03.Name = "ExportToPDAButton03"
        Me.ExportToPDAButton03.Size = New System.Drawing.Size(125, 25)
        Me.ExportToPDAButton03.TabIndex = 1
        Me.ExportToPDAButton03.Text = "Export To PDA 3"
        Me.ExportToPDAButton03.UseVisualStyleBackColor = True
        '
        'NewPDALogButton
        '
        Me.NewPDALogButton.Location = New System.Drawing.Point(3, 58)
        Me.NewPDALogButton.Name = "NewPDALogButton"
        Me.NewPDALogButton.Size = New System.Drawing.Size(97, 25)
        Me.NewPDALogButton.TabIndex = 2
        Me.NewPDALogButton.Text = "New PDA Log"
        Me.NewPDALogButton.UseVisualStyleBackColor = True
        '
        'TempFileButton
        '
        Me.TempFileButton.Location = New System.Drawing.Point(106, 58)
        Me.TempFileButton.Name = "TempFileButton"
        Me.TempFileButton.Size = New System.Drawing.Size(83, 25)
        Me.TempFileButton.TabIndex = 3
        Me.TempFileButton.Text = "Temp File"
        Me.TempFileButton.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ImportFromPDAButton01)
        Me.Panel2.Controls.Add(Me.ImportFromPDAButton02)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(3, 89)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(293, 57)
        Me.Panel2.TabIndex = 4
        '
        'ImportFromPDAButton01
        '
        Me.ImportFromPDAButton01.Location = New System.Drawing.Point(3, 3)
        Me.ImportFromPDAButton01.Name = "ImportFromPDAButton01"
        Me.ImportFromPDAButton01.Size = New System.Drawing.Size(139, 25)
        Me.ImportFromPDAButton01.TabIndex = 0
        Me.ImportFromPDAButton01.Text = "Import From PDA 1"
        Me.ImportFromPDAButton01.UseVisualStyleBackColor = True
        '
        'ImportFromPDAButton02
        '
        Me.ImportFromPDAButton02.Location = New System.Drawing.Point(148, 3)
        Me.ImportFromPDAButton02.Name = "ImportFromPDAButton02"
        Me.ImportFromPDAButton02.Size = New System.Drawing.Size(139, 25)
        Me.ImportFromPDAButton02.TabIndex = 1
        Me.ImportFromPDAButton02.Text = "Import From PDA 2"
        Me.ImportFromPDAButton02.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(3, 34)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(20, 20)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = ""
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.ExportToPDAButton01)
        Me.Panel10.Controls.Add(Me.ExportToPDAButton02)
        Me.Panel10.Controls.Add(Me.Label25)
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Location = New System.Drawing.Point(302, 89)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(265, 57)
        Me.Panel10.TabIndex = 5
        '
        'ExportToPDAButton01
        '
        Me.ExportToPDAButton01.Location = New System.Drawing.Point(3, 3)
        Me.ExportToPDAButton01.Name = "ExportToPDAButton01"
        Me.ExportToPDAButton01.Size = New System.Drawing.Size(125, 25)
        Me.ExportToPDAButton01.TabIndex = 0
        Me.ExportToPDAButton01.Text = "Export To PDA 1"
        Me.ExportToPDAButton01.UseVisualStyleBackColor = True
        '
        'ExportToPDAButton02
        '
        Me.ExportToPDAButton02.Location = New System.Drawing.Point(134, 3)
        Me.ExportToPDAButton02.Name = "ExportToPDAButton02"
        Me.ExportToPDAButton02.Size = New System.Drawing.Size(125, 25)
        Me.ExportToPDAButton02.TabIndex = 1
        Me.ExportToPDAButton02.Text = "Export To PDA 2"
        Me.ExportToPDAButton02.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(3, 34)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(20, 20)
        Me.Label25.TabIndex = 2
        Me.Label25.Text = ""
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.PDALogListLabel)
        Me.Panel14.Controls.Add(Me.PDASyncListBox)
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Location = New System.Drawing.Point(3, 152)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(159, 192)
        Me.Panel14.TabIndex = 6
        '
        'PDALogListLabel
        '
        Me.PDALogListLabel.Location = New System.Drawing.Point(3, 3)
        Me.PDALogListLabel.Name = "PDALogListLabel"
        Me.PDALogListLabel.Size = New System.Drawing.Size(92, 20)
        Me.PDALogListLabel.TabIndex = 0
        Me.PDALogListLabel.Text = "PDA Log List"
        '
        'PDASyncListBox
        '
        Me.PDASyncListBox.Location = New System.Drawing.Point(3, 29)
        Me.PDASyncListBox.Name = "PDASyncListBox"
        Me.PDASyncListBox.Size = New System.Drawing.Size(150, 160)
        Me.PDASyncListBox.TabIndex = 1
        Me.PDASyncListBox.FormattingEnabled = True
        '
        'PDADatabaseLocationPanel
        '
        Me.PDADatabaseLocationPanel.Controls.Add(Me.PDADatabaseLocationButton)
        Me.PDADatabaseLocationPanel.Controls.Add(Me.PDA_To_Temp_Button)
        Me.PDADatabaseLocationPanel.Controls.Add(Me.Temp_To_PDA_Button)
        Me.PDADatabaseLocationPanel.Controls.Add(Me.Label24)
        Me.PDADatabaseLocationPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PDADatabaseLocationPanel.Location = New System.Drawing.Point(3, 350)
        Me.PDADatabaseLocationPanel.Name = "PDADatabaseLocationPanel"
        Me.PDADatabaseLocationPanel.Size = New System.Drawing.Size(382, 57)
        Me.PDADatabaseLocationPanel.TabIndex = 7
        '
        'PDADatabaseLocationButton
        '
        Me.PDADatabaseLocationButton.Location = New System.Drawing.Point(3, 3)
        Me.PDADatabaseLocationButton.Name = "PDADatabaseLocationButton"
        Me.PDADatabaseLocationButton.Size = New System.Drawing.Size(167, 25)
        Me.PDADatabaseLocationButton.TabIndex = 0
        Me.PDADatabaseLocationButton.Text = "PDA Database Location"
        Me.PDADatabaseLocationButton.UseVisualStyleBackColor = True
        '
        'PDA_To_Temp_Button
        '
        Me.PDA_To_Temp_Button.Location = New System.Drawing.Point(176, 3)
        Me.PDA_To_Temp_Button.Name = "PDA_To_Temp_Button"
        Me.PDA_To_Temp_Button.Size = New System.Drawing.Size(97, 25)
        Me.PDA_To_Temp_Button.TabIndex = 1
        Me.PDA_To_Temp_Button.Text = "PDA To Temp"
        Me.PDA_To_Temp_Button.UseVisualStyleBackColor = True
        '
        'Temp_To_PDA_Button
        '
        Me.Temp_To_PDA_Button.Location = New System.Drawing.Point(279, 3)
        Me.Temp_To_PDA_Button.Name = "Temp_To_PDA_Button"
        Me.Temp_To_PDA_Button.Size = New System.Drawing.Size(97, 25)
        Me.Temp_To_PDA_Button.TabIndex = 2
        Me.Temp_To_PDA_Button.Text = "Temp To PDA"
        Me.Temp_To_PDA_Button.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(3, 34)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(20, 20)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = ""
        '
        'PhotosPanel
        '
        Me.PhotosPanel.Controls.Add(Me.DiveKitPhotoLinksLabel)
        Me.PhotosPanel.Controls.Add(Me.PhotoNameTextBox)
        Me.PhotosPanel.Controls.Add(Me.PhotoNotesTextBox)
        Me.PhotosPanel.Controls.Add(Me.PhotoNumberTextBox)
        Me.PhotosPanel.Controls.Add(Me.AddPhotoLinkButton)
        Me.PhotosPanel.Controls.Add(Me.RemovePhotoLinkButton)
        Me.PhotosPanel.Controls.Add(Me.PhotosPictureBox)
        Me.PhotosPanel.Controls.Add(Me.PhotoListPanel)
        Me.PhotosPanel.Controls.Add(Me.Label82)
        Me.PhotosPanel.Controls.Add(Me.Label106)
        Me.PhotosPanel.Controls.Add(Me.Label107)
        Me.PhotosPanel.AutoScroll = True
        Me.PhotosPanel.Location = New System.Drawing.Point(170, 90)
        Me.PhotosPanel.Name = "PhotosPanel"
        Me.PhotosPanel.Size = New System.Drawing.Size(600, 450)
        Me.PhotosPanel.TabIndex = 21
        '
        'DiveKitPhotoLinksLabel
        '
        Me.DiveKitPhotoLinksLabel.Location = New System.Drawing.Point(3, 3)
        Me.DiveKitPhotoLinksLabel.Name = "DiveKitPhotoLinksLabel"
        Me.DiveKitPhotoLinksLabel.Size = New System.Drawing.Size(148, 20)
        Me.DiveKitPhotoLinksLabel.TabIndex = 0
        Me.DiveKitPhotoLinksLabel.Text = "Dive Kit Photo Links"
        '
        'PhotoNameTextBox
        '
        Me.PhotoNameTextBox.Location = New System.Drawing.Point(3, 29)
        Me.PhotoNameTextBox.Name = "PhotoNameTextBox"
        Me.PhotoNameTextBox.Size = New System.Drawing.Size(130, 20)
        Me.PhotoNameTextBox.TabIndex = 1
        '
        'PhotoNotesTextBox
        '
        Me.PhotoNotesTextBox.Location = New System.Drawing.Point(139, 29)
        Me.PhotoNotesTextBox.Name = "PhotoNotesTextBox"
        Me.PhotoNotesTextBox.Size = New System.Drawing.Size(260, 60)
        Me.PhotoNotesTextBox.TabIndex = 2
        Me.PhotoNotesTextBox.Multiline = True
        Me.PhotoNotesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'PhotoNumberTextBox
        '
        Me.PhotoNumberTextBox.Location = New System.Drawing.Point(405, 29)
        Me.PhotoNumberTextBox.Name = "PhotoNumberTextBox"
        Me.PhotoNumberTextBox.Size = New System.Drawing.Size(130, 20)
        Me.PhotoNumberTextBox.TabIndex = 3
        '
        'AddPhotoLinkButton
        '
        Me.AddPhotoLinkButton.Location = New System.Drawing.Point(3, 95)
        Me.AddPhotoLinkButton.Name = "AddPhotoLinkButton"
        Me.AddPhotoLinkButton.Size = New System.Drawing.Size(118, 25)
        Me.AddPhotoLinkButton.TabIndex = 4
        Me.AddPhotoLinkButton.Text = "Add Photo Link"
        Me.AddPhotoLinkButton.UseVisualStyleBackColor = True
        '
        'RemovePhotoLinkButton
        '
        Me.RemovePhotoLinkButton.Location = New System.Drawing.Point(127, 95)
        Me.RemovePhotoLinkButton.Name = "RemovePhotoLinkButton"
        Me.RemovePhotoLinkButton.Size = New System.Drawing.Size(139, 25)
        Me.RemovePhotoLinkButton.TabIndex = 5
        Me.RemovePhotoLinkButton.Text = "Remove Photo Link"
        Me.RemovePhotoLinkButton.UseVisualStyleBackColor = True
        '
        'PhotosPictureBox
        '
        Me.PhotosPictureBox.Location = New System.Drawing.Point(3, 126)
        Me.PhotosPictureBox.Name = "PhotosPictureBox"
        Me.PhotosPictureBox.Size = New System.Drawing.Size(300, 220)
        Me.PhotosPictureBox.TabIndex = 6
        Me.PhotosPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PhotosPictureBox.TabStop = False
        '
        'PhotoListPanel
        '
        Me.PhotoListPanel.Controls.Add(Me.PhotosListBox)
        Me.PhotoListPanel.Controls.Add(Me.Label76)
        Me.PhotoListPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhotoListPanel.Location = New System.Drawing.Point(309, 126)
        Me.PhotoListPanel.Name = "PhotoListPanel"
        Me.PhotoListPanel.Size = New System.Drawing.Size(159, 192)
        Me.PhotoListPanel.TabIndex = 7
        '
        'PhotosListBox
        '
        Me.PhotosListBox.Location = New System.Drawing.Point(3, 3)
        Me.PhotosListBox.Name = "PhotosListBox"
        Me.PhotosListBox.Size = New System.Drawing.Size(150, 160)
        Me.PhotosListBox.TabIndex = 0
        Me.PhotosListBox.FormattingEnabled = True
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(3, 169)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(20, 20)
        Me.Label76.TabIndex = 1
        Me.Label76.Text = ""
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(3, 352)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(20, 20)
        Me.Label82.TabIndex = 8
        Me.Label82.Text = ""
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(29, 352)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(20, 20)
        Me.Label106.TabIndex = 9
        Me.Label106.Text = ""
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(55, 352)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(20, 20)
        Me.Label107.TabIndex = 10
        Me.Label107.Text = ""
        '
        'SitePanel
        '
        Me.SitePanel.Controls.Add(Me.AirTempLabel)
        Me.SitePanel.Controls.Add(Me.AirTempTextBox)
        Me.SitePanel.Controls.Add(Me.BottomTempLabel)
        Me.SitePanel.Controls.Add(Me.BottomTempTextBox)
        Me.SitePanel.Controls.Add(Me.BuddyNameLabel)
        Me.SitePanel.Controls.Add(Me.BuddyTextBox)
        Me.SitePanel.Controls.Add(Me.CertificationLabel)
        Me.SitePanel.Controls.Add(Me.BuddyCertificationNumberTextBox)
        Me.SitePanel.Controls.Add(Me.DiveDateLabel)
        Me.SitePanel.Controls.Add(Me.DiveDateTimePicker)
        Me.SitePanel.Controls.Add(Me.DiveNumberLabel)
        Me.SitePanel.Controls.Add(Me.DiveNumberTextBox)
        Me.SitePanel.Controls.Add(Me.SurfaceTempLabel)
        Me.SitePanel.Controls.Add(Me.SurfaceTempTextBox)
        Me.SitePanel.Controls.Add(Me.DiveTypeCheckBox1)
        Me.SitePanel.Controls.Add(Me.DiveTypeCheckBox2)
        Me.SitePanel.Controls.Add(Me.DiveTypeCheckBox3)
        Me.SitePanel.Controls.Add(Me.DiveTypeCheckBox4)
        Me.SitePanel.Controls.Add(Me.DiveTypeCheckBox5)
        Me.SitePanel.Controls.Add(Me.DiveTypeCheckBox6)
        Me.SitePanel.Controls.Add(Me.DiveTypeCheckBox7)
        Me.SitePanel.Controls.Add(Me.DiveTypeCheckBox8)
        Me.SitePanel.Controls.Add(Me.SataliteViewCheckBox)
        Me.SitePanel.Controls.Add(Me.VisibilityRadioButton1)
        Me.SitePanel.Controls.Add(Me.VisibilityRadioButton2)
        Me.SitePanel.Controls.Add(Me.VisibilityRadioButton3)
        Me.SitePanel.Controls.Add(Me.VisibilityRadioButton4)
        Me.SitePanel.Controls.Add(Me.VisibilityRadioButton5)
        Me.SitePanel.Controls.Add(Me.VisibilityRadioButton6)
        Me.SitePanel.Controls.Add(Me.HightTypeLabel)
        Me.SitePanel.Controls.Add(Me.TempTypeLabel1)
        Me.SitePanel.Controls.Add(Me.TempTypeLabel2)
        Me.SitePanel.Controls.Add(Me.TempTypeLabel3)
        Me.SitePanel.Controls.Add(Me.AltitudeTextBox)
        Me.SitePanel.Controls.Add(Me.DiveCommentsTextBox)
        Me.SitePanel.Controls.Add(Me.DiveSiteDiscriptionTextBox)
        Me.SitePanel.Controls.Add(Me.DiveSiteNameTextBox)
        Me.SitePanel.Controls.Add(Me.EasternTextBox)
        Me.SitePanel.Controls.Add(Me.NorthernTextBox)
        Me.SitePanel.Controls.Add(Me.ChooseBuddyButton)
        Me.SitePanel.Controls.Add(Me.ChooseSiteButton)
        Me.SitePanel.Controls.Add(Me.CopyPSiteDiscriptionButton)
        Me.SitePanel.Controls.Add(Me.CopyPSiteNotesButton)
        Me.SitePanel.Controls.Add(Me.WebLocationButton)
        Me.SitePanel.Controls.Add(Me.Panel12)
        Me.SitePanel.Controls.Add(Me.Label5)
        Me.SitePanel.Controls.Add(Me.Label6)
        Me.SitePanel.Controls.Add(Me.Label7)
        Me.SitePanel.Controls.Add(Me.Label13)
        Me.SitePanel.Controls.Add(Me.Label14)
        Me.SitePanel.Controls.Add(Me.Label34)
        Me.SitePanel.AutoScroll = True
        Me.SitePanel.Location = New System.Drawing.Point(170, 90)
        Me.SitePanel.Name = "SitePanel"
        Me.SitePanel.Size = New System.Drawing.Size(600, 450)
        Me.SitePanel.TabIndex = 22
        '
        'AirTempLabel
        '
        Me.AirTempLabel.Location = New System.Drawing.Point(3, 3)
        Me.AirTempLabel.Name = "AirTempLabel"
        Me.AirTempLabel.Size = New System.Drawing.Size(64, 20)
        Me.AirTempLabel.TabIndex = 0
        Me.AirTempLabel.Text = "Air Temp"
        '
        'AirTempTextBox
        '
        Me.AirTempTextBox.Location = New System.Drawing.Point(73, 3)
        Me.AirTempTextBox.Name = "AirTempTextBox"
        Me.AirTempTextBox.Size = New System.Drawing.Size(130, 20)
        Me.AirTempTextBox.TabIndex = 1
        '
        'BottomTempLabel
        '
        Me.BottomTempLabel.Location = New System.Drawing.Point(209, 3)
        Me.BottomTempLabel.Name = "BottomTempLabel"
        Me.BottomTempLabel.Size = New System.Drawing.Size(85, 20)
        Me.BottomTempLabel.TabIndex = 2
        Me.BottomTempLabel.Text = "Bottom Temp"
        '
        'BottomTempTextBox
        '
        Me.BottomTempTextBox.Location = New System.Drawing.Point(300, 3)
        Me.BottomTempTextBox.Name = "BottomTempTextBox"
        Me.BottomTempTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BottomTempTextBox.TabIndex = 3
        '
        'BuddyNameLabel
        '
        Me.BuddyNameLabel.Location = New System.Drawing.Point(3, 29)
        Me.BuddyNameLabel.Name = "BuddyNameLabel"
        Me.BuddyNameLabel.Size = New System.Drawing.Size(78, 20)
        Me.BuddyNameLabel.TabIndex = 4
        Me.BuddyNameLabel.Text = "Buddy Name"
        '
        'BuddyTextBox
        '
        Me.BuddyTextBox.Location = New System.Drawing.Point(87, 29)
        Me.BuddyTextBox.Name = "BuddyTextBox"
        Me.BuddyTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BuddyTextBox.TabIndex = 5
        '
        'CertificationLabel
        '
        Me.CertificationLabel.Location = New System.Drawing.Point(223, 29)
        Me.CertificationLabel.Name = "CertificationLabel"
        Me.CertificationLabel.Size = New System.Drawing.Size(99, 20)
        Me.CertificationLabel.TabIndex = 6
        Me.CertificationLabel.Text = "Certification"
        '
        'BuddyCertificationNumberTextBox
        '
        Me.BuddyCertificationNumberTextBox.Location = New System.Drawing.Point(328, 29)
        Me.BuddyCertificationNumberTextBox.Name = "BuddyCertificationNumberTextBox"
        Me.BuddyCertificationNumberTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BuddyCertificationNumberTextBox.TabIndex = 7
        '
        'DiveDateLabel
        '
        Me.DiveDateLabel.Location = New System.Drawing.Point(3, 55)
        Me.DiveDateLabel.Name = "DiveDateLabel"
        Me.DiveDateLabel.Size = New System.Drawing.Size(71, 20)
        Me.DiveDateLabel.TabIndex = 8
        Me.DiveDateLabel.Text = "Dive Date"
        '
        'DiveDateTimePicker
        '
        Me.DiveDateTimePicker.Location = New System.Drawing.Point(80, 55)
        Me.DiveDateTimePicker.Name = "DiveDateTimePicker"
        Me.DiveDateTimePicker.Size = New System.Drawing.Size(150, 20)
        Me.DiveDateTimePicker.TabIndex = 9
        Me.DiveDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'DiveNumberLabel
        '
        Me.DiveNumberLabel.Location = New System.Drawing.Point(236, 55)
        Me.DiveNumberLabel.Name = "DiveNumberLabel"
        Me.DiveNumberLabel.Size = New System.Drawing.Size(85, 20)
        Me.DiveNumberLabel.TabIndex = 10
        Me.DiveNumberLabel.Text = "Dive Number"
        '
        'DiveNumberTextBox
        '
        Me.DiveNumberTextBox.Location = New System.Drawing.Point(327, 55)
        Me.DiveNumberTextBox.Name = "DiveNumberTextBox"
        Me.DiveNumberTextBox.Size = New System.Drawing.Size(130, 20)
        Me.DiveNumberTextBox.TabIndex = 11
        '
        'SurfaceTempLabel
        '
        Me.SurfaceTempLabel.Location = New System.Drawing.Point(3, 81)
        Me.SurfaceTempLabel.Name = "SurfaceTempLabel"
        Me.SurfaceTempLabel.Size = New System.Drawing.Size(92, 20)
        Me.SurfaceTempLabel.TabIndex = 12
        Me.SurfaceTempLabel.Text = "Surface Temp"
        '
        'SurfaceTempTextBox
        '
        Me.SurfaceTempTextBox.Location = New System.Drawing.Point(101, 81)
        Me.SurfaceTempTextBox.Name = "SurfaceTempTextBox"
        Me.SurfaceTempTextBox.Size = New System.Drawing.Size(130, 20)
        Me.SurfaceTempTextBox.TabIndex = 13
        '
        'DiveTypeCheckBox1
        '
        Me.DiveTypeCheckBox1.Location = New System.Drawing.Point(3, 107)
        Me.DiveTypeCheckBox1.Name = "DiveTypeCheckBox1"
        Me.DiveTypeCheckBox1.Size = New System.Drawing.Size(103, 22)
        Me.DiveTypeCheckBox1.TabIndex = 14
        Me.DiveTypeCheckBox1.Text = "Dive Type 1"
        Me.DiveTypeCheckBox1.UseVisualStyleBackColor = True
        '
        'DiveTypeCheckBox2
        '
        Me.DiveTypeCheckBox2.Location = New System.Drawing.Point(112, 107)
        Me.DiveTypeCheckBox2.Name = "DiveTypeCheckBox2"
        Me.DiveTypeCheckBox2.Size = New System.Drawing.Size(103, 22)
        Me.DiveTypeCheckBox2.TabIndex = 15
        Me.DiveTypeCheckBox2.Text = "Dive Type 2"
        Me.DiveTypeCheckBox2.UseVisualStyleBackColor = True
        '
        'DiveTypeCheckBox3
        '
        Me.DiveTypeCheckBox3.Location = New System.Drawing.Point(221, 107)
        Me.DiveTypeCheckBox3.Name = "DiveTypeCheckBox3"
        Me.DiveTypeCheckBox3.Size = New System.Drawing.Size(103, 22)
        Me.DiveTypeCheckBox3.TabIndex = 16
        Me.DiveTypeCheckBox3.Text = "Dive Type 3"
        Me.DiveTypeCheckBox3.UseVisualStyleBackColor = True
        '
        'DiveTypeCheckBox4
        '
        Me.DiveTypeCheckBox4.Location = New System.Drawing.Point(330, 107)
        Me.DiveTypeCheckBox4.Name = "DiveTypeCheckBox4"
        Me.DiveTypeCheckBox4.Size = New System.Drawing.Size(103, 22)
        Me.DiveTypeCheckBox4.TabIndex = 17
        Me.DiveTypeCheckBox4.Text = "Dive Type 4"
        Me.DiveTypeCheckBox4.UseVisualStyleBackColor = True
        '
        'DiveTypeCheckBox5
        '
        Me.DiveTypeCheckBox5.Location = New System.Drawing.Point(439, 107)
        Me.DiveTypeCheckBox5.Name = "DiveTypeCheckBox5"
        Me.DiveTypeCheckBox5.Size = New System.Drawing.Size(103, 22)
        Me.DiveTypeCheckBox5.TabIndex = 18
        Me.DiveTypeCheckBox5.Text = "Dive Type 5"
        Me.DiveTypeCheckBox5.UseVisualStyleBackColor = True
        '
        'DiveTypeCheckBox6
        '
        Me.DiveTypeCheckBox6.Location = New System.Drawing.Point(3, 135)
        Me.DiveTypeCheckBox6.Name = "DiveTypeCheckBox6"
        Me.DiveTypeCheckBox6.Size = New System.Drawing.Size(103, 22)
        Me.DiveTypeCheckBox6.TabIndex = 19
        Me.DiveTypeCheckBox6.Text = "Dive Type 6"
        Me.DiveTypeCheckBox6.UseVisualStyleBackColor = True
        '
        'DiveTypeCheckBox7
        '
        Me.DiveTypeCheckBox7.Location = New System.Drawing.Point(112, 135)
        Me.DiveTypeCheckBox7.Name = "DiveTypeCheckBox7"
        Me.DiveTypeCheckBox7.Size = New System.Drawing.Size(103, 22)
        Me.DiveTypeCheckBox7.TabIndex = 20
        Me.DiveTypeCheckBox7.Text = "Dive Type 7"
        Me.DiveTypeCheckBox7.UseVisualStyleBackColor = True
        '
        'DiveTypeCheckBox8
        '
        Me.DiveTypeCheckBox8.Location = New System.Drawing.Point(221, 135)
        Me.DiveTypeCheckBox8.Name = "DiveTypeCheckBox8"
        Me.DiveTypeCheckBox8.Size = New System.Drawing.Size(103, 22)
        Me.DiveTypeCheckBox8.TabIndex = 21
        Me.DiveTypeCheckBox8.Text = "Dive Type 8"
        Me.DiveTypeCheckBox8.UseVisualStyleBackColor = True
        '
        'SataliteViewCheckBox
        '
        Me.SataliteViewCheckBox.Location = New System.Drawing.Point(3, 163)
        Me.SataliteViewCheckBox.Name = "SataliteViewCheckBox"
        Me.SataliteViewCheckBox.Size = New System.Drawing.Size(117, 22)
        Me.SataliteViewCheckBox.TabIndex = 22
        Me.SataliteViewCheckBox.Text = "Satalite View"
        Me.SataliteViewCheckBox.UseVisualStyleBackColor = True
        '
        'VisibilityRadioButton1
        '
        Me.VisibilityRadioButton1.Location = New System.Drawing.Point(3, 191)
        Me.VisibilityRadioButton1.Name = "VisibilityRadioButton1"
        Me.VisibilityRadioButton1.Size = New System.Drawing.Size(61, 22)
        Me.VisibilityRadioButton1.TabIndex = 23
        Me.VisibilityRadioButton1.Text = "< 1 m"
        Me.VisibilityRadioButton1.UseVisualStyleBackColor = True
        '
        'VisibilityRadioButton2
        '
        Me.VisibilityRadioButton2.Location = New System.Drawing.Point(70, 191)
        Me.VisibilityRadioButton2.Name = "VisibilityRadioButton2"
        Me.VisibilityRadioButton2.Size = New System.Drawing.Size(82, 22)
        Me.VisibilityRadioButton2.TabIndex = 24
        Me.VisibilityRadioButton2.Text = "1 to 5 m"
        Me.VisibilityRadioButton2.UseVisualStyleBackColor = True
        '
        'VisibilityRadioButton3
        '
        Me.VisibilityRadioButton3.Location = New System.Drawing.Point(158, 191)
        Me.VisibilityRadioButton3.Name = "VisibilityRadioButton3"
        Me.VisibilityRadioButton3.Size = New System.Drawing.Size(89, 22)
        Me.VisibilityRadioButton3.TabIndex = 25
        Me.VisibilityRadioButton3.Text = "5 to 10 m"
        Me.VisibilityRadioButton3.UseVisualStyleBackColor = True
        '
        'VisibilityRadioButton4
        '
        Me.VisibilityRadioButton4.Location = New System.Drawing.Point(253, 191)
        Me.VisibilityRadioButton4.Name = "VisibilityRadioButton4"
        Me.VisibilityRadioButton4.Size = New System.Drawing.Size(96, 22)
        Me.VisibilityRadioButton4.TabIndex = 26
        Me.VisibilityRadioButton4.Text = "10 to 15 m"
        Me.VisibilityRadioButton4.UseVisualStyleBackColor = True
        '
        'VisibilityRadioButton5
        '
        Me.VisibilityRadioButton5.Location = New System.Drawing.Point(355, 191)
        Me.VisibilityRadioButton5.Name = "VisibilityRadioButton5"
        Me.VisibilityRadioButton5.Size = New System.Drawing.Size(96, 22)
        Me.VisibilityRadioButton5.TabIndex = 27
        Me.VisibilityRadioButton5.Text = "15 to 20 m"
        Me.VisibilityRadioButton5.UseVisualStyleBackColor = True
        '
        'VisibilityRadioButton6
        '
        Me.VisibilityRadioButton6.Location = New System.Drawing.Point(457, 191)
        Me.VisibilityRadioButton6.Name = "VisibilityRadioButton6"
        Me.VisibilityRadioButton6.Size = New System.Drawing.Size(68, 22)
        Me.VisibilityRadioButton6.TabIndex = 28
        Me.VisibilityRadioButton6.Text = "> 20 m"
        Me.VisibilityRadioButton6.UseVisualStyleBackColor = True
        '
        'HightTypeLabel
        '
        Me.HightTypeLabel.Location = New System.Drawing.Point(3, 219)
        Me.HightTypeLabel.Name = "HightTypeLabel"
        Me.HightTypeLabel.Size = New System.Drawing.Size(30, 20)
        Me.HightTypeLabel.TabIndex = 29
        Me.HightTypeLabel.Text = "m"
        '
        'TempTypeLabel1
        '
        Me.TempTypeLabel1.Location = New System.Drawing.Point(3, 245)
        Me.TempTypeLabel1.Name = "TempTypeLabel1"
        Me.TempTypeLabel1.Size = New System.Drawing.Size(30, 20)
        Me.TempTypeLabel1.TabIndex = 30
        Me.TempTypeLabel1.Text = "C"
        '
        'TempTypeLabel2
        '
        Me.TempTypeLabel2.Location = New System.Drawing.Point(39, 245)
        Me.TempTypeLabel2.Name = "TempTypeLabel2"
        Me.TempTypeLabel2.Size = New System.Drawing.Size(30, 20)
        Me.TempTypeLabel2.TabIndex = 31
        Me.TempTypeLabel2.Text = "C"
        '
        'TempTypeLabel3
        '
        Me.TempTypeLabel3.Location = New System.Drawing.Point(75, 245)
        Me.TempTypeLabel3.Name = "TempTypeLabel3"
        Me.TempTypeLabel3.Size = New System.Drawing.Size(30, 20)
        Me.TempTypeLabel3.TabIndex = 32
        Me.TempTypeLabel3.Text = "C"
        '
        'AltitudeTextBox
        '
        Me.AltitudeTextBox.Location = New System.Drawing.Point(3, 271)
        Me.AltitudeTextBox.Name = "AltitudeTextBox"
        Me.AltitudeTextBox.Size = New System.Drawing.Size(130, 20)
        Me.AltitudeTextBox.TabIndex = 33
        '
        'DiveCommentsTextBox
        '
        Me.DiveCommentsTextBox.Location = New System.Drawing.Point(139, 271)
        Me.DiveCommentsTextBox.Name = "DiveCommentsTextBox"
        Me.DiveCommentsTextBox.Size = New System.Drawing.Size(260, 60)
        Me.DiveCommentsTextBox.TabIndex = 34
        Me.DiveCommentsTextBox.Multiline = True
        Me.DiveCommentsTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'DiveSiteDiscriptionTextBox
        '
        Me.DiveSiteDiscriptionTextBox.Location = New System.Drawing.Point(3, 337)
        Me.DiveSiteDiscriptionTextBox.Name = "DiveSiteDiscriptionTextBox"
        Me.DiveSiteDiscriptionTextBox.Size = New System.Drawing.Size(260, 60)
        Me.DiveSiteDiscriptionTextBox.TabIndex = 35
        Me.DiveSiteDiscriptionTextBox.Multiline = True
        Me.DiveSiteDiscriptionTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'DiveSiteNameTextBox
        '
        Me.DiveSiteNameTextBox.Location = New System.Drawing.Point(269, 337)
        Me.DiveSiteNameTextBox.Name = "DiveSiteNameTextBox"
        Me.DiveSiteNameTextBox.Size = New System.Drawing.Size(130, 20)
        Me.DiveSiteNameTextBox.TabIndex = 36
        '
        'EasternTextBox
        '
        Me.EasternTextBox.Location = New System.Drawing.Point(405, 337)
        Me.EasternTextBox.Name = "EasternTextBox"
        Me.EasternTextBox.Size = New System.Drawing.Size(130, 20)
        Me.EasternTextBox.TabIndex = 37
        '
        'NorthernTextBox
        '
        Me.NorthernTextBox.Location = New System.Drawing.Point(3, 403)
        Me.NorthernTextBox.Name = "NorthernTextBox"
        Me.NorthernTextBox.Size = New System.Drawing.Size(130, 20)
        Me.NorthernTextBox.TabIndex = 38
        '
        'ChooseBuddyButton
        '
        Me.ChooseBuddyButton.Location = New System.Drawing.Point(3, 429)
        Me.ChooseBuddyButton.Name = "ChooseBuddyButton"
        Me.ChooseBuddyButton.Size = New System.Drawing.Size(104, 25)
        Me.ChooseBuddyButton.TabIndex = 39
        Me.ChooseBuddyButton.Text = "Choose Buddy"
        Me.ChooseBuddyButton.UseVisualStyleBackColor = True
        '
        'ChooseSiteButton
        '
        Me.ChooseSiteButton.Location = New System.Drawing.Point(113, 429)
        Me.ChooseSiteButton.Name = "ChooseSiteButton"
        Me.ChooseSiteButton.Size = New System.Drawing.Size(97, 25)
        Me.ChooseSiteButton.TabIndex = 40
        Me.ChooseSiteButton.Text = "Choose Site"
        Me.ChooseSiteButton.UseVisualStyleBackColor = True
        '
        'CopyPSiteDiscriptionButton
        '
        Me.CopyPSiteDiscriptionButton.Location = New System.Drawing.Point(216, 429)
        Me.CopyPSiteDiscriptionButton.Name = "CopyPSiteDiscriptionButton"
        Me.CopyPSiteDiscriptionButton.Size = New System.Drawing.Size(181, 25)
        Me.CopyPSiteDiscriptionButton.TabIndex = 41
        Me.CopyPSiteDiscriptionButton.Text = "Copy P Site Discription"
        Me.CopyPSiteDiscriptionButton.UseVisualStyleBackColor = True
        '
        'CopyPSiteNotesButton
        '
        Me.CopyPSiteNotesButton.Location = New System.Drawing.Point(403, 429)
        Me.CopyPSiteNotesButton.Name = "CopyPSiteNotesButton"
        Me.CopyPSiteNotesButton.Size = New System.Drawing.Size(139, 25)
        Me.CopyPSiteNotesButton.TabIndex = 42
        Me.CopyPSiteNotesButton.Text = "Copy P Site Notes"
        Me.CopyPSiteNotesButton.UseVisualStyleBackColor = True
        '
        'WebLocationButton
        '
        Me.WebLocationButton.Location = New System.Drawing.Point(3, 460)
        Me.WebLocationButton.Name = "WebLocationButton"
        Me.WebLocationButton.Size = New System.Drawing.Size(60, 25)
        Me.WebLocationButton.TabIndex = 43
        Me.WebLocationButton.Text = "Map"
        Me.WebLocationButton.UseVisualStyleBackColor = True
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.SiteOganizationComboBox)
        Me.Panel12.Controls.Add(Me.SiteQualificationComboBox)
        Me.Panel12.Controls.Add(Me.Label12)
        Me.Panel12.Controls.Add(Me.Label30)
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Location = New System.Drawing.Point(3, 491)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(275, 53)
        Me.Panel12.TabIndex = 44
        '
        'SiteOganizationComboBox
        '
        Me.SiteOganizationComboBox.Location = New System.Drawing.Point(3, 3)
        Me.SiteOganizationComboBox.Name = "SiteOganizationComboBox"
        Me.SiteOganizationComboBox.Size = New System.Drawing.Size(130, 21)
        Me.SiteOganizationComboBox.TabIndex = 0
        '
        'SiteQualificationComboBox
        '
        Me.SiteQualificationComboBox.Location = New System.Drawing.Point(139, 3)
        Me.SiteQualificationComboBox.Name = "SiteQualificationComboBox"
        Me.SiteQualificationComboBox.Size = New System.Drawing.Size(130, 21)
        Me.SiteQualificationComboBox.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(3, 30)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 20)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = ""
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(29, 30)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(20, 20)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(3, 550)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 20)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = ""
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(29, 550)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 20)
        Me.Label6.TabIndex = 46
        Me.Label6.Text = ""
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(55, 550)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 20)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = ""
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(81, 550)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 20)
        Me.Label13.TabIndex = 48
        Me.Label13.Text = ""
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(107, 550)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(20, 20)
        Me.Label14.TabIndex = 49
        Me.Label14.Text = ""
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(133, 550)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(20, 20)
        Me.Label34.TabIndex = 50
        Me.Label34.Text = ""
        '
        'SiteNumberAndDateLabel
        '
        Me.SiteNumberAndDateLabel.Location = New System.Drawing.Point(4, 108)
        Me.SiteNumberAndDateLabel.Name = "SiteNumberAndDateLabel"
        Me.SiteNumberAndDateLabel.Size = New System.Drawing.Size(160, 20)
        Me.SiteNumberAndDateLabel.TabIndex = 23
        Me.SiteNumberAndDateLabel.Text = "Site Number And Date"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(4, 132)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(160, 20)
        Me.Label43.TabIndex = 24
        Me.Label43.Text = ""
        '
        'DiveLogsListBox
        '
        Me.DiveLogsListBox.Location = New System.Drawing.Point(4, 156)
        Me.DiveLogsListBox.Name = "DiveLogsListBox"
        Me.DiveLogsListBox.Size = New System.Drawing.Size(160, 290)
        Me.DiveLogsListBox.TabIndex = 25
        Me.DiveLogsListBox.FormattingEnabled = True
        '
        'NewLogButton
        '
        Me.NewLogButton.Location = New System.Drawing.Point(4, 450)
        Me.NewLogButton.Name = "NewLogButton"
        Me.NewLogButton.Size = New System.Drawing.Size(160, 25)
        Me.NewLogButton.TabIndex = 26
        Me.NewLogButton.Text = "Add New Log"
        Me.NewLogButton.UseVisualStyleBackColor = True
        '
        'RemoveLogButton
        '
        Me.RemoveLogButton.Location = New System.Drawing.Point(4, 479)
        Me.RemoveLogButton.Name = "RemoveLogButton"
        Me.RemoveLogButton.Size = New System.Drawing.Size(160, 25)
        Me.RemoveLogButton.TabIndex = 27
        Me.RemoveLogButton.Text = "Remove Log"
        Me.RemoveLogButton.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(4, 508)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 20)
        Me.PictureBox1.TabIndex = 28
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabStop = False
        '
        'DiveKitNumberBindingNavigatorPositionItem
        '
        Me.DiveKitNumberBindingNavigatorPositionItem.Name = "DiveKitNumberBindingNavigatorPositionItem"
        Me.DiveKitNumberBindingNavigatorPositionItem.AccessibleName = "Position"
        Me.DiveKitNumberBindingNavigatorPositionItem.AutoSize = False
        Me.DiveKitNumberBindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.DiveKitNumberBindingNavigatorPositionItem.Text = "0"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'DiveKitNumberBindingNavigatorMoveNextItem
        '
        Me.DiveKitNumberBindingNavigatorMoveNextItem.Name = "DiveKitNumberBindingNavigatorMoveNextItem"
        Me.DiveKitNumberBindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveKitNumberBindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveKitNumberBindingNavigatorMoveNextItem.Text = "Move next"
        '
        'DiveKitNumberBindingNavigatorMoveLastItem
        '
        Me.DiveKitNumberBindingNavigatorMoveLastItem.Name = "DiveKitNumberBindingNavigatorMoveLastItem"
        Me.DiveKitNumberBindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveKitNumberBindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveKitNumberBindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        Me.BindingNavigatorSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'KitDetailsBindingNavigatorAddNewItem
        '
        Me.KitDetailsBindingNavigatorAddNewItem.Name = "KitDetailsBindingNavigatorAddNewItem"
        Me.KitDetailsBindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.KitDetailsBindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.KitDetailsBindingNavigatorAddNewItem.Text = "Add new"
        '
        'KitDetailsBindingNavigatorCountItem
        '
        Me.KitDetailsBindingNavigatorCountItem.Name = "KitDetailsBindingNavigatorCountItem"
        Me.KitDetailsBindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.KitDetailsBindingNavigatorCountItem.Text = "of {0}"
        '
        'KitDetailsBindingNavigatorDeleteItem
        '
        Me.KitDetailsBindingNavigatorDeleteItem.Name = "KitDetailsBindingNavigatorDeleteItem"
        Me.KitDetailsBindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.KitDetailsBindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.KitDetailsBindingNavigatorDeleteItem.Text = "Delete"
        '
        'KitDetailsBindingNavigatorMoveFirstItem
        '
        Me.KitDetailsBindingNavigatorMoveFirstItem.Name = "KitDetailsBindingNavigatorMoveFirstItem"
        Me.KitDetailsBindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.KitDetailsBindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.KitDetailsBindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'KitDetailsBindingNavigatorMovePreviousItem
        '
        Me.KitDetailsBindingNavigatorMovePreviousItem.Name = "KitDetailsBindingNavigatorMovePreviousItem"
        Me.KitDetailsBindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.KitDetailsBindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.KitDetailsBindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'KitBindingNavigatorSeparator1
        '
        Me.KitBindingNavigatorSeparator1.Name = "KitBindingNavigatorSeparator1"
        Me.KitBindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'KitDetailsBindingNavigatorPositionItem
        '
        Me.KitDetailsBindingNavigatorPositionItem.Name = "KitDetailsBindingNavigatorPositionItem"
        Me.KitDetailsBindingNavigatorPositionItem.AccessibleName = "Position"
        Me.KitDetailsBindingNavigatorPositionItem.AutoSize = False
        Me.KitDetailsBindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.KitDetailsBindingNavigatorPositionItem.Text = "0"
        '
        'KitBindingNavigatorSeparator2
        '
        Me.KitBindingNavigatorSeparator2.Name = "KitBindingNavigatorSeparator2"
        Me.KitBindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'KitDetailsBindingNavigatorMoveNextItem
        '
        Me.KitDetailsBindingNavigatorMoveNextItem.Name = "KitDetailsBindingNavigatorMoveNextItem"
        Me.KitDetailsBindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.KitDetailsBindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.KitDetailsBindingNavigatorMoveNextItem.Text = "Move next"
        '
        'KitDetailsBindingNavigatorMoveLastItem
        '
        Me.KitDetailsBindingNavigatorMoveLastItem.Name = "KitDetailsBindingNavigatorMoveLastItem"
        Me.KitDetailsBindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.KitDetailsBindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.KitDetailsBindingNavigatorMoveLastItem.Text = "Move last"
        '
        'KitBindingNavigatorSeparator3
        '
        Me.KitBindingNavigatorSeparator3.Name = "KitBindingNavigatorSeparator3"
        Me.KitBindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'DiveComputerProfileBindingNavigatorAddNewItem
        '
        Me.DiveComputerProfileBindingNavigatorAddNewItem.Name = "DiveComputerProfileBindingNavigatorAddNewItem"
        Me.DiveComputerProfileBindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveComputerProfileBindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveComputerProfileBindingNavigatorAddNewItem.Text = "Add new"
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(35, 22)
        Me.ToolStripLabel4.Text = "of {0}"
        '
        'DiveComputerProfileBindingNavigatorDeleteItem
        '
        Me.DiveComputerProfileBindingNavigatorDeleteItem.Name = "DiveComputerProfileBindingNavigatorDeleteItem"
        Me.DiveComputerProfileBindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveComputerProfileBindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveComputerProfileBindingNavigatorDeleteItem.Text = "Delete"
        '
        'DiveComputerProfileBindingNavigatorMoveFirstItem
        '
        Me.DiveComputerProfileBindingNavigatorMoveFirstItem.Name = "DiveComputerProfileBindingNavigatorMoveFirstItem"
        Me.DiveComputerProfileBindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveComputerProfileBindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveComputerProfileBindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'DiveComputerProfileBindingNavigatorMovePreviousItem
        '
        Me.DiveComputerProfileBindingNavigatorMovePreviousItem.Name = "DiveComputerProfileBindingNavigatorMovePreviousItem"
        Me.DiveComputerProfileBindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveComputerProfileBindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveComputerProfileBindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox4
        '
        Me.ToolStripTextBox4.Name = "ToolStripTextBox4"
        Me.ToolStripTextBox4.AccessibleName = "Position"
        Me.ToolStripTextBox4.AutoSize = False
        Me.ToolStripTextBox4.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox4.Text = "0"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'DiveComputerProfileToolStripButton14
        '
        Me.DiveComputerProfileToolStripButton14.Name = "DiveComputerProfileToolStripButton14"
        Me.DiveComputerProfileToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveComputerProfileToolStripButton14.Size = New System.Drawing.Size(23, 22)
        Me.DiveComputerProfileToolStripButton14.Text = "Dive Computer Profile Tool Strip 14"
        '
        'DiveComputerProfileToolStripButton15
        '
        Me.DiveComputerProfileToolStripButton15.Name = "DiveComputerProfileToolStripButton15"
        Me.DiveComputerProfileToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveComputerProfileToolStripButton15.Size = New System.Drawing.Size(23, 22)
        Me.DiveComputerProfileToolStripButton15.Text = "Dive Computer Profile Tool Strip 15"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 25)
        '
        'DiveProfileBindingNavigatorAddNewItem
        '
        Me.DiveProfileBindingNavigatorAddNewItem.Name = "DiveProfileBindingNavigatorAddNewItem"
        Me.DiveProfileBindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveProfileBindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveProfileBindingNavigatorAddNewItem.Text = "Add new"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(35, 22)
        Me.ToolStripLabel3.Text = "of {0}"
        '
        'DiveProfileBindingNavigatorDeleteItem
        '
        Me.DiveProfileBindingNavigatorDeleteItem.Name = "DiveProfileBindingNavigatorDeleteItem"
        Me.DiveProfileBindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveProfileBindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveProfileBindingNavigatorDeleteItem.Text = "Delete"
        '
        'DiveProfileBindingNavigatorMoveFirstItem
        '
        Me.DiveProfileBindingNavigatorMoveFirstItem.Name = "DiveProfileBindingNavigatorMoveFirstItem"
        Me.DiveProfileBindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveProfileBindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveProfileBindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'DiveProfileBindingNavigatorMovePreviousItem
        '
        Me.DiveProfileBindingNavigatorMovePreviousItem.Name = "DiveProfileBindingNavigatorMovePreviousItem"
        Me.DiveProfileBindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveProfileBindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveProfileBindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'DiveProfileBindingNavigatorCurrentPositionItem
        '
        Me.DiveProfileBindingNavigatorCurrentPositionItem.Name = "DiveProfileBindingNavigatorCurrentPositionItem"
        Me.DiveProfileBindingNavigatorCurrentPositionItem.AccessibleName = "Position"
        Me.DiveProfileBindingNavigatorCurrentPositionItem.AutoSize = False
        Me.DiveProfileBindingNavigatorCurrentPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.DiveProfileBindingNavigatorCurrentPositionItem.Text = "0"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'DiveProfileBindingNavigatorMoveNextItem
        '
        Me.DiveProfileBindingNavigatorMoveNextItem.Name = "DiveProfileBindingNavigatorMoveNextItem"
        Me.DiveProfileBindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveProfileBindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveProfileBindingNavigatorMoveNextItem.Text = "Move next"
        '
        'DiveProfileBindingNavigatorMoveLastItem
        '
        Me.DiveProfileBindingNavigatorMoveLastItem.Name = "DiveProfileBindingNavigatorMoveLastItem"
        Me.DiveProfileBindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveProfileBindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveProfileBindingNavigatorMoveLastItem.Text = "Move last"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'DiveKitLabelsBindingNavigatorAddNewItem
        '
        Me.DiveKitLabelsBindingNavigatorAddNewItem.Name = "DiveKitLabelsBindingNavigatorAddNewItem"
        Me.DiveKitLabelsBindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveKitLabelsBindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveKitLabelsBindingNavigatorAddNewItem.Text = "Add new"
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Size = New System.Drawing.Size(35, 22)
        Me.ToolStripLabel6.Text = "of {0}"
        '
        'DiveKitLabelsBindingNavigatorDeleteItem
        '
        Me.DiveKitLabelsBindingNavigatorDeleteItem.Name = "DiveKitLabelsBindingNavigatorDeleteItem"
        Me.DiveKitLabelsBindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveKitLabelsBindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveKitLabelsBindingNavigatorDeleteItem.Text = "Delete"
        '
        'DiveKitLabelsBindingNavigatorMoveFirstItem
        '
        Me.DiveKitLabelsBindingNavigatorMoveFirstItem.Name = "DiveKitLabelsBindingNavigatorMoveFirstItem"
        Me.DiveKitLabelsBindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveKitLabelsBindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveKitLabelsBindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton13.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton13.Text = "Tool Strip 13"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox6
        '
        Me.ToolStripTextBox6.Name = "ToolStripTextBox6"
        Me.ToolStripTextBox6.AccessibleName = "Position"
        Me.ToolStripTextBox6.AutoSize = False
        Me.ToolStripTextBox6.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox6.Text = "0"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton14.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton14.Text = "Tool Strip 14"
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton15.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton15.Text = "Tool Strip 15"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(6, 25)
        '
        'DiveSiteBindingNavigatorAddNewItem
        '
        Me.DiveSiteBindingNavigatorAddNewItem.Name = "DiveSiteBindingNavigatorAddNewItem"
        Me.DiveSiteBindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveSiteBindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveSiteBindingNavigatorAddNewItem.Text = "Add new"
        '
        'DiveSiteBindingNavigatorCountItem
        '
        Me.DiveSiteBindingNavigatorCountItem.Name = "DiveSiteBindingNavigatorCountItem"
        Me.DiveSiteBindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.DiveSiteBindingNavigatorCountItem.Text = "of {0}"
        '
        'DiveSiteBindingNavigatorDeleteItem
        '
        Me.DiveSiteBindingNavigatorDeleteItem.Name = "DiveSiteBindingNavigatorDeleteItem"
        Me.DiveSiteBindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveSiteBindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveSiteBindingNavigatorDeleteItem.Text = "Delete"
        '
        'DiveSiteBindingNavigatorMoveFirstItem
        '
        Me.DiveSiteBindingNavigatorMoveFirstItem.Name = "DiveSiteBindingNavigatorMoveFirstItem"
        Me.DiveSiteBindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveSiteBindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveSiteBindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'DiveSiteBindingNavigatorMovePreviousItem
        '
        Me.DiveSiteBindingNavigatorMovePreviousItem.Name = "DiveSiteBindingNavigatorMovePreviousItem"
        Me.DiveSiteBindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveSiteBindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveSiteBindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator6
        '
        Me.BindingNavigatorSeparator6.Name = "BindingNavigatorSeparator6"
        Me.BindingNavigatorSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'DiveSiteBindingNavigatorPositionItem
        '
        Me.DiveSiteBindingNavigatorPositionItem.Name = "DiveSiteBindingNavigatorPositionItem"
        Me.DiveSiteBindingNavigatorPositionItem.AccessibleName = "Position"
        Me.DiveSiteBindingNavigatorPositionItem.AutoSize = False
        Me.DiveSiteBindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.DiveSiteBindingNavigatorPositionItem.Text = "0"
        '
        'BindingNavigatorSeparator7
        '
        Me.BindingNavigatorSeparator7.Name = "BindingNavigatorSeparator7"
        Me.BindingNavigatorSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'DiveSiteBindingNavigatorMoveNextItem
        '
        Me.DiveSiteBindingNavigatorMoveNextItem.Name = "DiveSiteBindingNavigatorMoveNextItem"
        Me.DiveSiteBindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveSiteBindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveSiteBindingNavigatorMoveNextItem.Text = "Move next"
        '
        'DiveSiteBindingNavigatorMoveLastItem
        '
        Me.DiveSiteBindingNavigatorMoveLastItem.Name = "DiveSiteBindingNavigatorMoveLastItem"
        Me.DiveSiteBindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveSiteBindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveSiteBindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator8
        '
        Me.BindingNavigatorSeparator8.Name = "BindingNavigatorSeparator8"
        Me.BindingNavigatorSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'DiveKitBindingNavigatorAddNewItem
        '
        Me.DiveKitBindingNavigatorAddNewItem.Name = "DiveKitBindingNavigatorAddNewItem"
        Me.DiveKitBindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveKitBindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveKitBindingNavigatorAddNewItem.Text = "Add new"
        '
        'DiveKitBindingNavigatorCountItem
        '
        Me.DiveKitBindingNavigatorCountItem.Name = "DiveKitBindingNavigatorCountItem"
        Me.DiveKitBindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.DiveKitBindingNavigatorCountItem.Text = "of {0}"
        '
        'DiveKitBindingNavigatorDeleteItem
        '
        Me.DiveKitBindingNavigatorDeleteItem.Name = "DiveKitBindingNavigatorDeleteItem"
        Me.DiveKitBindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveKitBindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveKitBindingNavigatorDeleteItem.Text = "Delete"
        '
        'DiveKitBindingNavigatorMoveFirstItem
        '
        Me.DiveKitBindingNavigatorMoveFirstItem.Name = "DiveKitBindingNavigatorMoveFirstItem"
        Me.DiveKitBindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveKitBindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveKitBindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'DiveKitBindingNavigatorMovePreviousItem
        '
        Me.DiveKitBindingNavigatorMovePreviousItem.Name = "DiveKitBindingNavigatorMovePreviousItem"
        Me.DiveKitBindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveKitBindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveKitBindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator9
        '
        Me.BindingNavigatorSeparator9.Name = "BindingNavigatorSeparator9"
        Me.BindingNavigatorSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'DiveKitBindingNavigatorPositionItem
        '
        Me.DiveKitBindingNavigatorPositionItem.Name = "DiveKitBindingNavigatorPositionItem"
        Me.DiveKitBindingNavigatorPositionItem.AccessibleName = "Position"
        Me.DiveKitBindingNavigatorPositionItem.AutoSize = False
        Me.DiveKitBindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.DiveKitBindingNavigatorPositionItem.Text = "0"
        '
        'BindingNavigatorSeparator10
        '
        Me.BindingNavigatorSeparator10.Name = "BindingNavigatorSeparator10"
        Me.BindingNavigatorSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'DiveKitBindingNavigatorMoveNextItem
        '
        Me.DiveKitBindingNavigatorMoveNextItem.Name = "DiveKitBindingNavigatorMoveNextItem"
        Me.DiveKitBindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveKitBindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveKitBindingNavigatorMoveNextItem.Text = "Move next"
        '
        'DiveKitBindingNavigatorMoveLastItem
        '
        Me.DiveKitBindingNavigatorMoveLastItem.Name = "DiveKitBindingNavigatorMoveLastItem"
        Me.DiveKitBindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveKitBindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveKitBindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator11
        '
        Me.BindingNavigatorSeparator11.Name = "BindingNavigatorSeparator11"
        Me.BindingNavigatorSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'PhotosBindingNavigatorAddNewItem
        '
        Me.PhotosBindingNavigatorAddNewItem.Name = "PhotosBindingNavigatorAddNewItem"
        Me.PhotosBindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.PhotosBindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.PhotosBindingNavigatorAddNewItem.Text = "Add new"
        '
        'PhotosBindingNavigatorCountItem
        '
        Me.PhotosBindingNavigatorCountItem.Name = "PhotosBindingNavigatorCountItem"
        Me.PhotosBindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.PhotosBindingNavigatorCountItem.Text = "of {0}"
        '
        'PhotosBindingNavigatorDeleteItem
        '
        Me.PhotosBindingNavigatorDeleteItem.Name = "PhotosBindingNavigatorDeleteItem"
        Me.PhotosBindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.PhotosBindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.PhotosBindingNavigatorDeleteItem.Text = "Delete"
        '
        'PhotosBindingNavigatorMoveFirstItem
        '
        Me.PhotosBindingNavigatorMoveFirstItem.Name = "PhotosBindingNavigatorMoveFirstItem"
        Me.PhotosBindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.PhotosBindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.PhotosBindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'PhotosBindingNavigatorMovePreviousItem
        '
        Me.PhotosBindingNavigatorMovePreviousItem.Name = "PhotosBindingNavigatorMovePreviousItem"
        Me.PhotosBindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.PhotosBindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.PhotosBindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator12
        '
        Me.BindingNavigatorSeparator12.Name = "BindingNavigatorSeparator12"
        Me.BindingNavigatorSeparator12.Size = New System.Drawing.Size(6, 25)
        '
        'BPhotosindingNavigatorPositionItem
        '
        Me.BPhotosindingNavigatorPositionItem.Name = "BPhotosindingNavigatorPositionItem"
        Me.BPhotosindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BPhotosindingNavigatorPositionItem.AutoSize = False
        Me.BPhotosindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BPhotosindingNavigatorPositionItem.Text = "0"
        '
        'BindingNavigatorSeparator13
        '
        Me.BindingNavigatorSeparator13.Name = "BindingNavigatorSeparator13"
        Me.BindingNavigatorSeparator13.Size = New System.Drawing.Size(6, 25)
        '
        'PhotosBindingNavigatorMoveNextItem
        '
        Me.PhotosBindingNavigatorMoveNextItem.Name = "PhotosBindingNavigatorMoveNextItem"
        Me.PhotosBindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.PhotosBindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.PhotosBindingNavigatorMoveNextItem.Text = "Move next"
        '
        'PhotosBindingNavigatorMoveLastItem
        '
        Me.PhotosBindingNavigatorMoveLastItem.Name = "PhotosBindingNavigatorMoveLastItem"
        Me.PhotosBindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.PhotosBindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.PhotosBindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator14
        '
        Me.BindingNavigatorSeparator14.Name = "BindingNavigatorSeparator14"
        Me.BindingNavigatorSeparator14.Size = New System.Drawing.Size(6, 25)
        '
        'BuddyListBindingNavigatorAddNewItem
        '
        Me.BuddyListBindingNavigatorAddNewItem.Name = "BuddyListBindingNavigatorAddNewItem"
        Me.BuddyListBindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BuddyListBindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BuddyListBindingNavigatorAddNewItem.Text = "Add new"
        '
        'BuddyListBindingNavigatorToalNumberOfItems
        '
        Me.BuddyListBindingNavigatorToalNumberOfItems.Name = "BuddyListBindingNavigatorToalNumberOfItems"
        Me.BuddyListBindingNavigatorToalNumberOfItems.Size = New System.Drawing.Size(35, 22)
        Me.BuddyListBindingNavigatorToalNumberOfItems.Text = "of {0}"
        '
        'BuddyListBindingNavigatorDeleteItem
        '
        Me.BuddyListBindingNavigatorDeleteItem.Name = "BuddyListBindingNavigatorDeleteItem"
        Me.BuddyListBindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BuddyListBindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BuddyListBindingNavigatorDeleteItem.Text = "Delete"
        '
        'BuddyListBindingNavigatorMoveFirstItem
        '
        Me.BuddyListBindingNavigatorMoveFirstItem.Name = "BuddyListBindingNavigatorMoveFirstItem"
        Me.BuddyListBindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BuddyListBindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BuddyListBindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BuddyListBindingNavigatorMovePreviousItem
        '
        Me.BuddyListBindingNavigatorMovePreviousItem.Name = "BuddyListBindingNavigatorMovePreviousItem"
        Me.BuddyListBindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BuddyListBindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BuddyListBindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BuddyListBindingNavigatorToolStripSeparator1
        '
        Me.BuddyListBindingNavigatorToolStripSeparator1.Name = "BuddyListBindingNavigatorToolStripSeparator1"
        Me.BuddyListBindingNavigatorToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BuddyListBindingNavigatorCurrentPositionItem
        '
        Me.BuddyListBindingNavigatorCurrentPositionItem.Name = "BuddyListBindingNavigatorCurrentPositionItem"
        Me.BuddyListBindingNavigatorCurrentPositionItem.AccessibleName = "Position"
        Me.BuddyListBindingNavigatorCurrentPositionItem.AutoSize = False
        Me.BuddyListBindingNavigatorCurrentPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BuddyListBindingNavigatorCurrentPositionItem.Text = "0"
        '
        'BuddyListBindingNavigatorToolStripSeparator2
        '
        Me.BuddyListBindingNavigatorToolStripSeparator2.Name = "BuddyListBindingNavigatorToolStripSeparator2"
        Me.BuddyListBindingNavigatorToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BuddyListBindingNavigatorMoveNextItem
        '
        Me.BuddyListBindingNavigatorMoveNextItem.Name = "BuddyListBindingNavigatorMoveNextItem"
        Me.BuddyListBindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BuddyListBindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BuddyListBindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BuddyListBindingNavigatorMoveLastItem
        '
        Me.BuddyListBindingNavigatorMoveLastItem.Name = "BuddyListBindingNavigatorMoveLastItem"
        Me.BuddyListBindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BuddyListBindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BuddyListBindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BuddyListBindingNavigatorToolStripSeparator3
        '
        Me.BuddyListBindingNavigatorToolStripSeparator3.Name = "BuddyListBindingNavigatorToolStripSeparator3"
        Me.BuddyListBindingNavigatorToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'DiveKitNumberBindingNavigatorAddNewItem
        '
        Me.DiveKitNumberBindingNavigatorAddNewItem.Name = "DiveKitNumberBindingNavigatorAddNewItem"
        Me.DiveKitNumberBindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveKitNumberBindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveKitNumberBindingNavigatorAddNewItem.Text = "Add new"
        '
        'DiveKitNumberBindingNavigatorCountItem
        '
        Me.DiveKitNumberBindingNavigatorCountItem.Name = "DiveKitNumberBindingNavigatorCountItem"
        Me.DiveKitNumberBindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.DiveKitNumberBindingNavigatorCountItem.Text = "of {0}"
        '
        'DiveKitNumberBindingNavigatorDeleteItem
        '
        Me.DiveKitNumberBindingNavigatorDeleteItem.Name = "DiveKitNumberBindingNavigatorDeleteItem"
        Me.DiveKitNumberBindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveKitNumberBindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveKitNumberBindingNavigatorDeleteItem.Text = "Delete"
        '
        'DiveKitNumberBindingNavigatorMoveFirstItem
        '
        Me.DiveKitNumberBindingNavigatorMoveFirstItem.Name = "DiveKitNumberBindingNavigatorMoveFirstItem"
        Me.DiveKitNumberBindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveKitNumberBindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveKitNumberBindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'DiveKitNumberBindingNavigatorMovePreviousItem
        '
        Me.DiveKitNumberBindingNavigatorMovePreviousItem.Name = "DiveKitNumberBindingNavigatorMovePreviousItem"
        Me.DiveKitNumberBindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DiveKitNumberBindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.DiveKitNumberBindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'DataGridViewTextBoxColumn329
        '
        Me.DataGridViewTextBoxColumn329.HeaderText = "DataGridViewTextBoxColumn329"
        Me.DataGridViewTextBoxColumn329.Name = "DataGridViewTextBoxColumn329"
        '
        'DataGridViewTextBoxColumn332
        '
        Me.DataGridViewTextBoxColumn332.HeaderText = "DataGridViewTextBoxColumn332"
        Me.DataGridViewTextBoxColumn332.Name = "DataGridViewTextBoxColumn332"
        '
        'DataGridViewTextBoxColumn333
        '
        Me.DataGridViewTextBoxColumn333.HeaderText = "DataGridViewTextBoxColumn333"
        Me.DataGridViewTextBoxColumn333.Name = "DataGridViewTextBoxColumn333"
        '
        'DataGridViewTextBoxColumn334
        '
        Me.DataGridViewTextBoxColumn334.HeaderText = "DataGridViewTextBoxColumn334"
        Me.DataGridViewTextBoxColumn334.Name = "DataGridViewTextBoxColumn334"
        '
        'DataGridViewTextBoxColumn335
        '
        Me.DataGridViewTextBoxColumn335.HeaderText = "DataGridViewTextBoxColumn335"
        Me.DataGridViewTextBoxColumn335.Name = "DataGridViewTextBoxColumn335"
        '
        'DataGridViewTextBoxColumn336
        '
        Me.DataGridViewTextBoxColumn336.HeaderText = "DataGridViewTextBoxColumn336"
        Me.DataGridViewTextBoxColumn336.Name = "DataGridViewTextBoxColumn336"
        '
        'DataGridViewTextBoxColumn337
        '
        Me.DataGridViewTextBoxColumn337.HeaderText = "DataGridViewTextBoxColumn337"
        Me.DataGridViewTextBoxColumn337.Name = "DataGridViewTextBoxColumn337"
        '
        'DataGridViewTextBoxColumn338
        '
        Me.DataGridViewTextBoxColumn338.HeaderText = "DataGridViewTextBoxColumn338"
        Me.DataGridViewTextBoxColumn338.Name = "DataGridViewTextBoxColumn338"
        '
        'DataGridViewTextBoxColumn339
        '
        Me.DataGridViewTextBoxColumn339.HeaderText = "DataGridViewTextBoxColumn339"
        Me.DataGridViewTextBoxColumn339.Name = "DataGridViewTextBoxColumn339"
        '
        'DataGridViewTextBoxColumn340
        '
        Me.DataGridViewTextBoxColumn340.HeaderText = "DataGridViewTextBoxColumn340"
        Me.DataGridViewTextBoxColumn340.Name = "DataGridViewTextBoxColumn340"
        '
        'DataGridViewTextBoxColumn341
        '
        Me.DataGridViewTextBoxColumn341.HeaderText = "DataGridViewTextBoxColumn341"
        Me.DataGridViewTextBoxColumn341.Name = "DataGridViewTextBoxColumn341"
        '
        'DataGridViewTextBoxColumn342
        '
        Me.DataGridViewTextBoxColumn342.HeaderText = "DataGridViewTextBoxColumn342"
        Me.DataGridViewTextBoxColumn342.Name = "DataGridViewTextBoxColumn342"
        '
        'DataGridViewTextBoxColumn343
        '
        Me.DataGridViewTextBoxColumn343.HeaderText = "DataGridViewTextBoxColumn343"
        Me.DataGridViewTextBoxColumn343.Name = "DataGridViewTextBoxColumn343"
        '
        'DataGridViewCheckBoxColumn131
        '
        Me.DataGridViewCheckBoxColumn131.HeaderText = "DataGridViewCheckBoxColumn131"
        Me.DataGridViewCheckBoxColumn131.Name = "DataGridViewCheckBoxColumn131"
        '
        'DataGridViewTextBoxColumn344
        '
        Me.DataGridViewTextBoxColumn344.HeaderText = "DataGridViewTextBoxColumn344"
        Me.DataGridViewTextBoxColumn344.Name = "DataGridViewTextBoxColumn344"
        '
        'DataGridViewTextBoxColumn345
        '
        Me.DataGridViewTextBoxColumn345.HeaderText = "DataGridViewTextBoxColumn345"
        Me.DataGridViewTextBoxColumn345.Name = "DataGridViewTextBoxColumn345"
        '
        'DataGridViewTextBoxColumn346
        '
        Me.DataGridViewTextBoxColumn346.HeaderText = "DataGridViewTextBoxColumn346"
        Me.DataGridViewTextBoxColumn346.Name = "DataGridViewTextBoxColumn346"
        '
        'DataGridViewCheckBoxColumn132
        '
        Me.DataGridViewCheckBoxColumn132.HeaderText = "DataGridViewCheckBoxColumn132"
        Me.DataGridViewCheckBoxColumn132.Name = "DataGridViewCheckBoxColumn132"
        '
        'DataGridViewTextBoxColumn347
        '
        Me.DataGridViewTextBoxColumn347.HeaderText = "DataGridViewTextBoxColumn347"
        Me.DataGridViewTextBoxColumn347.Name = "DataGridViewTextBoxColumn347"
        '
        'DataGridViewTextBoxColumn348
        '
        Me.DataGridViewTextBoxColumn348.HeaderText = "DataGridViewTextBoxColumn348"
        Me.DataGridViewTextBoxColumn348.Name = "DataGridViewTextBoxColumn348"
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.HeaderText = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.HeaderText = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        '
        'Hood
        '
        Me.Hood.HeaderText = "Hood"
        Me.Hood.Name = "Hood"
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = ""
        '
        'NewFileDialog
        '
        Me.NewFileDialog.FileName = ""
        '
        'BuddyListPrintDocument
        '
        Me.BuddyListPrintDocument.DocumentName = "Buddy List Print"
        '
        'BuddyDetailsPrintDocument
        '
        Me.BuddyDetailsPrintDocument.DocumentName = "Buddy Details Print"
        '
        'KitDetailsPrintDocument
        '
        Me.KitDetailsPrintDocument.DocumentName = "Kit Details Print"
        '
        'KitListPrintDocument
        '
        Me.KitListPrintDocument.DocumentName = "Kit List Print"
        '
        'DefaultKitListPrintDocument
        '
        Me.DefaultKitListPrintDocument.DocumentName = "Default Kit List Print"
        '
        'TrainingPrintDocument
        '
        Me.TrainingPrintDocument.DocumentName = "Training Print"
        '
        'AllOrgTrainingPrintDocument
        '
        Me.AllOrgTrainingPrintDocument.DocumentName = "All Org Training Print"
        '
        'ClubDetailsPrintDocument
        '
        Me.ClubDetailsPrintDocument.DocumentName = "Club Details Print"
        '
        'ClubListPrintDocument
        '
        Me.ClubListPrintDocument.DocumentName = "Club List Print"
        '
        'SiteDetailsPrintDocument
        '
        Me.SiteDetailsPrintDocument.DocumentName = "Site Details Print"
        '
        'SiteListPrintDocument
        '
        Me.SiteListPrintDocument.DocumentName = "Site List Print"
        '
        'PrintKitCheckLitsDocument
        '
        Me.PrintKitCheckLitsDocument.DocumentName = "Print Kit Check Lits"
        '
        'FrontPagePrintDocument
        '
        Me.FrontPagePrintDocument.DocumentName = "Front Page Print"
        '
        'SiteMapPrintDocument
        '
        Me.SiteMapPrintDocument.DocumentName = "Site Map Print"
        '
        'ClubMapPrintDocument
        '
        Me.ClubMapPrintDocument.DocumentName = "Club Map Print"
        '
        'LogPrintDocument
        '
        Me.LogPrintDocument.DocumentName = "Log Print"
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(769, 552)
        Me.Controls.Add(Me.TrainingPanel)
        Me.Controls.Add(Me.EquipmentPanel)
        Me.Controls.Add(Me.BuddyPanel)
        Me.Controls.Add(Me.ClubPannel)
        Me.Controls.Add(Me.SitePannel)
        Me.Controls.Add(Me.SettingsPanel)
        Me.Controls.Add(Me.SitePanel)
        Me.Controls.Add(Me.KitPanel)
        Me.Controls.Add(Me.ProfilePanel)
        Me.Controls.Add(Me.PrintPanel)
        Me.Controls.Add(Me.ImportPanel)
        Me.Controls.Add(Me.DownloaddPanel)
        Me.Controls.Add(Me.PhotosPanel)
        Me.Controls.Add(Me.ToolsPanel)
        Me.Controls.Add(Me.SiteButton)
        Me.Controls.Add(Me.KitButton)
        Me.Controls.Add(Me.ProfileButton)
        Me.Controls.Add(Me.PrintButton)
        Me.Controls.Add(Me.ImportButton)
        Me.Controls.Add(Me.DownloadButton)
        Me.Controls.Add(Me.PhotosButton)
        Me.Controls.Add(Me.UserNameTextLabel)
        Me.Controls.Add(Me.DatabaseNameLabel)
        Me.Controls.Add(Me.SiteNumberAndDateLabel)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.DiveLogsListBox)
        Me.Controls.Add(Me.NewLogButton)
        Me.Controls.Add(Me.RemoveLogButton)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.BuddyPanel.ResumeLayout(False)
        Me.CavTrainingPanel.ResumeLayout(False)
        Me.ClubPannel.ResumeLayout(False)
        Me.ComTrainingPanelPanel.ResumeLayout(False)
        Me.DiveProfilePanel.ResumeLayout(False)
        Me.DiveSuitPanel.ResumeLayout(False)
        Me.DownloaddPanel.ResumeLayout(False)
        Me.EndOfDivePanel.ResumeLayout(False)
        Me.EquipmentListEditPanel.ResumeLayout(False)
        Me.EquipmentPanel.ResumeLayout(False)
        Me.ImpoertButtonPanel.ResumeLayout(False)
        Me.ImportLocationPanel.ResumeLayout(False)
        Me.ImportPanel.ResumeLayout(False)
        Me.KitHoursPanel.ResumeLayout(False)
        Me.KitInspectionPanel.ResumeLayout(False)
        Me.KitOptionsPanel.ResumeLayout(False)
        Me.KitPanel.ResumeLayout(False)
        Me.PDADatabaseLocationPanel.ResumeLayout(False)
        Me.PadiRecProfilePanel.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.PhotoListPanel.ResumeLayout(False)
        Me.PhotosPanel.ResumeLayout(False)
        Me.PrintPanel.ResumeLayout(False)
        Me.ProEndPresuePanel.ResumeLayout(False)
        Me.ProFO2Panel.ResumeLayout(False)
        Me.ProStartPresuePanel.ResumeLayout(False)
        Me.ProTankFO2StartEndPanel.ResumeLayout(False)
        Me.ProTrainingPanel.ResumeLayout(False)
        Me.ProUsedPresuePanel.ResumeLayout(False)
        Me.ProfilePanel.ResumeLayout(False)
        Me.ProfileTypePanel.ResumeLayout(False)
        Me.RecTrainingPanelPanel.ResumeLayout(False)
        Me.RegulatorPanel.ResumeLayout(False)
        Me.SetRegistrationPanel.ResumeLayout(False)
        Me.SettingsPanel.ResumeLayout(False)
        Me.SiteCoordinatePanel.ResumeLayout(False)
        Me.SiteEmergencyNumbersPanel.ResumeLayout(False)
        Me.SiteListPanel.ResumeLayout(False)
        Me.SitePanel.ResumeLayout(False)
        Me.SitePannel.ResumeLayout(False)
        Me.SpecTrainingPanelPanel.ResumeLayout(False)
        Me.TanksPanel.ResumeLayout(False)
        Me.TecTrainingPanel.ResumeLayout(False)
        Me.ToolsPanel.ResumeLayout(False)
        Me.TrainingPanel.ResumeLayout(False)
        Me.TypeOfLoadingPanel.ResumeLayout(False)
        Me.WeightsPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BuddyListToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents SitePanel As System.Windows.Forms.Panel
    Friend WithEvents TrainingPanel As System.Windows.Forms.Panel
    Friend WithEvents EquipmentPanel As System.Windows.Forms.Panel
    Friend WithEvents BuddyPanel As System.Windows.Forms.Panel
    Friend WithEvents SettingsPanel As System.Windows.Forms.Panel
    Friend WithEvents SpecTrainingPanelPanel As System.Windows.Forms.Panel
    Friend WithEvents NewDatabasButton As System.Windows.Forms.Button
    Friend WithEvents SaveDatabaseButton As System.Windows.Forms.Button
    Friend WithEvents OpenDatabaseButton As System.Windows.Forms.Button
    Friend WithEvents TrainingPannelButton As System.Windows.Forms.Button
    Friend WithEvents EquipmentPannelButton As System.Windows.Forms.Button
    Friend WithEvents BuddyPannelButton As System.Windows.Forms.Button
    Friend WithEvents SettingsPannelButton As System.Windows.Forms.Button
    Friend WithEvents EmailButton As System.Windows.Forms.Button
    Friend WithEvents WebLocationButton As System.Windows.Forms.Button
    Friend WithEvents NewLogButton As System.Windows.Forms.Button
    Friend WithEvents RemoveLogButton As System.Windows.Forms.Button
    Friend WithEvents LoadBuddyPhotoButton As System.Windows.Forms.Button
    Friend WithEvents PDADatabaseLocationButton As System.Windows.Forms.Button
    Friend WithEvents DiveLogsListBox As System.Windows.Forms.ListBox
    Friend WithEvents BuddyListBox As System.Windows.Forms.ListBox
    Friend WithEvents SetOrganizationTrainingComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AirTempTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SurfaceTempTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BottomTempTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NorthernTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EasternTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AltitudeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BuddyFirstNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BuddyLastNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BuddyAddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BuddyPhoneNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BuddyEMailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BuddyWebPageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BuddyNotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BuddyCertificationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BuddyClubAddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BuddyClubPhoneNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BuddyClubEMailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BuddyClubWebPageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DiveTypeCheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents DiveTypeCheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents DiveTypeCheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents DiveTypeCheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents DiveTypeCheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents SataliteViewCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SpecCheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents SpecCheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents SpecCheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents SpecCheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents VisibilityRadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents VisibilityRadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents VisibilityRadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents VisibilityRadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents VisibilityRadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents VisibilityRadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents SetMesurementRadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents SetMesurementRadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents FlagRadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents FlagRadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents SpecDateTimePicker18 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SpecDateTimePicker20 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SpecDateTimePicker22 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SpecDateTimePicker24 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ChosenMesurementLabel As System.Windows.Forms.Label
    Friend WithEvents HightTypeLabel As System.Windows.Forms.Label
    Friend WithEvents KitSizeLabel4 As System.Windows.Forms.Label
    Friend WithEvents ChosenOrganizationLabel As System.Windows.Forms.Label
    Friend WithEvents KitIDLabel As System.Windows.Forms.Label
    Friend WithEvents SiteNumberAndDateLabel As System.Windows.Forms.Label
    Friend WithEvents BuddyPictureBox As System.Windows.Forms.PictureBox

End Class
