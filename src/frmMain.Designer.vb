<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.webBrowse = New System.Windows.Forms.WebBrowser
        Me.sb = New System.Windows.Forms.StatusBar
        Me.sbStatus = New System.Windows.Forms.StatusBarPanel
        Me.sbProgress = New System.Windows.Forms.StatusBarPanel
        Me.sbLoading = New System.Windows.Forms.StatusBarPanel
        Me.sbDocType = New System.Windows.Forms.StatusBarPanel
        Me.sbEncryption = New System.Windows.Forms.StatusBarPanel
        Me.txtURL = New System.Windows.Forms.TextBox
        Me.lblAddress = New System.Windows.Forms.Label
        Me.mnu = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNew = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNewClone = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuWindowBlank = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator
        Me.tsMnuOpenDefault = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPrintSetup = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPrintPreview = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuMini = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.tsEdit = New System.Windows.Forms.ToolStripMenuItem
        Me.tsCut = New System.Windows.Forms.ToolStripMenuItem
        Me.tsCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
        Me.tsBtnDeleteText = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator
        Me.tsPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.tsMnuPasteOptions = New System.Windows.Forms.ToolStripMenuItem
        Me.tsMnuPasteClipboard = New System.Windows.Forms.ToolStripMenuItem
        Me.tsMnuPasteCustom = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsSelectAll = New System.Windows.Forms.ToolStripMenuItem
        Me.tsBtnSelectionNone = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.tsMnuCreateLink = New System.Windows.Forms.ToolStripMenuItem
        Me.FavoritesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuProperties = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuStatusBar = New System.Windows.Forms.ToolStripMenuItem
        Me.tsMnuMedium = New System.Windows.Forms.ToolStripMenuItem
        Me.tsMnuLargestText = New System.Windows.Forms.ToolStripMenuItem
        Me.tsMnuLargeText = New System.Windows.Forms.ToolStripMenuItem
        Me.tsMnuMediumText = New System.Windows.Forms.ToolStripMenuItem
        Me.tsMnuSmallText = New System.Windows.Forms.ToolStripMenuItem
        Me.tsMnuSelection = New System.Windows.Forms.ToolStripMenuItem
        Me.tsMnuBold = New System.Windows.Forms.ToolStripMenuItem
        Me.tsMnuItalics = New System.Windows.Forms.ToolStripMenuItem
        Me.tsMnuUnderline = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.bgLogo = New System.ComponentModel.BackgroundWorker
        Me.pic = New System.Windows.Forms.PictureBox
        Me.Command4 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.sbStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbProgress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbLoading, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbDocType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbEncryption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnu.SuspendLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'webBrowse
        '
        Me.webBrowse.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.webBrowse.Location = New System.Drawing.Point(0, 155)
        Me.webBrowse.Name = "webBrowse"
        Me.webBrowse.Size = New System.Drawing.Size(1008, 545)
        Me.webBrowse.TabIndex = 8
        Me.webBrowse.Url = New System.Uri("http://www.portal-alpha.example", System.UriKind.Absolute)
        '
        'sb
        '
        Me.sb.Location = New System.Drawing.Point(0, 683)
        Me.sb.Name = "sb"
        Me.sb.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.sbStatus, Me.sbProgress, Me.sbLoading, Me.sbDocType, Me.sbEncryption})
        Me.sb.ShowPanels = True
        Me.sb.Size = New System.Drawing.Size(1008, 22)
        Me.sb.TabIndex = 1
        '
        'sbStatus
        '
        Me.sbStatus.Name = "sbStatus"
        Me.sbStatus.Text = "Status:"
        Me.sbStatus.Width = 250
        '
        'sbProgress
        '
        Me.sbProgress.Name = "sbProgress"
        Me.sbProgress.Text = "Progress:"
        Me.sbProgress.Width = 250
        '
        'sbLoading
        '
        Me.sbLoading.Name = "sbLoading"
        Me.sbLoading.Text = "Done Loading:"
        Me.sbLoading.Width = 105
        '
        'sbDocType
        '
        Me.sbDocType.Name = "sbDocType"
        Me.sbDocType.Text = "Page Type:"
        Me.sbDocType.Width = 125
        '
        'sbEncryption
        '
        Me.sbEncryption.Name = "sbEncryption"
        Me.sbEncryption.Text = "Encryption:"
        Me.sbEncryption.Width = 125
        '
        'txtURL
        '
        Me.txtURL.AllowDrop = True
        Me.txtURL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtURL.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txtURL.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.AllUrl
        Me.txtURL.BackColor = System.Drawing.Color.White
        Me.txtURL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtURL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtURL.ForeColor = System.Drawing.Color.Black
        Me.txtURL.HideSelection = False
        Me.txtURL.Location = New System.Drawing.Point(270, 117)
        Me.txtURL.Margin = New System.Windows.Forms.Padding(1)
        Me.txtURL.Name = "txtURL"
        Me.txtURL.Size = New System.Drawing.Size(442, 13)
        Me.txtURL.TabIndex = 4
        Me.txtURL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAddress
        '
        Me.lblAddress.AutoSize = True
        Me.lblAddress.BackColor = System.Drawing.Color.Transparent
        Me.lblAddress.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress.ForeColor = System.Drawing.Color.LavenderBlush
        Me.lblAddress.Location = New System.Drawing.Point(0, 57)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(45, 14)
        Me.lblAddress.TabIndex = 5
        Me.lblAddress.Text = "Address:"
        '
        'mnu
        '
        Me.mnu.BackColor = System.Drawing.Color.Transparent
        Me.mnu.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.mnu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.tsEdit, Me.FavoritesToolStripMenuItem, Me.ToolStripComboBox1, Me.ToolStripTextBox1, Me.ToolStripComboBox2, Me.mnuView, Me.mnuHelp})
        Me.mnu.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.mnu.Location = New System.Drawing.Point(0, 705)
        Me.mnu.Name = "mnu"
        Me.mnu.Size = New System.Drawing.Size(1008, 27)
        Me.mnu.TabIndex = 6
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNew, Me.ToolStripSeparator9, Me.mnuOpen, Me.mnuSaveAs, Me.ToolStripSeparator1, Me.mnuPrint, Me.mnuPrintSetup, Me.mnuPrintPreview, Me.ToolStripSeparator6, Me.mnuMini, Me.mnuExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(37, 23)
        Me.mnuFile.Text = "File"
        '
        'mnuNew
        '
        Me.mnuNew.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNewClone, Me.mnuWindowBlank, Me.ToolStripMenuItem6, Me.tsMnuOpenDefault})
        Me.mnuNew.Name = "mnuNew"
        Me.mnuNew.Size = New System.Drawing.Size(177, 22)
        Me.mnuNew.Text = "Open New Window"
        '
        'mnuNewClone
        '
        Me.mnuNewClone.Name = "mnuNewClone"
        Me.mnuNewClone.Size = New System.Drawing.Size(202, 22)
        Me.mnuNewClone.Text = "(URL Clone)"
        '
        'mnuWindowBlank
        '
        Me.mnuWindowBlank.Name = "mnuWindowBlank"
        Me.mnuWindowBlank.Size = New System.Drawing.Size(202, 22)
        Me.mnuWindowBlank.Text = "(Blank)"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(199, 6)
        '
        'tsMnuOpenDefault
        '
        Me.tsMnuOpenDefault.Checked = True
        Me.tsMnuOpenDefault.CheckOnClick = True
        Me.tsMnuOpenDefault.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsMnuOpenDefault.Name = "tsMnuOpenDefault"
        Me.tsMnuOpenDefault.Size = New System.Drawing.Size(202, 22)
        Me.tsMnuOpenDefault.Text = "Open in Default Browser"
        Me.tsMnuOpenDefault.ToolTipText = resources.GetString("tsMnuOpenDefault.ToolTipText")
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(174, 6)
        '
        'mnuOpen
        '
        Me.mnuOpen.Image = My.Resources.Resources.folder_open_16
        Me.mnuOpen.Name = "mnuOpen"
        Me.mnuOpen.Size = New System.Drawing.Size(177, 22)
        Me.mnuOpen.Text = "Open"
        '
        'mnuSaveAs
        '
        Me.mnuSaveAs.Image = My.Resources.Resources.save_161
        Me.mnuSaveAs.Name = "mnuSaveAs"
        Me.mnuSaveAs.Size = New System.Drawing.Size(177, 22)
        Me.mnuSaveAs.Text = "Save As"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(174, 6)
        '
        'mnuPrint
        '
        Me.mnuPrint.Image = My.Resources.Resources.print_16
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.Size = New System.Drawing.Size(177, 22)
        Me.mnuPrint.Text = "Print"
        '
        'mnuPrintSetup
        '
        Me.mnuPrintSetup.Name = "mnuPrintSetup"
        Me.mnuPrintSetup.Size = New System.Drawing.Size(177, 22)
        Me.mnuPrintSetup.Text = "Page Setup"
        '
        'mnuPrintPreview
        '
        Me.mnuPrintPreview.Name = "mnuPrintPreview"
        Me.mnuPrintPreview.Size = New System.Drawing.Size(177, 22)
        Me.mnuPrintPreview.Text = "Print Preview"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(174, 6)
        '
        'mnuMini
        '
        Me.mnuMini.Name = "mnuMini"
        Me.mnuMini.Size = New System.Drawing.Size(177, 22)
        Me.mnuMini.Text = "Minimize"
        '
        'mnuExit
        '
        Me.mnuExit.Image = My.Resources.Resources.Shut_Down_ico_4
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(177, 22)
        Me.mnuExit.Text = "Exit"
        '
        'tsEdit
        '
        Me.tsEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsCut, Me.tsCopy, Me.ToolStripMenuItem4, Me.tsBtnDeleteText, Me.ToolStripMenuItem5, Me.tsPaste, Me.tsMnuPasteOptions, Me.ToolStripSeparator3, Me.tsSelectAll, Me.tsBtnSelectionNone, Me.ToolStripSeparator4, Me.tsMnuCreateLink})
        Me.tsEdit.Name = "tsEdit"
        Me.tsEdit.Size = New System.Drawing.Size(39, 23)
        Me.tsEdit.Text = "Edit"
        '
        'tsCut
        '
        Me.tsCut.Image = My.Resources.Resources.cut_16
        Me.tsCut.Name = "tsCut"
        Me.tsCut.Size = New System.Drawing.Size(220, 22)
        Me.tsCut.Text = "Cut"
        '
        'tsCopy
        '
        Me.tsCopy.Image = My.Resources.Resources.copy_16
        Me.tsCopy.Name = "tsCopy"
        Me.tsCopy.Size = New System.Drawing.Size(220, 22)
        Me.tsCopy.Text = "Copy"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(217, 6)
        '
        'tsBtnDeleteText
        '
        Me.tsBtnDeleteText.Image = My.Resources.Resources.delete_24
        Me.tsBtnDeleteText.Name = "tsBtnDeleteText"
        Me.tsBtnDeleteText.Size = New System.Drawing.Size(220, 22)
        Me.tsBtnDeleteText.Text = "Delete - Selected Text"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(217, 6)
        '
        'tsPaste
        '
        Me.tsPaste.Image = My.Resources.Resources.paste_16
        Me.tsPaste.Name = "tsPaste"
        Me.tsPaste.Size = New System.Drawing.Size(220, 22)
        Me.tsPaste.Text = "Paste"
        '
        'tsMnuPasteOptions
        '
        Me.tsMnuPasteOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsMnuPasteClipboard, Me.tsMnuPasteCustom})
        Me.tsMnuPasteOptions.Name = "tsMnuPasteOptions"
        Me.tsMnuPasteOptions.Size = New System.Drawing.Size(220, 22)
        Me.tsMnuPasteOptions.Text = "Paste Options..."
        '
        'tsMnuPasteClipboard
        '
        Me.tsMnuPasteClipboard.Checked = True
        Me.tsMnuPasteClipboard.CheckOnClick = True
        Me.tsMnuPasteClipboard.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsMnuPasteClipboard.Name = "tsMnuPasteClipboard"
        Me.tsMnuPasteClipboard.Size = New System.Drawing.Size(157, 22)
        Me.tsMnuPasteClipboard.Text = "From Clipboard"
        '
        'tsMnuPasteCustom
        '
        Me.tsMnuPasteCustom.CheckOnClick = True
        Me.tsMnuPasteCustom.Name = "tsMnuPasteCustom"
        Me.tsMnuPasteCustom.Size = New System.Drawing.Size(157, 22)
        Me.tsMnuPasteCustom.Text = "My Own Text"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(217, 6)
        '
        'tsSelectAll
        '
        Me.tsSelectAll.Name = "tsSelectAll"
        Me.tsSelectAll.Size = New System.Drawing.Size(220, 22)
        Me.tsSelectAll.Text = "Select All"
        '
        'tsBtnSelectionNone
        '
        Me.tsBtnSelectionNone.Name = "tsBtnSelectionNone"
        Me.tsBtnSelectionNone.Size = New System.Drawing.Size(220, 22)
        Me.tsBtnSelectionNone.Text = "Select None"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(217, 6)
        '
        'tsMnuCreateLink
        '
        Me.tsMnuCreateLink.Name = "tsMnuCreateLink"
        Me.tsMnuCreateLink.Size = New System.Drawing.Size(220, 22)
        Me.tsMnuCreateLink.Text = "Create Link at Selected Item"
        '
        'FavoritesToolStripMenuItem
        '
        Me.FavoritesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8})
        Me.FavoritesToolStripMenuItem.Name = "FavoritesToolStripMenuItem"
        Me.FavoritesToolStripMenuItem.Size = New System.Drawing.Size(108, 23)
        Me.FavoritesToolStripMenuItem.Text = "Your favorites ->"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(204, 22)
        Me.ToolStripMenuItem1.Text = "Add to favorites"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(204, 22)
        Me.ToolStripMenuItem2.Text = "Add Custom Favorite"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(204, 22)
        Me.ToolStripMenuItem3.Text = "Edit favorites"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(204, 22)
        Me.ToolStripMenuItem7.Text = "Manual Load Favorites"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Checked = True
        Me.ToolStripMenuItem8.CheckOnClick = True
        Me.ToolStripMenuItem8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(204, 22)
        Me.ToolStripMenuItem8.Text = "Load Favorites at Startup"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(280, 23)
        Me.ToolStripComboBox1.Sorted = True
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(60, 23)
        Me.ToolStripTextBox1.Text = "Our fav->"
        '
        'ToolStripComboBox2
        '
        Me.ToolStripComboBox2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.ToolStripComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox2.Items.AddRange(New Object() {"www.portal-alpha.example", "www.studio-beta.example"})
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripComboBox2.Size = New System.Drawing.Size(280, 23)
        '
        'mnuView
        '
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuProperties, Me.ToolStripSeparator8, Me.mnuStatusBar, Me.tsMnuMedium, Me.tsMnuSelection})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Size = New System.Drawing.Size(44, 23)
        Me.mnuView.Text = "View"
        '
        'mnuProperties
        '
        Me.mnuProperties.Name = "mnuProperties"
        Me.mnuProperties.Size = New System.Drawing.Size(191, 22)
        Me.mnuProperties.Text = "Properties"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(188, 6)
        '
        'mnuStatusBar
        '
        Me.mnuStatusBar.Checked = True
        Me.mnuStatusBar.CheckOnClick = True
        Me.mnuStatusBar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuStatusBar.Name = "mnuStatusBar"
        Me.mnuStatusBar.Size = New System.Drawing.Size(191, 22)
        Me.mnuStatusBar.Text = "Status Bar"
        '
        'tsMnuMedium
        '
        Me.tsMnuMedium.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsMnuLargestText, Me.tsMnuLargeText, Me.tsMnuMediumText, Me.tsMnuSmallText})
        Me.tsMnuMedium.Name = "tsMnuMedium"
        Me.tsMnuMedium.Size = New System.Drawing.Size(191, 22)
        Me.tsMnuMedium.Text = "Text Size"
        '
        'tsMnuLargestText
        '
        Me.tsMnuLargestText.CheckOnClick = True
        Me.tsMnuLargestText.Name = "tsMnuLargestText"
        Me.tsMnuLargestText.Size = New System.Drawing.Size(119, 22)
        Me.tsMnuLargestText.Text = "Largest"
        '
        'tsMnuLargeText
        '
        Me.tsMnuLargeText.CheckOnClick = True
        Me.tsMnuLargeText.Name = "tsMnuLargeText"
        Me.tsMnuLargeText.Size = New System.Drawing.Size(119, 22)
        Me.tsMnuLargeText.Text = "Large"
        '
        'tsMnuMediumText
        '
        Me.tsMnuMediumText.Checked = True
        Me.tsMnuMediumText.CheckOnClick = True
        Me.tsMnuMediumText.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsMnuMediumText.Name = "tsMnuMediumText"
        Me.tsMnuMediumText.Size = New System.Drawing.Size(119, 22)
        Me.tsMnuMediumText.Text = "Medium"
        '
        'tsMnuSmallText
        '
        Me.tsMnuSmallText.CheckOnClick = True
        Me.tsMnuSmallText.Name = "tsMnuSmallText"
        Me.tsMnuSmallText.Size = New System.Drawing.Size(119, 22)
        Me.tsMnuSmallText.Text = "Small"
        '
        'tsMnuSelection
        '
        Me.tsMnuSelection.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsMnuBold, Me.tsMnuItalics, Me.tsMnuUnderline})
        Me.tsMnuSelection.Name = "tsMnuSelection"
        Me.tsMnuSelection.Size = New System.Drawing.Size(191, 22)
        Me.tsMnuSelection.Text = "Current Selection To..."
        '
        'tsMnuBold
        '
        Me.tsMnuBold.Name = "tsMnuBold"
        Me.tsMnuBold.Size = New System.Drawing.Size(125, 22)
        Me.tsMnuBold.Text = "Bold"
        '
        'tsMnuItalics
        '
        Me.tsMnuItalics.Name = "tsMnuItalics"
        Me.tsMnuItalics.Size = New System.Drawing.Size(125, 22)
        Me.tsMnuItalics.Text = "Italics"
        '
        'tsMnuUnderline
        '
        Me.tsMnuUnderline.Name = "tsMnuUnderline"
        Me.tsMnuUnderline.Size = New System.Drawing.Size(125, 22)
        Me.tsMnuUnderline.Text = "Underline"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(40, 23)
        Me.mnuHelp.Text = "Info"
        '
        'mnuAbout
        '
        Me.mnuAbout.BackColor = System.Drawing.Color.Transparent
        Me.mnuAbout.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(144, 22)
        Me.mnuAbout.Text = "Info about us"
        '
        'bgLogo
        '
        Me.bgLogo.WorkerReportsProgress = True
        Me.bgLogo.WorkerSupportsCancellation = True
        '
        'pic
        '
        Me.pic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pic.BackColor = System.Drawing.Color.Transparent
        Me.pic.BackgroundImage = CType(resources.GetObject("pic.BackgroundImage"), System.Drawing.Image)
        Me.pic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic.InitialImage = Nothing
        Me.pic.Location = New System.Drawing.Point(207, 26)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(34, 45)
        Me.pic.TabIndex = 7
        Me.pic.TabStop = False
        Me.pic.Visible = False
        '
        'Command4
        '
        Me.Command4.BackColor = System.Drawing.Color.Transparent
        Me.Command4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Command4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Command4.FlatAppearance.BorderSize = 0
        Me.Command4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Command4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Command4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command4.Location = New System.Drawing.Point(932, 17)
        Me.Command4.Margin = New System.Windows.Forms.Padding(2)
        Me.Command4.Name = "Command4"
        Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command4.Size = New System.Drawing.Size(54, 54)
        Me.Command4.TabIndex = 92
        Me.ToolTip1.SetToolTip(Me.Command4, "Exit")
        Me.Command4.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(11, 87)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(85, 56)
        Me.Button1.TabIndex = 93
        Me.ToolTip1.SetToolTip(Me.Button1, "Go back")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button2.Location = New System.Drawing.Point(175, 90)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button2.Size = New System.Drawing.Size(73, 60)
        Me.Button2.TabIndex = 94
        Me.ToolTip1.SetToolTip(Me.Button2, "Go forward")
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.Location = New System.Drawing.Point(923, 90)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2)
        Me.Button3.Name = "Button3"
        Me.Button3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button3.Size = New System.Drawing.Size(74, 60)
        Me.Button3.TabIndex = 95
        Me.ToolTip1.SetToolTip(Me.Button3, "Stop loading")
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Transparent
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button7.Location = New System.Drawing.Point(106, 57)
        Me.Button7.Margin = New System.Windows.Forms.Padding(2)
        Me.Button7.Name = "Button7"
        Me.Button7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button7.Size = New System.Drawing.Size(54, 86)
        Me.Button7.TabIndex = 99
        Me.ToolTip1.SetToolTip(Me.Button7, "Add to favorites..")
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Transparent
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button9.Location = New System.Drawing.Point(842, 88)
        Me.Button9.Margin = New System.Windows.Forms.Padding(2)
        Me.Button9.Name = "Button9"
        Me.Button9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button9.Size = New System.Drawing.Size(77, 56)
        Me.Button9.TabIndex = 101
        Me.ToolTip1.SetToolTip(Me.Button9, "Load the web page")
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Transparent
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button8.Location = New System.Drawing.Point(332, 17)
        Me.Button8.Margin = New System.Windows.Forms.Padding(2)
        Me.Button8.Name = "Button8"
        Me.Button8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button8.Size = New System.Drawing.Size(334, 79)
        Me.Button8.TabIndex = 103
        Me.ToolTip1.SetToolTip(Me.Button8, "Our site")
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button4.Location = New System.Drawing.Point(742, 57)
        Me.Button4.Margin = New System.Windows.Forms.Padding(2)
        Me.Button4.Name = "Button4"
        Me.Button4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button4.Size = New System.Drawing.Size(96, 86)
        Me.Button4.TabIndex = 109
        Me.ToolTip1.SetToolTip(Me.Button4, "Go to the next site")
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label1.Location = New System.Drawing.Point(838, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 24)
        Me.Label1.TabIndex = 110
        Me.Label1.Text = "0 / 502"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(1008, 732)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Command4)
        Me.Controls.Add(Me.pic)
        Me.Controls.Add(Me.lblAddress)
        Me.Controls.Add(Me.txtURL)
        Me.Controls.Add(Me.sb)
        Me.Controls.Add(Me.webBrowse)
        Me.Controls.Add(Me.mnu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.mnu
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Text = "Free software pad submitter RentaDex v.1.0.1. by www.portal-alpha.example & www.studio-beta.example"
        CType(Me.sbStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbProgress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbLoading, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbDocType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbEncryption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnu.ResumeLayout(False)
        Me.mnu.PerformLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents sb As System.Windows.Forms.StatusBar
    Friend WithEvents sbStatus As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbProgress As System.Windows.Forms.StatusBarPanel
    Friend WithEvents txtURL As System.Windows.Forms.TextBox
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents mnu As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuMini As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sbLoading As System.Windows.Forms.StatusBarPanel
    Friend WithEvents tsEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsSelectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents sbDocType As System.Windows.Forms.StatusBarPanel
    Friend WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPrintSetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPrintPreview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSaveAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuProperties As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuStatusBar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsMnuMedium As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsMnuLargestText As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents webBrowse As System.Windows.Forms.WebBrowser
    Friend WithEvents mnuNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNewClone As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWindowBlank As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pic As System.Windows.Forms.PictureBox
    Friend WithEvents sbEncryption As System.Windows.Forms.StatusBarPanel
    Friend WithEvents bgLogo As System.ComponentModel.BackgroundWorker
    Friend WithEvents tsMnuPasteOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsMnuPasteClipboard As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsMnuPasteCustom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsMnuLargeText As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsMnuMediumText As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsMnuSmallText As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsMnuOpenDefault As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsBtnDeleteText As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsMnuSelection As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsMnuBold As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsMnuItalics As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsBtnSelectionNone As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsMnuUnderline As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsMnuCreateLink As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Command4 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents Button2 As System.Windows.Forms.Button
    Public WithEvents Button3 As System.Windows.Forms.Button
    Public WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents FavoritesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Public WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents ToolStripComboBox2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Public WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label


End Class
