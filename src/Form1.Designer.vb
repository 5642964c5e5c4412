Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents SpecDateTimePicker16 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SpecCheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents SpecDateTimePicker14 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SpecCheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents SpecDateTimePicker12 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SpecCheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents SpecDateTimePicker10 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SpecCheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents SpecDateTimePicker08 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SpecCheckBox08 As System.Windows.Forms.CheckBox
    Friend WithEvents SpecDateTimePicker06 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SpecCheckBox06 As System.Windows.Forms.CheckBox
    Friend WithEvents SpecDateTimePicker04 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SpecCheckBox04 As System.Windows.Forms.CheckBox
    Friend WithEvents SpecDateTimePicker02 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SpecCheckBox02 As System.Windows.Forms.CheckBox
    Friend WithEvents SpecDateTimePicker23 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SpecCheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents SpecDateTimePicker21 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SpecCheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents SpecDateTimePicker19 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SpecCheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents SpecDateTimePicker17 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SpecCheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents SpecDateTimePicker15 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SpecCheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents SpecDateTimePicker13 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SpecCheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents SpecDateTimePicker11 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SpecCheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents SpecDateTimePicker09 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SpecCheckBox09 As System.Windows.Forms.CheckBox
    Friend WithEvents SpecDateTimePicker07 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SpecCheckBox07 As System.Windows.Forms.CheckBox
    Friend WithEvents SpecDateTimePicker05 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SpecCheckBox05 As System.Windows.Forms.CheckBox
    Friend WithEvents SpecDateTimePicker03 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SpecCheckBox03 As System.Windows.Forms.CheckBox
    Friend WithEvents SpecDateTimePicker01 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SpecCheckBox01 As System.Windows.Forms.CheckBox
    Friend WithEvents RecTrainingPanelPanel As System.Windows.Forms.Panel
    Friend WithEvents RecQualTextBox05 As System.Windows.Forms.TextBox
End Class
