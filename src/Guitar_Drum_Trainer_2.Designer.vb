Partial Public Class Guitar_Drum_Trainer_2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Guitar_Drum_Trainer_2))
        Me.pnlProperties = New System.Windows.Forms.Panel
        Me.pgrProperties = New System.Windows.Forms.PropertyGrid
        Me.pnlPlayer = New System.Windows.Forms.Panel
        Me.btnVis = New System.Windows.Forms.Button
        Me.nudPan = New System.Windows.Forms.NumericUpDown
        Me.nudVol = New System.Windows.Forms.NumericUpDown
        Me.btnZeroEq = New System.Windows.Forms.Button
        Me.uscrEqP = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.uscrEqO = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.uscrEqN = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.uscrEqM = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.uscrEqL = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.uscrEqK = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.uscrEqJ = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.uscrEqI = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.uscrEqH = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.uscrEqF = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.uscrEqG = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.uscrEqE = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.uscrEqD = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.uscrEqC = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.uscrEqB = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.lblSetEndLoopSecs = New System.Windows.Forms.Label
        Me.txtEndLoop = New System.Windows.Forms.TextBox
        Me.uscrEqA = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.btnGoLoopEnd = New System.Windows.Forms.Button
        Me.btnGoLoopStart = New System.Windows.Forms.Button
        Me.lblSetStartLoopSecs = New System.Windows.Forms.Label
        Me.lblPan = New System.Windows.Forms.Label
        Me.uscrPan = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.nudPitch = New System.Windows.Forms.NumericUpDown
        Me.lblPitchShifter = New System.Windows.Forms.Label
        Me.chkLoop = New System.Windows.Forms.CheckBox
        Me.lblPercentSign = New System.Windows.Forms.Label
        Me.lblPlusMinusSign = New System.Windows.Forms.Label
        Me.txtStartLoop = New System.Windows.Forms.TextBox
        Me.btnSetEnd = New System.Windows.Forms.Button
        Me.btnSetStart = New System.Windows.Forms.Button
        Me.upgSpeed = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar
        Me.btnPause = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.uscrEndLoop = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.uscrVolume = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.uscrStartLoop = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.uscrSeek = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.upgProgress = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar
        Me.lblSkip = New System.Windows.Forms.Label
        Me.lblSkipSec = New System.Windows.Forms.Label
        Me.lblFileName = New System.Windows.Forms.Label
        Me.txtFileName = New System.Windows.Forms.TextBox
        Me.nudSkipCustom = New System.Windows.Forms.NumericUpDown
        Me.btnDoubleSpeed = New System.Windows.Forms.Button
        Me.btnNormalSpeed = New System.Windows.Forms.Button
        Me.btnHalfSpeed = New System.Windows.Forms.Button
        Me.nudSpeed = New System.Windows.Forms.NumericUpDown
        Me.btnSkipCustom = New System.Windows.Forms.Button
        Me.btnSkipM10 = New System.Windows.Forms.Button
        Me.btnSkipM5 = New System.Windows.Forms.Button
        Me.btnSkipM2 = New System.Windows.Forms.Button
        Me.btnSkipP10 = New System.Windows.Forms.Button
        Me.btnSkipP5 = New System.Windows.Forms.Button
        Me.btnSkipP2 = New System.Windows.Forms.Button
        Me.btnOpen = New System.Windows.Forms.Button
        Me.btnStop = New System.Windows.Forms.Button
        Me.btnPlay = New System.Windows.Forms.Button
        Me.lblVolume = New System.Windows.Forms.Label
        Me.mnuMainMenu = New System.Windows.Forms.MainMenu
        Me.mnuItemFile = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.dlgOpen = New System.Windows.Forms.OpenFileDialog
        Me.tmrTimer = New System.Timers.Timer
        Me.ttpTips = New System.Windows.Forms.ToolTip(Me.components)
        Me.tmrExit = New System.Windows.Forms.Timer(Me.components)
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.mnuDonate = New System.Windows.Forms.MenuItem
        Me.pnlProperties.SuspendLayout()
        Me.pnlPlayer.SuspendLayout()
        CType(Me.nudPan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudVol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPitch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSkipCustom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tmrTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlProperties
        '
        Me.pnlProperties.AccessibleDescription = resources.GetString("pnlProperties.AccessibleDescription")
        Me.pnlProperties.AccessibleName = resources.GetString("pnlProperties.AccessibleName")
        Me.pnlProperties.Anchor = CType(resources.GetObject("pnlProperties.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pnlProperties.AutoScroll = CType(resources.GetObject("pnlProperties.AutoScroll"), Boolean)
        Me.pnlProperties.AutoScrollMargin = CType(resources.GetObject("pnlProperties.AutoScrollMargin"), System.Drawing.Size)
        Me.pnlProperties.AutoScrollMinSize = CType(resources.GetObject("pnlProperties.AutoScrollMinSize"), System.Drawing.Size)
        Me.pnlProperties.BackColor = System.Drawing.SystemColors.Control
        Me.pnlProperties.BackgroundImage = CType(resources.GetObject("pnlProperties.BackgroundImage"), System.Drawing.Image)
        Me.pnlProperties.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlProperties.Controls.Add(Me.pgrProperties)
        Me.pnlProperties.Dock = CType(resources.GetObject("pnlProperties.Dock"), System.Windows.Forms.DockStyle)
        Me.pnlProperties.Enabled = CType(resources.GetObject("pnlProperties.Enabled"), Boolean)
        Me.pnlProperties.Font = CType(resources.GetObject("pnlProperties.Font"), System.Drawing.Font)
        Me.pnlProperties.ImeMode = CType(resources.GetObject("pnlProperties.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pnlProperties.Location = CType(resources.GetObject("pnlProperties.Location"), System.Drawing.Point)
        Me.pnlProperties.Name = "pnlProperties"
        Me.pnlProperties.RightToLeft = CType(resources.GetObject("pnlProperties.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pnlProperties.Size = CType(resources.GetObject("pnlProperties.Size"), System.Drawing.Size)
        Me.pnlProperties.TabIndex = CType(resources.GetObject("pnlProperties.TabIndex"), Integer)
        Me.pnlProperties.Text = resources.GetString("pnlProperties.Text")
        Me.ttpTips.SetToolTip(Me.pnlProperties, resources.GetString("pnlProperties.ToolTip"))
        Me.pnlProperties.Visible = CType(resources.GetObject("pnlProperties.Visible"), Boolean)
        '
        'pgrProperties
        '
        Me.pgrProperties.AccessibleDescription = resources.GetString("pgrProperties.AccessibleDescription")
        Me.pgrProperties.AccessibleName = resources.GetString("pgrProperties.AccessibleName")
        Me.pgrProperties.Anchor = CType(resources.GetObject("pgrProperties.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pgrProperties.BackgroundImage = CType(resources.GetObject("pgrProperties.BackgroundImage"), System.Drawing.Image)
        Me.pgrProperties.CommandsVisibleIfAvailable = True
        Me.pgrProperties.Dock = CType(resources.GetObject("pgrProperties.Dock"), System.Windows.Forms.DockStyle)
        Me.pgrProperties.Enabled = CType(resources.GetObject("pgrProperties.Enabled"), Boolean)
        Me.pgrProperties.Font = CType(resources.GetObject("pgrProperties.Font"), System.Drawing.Font)
        Me.pgrProperties.HelpVisible = CType(resources.GetObject("pgrProperties.HelpVisible"), Boolean)
        Me.pgrProperties.ImeMode = CType(resources.GetObject("pgrProperties.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pgrProperties.LargeButtons = False
        Me.pgrProperties.LineColor = System.Drawing.SystemColors.ScrollBar
        Me.pgrProperties.Location = CType(resources.GetObject("pgrProperties.Location"), System.Drawing.Point)
        Me.pgrProperties.Name = "pgrProperties"
        Me.pgrProperties.RightToLeft = CType(resources.GetObject("pgrProperties.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pgrProperties.Size = CType(resources.GetObject("pgrProperties.Size"), System.Drawing.Size)
        Me.pgrProperties.TabIndex = CType(resources.GetObject("pgrProperties.TabIndex"), Integer)
        Me.pgrProperties.Text = resources.GetString("pgrProperties.Text")
        Me.ttpTips.SetToolTip(Me.pgrProperties, resources.GetString("pgrProperties.ToolTip"))
        Me.pgrProperties.ViewBackColor = System.Drawing.SystemColors.Window
        Me.pgrProperties.ViewForeColor = System.Drawing.SystemColors.WindowText
        Me.pgrProperties.Visible = CType(resources.GetObject("pgrProperties.Visible"), Boolean)
        '
        'pnlPlayer
        '
        Me.pnlPlayer.AccessibleDescription = resources.GetString("pnlPlayer.AccessibleDescription")
        Me.pnlPlayer.AccessibleName = resources.GetString("pnlPlayer.AccessibleName")
        Me.pnlPlayer.Anchor = CType(resources.GetObject("pnlPlayer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pnlPlayer.AutoScroll = CType(resources.GetObject("pnlPlayer.AutoScroll"), Boolean)
        Me.pnlPlayer.AutoScrollMargin = CType(resources.GetObject("pnlPlayer.AutoScrollMargin"), System.Drawing.Size)
        Me.pnlPlayer.AutoScrollMinSize = CType(resources.GetObject("pnlPlayer.AutoScrollMinSize"), System.Drawing.Size)
        Me.pnlPlayer.BackColor = System.Drawing.SystemColors.Control
        Me.pnlPlayer.BackgroundImage = CType(resources.GetObject("pnlPlayer.BackgroundImage"), System.Drawing.Image)
        Me.pnlPlayer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPlayer.Controls.Add(Me.btnVis)
        Me.pnlPlayer.Controls.Add(Me.nudPan)
        Me.pnlPlayer.Controls.Add(Me.nudVol)
        Me.pnlPlayer.Controls.Add(Me.btnZeroEq)
        Me.pnlPlayer.Controls.Add(Me.uscrEqP)
        Me.pnlPlayer.Controls.Add(Me.uscrEqO)
        Me.pnlPlayer.Controls.Add(Me.uscrEqN)
        Me.pnlPlayer.Controls.Add(Me.uscrEqM)
        Me.pnlPlayer.Controls.Add(Me.uscrEqL)
        Me.pnlPlayer.Controls.Add(Me.uscrEqK)
        Me.pnlPlayer.Controls.Add(Me.uscrEqJ)
        Me.pnlPlayer.Controls.Add(Me.uscrEqI)
        Me.pnlPlayer.Controls.Add(Me.uscrEqH)
        Me.pnlPlayer.Controls.Add(Me.uscrEqF)
        Me.pnlPlayer.Controls.Add(Me.uscrEqG)
        Me.pnlPlayer.Controls.Add(Me.uscrEqE)
        Me.pnlPlayer.Controls.Add(Me.uscrEqD)
        Me.pnlPlayer.Controls.Add(Me.uscrEqC)
        Me.pnlPlayer.Controls.Add(Me.uscrEqB)
        Me.pnlPlayer.Controls.Add(Me.lblSetEndLoopSecs)
        Me.pnlPlayer.Controls.Add(Me.txtEndLoop)
        Me.pnlPlayer.Controls.Add(Me.uscrEqA)
        Me.pnlPlayer.Controls.Add(Me.btnGoLoopEnd)
        Me.pnlPlayer.Controls.Add(Me.btnGoLoopStart)
        Me.pnlPlayer.Controls.Add(Me.lblSetStartLoopSecs)
        Me.pnlPlayer.Controls.Add(Me.lblPan)
        Me.pnlPlayer.Controls.Add(Me.uscrPan)
        Me.pnlPlayer.Controls.Add(Me.nudPitch)
        Me.pnlPlayer.Controls.Add(Me.lblPitchShifter)
        Me.pnlPlayer.Controls.Add(Me.chkLoop)
        Me.pnlPlayer.Controls.Add(Me.lblPercentSign)
        Me.pnlPlayer.Controls.Add(Me.txtStartLoop)
        Me.pnlPlayer.Controls.Add(Me.btnSetEnd)
        Me.pnlPlayer.Controls.Add(Me.btnSetStart)
        Me.pnlPlayer.Controls.Add(Me.upgSpeed)
        Me.pnlPlayer.Controls.Add(Me.btnPause)
        Me.pnlPlayer.Controls.Add(Me.Label1)
        Me.pnlPlayer.Controls.Add(Me.uscrEndLoop)
        Me.pnlPlayer.Controls.Add(Me.uscrVolume)
        Me.pnlPlayer.Controls.Add(Me.uscrStartLoop)
        Me.pnlPlayer.Controls.Add(Me.uscrSeek)
        Me.pnlPlayer.Controls.Add(Me.upgProgress)
        Me.pnlPlayer.Controls.Add(Me.lblSkip)
        Me.pnlPlayer.Controls.Add(Me.lblSkipSec)
        Me.pnlPlayer.Controls.Add(Me.lblFileName)
        Me.pnlPlayer.Controls.Add(Me.txtFileName)
        Me.pnlPlayer.Controls.Add(Me.nudSkipCustom)
        Me.pnlPlayer.Controls.Add(Me.btnDoubleSpeed)
        Me.pnlPlayer.Controls.Add(Me.btnNormalSpeed)
        Me.pnlPlayer.Controls.Add(Me.btnHalfSpeed)
        Me.pnlPlayer.Controls.Add(Me.nudSpeed)
        Me.pnlPlayer.Controls.Add(Me.btnSkipCustom)
        Me.pnlPlayer.Controls.Add(Me.btnSkipM10)
        Me.pnlPlayer.Controls.Add(Me.btnSkipM5)
        Me.pnlPlayer.Controls.Add(Me.btnSkipM2)
        Me.pnlPlayer.Controls.Add(Me.btnSkipP10)
        Me.pnlPlayer.Controls.Add(Me.btnSkipP5)
        Me.pnlPlayer.Controls.Add(Me.btnSkipP2)
        Me.pnlPlayer.Controls.Add(Me.btnOpen)
        Me.pnlPlayer.Controls.Add(Me.btnStop)
        Me.pnlPlayer.Controls.Add(Me.btnPlay)
        Me.pnlPlayer.Controls.Add(Me.lblVolume)
        Me.pnlPlayer.Controls.Add(Me.lblPlusMinusSign)
        Me.pnlPlayer.Dock = CType(resources.GetObject("pnlPlayer.Dock"), System.Windows.Forms.DockStyle)
        Me.pnlPlayer.Enabled = CType(resources.GetObject("pnlPlayer.Enabled"), Boolean)
        Me.pnlPlayer.Font = CType(resources.GetObject("pnlPlayer.Font"), System.Drawing.Font)
        Me.pnlPlayer.ImeMode = CType(resources.GetObject("pnlPlayer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pnlPlayer.Location = CType(resources.GetObject("pnlPlayer.Location"), System.Drawing.Point)
        Me.pnlPlayer.Name = "pnlPlayer"
        Me.pnlPlayer.RightToLeft = CType(resources.GetObject("pnlPlayer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pnlPlayer.Size = CType(resources.GetObject("pnlPlayer.Size"), System.Drawing.Size)
        Me.pnlPlayer.TabIndex = CType(resources.GetObject("pnlPlayer.TabIndex"), Integer)
        Me.pnlPlayer.Text = resources.GetString("pnlPlayer.Text")
        Me.ttpTips.SetToolTip(Me.pnlPlayer, resources.GetString("pnlPlayer.ToolTip"))
        Me.pnlPlayer.Visible = CType(resources.GetObject("pnlPlayer.Visible"), Boolean)
        '
        'btnVis
        '
        Me.btnVis.AccessibleDescription = resources.GetString("btnVis.AccessibleDescription")
        Me.btnVis.AccessibleName = resources.GetString("btnVis.AccessibleName")
        Me.btnVis.Anchor = CType(resources.GetObject("btnVis.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnVis.BackgroundImage = CType(resources.GetObject("btnVis.BackgroundImage"), System.Drawing.Image)
        Me.btnVis.Dock = CType(resources.GetObject("btnVis.Dock"), System.Windows.Forms.DockStyle)
        Me.btnVis.Enabled = CType(resources.GetObject("btnVis.Enabled"), Boolean)
        Me.btnVis.FlatStyle = CType(resources.GetObject("btnVis.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnVis.Font = CType(resources.GetObject("btnVis.Font"), System.Drawing.Font)
        Me.btnVis.Image = CType(resources.GetObject("btnVis.Image"), System.Drawing.Image)
        Me.btnVis.ImageAlign = CType(resources.GetObject("btnVis.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnVis.ImageIndex = CType(resources.GetObject("btnVis.ImageIndex"), Integer)
        Me.btnVis.ImeMode = CType(resources.GetObject("btnVis.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnVis.Location = CType(resources.GetObject("btnVis.Location"), System.Drawing.Point)
        Me.btnVis.Name = "btnVis"
        Me.btnVis.RightToLeft = CType(resources.GetObject("btnVis.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnVis.Size = CType(resources.GetObject("btnVis.Size"), System.Drawing.Size)
        Me.btnVis.TabIndex = CType(resources.GetObject("btnVis.TabIndex"), Integer)
        Me.btnVis.Text = resources.GetString("btnVis.Text")
        Me.btnVis.TextAlign = CType(resources.GetObject("btnVis.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.btnVis, resources.GetString("btnVis.ToolTip"))
        Me.btnVis.Visible = CType(resources.GetObject("btnVis.Visible"), Boolean)
        '
        'nudPan
        '
        Me.nudPan.AccessibleDescription = resources.GetString("nudPan.AccessibleDescription")
        Me.nudPan.AccessibleName = resources.GetString("nudPan.AccessibleName")
        Me.nudPan.Anchor = CType(resources.GetObject("nudPan.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.nudPan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudPan.Dock = CType(resources.GetObject("nudPan.Dock"), System.Windows.Forms.DockStyle)
        Me.nudPan.Enabled = CType(resources.GetObject("nudPan.Enabled"), Boolean)
        Me.nudPan.Font = CType(resources.GetObject("nudPan.Font"), System.Drawing.Font)
        Me.nudPan.ImeMode = CType(resources.GetObject("nudPan.ImeMode"), System.Windows.Forms.ImeMode)
        Me.nudPan.Location = CType(resources.GetObject("nudPan.Location"), System.Drawing.Point)
        Me.nudPan.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.nudPan.Name = "nudPan"
        Me.nudPan.RightToLeft = CType(resources.GetObject("nudPan.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.nudPan.Size = CType(resources.GetObject("nudPan.Size"), System.Drawing.Size)
        Me.nudPan.TabIndex = CType(resources.GetObject("nudPan.TabIndex"), Integer)
        Me.nudPan.TextAlign = CType(resources.GetObject("nudPan.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.nudPan.ThousandsSeparator = CType(resources.GetObject("nudPan.ThousandsSeparator"), Boolean)
        Me.ttpTips.SetToolTip(Me.nudPan, resources.GetString("nudPan.ToolTip"))
        Me.nudPan.UpDownAlign = CType(resources.GetObject("nudPan.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.nudPan.Visible = CType(resources.GetObject("nudPan.Visible"), Boolean)
        '
        'nudVol
        '
        Me.nudVol.AccessibleDescription = resources.GetString("nudVol.AccessibleDescription")
        Me.nudVol.AccessibleName = resources.GetString("nudVol.AccessibleName")
        Me.nudVol.Anchor = CType(resources.GetObject("nudVol.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.nudVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudVol.Dock = CType(resources.GetObject("nudVol.Dock"), System.Windows.Forms.DockStyle)
        Me.nudVol.Enabled = CType(resources.GetObject("nudVol.Enabled"), Boolean)
        Me.nudVol.Font = CType(resources.GetObject("nudVol.Font"), System.Drawing.Font)
        Me.nudVol.ImeMode = CType(resources.GetObject("nudVol.ImeMode"), System.Windows.Forms.ImeMode)
        Me.nudVol.Location = CType(resources.GetObject("nudVol.Location"), System.Drawing.Point)
        Me.nudVol.Name = "nudVol"
        Me.nudVol.RightToLeft = CType(resources.GetObject("nudVol.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.nudVol.Size = CType(resources.GetObject("nudVol.Size"), System.Drawing.Size)
        Me.nudVol.TabIndex = CType(resources.GetObject("nudVol.TabIndex"), Integer)
        Me.nudVol.TextAlign = CType(resources.GetObject("nudVol.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.nudVol.ThousandsSeparator = CType(resources.GetObject("nudVol.ThousandsSeparator"), Boolean)
        Me.ttpTips.SetToolTip(Me.nudVol, resources.GetString("nudVol.ToolTip"))
        Me.nudVol.UpDownAlign = CType(resources.GetObject("nudVol.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.nudVol.Value = New Decimal(New Integer() {50, 0, 0, 0})
        Me.nudVol.Visible = CType(resources.GetObject("nudVol.Visible"), Boolean)
        '
        'btnZeroEq
        '
        Me.btnZeroEq.AccessibleDescription = resources.GetString("btnZeroEq.AccessibleDescription")
        Me.btnZeroEq.AccessibleName = resources.GetString("btnZeroEq.AccessibleName")
        Me.btnZeroEq.Anchor = CType(resources.GetObject("btnZeroEq.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnZeroEq.BackgroundImage = CType(resources.GetObject("btnZeroEq.BackgroundImage"), System.Drawing.Image)
        Me.btnZeroEq.Dock = CType(resources.GetObject("btnZeroEq.Dock"), System.Windows.Forms.DockStyle)
        Me.btnZeroEq.Enabled = CType(resources.GetObject("btnZeroEq.Enabled"), Boolean)
        Me.btnZeroEq.FlatStyle = CType(resources.GetObject("btnZeroEq.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnZeroEq.Font = CType(resources.GetObject("btnZeroEq.Font"), System.Drawing.Font)
        Me.btnZeroEq.Image = CType(resources.GetObject("btnZeroEq.Image"), System.Drawing.Image)
        Me.btnZeroEq.ImageAlign = CType(resources.GetObject("btnZeroEq.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnZeroEq.ImageIndex = CType(resources.GetObject("btnZeroEq.ImageIndex"), Integer)
        Me.btnZeroEq.ImeMode = CType(resources.GetObject("btnZeroEq.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnZeroEq.Location = CType(resources.GetObject("btnZeroEq.Location"), System.Drawing.Point)
        Me.btnZeroEq.Name = "btnZeroEq"
        Me.btnZeroEq.RightToLeft = CType(resources.GetObject("btnZeroEq.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnZeroEq.Size = CType(resources.GetObject("btnZeroEq.Size"), System.Drawing.Size)
        Me.btnZeroEq.TabIndex = CType(resources.GetObject("btnZeroEq.TabIndex"), Integer)
        Me.btnZeroEq.Text = resources.GetString("btnZeroEq.Text")
        Me.btnZeroEq.TextAlign = CType(resources.GetObject("btnZeroEq.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.btnZeroEq, resources.GetString("btnZeroEq.ToolTip"))
        Me.btnZeroEq.Visible = CType(resources.GetObject("btnZeroEq.Visible"), Boolean)
        '
        'uscrEqP
        '
        Me.uscrEqP.AccessibleDescription = resources.GetString("uscrEqP.AccessibleDescription")
        Me.uscrEqP.AccessibleName = resources.GetString("uscrEqP.AccessibleName")
        Me.uscrEqP.Anchor = CType(resources.GetObject("uscrEqP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.uscrEqP.BackgroundImage = CType(resources.GetObject("uscrEqP.BackgroundImage"), System.Drawing.Image)
        Me.uscrEqP.Dock = CType(resources.GetObject("uscrEqP.Dock"), System.Windows.Forms.DockStyle)
        Me.uscrEqP.Enabled = CType(resources.GetObject("uscrEqP.Enabled"), Boolean)
        Me.uscrEqP.Font = CType(resources.GetObject("uscrEqP.Font"), System.Drawing.Font)
        Me.uscrEqP.ImeMode = CType(resources.GetObject("uscrEqP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.uscrEqP.Location = CType(resources.GetObject("uscrEqP.Location"), System.Drawing.Point)
        Me.uscrEqP.Name = "uscrEqP"
        Me.uscrEqP.NonAutoSize = New System.Drawing.Size(17, 80)
        Me.uscrEqP.RightToLeft = CType(resources.GetObject("uscrEqP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.uscrEqP.ScrollBarInfo.Enabled = True
        Me.uscrEqP.ScrollBarInfo.LargeChange = 5
        Me.uscrEqP.ScrollBarInfo.Maximum = 19
        Me.uscrEqP.ScrollBarInfo.Minimum = -15
        Me.uscrEqP.Size = CType(resources.GetObject("uscrEqP.Size"), System.Drawing.Size)
        Me.uscrEqP.TabIndex = CType(resources.GetObject("uscrEqP.TabIndex"), Integer)
        Me.uscrEqP.Text = resources.GetString("uscrEqP.Text")
        Me.ttpTips.SetToolTip(Me.uscrEqP, resources.GetString("uscrEqP.ToolTip"))
        Me.uscrEqP.Visible = CType(resources.GetObject("uscrEqP.Visible"), Boolean)
        '
        'uscrEqO
        '
        Me.uscrEqO.AccessibleDescription = resources.GetString("uscrEqO.AccessibleDescription")
        Me.uscrEqO.AccessibleName = resources.GetString("uscrEqO.AccessibleName")
        Me.uscrEqO.Anchor = CType(resources.GetObject("uscrEqO.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.uscrEqO.BackgroundImage = CType(resources.GetObject("uscrEqO.BackgroundImage"), System.Drawing.Image)
        Me.uscrEqO.Dock = CType(resources.GetObject("uscrEqO.Dock"), System.Windows.Forms.DockStyle)
        Me.uscrEqO.Enabled = CType(resources.GetObject("uscrEqO.Enabled"), Boolean)
        Me.uscrEqO.Font = CType(resources.GetObject("uscrEqO.Font"), System.Drawing.Font)
        Me.uscrEqO.ImeMode = CType(resources.GetObject("uscrEqO.ImeMode"), System.Windows.Forms.ImeMode)
        Me.uscrEqO.Location = CType(resources.GetObject("uscrEqO.Location"), System.Drawing.Point)
        Me.uscrEqO.Name = "uscrEqO"
        Me.uscrEqO.NonAutoSize = New System.Drawing.Size(17, 80)
        Me.uscrEqO.RightToLeft = CType(resources.GetObject("uscrEqO.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.uscrEqO.ScrollBarInfo.Enabled = True
        Me.uscrEqO.ScrollBarInfo.LargeChange = 5
        Me.uscrEqO.ScrollBarInfo.Maximum = 19
        Me.uscrEqO.ScrollBarInfo.Minimum = -15
        Me.uscrEqO.Size = CType(resources.GetObject("uscrEqO.Size"), System.Drawing.Size)
        Me.uscrEqO.TabIndex = CType(resources.GetObject("uscrEqO.TabIndex"), Integer)
        Me.uscrEqO.Text = resources.GetString("uscrEqO.Text")
        Me.ttpTips.SetToolTip(Me.uscrEqO, resources.GetString("uscrEqO.ToolTip"))
        Me.uscrEqO.Visible = CType(resources.GetObject("uscrEqO.Visible"), Boolean)
        '
        'uscrEqN
        '
        Me.uscrEqN.AccessibleDescription = resources.GetString("uscrEqN.AccessibleDescription")
        Me.uscrEqN.AccessibleName = resources.GetString("uscrEqN.AccessibleName")
        Me.uscrEqN.Anchor = CType(resources.GetObject("uscrEqN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.uscrEqN.BackgroundImage = CType(resources.GetObject("uscrEqN.BackgroundImage"), System.Drawing.Image)
        Me.uscrEqN.Dock = CType(resources.GetObject("uscrEqN.Dock"), System.Windows.Forms.DockStyle)
        Me.uscrEqN.Enabled = CType(resources.GetObject("uscrEqN.Enabled"), Boolean)
        Me.uscrEqN.Font = CType(resources.GetObject("uscrEqN.Font"), System.Drawing.Font)
        Me.uscrEqN.ImeMode = CType(resources.GetObject("uscrEqN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.uscrEqN.Location = CType(resources.GetObject("uscrEqN.Location"), System.Drawing.Point)
        Me.uscrEqN.Name = "uscrEqN"
        Me.uscrEqN.NonAutoSize = New System.Drawing.Size(17, 80)
        Me.uscrEqN.RightToLeft = CType(resources.GetObject("uscrEqN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.uscrEqN.ScrollBarInfo.Enabled = True
        Me.uscrEqN.ScrollBarInfo.LargeChange = 5
        Me.uscrEqN.ScrollBarInfo.Maximum = 19
        Me.uscrEqN.ScrollBarInfo.Minimum = -15
        Me.uscrEqN.Size = CType(resources.GetObject("uscrEqN.Size"), System.Drawing.Size)
        Me.uscrEqN.TabIndex = CType(resources.GetObject("uscrEqN.TabIndex"), Integer)
        Me.uscrEqN.Text = resources.GetString("uscrEqN.Text")
        Me.ttpTips.SetToolTip(Me.uscrEqN, resources.GetString("uscrEqN.ToolTip"))
        Me.uscrEqN.Visible = CType(resources.GetObject("uscrEqN.Visible"), Boolean)
        '
        'uscrEqM
        '
        Me.uscrEqM.AccessibleDescription = resources.GetString("uscrEqM.AccessibleDescription")
        Me.uscrEqM.AccessibleName = resources.GetString("uscrEqM.AccessibleName")
        Me.uscrEqM.Anchor = CType(resources.GetObject("uscrEqM.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.uscrEqM.BackgroundImage = CType(resources.GetObject("uscrEqM.BackgroundImage"), System.Drawing.Image)
        Me.uscrEqM.Dock = CType(resources.GetObject("uscrEqM.Dock"), System.Windows.Forms.DockStyle)
        Me.uscrEqM.Enabled = CType(resources.GetObject("uscrEqM.Enabled"), Boolean)
        Me.uscrEqM.Font = CType(resources.GetObject("uscrEqM.Font"), System.Drawing.Font)
        Me.uscrEqM.ImeMode = CType(resources.GetObject("uscrEqM.ImeMode"), System.Windows.Forms.ImeMode)
        Me.uscrEqM.Location = CType(resources.GetObject("uscrEqM.Location"), System.Drawing.Point)
        Me.uscrEqM.Name = "uscrEqM"
        Me.uscrEqM.NonAutoSize = New System.Drawing.Size(17, 80)
        Me.uscrEqM.RightToLeft = CType(resources.GetObject("uscrEqM.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.uscrEqM.ScrollBarInfo.Enabled = True
        Me.uscrEqM.ScrollBarInfo.LargeChange = 5
        Me.uscrEqM.ScrollBarInfo.Maximum = 19
        Me.uscrEqM.ScrollBarInfo.Minimum = -15
        Me.uscrEqM.Size = CType(resources.GetObject("uscrEqM.Size"), System.Drawing.Size)
        Me.uscrEqM.TabIndex = CType(resources.GetObject("uscrEqM.TabIndex"), Integer)
        Me.uscrEqM.Text = resources.GetString("uscrEqM.Text")
        Me.ttpTips.SetToolTip(Me.uscrEqM, resources.GetString("uscrEqM.ToolTip"))
        Me.uscrEqM.Visible = CType(resources.GetObject("uscrEqM.Visible"), Boolean)
        '
        'uscrEqL
        '
        Me.uscrEqL.AccessibleDescription = resources.GetString("uscrEqL.AccessibleDescription")
        Me.uscrEqL.AccessibleName = resources.GetString("uscrEqL.AccessibleName")
        Me.uscrEqL.Anchor = CType(resources.GetObject("uscrEqL.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.uscrEqL.BackgroundImage = CType(resources.GetObject("uscrEqL.BackgroundImage"), System.Drawing.Image)
        Me.uscrEqL.Dock = CType(resources.GetObject("uscrEqL.Dock"), System.Windows.Forms.DockStyle)
        Me.uscrEqL.Enabled = CType(resources.GetObject("uscrEqL.Enabled"), Boolean)
        Me.uscrEqL.Font = CType(resources.GetObject("uscrEqL.Font"), System.Drawing.Font)
        Me.uscrEqL.ImeMode = CType(resources.GetObject("uscrEqL.ImeMode"), System.Windows.Forms.ImeMode)
        Me.uscrEqL.Location = CType(resources.GetObject("uscrEqL.Location"), System.Drawing.Point)
        Me.uscrEqL.Name = "uscrEqL"
        Me.uscrEqL.NonAutoSize = New System.Drawing.Size(17, 80)
        Me.uscrEqL.RightToLeft = CType(resources.GetObject("uscrEqL.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.uscrEqL.ScrollBarInfo.Enabled = True
        Me.uscrEqL.ScrollBarInfo.LargeChange = 5
        Me.uscrEqL.ScrollBarInfo.Maximum = 19
        Me.uscrEqL.ScrollBarInfo.Minimum = -15
        Me.uscrEqL.Size = CType(resources.GetObject("uscrEqL.Size"), System.Drawing.Size)
        Me.uscrEqL.TabIndex = CType(resources.GetObject("uscrEqL.TabIndex"), Integer)
        Me.uscrEqL.Text = resources.GetString("uscrEqL.Text")
        Me.ttpTips.SetToolTip(Me.uscrEqL, resources.GetString("uscrEqL.ToolTip"))
        Me.uscrEqL.Visible = CType(resources.GetObject("uscrEqL.Visible"), Boolean)
        '
        'uscrEqK
        '
        Me.uscrEqK.AccessibleDescription = resources.GetString("uscrEqK.AccessibleDescription")
        Me.uscrEqK.AccessibleName = resources.GetString("uscrEqK.AccessibleName")
        Me.uscrEqK.Anchor = CType(resources.GetObject("uscrEqK.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.uscrEqK.BackgroundImage = CType(resources.GetObject("uscrEqK.BackgroundImage"), System.Drawing.Image)
        Me.uscrEqK.Dock = CType(resources.GetObject("uscrEqK.Dock"), System.Windows.Forms.DockStyle)
        Me.uscrEqK.Enabled = CType(resources.GetObject("uscrEqK.Enabled"), Boolean)
        Me.uscrEqK.Font = CType(resources.GetObject("uscrEqK.Font"), System.Drawing.Font)
        Me.uscrEqK.ImeMode = CType(resources.GetObject("uscrEqK.ImeMode"), System.Windows.Forms.ImeMode)
        Me.uscrEqK.Location = CType(resources.GetObject("uscrEqK.Location"), System.Drawing.Point)
        Me.uscrEqK.Name = "uscrEqK"
        Me.uscrEqK.NonAutoSize = New System.Drawing.Size(17, 80)
        Me.uscrEqK.RightToLeft = CType(resources.GetObject("uscrEqK.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.uscrEqK.ScrollBarInfo.Enabled = True
        Me.uscrEqK.ScrollBarInfo.LargeChange = 5
        Me.uscrEqK.ScrollBarInfo.Maximum = 19
        Me.uscrEqK.ScrollBarInfo.Minimum = -15
        Me.uscrEqK.Size = CType(resources.GetObject("uscrEqK.Size"), System.Drawing.Size)
        Me.uscrEqK.TabIndex = CType(resources.GetObject("uscrEqK.TabIndex"), Integer)
        Me.uscrEqK.Text = resources.GetString("uscrEqK.Text")
        Me.ttpTips.SetToolTip(Me.uscrEqK, resources.GetString("uscrEqK.ToolTip"))
        Me.uscrEqK.Visible = CType(resources.GetObject("uscrEqK.Visible"), Boolean)
        '
        'uscrEqJ
        '
        Me.uscrEqJ.AccessibleDescription = resources.GetString("uscrEqJ.AccessibleDescription")
        Me.uscrEqJ.AccessibleName = resources.GetString("uscrEqJ.AccessibleName")
        Me.uscrEqJ.Anchor = CType(resources.GetObject("uscrEqJ.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.uscrEqJ.BackgroundImage = CType(resources.GetObject("uscrEqJ.BackgroundImage"), System.Drawing.Image)
        Me.uscrEqJ.Dock = CType(resources.GetObject("uscrEqJ.Dock"), System.Windows.Forms.DockStyle)
        Me.uscrEqJ.Enabled = CType(resources.GetObject("uscrEqJ.Enabled"), Boolean)
        Me.uscrEqJ.Font = CType(resources.GetObject("uscrEqJ.Font"), System.Drawing.Font)
        Me.uscrEqJ.ImeMode = CType(resources.GetObject("uscrEqJ.ImeMode"), System.Windows.Forms.ImeMode)
        Me.uscrEqJ.Location = CType(resources.GetObject("uscrEqJ.Location"), System.Drawing.Point)
        Me.uscrEqJ.Name = "uscrEqJ"
        Me.uscrEqJ.NonAutoSize = New System.Drawing.Size(17, 80)
        Me.uscrEqJ.RightToLeft = CType(resources.GetObject("uscrEqJ.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.uscrEqJ.ScrollBarInfo.Enabled = True
        Me.uscrEqJ.ScrollBarInfo.LargeChange = 5
        Me.uscrEqJ.ScrollBarInfo.Maximum = 19
        Me.uscrEqJ.ScrollBarInfo.Minimum = -15
        Me.uscrEqJ.Size = CType(resources.GetObject("uscrEqJ.Size"), System.Drawing.Size)
        Me.uscrEqJ.TabIndex = CType(resources.GetObject("uscrEqJ.TabIndex"), Integer)
        Me.uscrEqJ.Text = resources.GetString("uscrEqJ.Text")
        Me.ttpTips.SetToolTip(Me.uscrEqJ, resources.GetString("uscrEqJ.ToolTip"))
        Me.uscrEqJ.Visible = CType(resources.GetObject("uscrEqJ.Visible"), Boolean)
        '
        'uscrEqI
        '
        Me.uscrEqI.AccessibleDescription = resources.GetString("uscrEqI.AccessibleDescription")
        Me.uscrEqI.AccessibleName = resources.GetString("uscrEqI.AccessibleName")
        Me.uscrEqI.Anchor = CType(resources.GetObject("uscrEqI.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.uscrEqI.BackgroundImage = CType(resources.GetObject("uscrEqI.BackgroundImage"), System.Drawing.Image)
        Me.uscrEqI.Dock = CType(resources.GetObject("uscrEqI.Dock"), System.Windows.Forms.DockStyle)
        Me.uscrEqI.Enabled = CType(resources.GetObject("uscrEqI.Enabled"), Boolean)
        Me.uscrEqI.Font = CType(resources.GetObject("uscrEqI.Font"), System.Drawing.Font)
        Me.uscrEqI.ImeMode = CType(resources.GetObject("uscrEqI.ImeMode"), System.Windows.Forms.ImeMode)
        Me.uscrEqI.Location = CType(resources.GetObject("uscrEqI.Location"), System.Drawing.Point)
        Me.uscrEqI.Name = "uscrEqI"
        Me.uscrEqI.NonAutoSize = New System.Drawing.Size(17, 80)
        Me.uscrEqI.RightToLeft = CType(resources.GetObject("uscrEqI.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.uscrEqI.ScrollBarInfo.Enabled = True
        Me.uscrEqI.ScrollBarInfo.LargeChange = 5
        Me.uscrEqI.ScrollBarInfo.Maximum = 19
        Me.uscrEqI.ScrollBarInfo.Minimum = -15
        Me.uscrEqI.Size = CType(resources.GetObject("uscrEqI.Size"), System.Drawing.Size)
        Me.uscrEqI.TabIndex = CType(resources.GetObject("uscrEqI.TabIndex"), Integer)
        Me.uscrEqI.Text = resources.GetString("uscrEqI.Text")
        Me.ttpTips.SetToolTip(Me.uscrEqI, resources.GetString("uscrEqI.ToolTip"))
        Me.uscrEqI.Visible = CType(resources.GetObject("uscrEqI.Visible"), Boolean)
        '
        'uscrEqH
        '
        Me.uscrEqH.AccessibleDescription = resources.GetString("uscrEqH.AccessibleDescription")
        Me.uscrEqH.AccessibleName = resources.GetString("uscrEqH.AccessibleName")
        Me.uscrEqH.Anchor = CType(resources.GetObject("uscrEqH.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.uscrEqH.BackgroundImage = CType(resources.GetObject("uscrEqH.BackgroundImage"), System.Drawing.Image)
        Me.uscrEqH.Dock = CType(resources.GetObject("uscrEqH.Dock"), System.Windows.Forms.DockStyle)
        Me.uscrEqH.Enabled = CType(resources.GetObject("uscrEqH.Enabled"), Boolean)
        Me.uscrEqH.Font = CType(resources.GetObject("uscrEqH.Font"), System.Drawing.Font)
        Me.uscrEqH.ImeMode = CType(resources.GetObject("uscrEqH.ImeMode"), System.Windows.Forms.ImeMode)
        Me.InitializeEqualizerPanPitch()
        Me.InitializeSeekVolumeSpeed()
        Me.InitializeButtonsMenus()
    End Sub

End Class
