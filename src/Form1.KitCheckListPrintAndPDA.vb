Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Printing "
    ''' <summary>
    ''' Prints only the kit rows ticked KitAddToCheckList, as a four-column table. Everything is
    ''' drawn on this one page.
    ''' </summary>
    Private Sub PrintKitCheckLitsDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintKitCheckLitsDocument.PrintPage

        e.Graphics.Transform.Reset() 'puts page starting point in top left corner of printable area on page.

        Calcs.DoResetFonts()
        e.Graphics.PageScale = 1.0
        'resets scale of page back to 1.

        If PrintBorderCheckBox.Checked = True Then
            If LogPrintDocument.DefaultPageSettings.PaperSize.Width > 555 Then
                e.Graphics.DrawPath(Black02, aPageRightEdgePath)
            Else
            End If
            If LogPrintDocument.DefaultPageSettings.PaperSize.Height > 830 Then
                e.Graphics.DrawPath(Black02, aPageBottomEdgePath)
            Else
            End If
        Else
        End If


        If PrintUpSideDownCheckBox.Checked = True Then
            ' Translate first, then rotate: a 180 degree turn about the origin alone would put
            ' every later drawing at negative coordinates, off the page. The border above is drawn
            ' before this, so it is never flipped.
            e.Graphics.TranslateTransform(aMaxPrintWidth, aMaxPrintHight) 'AutoRotate Printing
            e.Graphics.RotateTransform(180.0F) 'upside down
        Else
        End If


        ' The watermark moves against the margins. For example, a left margin of 100 puts it at x
        ' 0.
        e.Graphics.DrawImage(My.Resources.WaterMark, 100 - LogPrintDocument.DefaultPageSettings.Margins.Left, 200 - LogPrintDocument.DefaultPageSettings.Margins.Top)

        If PrintMarginRadioButton1.Checked = True Then
            ' Subtracting the margin keeps the start point fixed on the paper whatever margin is
            ' set.
            X_Start = (79) - LogPrintDocument.DefaultPageSettings.Margins.Left
            Y_Start = (16) - LogPrintDocument.DefaultPageSettings.Margins.Top
            If PrintPunchHolesCheckBox.Checked = True Then
                ' Three punch holes, 278 apart, at y 120, 398 and 676, from x 20.
                e.Graphics.TranslateTransform(1.0F * (20), 1.0F * (120))
                e.Graphics.DrawPath(DarkBlue01, aPunchHolePath)
                e.Graphics.TranslateTransform(1.0F * (0), 1.0F * (278))
                e.Graphics.DrawPath(DarkBlue01, aPunchHolePath)
                e.Graphics.TranslateTransform(1.0F * (0), 1.0F * (278))
                e.Graphics.DrawPath(DarkBlue01, aPunchHolePath)
                ' This undoes the moves above (120 + 278 + 278 = 676) so the check list is drawn
                ' from the unshifted origin. Keep it in step if the hole spacing changes.
                e.Graphics.TranslateTransform(1.0F * (-20), 1.0F * (-676))
            End If
        Else
            'Landscape + negative left & top margin
            X_Start = (16) - LogPrintDocument.DefaultPageSettings.Margins.Left
            Y_Start = (16) - LogPrintDocument.DefaultPageSettings.Margins.Top
            If PrintPunchHolesCheckBox.Checked = True Then
                ' The landscape holes use the same spacing, moved to x 500.
                e.Graphics.TranslateTransform(1.0F * (500), 1.0F * (120))
                e.Graphics.DrawPath(DarkBlue01, aPunchHolePath)
                e.Graphics.TranslateTransform(1.0F * (0), 1.0F * (278))
                e.Graphics.DrawPath(DarkBlue01, aPunchHolePath)
                e.Graphics.TranslateTransform(1.0F * (0), 1.0F * (278))
                e.Graphics.DrawPath(DarkBlue01, aPunchHolePath)
                ' This undoes the landscape moves (120 + 278 + 278 = 676) in the same way.
                e.Graphics.TranslateTransform(1.0F * (-500), 1.0F * (-676))
            End If
        End If
        ' Only the start point is scaled. The column offsets and the 18 row step added below are
        ' not, so a scale other than 1 shifts the table without resizing it.
        Y_Start = (Y_Start * aPageScale)
        X_Start = (X_Start * aPageScale)


        aRowCount2 = KitTypeDataGridView.RowCount
        aNewCarageReturn = 18
        e.Graphics.DrawString("Equipment Check List", aFont18b, Brushes.Black, X_Start + (150), Y_Start + (0))
        Y_Start = Y_Start + (30)

        e.Graphics.DrawString("Kit Number", aFont8, Brushes.Black, New Rectangle(X_Start + (4), Y_Start + (0), 110, 18))
        e.Graphics.DrawString("Make", aFont8, Brushes.Black, New Rectangle(X_Start + (114), Y_Start + (0), 135, 18))
        e.Graphics.DrawString("Model", aFont8, Brushes.Black, New Rectangle(X_Start + (240), Y_Start + (0), 180, 18))
        e.Graphics.DrawString("Serial", aFont8, Brushes.Black, New Rectangle(X_Start + (410), Y_Start + (0), 100, 18))
        'Draw a line below the titles so we know it is column titles
        e.Graphics.DrawLine(Pens.Gray, X_Start + (0), Y_Start + aNewCarageReturn - (4), X_Start + (490), Y_Start + aNewCarageReturn - (4))
        ' The last row of the kit type grid is never printed. With one row or none, nothing is
        ' listed under the header.
        ' The kit type and item on show are put back once the list is drawn.
        Dim aSavedKitTypeIndex As Integer = KitTypeComboBox.SelectedIndex
        Dim aSavedKitRowIndex As Integer = KitDetailsBindingSource.Position
        For aRowNumber2 = 0 To aRowCount2 - 2
            ' The detail grid is read right after this selection changes, so RowCount must already
            ' reflect the newly selected kit type.
            KitTypeComboBox.SelectedIndex = aRowNumber2
            aRowCount = KitDetailsDataGridView.RowCount
            ' The last row of each detail grid is skipped.
            For aRowNumber = 0 To aRowCount - 2
                If KitDetailsDataGridView.Rows(aRowNumber).Cells("KitAddToCheckList").Value = True Then
                    ' Y is advanced before drawing, so the first row sits 18 below the header.
                    ' Each cell's lines run from Y - 4 to Y + 14, so they join the previous row
                    ' with no gap.
                    Y_Start = Y_Start + aNewCarageReturn
                    'Draw a line down the left edge of column 1
                    e.Graphics.DrawLine(Pens.Gray, X_Start + (0), Y_Start - (4), X_Start + (0), Y_Start + aNewCarageReturn - (4))
                    e.Graphics.DrawString(KitDetailsDataGridView.Rows(aRowNumber).Cells("KitTypeAndNumber").Value.ToString, aFont8, Brushes.DarkBlue, New Rectangle(X_Start + (4), Y_Start + (0), 110, 18), FormatTextLeft)
                    'Draw a line down the left edge of column 2
                    e.Graphics.DrawLine(Pens.Gray, X_Start + (114), Y_Start - (4), X_Start + (114), Y_Start + aNewCarageReturn - (4))
                    e.Graphics.DrawString(KitDetailsDataGridView.Rows(aRowNumber).Cells("KitMake").Value.ToString, aFont8, Brushes.DarkBlue, New Rectangle(X_Start + (114), Y_Start + (0), 135, 18))
                    'Draw a line down the left edge of column 3
                    e.Graphics.DrawLine(Pens.Gray, X_Start + (240), Y_Start - (4), X_Start + (240), Y_Start + aNewCarageReturn - (4))
                    e.Graphics.DrawString(KitDetailsDataGridView.Rows(aRowNumber).Cells("KitModel").Value.ToString, aFont8, Brushes.DarkBlue, New Rectangle(X_Start + (240), Y_Start + (0), 180, 18))
                    'Draw a line down the left edge of column 4
                    e.Graphics.DrawLine(Pens.Gray, X_Start + (410), Y_Start - (4), X_Start + (410), Y_Start + aNewCarageReturn - (4))
                    e.Graphics.DrawString(KitDetailsDataGridView.Rows(aRowNumber).Cells("KitSerialNumber").Value.ToString, aFont8, Brushes.DarkBlue, New Rectangle(X_Start + (410), Y_Start + (0), 100, 18))
                    'Draw a line down the right edge of column 4
                    e.Graphics.DrawLine(Pens.Gray, X_Start + (490), Y_Start - (4), X_Start + (490), Y_Start + aNewCarageReturn - (4))

                    'Draw a line across the bottom of row
                    e.Graphics.DrawLine(Pens.Gray, X_Start + (0), Y_Start + aNewCarageReturn - (4), X_Start + (490), Y_Start + aNewCarageReturn - (4))

                End If

            Next
        Next
        KitTypeComboBox.SelectedIndex = aSavedKitTypeIndex
        KitDetailsBindingSource.Position = aSavedKitRowIndex
    End Sub
