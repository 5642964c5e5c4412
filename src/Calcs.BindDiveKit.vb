' Binds the dive-kit part of Form1 to data. Each of the three routines hangs a child BindingSource
' off the shared dive-site BindingSource through a named relation, so its rows always follow the
' dive site that is currently selected. Each routine also places a navigator and a small grid for
' its child source on Form1. BindDiveKit binds the Checked and value properties of the kit
' controls, and BindDiveKitLabels binds the Text captions of many of the same controls to a
' separate labels table, so one control can carry a binding from each. All state lives in
' DiveLogVariables and the Form1 default instance, and the dive-site source must already hold its
' data before any routine runs. Each routine should run only once, because a second call adds a
' second binding for the same control property, which ControlBindingsCollection.Add rejects with
' an exception.
Option Explicit On
Option Infer Off
Option Strict On
Partial Module Calcs

    ''' <summary>
    ''' Sets up the kit table in three steps: it chains the kit source to the dive-site source, lays
    ''' out the kit navigator and grid, then maps each kit column to a property of an existing Form1
    ''' control.
    ''' </summary>
    Public Sub BindDiveKit()

        ' The source points at the parent BindingSource, not at the data set itself, and that
        ' makes it a chained source: when the dive-site position moves, this source switches to
        ' the child rows of the new current dive-site row.
        DiveLogVariables.DiveKitBindingSource.DataSource = DiveLogVariables.DiveSiteBindingSource
        ' The name is resolved against the list behind the dive-site source, so it must match that
        ' data's relation name exactly, and the dive-site source must have its data in place
        ' before this line runs.
        DiveLogVariables.DiveKitBindingSource.DataMember = "FK_DiveSite_DiveKit"
        With DiveLogVariables.DiveKitBindingNavigator
            .BindingSource = DiveLogVariables.DiveKitBindingSource
            ' BindingNavigator is a ToolStrip, which docks to the top of its parent by default.
            ' Turning docking off lets the Location and size set here take effect; otherwise the
            ' strip would stretch across the form.
            .Dock = System.Windows.Forms.DockStyle.None
            ' The x value 110 is the grid's left edge 10 plus its width 100, so the navigator
            ' starts right where the grid ends, on the same top line at y 750. At 25 high it
            ' covers only the top of the grid's 90-pixel height.
            .Location = New System.Drawing.Point(110, 750)
            .Height = 25
            .Width = 300
            .Visible = True
        End With

        With DiveLogVariables.DiveKitDataGridView
            ' The grid, the navigator and every control bound below all share this one
            ' BindingSource, so moving to another kit row in the grid or the navigator updates all
            ' of the bound controls together.
            .DataSource = DiveLogVariables.DiveKitBindingSource
            .Width = 100
            .Height = 90
            .Location = New System.Drawing.Point(10, 750)
            .Visible = True
        End With

        ' Everything in this block goes to Form1's default instance, so the named controls must
        ' already exist on that form. The grid and navigator are added before the bindings, but
        ' each binding is independent of them.
        With Form1

            .Controls.Add(DiveLogVariables.DiveKitBindingNavigator)
            .Controls.Add(DiveLogVariables.DiveKitDataGridView)

            ' Each Binding names the control property, the source and the column. The final True
            ' turns on formatting, so a column value is converted to the property's type (for
            ' example a boolean column to Checked) on display and converted back when the control
            ' writes to the row. Binding through the BindingSource rather than the table keeps
            ' each control on the current kit row.
            .HoodCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitHood", True))
            .MaskCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitMask", True))
            .SnorkelCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitSnorkel", True))
            ' The five suit radio buttons each bind Checked to a separate boolean column. The
            ' chosen suit is therefore stored as five flags, not as one value, and a row's flags
            ' decide which buttons show as checked.
            .DiveSuitRadioButton1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitSwim", True))
            .DiveSuitRadioButton2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitHalfWet", True))
            .DiveSuitRadioButton3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitFullWet", True))
            .DiveSuitRadioButton4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitSemiDry", True))
            .DiveSuitRadioButton5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitDry", True))
            .ThermalsCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitThermals", True))
            .GlovesCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitGloves", True))
            .MittensCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitMittens", True))
            .SPGCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitSPG", True))
            ' Controls with numbered generic names are paired with columns by item, not by their
            ' number. Here DiveKitCheckBox2 holds the computer flag, and DiveKitCheckBox1 is bound
            ' last, to the compass. BindDiveKitLabels uses the same control-to-item pairs, so a
            ' caption and its tick describe the same item.
            .DiveKitCheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitComputer", True))
            .KnifeCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitKnife", True))
            .BootsCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitBoots", True))
            .FinsCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitFins", True))
            .BCDCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitBCD", True))
            .MainTankCheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitTank01", True))
            .MainTankCheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitTank02", True))
            .PonyTankCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitPony", True))
            .DeconTank1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitDC01", True))
            .DeconTank2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitDC02", True))
            .WeightCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitWeights", True))
            ' The two weight radio buttons follow the suit pattern: the belt and integrated
            ' options are stored as two separate boolean columns, while WeightCheckBox above holds
            ' its own flag.
            .WeightsRadioButton1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitWeightBelt", True))
            .WeightsRadioButton2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitWeightIntergrated", True))
            ' The up-down control binds through Text, so the weight value is formatted as a string
            ' for display and parsed from that text when it is written back to the column.
            .WeightValueUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitBindingSource, "DiveKitWeightValue", True))
            .DiveKitCheckBox6.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitMarkerBuoy", True))
            .DiveKitCheckBox4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitTorch01", True))
            .DiveKitCheckBox5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitTorch02", True))
            .DiveKitCheckBox7.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitReel", True))
            .DiveKitCheckBox12.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitSpearGun", True))
            .PriRegCheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKit1stStageRegulator01", True))
            .PriRegCheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKit1stStageRegulator02", True))
            .PriRegCheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKit1stStageRegulator03", True))
            .PriRegCheckBox4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKit1stStageRegulator04", True))
            .PriRegCheckBox5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKit1stStageRegulator05", True))
            .SecRegCheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKit2ndStageRegulator01", True))
            .SecRegCheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKit2ndStageRegulator02", True))
            .SecRegCheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKit2ndStageRegulator03", True))
            .SecRegCheckBox4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKit2ndStageRegulator04", True))
            .SecRegCheckBox5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKit2ndStageRegulator05", True))
            .DiveKitCheckBox9.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitSlate", True))
            .DiveKitCheckBox10.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitCamera", True))
            .DiveKitCheckBox11.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitVideo", True))
            .DiveKitCheckBox8.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitNet", True))
            .DiveKitCheckBox15.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitFlag", True))
            .DiveKitCheckBox14.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitBuddyLine", True))
            .DiveKitCheckBox13.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitScooter", True))
            .DiveKitCheckBox16.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitCPRMask", True))
            .DiveKitCheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitStrobe", True))
            .DepthGuageCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitDepthGuage", True))
            ' The working-pressure text boxes bind Text, so the text the user types is converted
            ' to the column's type only when the binding pushes the value back to the current kit
            ' row.
            .MainTankWPTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitBindingSource, "DiveKitTankWP01", True))
            .MainTankWPTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitBindingSource, "DiveKitTankWP02", True))
            .PonyTankWPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitBindingSource, "DiveKitPonyWP", True))
            .DCTankWPTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitBindingSource, "DiveKitDCWP01", True))
            .DCTankWPTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitBindingSource, "DiveKitDCWP02", True))
            ' The tank sizes go to Labels, which the user cannot edit, so these values only flow
            ' from the row to the screen.
            .PPMainSizeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitBindingSource, "DiveKitTankSize01", True))
            .PPMainSizeLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitBindingSource, "DiveKitTankSize02", True))
            .PPPonySizeLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitBindingSource, "DiveKitPonySize", True))
            .PPDeConSize1Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitBindingSource, "DiveKitDCSize01", True))
            .PPDeConSize2Label.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitBindingSource, "DiveKitDCSize02", True))
            ' The compass tick is bound here, at the end, while its caption is bound near the
            ' start of BindDiveKitLabels. The order within a routine does not matter, because each
            ' binding reads only its own column of the current row.
            .DiveKitCheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", DiveLogVariables.DiveKitBindingSource, "DiveKitCompass", True))


        End With
    End Sub

    ''' <summary>
    ''' Chains the kit-number table to the dive-site source and shows it through its own navigator
    ''' and grid. No Form1 control is bound to it, so its rows are viewed and edited only through
    ''' that grid and navigator.
    ''' </summary>
    Public Sub BindDiveKitNumbers()

        ' This source is chained to the same dive-site source as the other two, so all three child
        ' sources change rows together when the dive site changes.
        DiveLogVariables.DiveKitNumberBindingSource.DataSource = DiveLogVariables.DiveSiteBindingSource
        DiveLogVariables.DiveKitNumberBindingSource.DataMember = "FK_DiveSite_DiveKitNumber"
        With DiveLogVariables.DiveKitNumberBindingNavigator
            .BindingSource = DiveLogVariables.DiveKitNumberBindingSource
            .Dock = System.Windows.Forms.DockStyle.None
            ' Each routine moves its pair 100 to the right and 30 down. This grid at (110,780)
            ' sits just right of the kit grid, which ends at x 110, and the navigator at x 210 is
            ' 110 plus this grid's width of 100. The kit navigator spans y 750 to 775, so this row
            ' at 780 clears it.
            .Location = New System.Drawing.Point(210, 780)
            .Height = 25
            .Width = 300
            .Visible = True
        End With

        ' The grid shares this BindingSource with the navigator above, so moving through rows in
        ' either one moves the same current position.
        With DiveLogVariables.DiveKitNumberDataGridView
            .DataSource = DiveLogVariables.DiveKitNumberBindingSource
            .Width = 100
            .Height = 90
            .Location = New System.Drawing.Point(110, 780)
            .Visible = True
        End With

        ' Only the grid and navigator are added here; this routine adds no data bindings to
        ' Form1's controls.
        With Form1
            .Controls.Add(DiveLogVariables.DiveKitNumberBindingNavigator)
            .Controls.Add(DiveLogVariables.DiveKitNumberDataGridView)

        End With

    End Sub
    ''' <summary>
    ''' Chains the labels table to the dive-site source and binds the Text captions of the kit
    ''' controls to it. The wording shown beside each tick box therefore comes from the current dive
    ''' site's labels row, while the tick itself comes from the kit row bound in BindDiveKit.
    ''' </summary>
    Public Sub BindDiveKitLabels()
        DiveLogVariables.DiveKitLabelsBindingSource.DataSource = DiveLogVariables.DiveSiteBindingSource
        ' As with the other two sources, this relation name must exist in the dive-site data, and
        ' that data must be loaded before this line, or the source cannot find its rows.
        DiveLogVariables.DiveKitLabelsBindingSource.DataMember = "FK_DiveSite_DiveKitLabels"
        With DiveLogVariables.DiveKitLabelsBindingNavigator
            .BindingSource = DiveLogVariables.DiveKitLabelsBindingSource
            .Dock = System.Windows.Forms.DockStyle.None
            ' This is the third step of the layout: the navigator at (310,810) starts where the
            ' grid below ends (210 plus 100), and the grid sits just right of the kit-number grid
            ' and 5 pixels below the kit-number navigator, which ends at y 805.
            .Location = New System.Drawing.Point(310, 810)
            .Height = 25
            .Width = 300
            .Visible = True
        End With

        With DiveLogVariables.DiveKitLabelsDataGridView
            .DataSource = DiveLogVariables.DiveKitLabelsBindingSource
            .Width = 100
            .Height = 90
            .Location = New System.Drawing.Point(210, 810)
            .Visible = True
        End With
        ' The labels grid and navigator go onto Form1 in the same way as the other two pairs, and
        ' then the caption bindings are attached to the controls BindDiveKit already bound.
        With Form1
            .Controls.Add(DiveLogVariables.DiveKitLabelsBindingNavigator)
            .Controls.Add(DiveLogVariables.DiveKitLabelsDataGridView)
            ' This binds Text rather than Checked, so each control can hold this binding alongside
            ' its BindDiveKit binding; a second Checked binding on the same control would be
            ' rejected.
            .HoodCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitHood", True))
            .MaskCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitMask", True))
            .SnorkelCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitSnorkel", True))
            ' The suit radio buttons take their captions from the labels row as well, using the
            ' same column names that BindDiveKit uses for their flags, but the names are looked up
            ' in the labels table here.
            .DiveSuitRadioButton1.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitSwim", True))
            .DiveSuitRadioButton2.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitHalfWet", True))
            .DiveSuitRadioButton3.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitFullWet", True))
            .DiveSuitRadioButton4.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitSemiDry", True))
            .DiveSuitRadioButton5.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitDry", True))
            .ThermalsCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitThermals", True))
            .DiveKitCheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitCompass", True))
            .GlovesCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitGloves", True))
            .MittensCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitMittens", True))
            .SPGCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitSPG", True))
            .DiveKitCheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitComputer", True))
            .KnifeCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitKnife", True))
            .BootsCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitBoots", True))
            .FinsCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitFins", True))
            .BCDCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitBCD", True))
            .MainTankCheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitTank01", True))
            .MainTankCheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitTank02", True))
            .PonyTankCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitPony", True))
            .DeconTank1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitDC01", True))
            .DeconTank2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitDC02", True))
            .WeightCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitWeights", True))
            ' These names are looked up in the labels table only, so each must match that table's
            ' own column name, even where the kit-table column for the same control is spelled
            ' differently.
            .DiveKitCheckBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitMarkBuoy", True))
            .DiveKitCheckBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitTorch01", True))
            .DiveKitCheckBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitTorch02", True))
            .DiveKitCheckBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitReel", True))
            .DiveKitCheckBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitSpearGun", True))
            ' The five first-stage and five second-stage regulator boxes are captioned in the same
            ' order as their Checked bindings in BindDiveKit, so regulator slot 01 through 05
            ' keeps the same control in both tables.
            .PriRegCheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKit1stStageRegulator01", True))
            .PriRegCheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKit1stStageRegulator02", True))
            .PriRegCheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKit1stStageRegulator03", True))
            .PriRegCheckBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKit1stStageRegulator04", True))
            .PriRegCheckBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKit1stStageRegulator05", True))
            .SecRegCheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKit2ndStageRegulator01", True))
            .SecRegCheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKit2ndStageRegulator02", True))
            .SecRegCheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKit2ndStageRegulator03", True))
            .SecRegCheckBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKit2ndStageRegulator04", True))
            .SecRegCheckBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKit2ndStageRegulator05", True))
            .DiveKitCheckBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitSlate", True))
            .DiveKitCheckBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitCamera", True))
            .DiveKitCheckBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitVideo", True))
            .DiveKitCheckBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitNet", True))
            .DiveKitCheckBox15.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitFlag", True))
            .DiveKitCheckBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitBuddyLine", True))
            .DiveKitCheckBox13.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitScooter", True))
            .DiveKitCheckBox16.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitCPRMask", True))
            .DiveKitCheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitStrobe", True))
            ' The depth-gauge caption is the last binding. Like every binding in this block, it
            ' uses formatting, so the caption column's value is converted to a string for the
            ' control's Text.
            .DepthGuageCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", DiveLogVariables.DiveKitLabelsBindingSource, "DiveKitDepthGuage", True))

        End With
    End Sub

End Module
