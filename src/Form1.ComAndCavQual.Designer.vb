Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComQualLabel04 As System.Windows.Forms.Label
    Friend WithEvents ComQualCheckBox04 As System.Windows.Forms.CheckBox
    Friend WithEvents ComQualTextBox03 As System.Windows.Forms.TextBox
    Friend WithEvents ComQualDateTimePicker03 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComQualLabel03 As System.Windows.Forms.Label
    Friend WithEvents ComQualCheckBox03 As System.Windows.Forms.CheckBox
    Friend WithEvents ComQualTextBox02 As System.Windows.Forms.TextBox
    Friend WithEvents ComQualDateTimePicker02 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComQualLabel02 As System.Windows.Forms.Label
    Friend WithEvents ComQualCheckBox02 As System.Windows.Forms.CheckBox
    Friend WithEvents ComQualTextBox01 As System.Windows.Forms.TextBox
    Friend WithEvents ComQualDateTimePicker01 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComQualLabel01 As System.Windows.Forms.Label
    Friend WithEvents ComQualCheckBox01 As System.Windows.Forms.CheckBox
    Friend WithEvents CavTrainingPanel As System.Windows.Forms.Panel
    Friend WithEvents CavQualTextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents CavQualDateTimePicker15 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CavQualLabel15 As System.Windows.Forms.Label
    Friend WithEvents CavQualCheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CavQualTextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents CavQualDateTimePicker14 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CavQualLabel14 As System.Windows.Forms.Label
    Friend WithEvents CavQualCheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CavQualTextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents CavQualDateTimePicker13 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CavQualLabel13 As System.Windows.Forms.Label
    Friend WithEvents CavQualCheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CavQualTextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents CavQualDateTimePicker12 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CavQualLabel12 As System.Windows.Forms.Label
    Friend WithEvents CavQualCheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CavQualTextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents CavQualDateTimePicker11 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CavQualLabel11 As System.Windows.Forms.Label
    Friend WithEvents CavQualCheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CavQualTextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents CavQualDateTimePicker10 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CavQualLabel10 As System.Windows.Forms.Label
    Friend WithEvents CavQualCheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CavQualTextBox09 As System.Windows.Forms.TextBox
    Friend WithEvents CavQualDateTimePicker09 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CavQualLabel09 As System.Windows.Forms.Label
    Friend WithEvents CavQualCheckBox09 As System.Windows.Forms.CheckBox
    Friend WithEvents CavQualTextBox08 As System.Windows.Forms.TextBox
    Friend WithEvents CavQualDateTimePicker08 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CavQualLabel08 As System.Windows.Forms.Label
    Friend WithEvents CavQualCheckBox08 As System.Windows.Forms.CheckBox

End Class
