Partial Public Class Guitar_Drum_Trainer_2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeEqualizerPanPitch()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Guitar_Drum_Trainer_2))
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        '
        'uscrEqH
        '
        Me.uscrEqH.Location = CType(resources.GetObject("uscrEqH.Location"), System.Drawing.Point)
        Me.uscrEqH.Name = "uscrEqH"
        Me.uscrEqH.NonAutoSize = New System.Drawing.Size(17, 80)
        Me.uscrEqH.RightToLeft = CType(resources.GetObject("uscrEqH.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.uscrEqH.ScrollBarInfo.Enabled = True
        Me.uscrEqH.ScrollBarInfo.LargeChange = 5
        Me.uscrEqH.ScrollBarInfo.Maximum = 19
        Me.uscrEqH.ScrollBarInfo.Minimum = -15
        Me.uscrEqH.Size = CType(resources.GetObject("uscrEqH.Size"), System.Drawing.Size)
        Me.uscrEqH.TabIndex = CType(resources.GetObject("uscrEqH.TabIndex"), Integer)
        Me.uscrEqH.Text = resources.GetString("uscrEqH.Text")
        Me.ttpTips.SetToolTip(Me.uscrEqH, resources.GetString("uscrEqH.ToolTip"))
        Me.uscrEqH.Visible = CType(resources.GetObject("uscrEqH.Visible"), Boolean)
        '
        'uscrEqF
        '
        Me.uscrEqF.AccessibleDescription = resources.GetString("uscrEqF.AccessibleDescription")
        Me.uscrEqF.AccessibleName = resources.GetString("uscrEqF.AccessibleName")
        Me.uscrEqF.Anchor = CType(resources.GetObject("uscrEqF.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.uscrEqF.BackgroundImage = CType(resources.GetObject("uscrEqF.BackgroundImage"), System.Drawing.Image)
        Me.uscrEqF.Dock = CType(resources.GetObject("uscrEqF.Dock"), System.Windows.Forms.DockStyle)
        Me.uscrEqF.Enabled = CType(resources.GetObject("uscrEqF.Enabled"), Boolean)
        Me.uscrEqF.Font = CType(resources.GetObject("uscrEqF.Font"), System.Drawing.Font)
        Me.uscrEqF.ImeMode = CType(resources.GetObject("uscrEqF.ImeMode"), System.Windows.Forms.ImeMode)
        Me.uscrEqF.Location = CType(resources.GetObject("uscrEqF.Location"), System.Drawing.Point)
        Me.uscrEqF.Name = "uscrEqF"
        Me.uscrEqF.NonAutoSize = New System.Drawing.Size(17, 80)
        Me.uscrEqF.RightToLeft = CType(resources.GetObject("uscrEqF.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.uscrEqF.ScrollBarInfo.Enabled = True
        Me.uscrEqF.ScrollBarInfo.LargeChange = 5
        Me.uscrEqF.ScrollBarInfo.Maximum = 19
        Me.uscrEqF.ScrollBarInfo.Minimum = -15
        Me.uscrEqF.Size = CType(resources.GetObject("uscrEqF.Size"), System.Drawing.Size)
        Me.uscrEqF.TabIndex = CType(resources.GetObject("uscrEqF.TabIndex"), Integer)
        Me.uscrEqF.Text = resources.GetString("uscrEqF.Text")
        Me.ttpTips.SetToolTip(Me.uscrEqF, resources.GetString("uscrEqF.ToolTip"))
        Me.uscrEqF.Visible = CType(resources.GetObject("uscrEqF.Visible"), Boolean)
        '
        'uscrEqG
        '
        Me.uscrEqG.AccessibleDescription = resources.GetString("uscrEqG.AccessibleDescription")
        Me.uscrEqG.AccessibleName = resources.GetString("uscrEqG.AccessibleName")
        Me.uscrEqG.Anchor = CType(resources.GetObject("uscrEqG.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.uscrEqG.BackgroundImage = CType(resources.GetObject("uscrEqG.BackgroundImage"), System.Drawing.Image)
        Me.uscrEqG.Dock = CType(resources.GetObject("uscrEqG.Dock"), System.Windows.Forms.DockStyle)
        Me.uscrEqG.Enabled = CType(resources.GetObject("uscrEqG.Enabled"), Boolean)
        Me.uscrEqG.Font = CType(resources.GetObject("uscrEqG.Font"), System.Drawing.Font)
        Me.uscrEqG.ImeMode = CType(resources.GetObject("uscrEqG.ImeMode"), System.Windows.Forms.ImeMode)
        Me.uscrEqG.Location = CType(resources.GetObject("uscrEqG.Location"), System.Drawing.Point)
        Me.uscrEqG.Name = "uscrEqG"
        Me.uscrEqG.NonAutoSize = New System.Drawing.Size(17, 80)
        Me.uscrEqG.RightToLeft = CType(resources.GetObject("uscrEqG.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.uscrEqG.ScrollBarInfo.Enabled = True
        Me.uscrEqG.ScrollBarInfo.LargeChange = 5
        Me.uscrEqG.ScrollBarInfo.Maximum = 19
        Me.uscrEqG.ScrollBarInfo.Minimum = -15
        Me.uscrEqG.Size = CType(resources.GetObject("uscrEqG.Size"), System.Drawing.Size)
        Me.uscrEqG.TabIndex = CType(resources.GetObject("uscrEqG.TabIndex"), Integer)
        Me.uscrEqG.Text = resources.GetString("uscrEqG.Text")
        Me.ttpTips.SetToolTip(Me.uscrEqG, resources.GetString("uscrEqG.ToolTip"))
        Me.uscrEqG.Visible = CType(resources.GetObject("uscrEqG.Visible"), Boolean)
        '
        'uscrEqE
        '
        Me.uscrEqE.AccessibleDescription = resources.GetString("uscrEqE.AccessibleDescription")
        Me.uscrEqE.AccessibleName = resources.GetString("uscrEqE.AccessibleName")
        Me.uscrEqE.Anchor = CType(resources.GetObject("uscrEqE.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.uscrEqE.BackgroundImage = CType(resources.GetObject("uscrEqE.BackgroundImage"), System.Drawing.Image)
        Me.uscrEqE.Dock = CType(resources.GetObject("uscrEqE.Dock"), System.Windows.Forms.DockStyle)
        Me.uscrEqE.Enabled = CType(resources.GetObject("uscrEqE.Enabled"), Boolean)
        Me.uscrEqE.Font = CType(resources.GetObject("uscrEqE.Font"), System.Drawing.Font)
        Me.uscrEqE.ImeMode = CType(resources.GetObject("uscrEqE.ImeMode"), System.Windows.Forms.ImeMode)
        Me.uscrEqE.Location = CType(resources.GetObject("uscrEqE.Location"), System.Drawing.Point)
        Me.uscrEqE.Name = "uscrEqE"
        Me.uscrEqE.NonAutoSize = New System.Drawing.Size(17, 80)
        Me.uscrEqE.RightToLeft = CType(resources.GetObject("uscrEqE.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.uscrEqE.ScrollBarInfo.Enabled = True
        Me.uscrEqE.ScrollBarInfo.LargeChange = 5
        Me.uscrEqE.ScrollBarInfo.Maximum = 19
        Me.uscrEqE.ScrollBarInfo.Minimum = -15
        Me.uscrEqE.Size = CType(resources.GetObject("uscrEqE.Size"), System.Drawing.Size)
        Me.uscrEqE.TabIndex = CType(resources.GetObject("uscrEqE.TabIndex"), Integer)
        Me.uscrEqE.Text = resources.GetString("uscrEqE.Text")
        Me.ttpTips.SetToolTip(Me.uscrEqE, resources.GetString("uscrEqE.ToolTip"))
        Me.uscrEqE.Visible = CType(resources.GetObject("uscrEqE.Visible"), Boolean)
        '
        'uscrEqD
        '
        Me.uscrEqD.AccessibleDescription = resources.GetString("uscrEqD.AccessibleDescription")
        Me.uscrEqD.AccessibleName = resources.GetString("uscrEqD.AccessibleName")
        Me.uscrEqD.Anchor = CType(resources.GetObject("uscrEqD.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.uscrEqD.BackgroundImage = CType(resources.GetObject("uscrEqD.BackgroundImage"), System.Drawing.Image)
        Me.uscrEqD.Dock = CType(resources.GetObject("uscrEqD.Dock"), System.Windows.Forms.DockStyle)
        Me.uscrEqD.Enabled = CType(resources.GetObject("uscrEqD.Enabled"), Boolean)
        Me.uscrEqD.Font = CType(resources.GetObject("uscrEqD.Font"), System.Drawing.Font)
        Me.uscrEqD.ImeMode = CType(resources.GetObject("uscrEqD.ImeMode"), System.Windows.Forms.ImeMode)
        Me.uscrEqD.Location = CType(resources.GetObject("uscrEqD.Location"), System.Drawing.Point)
        Me.uscrEqD.Name = "uscrEqD"
        Me.uscrEqD.NonAutoSize = New System.Drawing.Size(17, 80)
        Me.uscrEqD.RightToLeft = CType(resources.GetObject("uscrEqD.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.uscrEqD.ScrollBarInfo.Enabled = True
        Me.uscrEqD.ScrollBarInfo.LargeChange = 5
        Me.uscrEqD.ScrollBarInfo.Maximum = 19
        Me.uscrEqD.ScrollBarInfo.Minimum = -15
        Me.uscrEqD.Size = CType(resources.GetObject("uscrEqD.Size"), System.Drawing.Size)
        Me.uscrEqD.TabIndex = CType(resources.GetObject("uscrEqD.TabIndex"), Integer)
        Me.uscrEqD.Text = resources.GetString("uscrEqD.Text")
        Me.ttpTips.SetToolTip(Me.uscrEqD, resources.GetString("uscrEqD.ToolTip"))
        Me.uscrEqD.Visible = CType(resources.GetObject("uscrEqD.Visible"), Boolean)
        '
        'uscrEqC
        '
        Me.uscrEqC.AccessibleDescription = resources.GetString("uscrEqC.AccessibleDescription")
        Me.uscrEqC.AccessibleName = resources.GetString("uscrEqC.AccessibleName")
        Me.uscrEqC.Anchor = CType(resources.GetObject("uscrEqC.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.uscrEqC.BackgroundImage = CType(resources.GetObject("uscrEqC.BackgroundImage"), System.Drawing.Image)
        Me.uscrEqC.Dock = CType(resources.GetObject("uscrEqC.Dock"), System.Windows.Forms.DockStyle)
        Me.uscrEqC.Enabled = CType(resources.GetObject("uscrEqC.Enabled"), Boolean)
        Me.uscrEqC.Font = CType(resources.GetObject("uscrEqC.Font"), System.Drawing.Font)
        Me.uscrEqC.ImeMode = CType(resources.GetObject("uscrEqC.ImeMode"), System.Windows.Forms.ImeMode)
        Me.uscrEqC.Location = CType(resources.GetObject("uscrEqC.Location"), System.Drawing.Point)
        Me.uscrEqC.Name = "uscrEqC"
        Me.uscrEqC.NonAutoSize = New System.Drawing.Size(17, 80)
        Me.uscrEqC.RightToLeft = CType(resources.GetObject("uscrEqC.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.uscrEqC.ScrollBarInfo.Enabled = True
        Me.uscrEqC.ScrollBarInfo.LargeChange = 5
        Me.uscrEqC.ScrollBarInfo.Maximum = 19
        Me.uscrEqC.ScrollBarInfo.Minimum = -15
        Me.uscrEqC.Size = CType(resources.GetObject("uscrEqC.Size"), System.Drawing.Size)
        Me.uscrEqC.TabIndex = CType(resources.GetObject("uscrEqC.TabIndex"), Integer)
        Me.uscrEqC.Text = resources.GetString("uscrEqC.Text")
        Me.ttpTips.SetToolTip(Me.uscrEqC, resources.GetString("uscrEqC.ToolTip"))
        Me.uscrEqC.Visible = CType(resources.GetObject("uscrEqC.Visible"), Boolean)
        '
        'uscrEqB
        '
        Me.uscrEqB.AccessibleDescription = resources.GetString("uscrEqB.AccessibleDescription")
        Me.uscrEqB.AccessibleName = resources.GetString("uscrEqB.AccessibleName")
        Me.uscrEqB.Anchor = CType(resources.GetObject("uscrEqB.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.uscrEqB.BackgroundImage = CType(resources.GetObject("uscrEqB.BackgroundImage"), System.Drawing.Image)
        Me.uscrEqB.Dock = CType(resources.GetObject("uscrEqB.Dock"), System.Windows.Forms.DockStyle)
        Me.uscrEqB.Enabled = CType(resources.GetObject("uscrEqB.Enabled"), Boolean)
        Me.uscrEqB.Font = CType(resources.GetObject("uscrEqB.Font"), System.Drawing.Font)
        Me.uscrEqB.ImeMode = CType(resources.GetObject("uscrEqB.ImeMode"), System.Windows.Forms.ImeMode)
        Me.uscrEqB.Location = CType(resources.GetObject("uscrEqB.Location"), System.Drawing.Point)
        Me.uscrEqB.Name = "uscrEqB"
        Me.uscrEqB.NonAutoSize = New System.Drawing.Size(17, 80)
        Me.uscrEqB.RightToLeft = CType(resources.GetObject("uscrEqB.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.uscrEqB.ScrollBarInfo.Enabled = True
        Me.uscrEqB.ScrollBarInfo.LargeChange = 5
        Me.uscrEqB.ScrollBarInfo.Maximum = 19
        Me.uscrEqB.ScrollBarInfo.Minimum = -15
        Me.uscrEqB.Size = CType(resources.GetObject("uscrEqB.Size"), System.Drawing.Size)
        Me.uscrEqB.TabIndex = CType(resources.GetObject("uscrEqB.TabIndex"), Integer)
        Me.uscrEqB.Text = resources.GetString("uscrEqB.Text")
        Me.ttpTips.SetToolTip(Me.uscrEqB, resources.GetString("uscrEqB.ToolTip"))
        Me.uscrEqB.Visible = CType(resources.GetObject("uscrEqB.Visible"), Boolean)
        '
        'lblSetEndLoopSecs
        '
        Me.lblSetEndLoopSecs.AccessibleDescription = resources.GetString("lblSetEndLoopSecs.AccessibleDescription")
        Me.lblSetEndLoopSecs.AccessibleName = resources.GetString("lblSetEndLoopSecs.AccessibleName")
        Me.lblSetEndLoopSecs.Anchor = CType(resources.GetObject("lblSetEndLoopSecs.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblSetEndLoopSecs.AutoSize = CType(resources.GetObject("lblSetEndLoopSecs.AutoSize"), Boolean)
        Me.lblSetEndLoopSecs.Dock = CType(resources.GetObject("lblSetEndLoopSecs.Dock"), System.Windows.Forms.DockStyle)
        Me.lblSetEndLoopSecs.Enabled = CType(resources.GetObject("lblSetEndLoopSecs.Enabled"), Boolean)
        Me.lblSetEndLoopSecs.Font = CType(resources.GetObject("lblSetEndLoopSecs.Font"), System.Drawing.Font)
        Me.lblSetEndLoopSecs.Image = CType(resources.GetObject("lblSetEndLoopSecs.Image"), System.Drawing.Image)
        Me.lblSetEndLoopSecs.ImageAlign = CType(resources.GetObject("lblSetEndLoopSecs.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblSetEndLoopSecs.ImageIndex = CType(resources.GetObject("lblSetEndLoopSecs.ImageIndex"), Integer)
        Me.lblSetEndLoopSecs.ImeMode = CType(resources.GetObject("lblSetEndLoopSecs.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblSetEndLoopSecs.Location = CType(resources.GetObject("lblSetEndLoopSecs.Location"), System.Drawing.Point)
        Me.lblSetEndLoopSecs.Name = "lblSetEndLoopSecs"
        Me.lblSetEndLoopSecs.RightToLeft = CType(resources.GetObject("lblSetEndLoopSecs.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblSetEndLoopSecs.Size = CType(resources.GetObject("lblSetEndLoopSecs.Size"), System.Drawing.Size)
        Me.lblSetEndLoopSecs.TabIndex = CType(resources.GetObject("lblSetEndLoopSecs.TabIndex"), Integer)
        Me.lblSetEndLoopSecs.Text = resources.GetString("lblSetEndLoopSecs.Text")
        Me.lblSetEndLoopSecs.TextAlign = CType(resources.GetObject("lblSetEndLoopSecs.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.lblSetEndLoopSecs, resources.GetString("lblSetEndLoopSecs.ToolTip"))
        Me.lblSetEndLoopSecs.Visible = CType(resources.GetObject("lblSetEndLoopSecs.Visible"), Boolean)
        '
        'txtEndLoop
        '
        Me.txtEndLoop.AccessibleDescription = resources.GetString("txtEndLoop.AccessibleDescription")
        Me.txtEndLoop.AccessibleName = resources.GetString("txtEndLoop.AccessibleName")
        Me.txtEndLoop.Anchor = CType(resources.GetObject("txtEndLoop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtEndLoop.AutoSize = CType(resources.GetObject("txtEndLoop.AutoSize"), Boolean)
        Me.txtEndLoop.BackgroundImage = CType(resources.GetObject("txtEndLoop.BackgroundImage"), System.Drawing.Image)
        Me.txtEndLoop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEndLoop.Dock = CType(resources.GetObject("txtEndLoop.Dock"), System.Windows.Forms.DockStyle)
        Me.txtEndLoop.Enabled = CType(resources.GetObject("txtEndLoop.Enabled"), Boolean)
        Me.txtEndLoop.Font = CType(resources.GetObject("txtEndLoop.Font"), System.Drawing.Font)
        Me.txtEndLoop.ImeMode = CType(resources.GetObject("txtEndLoop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtEndLoop.Location = CType(resources.GetObject("txtEndLoop.Location"), System.Drawing.Point)
        Me.txtEndLoop.MaxLength = CType(resources.GetObject("txtEndLoop.MaxLength"), Integer)
        Me.txtEndLoop.Multiline = CType(resources.GetObject("txtEndLoop.Multiline"), Boolean)
        Me.txtEndLoop.Name = "txtEndLoop"
        Me.txtEndLoop.PasswordChar = CType(resources.GetObject("txtEndLoop.PasswordChar"), Char)
        Me.txtEndLoop.ReadOnly = True
        Me.txtEndLoop.RightToLeft = CType(resources.GetObject("txtEndLoop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtEndLoop.ScrollBars = CType(resources.GetObject("txtEndLoop.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtEndLoop.Size = CType(resources.GetObject("txtEndLoop.Size"), System.Drawing.Size)
        Me.txtEndLoop.TabIndex = CType(resources.GetObject("txtEndLoop.TabIndex"), Integer)
        Me.txtEndLoop.Text = resources.GetString("txtEndLoop.Text")
        Me.txtEndLoop.TextAlign = CType(resources.GetObject("txtEndLoop.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ttpTips.SetToolTip(Me.txtEndLoop, resources.GetString("txtEndLoop.ToolTip"))
        Me.txtEndLoop.Visible = CType(resources.GetObject("txtEndLoop.Visible"), Boolean)
        Me.txtEndLoop.WordWrap = CType(resources.GetObject("txtEndLoop.WordWrap"), Boolean)
        '
        'uscrEqA
        '
        Me.uscrEqA.AccessibleDescription = resources.GetString("uscrEqA.AccessibleDescription")
        Me.uscrEqA.AccessibleName = resources.GetString("uscrEqA.AccessibleName")
        Me.uscrEqA.Anchor = CType(resources.GetObject("uscrEqA.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.uscrEqA.BackgroundImage = CType(resources.GetObject("uscrEqA.BackgroundImage"), System.Drawing.Image)
        Me.uscrEqA.Dock = CType(resources.GetObject("uscrEqA.Dock"), System.Windows.Forms.DockStyle)
        Me.uscrEqA.Enabled = CType(resources.GetObject("uscrEqA.Enabled"), Boolean)
        Me.uscrEqA.Font = CType(resources.GetObject("uscrEqA.Font"), System.Drawing.Font)
        Me.uscrEqA.ImeMode = CType(resources.GetObject("uscrEqA.ImeMode"), System.Windows.Forms.ImeMode)
        Me.uscrEqA.Location = CType(resources.GetObject("uscrEqA.Location"), System.Drawing.Point)
        Me.uscrEqA.Name = "uscrEqA"
        Me.uscrEqA.NonAutoSize = New System.Drawing.Size(17, 80)
        Me.uscrEqA.RightToLeft = CType(resources.GetObject("uscrEqA.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.uscrEqA.ScrollBarInfo.Enabled = True
        Me.uscrEqA.ScrollBarInfo.LargeChange = 5
        Me.uscrEqA.ScrollBarInfo.Maximum = 19
        Me.uscrEqA.ScrollBarInfo.Minimum = -15
        Me.uscrEqA.Size = CType(resources.GetObject("uscrEqA.Size"), System.Drawing.Size)
        Me.uscrEqA.TabIndex = CType(resources.GetObject("uscrEqA.TabIndex"), Integer)
        Me.uscrEqA.Text = resources.GetString("uscrEqA.Text")
        Me.ttpTips.SetToolTip(Me.uscrEqA, resources.GetString("uscrEqA.ToolTip"))
        Me.uscrEqA.Visible = CType(resources.GetObject("uscrEqA.Visible"), Boolean)
        '
        'btnGoLoopEnd
        '
        Me.btnGoLoopEnd.AccessibleDescription = resources.GetString("btnGoLoopEnd.AccessibleDescription")
        Me.btnGoLoopEnd.AccessibleName = resources.GetString("btnGoLoopEnd.AccessibleName")
        Me.btnGoLoopEnd.Anchor = CType(resources.GetObject("btnGoLoopEnd.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnGoLoopEnd.BackgroundImage = CType(resources.GetObject("btnGoLoopEnd.BackgroundImage"), System.Drawing.Image)
        Me.btnGoLoopEnd.Dock = CType(resources.GetObject("btnGoLoopEnd.Dock"), System.Windows.Forms.DockStyle)
        Me.btnGoLoopEnd.Enabled = CType(resources.GetObject("btnGoLoopEnd.Enabled"), Boolean)
        Me.btnGoLoopEnd.FlatStyle = CType(resources.GetObject("btnGoLoopEnd.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnGoLoopEnd.Font = CType(resources.GetObject("btnGoLoopEnd.Font"), System.Drawing.Font)
        Me.btnGoLoopEnd.Image = CType(resources.GetObject("btnGoLoopEnd.Image"), System.Drawing.Image)
        Me.btnGoLoopEnd.ImageAlign = CType(resources.GetObject("btnGoLoopEnd.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnGoLoopEnd.ImageIndex = CType(resources.GetObject("btnGoLoopEnd.ImageIndex"), Integer)
        Me.btnGoLoopEnd.ImeMode = CType(resources.GetObject("btnGoLoopEnd.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnGoLoopEnd.Location = CType(resources.GetObject("btnGoLoopEnd.Location"), System.Drawing.Point)
        Me.btnGoLoopEnd.Name = "btnGoLoopEnd"
        Me.btnGoLoopEnd.RightToLeft = CType(resources.GetObject("btnGoLoopEnd.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnGoLoopEnd.Size = CType(resources.GetObject("btnGoLoopEnd.Size"), System.Drawing.Size)
        Me.btnGoLoopEnd.TabIndex = CType(resources.GetObject("btnGoLoopEnd.TabIndex"), Integer)
        Me.btnGoLoopEnd.Text = resources.GetString("btnGoLoopEnd.Text")
        Me.btnGoLoopEnd.TextAlign = CType(resources.GetObject("btnGoLoopEnd.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.btnGoLoopEnd, resources.GetString("btnGoLoopEnd.ToolTip"))
        Me.btnGoLoopEnd.Visible = CType(resources.GetObject("btnGoLoopEnd.Visible"), Boolean)
        '
        'btnGoLoopStart
        '
        Me.btnGoLoopStart.AccessibleDescription = resources.GetString("btnGoLoopStart.AccessibleDescription")
        Me.btnGoLoopStart.AccessibleName = resources.GetString("btnGoLoopStart.AccessibleName")
        Me.btnGoLoopStart.Anchor = CType(resources.GetObject("btnGoLoopStart.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnGoLoopStart.BackgroundImage = CType(resources.GetObject("btnGoLoopStart.BackgroundImage"), System.Drawing.Image)
        Me.btnGoLoopStart.Dock = CType(resources.GetObject("btnGoLoopStart.Dock"), System.Windows.Forms.DockStyle)
        Me.btnGoLoopStart.Enabled = CType(resources.GetObject("btnGoLoopStart.Enabled"), Boolean)
        Me.btnGoLoopStart.FlatStyle = CType(resources.GetObject("btnGoLoopStart.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnGoLoopStart.Font = CType(resources.GetObject("btnGoLoopStart.Font"), System.Drawing.Font)
        Me.btnGoLoopStart.Image = CType(resources.GetObject("btnGoLoopStart.Image"), System.Drawing.Image)
        Me.btnGoLoopStart.ImageAlign = CType(resources.GetObject("btnGoLoopStart.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnGoLoopStart.ImageIndex = CType(resources.GetObject("btnGoLoopStart.ImageIndex"), Integer)
        Me.btnGoLoopStart.ImeMode = CType(resources.GetObject("btnGoLoopStart.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnGoLoopStart.Location = CType(resources.GetObject("btnGoLoopStart.Location"), System.Drawing.Point)
        Me.btnGoLoopStart.Name = "btnGoLoopStart"
        Me.btnGoLoopStart.RightToLeft = CType(resources.GetObject("btnGoLoopStart.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnGoLoopStart.Size = CType(resources.GetObject("btnGoLoopStart.Size"), System.Drawing.Size)
        Me.btnGoLoopStart.TabIndex = CType(resources.GetObject("btnGoLoopStart.TabIndex"), Integer)
        Me.btnGoLoopStart.Text = resources.GetString("btnGoLoopStart.Text")
        Me.btnGoLoopStart.TextAlign = CType(resources.GetObject("btnGoLoopStart.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.btnGoLoopStart, resources.GetString("btnGoLoopStart.ToolTip"))
        Me.btnGoLoopStart.Visible = CType(resources.GetObject("btnGoLoopStart.Visible"), Boolean)
        '
        'lblSetStartLoopSecs
        '
        Me.lblSetStartLoopSecs.AccessibleDescription = resources.GetString("lblSetStartLoopSecs.AccessibleDescription")
        Me.lblSetStartLoopSecs.AccessibleName = resources.GetString("lblSetStartLoopSecs.AccessibleName")
        Me.lblSetStartLoopSecs.Anchor = CType(resources.GetObject("lblSetStartLoopSecs.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblSetStartLoopSecs.AutoSize = CType(resources.GetObject("lblSetStartLoopSecs.AutoSize"), Boolean)
        Me.lblSetStartLoopSecs.Dock = CType(resources.GetObject("lblSetStartLoopSecs.Dock"), System.Windows.Forms.DockStyle)
        Me.lblSetStartLoopSecs.Enabled = CType(resources.GetObject("lblSetStartLoopSecs.Enabled"), Boolean)
        Me.lblSetStartLoopSecs.Font = CType(resources.GetObject("lblSetStartLoopSecs.Font"), System.Drawing.Font)
        Me.lblSetStartLoopSecs.Image = CType(resources.GetObject("lblSetStartLoopSecs.Image"), System.Drawing.Image)
        Me.lblSetStartLoopSecs.ImageAlign = CType(resources.GetObject("lblSetStartLoopSecs.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblSetStartLoopSecs.ImageIndex = CType(resources.GetObject("lblSetStartLoopSecs.ImageIndex"), Integer)
        Me.lblSetStartLoopSecs.ImeMode = CType(resources.GetObject("lblSetStartLoopSecs.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblSetStartLoopSecs.Location = CType(resources.GetObject("lblSetStartLoopSecs.Location"), System.Drawing.Point)
        Me.lblSetStartLoopSecs.Name = "lblSetStartLoopSecs"
        Me.lblSetStartLoopSecs.RightToLeft = CType(resources.GetObject("lblSetStartLoopSecs.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblSetStartLoopSecs.Size = CType(resources.GetObject("lblSetStartLoopSecs.Size"), System.Drawing.Size)
        Me.lblSetStartLoopSecs.TabIndex = CType(resources.GetObject("lblSetStartLoopSecs.TabIndex"), Integer)
        Me.lblSetStartLoopSecs.Text = resources.GetString("lblSetStartLoopSecs.Text")
        Me.lblSetStartLoopSecs.TextAlign = CType(resources.GetObject("lblSetStartLoopSecs.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.lblSetStartLoopSecs, resources.GetString("lblSetStartLoopSecs.ToolTip"))
        Me.lblSetStartLoopSecs.Visible = CType(resources.GetObject("lblSetStartLoopSecs.Visible"), Boolean)
        '
        'lblPan
        '
        Me.lblPan.AccessibleDescription = resources.GetString("lblPan.AccessibleDescription")
        Me.lblPan.AccessibleName = resources.GetString("lblPan.AccessibleName")
        Me.lblPan.Anchor = CType(resources.GetObject("lblPan.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblPan.AutoSize = CType(resources.GetObject("lblPan.AutoSize"), Boolean)
        Me.lblPan.Dock = CType(resources.GetObject("lblPan.Dock"), System.Windows.Forms.DockStyle)
        Me.lblPan.Enabled = CType(resources.GetObject("lblPan.Enabled"), Boolean)
        Me.lblPan.Font = CType(resources.GetObject("lblPan.Font"), System.Drawing.Font)
        Me.lblPan.Image = CType(resources.GetObject("lblPan.Image"), System.Drawing.Image)
        Me.lblPan.ImageAlign = CType(resources.GetObject("lblPan.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblPan.ImageIndex = CType(resources.GetObject("lblPan.ImageIndex"), Integer)
        Me.lblPan.ImeMode = CType(resources.GetObject("lblPan.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblPan.Location = CType(resources.GetObject("lblPan.Location"), System.Drawing.Point)
        Me.lblPan.Name = "lblPan"
        Me.lblPan.RightToLeft = CType(resources.GetObject("lblPan.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblPan.Size = CType(resources.GetObject("lblPan.Size"), System.Drawing.Size)
        Me.lblPan.TabIndex = CType(resources.GetObject("lblPan.TabIndex"), Integer)
        Me.lblPan.Text = resources.GetString("lblPan.Text")
        Me.lblPan.TextAlign = CType(resources.GetObject("lblPan.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.lblPan, resources.GetString("lblPan.ToolTip"))
        Me.lblPan.Visible = CType(resources.GetObject("lblPan.Visible"), Boolean)
        '
        'uscrPan
        '
        Me.uscrPan.AccessibleDescription = resources.GetString("uscrPan.AccessibleDescription")
        Me.uscrPan.AccessibleName = resources.GetString("uscrPan.AccessibleName")
        Me.uscrPan.Anchor = CType(resources.GetObject("uscrPan.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.uscrPan.AutoDisable = True
        Me.uscrPan.BackgroundImage = CType(resources.GetObject("uscrPan.BackgroundImage"), System.Drawing.Image)
        Me.uscrPan.Dock = CType(resources.GetObject("uscrPan.Dock"), System.Windows.Forms.DockStyle)
        Me.uscrPan.Enabled = CType(resources.GetObject("uscrPan.Enabled"), Boolean)
        Me.uscrPan.Font = CType(resources.GetObject("uscrPan.Font"), System.Drawing.Font)
        Me.uscrPan.ImeMode = CType(resources.GetObject("uscrPan.ImeMode"), System.Windows.Forms.ImeMode)
        Me.uscrPan.Location = CType(resources.GetObject("uscrPan.Location"), System.Drawing.Point)
        Me.uscrPan.Name = "uscrPan"
        Me.uscrPan.NonAutoSize = New System.Drawing.Size(264, 17)
        Me.uscrPan.RightToLeft = CType(resources.GetObject("uscrPan.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.uscrPan.ScrollBarInfo.AutoDisable = True
        Me.uscrPan.ScrollBarInfo.Enabled = True
        Me.uscrPan.ScrollBarInfo.LargeChange = 1
        Me.uscrPan.ScrollBarInfo.Minimum = -100
        ScrollBarLook1.MinMaxButtonsVisible = True
        Me.uscrPan.ScrollBarInfo.ScrollBarLook = ScrollBarLook1
        Me.uscrPan.Size = CType(resources.GetObject("uscrPan.Size"), System.Drawing.Size)
        Me.uscrPan.TabIndex = CType(resources.GetObject("uscrPan.TabIndex"), Integer)
        Me.uscrPan.Text = resources.GetString("uscrPan.Text")
        Me.ttpTips.SetToolTip(Me.uscrPan, resources.GetString("uscrPan.ToolTip"))
        Me.uscrPan.Visible = CType(resources.GetObject("uscrPan.Visible"), Boolean)
        '
        'nudPitch
        '
        Me.nudPitch.AccessibleDescription = resources.GetString("nudPitch.AccessibleDescription")
        Me.nudPitch.AccessibleName = resources.GetString("nudPitch.AccessibleName")
        Me.nudPitch.Anchor = CType(resources.GetObject("nudPitch.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.nudPitch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudPitch.DecimalPlaces = 1
        Me.nudPitch.Dock = CType(resources.GetObject("nudPitch.Dock"), System.Windows.Forms.DockStyle)
        Me.nudPitch.Enabled = CType(resources.GetObject("nudPitch.Enabled"), Boolean)
        Me.nudPitch.Font = CType(resources.GetObject("nudPitch.Font"), System.Drawing.Font)
        Me.nudPitch.ImeMode = CType(resources.GetObject("nudPitch.ImeMode"), System.Windows.Forms.ImeMode)
        Me.nudPitch.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudPitch.Location = CType(resources.GetObject("nudPitch.Location"), System.Drawing.Point)
        Me.nudPitch.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.nudPitch.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.nudPitch.Name = "nudPitch"
        Me.nudPitch.RightToLeft = CType(resources.GetObject("nudPitch.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.nudPitch.Size = CType(resources.GetObject("nudPitch.Size"), System.Drawing.Size)
        Me.nudPitch.TabIndex = CType(resources.GetObject("nudPitch.TabIndex"), Integer)
        Me.nudPitch.TextAlign = CType(resources.GetObject("nudPitch.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.nudPitch.ThousandsSeparator = CType(resources.GetObject("nudPitch.ThousandsSeparator"), Boolean)
        Me.ttpTips.SetToolTip(Me.nudPitch, resources.GetString("nudPitch.ToolTip"))
        Me.nudPitch.UpDownAlign = CType(resources.GetObject("nudPitch.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.nudPitch.Visible = CType(resources.GetObject("nudPitch.Visible"), Boolean)
        '
        'lblPitchShifter
        '
        Me.lblPitchShifter.AccessibleDescription = resources.GetString("lblPitchShifter.AccessibleDescription")
        Me.lblPitchShifter.AccessibleName = resources.GetString("lblPitchShifter.AccessibleName")
        Me.lblPitchShifter.Anchor = CType(resources.GetObject("lblPitchShifter.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblPitchShifter.AutoSize = CType(resources.GetObject("lblPitchShifter.AutoSize"), Boolean)
        Me.lblPitchShifter.Dock = CType(resources.GetObject("lblPitchShifter.Dock"), System.Windows.Forms.DockStyle)
        Me.lblPitchShifter.Enabled = CType(resources.GetObject("lblPitchShifter.Enabled"), Boolean)
        Me.lblPitchShifter.Font = CType(resources.GetObject("lblPitchShifter.Font"), System.Drawing.Font)
        Me.lblPitchShifter.Image = CType(resources.GetObject("lblPitchShifter.Image"), System.Drawing.Image)
        Me.lblPitchShifter.ImageAlign = CType(resources.GetObject("lblPitchShifter.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblPitchShifter.ImageIndex = CType(resources.GetObject("lblPitchShifter.ImageIndex"), Integer)
        Me.lblPitchShifter.ImeMode = CType(resources.GetObject("lblPitchShifter.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblPitchShifter.Location = CType(resources.GetObject("lblPitchShifter.Location"), System.Drawing.Point)
        Me.lblPitchShifter.Name = "lblPitchShifter"
        Me.lblPitchShifter.RightToLeft = CType(resources.GetObject("lblPitchShifter.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblPitchShifter.Size = CType(resources.GetObject("lblPitchShifter.Size"), System.Drawing.Size)
        Me.lblPitchShifter.TabIndex = CType(resources.GetObject("lblPitchShifter.TabIndex"), Integer)
        Me.lblPitchShifter.Text = resources.GetString("lblPitchShifter.Text")
        Me.lblPitchShifter.TextAlign = CType(resources.GetObject("lblPitchShifter.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.lblPitchShifter, resources.GetString("lblPitchShifter.ToolTip"))
        Me.lblPitchShifter.Visible = CType(resources.GetObject("lblPitchShifter.Visible"), Boolean)
        '
        'chkLoop
        '
        Me.chkLoop.AccessibleDescription = resources.GetString("chkLoop.AccessibleDescription")
        Me.chkLoop.AccessibleName = resources.GetString("chkLoop.AccessibleName")
        Me.chkLoop.Anchor = CType(resources.GetObject("chkLoop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkLoop.Appearance = CType(resources.GetObject("chkLoop.Appearance"), System.Windows.Forms.Appearance)
        Me.chkLoop.BackgroundImage = CType(resources.GetObject("chkLoop.BackgroundImage"), System.Drawing.Image)
        Me.chkLoop.CheckAlign = CType(resources.GetObject("chkLoop.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkLoop.Dock = CType(resources.GetObject("chkLoop.Dock"), System.Windows.Forms.DockStyle)
        Me.chkLoop.Enabled = CType(resources.GetObject("chkLoop.Enabled"), Boolean)
        Me.chkLoop.FlatStyle = CType(resources.GetObject("chkLoop.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkLoop.Font = CType(resources.GetObject("chkLoop.Font"), System.Drawing.Font)
        Me.chkLoop.Image = CType(resources.GetObject("chkLoop.Image"), System.Drawing.Image)
        Me.chkLoop.ImageAlign = CType(resources.GetObject("chkLoop.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkLoop.ImageIndex = CType(resources.GetObject("chkLoop.ImageIndex"), Integer)
        Me.chkLoop.ImeMode = CType(resources.GetObject("chkLoop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkLoop.Location = CType(resources.GetObject("chkLoop.Location"), System.Drawing.Point)
        Me.chkLoop.Name = "chkLoop"
        Me.chkLoop.RightToLeft = CType(resources.GetObject("chkLoop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkLoop.Size = CType(resources.GetObject("chkLoop.Size"), System.Drawing.Size)
        Me.chkLoop.TabIndex = CType(resources.GetObject("chkLoop.TabIndex"), Integer)
        Me.chkLoop.Text = resources.GetString("chkLoop.Text")
        Me.chkLoop.TextAlign = CType(resources.GetObject("chkLoop.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.chkLoop, resources.GetString("chkLoop.ToolTip"))
        Me.chkLoop.Visible = CType(resources.GetObject("chkLoop.Visible"), Boolean)
        '
        'lblPercentSign
        '
        Me.lblPercentSign.AccessibleDescription = resources.GetString("lblPercentSign.AccessibleDescription")
        Me.lblPercentSign.AccessibleName = resources.GetString("lblPercentSign.AccessibleName")
        Me.lblPercentSign.Anchor = CType(resources.GetObject("lblPercentSign.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblPercentSign.AutoSize = CType(resources.GetObject("lblPercentSign.AutoSize"), Boolean)
        Me.lblPercentSign.Dock = CType(resources.GetObject("lblPercentSign.Dock"), System.Windows.Forms.DockStyle)
        Me.lblPercentSign.Enabled = CType(resources.GetObject("lblPercentSign.Enabled"), Boolean)
        Me.lblPercentSign.Font = CType(resources.GetObject("lblPercentSign.Font"), System.Drawing.Font)
        Me.lblPercentSign.Image = CType(resources.GetObject("lblPercentSign.Image"), System.Drawing.Image)
        Me.lblPercentSign.ImageAlign = CType(resources.GetObject("lblPercentSign.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblPercentSign.ImageIndex = CType(resources.GetObject("lblPercentSign.ImageIndex"), Integer)
        Me.lblPercentSign.ImeMode = CType(resources.GetObject("lblPercentSign.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblPercentSign.Location = CType(resources.GetObject("lblPercentSign.Location"), System.Drawing.Point)
        Me.lblPercentSign.Name = "lblPercentSign"
        Me.lblPercentSign.RightToLeft = CType(resources.GetObject("lblPercentSign.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblPercentSign.Size = CType(resources.GetObject("lblPercentSign.Size"), System.Drawing.Size)
        Me.lblPercentSign.TabIndex = CType(resources.GetObject("lblPercentSign.TabIndex"), Integer)
        Me.lblPercentSign.Text = resources.GetString("lblPercentSign.Text")
        Me.lblPercentSign.TextAlign = CType(resources.GetObject("lblPercentSign.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.lblPercentSign, resources.GetString("lblPercentSign.ToolTip"))
        Me.lblPercentSign.Visible = CType(resources.GetObject("lblPercentSign.Visible"), Boolean)
        '
        'lblPlusMinusSign
        '
        Me.lblPlusMinusSign.AccessibleDescription = resources.GetString("lblPlusMinusSign.AccessibleDescription")
        Me.lblPlusMinusSign.AccessibleName = resources.GetString("lblPlusMinusSign.AccessibleName")
        Me.lblPlusMinusSign.Anchor = CType(resources.GetObject("lblPlusMinusSign.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblPlusMinusSign.AutoSize = CType(resources.GetObject("lblPlusMinusSign.AutoSize"), Boolean)
        Me.lblPlusMinusSign.Dock = CType(resources.GetObject("lblPlusMinusSign.Dock"), System.Windows.Forms.DockStyle)
        Me.lblPlusMinusSign.Enabled = CType(resources.GetObject("lblPlusMinusSign.Enabled"), Boolean)
    End Sub

End Class
