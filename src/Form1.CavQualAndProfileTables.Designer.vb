Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents CavQualTextBox07 As System.Windows.Forms.TextBox
    Friend WithEvents CavQualDateTimePicker07 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CavQualLabel07 As System.Windows.Forms.Label
    Friend WithEvents CavQualCheckBox07 As System.Windows.Forms.CheckBox
    Friend WithEvents CavQualTextBox06 As System.Windows.Forms.TextBox
    Friend WithEvents CavQualDateTimePicker06 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CavQualLabel06 As System.Windows.Forms.Label
    Friend WithEvents CavQualCheckBox06 As System.Windows.Forms.CheckBox
    Friend WithEvents CavQualTextBox05 As System.Windows.Forms.TextBox
    Friend WithEvents CavQualDateTimePicker05 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CavQualLabel05 As System.Windows.Forms.Label
    Friend WithEvents CavQualCheckBox05 As System.Windows.Forms.CheckBox
    Friend WithEvents CavQualTextBox04 As System.Windows.Forms.TextBox
    Friend WithEvents CavQualDateTimePicker04 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CavQualLabel04 As System.Windows.Forms.Label
    Friend WithEvents CavQualCheckBox04 As System.Windows.Forms.CheckBox
    Friend WithEvents CavQualTextBox03 As System.Windows.Forms.TextBox
    Friend WithEvents CavQualDateTimePicker03 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CavQualLabel03 As System.Windows.Forms.Label
    Friend WithEvents CavQualCheckBox03 As System.Windows.Forms.CheckBox
    Friend WithEvents CavQualTextBox02 As System.Windows.Forms.TextBox
    Friend WithEvents CavQualDateTimePicker02 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CavQualLabel02 As System.Windows.Forms.Label
    Friend WithEvents CavQualCheckBox02 As System.Windows.Forms.CheckBox
    Friend WithEvents CavQualTextBox01 As System.Windows.Forms.TextBox
    Friend WithEvents CavQualDateTimePicker01 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CavQualLabel01 As System.Windows.Forms.Label
    Friend WithEvents CavQualCheckBox01 As System.Windows.Forms.CheckBox
    Friend WithEvents EnOrgPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents CalcPG_Button As System.Windows.Forms.Button
    Friend WithEvents DiveWStopBTLLabel3 As System.Windows.Forms.Label
    Friend WithEvents DiveNStopBTLLabel3 As System.Windows.Forms.Label
    Friend WithEvents DiveWStopBTLLabel2 As System.Windows.Forms.Label
    Friend WithEvents DiveNStopBTLLabel2 As System.Windows.Forms.Label
    Friend WithEvents DiveWStopBTLLabel1 As System.Windows.Forms.Label
    Friend WithEvents DiveNStopBTLLabel1 As System.Windows.Forms.Label
    Friend WithEvents ProfileRNTLabel As System.Windows.Forms.Label
    Friend WithEvents ProfileWithStopLabel As System.Windows.Forms.Label
    Friend WithEvents ProfileNoStopLabel As System.Windows.Forms.Label
    Friend WithEvents DiveRNTLabel3 As System.Windows.Forms.Label
    Friend WithEvents DiveRNTLabel2 As System.Windows.Forms.Label
    Friend WithEvents DiveRNTLabel1 As System.Windows.Forms.Label
    Friend WithEvents O2ValTabLabel As System.Windows.Forms.Label
    Friend WithEvents TLValTabLabel As System.Windows.Forms.Label
    Friend WithEvents PrintDataCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PrintFormCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TLLoadingProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents PrintMarginRadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents PrintMarginRadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents PrintUpSideDownCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ClearSelectionButton As System.Windows.Forms.Button

End Class
