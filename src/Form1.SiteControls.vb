Imports System.Data.SqlClient
Imports System.Data.SqlServerCe

Imports System
Imports System.Drawing.Printing
Imports System.Windows.Forms.PrintPreviewDialog
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D.Matrix
Imports System.Speech
Imports System.Speech.Synthesis

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These fields are WithEvents, so any handler that uses a Handles clause follows the field:
    ''' assigning another control moves those handlers to it, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents Label126 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declared without New, so this stays Nothing until the form's designer setup assigns an
    ''' instance; reading it before that throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents NewSiteButton As System.Windows.Forms.Button
    ''' <summary>
    ''' A ListBox holds items as Object and shows each one's ToString result unless DisplayMember is
    ''' set, so whatever is added decides the visible text.
    ''' </summary>
    Friend WithEvents SiteListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label127 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TextBox never returns Nothing from Text, only an empty string, so reading any of these
    ''' site fields needs no null check.
    ''' </summary>
    Friend WithEvents SiteDescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents SiteWebPageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents SiteEMailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents SitePhoneNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SiteNameLabel As System.Windows.Forms.Label
    Friend WithEvents SiteNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents DiveCommentsTextBox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' A PrintPreviewControl shows nothing while its Document is Nothing; once a PrintDocument is
    ''' assigned, it drives that document's print events to build the preview pages.
    ''' </summary>
    Friend WithEvents LogPrintPreviewControl As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents PPVLabel As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents DiveSiteNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChooseSiteButton As System.Windows.Forms.Button
    Friend WithEvents BuddyClubNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChooseClubButton As System.Windows.Forms.Button
    ''' <summary>
    ''' Hiding, disabling or moving a Panel applies to every control placed inside it, so its
    ''' children change together.
    ''' </summary>
    Friend WithEvents SiteCoordinatePanel As System.Windows.Forms.Panel
    Friend WithEvents SiteMapButton2 As System.Windows.Forms.Button
    ''' <summary>
    ''' These coordinate boxes hold plain strings; Double.TryParse on empty or malformed text
    ''' returns False instead of throwing, while Double.Parse would throw.
    ''' </summary>
    Friend WithEvents SiteAltTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents SiteEastTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents SiteNorthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' Assigning a new Image here does not dispose the previous one, so the code that replaced it
    ''' must dispose the old image itself.
    ''' </summary>
    Friend WithEvents SiteSketchPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents RemoveLinkToSiteSketchButton As System.Windows.Forms.Button
    Friend WithEvents PrintSiteSketchButton As System.Windows.Forms.Button
    Friend WithEvents LinkToSiteSketchButton As System.Windows.Forms.Button
    Friend WithEvents SiteEmergencyNumbersPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' The suffixes 01 to 04 run in parallel with ENumberTextBox01 to 04 below, so code that walks
    ''' them by index must keep the suffixes matched across both sets.
    ''' </summary>
    Friend WithEvents ENumberTextTextBox04 As System.Windows.Forms.TextBox
    Friend WithEvents ENumberTextTextBox03 As System.Windows.Forms.TextBox
    Friend WithEvents ENumberTextTextBox02 As System.Windows.Forms.TextBox
    Friend WithEvents ENumberTextTextBox01 As System.Windows.Forms.TextBox
    Friend WithEvents ENumberTextBox04 As System.Windows.Forms.TextBox
    Friend WithEvents ENumberTextBox03 As System.Windows.Forms.TextBox
    Friend WithEvents ENumberTextBox02 As System.Windows.Forms.TextBox
    Friend WithEvents ENumberTextBox01 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' A PrintDocument raises PrintPage once per page, whether it is printed or previewed. Being
    ''' WithEvents lets a Handles clause receive that event without an explicit AddHandler.
    ''' </summary>
    Friend WithEvents SiteMapPrintDocument As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Like the other WithEvents buttons, a Click handler with a Handles clause on this field moves
    ''' with the field, so the handler stops firing if the field is set to Nothing.
    ''' </summary>
    Friend WithEvents SiteWebLinkButton As System.Windows.Forms.Button
    Friend WithEvents SiteMailToButton As System.Windows.Forms.Button
    Friend WithEvents BuddyWebLinkButton As System.Windows.Forms.Button
End Class
