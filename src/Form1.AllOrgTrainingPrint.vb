' Prints or previews the all-organisation training document from two button handlers. Both copy
' printer and page settings from LogPrintDocument onto AllOrgTrainingPrintDocument first, so
' output follows the log document's setup. Printing requires registration; preview does not.
#Region "Imports"

Imports System.Math
Imports System.Drawing.Printing
Imports System.Data.SqlServerCe

#End Region

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents LogPrintDocument As System.Drawing.Printing.PrintDocument

#Region "All Org Training Printing"

    Private Sub PrintAllOrgTrainingButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PrintAllOrgTrainingButton.Click
        ' The handler acts only while the button has focus, so a Click raised without focus does
        ' nothing.
        If PrintAllOrgTrainingButton.Focused Then
            If DiveLogVariables.IsRegistered Then
                AllOrgTrainingPrintDocument.PrinterSettings = LogPrintDocument.PrinterSettings
                AllOrgTrainingPrintDocument.DefaultPageSettings = LogPrintDocument.DefaultPageSettings
                AllOrgTrainingPrintDocument.Print()
            Else
                Calcs.DoUnregisterdMessage()
            End If
        End If
    End Sub

    Private Sub AllTrainingPreviewButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AllTrainingPreviewButton.Click
        If AllTrainingPreviewButton.Focused Then
            ' The preview window opens at this form's current position.
            My.Forms.PrintPreviewForm.Location = Me.Location
            AllOrgTrainingPrintDocument.PrinterSettings = LogPrintDocument.PrinterSettings
            AllOrgTrainingPrintDocument.DefaultPageSettings = LogPrintDocument.DefaultPageSettings
            My.Forms.PrintPreviewForm.PrintPreviewControl.Document = AllOrgTrainingPrintDocument
            ' The preview control re-renders so it shows the newly assigned document.
            My.Forms.PrintPreviewForm.PrintPreviewControl.InvalidatePreview()
            If My.Forms.PrintPreviewForm.ShowDialog = DialogResult.OK Then
            End If
        End If
    End Sub

#End Region

End Class
