' Declares Form1 as a Windows Forms form together with the control fields for two sets of numbered
' qualification rows, RecQual and ProQual, where each row is a check box, label, date picker and
' text box. These are only declarations, so each field stays Nothing until a control is assigned
' to it, and any code touching them must run after that. WithEvents lets handlers attach through
' Handles clauses and moves those handlers to a new control whenever a field is reassigned.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.IO.Ports
Imports System.Speech.Synthesis
Imports System.Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


    ''' <summary>
    ''' Fields that share a two-digit suffix make up one row, for example RecQualCheckBox04,
    ''' RecQualLabel04, RecQualDateTimePicker04 and RecQualTextBox04, so a new row needs all its
    ''' members on the same suffix to stay matched.
    ''' </summary>
    Friend WithEvents RecQualDateTimePicker05 As System.Windows.Forms.DateTimePicker
    Friend WithEvents RecQualLabel05 As System.Windows.Forms.Label
    Friend WithEvents RecQualCheckBox05 As System.Windows.Forms.CheckBox
    Friend WithEvents RecQualTextBox04 As System.Windows.Forms.TextBox
    Friend WithEvents RecQualDateTimePicker04 As System.Windows.Forms.DateTimePicker
    Friend WithEvents RecQualLabel04 As System.Windows.Forms.Label
    Friend WithEvents RecQualCheckBox04 As System.Windows.Forms.CheckBox
    Friend WithEvents RecQualTextBox03 As System.Windows.Forms.TextBox
    Friend WithEvents RecQualDateTimePicker03 As System.Windows.Forms.DateTimePicker
    Friend WithEvents RecQualLabel03 As System.Windows.Forms.Label
    Friend WithEvents RecQualCheckBox03 As System.Windows.Forms.CheckBox
    Friend WithEvents RecQualTextBox02 As System.Windows.Forms.TextBox
    Friend WithEvents RecQualDateTimePicker02 As System.Windows.Forms.DateTimePicker
    Friend WithEvents RecQualLabel02 As System.Windows.Forms.Label
    Friend WithEvents RecQualCheckBox02 As System.Windows.Forms.CheckBox
    Friend WithEvents RecQualTextBox01 As System.Windows.Forms.TextBox
    Friend WithEvents RecQualDateTimePicker01 As System.Windows.Forms.DateTimePicker
    Friend WithEvents RecQualLabel01 As System.Windows.Forms.Label
    Friend WithEvents RecQualCheckBox01 As System.Windows.Forms.CheckBox
    Friend WithEvents QualificationLabel As System.Windows.Forms.Label
    Friend WithEvents ProTrainingPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' The ProQual set repeats the same four-control row pattern with its own suffixes, so
    ''' ProQualCheckBox01 and RecQualCheckBox01 are separate controls despite the equal number.
    ''' </summary>
    Friend WithEvents ProQualTextBox05 As System.Windows.Forms.TextBox
    Friend WithEvents ProQualDateTimePicker05 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ProQualLabel05 As System.Windows.Forms.Label
    Friend WithEvents ProQualCheckBox05 As System.Windows.Forms.CheckBox
    Friend WithEvents ProQualTextBox04 As System.Windows.Forms.TextBox
    Friend WithEvents ProQualDateTimePicker04 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ProQualLabel04 As System.Windows.Forms.Label
    Friend WithEvents ProQualCheckBox04 As System.Windows.Forms.CheckBox
    Friend WithEvents ProQualTextBox03 As System.Windows.Forms.TextBox
    Friend WithEvents ProQualDateTimePicker03 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ProQualLabel03 As System.Windows.Forms.Label
    Friend WithEvents ProQualCheckBox03 As System.Windows.Forms.CheckBox
    Friend WithEvents ProQualTextBox02 As System.Windows.Forms.TextBox
    Friend WithEvents ProQualDateTimePicker02 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ProQualLabel02 As System.Windows.Forms.Label
    Friend WithEvents ProQualCheckBox02 As System.Windows.Forms.CheckBox
    Friend WithEvents ProQualTextBox01 As System.Windows.Forms.TextBox
    Friend WithEvents ProQualDateTimePicker01 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ProQualLabel01 As System.Windows.Forms.Label
    Friend WithEvents ProQualCheckBox01 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The order of field declarations sets no on-screen position or tab order, so rows 08 and 07
    ''' following 01 affects only how the code reads.
    ''' </summary>
    Friend WithEvents ProQualTextBox08 As System.Windows.Forms.TextBox
    Friend WithEvents ProQualDateTimePicker08 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ProQualLabel08 As System.Windows.Forms.Label
    Friend WithEvents ProQualCheckBox08 As System.Windows.Forms.CheckBox
    Friend WithEvents ProQualTextBox07 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these controls directly, not only
    ''' code inside Form1.
    ''' </summary>
    Friend WithEvents ProQualDateTimePicker07 As System.Windows.Forms.DateTimePicker
#End Region


End Class
