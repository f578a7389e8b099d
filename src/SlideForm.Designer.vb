<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SlideForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SlideForm))
        Me.cmsMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PlayPauseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.PreviousToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SizeModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NormalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StretchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZoomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ZoomToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.FastToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MediumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Speed1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Speed1ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmrChange = New System.Windows.Forms.Timer(Me.components)
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.tmrMessage = New System.Windows.Forms.Timer(Me.components)
        Me.tmrKey = New System.Windows.Forms.Timer(Me.components)
        Me.pbSlide = New System.Windows.Forms.PictureBox()
        Me.cmsMenu.SuspendLayout()
        CType(Me.pbSlide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmsMenu
        '
        Me.cmsMenu.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmsMenu.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.cmsMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PlayPauseToolStripMenuItem, Me.ToolStripSeparator4, Me.PreviousToolStripMenuItem, Me.NextToolStripMenuItem, Me.ToolStripSeparator3, Me.SizeModeToolStripMenuItem, Me.ToolStripMenuItem1, Me.ZoomToolStripMenuItem1, Me.ToolStripSeparator5, Me.FastToolStripMenuItem, Me.MediumToolStripMenuItem, Me.SlowToolStripMenuItem, Me.ToolStripSeparator1, Me.Speed1ToolStripMenuItem, Me.Speed1ToolStripMenuItem1, Me.ToolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.cmsMenu.Name = "cmsMenu"
        Me.cmsMenu.Size = New System.Drawing.Size(214, 392)
        '
        'PlayPauseToolStripMenuItem
        '
        Me.PlayPauseToolStripMenuItem.Image = My.Resources.Resources.Pause
        Me.PlayPauseToolStripMenuItem.Name = "PlayPauseToolStripMenuItem"
        Me.PlayPauseToolStripMenuItem.ShortcutKeyDisplayString = "Spacebar"
        Me.PlayPauseToolStripMenuItem.Size = New System.Drawing.Size(213, 30)
        Me.PlayPauseToolStripMenuItem.Text = "Play/Pause"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(210, 6)
        '
        'PreviousToolStripMenuItem
        '
        Me.PreviousToolStripMenuItem.Image = My.Resources.Resources.previous
        Me.PreviousToolStripMenuItem.Name = "PreviousToolStripMenuItem"
        Me.PreviousToolStripMenuItem.ShortcutKeyDisplayString = "Left Arrow"
        Me.PreviousToolStripMenuItem.Size = New System.Drawing.Size(213, 30)
        Me.PreviousToolStripMenuItem.Text = "Previous"
        '
        'NextToolStripMenuItem
        '
        Me.NextToolStripMenuItem.Image = My.Resources.Resources.nextImg
        Me.NextToolStripMenuItem.Name = "NextToolStripMenuItem"
        Me.NextToolStripMenuItem.ShortcutKeyDisplayString = "Right Arrow"
        Me.NextToolStripMenuItem.Size = New System.Drawing.Size(213, 30)
        Me.NextToolStripMenuItem.Text = "Next"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(210, 6)
        '
        'SizeModeToolStripMenuItem
        '
        Me.SizeModeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NormalToolStripMenuItem, Me.StretchToolStripMenuItem, Me.ZoomToolStripMenuItem, Me.ManualToolStripMenuItem})
        Me.SizeModeToolStripMenuItem.Image = My.Resources.Resources.sizeMode
        Me.SizeModeToolStripMenuItem.Name = "SizeModeToolStripMenuItem"
        Me.SizeModeToolStripMenuItem.Size = New System.Drawing.Size(213, 30)
        Me.SizeModeToolStripMenuItem.Text = "Size Mode"
        '
        'NormalToolStripMenuItem
        '
        Me.NormalToolStripMenuItem.Image = CType(resources.GetObject("NormalToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NormalToolStripMenuItem.Name = "NormalToolStripMenuItem"
        Me.NormalToolStripMenuItem.Size = New System.Drawing.Size(129, 30)
        Me.NormalToolStripMenuItem.Text = "Normal"
        '
        'StretchToolStripMenuItem
        '
        Me.StretchToolStripMenuItem.Image = CType(resources.GetObject("StretchToolStripMenuItem.Image"), System.Drawing.Image)
        Me.StretchToolStripMenuItem.Name = "StretchToolStripMenuItem"
        Me.StretchToolStripMenuItem.Size = New System.Drawing.Size(129, 30)
        Me.StretchToolStripMenuItem.Text = "Stretch"
        '
        'ZoomToolStripMenuItem
        '
        Me.ZoomToolStripMenuItem.Image = CType(resources.GetObject("ZoomToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ZoomToolStripMenuItem.Name = "ZoomToolStripMenuItem"
        Me.ZoomToolStripMenuItem.Size = New System.Drawing.Size(129, 30)
        Me.ZoomToolStripMenuItem.Text = "Zoom"
        '
        'ManualToolStripMenuItem
        '
        Me.ManualToolStripMenuItem.Image = CType(resources.GetObject("ManualToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ManualToolStripMenuItem.Name = "ManualToolStripMenuItem"
        Me.ManualToolStripMenuItem.Size = New System.Drawing.Size(129, 30)
        Me.ManualToolStripMenuItem.Text = "Manual"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(210, 6)
        '
        'ZoomToolStripMenuItem1
        '
        Me.ZoomToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InToolStripMenuItem, Me.OutToolStripMenuItem, Me.AutoToolStripMenuItem})
        Me.ZoomToolStripMenuItem1.Image = My.Resources.Resources.search
        Me.ZoomToolStripMenuItem1.Name = "ZoomToolStripMenuItem1"
        Me.ZoomToolStripMenuItem1.Size = New System.Drawing.Size(213, 30)
        Me.ZoomToolStripMenuItem1.Text = "Zoom"
        '
        'InToolStripMenuItem
        '
        Me.InToolStripMenuItem.Image = My.Resources.Resources.zoom_in
        Me.InToolStripMenuItem.Name = "InToolStripMenuItem"
        Me.InToolStripMenuItem.ShortcutKeyDisplayString = "Up Arrow"
        Me.InToolStripMenuItem.Size = New System.Drawing.Size(191, 30)
        Me.InToolStripMenuItem.Text = "In"
        '
        'OutToolStripMenuItem
        '
        Me.OutToolStripMenuItem.Image = My.Resources.Resources.zoom_out
        Me.OutToolStripMenuItem.Name = "OutToolStripMenuItem"
        Me.OutToolStripMenuItem.ShortcutKeyDisplayString = "Down Arrow"
        Me.OutToolStripMenuItem.Size = New System.Drawing.Size(191, 30)
        Me.OutToolStripMenuItem.Text = "Out"
        '
        'AutoToolStripMenuItem
        '
        Me.AutoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7})
        Me.AutoToolStripMenuItem.Image = My.Resources.Resources.binoculars
        Me.AutoToolStripMenuItem.Name = "AutoToolStripMenuItem"
        Me.AutoToolStripMenuItem.Size = New System.Drawing.Size(191, 30)
        Me.AutoToolStripMenuItem.Text = "Auto"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Image = CType(resources.GetObject("ToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(116, 30)
        Me.ToolStripMenuItem3.Text = "25%"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Image = CType(resources.GetObject("ToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(116, 30)
        Me.ToolStripMenuItem4.Text = "50%"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Image = CType(resources.GetObject("ToolStripMenuItem5.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(116, 30)
        Me.ToolStripMenuItem5.Text = "75%"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Image = CType(resources.GetObject("ToolStripMenuItem6.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(116, 30)
        Me.ToolStripMenuItem6.Text = "100%"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Image = CType(resources.GetObject("ToolStripMenuItem7.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(116, 30)
        Me.ToolStripMenuItem7.Text = "125%"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(210, 6)
        '
        'FastToolStripMenuItem
        '
        Me.FastToolStripMenuItem.Image = My.Resources.Resources.fastest
        Me.FastToolStripMenuItem.Name = "FastToolStripMenuItem"
        Me.FastToolStripMenuItem.ShortcutKeyDisplayString = "1 Sec"
        Me.FastToolStripMenuItem.Size = New System.Drawing.Size(213, 30)
        Me.FastToolStripMenuItem.Text = "Fast"
        '
        'MediumToolStripMenuItem
        '
        Me.MediumToolStripMenuItem.Image = My.Resources.Resources.medium
        Me.MediumToolStripMenuItem.Name = "MediumToolStripMenuItem"
        Me.MediumToolStripMenuItem.ShortcutKeyDisplayString = "3 Sec"
        Me.MediumToolStripMenuItem.Size = New System.Drawing.Size(213, 30)
        Me.MediumToolStripMenuItem.Text = "Medium"
        '
        'SlowToolStripMenuItem
        '
        Me.SlowToolStripMenuItem.Image = My.Resources.Resources.normal
        Me.SlowToolStripMenuItem.Name = "SlowToolStripMenuItem"
        Me.SlowToolStripMenuItem.ShortcutKeyDisplayString = "5 Sec"
        Me.SlowToolStripMenuItem.Size = New System.Drawing.Size(213, 30)
        Me.SlowToolStripMenuItem.Text = "Slow"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(210, 6)
        '
        'Speed1ToolStripMenuItem
        '
        Me.Speed1ToolStripMenuItem.Image = My.Resources.Resources.remove
        Me.Speed1ToolStripMenuItem.Name = "Speed1ToolStripMenuItem"
        Me.Speed1ToolStripMenuItem.ShortcutKeyDisplayString = "-1 Sec"
        Me.Speed1ToolStripMenuItem.Size = New System.Drawing.Size(213, 30)
        Me.Speed1ToolStripMenuItem.Text = "Faster"
        '
        'Speed1ToolStripMenuItem1
        '
        Me.Speed1ToolStripMenuItem1.Image = My.Resources.Resources.add
        Me.Speed1ToolStripMenuItem1.Name = "Speed1ToolStripMenuItem1"
        Me.Speed1ToolStripMenuItem1.ShortcutKeyDisplayString = "+1 Sec"
        Me.Speed1ToolStripMenuItem1.Size = New System.Drawing.Size(213, 30)
        Me.Speed1ToolStripMenuItem1.Text = "Slower"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(210, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources.quit
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeyDisplayString = "Esc"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(213, 30)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'tmrChange
        '
        Me.tmrChange.Interval = 3000
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.CausesValidation = False
        Me.lblStatus.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.White
        Me.lblStatus.Location = New System.Drawing.Point(12, 9)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(74, 30)
        Me.lblStatus.TabIndex = 1
        Me.lblStatus.Text = "Status"
        Me.lblStatus.Visible = False
        '
        'tmrMessage
        '
        Me.tmrMessage.Interval = 3000
        '
        'tmrKey
        '
        Me.tmrKey.Enabled = True
        Me.tmrKey.Interval = 300
        '
        'pbSlide
        '
        Me.pbSlide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pbSlide.BackColor = System.Drawing.Color.Black
        Me.pbSlide.ContextMenuStrip = Me.cmsMenu
        Me.pbSlide.Location = New System.Drawing.Point(0, 0)
        Me.pbSlide.Name = "pbSlide"
        Me.pbSlide.Size = New System.Drawing.Size(765, 413)
        Me.pbSlide.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbSlide.TabIndex = 0
        Me.pbSlide.TabStop = False
        '
        'SlideForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(765, 413)
        Me.ContextMenuStrip = Me.cmsMenu
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.pbSlide)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SlideForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "SlideForm"
        Me.cmsMenu.ResumeLayout(False)
        CType(Me.pbSlide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pbSlide As System.Windows.Forms.PictureBox
    Friend WithEvents cmsMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Speed1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Speed1ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmrChange As System.Windows.Forms.Timer
    Friend WithEvents PreviousToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FastToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MediumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SlowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents tmrMessage As System.Windows.Forms.Timer
    Friend WithEvents SizeModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NormalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StretchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tmrKey As System.Windows.Forms.Timer
    Friend WithEvents PlayPauseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ZoomToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
End Class
