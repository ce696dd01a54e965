Partial Public Class Guitar_Drum_Trainer_2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeSeekVolumeSpeed()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Guitar_Drum_Trainer_2))
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim ScrollBarLook3 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim ScrollBarLook4 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        '
        'lblPlusMinusSign
        '
        Me.lblPlusMinusSign.Font = CType(resources.GetObject("lblPlusMinusSign.Font"), System.Drawing.Font)
        Me.lblPlusMinusSign.Image = CType(resources.GetObject("lblPlusMinusSign.Image"), System.Drawing.Image)
        Me.lblPlusMinusSign.ImageAlign = CType(resources.GetObject("lblPlusMinusSign.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblPlusMinusSign.ImageIndex = CType(resources.GetObject("lblPlusMinusSign.ImageIndex"), Integer)
        Me.lblPlusMinusSign.ImeMode = CType(resources.GetObject("lblPlusMinusSign.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblPlusMinusSign.Location = CType(resources.GetObject("lblPlusMinusSign.Location"), System.Drawing.Point)
        Me.lblPlusMinusSign.Name = "lblPlusMinusSign"
        Me.lblPlusMinusSign.RightToLeft = CType(resources.GetObject("lblPlusMinusSign.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblPlusMinusSign.Size = CType(resources.GetObject("lblPlusMinusSign.Size"), System.Drawing.Size)
        Me.lblPlusMinusSign.TabIndex = CType(resources.GetObject("lblPlusMinusSign.TabIndex"), Integer)
        Me.lblPlusMinusSign.Text = resources.GetString("lblPlusMinusSign.Text")
        Me.lblPlusMinusSign.TextAlign = CType(resources.GetObject("lblPlusMinusSign.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.lblPlusMinusSign, resources.GetString("lblPlusMinusSign.ToolTip"))
        Me.lblPlusMinusSign.Visible = CType(resources.GetObject("lblPlusMinusSign.Visible"), Boolean)
        '
        'txtStartLoop
        '
        Me.txtStartLoop.AccessibleDescription = resources.GetString("txtStartLoop.AccessibleDescription")
        Me.txtStartLoop.AccessibleName = resources.GetString("txtStartLoop.AccessibleName")
        Me.txtStartLoop.Anchor = CType(resources.GetObject("txtStartLoop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtStartLoop.AutoSize = CType(resources.GetObject("txtStartLoop.AutoSize"), Boolean)
        Me.txtStartLoop.BackgroundImage = CType(resources.GetObject("txtStartLoop.BackgroundImage"), System.Drawing.Image)
        Me.txtStartLoop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStartLoop.Dock = CType(resources.GetObject("txtStartLoop.Dock"), System.Windows.Forms.DockStyle)
        Me.txtStartLoop.Enabled = CType(resources.GetObject("txtStartLoop.Enabled"), Boolean)
        Me.txtStartLoop.Font = CType(resources.GetObject("txtStartLoop.Font"), System.Drawing.Font)
        Me.txtStartLoop.ImeMode = CType(resources.GetObject("txtStartLoop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtStartLoop.Location = CType(resources.GetObject("txtStartLoop.Location"), System.Drawing.Point)
        Me.txtStartLoop.MaxLength = CType(resources.GetObject("txtStartLoop.MaxLength"), Integer)
        Me.txtStartLoop.Multiline = CType(resources.GetObject("txtStartLoop.Multiline"), Boolean)
        Me.txtStartLoop.Name = "txtStartLoop"
        Me.txtStartLoop.PasswordChar = CType(resources.GetObject("txtStartLoop.PasswordChar"), Char)
        Me.txtStartLoop.ReadOnly = True
        Me.txtStartLoop.RightToLeft = CType(resources.GetObject("txtStartLoop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtStartLoop.ScrollBars = CType(resources.GetObject("txtStartLoop.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtStartLoop.Size = CType(resources.GetObject("txtStartLoop.Size"), System.Drawing.Size)
        Me.txtStartLoop.TabIndex = CType(resources.GetObject("txtStartLoop.TabIndex"), Integer)
        Me.txtStartLoop.Text = resources.GetString("txtStartLoop.Text")
        Me.txtStartLoop.TextAlign = CType(resources.GetObject("txtStartLoop.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ttpTips.SetToolTip(Me.txtStartLoop, resources.GetString("txtStartLoop.ToolTip"))
        Me.txtStartLoop.Visible = CType(resources.GetObject("txtStartLoop.Visible"), Boolean)
        Me.txtStartLoop.WordWrap = CType(resources.GetObject("txtStartLoop.WordWrap"), Boolean)
        '
        'btnSetEnd
        '
        Me.btnSetEnd.AccessibleDescription = resources.GetString("btnSetEnd.AccessibleDescription")
        Me.btnSetEnd.AccessibleName = resources.GetString("btnSetEnd.AccessibleName")
        Me.btnSetEnd.Anchor = CType(resources.GetObject("btnSetEnd.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSetEnd.BackgroundImage = CType(resources.GetObject("btnSetEnd.BackgroundImage"), System.Drawing.Image)
        Me.btnSetEnd.Dock = CType(resources.GetObject("btnSetEnd.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSetEnd.Enabled = CType(resources.GetObject("btnSetEnd.Enabled"), Boolean)
        Me.btnSetEnd.FlatStyle = CType(resources.GetObject("btnSetEnd.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSetEnd.Font = CType(resources.GetObject("btnSetEnd.Font"), System.Drawing.Font)
        Me.btnSetEnd.Image = CType(resources.GetObject("btnSetEnd.Image"), System.Drawing.Image)
        Me.btnSetEnd.ImageAlign = CType(resources.GetObject("btnSetEnd.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSetEnd.ImageIndex = CType(resources.GetObject("btnSetEnd.ImageIndex"), Integer)
        Me.btnSetEnd.ImeMode = CType(resources.GetObject("btnSetEnd.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSetEnd.Location = CType(resources.GetObject("btnSetEnd.Location"), System.Drawing.Point)
        Me.btnSetEnd.Name = "btnSetEnd"
        Me.btnSetEnd.RightToLeft = CType(resources.GetObject("btnSetEnd.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSetEnd.Size = CType(resources.GetObject("btnSetEnd.Size"), System.Drawing.Size)
        Me.btnSetEnd.TabIndex = CType(resources.GetObject("btnSetEnd.TabIndex"), Integer)
        Me.btnSetEnd.Text = resources.GetString("btnSetEnd.Text")
        Me.btnSetEnd.TextAlign = CType(resources.GetObject("btnSetEnd.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.btnSetEnd, resources.GetString("btnSetEnd.ToolTip"))
        Me.btnSetEnd.Visible = CType(resources.GetObject("btnSetEnd.Visible"), Boolean)
        '
        'btnSetStart
        '
        Me.btnSetStart.AccessibleDescription = resources.GetString("btnSetStart.AccessibleDescription")
        Me.btnSetStart.AccessibleName = resources.GetString("btnSetStart.AccessibleName")
        Me.btnSetStart.Anchor = CType(resources.GetObject("btnSetStart.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSetStart.BackgroundImage = CType(resources.GetObject("btnSetStart.BackgroundImage"), System.Drawing.Image)
        Me.btnSetStart.Dock = CType(resources.GetObject("btnSetStart.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSetStart.Enabled = CType(resources.GetObject("btnSetStart.Enabled"), Boolean)
        Me.btnSetStart.FlatStyle = CType(resources.GetObject("btnSetStart.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSetStart.Font = CType(resources.GetObject("btnSetStart.Font"), System.Drawing.Font)
        Me.btnSetStart.Image = CType(resources.GetObject("btnSetStart.Image"), System.Drawing.Image)
        Me.btnSetStart.ImageAlign = CType(resources.GetObject("btnSetStart.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSetStart.ImageIndex = CType(resources.GetObject("btnSetStart.ImageIndex"), Integer)
        Me.btnSetStart.ImeMode = CType(resources.GetObject("btnSetStart.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSetStart.Location = CType(resources.GetObject("btnSetStart.Location"), System.Drawing.Point)
        Me.btnSetStart.Name = "btnSetStart"
        Me.btnSetStart.RightToLeft = CType(resources.GetObject("btnSetStart.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSetStart.Size = CType(resources.GetObject("btnSetStart.Size"), System.Drawing.Size)
        Me.btnSetStart.TabIndex = CType(resources.GetObject("btnSetStart.TabIndex"), Integer)
        Me.btnSetStart.Text = resources.GetString("btnSetStart.Text")
        Me.btnSetStart.TextAlign = CType(resources.GetObject("btnSetStart.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.btnSetStart, resources.GetString("btnSetStart.ToolTip"))
        Me.btnSetStart.Visible = CType(resources.GetObject("btnSetStart.Visible"), Boolean)
        '
        'upgSpeed
        '
        Me.upgSpeed.AccessibleDescription = resources.GetString("upgSpeed.AccessibleDescription")
        Me.upgSpeed.AccessibleName = resources.GetString("upgSpeed.AccessibleName")
        Me.upgSpeed.Anchor = CType(resources.GetObject("upgSpeed.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.upgSpeed.BackgroundImage = CType(resources.GetObject("upgSpeed.BackgroundImage"), System.Drawing.Image)
        Me.upgSpeed.Dock = CType(resources.GetObject("upgSpeed.Dock"), System.Windows.Forms.DockStyle)
        Me.upgSpeed.Enabled = CType(resources.GetObject("upgSpeed.Enabled"), Boolean)
        Me.upgSpeed.Font = CType(resources.GetObject("upgSpeed.Font"), System.Drawing.Font)
        Me.upgSpeed.ImeMode = CType(resources.GetObject("upgSpeed.ImeMode"), System.Windows.Forms.ImeMode)
        Me.upgSpeed.Location = CType(resources.GetObject("upgSpeed.Location"), System.Drawing.Point)
        Me.upgSpeed.Maximum = 200
        Me.upgSpeed.Minimum = -95
        Me.upgSpeed.Name = "upgSpeed"
        Me.upgSpeed.RightToLeft = CType(resources.GetObject("upgSpeed.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.upgSpeed.Size = CType(resources.GetObject("upgSpeed.Size"), System.Drawing.Size)
        Me.upgSpeed.TabIndex = CType(resources.GetObject("upgSpeed.TabIndex"), Integer)
        Me.upgSpeed.Text = resources.GetString("upgSpeed.Text")
        Me.ttpTips.SetToolTip(Me.upgSpeed, resources.GetString("upgSpeed.ToolTip"))
        Me.upgSpeed.Visible = CType(resources.GetObject("upgSpeed.Visible"), Boolean)
        '
        'btnPause
        '
        Me.btnPause.AccessibleDescription = resources.GetString("btnPause.AccessibleDescription")
        Me.btnPause.AccessibleName = resources.GetString("btnPause.AccessibleName")
        Me.btnPause.Anchor = CType(resources.GetObject("btnPause.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnPause.BackgroundImage = CType(resources.GetObject("btnPause.BackgroundImage"), System.Drawing.Image)
        Me.btnPause.Dock = CType(resources.GetObject("btnPause.Dock"), System.Windows.Forms.DockStyle)
        Me.btnPause.Enabled = CType(resources.GetObject("btnPause.Enabled"), Boolean)
        Me.btnPause.FlatStyle = CType(resources.GetObject("btnPause.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnPause.Font = CType(resources.GetObject("btnPause.Font"), System.Drawing.Font)
        Me.btnPause.Image = CType(resources.GetObject("btnPause.Image"), System.Drawing.Image)
        Me.btnPause.ImageAlign = CType(resources.GetObject("btnPause.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnPause.ImageIndex = CType(resources.GetObject("btnPause.ImageIndex"), Integer)
        Me.btnPause.ImeMode = CType(resources.GetObject("btnPause.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnPause.Location = CType(resources.GetObject("btnPause.Location"), System.Drawing.Point)
        Me.btnPause.Name = "btnPause"
        Me.btnPause.RightToLeft = CType(resources.GetObject("btnPause.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnPause.Size = CType(resources.GetObject("btnPause.Size"), System.Drawing.Size)
        Me.btnPause.TabIndex = CType(resources.GetObject("btnPause.TabIndex"), Integer)
        Me.btnPause.Text = resources.GetString("btnPause.Text")
        Me.btnPause.TextAlign = CType(resources.GetObject("btnPause.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.btnPause, resources.GetString("btnPause.ToolTip"))
        Me.btnPause.Visible = CType(resources.GetObject("btnPause.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'uscrEndLoop
        '
        Me.uscrEndLoop.AccessibleDescription = resources.GetString("uscrEndLoop.AccessibleDescription")
        Me.uscrEndLoop.AccessibleName = resources.GetString("uscrEndLoop.AccessibleName")
        Me.uscrEndLoop.Anchor = CType(resources.GetObject("uscrEndLoop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.uscrEndLoop.AutoDisable = True
        Me.uscrEndLoop.BackgroundImage = CType(resources.GetObject("uscrEndLoop.BackgroundImage"), System.Drawing.Image)
        Me.uscrEndLoop.Dock = CType(resources.GetObject("uscrEndLoop.Dock"), System.Windows.Forms.DockStyle)
        Me.uscrEndLoop.Enabled = CType(resources.GetObject("uscrEndLoop.Enabled"), Boolean)
        Me.uscrEndLoop.Font = CType(resources.GetObject("uscrEndLoop.Font"), System.Drawing.Font)
        Me.uscrEndLoop.ImeMode = CType(resources.GetObject("uscrEndLoop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.uscrEndLoop.Location = CType(resources.GetObject("uscrEndLoop.Location"), System.Drawing.Point)
        Me.uscrEndLoop.Name = "uscrEndLoop"
        Me.uscrEndLoop.NonAutoSize = New System.Drawing.Size(256, 17)
        Me.uscrEndLoop.RightToLeft = CType(resources.GetObject("uscrEndLoop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.uscrEndLoop.ScrollBarInfo.AutoDisable = True
        Me.uscrEndLoop.ScrollBarInfo.Enabled = True
        ScrollBarLook1.MinMaxButtonsVisible = True
        Me.uscrEndLoop.ScrollBarInfo.ScrollBarLook = ScrollBarLook1
        Me.uscrEndLoop.Size = CType(resources.GetObject("uscrEndLoop.Size"), System.Drawing.Size)
        Me.uscrEndLoop.TabIndex = CType(resources.GetObject("uscrEndLoop.TabIndex"), Integer)
        Me.uscrEndLoop.Text = resources.GetString("uscrEndLoop.Text")
        Me.ttpTips.SetToolTip(Me.uscrEndLoop, resources.GetString("uscrEndLoop.ToolTip"))
        Me.uscrEndLoop.Visible = CType(resources.GetObject("uscrEndLoop.Visible"), Boolean)
        '
        'uscrVolume
        '
        Me.uscrVolume.AccessibleDescription = resources.GetString("uscrVolume.AccessibleDescription")
        Me.uscrVolume.AccessibleName = resources.GetString("uscrVolume.AccessibleName")
        Me.uscrVolume.Anchor = CType(resources.GetObject("uscrVolume.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.uscrVolume.AutoDisable = True
        Me.uscrVolume.BackgroundImage = CType(resources.GetObject("uscrVolume.BackgroundImage"), System.Drawing.Image)
        Me.uscrVolume.Dock = CType(resources.GetObject("uscrVolume.Dock"), System.Windows.Forms.DockStyle)
        Me.uscrVolume.Enabled = CType(resources.GetObject("uscrVolume.Enabled"), Boolean)
        Me.uscrVolume.Font = CType(resources.GetObject("uscrVolume.Font"), System.Drawing.Font)
        Me.uscrVolume.ImeMode = CType(resources.GetObject("uscrVolume.ImeMode"), System.Windows.Forms.ImeMode)
        Me.uscrVolume.Location = CType(resources.GetObject("uscrVolume.Location"), System.Drawing.Point)
        Me.uscrVolume.Name = "uscrVolume"
        Me.uscrVolume.NonAutoSize = New System.Drawing.Size(256, 17)
        Me.uscrVolume.RightToLeft = CType(resources.GetObject("uscrVolume.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.uscrVolume.ScrollBarInfo.AutoDisable = True
        Me.uscrVolume.ScrollBarInfo.Enabled = True
        ScrollBarLook2.MinMaxButtonsVisible = True
        Me.uscrVolume.ScrollBarInfo.ScrollBarLook = ScrollBarLook2
        Me.uscrVolume.ScrollBarInfo.Value = 50
        Me.uscrVolume.Size = CType(resources.GetObject("uscrVolume.Size"), System.Drawing.Size)
        Me.uscrVolume.TabIndex = CType(resources.GetObject("uscrVolume.TabIndex"), Integer)
        Me.uscrVolume.Text = resources.GetString("uscrVolume.Text")
        Me.ttpTips.SetToolTip(Me.uscrVolume, resources.GetString("uscrVolume.ToolTip"))
        Me.uscrVolume.Visible = CType(resources.GetObject("uscrVolume.Visible"), Boolean)
        '
        'uscrStartLoop
        '
        Me.uscrStartLoop.AccessibleDescription = resources.GetString("uscrStartLoop.AccessibleDescription")
        Me.uscrStartLoop.AccessibleName = resources.GetString("uscrStartLoop.AccessibleName")
        Me.uscrStartLoop.Anchor = CType(resources.GetObject("uscrStartLoop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.uscrStartLoop.AutoDisable = True
        Me.uscrStartLoop.BackgroundImage = CType(resources.GetObject("uscrStartLoop.BackgroundImage"), System.Drawing.Image)
        Me.uscrStartLoop.Dock = CType(resources.GetObject("uscrStartLoop.Dock"), System.Windows.Forms.DockStyle)
        Me.uscrStartLoop.Enabled = CType(resources.GetObject("uscrStartLoop.Enabled"), Boolean)
        Me.uscrStartLoop.Font = CType(resources.GetObject("uscrStartLoop.Font"), System.Drawing.Font)
        Me.uscrStartLoop.ImeMode = CType(resources.GetObject("uscrStartLoop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.uscrStartLoop.Location = CType(resources.GetObject("uscrStartLoop.Location"), System.Drawing.Point)
        Me.uscrStartLoop.Name = "uscrStartLoop"
        Me.uscrStartLoop.NonAutoSize = New System.Drawing.Size(280, 17)
        Me.uscrStartLoop.RightToLeft = CType(resources.GetObject("uscrStartLoop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.uscrStartLoop.ScrollBarInfo.AutoDisable = True
        Me.uscrStartLoop.ScrollBarInfo.Enabled = True
        ScrollBarLook3.MinMaxButtonsVisible = True
        Me.uscrStartLoop.ScrollBarInfo.ScrollBarLook = ScrollBarLook3
        Me.uscrStartLoop.Size = CType(resources.GetObject("uscrStartLoop.Size"), System.Drawing.Size)
        Me.uscrStartLoop.TabIndex = CType(resources.GetObject("uscrStartLoop.TabIndex"), Integer)
        Me.uscrStartLoop.Text = resources.GetString("uscrStartLoop.Text")
        Me.ttpTips.SetToolTip(Me.uscrStartLoop, resources.GetString("uscrStartLoop.ToolTip"))
        Me.uscrStartLoop.Visible = CType(resources.GetObject("uscrStartLoop.Visible"), Boolean)
        '
        'uscrSeek
        '
        Me.uscrSeek.AccessibleDescription = resources.GetString("uscrSeek.AccessibleDescription")
        Me.uscrSeek.AccessibleName = resources.GetString("uscrSeek.AccessibleName")
        Me.uscrSeek.Anchor = CType(resources.GetObject("uscrSeek.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.uscrSeek.AutoDisable = True
        Me.uscrSeek.BackgroundImage = CType(resources.GetObject("uscrSeek.BackgroundImage"), System.Drawing.Image)
        Me.uscrSeek.Dock = CType(resources.GetObject("uscrSeek.Dock"), System.Windows.Forms.DockStyle)
        Me.uscrSeek.Enabled = CType(resources.GetObject("uscrSeek.Enabled"), Boolean)
        Me.uscrSeek.Font = CType(resources.GetObject("uscrSeek.Font"), System.Drawing.Font)
        Me.uscrSeek.ImeMode = CType(resources.GetObject("uscrSeek.ImeMode"), System.Windows.Forms.ImeMode)
        Me.uscrSeek.Location = CType(resources.GetObject("uscrSeek.Location"), System.Drawing.Point)
        Me.uscrSeek.Name = "uscrSeek"
        Me.uscrSeek.NonAutoSize = New System.Drawing.Size(280, 17)
        Me.uscrSeek.RightToLeft = CType(resources.GetObject("uscrSeek.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.uscrSeek.ScrollBarInfo.AutoDisable = True
        Me.uscrSeek.ScrollBarInfo.Enabled = True
        ScrollBarLook4.MinMaxButtonsVisible = True
        Me.uscrSeek.ScrollBarInfo.ScrollBarLook = ScrollBarLook4
        Me.uscrSeek.Size = CType(resources.GetObject("uscrSeek.Size"), System.Drawing.Size)
        Me.uscrSeek.TabIndex = CType(resources.GetObject("uscrSeek.TabIndex"), Integer)
        Me.uscrSeek.Text = resources.GetString("uscrSeek.Text")
        Me.ttpTips.SetToolTip(Me.uscrSeek, resources.GetString("uscrSeek.ToolTip"))
        Me.uscrSeek.Visible = CType(resources.GetObject("uscrSeek.Visible"), Boolean)
        '
        'upgProgress
        '
        Me.upgProgress.AccessibleDescription = resources.GetString("upgProgress.AccessibleDescription")
        Me.upgProgress.AccessibleName = resources.GetString("upgProgress.AccessibleName")
        Me.upgProgress.Anchor = CType(resources.GetObject("upgProgress.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.upgProgress.BackgroundImage = CType(resources.GetObject("upgProgress.BackgroundImage"), System.Drawing.Image)
        Me.upgProgress.Dock = CType(resources.GetObject("upgProgress.Dock"), System.Windows.Forms.DockStyle)
        Me.upgProgress.Enabled = CType(resources.GetObject("upgProgress.Enabled"), Boolean)
        Me.upgProgress.Font = CType(resources.GetObject("upgProgress.Font"), System.Drawing.Font)
        Me.upgProgress.ImeMode = CType(resources.GetObject("upgProgress.ImeMode"), System.Windows.Forms.ImeMode)
        Me.upgProgress.Location = CType(resources.GetObject("upgProgress.Location"), System.Drawing.Point)
        Me.upgProgress.Name = "upgProgress"
        Me.upgProgress.RightToLeft = CType(resources.GetObject("upgProgress.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.upgProgress.Size = CType(resources.GetObject("upgProgress.Size"), System.Drawing.Size)
        Me.upgProgress.TabIndex = CType(resources.GetObject("upgProgress.TabIndex"), Integer)
        Me.upgProgress.Text = resources.GetString("upgProgress.Text")
        Me.ttpTips.SetToolTip(Me.upgProgress, resources.GetString("upgProgress.ToolTip"))
        Me.upgProgress.Visible = CType(resources.GetObject("upgProgress.Visible"), Boolean)
        '
        'lblSkip
        '
        Me.lblSkip.AccessibleDescription = resources.GetString("lblSkip.AccessibleDescription")
        Me.lblSkip.AccessibleName = resources.GetString("lblSkip.AccessibleName")
        Me.lblSkip.Anchor = CType(resources.GetObject("lblSkip.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblSkip.AutoSize = CType(resources.GetObject("lblSkip.AutoSize"), Boolean)
        Me.lblSkip.Dock = CType(resources.GetObject("lblSkip.Dock"), System.Windows.Forms.DockStyle)
        Me.lblSkip.Enabled = CType(resources.GetObject("lblSkip.Enabled"), Boolean)
        Me.lblSkip.Font = CType(resources.GetObject("lblSkip.Font"), System.Drawing.Font)
        Me.lblSkip.Image = CType(resources.GetObject("lblSkip.Image"), System.Drawing.Image)
        Me.lblSkip.ImageAlign = CType(resources.GetObject("lblSkip.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblSkip.ImageIndex = CType(resources.GetObject("lblSkip.ImageIndex"), Integer)
        Me.lblSkip.ImeMode = CType(resources.GetObject("lblSkip.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblSkip.Location = CType(resources.GetObject("lblSkip.Location"), System.Drawing.Point)
        Me.lblSkip.Name = "lblSkip"
        Me.lblSkip.RightToLeft = CType(resources.GetObject("lblSkip.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblSkip.Size = CType(resources.GetObject("lblSkip.Size"), System.Drawing.Size)
        Me.lblSkip.TabIndex = CType(resources.GetObject("lblSkip.TabIndex"), Integer)
        Me.lblSkip.Text = resources.GetString("lblSkip.Text")
        Me.lblSkip.TextAlign = CType(resources.GetObject("lblSkip.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.lblSkip, resources.GetString("lblSkip.ToolTip"))
        Me.lblSkip.Visible = CType(resources.GetObject("lblSkip.Visible"), Boolean)
        '
        'lblSkipSec
        '
        Me.lblSkipSec.AccessibleDescription = resources.GetString("lblSkipSec.AccessibleDescription")
        Me.lblSkipSec.AccessibleName = resources.GetString("lblSkipSec.AccessibleName")
        Me.lblSkipSec.Anchor = CType(resources.GetObject("lblSkipSec.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblSkipSec.AutoSize = CType(resources.GetObject("lblSkipSec.AutoSize"), Boolean)
        Me.lblSkipSec.Dock = CType(resources.GetObject("lblSkipSec.Dock"), System.Windows.Forms.DockStyle)
        Me.lblSkipSec.Enabled = CType(resources.GetObject("lblSkipSec.Enabled"), Boolean)
        Me.lblSkipSec.Font = CType(resources.GetObject("lblSkipSec.Font"), System.Drawing.Font)
        Me.lblSkipSec.Image = CType(resources.GetObject("lblSkipSec.Image"), System.Drawing.Image)
        Me.lblSkipSec.ImageAlign = CType(resources.GetObject("lblSkipSec.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblSkipSec.ImageIndex = CType(resources.GetObject("lblSkipSec.ImageIndex"), Integer)
        Me.lblSkipSec.ImeMode = CType(resources.GetObject("lblSkipSec.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblSkipSec.Location = CType(resources.GetObject("lblSkipSec.Location"), System.Drawing.Point)
        Me.lblSkipSec.Name = "lblSkipSec"
        Me.lblSkipSec.RightToLeft = CType(resources.GetObject("lblSkipSec.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblSkipSec.Size = CType(resources.GetObject("lblSkipSec.Size"), System.Drawing.Size)
        Me.lblSkipSec.TabIndex = CType(resources.GetObject("lblSkipSec.TabIndex"), Integer)
        Me.lblSkipSec.Text = resources.GetString("lblSkipSec.Text")
        Me.lblSkipSec.TextAlign = CType(resources.GetObject("lblSkipSec.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.lblSkipSec, resources.GetString("lblSkipSec.ToolTip"))
        Me.lblSkipSec.Visible = CType(resources.GetObject("lblSkipSec.Visible"), Boolean)
        '
        'lblFileName
        '
        Me.lblFileName.AccessibleDescription = resources.GetString("lblFileName.AccessibleDescription")
        Me.lblFileName.AccessibleName = resources.GetString("lblFileName.AccessibleName")
        Me.lblFileName.Anchor = CType(resources.GetObject("lblFileName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblFileName.AutoSize = CType(resources.GetObject("lblFileName.AutoSize"), Boolean)
        Me.lblFileName.Dock = CType(resources.GetObject("lblFileName.Dock"), System.Windows.Forms.DockStyle)
        Me.lblFileName.Enabled = CType(resources.GetObject("lblFileName.Enabled"), Boolean)
        Me.lblFileName.Font = CType(resources.GetObject("lblFileName.Font"), System.Drawing.Font)
        Me.lblFileName.Image = CType(resources.GetObject("lblFileName.Image"), System.Drawing.Image)
        Me.lblFileName.ImageAlign = CType(resources.GetObject("lblFileName.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblFileName.ImageIndex = CType(resources.GetObject("lblFileName.ImageIndex"), Integer)
        Me.lblFileName.ImeMode = CType(resources.GetObject("lblFileName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblFileName.Location = CType(resources.GetObject("lblFileName.Location"), System.Drawing.Point)
        Me.lblFileName.Name = "lblFileName"
        Me.lblFileName.RightToLeft = CType(resources.GetObject("lblFileName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblFileName.Size = CType(resources.GetObject("lblFileName.Size"), System.Drawing.Size)
        Me.lblFileName.TabIndex = CType(resources.GetObject("lblFileName.TabIndex"), Integer)
        Me.lblFileName.Text = resources.GetString("lblFileName.Text")
        Me.lblFileName.TextAlign = CType(resources.GetObject("lblFileName.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.lblFileName, resources.GetString("lblFileName.ToolTip"))
        Me.lblFileName.Visible = CType(resources.GetObject("lblFileName.Visible"), Boolean)
        '
        'txtFileName
        '
        Me.txtFileName.AccessibleDescription = resources.GetString("txtFileName.AccessibleDescription")
        Me.txtFileName.AccessibleName = resources.GetString("txtFileName.AccessibleName")
        Me.txtFileName.Anchor = CType(resources.GetObject("txtFileName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtFileName.AutoSize = CType(resources.GetObject("txtFileName.AutoSize"), Boolean)
        Me.txtFileName.BackgroundImage = CType(resources.GetObject("txtFileName.BackgroundImage"), System.Drawing.Image)
        Me.txtFileName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFileName.Dock = CType(resources.GetObject("txtFileName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtFileName.Enabled = CType(resources.GetObject("txtFileName.Enabled"), Boolean)
        Me.txtFileName.Font = CType(resources.GetObject("txtFileName.Font"), System.Drawing.Font)
        Me.txtFileName.ImeMode = CType(resources.GetObject("txtFileName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtFileName.Location = CType(resources.GetObject("txtFileName.Location"), System.Drawing.Point)
        Me.txtFileName.MaxLength = CType(resources.GetObject("txtFileName.MaxLength"), Integer)
        Me.txtFileName.Multiline = CType(resources.GetObject("txtFileName.Multiline"), Boolean)
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.PasswordChar = CType(resources.GetObject("txtFileName.PasswordChar"), Char)
        Me.txtFileName.ReadOnly = True
        Me.txtFileName.RightToLeft = CType(resources.GetObject("txtFileName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtFileName.ScrollBars = CType(resources.GetObject("txtFileName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtFileName.Size = CType(resources.GetObject("txtFileName.Size"), System.Drawing.Size)
        Me.txtFileName.TabIndex = CType(resources.GetObject("txtFileName.TabIndex"), Integer)
        Me.txtFileName.Text = resources.GetString("txtFileName.Text")
        Me.txtFileName.TextAlign = CType(resources.GetObject("txtFileName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ttpTips.SetToolTip(Me.txtFileName, resources.GetString("txtFileName.ToolTip"))
        Me.txtFileName.Visible = CType(resources.GetObject("txtFileName.Visible"), Boolean)
        Me.txtFileName.WordWrap = CType(resources.GetObject("txtFileName.WordWrap"), Boolean)
        '
        'nudSkipCustom
        '
        Me.nudSkipCustom.AccessibleDescription = resources.GetString("nudSkipCustom.AccessibleDescription")
        Me.nudSkipCustom.AccessibleName = resources.GetString("nudSkipCustom.AccessibleName")
        Me.nudSkipCustom.Anchor = CType(resources.GetObject("nudSkipCustom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.nudSkipCustom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudSkipCustom.Dock = CType(resources.GetObject("nudSkipCustom.Dock"), System.Windows.Forms.DockStyle)
        Me.nudSkipCustom.Enabled = CType(resources.GetObject("nudSkipCustom.Enabled"), Boolean)
        Me.nudSkipCustom.Font = CType(resources.GetObject("nudSkipCustom.Font"), System.Drawing.Font)
        Me.nudSkipCustom.ImeMode = CType(resources.GetObject("nudSkipCustom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.nudSkipCustom.Location = CType(resources.GetObject("nudSkipCustom.Location"), System.Drawing.Point)
        Me.nudSkipCustom.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.nudSkipCustom.Minimum = New Decimal(New Integer() {600, 0, 0, -2147483648})
        Me.nudSkipCustom.Name = "nudSkipCustom"
        Me.nudSkipCustom.RightToLeft = CType(resources.GetObject("nudSkipCustom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.nudSkipCustom.Size = CType(resources.GetObject("nudSkipCustom.Size"), System.Drawing.Size)
        Me.nudSkipCustom.TabIndex = CType(resources.GetObject("nudSkipCustom.TabIndex"), Integer)
        Me.nudSkipCustom.TextAlign = CType(resources.GetObject("nudSkipCustom.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.nudSkipCustom.ThousandsSeparator = CType(resources.GetObject("nudSkipCustom.ThousandsSeparator"), Boolean)
        Me.ttpTips.SetToolTip(Me.nudSkipCustom, resources.GetString("nudSkipCustom.ToolTip"))
        Me.nudSkipCustom.UpDownAlign = CType(resources.GetObject("nudSkipCustom.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.nudSkipCustom.Visible = CType(resources.GetObject("nudSkipCustom.Visible"), Boolean)
        '
        'btnDoubleSpeed
        '
        Me.btnDoubleSpeed.AccessibleDescription = resources.GetString("btnDoubleSpeed.AccessibleDescription")
        Me.btnDoubleSpeed.AccessibleName = resources.GetString("btnDoubleSpeed.AccessibleName")
        Me.btnDoubleSpeed.Anchor = CType(resources.GetObject("btnDoubleSpeed.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnDoubleSpeed.BackgroundImage = CType(resources.GetObject("btnDoubleSpeed.BackgroundImage"), System.Drawing.Image)
        Me.btnDoubleSpeed.Dock = CType(resources.GetObject("btnDoubleSpeed.Dock"), System.Windows.Forms.DockStyle)
        Me.btnDoubleSpeed.Enabled = CType(resources.GetObject("btnDoubleSpeed.Enabled"), Boolean)
        Me.btnDoubleSpeed.FlatStyle = CType(resources.GetObject("btnDoubleSpeed.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnDoubleSpeed.Font = CType(resources.GetObject("btnDoubleSpeed.Font"), System.Drawing.Font)
        Me.btnDoubleSpeed.Image = CType(resources.GetObject("btnDoubleSpeed.Image"), System.Drawing.Image)
        Me.btnDoubleSpeed.ImageAlign = CType(resources.GetObject("btnDoubleSpeed.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnDoubleSpeed.ImageIndex = CType(resources.GetObject("btnDoubleSpeed.ImageIndex"), Integer)
        Me.btnDoubleSpeed.ImeMode = CType(resources.GetObject("btnDoubleSpeed.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnDoubleSpeed.Location = CType(resources.GetObject("btnDoubleSpeed.Location"), System.Drawing.Point)
        Me.btnDoubleSpeed.Name = "btnDoubleSpeed"
        Me.btnDoubleSpeed.RightToLeft = CType(resources.GetObject("btnDoubleSpeed.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnDoubleSpeed.Size = CType(resources.GetObject("btnDoubleSpeed.Size"), System.Drawing.Size)
        Me.btnDoubleSpeed.TabIndex = CType(resources.GetObject("btnDoubleSpeed.TabIndex"), Integer)
        Me.btnDoubleSpeed.Text = resources.GetString("btnDoubleSpeed.Text")
        Me.btnDoubleSpeed.TextAlign = CType(resources.GetObject("btnDoubleSpeed.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.btnDoubleSpeed, resources.GetString("btnDoubleSpeed.ToolTip"))
        Me.btnDoubleSpeed.Visible = CType(resources.GetObject("btnDoubleSpeed.Visible"), Boolean)
        '
        'btnNormalSpeed
        '
        Me.btnNormalSpeed.AccessibleDescription = resources.GetString("btnNormalSpeed.AccessibleDescription")
        Me.btnNormalSpeed.AccessibleName = resources.GetString("btnNormalSpeed.AccessibleName")
        Me.btnNormalSpeed.Anchor = CType(resources.GetObject("btnNormalSpeed.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnNormalSpeed.BackgroundImage = CType(resources.GetObject("btnNormalSpeed.BackgroundImage"), System.Drawing.Image)
        Me.btnNormalSpeed.Dock = CType(resources.GetObject("btnNormalSpeed.Dock"), System.Windows.Forms.DockStyle)
        Me.btnNormalSpeed.Enabled = CType(resources.GetObject("btnNormalSpeed.Enabled"), Boolean)
        Me.btnNormalSpeed.FlatStyle = CType(resources.GetObject("btnNormalSpeed.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnNormalSpeed.Font = CType(resources.GetObject("btnNormalSpeed.Font"), System.Drawing.Font)
        Me.btnNormalSpeed.Image = CType(resources.GetObject("btnNormalSpeed.Image"), System.Drawing.Image)
        Me.btnNormalSpeed.ImageAlign = CType(resources.GetObject("btnNormalSpeed.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnNormalSpeed.ImageIndex = CType(resources.GetObject("btnNormalSpeed.ImageIndex"), Integer)
        Me.btnNormalSpeed.ImeMode = CType(resources.GetObject("btnNormalSpeed.ImeMode"), System.Windows.Forms.ImeMode)

    End Sub

End Class
