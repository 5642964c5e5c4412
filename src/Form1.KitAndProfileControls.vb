' Declares, as fields of the form, the controls for a kit checklist, the profile panels, the
' dive-time labels and two sets of record-navigation toolbar items. The file holds only
' declarations, so none of its imports is used here. Every field is declared WithEvents, so a
' method in this class with a matching Handles clause is attached to the control the field holds.
' Assigning a new control to the field moves that handler to it. Until a control is assigned, each
' field is Nothing, and reading its members raises NullReferenceException.
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports Microsoft.Win32
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picture boxes are kept separate from the check boxes below, so code can set an image for
    ''' each position without touching the checklist state.
    ''' </summary>
    Friend WithEvents BackFeetPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents FrontHeadPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents FrontFeetPictureBox As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Some check boxes carry an item name while the rest carry a number. The numbers declared here
    ''' skip several values, so a loop over indexes 1 to 16 cannot assume every numbered field
    ''' exists.
    ''' </summary>
    Friend WithEvents HoodCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BackLHandPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents BackRHandPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents WeightCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BCDCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DiveKitCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents MittensCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GlovesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FinsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents KnifeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BootsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DiveKitCheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents DiveKitCheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents DiveKitCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents DiveKitCheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents DiveKitCheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents DiveKitCheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents DiveKitCheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents DiveKitCheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents DiveKitCheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents DiveKitCheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents DiveKitCheckBox7 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Panels only group child controls. Hiding or disabling a panel hides or disables everything
    ''' placed inside it.
    ''' </summary>
    Friend WithEvents ProfilePanel As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The total minutes and hours labels are separate fields, so each figure can be written on its
    ''' own.
    ''' </summary>
    Friend WithEvents TotalMinutesLabel As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents TotalHoursLabel As System.Windows.Forms.Label
    Friend WithEvents MinutesLabel As System.Windows.Forms.Label
    Friend WithEvents HoursLabel As System.Windows.Forms.Label
    Friend WithEvents TotalDiveTimeLabel As System.Windows.Forms.Label
    Friend WithEvents DCO2LoadingLabel As System.Windows.Forms.Label
    Friend WithEvents DCTissueLoadingLabel As System.Windows.Forms.Label
    Friend WithEvents DCWaterTemperatureLabel As System.Windows.Forms.Label
    Friend WithEvents DCDiveProfileLabel As System.Windows.Forms.Label
    Friend WithEvents DiveProfilePanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' These toolbar items are declared as plain ToolStripButton, ToolStripLabel and
    ''' ToolStripTextBox fields. They act on records only if some binding navigator or handler
    ''' connects them to a data source.
    ''' </summary>
    Friend WithEvents DiveComputerProfileBindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DiveComputerProfileBindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DiveComputerProfileBindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DiveComputerProfileBindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox4 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DiveComputerProfileToolStripButton14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DiveComputerProfileToolStripButton15 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' This is a second navigator set with the same layout as the one above. Handlers must target
    ''' the correct set, because both sets use the same control types.
    ''' </summary>
    Friend WithEvents DiveProfileBindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DiveProfileBindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DiveProfileBindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DiveProfileBindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
End Class
