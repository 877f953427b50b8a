<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: THE FOLLOWING PROCEDURE IS REQUIRED BY THE WINDOWS FORM DESIGNER
    'IT CAN BE MODIFIED USING THE WINDOWS FORM DESIGNER.  
    'DO NOT MODIFY IT USING THE CODE EDITOR.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.fbFolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog
        Me.cmdCopy = New System.Windows.Forms.Button
        Me.lblDate = New System.Windows.Forms.Label
        Me.lblTimeH = New System.Windows.Forms.Label
        Me.cmdAlternates = New System.Windows.Forms.Button
        Me.lblNotFound = New System.Windows.Forms.Label
        Me.lblSubDirs = New System.Windows.Forms.Label
        Me.lblCopyDate = New System.Windows.Forms.Label
        Me.lblProtected = New System.Windows.Forms.Label
        Me.lblFollow = New System.Windows.Forms.Label
        Me.lblInUse = New System.Windows.Forms.Label
        Me.lblDelNot = New System.Windows.Forms.Label
        Me.lblNonEmpty = New System.Windows.Forms.Label
        Me.lblOneDrive = New System.Windows.Forms.Label
        Me.lblExDir = New System.Windows.Forms.Label
        Me.lblOverwrite = New System.Windows.Forms.Label
        Me.lblRemoveComplete = New System.Windows.Forms.Label
        Me.lblReplace = New System.Windows.Forms.Label
        Me.lblIncLetters = New System.Windows.Forms.Label
        Me.lblCopyNow = New System.Windows.Forms.Label
        Me.lblDeleteFiles = New System.Windows.Forms.Label
        Me.lblStatus = New System.Windows.Forms.Label
        Me.lblCurrentFile = New System.Windows.Forms.Label
        Me.lblFileCount = New System.Windows.Forms.Label
        Me.pgbarFileCopy = New System.Windows.Forms.ProgressBar
        Me.pnlAlternate = New System.Windows.Forms.Panel
        Me.lblLink = New System.Windows.Forms.Label
        Me.txtLink = New System.Windows.Forms.TextBox
        Me.cbLinks = New System.Windows.Forms.ComboBox
        Me.lblLinked = New System.Windows.Forms.Label
        Me.mnuTop = New System.Windows.Forms.MenuStrip
        Me.tsmHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmWebsite = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmHelpFile = New System.Windows.Forms.ToolStripMenuItem
        Me.lblMail = New System.Windows.Forms.Label
        Me.lblIn24Hr = New System.Windows.Forms.Label
        Me.lblAllProb = New System.Windows.Forms.Label
        Me.lblUseRegOver = New System.Windows.Forms.Label
        Me.lblRegKey = New System.Windows.Forms.Label
        Me.lblHiddenSys = New System.Windows.Forms.Label
        Me.lblTags = New System.Windows.Forms.Label
        Me.lblExFiles = New System.Windows.Forms.Label
        Me.lblCheck = New System.Windows.Forms.Label
        Me.txtBWLimitF = New System.Windows.Forms.TextBox
        Me.lblAvailable = New System.Windows.Forms.Label
        Me.txtDirInfo = New System.Windows.Forms.TextBox
        Me.txtProtectFile = New System.Windows.Forms.TextBox
        Me.txtAlternateF1 = New System.Windows.Forms.TextBox
        Me.txtAlternateD1 = New System.Windows.Forms.TextBox
        Me.txtAlternateF2 = New System.Windows.Forms.TextBox
        Me.txtAlternateD2 = New System.Windows.Forms.TextBox
        Me.txtAlternateF3 = New System.Windows.Forms.TextBox
        Me.txtAlternateD3 = New System.Windows.Forms.TextBox
        Me.txtToolTips = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnBack = New System.Windows.Forms.Button
        Me.picDateInfo = New System.Windows.Forms.PictureBox
        Me.pic24hr = New System.Windows.Forms.PictureBox
        Me.picReplace = New System.Windows.Forms.PictureBox
        Me.picIncludeLetters = New System.Windows.Forms.PictureBox
        Me.picFollow = New System.Windows.Forms.PictureBox
        Me.picRemoveComplete = New System.Windows.Forms.PictureBox
        Me.picDelete = New System.Windows.Forms.PictureBox
        Me.picMinOverwrite = New System.Windows.Forms.PictureBox
        Me.picMinExDir = New System.Windows.Forms.PictureBox
        Me.picOneDive = New System.Windows.Forms.PictureBox
        Me.picNonEmpty = New System.Windows.Forms.PictureBox
        Me.picDeleteNot = New System.Windows.Forms.PictureBox
        Me.picDirLevel = New System.Windows.Forms.PictureBox
        Me.picMail = New System.Windows.Forms.PictureBox
        Me.picAllProb = New System.Windows.Forms.PictureBox
        Me.picUseRegOver = New System.Windows.Forms.PictureBox
        Me.picRegKey = New System.Windows.Forms.PictureBox
        Me.picHiddenSys = New System.Windows.Forms.PictureBox
        Me.picTags = New System.Windows.Forms.PictureBox
        Me.picExFiles = New System.Windows.Forms.PictureBox
        Me.picExportFilter = New System.Windows.Forms.PictureBox
        Me.picSubDirs = New System.Windows.Forms.PictureBox
        Me.picCopyDate = New System.Windows.Forms.PictureBox
        Me.picProtected = New System.Windows.Forms.PictureBox
        Me.picInUse = New System.Windows.Forms.PictureBox
        Me.picCheck = New System.Windows.Forms.PictureBox
        Me.picLinked = New System.Windows.Forms.PictureBox
        Me.picTo = New System.Windows.Forms.PictureBox
        Me.picOlderThan = New System.Windows.Forms.PictureBox
        Me.picSaveDir = New System.Windows.Forms.PictureBox
        Me.picAvailable = New System.Windows.Forms.PictureBox
        Me.picBWLimit = New System.Windows.Forms.PictureBox
        Me.picAlternate = New System.Windows.Forms.PictureBox
        Me.picLink = New System.Windows.Forms.PictureBox
        Me.picTime = New System.Windows.Forms.PictureBox
        Me.picNotFound = New System.Windows.Forms.PictureBox
        Me.bwWorker = New System.ComponentModel.BackgroundWorker
        Me.chkSaveDir = New System.Windows.Forms.CheckBox
        Me.dtpCopyDateFrom = New System.Windows.Forms.DateTimePicker
        Me.dtpRemoveCompDateFrom = New System.Windows.Forms.DateTimePicker
        Me.lblOlderThan = New System.Windows.Forms.Label
        Me.bwkCopy = New System.ComponentModel.BackgroundWorker
        Me.bwkDelete = New System.ComponentModel.BackgroundWorker
        Me.tmrProgress = New System.Timers.Timer
        Me.tmrCompBoxDisplay = New System.Timers.Timer
        Me.lblTo = New System.Windows.Forms.Label
        Me.cbLblTo = New System.Windows.Forms.ComboBox
        Me.cbDelNot5 = New System.Windows.Forms.ComboBox
        Me.cbLblOverwrite = New System.Windows.Forms.ComboBox
        Me.cbOverWrite4 = New System.Windows.Forms.ComboBox
        Me.cbDelNot4 = New System.Windows.Forms.ComboBox
        Me.cbOverWrite3 = New System.Windows.Forms.ComboBox
        Me.cbDelLNot3 = New System.Windows.Forms.ComboBox
        Me.cbOverWrite2 = New System.Windows.Forms.ComboBox
        Me.cbDelNot2 = New System.Windows.Forms.ComboBox
        Me.lblHeader = New System.Windows.Forms.Label
        Me.lblName1 = New System.Windows.Forms.Label
        Me.pctIgore1 = New System.Windows.Forms.Label
        Me.TextBoxPath1 = New System.Windows.Forms.TextBox
        Me.TextBoxPath2 = New System.Windows.Forms.TextBox
        Me.TextBoxMask1 = New System.Windows.Forms.TextBox
        Me.lblName2 = New System.Windows.Forms.Label
        Me.pctIgore2 = New System.Windows.Forms.Label
        Me.TextBoxPath3 = New System.Windows.Forms.TextBox
        Me.TextBoxPath4 = New System.Windows.Forms.TextBox
        Me.TextBoxMask2 = New System.Windows.Forms.TextBox
        Me.lblName3 = New System.Windows.Forms.Label
        Me.pctIgore3 = New System.Windows.Forms.Label
        Me.TextBoxPath5 = New System.Windows.Forms.TextBox
        Me.TextBoxPath6 = New System.Windows.Forms.TextBox
        Me.TextBoxMask3 = New System.Windows.Forms.TextBox
        Me.lblName4 = New System.Windows.Forms.Label
        Me.pctIgore4 = New System.Windows.Forms.Label
        Me.TextBoxPath7 = New System.Windows.Forms.TextBox
        Me.TextBoxPath8 = New System.Windows.Forms.TextBox
        Me.TextBoxMask4 = New System.Windows.Forms.TextBox
        Me.lblName5 = New System.Windows.Forms.Label
        Me.pctIgore5 = New System.Windows.Forms.Label
        Me.TextBoxPath9 = New System.Windows.Forms.TextBox
        Me.TextBoxPath10 = New System.Windows.Forms.TextBox
        Me.TextBoxMask5 = New System.Windows.Forms.TextBox
        Me.lblName6 = New System.Windows.Forms.Label
        Me.pctIgore6 = New System.Windows.Forms.Label
        Me.TextBoxPath11 = New System.Windows.Forms.TextBox
        Me.TextBoxPath12 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBoxMask6 = New System.Windows.Forms.TextBox
        Me.TextBoxOption12 = New System.Windows.Forms.TextBox
        Me.lblName7 = New System.Windows.Forms.Label
        Me.pctIgore7 = New System.Windows.Forms.Label
        Me.TextBoxPath13 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.TextBoxPath14 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.TextBoxMask7 = New System.Windows.Forms.TextBox
        Me.TextBoxOption14 = New System.Windows.Forms.TextBox
        Me.lblName8 = New System.Windows.Forms.Label
        Me.pctIgore8 = New System.Windows.Forms.Label
        Me.TextBoxPath15 = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.TextBoxPath16 = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.TextBoxMask8 = New System.Windows.Forms.TextBox
        Me.TextBoxOption16 = New System.Windows.Forms.TextBox
        Me.lblName9 = New System.Windows.Forms.Label
        Me.pctIgore9 = New System.Windows.Forms.Label
        Me.TextBoxPath17 = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.TextBoxPath18 = New System.Windows.Forms.TextBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.TextBoxMask9 = New System.Windows.Forms.TextBox
        Me.TextBoxOption18 = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.BtnStart = New System.Windows.Forms.Button
        Me.BtnSettings = New System.Windows.Forms.Button
        Me.ButtonRefresh = New System.Windows.Forms.Button
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.LblBottom = New System.Windows.Forms.Label
        Me.LblRight = New System.Windows.Forms.Label
        Me.TxtErrors = New System.Windows.Forms.TextBox
        Me.TextBoxRow = New System.Windows.Forms.TextBox
        Me.TextBoxFake = New System.Windows.Forms.TextBox
        Me.TextBoxStart = New System.Windows.Forms.TextBox
        Me.ToolTipApp = New System.Windows.Forms.ToolTip(Me.components)
        Me.BackWorker1 = New System.ComponentModel.BackgroundWorker
        Me.BackWorker2 = New System.ComponentModel.BackgroundWorker
        Me.pnlAlternate.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.mnuTop.SuspendLayout()
        CType(Me.picDateInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic24hr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picReplace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picIncludeLetters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFollow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRemoveComplete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMinOverwrite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMinExDir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picOneDive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNonEmpty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDeleteNot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDirLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAllProb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picUseRegOver, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRegKey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHiddenSys, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTags, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picExFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picExportFilter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSubDirs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCopyDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picProtected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picInUse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLinked, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picOlderThan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSaveDir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAvailable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBWLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAlternate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLink, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNotFound, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tmrProgress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tmrCompBoxDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdCopy
        '
        resources.ApplyResources(Me.cmdCopy, "cmdCopy")
        Me.cmdCopy.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.cmdCopy.Name = "cmdCopy"
        Me.cmdCopy.UseVisualStyleBackColor = False
        '
        'lblDate
        '
        resources.ApplyResources(Me.lblDate, "lblDate")
        Me.lblDate.Name = "lblDate"
        '
        'lblTimeH
        '
        resources.ApplyResources(Me.lblTimeH, "lblTimeH")
        Me.lblTimeH.Name = "lblTimeH"
        '
        'cmdAlternates
        '
        resources.ApplyResources(Me.cmdAlternates, "cmdAlternates")
        Me.cmdAlternates.BackColor = System.Drawing.Color.Gainsboro
        Me.cmdAlternates.Name = "cmdAlternates"
        Me.cmdAlternates.UseVisualStyleBackColor = False
        '
        'lblNotFound
        '
        resources.ApplyResources(Me.lblNotFound, "lblNotFound")
        Me.lblNotFound.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.lblNotFound.Name = "lblNotFound"
        '
        'lblSubDirs
        '
        Me.lblSubDirs.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSubDirs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSubDirs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSubDirs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.lblSubDirs, "lblSubDirs")
        Me.lblSubDirs.Name = "lblSubDirs"
        '
        'lblCopyDate
        '
        Me.lblCopyDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCopyDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCopyDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCopyDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.lblCopyDate, "lblCopyDate")
        Me.lblCopyDate.Name = "lblCopyDate"
        '
        'lblProtected
        '
        Me.lblProtected.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblProtected.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProtected.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblProtected.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.lblProtected, "lblProtected")
        Me.lblProtected.Name = "lblProtected"
        '
        'lblFollow
        '
        Me.lblFollow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblFollow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFollow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblFollow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.lblFollow, "lblFollow")
        Me.lblFollow.Name = "lblFollow"
        '
        'lblInUse
        '
        Me.lblInUse.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblInUse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInUse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInUse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.lblInUse, "lblInUse")
        Me.lblInUse.Name = "lblInUse"
        '
        'lblDelNot
        '
        Me.lblDelNot.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblDelNot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDelNot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDelNot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.lblDelNot, "lblDelNot")
        Me.lblDelNot.Name = "lblDelNot"
        '
        'lblNonEmpty
        '
        Me.lblNonEmpty.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblNonEmpty.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNonEmpty.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNonEmpty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.lblNonEmpty, "lblNonEmpty")
        Me.lblNonEmpty.Name = "lblNonEmpty"
        '
        'lblOneDrive
        '
        Me.lblOneDrive.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblOneDrive.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOneDrive.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblOneDrive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.lblOneDrive, "lblOneDrive")
        Me.lblOneDrive.Name = "lblOneDrive"
        '
        'lblExDir
        '
        Me.lblExDir.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblExDir.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblExDir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblExDir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.lblExDir, "lblExDir")
        Me.lblExDir.Name = "lblExDir"
        '
        'lblOverwrite
        '
        Me.lblOverwrite.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblOverwrite.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOverwrite.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblOverwrite.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.lblOverwrite, "lblOverwrite")
        Me.lblOverwrite.Name = "lblOverwrite"
        '
        'lblRemoveComplete
        '
        Me.lblRemoveComplete.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRemoveComplete.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRemoveComplete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblRemoveComplete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.lblRemoveComplete, "lblRemoveComplete")
        Me.lblRemoveComplete.Name = "lblRemoveComplete"
        '
        'lblReplace
        '
        Me.lblReplace.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblReplace.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblReplace.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblReplace.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.lblReplace, "lblReplace")
        Me.lblReplace.Name = "lblReplace"
        '
        'lblIncLetters
        '
        resources.ApplyResources(Me.lblIncLetters, "lblIncLetters")
        Me.lblIncLetters.Name = "lblIncLetters"
        '
        'lblDeleteFiles
        '
        resources.ApplyResources(Me.lblDeleteFiles, "lblDeleteFiles")
        Me.lblDeleteFiles.Name = "lblDeleteFiles"
        '
        'pgbarFileCopy
        '
        resources.ApplyResources(Me.pgbarFileCopy, "pgbarFileCopy")
        Me.pgbarFileCopy.Location = New System.Drawing.Point(8, 44)
        Me.pgbarFileCopy.Size = New System.Drawing.Size(754, 18)
        Me.pgbarFileCopy.Name = "pgbarFileCopy"
        '
        'lblStatus
        '
        resources.ApplyResources(Me.lblStatus, "lblStatus")
        Me.lblStatus.Name = "lblStatus"
        '
        'lblCurrentFile
        '
        resources.ApplyResources(Me.lblCurrentFile, "lblCurrentFile")
        Me.lblCurrentFile.Name = "lblCurrentFile"
        '
        'lblFileCount
        '
        resources.ApplyResources(Me.lblFileCount, "lblFileCount")
        Me.lblFileCount.Name = "lblFileCount"
        '
        'lblCopyNow
        '
        resources.ApplyResources(Me.lblCopyNow, "lblCopyNow")
        Me.lblCopyNow.Name = "lblCopyNow"
        '
        'pnlAlternate
        '
        resources.ApplyResources(Me.pnlAlternate, "pnlAlternate")
        Me.pnlAlternate.Controls.Add(Me.lblLink)
        Me.pnlAlternate.Controls.Add(Me.txtLink)
        Me.pnlAlternate.Controls.Add(Me.cbLinks)
        Me.pnlAlternate.Controls.Add(Me.cmdCopy)
        Me.pnlAlternate.Controls.Add(Me.lblCopyNow)
        Me.pnlAlternate.Controls.Add(Me.cmdAlternates)
        Me.pnlAlternate.Controls.Add(Me.lblLinked)
        Me.pnlAlternate.Controls.Add(Me.lblNotFound)
        Me.pnlAlternate.Name = "pnlAlternate"
        '
        'lblLink
        '
        resources.ApplyResources(Me.lblLink, "lblLink")
        Me.lblLink.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.lblLink.ForeColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.lblLink.Name = "lblLink"
        '
        'txtLink
        '
        resources.ApplyResources(Me.txtLink, "txtLink")
        Me.txtLink.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtLink.Name = "txtLink"
        Me.txtLink.ReadOnly = True
        '
        'cbLinks
        '
        resources.ApplyResources(Me.cbLinks, "cbLinks")
        Me.cbLinks.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLinks.FormattingEnabled = True
        Me.cbLinks.Items.AddRange(New Object() {resources.GetString("cbLinks.Items"), resources.GetString("cbLinks.Items1"), resources.GetString("cbLinks.Items2"), resources.GetString("cbLinks.Items3"), resources.GetString("cbLinks.Items4"), resources.GetString("cbLinks.Items5"), resources.GetString("cbLinks.Items6"), resources.GetString("cbLinks.Items7"), resources.GetString("cbLinks.Items8")})
        Me.cbLinks.Name = "cbLinks"
        '
        'lblLinked
        '
        resources.ApplyResources(Me.lblLinked, "lblLinked")
        Me.lblLinked.Name = "lblLinked"
        '
        'mnuTop
        '
        Me.mnuTop.AllowMerge = False
        resources.ApplyResources(Me.mnuTop, "mnuTop")
        Me.mnuTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.mnuTop.GripMargin = New System.Windows.Forms.Padding(10)
        Me.mnuTop.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.mnuTop.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmHelp, Me.SettingsToolStripMenuItem})
        Me.mnuTop.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.mnuTop.Name = "mnuTop"
        '
        'tsmHelp
        '
        Me.tsmHelp.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tsmHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmAbout, Me.tsmWebsite, Me.tsmHelpFile})
        resources.ApplyResources(Me.tsmHelp, "tsmHelp")
        Me.tsmHelp.Margin = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.tsmHelp.Name = "tsmHelp"
        Me.tsmHelp.Padding = New System.Windows.Forms.Padding(4, 0, 4, 1)
        '
        'tsmAbout
        '
        resources.ApplyResources(Me.tsmAbout, "tsmAbout")
        Me.tsmAbout.Image = My.Resources.Resources._12
        Me.tsmAbout.Name = "tsmAbout"
        '
        'tsmWebsite
        '
        resources.ApplyResources(Me.tsmWebsite, "tsmWebsite")
        Me.tsmWebsite.Image = My.Resources.Resources._13
        Me.tsmWebsite.Name = "tsmWebsite"
        '
        'tsmHelpFile
        '
        resources.ApplyResources(Me.tsmHelpFile, "tsmHelpFile")
        Me.tsmHelpFile.Image = My.Resources.Resources._11
        Me.tsmHelpFile.Name = "tsmHelpFile"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        resources.ApplyResources(Me.SettingsToolStripMenuItem, "SettingsToolStripMenuItem")
        '
        'lblMail
        '
        resources.ApplyResources(Me.lblMail, "lblMail")
        Me.lblMail.Name = "lblMail"
        '
        'lblIn24Hr
        '
        resources.ApplyResources(Me.lblIn24Hr, "lblIn24Hr")
        Me.lblIn24Hr.Name = "lblIn24Hr"
        '
        'lblAllProb
        '
        Me.lblAllProb.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAllProb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAllProb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAllProb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.lblAllProb, "lblAllProb")
        Me.lblAllProb.Name = "lblAllProb"
        '
        'lblUseRegOver
        '
        Me.lblUseRegOver.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblUseRegOver.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUseRegOver.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblUseRegOver.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.lblUseRegOver, "lblUseRegOver")
        Me.lblUseRegOver.Name = "lblUseRegOver"
        '
        'lblRegKey
        '
        Me.lblRegKey.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRegKey.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRegKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblRegKey.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.lblRegKey, "lblRegKey")
        Me.lblRegKey.Name = "lblRegKey"
        '
        'lblHiddenSys
        '
        Me.lblHiddenSys.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblHiddenSys.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHiddenSys.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblHiddenSys.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.lblHiddenSys, "lblHiddenSys")
        Me.lblHiddenSys.Name = "lblHiddenSys"
        '
        'lblTags
        '
        resources.ApplyResources(Me.lblTags, "lblTags")
        Me.lblTags.Name = "lblTags"
        '
        'lblExFiles
        '
        Me.lblExFiles.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblExFiles.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblExFiles.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblExFiles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.lblExFiles, "lblExFiles")
        Me.lblExFiles.Name = "lblExFiles"
        '
        'lblCheck
        '
        Me.lblCheck.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCheck.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCheck.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.lblCheck, "lblCheck")
        Me.lblCheck.Name = "lblCheck"
        '
        'txtBWLimitF
        '
        Me.txtBWLimitF.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.txtBWLimitF, "txtBWLimitF")
        Me.txtBWLimitF.Name = "txtBWLimitF"
        '
        'lblAvailable
        '
        resources.ApplyResources(Me.lblAvailable, "lblAvailable")
        Me.lblAvailable.Name = "lblAvailable"
        '
        'txtDirInfo
        '
        Me.txtDirInfo.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.txtDirInfo, "txtDirInfo")
        Me.txtDirInfo.Name = "txtDirInfo"
        '
        'txtProtectFile
        '
        Me.txtProtectFile.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.txtProtectFile, "txtProtectFile")
        Me.txtProtectFile.Name = "txtProtectFile"
        '
        'txtAlternateF1
        '
        Me.txtAlternateF1.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.txtAlternateF1, "txtAlternateF1")
        Me.txtAlternateF1.Name = "txtAlternateF1"
        '
        'txtAlternateD1
        '
        Me.txtAlternateD1.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.txtAlternateD1, "txtAlternateD1")
        Me.txtAlternateD1.Name = "txtAlternateD1"
        '
        'txtAlternateF2
        '
        Me.txtAlternateF2.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.txtAlternateF2, "txtAlternateF2")
        Me.txtAlternateF2.Name = "txtAlternateF2"
        '
        'txtAlternateD2
        '
        Me.txtAlternateD2.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.txtAlternateD2, "txtAlternateD2")
        Me.txtAlternateD2.Name = "txtAlternateD2"
        '
        'txtAlternateF3
        '
        Me.txtAlternateF3.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.txtAlternateF3, "txtAlternateF3")
        Me.txtAlternateF3.Name = "txtAlternateF3"
        '
        'txtAlternateD3
        '
        Me.txtAlternateD3.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.txtAlternateD3, "txtAlternateD3")
        Me.txtAlternateD3.Name = "txtAlternateD3"
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.Color.AliceBlue
        resources.ApplyResources(Me.btnBack, "btnBack")
        Me.btnBack.Name = "btnBack"
        Me.btnBack.UseVisualStyleBackColor = False
        '
        'picDateInfo
        '
        resources.ApplyResources(Me.picDateInfo, "picDateInfo")
        Me.picDateInfo.Name = "picDateInfo"
        Me.picDateInfo.TabStop = False
        '
        'pic24hr
        '
        resources.ApplyResources(Me.pic24hr, "pic24hr")
        Me.pic24hr.Name = "pic24hr"
        Me.pic24hr.TabStop = False
        '
        'picReplace
        '
        resources.ApplyResources(Me.picReplace, "picReplace")
        Me.picReplace.Name = "picReplace"
        Me.picReplace.TabStop = False
        '
        'picIncludeLetters
        '
        resources.ApplyResources(Me.picIncludeLetters, "picIncludeLetters")
        Me.picIncludeLetters.Name = "picIncludeLetters"
        Me.picIncludeLetters.TabStop = False
        '
        'picFollow
        '
        resources.ApplyResources(Me.picFollow, "picFollow")
        Me.picFollow.Name = "picFollow"
        Me.picFollow.TabStop = False
        '
        'picRemoveComplete
        '
        resources.ApplyResources(Me.picRemoveComplete, "picRemoveComplete")
        Me.picRemoveComplete.Name = "picRemoveComplete"
        Me.picRemoveComplete.TabStop = False
        '
        'picDelete
        '
        resources.ApplyResources(Me.picDelete, "picDelete")
        Me.picDelete.Name = "picDelete"
        Me.picDelete.TabStop = False
        '
        'picMinOverwrite
        '
        resources.ApplyResources(Me.picMinOverwrite, "picMinOverwrite")
        Me.picMinOverwrite.Name = "picMinOverwrite"
        Me.picMinOverwrite.TabStop = False
        '
        'picMinExDir
        '
        resources.ApplyResources(Me.picMinExDir, "picMinExDir")
        Me.picMinExDir.Name = "picMinExDir"
        Me.picMinExDir.TabStop = False
        '
        'picOneDive
        '
        resources.ApplyResources(Me.picOneDive, "picOneDive")
        Me.picOneDive.Name = "picOneDive"
        Me.picOneDive.TabStop = False
        '
        'picNonEmpty
        '
        resources.ApplyResources(Me.picNonEmpty, "picNonEmpty")
        Me.picNonEmpty.Name = "picNonEmpty"
        Me.picNonEmpty.TabStop = False
        '
        'picDeleteNot
        '
        resources.ApplyResources(Me.picDeleteNot, "picDeleteNot")
        Me.picDeleteNot.Name = "picDeleteNot"
        Me.picDeleteNot.TabStop = False
        '
        'picDirLevel
        '
        resources.ApplyResources(Me.picDirLevel, "picDirLevel")
        Me.picDirLevel.Name = "picDirLevel"
        Me.picDirLevel.TabStop = False
        '
        'picMail
        '
        resources.ApplyResources(Me.picMail, "picMail")
        Me.picMail.Name = "picMail"
        Me.picMail.TabStop = False
        '
        'picAllProb
        '
        resources.ApplyResources(Me.picAllProb, "picAllProb")
        Me.picAllProb.Name = "picAllProb"
        Me.picAllProb.TabStop = False
        '
        'picUseRegOver
        '
        resources.ApplyResources(Me.picUseRegOver, "picUseRegOver")
        Me.picUseRegOver.Name = "picUseRegOver"
        Me.picUseRegOver.TabStop = False
        '
        'picRegKey
        '
        resources.ApplyResources(Me.picRegKey, "picRegKey")
        Me.picRegKey.Name = "picRegKey"
        Me.picRegKey.TabStop = False
        '
        'picHiddenSys
        '
        resources.ApplyResources(Me.picHiddenSys, "picHiddenSys")
        Me.picHiddenSys.Name = "picHiddenSys"
        Me.picHiddenSys.TabStop = False
        '
        'picTags
        '
        resources.ApplyResources(Me.picTags, "picTags")
        Me.picTags.Name = "picTags"
        Me.picTags.TabStop = False
        '
        'picExFiles
        '
        resources.ApplyResources(Me.picExFiles, "picExFiles")
        Me.picExFiles.Name = "picExFiles"
        Me.picExFiles.TabStop = False
        '
        'picExportFilter
        '
        resources.ApplyResources(Me.picExportFilter, "picExportFilter")
        Me.picExportFilter.Name = "picExportFilter"
        Me.picExportFilter.TabStop = False
        '
        'picSubDirs
        '
        resources.ApplyResources(Me.picSubDirs, "picSubDirs")
        Me.picSubDirs.Name = "picSubDirs"
        Me.picSubDirs.TabStop = False
        '
        'picCopyDate
        '
        resources.ApplyResources(Me.picCopyDate, "picCopyDate")
        Me.picCopyDate.Name = "picCopyDate"
        Me.picCopyDate.TabStop = False
        '
        'picProtected
        '
        resources.ApplyResources(Me.picProtected, "picProtected")
        Me.picProtected.Name = "picProtected"
        Me.picProtected.TabStop = False
        '
        'picInUse
        '
        resources.ApplyResources(Me.picInUse, "picInUse")
        Me.picInUse.Name = "picInUse"
        Me.picInUse.TabStop = False
        '
        'picCheck
        '
        resources.ApplyResources(Me.picCheck, "picCheck")
        Me.picCheck.Name = "picCheck"
        Me.picCheck.TabStop = False
        '
        'picLinked
        '
        resources.ApplyResources(Me.picLinked, "picLinked")
        Me.picLinked.Name = "picLinked"
        Me.picLinked.TabStop = False
        '
        'picTo
        '
        resources.ApplyResources(Me.picTo, "picTo")
        Me.picTo.Name = "picTo"
        Me.picTo.TabStop = False
        '
        'picOlderThan
        '
        resources.ApplyResources(Me.picOlderThan, "picOlderThan")
        Me.picOlderThan.Name = "picOlderThan"
        Me.picOlderThan.TabStop = False
        '
        'picSaveDir
        '
        resources.ApplyResources(Me.picSaveDir, "picSaveDir")
        Me.picSaveDir.Name = "picSaveDir"
        Me.picSaveDir.TabStop = False
        '
        'picAvailable
        '
        resources.ApplyResources(Me.picAvailable, "picAvailable")
        Me.picAvailable.Name = "picAvailable"
        Me.picAvailable.TabStop = False
        '
        'picBWLimit
        '
        resources.ApplyResources(Me.picBWLimit, "picBWLimit")
        Me.picBWLimit.Name = "picBWLimit"
        Me.picBWLimit.TabStop = False
        '
        'picAlternate
        '
        resources.ApplyResources(Me.picAlternate, "picAlternate")
        Me.picAlternate.Name = "picAlternate"
        Me.picAlternate.TabStop = False
        '
        'picLink
        '
        resources.ApplyResources(Me.picLink, "picLink")
        Me.picLink.Name = "picLink"
        Me.picLink.TabStop = False
        '
        'picTime
        '
        resources.ApplyResources(Me.picTime, "picTime")
        Me.picTime.Name = "picTime"
        Me.picTime.TabStop = False
        '
        'picNotFound
        '
        resources.ApplyResources(Me.picNotFound, "picNotFound")
        Me.picNotFound.Name = "picNotFound"
        Me.picNotFound.TabStop = False
        '
        'chkSaveDir
        '
        resources.ApplyResources(Me.chkSaveDir, "chkSaveDir")
        Me.chkSaveDir.Name = "chkSaveDir"
        Me.chkSaveDir.UseVisualStyleBackColor = True
        '
        'dtpCopyDateFrom
        '
        resources.ApplyResources(Me.dtpCopyDateFrom, "dtpCopyDateFrom")
        Me.dtpCopyDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpCopyDateFrom.Name = "dtpCopyDateFrom"
        '
        'dtpRemoveCompDateFrom
        '
        resources.ApplyResources(Me.dtpRemoveCompDateFrom, "dtpRemoveCompDateFrom")
        Me.dtpRemoveCompDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpRemoveCompDateFrom.Name = "dtpRemoveCompDateFrom"
        '
        'lblOlderThan
        '
        Me.lblOlderThan.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblOlderThan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOlderThan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.lblOlderThan, "lblOlderThan")
        Me.lblOlderThan.Name = "lblOlderThan"
        '
        'tmrProgress
        '
        Me.tmrProgress.Interval = 1000
        Me.tmrProgress.SynchronizingObject = Me
        '
        'tmrCompBoxDisplay
        '
        Me.tmrCompBoxDisplay.AutoReset = False
        Me.tmrCompBoxDisplay.Interval = 2000
        Me.tmrCompBoxDisplay.SynchronizingObject = Me
        '
        'lblTo
        '
        resources.ApplyResources(Me.lblTo, "lblTo")
        Me.lblTo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTo.Name = "lblTo"
        '
        'cbLblTo
        '
        Me.cbLblTo.FormattingEnabled = True
        Me.cbLblTo.Items.AddRange(New Object() {resources.GetString("cbLblTo.Items"), resources.GetString("cbLblTo.Items1"), resources.GetString("cbLblTo.Items2"), resources.GetString("cbLblTo.Items3"), resources.GetString("cbLblTo.Items4"), resources.GetString("cbLblTo.Items5"), resources.GetString("cbLblTo.Items6")})
        resources.ApplyResources(Me.cbLblTo, "cbLblTo")
        Me.cbLblTo.Name = "cbLblTo"
        '
        'cbDelNot5
        '
        Me.cbDelNot5.FormattingEnabled = True
        Me.cbDelNot5.Items.AddRange(New Object() {resources.GetString("cbDelNot5.Items"), resources.GetString("cbDelNot5.Items1"), resources.GetString("cbDelNot5.Items2"), resources.GetString("cbDelNot5.Items3"), resources.GetString("cbDelNot5.Items4"), resources.GetString("cbDelNot5.Items5"), resources.GetString("cbDelNot5.Items6")})
        resources.ApplyResources(Me.cbDelNot5, "cbDelNot5")
        Me.cbDelNot5.Name = "cbDelNot5"
        '
        'cbLblOverwrite
        '
        Me.cbLblOverwrite.FormattingEnabled = True
        Me.cbLblOverwrite.Items.AddRange(New Object() {resources.GetString("cbLblOverwrite.Items"), resources.GetString("cbLblOverwrite.Items1"), resources.GetString("cbLblOverwrite.Items2"), resources.GetString("cbLblOverwrite.Items3"), resources.GetString("cbLblOverwrite.Items4"), resources.GetString("cbLblOverwrite.Items5"), resources.GetString("cbLblOverwrite.Items6")})
        resources.ApplyResources(Me.cbLblOverwrite, "cbLblOverwrite")
        Me.cbLblOverwrite.Name = "cbLblOverwrite"
        '
        'cbOverWrite4
        '
        Me.cbOverWrite4.FormattingEnabled = True
        Me.cbOverWrite4.Items.AddRange(New Object() {resources.GetString("cbOverWrite4.Items"), resources.GetString("cbOverWrite4.Items1"), resources.GetString("cbOverWrite4.Items2"), resources.GetString("cbOverWrite4.Items3"), resources.GetString("cbOverWrite4.Items4"), resources.GetString("cbOverWrite4.Items5"), resources.GetString("cbOverWrite4.Items6")})
        resources.ApplyResources(Me.cbOverWrite4, "cbOverWrite4")
        Me.cbOverWrite4.Name = "cbOverWrite4"
        '
        'cbDelNot4
        '
        Me.cbDelNot4.FormattingEnabled = True
        Me.cbDelNot4.Items.AddRange(New Object() {resources.GetString("cbDelNot4.Items"), resources.GetString("cbDelNot4.Items1"), resources.GetString("cbDelNot4.Items2"), resources.GetString("cbDelNot4.Items3"), resources.GetString("cbDelNot4.Items4"), resources.GetString("cbDelNot4.Items5"), resources.GetString("cbDelNot4.Items6")})
        resources.ApplyResources(Me.cbDelNot4, "cbDelNot4")
        Me.cbDelNot4.Name = "cbDelNot4"
        '
        'cbOverWrite3
        '
        Me.cbOverWrite3.FormattingEnabled = True
        Me.cbOverWrite3.Items.AddRange(New Object() {resources.GetString("cbOverWrite3.Items"), resources.GetString("cbOverWrite3.Items1"), resources.GetString("cbOverWrite3.Items2"), resources.GetString("cbOverWrite3.Items3"), resources.GetString("cbOverWrite3.Items4"), resources.GetString("cbOverWrite3.Items5"), resources.GetString("cbOverWrite3.Items6")})
        resources.ApplyResources(Me.cbOverWrite3, "cbOverWrite3")
        Me.cbOverWrite3.Name = "cbOverWrite3"
        '
        'cbDelLNot3
        '
        Me.cbDelLNot3.FormattingEnabled = True
        Me.cbDelLNot3.Items.AddRange(New Object() {resources.GetString("cbDelLNot3.Items"), resources.GetString("cbDelLNot3.Items1"), resources.GetString("cbDelLNot3.Items2"), resources.GetString("cbDelLNot3.Items3"), resources.GetString("cbDelLNot3.Items4"), resources.GetString("cbDelLNot3.Items5"), resources.GetString("cbDelLNot3.Items6")})
        resources.ApplyResources(Me.cbDelLNot3, "cbDelLNot3")
        Me.cbDelLNot3.Name = "cbDelLNot3"
        '
        'cbOverWrite2
        '
        Me.cbOverWrite2.FormattingEnabled = True
        Me.cbOverWrite2.Items.AddRange(New Object() {resources.GetString("cbOverWrite2.Items"), resources.GetString("cbOverWrite2.Items1"), resources.GetString("cbOverWrite2.Items2"), resources.GetString("cbOverWrite2.Items3"), resources.GetString("cbOverWrite2.Items4"), resources.GetString("cbOverWrite2.Items5"), resources.GetString("cbOverWrite2.Items6")})
        resources.ApplyResources(Me.cbOverWrite2, "cbOverWrite2")
        Me.cbOverWrite2.Name = "cbOverWrite2"
        '
        'cbDelNot2
        '
        Me.cbDelNot2.FormattingEnabled = True
        Me.cbDelNot2.Items.AddRange(New Object() {resources.GetString("cbDelNot2.Items"), resources.GetString("cbDelNot2.Items1"), resources.GetString("cbDelNot2.Items2"), resources.GetString("cbDelNot2.Items3"), resources.GetString("cbDelNot2.Items4"), resources.GetString("cbDelNot2.Items5"), resources.GetString("cbDelNot2.Items6")})
        resources.ApplyResources(Me.cbDelNot2, "cbDelNot2")
        Me.cbDelNot2.Name = "cbDelNot2"
        '
        'lblHeader
        '
        resources.ApplyResources(Me.lblHeader, "lblHeader")
        Me.lblHeader.Name = "lblHeader"
        '
        'lblName1
        '
        Me.lblName1.Location = New System.Drawing.Point(8, 120)
        Me.lblName1.Name = "lblName1"
        Me.lblName1.Size = New System.Drawing.Size(52, 20)
        Me.lblName1.Text = "Pair 1"
        Me.lblName1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pctIgore1
        '
        Me.pctIgore1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pctIgore1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pctIgore1.Location = New System.Drawing.Point(62, 120)
        Me.pctIgore1.Name = "pctIgore1"
        Me.pctIgore1.Size = New System.Drawing.Size(14, 20)
        '
        'TextBoxPath1
        '
        Me.TextBoxPath1.BackColor = System.Drawing.Color.White
        Me.TextBoxPath1.Location = New System.Drawing.Point(80, 120)
        Me.TextBoxPath1.Name = "TextBoxPath1"
        Me.TextBoxPath1.ReadOnly = True
        Me.TextBoxPath1.Size = New System.Drawing.Size(250, 20)
        '
        'TextBoxPath2
        '
        Me.TextBoxPath2.BackColor = System.Drawing.Color.White
        Me.TextBoxPath2.Location = New System.Drawing.Point(360, 120)
        Me.TextBoxPath2.Name = "TextBoxPath2"
        Me.TextBoxPath2.ReadOnly = True
        Me.TextBoxPath2.Size = New System.Drawing.Size(250, 20)
        '
        'TextBoxMask1
        '
        Me.TextBoxMask1.Location = New System.Drawing.Point(640, 120)
        Me.TextBoxMask1.Name = "TextBoxMask1"
        Me.TextBoxMask1.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxMask1.Text = AppText.DefaultMask
        '
        'lblName2
        '
        Me.lblName2.Location = New System.Drawing.Point(8, 146)
        Me.lblName2.Name = "lblName2"
        Me.lblName2.Size = New System.Drawing.Size(52, 20)
        Me.lblName2.Text = "Pair 2"
        Me.lblName2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pctIgore2
        '
        Me.pctIgore2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pctIgore2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pctIgore2.Location = New System.Drawing.Point(62, 146)
        Me.pctIgore2.Name = "pctIgore2"
        Me.pctIgore2.Size = New System.Drawing.Size(14, 20)
        '
        'TextBoxPath3
        '
        Me.TextBoxPath3.BackColor = System.Drawing.Color.White
        Me.TextBoxPath3.Location = New System.Drawing.Point(80, 146)
        Me.TextBoxPath3.Name = "TextBoxPath3"
        Me.TextBoxPath3.ReadOnly = True
        Me.TextBoxPath3.Size = New System.Drawing.Size(250, 20)
        '
        'TextBoxPath4
        '
        Me.TextBoxPath4.BackColor = System.Drawing.Color.White
        Me.TextBoxPath4.Location = New System.Drawing.Point(360, 146)
        Me.TextBoxPath4.Name = "TextBoxPath4"
        Me.TextBoxPath4.ReadOnly = True
        Me.TextBoxPath4.Size = New System.Drawing.Size(250, 20)
        '
        'TextBoxMask2
        '
        Me.TextBoxMask2.Location = New System.Drawing.Point(640, 146)
        Me.TextBoxMask2.Name = "TextBoxMask2"
        Me.TextBoxMask2.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxMask2.Text = AppText.DefaultMask
        '
        'lblName3
        '
        Me.lblName3.Location = New System.Drawing.Point(8, 172)
        Me.lblName3.Name = "lblName3"
        Me.lblName3.Size = New System.Drawing.Size(52, 20)
        Me.lblName3.Text = "Pair 3"
        Me.lblName3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pctIgore3
        '
        Me.pctIgore3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pctIgore3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pctIgore3.Location = New System.Drawing.Point(62, 172)
        Me.pctIgore3.Name = "pctIgore3"
        Me.pctIgore3.Size = New System.Drawing.Size(14, 20)
        '
        'TextBoxPath5
        '
        Me.TextBoxPath5.BackColor = System.Drawing.Color.White
        Me.TextBoxPath5.Location = New System.Drawing.Point(80, 172)
        Me.TextBoxPath5.Name = "TextBoxPath5"
        Me.TextBoxPath5.ReadOnly = True
        Me.TextBoxPath5.Size = New System.Drawing.Size(250, 20)
        '
        'TextBoxPath6
        '
        Me.TextBoxPath6.BackColor = System.Drawing.Color.White
        Me.TextBoxPath6.Location = New System.Drawing.Point(360, 172)
        Me.TextBoxPath6.Name = "TextBoxPath6"
        Me.TextBoxPath6.ReadOnly = True
        Me.TextBoxPath6.Size = New System.Drawing.Size(250, 20)
        '
        'TextBoxMask3
        '
        Me.TextBoxMask3.Location = New System.Drawing.Point(640, 172)
        Me.TextBoxMask3.Name = "TextBoxMask3"
        Me.TextBoxMask3.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxMask3.Text = AppText.DefaultMask
        '
        'lblName4
        '
        Me.lblName4.Location = New System.Drawing.Point(8, 198)
        Me.lblName4.Name = "lblName4"
        Me.lblName4.Size = New System.Drawing.Size(52, 20)
        Me.lblName4.Text = "Pair 4"
        Me.lblName4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pctIgore4
        '
        Me.pctIgore4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pctIgore4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pctIgore4.Location = New System.Drawing.Point(62, 198)
        Me.pctIgore4.Name = "pctIgore4"
        Me.pctIgore4.Size = New System.Drawing.Size(14, 20)
        '
        'TextBoxPath7
        '
        Me.TextBoxPath7.BackColor = System.Drawing.Color.White
        Me.TextBoxPath7.Location = New System.Drawing.Point(80, 198)
        Me.TextBoxPath7.Name = "TextBoxPath7"
        Me.TextBoxPath7.ReadOnly = True
        Me.TextBoxPath7.Size = New System.Drawing.Size(250, 20)
        '
        'TextBoxPath8
        '
        Me.TextBoxPath8.BackColor = System.Drawing.Color.White
        Me.TextBoxPath8.Location = New System.Drawing.Point(360, 198)
        Me.TextBoxPath8.Name = "TextBoxPath8"
        Me.TextBoxPath8.ReadOnly = True
        Me.TextBoxPath8.Size = New System.Drawing.Size(250, 20)
        '
        'TextBoxMask4
        '
        Me.TextBoxMask4.Location = New System.Drawing.Point(640, 198)
        Me.TextBoxMask4.Name = "TextBoxMask4"
        Me.TextBoxMask4.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxMask4.Text = AppText.DefaultMask
        '
        'lblName5
        '
        Me.lblName5.Location = New System.Drawing.Point(8, 224)
        Me.lblName5.Name = "lblName5"
        Me.lblName5.Size = New System.Drawing.Size(52, 20)
        Me.lblName5.Text = "Pair 5"
        Me.lblName5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pctIgore5
        '
        Me.pctIgore5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pctIgore5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pctIgore5.Location = New System.Drawing.Point(62, 224)
        Me.pctIgore5.Name = "pctIgore5"
        Me.pctIgore5.Size = New System.Drawing.Size(14, 20)
        '
        'TextBoxPath9
        '
        Me.TextBoxPath9.BackColor = System.Drawing.Color.White
        Me.TextBoxPath9.Location = New System.Drawing.Point(80, 224)
        Me.TextBoxPath9.Name = "TextBoxPath9"
        Me.TextBoxPath9.ReadOnly = True
        Me.TextBoxPath9.Size = New System.Drawing.Size(250, 20)
        '
        'TextBoxPath10
        '
        Me.TextBoxPath10.BackColor = System.Drawing.Color.White
        Me.TextBoxPath10.Location = New System.Drawing.Point(360, 224)
        Me.TextBoxPath10.Name = "TextBoxPath10"
        Me.TextBoxPath10.ReadOnly = True
        Me.TextBoxPath10.Size = New System.Drawing.Size(250, 20)
        '
        'TextBoxMask5
        '
        Me.TextBoxMask5.Location = New System.Drawing.Point(640, 224)
        Me.TextBoxMask5.Name = "TextBoxMask5"
        Me.TextBoxMask5.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxMask5.Text = AppText.DefaultMask
        '
        'lblName6
        '
        Me.lblName6.Location = New System.Drawing.Point(8, 250)
        Me.lblName6.Name = "lblName6"
        Me.lblName6.Size = New System.Drawing.Size(52, 20)
        Me.lblName6.Text = "Pair 6"
        Me.lblName6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pctIgore6
        '
        Me.pctIgore6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pctIgore6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pctIgore6.Location = New System.Drawing.Point(62, 250)
        Me.pctIgore6.Name = "pctIgore6"
        Me.pctIgore6.Size = New System.Drawing.Size(14, 20)
        '
        'TextBoxPath11
        '
        Me.TextBoxPath11.BackColor = System.Drawing.Color.White
        Me.TextBoxPath11.Location = New System.Drawing.Point(80, 250)
        Me.TextBoxPath11.Name = "TextBoxPath11"
        Me.TextBoxPath11.ReadOnly = True
        Me.TextBoxPath11.Size = New System.Drawing.Size(250, 20)
        '
        'TextBoxPath12
        '
        Me.TextBoxPath12.BackColor = System.Drawing.Color.White
        Me.TextBoxPath12.Location = New System.Drawing.Point(360, 250)
        Me.TextBoxPath12.Name = "TextBoxPath12"
        Me.TextBoxPath12.ReadOnly = True
        Me.TextBoxPath12.Size = New System.Drawing.Size(250, 20)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(612, 250)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(24, 24)
        Me.Button1.Text = "X"
        '
        'TextBoxMask6
        '
        Me.TextBoxMask6.Location = New System.Drawing.Point(640, 250)
        Me.TextBoxMask6.Name = "TextBoxMask6"
        Me.TextBoxMask6.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxMask6.Text = AppText.DefaultMask
        '
        'TextBoxOption12
        '
        Me.TextBoxOption12.Location = New System.Drawing.Point(704, 250)
        Me.TextBoxOption12.Name = "TextBoxOption12"
        Me.TextBoxOption12.ReadOnly = True
        Me.TextBoxOption12.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxOption12.Text = AppText.DefaultOption
        '
        'lblName7
        '
        Me.lblName7.Location = New System.Drawing.Point(8, 276)
        Me.lblName7.Name = "lblName7"
        Me.lblName7.Size = New System.Drawing.Size(52, 20)
        Me.lblName7.Text = "Pair 7"
        Me.lblName7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pctIgore7
        '
        Me.pctIgore7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pctIgore7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pctIgore7.Location = New System.Drawing.Point(62, 276)
        Me.pctIgore7.Name = "pctIgore7"
        Me.pctIgore7.Size = New System.Drawing.Size(14, 20)
        '
        'TextBoxPath13
        '
        Me.TextBoxPath13.BackColor = System.Drawing.Color.White
        Me.TextBoxPath13.Location = New System.Drawing.Point(80, 276)
        Me.TextBoxPath13.Name = "TextBoxPath13"
        Me.TextBoxPath13.ReadOnly = True
        Me.TextBoxPath13.Size = New System.Drawing.Size(250, 20)
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(332, 276)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(24, 24)
        Me.Button2.Text = "X"
        '
        'TextBoxPath14
        '
        Me.TextBoxPath14.BackColor = System.Drawing.Color.White
        Me.TextBoxPath14.Location = New System.Drawing.Point(360, 276)
        Me.TextBoxPath14.Name = "TextBoxPath14"
        Me.TextBoxPath14.ReadOnly = True
        Me.TextBoxPath14.Size = New System.Drawing.Size(250, 20)
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(612, 276)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(24, 24)
        Me.Button3.Text = "X"
        '
        'TextBoxMask7
        '
        Me.TextBoxMask7.Location = New System.Drawing.Point(640, 276)
        Me.TextBoxMask7.Name = "TextBoxMask7"
        Me.TextBoxMask7.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxMask7.Text = AppText.DefaultMask
        '
        'TextBoxOption14
        '
        Me.TextBoxOption14.Location = New System.Drawing.Point(704, 276)
        Me.TextBoxOption14.Name = "TextBoxOption14"
        Me.TextBoxOption14.ReadOnly = True
        Me.TextBoxOption14.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxOption14.Text = AppText.DefaultOption
        '
        'lblName8
        '
        Me.lblName8.Location = New System.Drawing.Point(8, 302)
        Me.lblName8.Name = "lblName8"
        Me.lblName8.Size = New System.Drawing.Size(52, 20)
        Me.lblName8.Text = "Pair 8"
        Me.lblName8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pctIgore8
        '
        Me.pctIgore8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pctIgore8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pctIgore8.Location = New System.Drawing.Point(62, 302)
        Me.pctIgore8.Name = "pctIgore8"
        Me.pctIgore8.Size = New System.Drawing.Size(14, 20)
        '
        'TextBoxPath15
        '
        Me.TextBoxPath15.BackColor = System.Drawing.Color.White
        Me.TextBoxPath15.Location = New System.Drawing.Point(80, 302)
        Me.TextBoxPath15.Name = "TextBoxPath15"
        Me.TextBoxPath15.ReadOnly = True
        Me.TextBoxPath15.Size = New System.Drawing.Size(250, 20)
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(332, 302)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(24, 24)
        Me.Button4.Text = "X"
        '
        'TextBoxPath16
        '
        Me.TextBoxPath16.BackColor = System.Drawing.Color.White
        Me.TextBoxPath16.Location = New System.Drawing.Point(360, 302)
        Me.TextBoxPath16.Name = "TextBoxPath16"
        Me.TextBoxPath16.ReadOnly = True
        Me.TextBoxPath16.Size = New System.Drawing.Size(250, 20)
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(612, 302)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(24, 24)
        Me.Button5.Text = "X"
        '
        'TextBoxMask8
        '
        Me.TextBoxMask8.Location = New System.Drawing.Point(640, 302)
        Me.TextBoxMask8.Name = "TextBoxMask8"
        Me.TextBoxMask8.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxMask8.Text = AppText.DefaultMask
        '
        'TextBoxOption16
        '
        Me.TextBoxOption16.Location = New System.Drawing.Point(704, 302)
        Me.TextBoxOption16.Name = "TextBoxOption16"
        Me.TextBoxOption16.ReadOnly = True
        Me.TextBoxOption16.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxOption16.Text = AppText.DefaultOption
        '
        'lblName9
        '
        Me.lblName9.Location = New System.Drawing.Point(8, 328)
        Me.lblName9.Name = "lblName9"
        Me.lblName9.Size = New System.Drawing.Size(52, 20)
        Me.lblName9.Text = "Pair 9"
        Me.lblName9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pctIgore9
        '
        Me.pctIgore9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pctIgore9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pctIgore9.Location = New System.Drawing.Point(62, 328)
        Me.pctIgore9.Name = "pctIgore9"
        Me.pctIgore9.Size = New System.Drawing.Size(14, 20)
        '
        'TextBoxPath17
        '
        Me.TextBoxPath17.BackColor = System.Drawing.Color.White
        Me.TextBoxPath17.Location = New System.Drawing.Point(80, 328)
        Me.TextBoxPath17.Name = "TextBoxPath17"
        Me.TextBoxPath17.ReadOnly = True
        Me.TextBoxPath17.Size = New System.Drawing.Size(250, 20)
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(332, 328)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(24, 24)
        Me.Button6.Text = "X"
        '
        'TextBoxPath18
        '
        Me.TextBoxPath18.BackColor = System.Drawing.Color.White
        Me.TextBoxPath18.Location = New System.Drawing.Point(360, 328)
        Me.TextBoxPath18.Name = "TextBoxPath18"
        Me.TextBoxPath18.ReadOnly = True
        Me.TextBoxPath18.Size = New System.Drawing.Size(250, 20)
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(612, 328)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(24, 24)
        Me.Button7.Text = "X"
        '
        'TextBoxMask9
        '
        Me.TextBoxMask9.Location = New System.Drawing.Point(640, 328)
        Me.TextBoxMask9.Name = "TextBoxMask9"
        Me.TextBoxMask9.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxMask9.Text = AppText.DefaultMask
        '
        'TextBoxOption18
        '
        Me.TextBoxOption18.Location = New System.Drawing.Point(704, 328)
        Me.TextBoxOption18.Name = "TextBoxOption18"
        Me.TextBoxOption18.ReadOnly = True
        Me.TextBoxOption18.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxOption18.Text = AppText.DefaultOption
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.BtnStart)
        Me.Panel1.Controls.Add(Me.BtnSettings)
        Me.Panel1.Controls.Add(Me.ButtonRefresh)
        Me.Panel1.Controls.Add(Me.NumericUpDown1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.LblBottom)
        Me.Panel1.Controls.Add(Me.LblRight)
        Me.Panel1.Controls.Add(Me.TxtErrors)
        Me.Panel1.Controls.Add(Me.TextBoxRow)
        Me.Panel1.Controls.Add(Me.TextBoxFake)
        Me.Panel1.Controls.Add(Me.TextBoxStart)
        Me.Panel1.Location = New System.Drawing.Point(0, 354)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(770, 170)
        '
        'BtnStart
        '
        Me.BtnStart.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnStart.Location = New System.Drawing.Point(8, 8)
        Me.BtnStart.Name = "BtnStart"
        Me.BtnStart.Size = New System.Drawing.Size(90, 28)
        Me.BtnStart.Text = "Start"
        Me.BtnStart.UseVisualStyleBackColor = False
        '
        'BtnSettings
        '
        Me.BtnSettings.Location = New System.Drawing.Point(104, 8)
        Me.BtnSettings.Name = "BtnSettings"
        Me.BtnSettings.Size = New System.Drawing.Size(90, 28)
        Me.BtnSettings.Text = "Settings"
        '
        'ButtonRefresh
        '
        Me.ButtonRefresh.Location = New System.Drawing.Point(200, 8)
        Me.ButtonRefresh.Name = "ButtonRefresh"
        Me.ButtonRefresh.Size = New System.Drawing.Size(90, 28)
        Me.ButtonRefresh.Text = "Refresh"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(300, 12)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown1.Value = New Decimal(New Integer() {9, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(360, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(402, 20)
        Me.Label1.Text = AppText.IgnoreOffText
        '
        'LblBottom
        '
        Me.LblBottom.Location = New System.Drawing.Point(8, 68)
        Me.LblBottom.Name = "LblBottom"
        Me.LblBottom.Size = New System.Drawing.Size(200, 20)
        '
        'LblRight
        '
        Me.LblRight.Location = New System.Drawing.Point(212, 68)
        Me.LblRight.Name = "LblRight"
        Me.LblRight.Size = New System.Drawing.Size(550, 20)
        '
        'TxtErrors
        '
        Me.TxtErrors.Location = New System.Drawing.Point(8, 92)
        Me.TxtErrors.Multiline = True
        Me.TxtErrors.Name = "TxtErrors"
        Me.TxtErrors.ReadOnly = True
        Me.TxtErrors.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtErrors.Size = New System.Drawing.Size(754, 70)
        '
        'TextBoxRow
        '
        Me.TextBoxRow.Location = New System.Drawing.Point(8, 92)
        Me.TextBoxRow.Multiline = True
        Me.TextBoxRow.Name = "TextBoxRow"
        Me.TextBoxRow.Size = New System.Drawing.Size(10, 26)
        Me.TextBoxRow.Visible = False
        '
        'TextBoxFake
        '
        Me.TextBoxFake.Location = New System.Drawing.Point(8, 92)
        Me.TextBoxFake.Name = "TextBoxFake"
        Me.TextBoxFake.Size = New System.Drawing.Size(250, 20)
        Me.TextBoxFake.Visible = False
        '
        'TextBoxStart
        '
        Me.TextBoxStart.Location = New System.Drawing.Point(-50, 0)
        Me.TextBoxStart.Name = "TextBoxStart"
        Me.TextBoxStart.Size = New System.Drawing.Size(10, 20)
        '
        'FrmMain
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(770, 524)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TextBoxOption18)
        Me.Controls.Add(Me.TextBoxMask9)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.TextBoxPath18)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.TextBoxPath17)
        Me.Controls.Add(Me.pctIgore9)
        Me.Controls.Add(Me.lblName9)
        Me.Controls.Add(Me.TextBoxOption16)
        Me.Controls.Add(Me.TextBoxMask8)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.TextBoxPath16)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.TextBoxPath15)
        Me.Controls.Add(Me.pctIgore8)
        Me.Controls.Add(Me.lblName8)
        Me.Controls.Add(Me.TextBoxOption14)
        Me.Controls.Add(Me.TextBoxMask7)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBoxPath14)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBoxPath13)
        Me.Controls.Add(Me.pctIgore7)
        Me.Controls.Add(Me.lblName7)
        Me.Controls.Add(Me.TextBoxOption12)
        Me.Controls.Add(Me.TextBoxMask6)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBoxPath12)
        Me.Controls.Add(Me.TextBoxPath11)
        Me.Controls.Add(Me.pctIgore6)
        Me.Controls.Add(Me.lblName6)
        Me.Controls.Add(Me.TextBoxMask5)
        Me.Controls.Add(Me.TextBoxPath10)
        Me.Controls.Add(Me.TextBoxPath9)
        Me.Controls.Add(Me.pctIgore5)
        Me.Controls.Add(Me.lblName5)
        Me.Controls.Add(Me.TextBoxMask4)
        Me.Controls.Add(Me.TextBoxPath8)
        Me.Controls.Add(Me.TextBoxPath7)
        Me.Controls.Add(Me.pctIgore4)
        Me.Controls.Add(Me.lblName4)
        Me.Controls.Add(Me.TextBoxMask3)
        Me.Controls.Add(Me.TextBoxPath6)
        Me.Controls.Add(Me.TextBoxPath5)
        Me.Controls.Add(Me.pctIgore3)
        Me.Controls.Add(Me.lblName3)
        Me.Controls.Add(Me.TextBoxMask2)
        Me.Controls.Add(Me.TextBoxPath4)
        Me.Controls.Add(Me.TextBoxPath3)
        Me.Controls.Add(Me.pctIgore2)
        Me.Controls.Add(Me.lblName2)
        Me.Controls.Add(Me.TextBoxMask1)
        Me.Controls.Add(Me.TextBoxPath2)
        Me.Controls.Add(Me.TextBoxPath1)
        Me.Controls.Add(Me.pctIgore1)
        Me.Controls.Add(Me.lblName1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.pnlAlternate)
        Me.Controls.Add(Me.cbLblTo)
        Me.Controls.Add(Me.lblTo)
        Me.Controls.Add(Me.dtpRemoveCompDateFrom)
        Me.Controls.Add(Me.dtpCopyDateFrom)
        Me.Controls.Add(Me.chkSaveDir)
        Me.Controls.Add(Me.mnuTop)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.lblOlderThan)
        Me.Controls.Add(Me.lblAvailable)
        Me.Controls.Add(Me.lblTags)
        Me.Controls.Add(Me.pic24hr)
        Me.Controls.Add(Me.lblExFiles)
        Me.Controls.Add(Me.picReplace)
        Me.Controls.Add(Me.lblCheck)
        Me.Controls.Add(Me.lblMail)
        Me.Controls.Add(Me.lblIn24Hr)
        Me.Controls.Add(Me.picDelete)
        Me.Controls.Add(Me.picMinOverwrite)
        Me.Controls.Add(Me.lblAllProb)
        Me.Controls.Add(Me.picMinExDir)
        Me.Controls.Add(Me.lblUseRegOver)
        Me.Controls.Add(Me.lblRegKey)
        Me.Controls.Add(Me.picNonEmpty)
        Me.Controls.Add(Me.lblHiddenSys)
        Me.Controls.Add(Me.lblFileCount)
        Me.Controls.Add(Me.lblCurrentFile)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.pgbarFileCopy)
        Me.Controls.Add(Me.lblDeleteFiles)
        Me.Controls.Add(Me.lblIncLetters)
        Me.Controls.Add(Me.picHiddenSys)
        Me.Controls.Add(Me.picTags)
        Me.Controls.Add(Me.picExFiles)
        Me.Controls.Add(Me.picExportFilter)
        Me.Controls.Add(Me.picSubDirs)
        Me.Controls.Add(Me.picCopyDate)
        Me.Controls.Add(Me.picProtected)
        Me.Controls.Add(Me.lblRemoveComplete)
        Me.Controls.Add(Me.picInUse)
        Me.Controls.Add(Me.lblReplace)
        Me.Controls.Add(Me.lblExDir)
        Me.Controls.Add(Me.picLinked)
        Me.Controls.Add(Me.lblOverwrite)
        Me.Controls.Add(Me.lblNonEmpty)
        Me.Controls.Add(Me.picOlderThan)
        Me.Controls.Add(Me.lblOneDrive)
        Me.Controls.Add(Me.lblInUse)
        Me.Controls.Add(Me.picAvailable)
        Me.Controls.Add(Me.lblDelNot)
        Me.Controls.Add(Me.lblProtected)
        Me.Controls.Add(Me.picAlternate)
        Me.Controls.Add(Me.lblFollow)
        Me.Controls.Add(Me.lblCopyDate)
        Me.Controls.Add(Me.picTime)
        Me.Controls.Add(Me.lblSubDirs)
        Me.Controls.Add(Me.lblTimeH)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.picNotFound)
        Me.Controls.Add(Me.txtAlternateD3)
        Me.Controls.Add(Me.txtAlternateF3)
        Me.Controls.Add(Me.txtAlternateD2)
        Me.Controls.Add(Me.txtAlternateF2)
        Me.Controls.Add(Me.txtAlternateD1)
        Me.Controls.Add(Me.txtAlternateF1)
        Me.Controls.Add(Me.txtProtectFile)
        Me.Controls.Add(Me.txtDirInfo)
        Me.Controls.Add(Me.txtBWLimitF)
        Me.Controls.Add(Me.cbOverWrite3)
        Me.Controls.Add(Me.cbLblOverwrite)
        Me.Controls.Add(Me.cbDelNot5)
        Me.Controls.Add(Me.picDateInfo)
        Me.Controls.Add(Me.picIncludeLetters)
        Me.Controls.Add(Me.picFollow)
        Me.Controls.Add(Me.picRemoveComplete)
        Me.Controls.Add(Me.picOneDive)
        Me.Controls.Add(Me.picDeleteNot)
        Me.Controls.Add(Me.picDirLevel)
        Me.Controls.Add(Me.picMail)
        Me.Controls.Add(Me.picAllProb)
        Me.Controls.Add(Me.picUseRegOver)
        Me.Controls.Add(Me.picRegKey)
        Me.Controls.Add(Me.picCheck)
        Me.Controls.Add(Me.picTo)
        Me.Controls.Add(Me.picSaveDir)
        Me.Controls.Add(Me.picBWLimit)
        Me.Controls.Add(Me.picLink)
        Me.Controls.Add(Me.cbDelLNot3)
        Me.Controls.Add(Me.cbOverWrite2)
        Me.Controls.Add(Me.cbDelNot2)
        Me.Controls.Add(Me.cbOverWrite4)
        Me.Controls.Add(Me.cbDelNot4)
        Me.Panel1.Controls.Add(Me.pgbarFileCopy)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmMain"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlAlternate.ResumeLayout(False)
        Me.pnlAlternate.PerformLayout()
        Me.mnuTop.ResumeLayout(False)
        Me.mnuTop.PerformLayout()
        CType(Me.picDateInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic24hr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picReplace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picIncludeLetters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFollow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRemoveComplete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMinOverwrite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMinExDir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOneDive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNonEmpty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDeleteNot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDirLevel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAllProb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picUseRegOver, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRegKey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHiddenSys, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTags, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picExFiles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picExportFilter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSubDirs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCopyDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picProtected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picInUse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCheck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLinked, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOlderThan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSaveDir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAvailable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBWLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAlternate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLink, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNotFound, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tmrProgress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tmrCompBoxDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents fbFolderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents cmdCopy As System.Windows.Forms.Button
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblTimeH As System.Windows.Forms.Label
    Friend WithEvents cmdAlternates As System.Windows.Forms.Button
    Friend WithEvents lblNotFound As System.Windows.Forms.Label
    Friend WithEvents lblSubDirs As System.Windows.Forms.Label
    Friend WithEvents lblCopyDate As System.Windows.Forms.Label
    Friend WithEvents lblProtected As System.Windows.Forms.Label
    Friend WithEvents lblFollow As System.Windows.Forms.Label
    Friend WithEvents lblInUse As System.Windows.Forms.Label
    Friend WithEvents lblDelNot As System.Windows.Forms.Label
    Friend WithEvents lblNonEmpty As System.Windows.Forms.Label
    Friend WithEvents lblOneDrive As System.Windows.Forms.Label
    Friend WithEvents lblExDir As System.Windows.Forms.Label
    Friend WithEvents lblOverwrite As System.Windows.Forms.Label
    Friend WithEvents lblRemoveComplete As System.Windows.Forms.Label
    Friend WithEvents lblReplace As System.Windows.Forms.Label
    Friend WithEvents lblIncLetters As System.Windows.Forms.Label
    Friend WithEvents lblCopyNow As System.Windows.Forms.Label
    Friend WithEvents lblDeleteFiles As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents lblCurrentFile As System.Windows.Forms.Label
    Friend WithEvents lblFileCount As System.Windows.Forms.Label
    Friend WithEvents pgbarFileCopy As System.Windows.Forms.ProgressBar
    Friend WithEvents pnlAlternate As System.Windows.Forms.Panel
    Friend WithEvents lblLink As System.Windows.Forms.Label
    Friend WithEvents txtLink As System.Windows.Forms.TextBox
    Friend WithEvents cbLinks As System.Windows.Forms.ComboBox
    Friend WithEvents lblLinked As System.Windows.Forms.Label
    Friend WithEvents mnuTop As System.Windows.Forms.MenuStrip
    Friend WithEvents tsmHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmWebsite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmHelpFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblMail As System.Windows.Forms.Label
    Friend WithEvents lblIn24Hr As System.Windows.Forms.Label
    Friend WithEvents lblAllProb As System.Windows.Forms.Label
    Friend WithEvents lblUseRegOver As System.Windows.Forms.Label
    Friend WithEvents lblRegKey As System.Windows.Forms.Label
    Friend WithEvents lblHiddenSys As System.Windows.Forms.Label
    Friend WithEvents lblTags As System.Windows.Forms.Label
    Friend WithEvents lblExFiles As System.Windows.Forms.Label
    Friend WithEvents lblCheck As System.Windows.Forms.Label
    Friend WithEvents txtBWLimitF As System.Windows.Forms.TextBox
    Friend WithEvents lblAvailable As System.Windows.Forms.Label
    Friend WithEvents txtDirInfo As System.Windows.Forms.TextBox
    Friend WithEvents txtProtectFile As System.Windows.Forms.TextBox
    Friend WithEvents txtAlternateF1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAlternateD1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAlternateF2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAlternateD2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAlternateF3 As System.Windows.Forms.TextBox
    Friend WithEvents txtAlternateD3 As System.Windows.Forms.TextBox
    Friend WithEvents txtToolTips As System.Windows.Forms.ToolTip
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents picDateInfo As System.Windows.Forms.PictureBox
    Friend WithEvents pic24hr As System.Windows.Forms.PictureBox
    Friend WithEvents picReplace As System.Windows.Forms.PictureBox
    Friend WithEvents picIncludeLetters As System.Windows.Forms.PictureBox
    Friend WithEvents picFollow As System.Windows.Forms.PictureBox
    Friend WithEvents picRemoveComplete As System.Windows.Forms.PictureBox
    Friend WithEvents picDelete As System.Windows.Forms.PictureBox
    Friend WithEvents picMinOverwrite As System.Windows.Forms.PictureBox
    Friend WithEvents picMinExDir As System.Windows.Forms.PictureBox
    Friend WithEvents picOneDive As System.Windows.Forms.PictureBox
    Friend WithEvents picNonEmpty As System.Windows.Forms.PictureBox
    Friend WithEvents picDeleteNot As System.Windows.Forms.PictureBox
    Friend WithEvents picDirLevel As System.Windows.Forms.PictureBox
    Friend WithEvents picMail As System.Windows.Forms.PictureBox
    Friend WithEvents picAllProb As System.Windows.Forms.PictureBox
    Friend WithEvents picUseRegOver As System.Windows.Forms.PictureBox
    Friend WithEvents picRegKey As System.Windows.Forms.PictureBox
    Friend WithEvents picHiddenSys As System.Windows.Forms.PictureBox
    Friend WithEvents picTags As System.Windows.Forms.PictureBox
    Friend WithEvents picExFiles As System.Windows.Forms.PictureBox
    Friend WithEvents picExportFilter As System.Windows.Forms.PictureBox
    Friend WithEvents picSubDirs As System.Windows.Forms.PictureBox
    Friend WithEvents picCopyDate As System.Windows.Forms.PictureBox
    Friend WithEvents picProtected As System.Windows.Forms.PictureBox
    Friend WithEvents picInUse As System.Windows.Forms.PictureBox
    Friend WithEvents picCheck As System.Windows.Forms.PictureBox
    Friend WithEvents picLinked As System.Windows.Forms.PictureBox
    Friend WithEvents picTo As System.Windows.Forms.PictureBox
    Friend WithEvents picOlderThan As System.Windows.Forms.PictureBox
    Friend WithEvents picSaveDir As System.Windows.Forms.PictureBox
    Friend WithEvents picAvailable As System.Windows.Forms.PictureBox
    Friend WithEvents picBWLimit As System.Windows.Forms.PictureBox
    Friend WithEvents picAlternate As System.Windows.Forms.PictureBox
    Friend WithEvents picLink As System.Windows.Forms.PictureBox
    Friend WithEvents picTime As System.Windows.Forms.PictureBox
    Friend WithEvents picNotFound As System.Windows.Forms.PictureBox
    Friend WithEvents bwWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents chkSaveDir As System.Windows.Forms.CheckBox
    Friend WithEvents dtpCopyDateFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpRemoveCompDateFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblOlderThan As System.Windows.Forms.Label
    Friend WithEvents bwkCopy As System.ComponentModel.BackgroundWorker
    Friend WithEvents bwkDelete As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrProgress As System.Timers.Timer
    Friend WithEvents tmrCompBoxDisplay As System.Timers.Timer
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents cbLblTo As System.Windows.Forms.ComboBox
    Friend WithEvents cbDelNot5 As System.Windows.Forms.ComboBox
    Friend WithEvents cbLblOverwrite As System.Windows.Forms.ComboBox
    Friend WithEvents cbOverWrite4 As System.Windows.Forms.ComboBox
    Friend WithEvents cbDelNot4 As System.Windows.Forms.ComboBox
    Friend WithEvents cbOverWrite3 As System.Windows.Forms.ComboBox
    Friend WithEvents cbDelLNot3 As System.Windows.Forms.ComboBox
    Friend WithEvents cbOverWrite2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbDelNot2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents lblName1 As System.Windows.Forms.Label
    Friend WithEvents pctIgore1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPath1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPath2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMask1 As System.Windows.Forms.TextBox
    Friend WithEvents lblName2 As System.Windows.Forms.Label
    Friend WithEvents pctIgore2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPath3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPath4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMask2 As System.Windows.Forms.TextBox
    Friend WithEvents lblName3 As System.Windows.Forms.Label
    Friend WithEvents pctIgore3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPath5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPath6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMask3 As System.Windows.Forms.TextBox
    Friend WithEvents lblName4 As System.Windows.Forms.Label
    Friend WithEvents pctIgore4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPath7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPath8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMask4 As System.Windows.Forms.TextBox
    Friend WithEvents lblName5 As System.Windows.Forms.Label
    Friend WithEvents pctIgore5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPath9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPath10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMask5 As System.Windows.Forms.TextBox
    Friend WithEvents lblName6 As System.Windows.Forms.Label
    Friend WithEvents pctIgore6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPath11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPath12 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBoxMask6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxOption12 As System.Windows.Forms.TextBox
    Friend WithEvents lblName7 As System.Windows.Forms.Label
    Friend WithEvents pctIgore7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPath13 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBoxPath14 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBoxMask7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxOption14 As System.Windows.Forms.TextBox
    Friend WithEvents lblName8 As System.Windows.Forms.Label
    Friend WithEvents pctIgore8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPath15 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBoxPath16 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBoxMask8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxOption16 As System.Windows.Forms.TextBox
    Friend WithEvents lblName9 As System.Windows.Forms.Label
    Friend WithEvents pctIgore9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPath17 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBoxPath18 As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TextBoxMask9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxOption18 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BtnStart As System.Windows.Forms.Button
    Friend WithEvents BtnSettings As System.Windows.Forms.Button
    Friend WithEvents ButtonRefresh As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblBottom As System.Windows.Forms.Label
    Friend WithEvents LblRight As System.Windows.Forms.Label
    Friend WithEvents TxtErrors As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRow As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFake As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxStart As System.Windows.Forms.TextBox
    Friend WithEvents ToolTipApp As System.Windows.Forms.ToolTip
    Friend WithEvents BackWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackWorker2 As System.ComponentModel.BackgroundWorker
End Class
