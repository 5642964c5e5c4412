Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


    Friend WithEvents ImportMaxDepthFLabel As System.Windows.Forms.Label
    Friend WithEvents ImportTimeOutLabel As System.Windows.Forms.Label
    Friend WithEvents ImportListBox As System.Windows.Forms.ListBox
    Friend WithEvents ImportLabel7 As System.Windows.Forms.Label
    Friend WithEvents ImportLabel10 As System.Windows.Forms.Label
    Friend WithEvents ImportBottomFTempLabel As System.Windows.Forms.Label
    Friend WithEvents ImportLabel9 As System.Windows.Forms.Label
    Friend WithEvents ImportLabel3 As System.Windows.Forms.Label
    Friend WithEvents ImportSurfaceFTempLabel As System.Windows.Forms.Label
    Friend WithEvents ImportLabel5 As System.Windows.Forms.Label
    Friend WithEvents ImportBottomTimeLabel As System.Windows.Forms.Label
    Friend WithEvents ImportLabel8 As System.Windows.Forms.Label
    Friend WithEvents ImportLabel6 As System.Windows.Forms.Label
    Friend WithEvents ImportSILabel As System.Windows.Forms.Label
    Friend WithEvents ImportTimeInLabel As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents ImportLocationPanel As System.Windows.Forms.Panel
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents DiveComputerModelComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DiveComputerMakesComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents DatabaseLocationLabel As System.Windows.Forms.Label
    Friend WithEvents DatabaseLocationButton As System.Windows.Forms.Button
    Friend WithEvents DownloaddPanel As System.Windows.Forms.Panel
    Friend WithEvents PhotosPanel As System.Windows.Forms.Panel
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents PhotoNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhotoNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents RemovePhotoLinkButton As System.Windows.Forms.Button
    Friend WithEvents AddPhotoLinkButton As System.Windows.Forms.Button
    Friend WithEvents PhotoNotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhotoListPanel As System.Windows.Forms.Panel
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents PhotosListBox As System.Windows.Forms.ListBox
    Friend WithEvents PhotosPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents SiteButton As System.Windows.Forms.Button
    Friend WithEvents KitButton As System.Windows.Forms.Button
    Friend WithEvents ProfileButton As System.Windows.Forms.Button
    Friend WithEvents PrintButton As System.Windows.Forms.Button
    Friend WithEvents ImportButton As System.Windows.Forms.Button
    Friend WithEvents DownloadButton As System.Windows.Forms.Button
    Friend WithEvents PhotosButton As System.Windows.Forms.Button
    Friend WithEvents DiveSiteBindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DiveSiteBindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DiveSiteBindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DiveSiteBindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DiveSiteBindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DiveSiteBindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DiveSiteBindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DiveSiteBindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DiveKitBindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DiveKitBindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DiveKitBindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
#End Region

End Class
