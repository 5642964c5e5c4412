Imports ObvaBex
Imports Xunit

Public Class AddressBookDataTests

    ''' <summary>
    ''' A buddy added with the buddy panel's Add New and named in its boxes is listed under its
    ''' name, written by DoSaveDatabase and read back by a fresh DoConnectDatabase; editing it
    ''' afterwards updates that stored row.
    ''' </summary>
    <Fact>
    Public Sub NewBuddyIsSavedAndAnEditUpdatesItAfterReconnect()
        Dim f As Form1 = TestHost.StartForm()
        Try
            UserFocus(f.BuddyPannelButton)
            f.BuddyPannelButton.PerformClick()
            Assert.True(f.BuddyPanel.Visible)
            f.BuddyListBindingNavigatorAddNewItem.PerformClick()
            UserFocus(f.BuddyFirstNameTextBox)
            f.BuddyFirstNameTextBox.Text = "Ann"
            UserFocus(f.BuddyLastNameTextBox)
            f.BuddyLastNameTextBox.Text = "Diver"
            UserFocus(f.BuddyListBox)
            Assert.Contains("Ann Diver", f.BuddyListBox.Items.Cast(Of System.Data.DataRowView)().Select(Function(r) CStr(r("BuddyFirstAndLastName"))))
            Dim buddy = CType(BuddyDetailsBindingSource.Current, System.Data.DataRowView)
            buddy("BuddyNorthan") = 51.25!
            TestHost.MessageBoxTexts.Clear()

            Calcs.DoSaveDatabase()
            Calcs.DoConnectDatabase()

            Assert.Empty(TestHost.MessageBoxTexts)
            Dim saved = A_BuddyACCESSDatabaseDataSet.BuddyDetails.Select("BuddyFirstAndLastName = 'Ann Diver'")
            Assert.Single(saved)
            Dim row = CType(saved(0), A_BuddyDetailsACCESSDatabaseDataSet.BuddyDetailsRow)
            Assert.Equal("Diver", row.BuddyLastName)
            Assert.Equal(51.25!, row.BuddyNorthan)

            ' The update command finds the stored row by every original value, dates and
            ' numbers included, so a value that does not survive the round trip fails the save.
            row.BuddyLastName = "Deep"
            Calcs.DoSaveDatabase()
            Calcs.DoConnectDatabase()

            Dim edited = A_BuddyACCESSDatabaseDataSet.BuddyDetails.Select("BuddyFirstAndLastName = 'Ann Diver'")
            Assert.Single(edited)
            Assert.Equal("Deep", CType(edited(0), A_BuddyDetailsACCESSDatabaseDataSet.BuddyDetailsRow).BuddyLastName)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' A kit item added under the kit type the kit panel selects by name is saved and read back
    ''' under that type through FK_KitType_KitDetails.
    ''' </summary>
    <Fact>
    Public Sub NewKitItemIsSavedUnderItsKitType()
        Dim f As Form1 = TestHost.StartForm()
        Try
            f.KitTypeComboBox.Text = "Mask"
            KitDetailsBindingNavigator.AddNewItem.PerformClick()
            Dim item = CType(KitDetailsBindingSource.Current, System.Data.DataRowView)
            item("KitIDNumber") = 7
            item("KitMake") = "Acme"
            item("KitTypeAndNumber") = "Mask  007"
            TestHost.MessageBoxTexts.Clear()

            Calcs.DoSaveDatabase()
            Calcs.DoConnectDatabase()

            Assert.Empty(TestHost.MessageBoxTexts)
            Dim saved = A_KitRecordACCESSDatabaseDataSet.KitDetails.Select("KitMake = 'Acme'")
            Assert.Single(saved)
            Dim row = CType(saved(0), A_DiveKitACCESSDataSet.KitDetailsRow)
            Assert.Equal(7, row.KitIDNumber)
            Assert.Equal("Mask", row.KitTypeRow.DiveKitType)
            Assert.True(row.KitTypeRow.EquipmentTypeLocked)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

End Class