#End Region
#Region "PDA I/O Sync"


    Private Sub PDADatabaseLocationButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PDADatabaseLocationButton.Click

        OpenFileDialog.FileName = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        OpenFileDialog.Filter = "All Files (*.*) | *.*"
        If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            aPDASyncFileName = OpenFileDialog.FileName
            My.Settings.aPDASyncFilePath = aPDASyncFileName
            PDASyncListBox.Enabled = True

        End If

    End Sub
    Private Sub PDA_To_Temp_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PDA_To_Temp_Button.Click
        'Send data from PDA to Temp
        If PDA_To_Temp_Button.Focused = True Then
            OpenFileDialog.Filter = "DiveLog.sdf | DiveLog.sdf"
            If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                aPDASyncFileName = OpenFileDialog.FileName
                ' The PDA Sync File folder under My Documents must already exist, because FileCopy
                ' does not create folders. An existing sync copy is replaced.
                aPDASyncFileCopy = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\My Dive Documents\PDA Sync File\DiveLog.sdf"
                FileCopy(aPDASyncFileName, aPDASyncFileCopy)
                PDASyncListBox.Enabled = True
                ConnectPDALog_Database()
            End If
        End If

    End Sub
    Private Sub Temp_To_PDA_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Temp_To_PDA_Button.Click
        'Send data from temp to PDA

        If Temp_To_PDA_Button.Focused = True Then
            ' The sync view is cleared and disabled before the dialog, so it stays empty even if
            ' the save is cancelled.
            PDASyncSiteTableAdapter.Dispose()
            PDASyncDataSet.Clear()
            PDASyncListBox.Enabled = False
            NewFileDialog.Filter = "DiveLog.sdf | DiveLog.sdf"
            If NewFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                aPDASyncFileName = NewFileDialog.FileName
                aPDASyncFileCopy = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\My Dive Documents\PDA Sync File\DiveLog.sdf"
                ' This is the reverse of the PDA to Temp copy: the local sync copy overwrites the
                ' chosen file.
                FileCopy(aPDASyncFileCopy, aPDASyncFileName)
            End If
        End If

    End Sub
    Private Sub ExportToPDAButton01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToPDAButton01.Click
        If ExportToPDAButton01.Focused = True Then
            DoExportToPDA()
        End If 'Sent To PDA Button Focused
    End Sub 'ExportToPDAButton01_Click
    Private Sub TempFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TempFileButton.Click
        If TempFileButton.Focused = True Then
            ' Reconnects to the existing local copy without copying anything from the handheld.
            aPDASyncFileCopy = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\My Dive Documents\PDA Sync File\DiveLog.sdf"
            ConnectPDALog_Database()
        End If
    End Sub
    Private Sub NewPDALogButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewPDALogButton.Click
        If NewPDALogButton.Focused Then
            ' A site, a kit row and a profile row are each added and committed in this order.
            PDASyncSiteBindingNavigator.AddNewItem.PerformClick() 'Add new site in PDASyncSiteBindingNavigator form 
            PDASyncSiteBindingSource.EndEdit() 'Saves new site in PDASyncSiteBindingNavigator form
            PDASyncSiteBindingNavigator.MoveFirstItem.PerformClick()
            PDASyncKitBindingNavigator.AddNewItem.PerformClick() 'makes new row visible to enter data.
            PDASyncKitBindingSource.EndEdit() 'save the new added row above
            PDASyncProfileBindingNavigator.AddNewItem.PerformClick() 'Add one new row
            PDASyncProfileBindingSource.EndEdit() 'save one added row above.
        End If
    End Sub 'NewPDALogButton_Click
    Private Sub ExportToPDAButton02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToPDAButton02.Click
        If ExportToPDAButton02.Focused = True Then
            PDASyncSiteBindingNavigator.AddNewItem.PerformClick() 'Add new site in PDASyncSiteBindingNavigator form 
            PDASyncSiteBindingSource.EndEdit() 'Saves new site in PDASyncSiteBindingNavigator form
            ' The same site, kit and profile rows are added first so DoExportToPDA sees them.
            PDASyncSiteBindingNavigator.MoveFirstItem.PerformClick()
            PDASyncKitBindingNavigator.AddNewItem.PerformClick() 'makes new row visible to enter data.
            PDASyncKitBindingSource.EndEdit() 'save the new added row above
            PDASyncProfileBindingNavigator.AddNewItem.PerformClick() 'Add one new row
            PDASyncProfileBindingSource.EndEdit() 'save one added row above.
            DoExportToPDA()
        End If
    End Sub 'ExportToPDAButton02_Click
    Private Sub ExportToPDAButton03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToPDAButton03.Click
        If ExportToPDAButton03.Focused = True Then
            PDASyncSiteBindingNavigator.AddNewItem.PerformClick() 'Add new site in PDASyncSiteBindingNavigator form 
            PDASyncSiteBindingSource.EndEdit() 'Saves new site in PDASyncSiteBindingNavigator form
            PDASyncSiteBindingNavigator.MoveFirstItem.PerformClick()
            PDASyncKitBindingNavigator.AddNewItem.PerformClick() 'makes new row visible to enter data.
            PDASyncKitBindingSource.EndEdit() 'save the new added row above
            PDASyncProfileBindingNavigator.AddNewItem.PerformClick() 'Add one new row
            PDASyncProfileBindingSource.EndEdit() 'save one added row above.
            DoExportToPDA()
            ' After exporting, the main log moves to the next dive site, so repeated clicks export
            ' sites one after another.
            DiveSiteBindingNavigator.MoveNextItem.PerformClick()
        End If
    End Sub 'ExportToPDAButton03_Click
#End Region
#Region " Form "
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents NewFileDialog As System.Windows.Forms.SaveFileDialog
#End Region
End Class
