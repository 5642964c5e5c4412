Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents PrintBuddyListButton As System.Windows.Forms.Button
    Friend WithEvents BuddyListPrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintBuddyDetailsButton As System.Windows.Forms.Button
    Friend WithEvents BuddyDetailsPrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintKitDetailsButton As System.Windows.Forms.Button
    Friend WithEvents PrintKitListButton As System.Windows.Forms.Button
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents DatabaseNameLabel As System.Windows.Forms.Label
    Friend WithEvents KitDetailsPrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents TLValComNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents O2ValComNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents KitListPrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents DefaultKitListPrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDefaultKitListButton As System.Windows.Forms.Button
    Friend WithEvents PrintTrainingButton As System.Windows.Forms.Button
    Friend WithEvents TrainingPrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintAllOrgTrainingButton As System.Windows.Forms.Button
    Friend WithEvents AllOrgTrainingPrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents LockBTButtonPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ProfileBottomTimeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents RemoveBuddyPhotoButton As System.Windows.Forms.Button
    Friend WithEvents PrintSettingsButton As System.Windows.Forms.Button
    Friend WithEvents ToolsPanel As System.Windows.Forms.Panel
    Friend WithEvents CheckTotalTimesButton As System.Windows.Forms.Button
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents KitHoursButton As System.Windows.Forms.Button
    Friend WithEvents UserNameTextLabel As System.Windows.Forms.Label
    Friend WithEvents ClubLampPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ClubPannelButton As System.Windows.Forms.Button
    Friend WithEvents SiteLampPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents SitePannelButton As System.Windows.Forms.Button
    Friend WithEvents HelpLampPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents HelpPannelButton As System.Windows.Forms.Button
    Friend WithEvents BuddyPostCodeLabel As System.Windows.Forms.Label
    Friend WithEvents BuddyPostCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BuddyCountryLabel As System.Windows.Forms.Label
    Friend WithEvents BuddyCountryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BuddyCountyLabel As System.Windows.Forms.Label
    Friend WithEvents BuddyCountyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BuddyStreetLabel As System.Windows.Forms.Label
    Friend WithEvents BuddyStreetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BuddyHouseNumberLabel As System.Windows.Forms.Label
    Friend WithEvents BuddyHouseNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BuddyMobileNumberLabel As System.Windows.Forms.Label
    Friend WithEvents BuddyMobileNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BuddyMapButton As System.Windows.Forms.Button
    Friend WithEvents BuddyTownLabel As System.Windows.Forms.Label

End Class
