<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnAdd = New System.Windows.Forms.ToolStripDropDownButton()
        Me.FilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnStartSlide = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.lstPhotos = New System.Windows.Forms.ListBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.pbMain = New System.Windows.Forms.PictureBox()
        Me.tabCtrl = New System.Windows.Forms.TabControl()
        Me.tabPhotos = New System.Windows.Forms.TabPage()
        Me.tabSettings = New System.Windows.Forms.TabPage()
        Me.groupSizeMode = New System.Windows.Forms.GroupBox()
        Me.radManual = New System.Windows.Forms.RadioButton()
        Me.radZoom = New System.Windows.Forms.RadioButton()
        Me.radStretch = New System.Windows.Forms.RadioButton()
        Me.radNormal = New System.Windows.Forms.RadioButton()
        Me.groupApperance = New System.Windows.Forms.GroupBox()
        Me.lblFont = New System.Windows.Forms.Label()
        Me.pbStatusColor = New System.Windows.Forms.PictureBox()
        Me.lblStatusColor = New System.Windows.Forms.Label()
        Me.lblStatusFont = New System.Windows.Forms.Label()
        Me.pbColor = New System.Windows.Forms.PictureBox()
        Me.lblBackColor = New System.Windows.Forms.Label()
        Me.groupDefaultIntervals = New System.Windows.Forms.GroupBox()
        Me.NumSlow = New System.Windows.Forms.NumericUpDown()
        Me.lblSlow = New System.Windows.Forms.Label()
        Me.NumMedium = New System.Windows.Forms.NumericUpDown()
        Me.lblMedium = New System.Windows.Forms.Label()
        Me.numFast = New System.Windows.Forms.NumericUpDown()
        Me.lblFast = New System.Windows.Forms.Label()
        Me.groupLanguage = New System.Windows.Forms.GroupBox()
        Me.pbLogo = New System.Windows.Forms.PictureBox()
        Me.cbLanguages = New System.Windows.Forms.ComboBox()
        Me.lblChoose = New System.Windows.Forms.Label()
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.imgListLogo = New System.Windows.Forms.ImageList(Me.components)
        Me.DonateControl1 = New PhotoSlideshow.DonateControl()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.pbMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCtrl.SuspendLayout()
        Me.tabPhotos.SuspendLayout()
        Me.tabSettings.SuspendLayout()
        Me.groupSizeMode.SuspendLayout()
        Me.groupApperance.SuspendLayout()
        CType(Me.pbStatusColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbColor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupDefaultIntervals.SuspendLayout()
        CType(Me.NumSlow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumMedium, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFast, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupLanguage.SuspendLayout()
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.btnAdd, Me.ToolStripSeparator2, Me.ToolStripSeparator4, Me.btnStartSlide, Me.ToolStripSeparator3, Me.ToolStripButton1, Me.ToolStripSeparator5})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 3)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(493, 39)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'btnAdd
        '
        Me.btnAdd.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FilesToolStripMenuItem, Me.FolderToolStripMenuItem})
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(74, 36)
        Me.btnAdd.Text = "Add"
        '
        'FilesToolStripMenuItem
        '
        Me.FilesToolStripMenuItem.Image = CType(resources.GetObject("FilesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FilesToolStripMenuItem.Name = "FilesToolStripMenuItem"
        Me.FilesToolStripMenuItem.Size = New System.Drawing.Size(123, 38)
        Me.FilesToolStripMenuItem.Text = "Files"
        '
        'FolderToolStripMenuItem
        '
        Me.FolderToolStripMenuItem.Image = CType(resources.GetObject("FolderToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FolderToolStripMenuItem.Name = "FolderToolStripMenuItem"
        Me.FolderToolStripMenuItem.Size = New System.Drawing.Size(123, 38)
        Me.FolderToolStripMenuItem.Text = "Folder"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 39)
        '
        'btnStartSlide
        '
        Me.btnStartSlide.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnStartSlide.Image = CType(resources.GetObject("btnStartSlide.Image"), System.Drawing.Image)
        Me.btnStartSlide.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnStartSlide.Name = "btnStartSlide"
        Me.btnStartSlide.Size = New System.Drawing.Size(125, 36)
        Me.btnStartSlide.Text = "Start Slideshow"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(69, 36)
        Me.ToolStripButton1.Text = "Auto"
        Me.ToolStripButton1.Visible = False
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 39)
        Me.ToolStripSeparator5.Visible = False
        '
        'lstPhotos
        '
        Me.lstPhotos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstPhotos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstPhotos.FormattingEnabled = True
        Me.lstPhotos.ItemHeight = 15
        Me.lstPhotos.Location = New System.Drawing.Point(0, 0)
        Me.lstPhotos.Name = "lstPhotos"
        Me.lstPhotos.Size = New System.Drawing.Size(493, 153)
        Me.lstPhotos.TabIndex = 1
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 42)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.lstPhotos)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.pbMain)
        Me.SplitContainer1.Size = New System.Drawing.Size(493, 411)
        Me.SplitContainer1.SplitterDistance = 153
        Me.SplitContainer1.SplitterWidth = 6
        Me.SplitContainer1.TabIndex = 3
        '
        'pbMain
        '
        Me.pbMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbMain.Location = New System.Drawing.Point(0, 0)
        Me.pbMain.Name = "pbMain"
        Me.pbMain.Size = New System.Drawing.Size(493, 252)
        Me.pbMain.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbMain.TabIndex = 2
        Me.pbMain.TabStop = False
        '
        'tabCtrl
        '
        Me.tabCtrl.Controls.Add(Me.tabPhotos)
        Me.tabCtrl.Controls.Add(Me.tabSettings)
        Me.tabCtrl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabCtrl.ImageList = Me.imgList
        Me.tabCtrl.Location = New System.Drawing.Point(0, 0)
        Me.tabCtrl.Name = "tabCtrl"
        Me.tabCtrl.SelectedIndex = 0
        Me.tabCtrl.Size = New System.Drawing.Size(507, 499)
        Me.tabCtrl.TabIndex = 4
        '
        'tabPhotos
        '
        Me.tabPhotos.Controls.Add(Me.SplitContainer1)
        Me.tabPhotos.Controls.Add(Me.ToolStrip1)
        Me.tabPhotos.ImageKey = "photos.png"
        Me.tabPhotos.Location = New System.Drawing.Point(4, 39)
        Me.tabPhotos.Name = "tabPhotos"
        Me.tabPhotos.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPhotos.Size = New System.Drawing.Size(499, 456)
        Me.tabPhotos.TabIndex = 0
        Me.tabPhotos.Text = "Photos"
        Me.tabPhotos.UseVisualStyleBackColor = True
        '
        'tabSettings
        '
        Me.tabSettings.Controls.Add(Me.DonateControl1)
        Me.tabSettings.Controls.Add(Me.groupSizeMode)
        Me.tabSettings.Controls.Add(Me.groupApperance)
        Me.tabSettings.Controls.Add(Me.groupDefaultIntervals)
        Me.tabSettings.Controls.Add(Me.groupLanguage)
        Me.tabSettings.ImageKey = "settings.png"
        Me.tabSettings.Location = New System.Drawing.Point(4, 39)
        Me.tabSettings.Name = "tabSettings"
        Me.tabSettings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSettings.Size = New System.Drawing.Size(499, 456)
        Me.tabSettings.TabIndex = 1
        Me.tabSettings.Text = "Settings"
        Me.tabSettings.UseVisualStyleBackColor = True
        '
        'groupSizeMode
        '
        Me.groupSizeMode.Controls.Add(Me.radManual)
        Me.groupSizeMode.Controls.Add(Me.radZoom)
        Me.groupSizeMode.Controls.Add(Me.radStretch)
        Me.groupSizeMode.Controls.Add(Me.radNormal)
        Me.groupSizeMode.Location = New System.Drawing.Point(229, 136)
        Me.groupSizeMode.Name = "groupSizeMode"
        Me.groupSizeMode.Size = New System.Drawing.Size(264, 168)
        Me.groupSizeMode.TabIndex = 6
        Me.groupSizeMode.TabStop = False
        Me.groupSizeMode.Text = "Size Mode"
        '
        'radManual
        '
        Me.radManual.Image = CType(resources.GetObject("radManual.Image"), System.Drawing.Image)
        Me.radManual.Location = New System.Drawing.Point(12, 130)
        Me.radManual.Name = "radManual"
        Me.radManual.Size = New System.Drawing.Size(85, 30)
        Me.radManual.TabIndex = 3
        Me.radManual.TabStop = True
        Me.radManual.Text = "Manual"
        Me.radManual.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.radManual.UseVisualStyleBackColor = True
        '
        'radZoom
        '
        Me.radZoom.Image = CType(resources.GetObject("radZoom.Image"), System.Drawing.Image)
        Me.radZoom.Location = New System.Drawing.Point(12, 94)
        Me.radZoom.Name = "radZoom"
        Me.radZoom.Size = New System.Drawing.Size(85, 30)
        Me.radZoom.TabIndex = 2
        Me.radZoom.TabStop = True
        Me.radZoom.Text = "Zoom"
        Me.radZoom.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.radZoom.UseVisualStyleBackColor = True
        '
        'radStretch
        '
        Me.radStretch.Image = CType(resources.GetObject("radStretch.Image"), System.Drawing.Image)
        Me.radStretch.Location = New System.Drawing.Point(12, 58)
        Me.radStretch.Name = "radStretch"
        Me.radStretch.Size = New System.Drawing.Size(85, 30)
        Me.radStretch.TabIndex = 1
        Me.radStretch.TabStop = True
        Me.radStretch.Text = "Stretch"
        Me.radStretch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.radStretch.UseVisualStyleBackColor = True
        '
        'radNormal
        '
        Me.radNormal.Image = Global.PhotoSlideshow.My.Resources.Resources.sizer20x
        Me.radNormal.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.radNormal.Location = New System.Drawing.Point(12, 22)
        Me.radNormal.Name = "radNormal"
        Me.radNormal.Size = New System.Drawing.Size(85, 30)
        Me.radNormal.TabIndex = 0
        Me.radNormal.TabStop = True
        Me.radNormal.Text = "Normal"
        Me.radNormal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.radNormal.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.radNormal.UseVisualStyleBackColor = True
        '
        'groupApperance
        '
        Me.groupApperance.Controls.Add(Me.lblFont)
        Me.groupApperance.Controls.Add(Me.pbStatusColor)
        Me.groupApperance.Controls.Add(Me.lblStatusColor)
        Me.groupApperance.Controls.Add(Me.lblStatusFont)
        Me.groupApperance.Controls.Add(Me.pbColor)
        Me.groupApperance.Controls.Add(Me.lblBackColor)
        Me.groupApperance.Location = New System.Drawing.Point(229, 6)
        Me.groupApperance.Name = "groupApperance"
        Me.groupApperance.Size = New System.Drawing.Size(264, 124)
        Me.groupApperance.TabIndex = 5
        Me.groupApperance.TabStop = False
        Me.groupApperance.Text = "Apperance"
        '
        'lblFont
        '
        Me.lblFont.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFont.Font = New System.Drawing.Font("Segoe UI Semibold", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFont.Location = New System.Drawing.Point(135, 49)
        Me.lblFont.Name = "lblFont"
        Me.lblFont.Size = New System.Drawing.Size(123, 43)
        Me.lblFont.TabIndex = 6
        Me.lblFont.Text = "Demo"
        Me.lblFont.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbStatusColor
        '
        Me.pbStatusColor.BackColor = System.Drawing.Color.Lime
        Me.pbStatusColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbStatusColor.Location = New System.Drawing.Point(135, 95)
        Me.pbStatusColor.Name = "pbStatusColor"
        Me.pbStatusColor.Size = New System.Drawing.Size(123, 23)
        Me.pbStatusColor.TabIndex = 5
        Me.pbStatusColor.TabStop = False
        '
        'lblStatusColor
        '
        Me.lblStatusColor.Location = New System.Drawing.Point(6, 95)
        Me.lblStatusColor.Name = "lblStatusColor"
        Me.lblStatusColor.Size = New System.Drawing.Size(123, 23)
        Me.lblStatusColor.TabIndex = 4
        Me.lblStatusColor.Text = "Status Color:"
        Me.lblStatusColor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStatusFont
        '
        Me.lblStatusFont.Location = New System.Drawing.Point(6, 59)
        Me.lblStatusFont.Name = "lblStatusFont"
        Me.lblStatusFont.Size = New System.Drawing.Size(123, 23)
        Me.lblStatusFont.TabIndex = 3
        Me.lblStatusFont.Text = "Status Font:"
        Me.lblStatusFont.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pbColor
        '
        Me.pbColor.BackColor = System.Drawing.Color.Black
        Me.pbColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbColor.Location = New System.Drawing.Point(135, 20)
        Me.pbColor.Name = "pbColor"
        Me.pbColor.Size = New System.Drawing.Size(123, 23)
        Me.pbColor.TabIndex = 2
        Me.pbColor.TabStop = False
        '
        'lblBackColor
        '
        Me.lblBackColor.Location = New System.Drawing.Point(6, 20)
        Me.lblBackColor.Name = "lblBackColor"
        Me.lblBackColor.Size = New System.Drawing.Size(123, 23)
        Me.lblBackColor.TabIndex = 1
        Me.lblBackColor.Text = "Background Color:"
        Me.lblBackColor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'groupDefaultIntervals
        '
        Me.groupDefaultIntervals.Controls.Add(Me.NumSlow)
        Me.groupDefaultIntervals.Controls.Add(Me.lblSlow)
        Me.groupDefaultIntervals.Controls.Add(Me.NumMedium)
        Me.groupDefaultIntervals.Controls.Add(Me.lblMedium)
        Me.groupDefaultIntervals.Controls.Add(Me.numFast)
        Me.groupDefaultIntervals.Controls.Add(Me.lblFast)
        Me.groupDefaultIntervals.Location = New System.Drawing.Point(6, 74)
        Me.groupDefaultIntervals.Name = "groupDefaultIntervals"
        Me.groupDefaultIntervals.Size = New System.Drawing.Size(217, 114)
        Me.groupDefaultIntervals.TabIndex = 4
        Me.groupDefaultIntervals.TabStop = False
        Me.groupDefaultIntervals.Text = "Default Intervals"
        '
        'NumSlow
        '
        Me.NumSlow.Location = New System.Drawing.Point(114, 80)
        Me.NumSlow.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumSlow.Name = "NumSlow"
        Me.NumSlow.Size = New System.Drawing.Size(53, 23)
        Me.NumSlow.TabIndex = 5
        Me.NumSlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumSlow.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblSlow
        '
        Me.lblSlow.Location = New System.Drawing.Point(6, 80)
        Me.lblSlow.Name = "lblSlow"
        Me.lblSlow.Size = New System.Drawing.Size(102, 23)
        Me.lblSlow.TabIndex = 4
        Me.lblSlow.Text = "Slow:"
        Me.lblSlow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumMedium
        '
        Me.NumMedium.Location = New System.Drawing.Point(114, 51)
        Me.NumMedium.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumMedium.Name = "NumMedium"
        Me.NumMedium.Size = New System.Drawing.Size(53, 23)
        Me.NumMedium.TabIndex = 3
        Me.NumMedium.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumMedium.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'lblMedium
        '
        Me.lblMedium.Location = New System.Drawing.Point(6, 51)
        Me.lblMedium.Name = "lblMedium"
        Me.lblMedium.Size = New System.Drawing.Size(102, 23)
        Me.lblMedium.TabIndex = 2
        Me.lblMedium.Text = "Medium:"
        Me.lblMedium.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numFast
        '
        Me.numFast.Location = New System.Drawing.Point(114, 22)
        Me.numFast.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numFast.Name = "numFast"
        Me.numFast.Size = New System.Drawing.Size(53, 23)
        Me.numFast.TabIndex = 1
        Me.numFast.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numFast.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblFast
        '
        Me.lblFast.Location = New System.Drawing.Point(6, 22)
        Me.lblFast.Name = "lblFast"
        Me.lblFast.Size = New System.Drawing.Size(102, 23)
        Me.lblFast.TabIndex = 0
        Me.lblFast.Text = "Fast:"
        Me.lblFast.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'groupLanguage
        '
        Me.groupLanguage.Controls.Add(Me.pbLogo)
        Me.groupLanguage.Controls.Add(Me.cbLanguages)
        Me.groupLanguage.Controls.Add(Me.lblChoose)
        Me.groupLanguage.Location = New System.Drawing.Point(6, 6)
        Me.groupLanguage.Name = "groupLanguage"
        Me.groupLanguage.Size = New System.Drawing.Size(217, 62)
        Me.groupLanguage.TabIndex = 3
        Me.groupLanguage.TabStop = False
        Me.groupLanguage.Text = "Language"
        '
        'pbLogo
        '
        Me.pbLogo.Location = New System.Drawing.Point(84, 27)
        Me.pbLogo.Name = "pbLogo"
        Me.pbLogo.Size = New System.Drawing.Size(24, 24)
        Me.pbLogo.TabIndex = 6
        Me.pbLogo.TabStop = False
        '
        'cbLanguages
        '
        Me.cbLanguages.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLanguages.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbLanguages.FormattingEnabled = True
        Me.cbLanguages.Items.AddRange(New Object() {"English", "Spanish", "Romanian"})
        Me.cbLanguages.Location = New System.Drawing.Point(114, 28)
        Me.cbLanguages.Name = "cbLanguages"
        Me.cbLanguages.Size = New System.Drawing.Size(97, 23)
        Me.cbLanguages.TabIndex = 6
        '
        'lblChoose
        '
        Me.lblChoose.Location = New System.Drawing.Point(6, 28)
        Me.lblChoose.Name = "lblChoose"
        Me.lblChoose.Size = New System.Drawing.Size(72, 23)
        Me.lblChoose.TabIndex = 4
        Me.lblChoose.Text = "Choose:"
        Me.lblChoose.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgList
        '
        Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList.TransparentColor = System.Drawing.Color.Transparent
        Me.imgList.Images.SetKeyName(0, "photos.png")
        Me.imgList.Images.SetKeyName(1, "settings.png")
        '
        'imgListLogo
        '
        Me.imgListLogo.ImageStream = CType(resources.GetObject("imgListLogo.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgListLogo.TransparentColor = System.Drawing.Color.Transparent
        Me.imgListLogo.Images.SetKeyName(0, "usa.png")
        Me.imgListLogo.Images.SetKeyName(1, "esp.png")
        Me.imgListLogo.Images.SetKeyName(2, "rom.png")
        '
        'DonateControl1
        '
        Me.DonateControl1.BackColor = System.Drawing.Color.White
        Me.DonateControl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DonateControl1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DonateControl1.Location = New System.Drawing.Point(362, 343)
        Me.DonateControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.DonateControl1.Name = "DonateControl1"
        Me.DonateControl1.Size = New System.Drawing.Size(131, 106)
        Me.DonateControl1.TabIndex = 7
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(507, 499)
        Me.Controls.Add(Me.tabCtrl)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PhotoSlideshow"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.pbMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCtrl.ResumeLayout(False)
        Me.tabPhotos.ResumeLayout(False)
        Me.tabPhotos.PerformLayout()
        Me.tabSettings.ResumeLayout(False)
        Me.groupSizeMode.ResumeLayout(False)
        Me.groupApperance.ResumeLayout(False)
        CType(Me.pbStatusColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbColor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupDefaultIntervals.ResumeLayout(False)
        CType(Me.NumSlow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumMedium, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFast, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupLanguage.ResumeLayout(False)
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnAdd As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents FilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FolderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lstPhotos As System.Windows.Forms.ListBox
    Friend WithEvents pbMain As System.Windows.Forms.PictureBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnStartSlide As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tabCtrl As System.Windows.Forms.TabControl
    Friend WithEvents tabPhotos As System.Windows.Forms.TabPage
    Friend WithEvents tabSettings As System.Windows.Forms.TabPage
    Friend WithEvents imgList As System.Windows.Forms.ImageList
    Friend WithEvents groupLanguage As System.Windows.Forms.GroupBox
    Friend WithEvents groupDefaultIntervals As System.Windows.Forms.GroupBox
    Friend WithEvents numFast As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblFast As System.Windows.Forms.Label
    Friend WithEvents NumSlow As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblSlow As System.Windows.Forms.Label
    Friend WithEvents NumMedium As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMedium As System.Windows.Forms.Label
    Friend WithEvents groupApperance As System.Windows.Forms.GroupBox
    Friend WithEvents lblBackColor As System.Windows.Forms.Label
    Friend WithEvents pbColor As System.Windows.Forms.PictureBox
    Friend WithEvents pbStatusColor As System.Windows.Forms.PictureBox
    Friend WithEvents lblStatusColor As System.Windows.Forms.Label
    Friend WithEvents lblStatusFont As System.Windows.Forms.Label
    Friend WithEvents lblFont As System.Windows.Forms.Label
    Friend WithEvents cbLanguages As System.Windows.Forms.ComboBox
    Friend WithEvents lblChoose As System.Windows.Forms.Label
    Friend WithEvents pbLogo As System.Windows.Forms.PictureBox
    Friend WithEvents imgListLogo As ImageList
    Friend WithEvents groupSizeMode As GroupBox
    Friend WithEvents radManual As RadioButton
    Friend WithEvents radZoom As RadioButton
    Friend WithEvents radStretch As RadioButton
    Friend WithEvents radNormal As RadioButton
    Friend WithEvents DonateControl1 As DonateControl
End Class
