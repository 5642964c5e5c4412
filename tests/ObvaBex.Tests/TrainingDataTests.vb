Imports ObvaBex
Imports Xunit

Public Class TrainingDataTests

    ''' <summary>
    ''' A tick on a training check box of the organisation chosen in the training combo is written
    ''' by DoSaveDatabase and read back by a fresh DoConnectDatabase, on that organisation's row only.
    ''' </summary>
    <Fact>
    Public Sub TrainingTickIsSavedForTheChosenOrganisation()
        Dim f As Form1 = TestHost.StartForm()
        Try
            f.Activate()
            If Not f.TrainingPanel.Visible Then f.TrainingPannelButton.Focus() : f.TrainingPannelButton.PerformClick()
            f.SetOrganizationTrainingComboBox.SelectedIndex = f.SetOrganizationTrainingComboBox.FindStringExact("PADI")
            f.SetCategoryTrainingComboBox.SelectedItem = "Recreational"
            Assert.True(f.RecTrainingPanelPanel.Visible)
            Assert.True(f.RecQualCheckBox07.Visible)
            ' As the diver does it: the click focuses the box, and the binding takes the tick when the
            ' focus moves on to the Save button (Mono's Form.Validate in DoSaveDatabase does nothing).
            f.RecQualCheckBox07.Focus()
            Assert.True(f.RecQualCheckBox07.Focused)
            f.RecQualCheckBox07.Checked = True
            TestHost.MessageBoxTexts.Clear()

            f.SaveDatabaseButton.Focus()
            Assert.True(f.SaveDatabaseButton.Focused)
            f.SaveDatabaseButton.PerformClick()
            Calcs.DoConnectDatabase()

            Assert.Empty(TestHost.MessageBoxTexts)
            Dim ticked = A_TrainingRecordACCESSDatabaseDataSet.TrainingCheckBox_Rec.Where(Function(r) r.Rec007).Select(Function(r) r.Organization)
            Assert.Equal({"PADI"}, ticked)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' The template's QualType rows fill the organisation combo; the index DoLoadSettings takes from
    ''' the default settings selects one of them, and DoDiveOrganization offers the categories ticked
    ''' on that organisation's row.
    ''' </summary>
    <Fact>
    Public Sub TemplateOrganisationsFillTheOrganisationCombo()
        Dim f As Form1 = TestHost.StartForm()
        Try
            Dim combo = f.SetOrganizationTrainingComboBox
            Dim names = Enumerable.Range(0, combo.Items.Count).Select(Function(i) combo.GetItemText(combo.Items(i))).ToList()
            Assert.Equal(A_TrainingRecordACCESSDatabaseDataSet.QualType.Count, names.Count)
            Assert.Subset(New HashSet(Of String)(names), New HashSet(Of String)({"PADI", "BSAC", "SSI", "NAUI", "None"}))

            Assert.Equal(ObvaBex.My.MySettings.Default.Organization, combo.SelectedIndex)
            Dim row = A_TrainingRecordACCESSDatabaseDataSet.QualType.Single(Function(q) q.Organization = combo.Text)
            Dim expected As New List(Of String)
            If row.Commercial Then expected.Add("Commercial")
            If row.Recreational Then expected.Add("Recreational")
            If row.Profesional Then expected.Add("Profesional")
            If row.Tecnical Then expected.Add("Tecnical")
            If row.Cave Then expected.Add("Cave")
            If row.Specialities Then expected.Add("Specialities")
            Assert.NotEmpty(expected)
            Assert.Equal(expected, f.SetCategoryTrainingComboBox.Items.Cast(Of String)())
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' A qualification row is hidden on its own empty caption in the organisation's label table;
    ''' an empty first recreational caption hides no row of another category.
    ''' </summary>
    <Theory>
    <InlineData("Commercial", "Com", "ComQualCheckBox")>
    <InlineData("Profesional", "Pro", "ProQualCheckBox")>
    <InlineData("Tecnical", "Tec", "TecQualCheckBox")>
    <InlineData("Cave", "Cav", "CavQualCheckBox")>
    <InlineData("Specialities", "Spec", "SpecCheckBox")>
    Public Sub QualificationRowIsHiddenOnItsOwnEmptyCaption(category As String, table As String, box As String)
        Dim f As Form1 = TestHost.StartForm()
        Try
            f.Activate()
            If Not f.TrainingPanel.Visible Then f.TrainingPannelButton.Focus() : f.TrainingPannelButton.PerformClick()
            f.SetOrganizationTrainingComboBox.SelectedIndex = f.SetOrganizationTrainingComboBox.FindStringExact("PADI")
            Dim captions = Function(t As String) A_TrainingRecordACCESSDatabaseDataSet.Tables("TrainingCheckBoxLabel_" & t).Select("Organization = 'PADI'")(0)
            captions("Rec")("Rec001") = ""
            captions(table)(table & "013") = ""
            f.SetCategoryTrainingComboBox.SelectedItem = category
            Assert.True(f.Controls.Find(box & "12", True).Single().Visible)
            Assert.False(f.Controls.Find(box & "13", True).Single().Visible)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

End Class
