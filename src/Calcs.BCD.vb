' Chooses which front and rear BCD pictures Form1 shows, from the current state of its hood,
' snorkel, weight, tank and pony controls. DoBCD reads every control once into local flags, then
' runs chains of independent If blocks that each assign a resource image, so the last matching
' block decides the result. The front image starts from a default and at most one hood/snorkel
' block replaces it. The rear image is picked from a single-tank group, which later tank groups
' may overwrite in a fixed order. No state is kept between calls; the two picture boxes hold the
' outcome.
Partial Module Calcs

    ''' <summary>
    ''' Works from a snapshot of the controls taken at the start, so every condition below tests the
    ''' same values; the only effects are on the Visible and Image properties of the two picture
    ''' boxes.
    ''' </summary>
    Public Sub DoBCD()

        Dim ShowsBCDs As Boolean = Form1.BCDCheckBox.Checked
        ' True only when weights are checked and the first weights radio button is selected.
        ' WeightsOnBCD therefore implies WeightPresent, so the combination of WeightsOnBCD without
        ' WeightPresent never needs a block below. With weights checked but the other radio
        ' choice, weights count as present but not on the BCD.
        Dim WeightsOnBCD As Boolean = Form1.WeightCheckBox.Checked And Form1.WeightsRadioButton1.Checked
        ' On its own WeightPresent never changes the picture chosen: when WeightsOnBCD is false,
        ' the blocks for WeightPresent true and false assign identical images. It matters only
        ' because every condition names it, so both of its values must be matched.
        Dim WeightPresent As Boolean = Form1.WeightCheckBox.Checked

        Dim HoodPresent As Boolean = Form1.HoodCheckBox.Checked
        Dim SnorkelPresent As Boolean = Form1.SnorkelCheckBox.Checked

        ' Single and twin come from separate checkboxes, and nothing here prevents both being
        ' true; in that case the twin groups run later and their image wins.
        Dim SingleBCDPresent As Boolean = Form1.MainTankCheckBox1.Checked
        Dim TwinBCDPresent As Boolean = Form1.MainTankCheckBox2.Checked
        ' Pony changes the rear image only together with the single or twin box; pony alone leaves
        ' the single-group choice in place.
        Dim PonyPresent As Boolean = Form1.PonyTankCheckBox.Checked


        If ShowsBCDs = True Then

            'Assume NO weight integration
            'FRONT IMAGE
            Form1.FrontBCDPictureBox.Visible = True
            ' Default front image for no hood and no snorkel. Because no later block matches when
            ' both hood and snorkel are off, it also stays when weights are checked but not on the
            ' BCD.
            Form1.FrontBCDPictureBox.Image = My.Resources.FrontBCD

            ' Second default: with weights on the BCD and neither hood nor snorkel, no later block
            ' matches, so this image remains.
            If WeightsOnBCD = True Then
                Form1.FrontBCDPictureBox.Image = My.Resources.FrontBCDWeight
            End If

            ' The hood/snorkel blocks are mutually exclusive, so at most one fires and replaces
            ' the default. These first three cover WeightPresent off; the next three cover weights
            ' checked but placed elsewhere and reuse the same images.
            If HoodPresent = True And SnorkelPresent = False And WeightPresent = False Then
                Form1.FrontBCDPictureBox.Image = My.Resources.FrontBCDHood
            End If

            If HoodPresent = True And SnorkelPresent = True And WeightPresent = False Then
                Form1.FrontBCDPictureBox.Image = My.Resources.FrontBCDHoodSnorkel
            End If

            If HoodPresent = False And SnorkelPresent = True And WeightPresent = False Then
                Form1.FrontBCDPictureBox.Image = My.Resources.FrontBCDSnorkel
            End If


            If HoodPresent = True And SnorkelPresent = False And WeightPresent = True And WeightsOnBCD = False Then
                Form1.FrontBCDPictureBox.Image = My.Resources.FrontBCDHood
            End If


            If HoodPresent = True And SnorkelPresent = True And WeightPresent = True And WeightsOnBCD = False Then
                Form1.FrontBCDPictureBox.Image = My.Resources.FrontBCDHoodSnorkel
            End If

            If HoodPresent = False And SnorkelPresent = True And WeightPresent = True And WeightsOnBCD = False Then
                Form1.FrontBCDPictureBox.Image = My.Resources.FrontBCDSnorkel
            End If

            ' Only weights on the BCD switch to the Weight variants. Example: hood on, snorkel
            ' off, weights checked with the first radio button gives WeightsOnBCD true; the
            ' default becomes FrontBCDWeight, then this block replaces it with FrontBCDWeightHood.
            If HoodPresent = True And SnorkelPresent = False And WeightPresent = True And WeightsOnBCD = True Then
                Form1.FrontBCDPictureBox.Image = My.Resources.FrontBCDWeightHood
            End If


            If HoodPresent = True And SnorkelPresent = True And WeightPresent = True And WeightsOnBCD = True Then
                Form1.FrontBCDPictureBox.Image = My.Resources.FrontBCDWeightHoodSnorkel
            End If


            If HoodPresent = False And SnorkelPresent = True And WeightPresent = True And WeightsOnBCD = True Then
                Form1.FrontBCDPictureBox.Image = My.Resources.FrontBCDWeightSnorkel
            End If

            'REAR IMAGE
            Form1.BackBCDPictureBox.Visible = True
            ' Unlike the front, the rear has no unconditional default. Instead these twelve
            ' single-tank blocks together cover every reachable mix of hood, snorkel,
            ' WeightPresent and WeightsOnBCD, so exactly one fires on each run, even when no tank
            ' checkbox is checked.
            If HoodPresent = False And SnorkelPresent = False And WeightPresent = False Then
                Form1.BackBCDPictureBox.Image = My.Resources.BackBCDSingle
            End If
            If HoodPresent = True And SnorkelPresent = False And WeightPresent = False Then
                Form1.BackBCDPictureBox.Image = My.Resources.BackBCDSingleHood
            End If
            If HoodPresent = True And SnorkelPresent = True And WeightPresent = False Then
                Form1.BackBCDPictureBox.Image = My.Resources.BackBCDSingleHoodSnorkel
            End If
            If HoodPresent = False And SnorkelPresent = True And WeightPresent = False Then
                Form1.BackBCDPictureBox.Image = My.Resources.BackBCDSingleSnorkel
            End If
            ' Weights that are present but not on the BCD reuse the unweighted rear images,
            ' matching the front logic.
            If HoodPresent = False And SnorkelPresent = False And WeightPresent = True And WeightsOnBCD = False Then
                Form1.BackBCDPictureBox.Image = My.Resources.BackBCDSingle
            End If

            If HoodPresent = True And SnorkelPresent = False And WeightPresent = True And WeightsOnBCD = False Then
                Form1.BackBCDPictureBox.Image = My.Resources.BackBCDSingleHood
            End If

            If HoodPresent = True And SnorkelPresent = True And WeightPresent = True And WeightsOnBCD = False Then
                Form1.BackBCDPictureBox.Image = My.Resources.BackBCDSingleHoodSnorkel
            End If

            If HoodPresent = False And SnorkelPresent = True And WeightPresent = True And WeightsOnBCD = False Then
                Form1.BackBCDPictureBox.Image = My.Resources.BackBCDSingleSnorkel
            End If

            ' This block and the three after it are the only single-tank cases that pick a Weight
            ' image, and all of them require WeightsOnBCD.
            If HoodPresent = False And SnorkelPresent = False And WeightPresent = True And WeightsOnBCD = True Then
                Form1.BackBCDPictureBox.Image = My.Resources.BackBCDSingleWeight
            End If

            If HoodPresent = True And SnorkelPresent = False And WeightPresent = True And WeightsOnBCD = True Then
                Form1.BackBCDPictureBox.Image = My.Resources.BackBCDSingleWeightHood
            End If


            If HoodPresent = True And SnorkelPresent = True And WeightPresent = True And WeightsOnBCD = True Then
                Form1.BackBCDPictureBox.Image = My.Resources.BackBCDSingleWeightHoodSnorkel
            End If


            If HoodPresent = False And SnorkelPresent = True And WeightPresent = True And WeightsOnBCD = True Then
                Form1.BackBCDPictureBox.Image = My.Resources.BackBCDSingleWeightSnorkel
            End If

            ' Each later tank group repeats the same twelve conditions and overwrites the
            ' single-tank image, so the order of the groups matters: single with pony, then twin,
            ' then twin with pony. Within a group exactly one block fires.
            If SingleBCDPresent = True And PonyPresent = True Then

                If HoodPresent = False And SnorkelPresent = False And WeightPresent = False Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDSinglePony
                End If
                If HoodPresent = True And SnorkelPresent = False And WeightPresent = False Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDSinglePonyHood
                End If
                If HoodPresent = True And SnorkelPresent = True And WeightPresent = False Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDSinglePonyHoodSnorkel
                End If
                If HoodPresent = False And SnorkelPresent = True And WeightPresent = False Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDSinglePonySnorkel
                End If
                If HoodPresent = False And SnorkelPresent = False And WeightPresent = True And WeightsOnBCD = False Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDSinglePony
                End If
                If HoodPresent = True And SnorkelPresent = False And WeightPresent = True And WeightsOnBCD = False Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDSinglePonyHood
                End If
                If HoodPresent = True And SnorkelPresent = True And WeightPresent = True And WeightsOnBCD = False Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDSinglePonyHoodSnorkel
                End If
                If HoodPresent = False And SnorkelPresent = True And WeightPresent = True And WeightsOnBCD = False Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDSinglePonySnorkel
                End If
                If HoodPresent = False And SnorkelPresent = False And WeightPresent = True And WeightsOnBCD = True Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDSinglePonyWeight
                End If
                If HoodPresent = True And SnorkelPresent = False And WeightPresent = True And WeightsOnBCD = True Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDSinglePonyWeightHood
                End If
                If HoodPresent = True And SnorkelPresent = True And WeightPresent = True And WeightsOnBCD = True Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDSinglePonyWeightHoodSnorkel
                End If
                If HoodPresent = False And SnorkelPresent = True And WeightPresent = True And WeightsOnBCD = True Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDSinglePonyWeightSnorkel
                End If
            End If

            ' Replaces whatever the single or single-with-pony blocks chose. It does not test
            ' SingleBCDPresent or PonyPresent, so with twin checked it fires regardless of those
            ' boxes.
            If TwinBCDPresent = True Then

                If HoodPresent = False And SnorkelPresent = False And WeightPresent = False Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDTwin
                End If
                If HoodPresent = True And SnorkelPresent = False And WeightPresent = False Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDTwinHood
                End If
                If HoodPresent = True And SnorkelPresent = True And WeightPresent = False Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDTwinHoodSnorkel
                End If
                If HoodPresent = False And SnorkelPresent = True And WeightPresent = False Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDTwinSnorkel
                End If
                If HoodPresent = False And SnorkelPresent = False And WeightPresent = True And WeightsOnBCD = False Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDTwin
                End If
                If HoodPresent = True And SnorkelPresent = False And WeightPresent = True And WeightsOnBCD = False Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDTwinHood
                End If
                If HoodPresent = True And SnorkelPresent = True And WeightPresent = True And WeightsOnBCD = False Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDTwinHoodSnorkel
                End If
                If HoodPresent = False And SnorkelPresent = True And WeightPresent = True And WeightsOnBCD = False Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDTwinSnorkel
                End If
                If HoodPresent = False And SnorkelPresent = False And WeightPresent = True And WeightsOnBCD = True Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDTwinWeight
                End If
                If HoodPresent = True And SnorkelPresent = False And WeightPresent = True And WeightsOnBCD = True Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDTwinWeightHood
                End If
                If HoodPresent = True And SnorkelPresent = True And WeightPresent = True And WeightsOnBCD = True Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDTwinWeightHoodSnorkel
                End If
                If HoodPresent = False And SnorkelPresent = True And WeightPresent = True And WeightsOnBCD = True Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDTwinWeightSnorkel
                End If
            End If

            ' Runs after the plain twin group so that the pony variant overrides it. Example: hood
            ' on, snorkel off, weights on the BCD, twin and pony checked. The single group sets
            ' BackBCDSingleWeightHood, the twin group changes it to BackBCDTwinWeightHood, and
            ' this group ends with BackBCDTwinPonyWeightHood.
            If TwinBCDPresent = True And PonyPresent = True Then

                If HoodPresent = False And SnorkelPresent = False And WeightPresent = False Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDTwinPony
                End If
                If HoodPresent = True And SnorkelPresent = False And WeightPresent = False Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDTwinPonyHood
                End If
                If HoodPresent = True And SnorkelPresent = True And WeightPresent = False Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDTwinPonyHoodSnorkel
                End If
                If HoodPresent = False And SnorkelPresent = True And WeightPresent = False Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDTwinPonySnorkel
                End If
                If HoodPresent = False And SnorkelPresent = False And WeightPresent = True And WeightsOnBCD = False Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDTwinPony
                End If
                If HoodPresent = True And SnorkelPresent = False And WeightPresent = True And WeightsOnBCD = False Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDTwinPonyHood
                End If
                If HoodPresent = True And SnorkelPresent = True And WeightPresent = True And WeightsOnBCD = False Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDTwinPonyHoodSnorkel
                End If
                If HoodPresent = False And SnorkelPresent = True And WeightPresent = True And WeightsOnBCD = False Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDTwinPonySnorkel
                End If
                If HoodPresent = False And SnorkelPresent = False And WeightPresent = True And WeightsOnBCD = True Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDTwinPonyWeight
                End If
                If HoodPresent = True And SnorkelPresent = False And WeightPresent = True And WeightsOnBCD = True Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDTwinPonyWeightHood
                End If
                If HoodPresent = True And SnorkelPresent = True And WeightPresent = True And WeightsOnBCD = True Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDTwinPonyWeightHoodSnorkel
                End If
                If HoodPresent = False And SnorkelPresent = True And WeightPresent = True And WeightsOnBCD = True Then
                    Form1.BackBCDPictureBox.Image = My.Resources.BackBCDTwinPonyWeightSnorkel
                End If
            End If

        Else
            'WE DO NOT want ot show the BCDs on screen

            'Make the front and back boxes invisible
            Form1.FrontBCDPictureBox.Visible = False
            ' Only visibility changes here; both Image properties keep whatever was last assigned,
            ' and they are chosen again the next time this runs with the BCD box checked.
            Form1.BackBCDPictureBox.Visible = False

        End If


    End Sub


End Module
