Imports System.Drawing.Printing
Imports System.Reflection

''' <summary>
''' Under Mono a document's pages are drawn from the paper's corner whatever its OriginAtMargins,
''' and a preview control keeps the print controller it gives a document: the next preview of that
''' document then renders into the first control's pages, and Print() into a preview. The status
''' window a preview shows while it renders takes the focus from the form for good. Each print job
''' of the program runs through this controller (Attach at BeginPrint): it renders the pages with
''' the preview's own controller and no status window, sets the origin of every page at the
''' margins and, when the job ends, gives the document back a controller of its own, as .NET does
''' after a preview.
''' </summary>
Friend Class OriginAtMarginsPrintController
    Inherits PrintController

    Private ReadOnly aController As PrintController
    Private ReadOnly aDocumentController As PrintController

    Private Sub New(ByVal aController As PrintController, ByVal aDocumentController As PrintController)
        Me.aController = aController
        Me.aDocumentController = aDocumentController
    End Sub

    Friend Shared Sub Attach(ByVal aDocument As PrintDocument)
        If Type.GetType("Mono.Runtime") Is Nothing OrElse aDocument.PrintController Is Nothing OrElse TypeOf aDocument.PrintController Is OriginAtMarginsPrintController Then
            Return
        End If
        Dim aController As PrintController = aDocument.PrintController
        If TypeOf aController Is PrintControllerWithStatusDialog Then
            Dim aPreviewController = GetType(PrintControllerWithStatusDialog).GetField("underlyingController", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(aController)
            aDocument.PrintController = New OriginAtMarginsPrintController(aPreviewController, New StandardPrintController)
        Else
            aDocument.PrintController = New OriginAtMarginsPrintController(aController, aController)
        End If
    End Sub

    Public Overrides ReadOnly Property IsPreview As Boolean
        Get
            Return aController.IsPreview
        End Get
    End Property

    Public Overrides Sub OnStartPrint(ByVal document As PrintDocument, ByVal e As PrintEventArgs)
        aController.OnStartPrint(document, e)
    End Sub

    Public Overrides Function OnStartPage(ByVal document As PrintDocument, ByVal e As PrintPageEventArgs) As Graphics
        Dim aGraphics As Graphics = aController.OnStartPage(document, e)
        If aGraphics IsNot Nothing AndAlso document.OriginAtMargins Then
            aGraphics.TranslateTransform(e.PageSettings.Margins.Left, e.PageSettings.Margins.Top)
        End If
        Return aGraphics
    End Function

    Public Overrides Sub OnEndPage(ByVal document As PrintDocument, ByVal e As PrintPageEventArgs)
        aController.OnEndPage(document, e)
    End Sub

    Public Overrides Sub OnEndPrint(ByVal document As PrintDocument, ByVal e As PrintEventArgs)
        aController.OnEndPrint(document, e)
        document.PrintController = aDocumentController
    End Sub

End Class
