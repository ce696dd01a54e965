Imports System.Drawing.Design
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.ComponentModel
Partial Public Class Guitar_Drum_Trainer_2

    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeButtonsMenus()
        'get all the localisable resources!
        Dim rsres As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Guitar_Drum_Trainer_2))
        Me.btnNormalSpeed.Location = CType(rsres.GetObject("btnNormalSpeed.Location"), System.Drawing.Point)
        Me.btnNormalSpeed.Name = "btnNormalSpeed"
        Me.btnNormalSpeed.RightToLeft = CType(rsres.GetObject("btnNormalSpeed.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnNormalSpeed.Size = CType(rsres.GetObject("btnNormalSpeed.Size"), System.Drawing.Size)
        Me.btnNormalSpeed.TabIndex = CType(rsres.GetObject("btnNormalSpeed.TabIndex"), Integer)
        Me.btnNormalSpeed.Text = rsres.GetString("btnNormalSpeed.Text")
        Me.btnNormalSpeed.TextAlign = CType(rsres.GetObject("btnNormalSpeed.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.btnNormalSpeed, rsres.GetString("btnNormalSpeed.ToolTip"))
        Me.btnNormalSpeed.Visible = CType(rsres.GetObject("btnNormalSpeed.Visible"), Boolean)
        '
        'btnHalfSpeed
        '
        Me.btnHalfSpeed.AccessibleDescription = rsres.GetString("btnHalfSpeed.AccessibleDescription")
        Me.btnHalfSpeed.AccessibleName = rsres.GetString("btnHalfSpeed.AccessibleName")
        Me.btnHalfSpeed.Anchor = CType(rsres.GetObject("btnHalfSpeed.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnHalfSpeed.BackgroundImage = CType(rsres.GetObject("btnHalfSpeed.BackgroundImage"), System.Drawing.Image)
        Me.btnHalfSpeed.Dock = CType(rsres.GetObject("btnHalfSpeed.Dock"), System.Windows.Forms.DockStyle)
        Me.btnHalfSpeed.Enabled = CType(rsres.GetObject("btnHalfSpeed.Enabled"), Boolean)
        Me.btnHalfSpeed.FlatStyle = CType(rsres.GetObject("btnHalfSpeed.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnHalfSpeed.Font = CType(rsres.GetObject("btnHalfSpeed.Font"), System.Drawing.Font)
        Me.btnHalfSpeed.Image = CType(rsres.GetObject("btnHalfSpeed.Image"), System.Drawing.Image)
        Me.btnHalfSpeed.ImageAlign = CType(rsres.GetObject("btnHalfSpeed.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnHalfSpeed.ImageIndex = CType(rsres.GetObject("btnHalfSpeed.ImageIndex"), Integer)
        Me.btnHalfSpeed.ImeMode = CType(rsres.GetObject("btnHalfSpeed.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnHalfSpeed.Location = CType(rsres.GetObject("btnHalfSpeed.Location"), System.Drawing.Point)
        Me.btnHalfSpeed.Name = "btnHalfSpeed"
        Me.btnHalfSpeed.RightToLeft = CType(rsres.GetObject("btnHalfSpeed.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnHalfSpeed.Size = CType(rsres.GetObject("btnHalfSpeed.Size"), System.Drawing.Size)
        Me.btnHalfSpeed.TabIndex = CType(rsres.GetObject("btnHalfSpeed.TabIndex"), Integer)
        Me.btnHalfSpeed.Text = rsres.GetString("btnHalfSpeed.Text")
        Me.btnHalfSpeed.TextAlign = CType(rsres.GetObject("btnHalfSpeed.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.btnHalfSpeed, rsres.GetString("btnHalfSpeed.ToolTip"))
        Me.btnHalfSpeed.Visible = CType(rsres.GetObject("btnHalfSpeed.Visible"), Boolean)
        '
        'nudSpeed
        '
        Me.nudSpeed.AccessibleDescription = rsres.GetString("nudSpeed.AccessibleDescription")
        Me.nudSpeed.AccessibleName = rsres.GetString("nudSpeed.AccessibleName")
        Me.nudSpeed.Anchor = CType(rsres.GetObject("nudSpeed.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.nudSpeed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudSpeed.Dock = CType(rsres.GetObject("nudSpeed.Dock"), System.Windows.Forms.DockStyle)
        Me.nudSpeed.Enabled = CType(rsres.GetObject("nudSpeed.Enabled"), Boolean)
        Me.nudSpeed.Font = CType(rsres.GetObject("nudSpeed.Font"), System.Drawing.Font)
        Me.nudSpeed.ImeMode = CType(rsres.GetObject("nudSpeed.ImeMode"), System.Windows.Forms.ImeMode)
        Me.nudSpeed.Location = CType(rsres.GetObject("nudSpeed.Location"), System.Drawing.Point)
        Me.nudSpeed.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.nudSpeed.Minimum = New Decimal(New Integer() {95, 0, 0, -2147483648})
        Me.nudSpeed.Name = "nudSpeed"
        Me.nudSpeed.RightToLeft = CType(rsres.GetObject("nudSpeed.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.nudSpeed.Size = CType(rsres.GetObject("nudSpeed.Size"), System.Drawing.Size)
        Me.nudSpeed.TabIndex = CType(rsres.GetObject("nudSpeed.TabIndex"), Integer)
        Me.nudSpeed.TextAlign = CType(rsres.GetObject("nudSpeed.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.nudSpeed.ThousandsSeparator = CType(rsres.GetObject("nudSpeed.ThousandsSeparator"), Boolean)
        Me.ttpTips.SetToolTip(Me.nudSpeed, rsres.GetString("nudSpeed.ToolTip"))
        Me.nudSpeed.UpDownAlign = CType(rsres.GetObject("nudSpeed.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.nudSpeed.Visible = CType(rsres.GetObject("nudSpeed.Visible"), Boolean)
        '
        'btnSkipCustom
        '
        Me.btnSkipCustom.AccessibleDescription = rsres.GetString("btnSkipCustom.AccessibleDescription")
        Me.btnSkipCustom.AccessibleName = rsres.GetString("btnSkipCustom.AccessibleName")
        Me.btnSkipCustom.Anchor = CType(rsres.GetObject("btnSkipCustom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSkipCustom.BackgroundImage = CType(rsres.GetObject("btnSkipCustom.BackgroundImage"), System.Drawing.Image)
        Me.btnSkipCustom.Dock = CType(rsres.GetObject("btnSkipCustom.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSkipCustom.Enabled = CType(rsres.GetObject("btnSkipCustom.Enabled"), Boolean)
        Me.btnSkipCustom.FlatStyle = CType(rsres.GetObject("btnSkipCustom.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSkipCustom.Font = CType(rsres.GetObject("btnSkipCustom.Font"), System.Drawing.Font)
        Me.btnSkipCustom.Image = CType(rsres.GetObject("btnSkipCustom.Image"), System.Drawing.Image)
        Me.btnSkipCustom.ImageAlign = CType(rsres.GetObject("btnSkipCustom.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSkipCustom.ImageIndex = CType(rsres.GetObject("btnSkipCustom.ImageIndex"), Integer)
        Me.btnSkipCustom.ImeMode = CType(rsres.GetObject("btnSkipCustom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSkipCustom.Location = CType(rsres.GetObject("btnSkipCustom.Location"), System.Drawing.Point)
        Me.btnSkipCustom.Name = "btnSkipCustom"
        Me.btnSkipCustom.RightToLeft = CType(rsres.GetObject("btnSkipCustom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSkipCustom.Size = CType(rsres.GetObject("btnSkipCustom.Size"), System.Drawing.Size)
        Me.btnSkipCustom.TabIndex = CType(rsres.GetObject("btnSkipCustom.TabIndex"), Integer)
        Me.btnSkipCustom.Text = rsres.GetString("btnSkipCustom.Text")
        Me.btnSkipCustom.TextAlign = CType(rsres.GetObject("btnSkipCustom.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.btnSkipCustom, rsres.GetString("btnSkipCustom.ToolTip"))
        Me.btnSkipCustom.Visible = CType(rsres.GetObject("btnSkipCustom.Visible"), Boolean)
        '
        'btnSkipM10
        '
        Me.btnSkipM10.AccessibleDescription = rsres.GetString("btnSkipM10.AccessibleDescription")
        Me.btnSkipM10.AccessibleName = rsres.GetString("btnSkipM10.AccessibleName")
        Me.btnSkipM10.Anchor = CType(rsres.GetObject("btnSkipM10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSkipM10.BackgroundImage = CType(rsres.GetObject("btnSkipM10.BackgroundImage"), System.Drawing.Image)
        Me.btnSkipM10.Dock = CType(rsres.GetObject("btnSkipM10.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSkipM10.Enabled = CType(rsres.GetObject("btnSkipM10.Enabled"), Boolean)
        Me.btnSkipM10.FlatStyle = CType(rsres.GetObject("btnSkipM10.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSkipM10.Font = CType(rsres.GetObject("btnSkipM10.Font"), System.Drawing.Font)
        Me.btnSkipM10.Image = CType(rsres.GetObject("btnSkipM10.Image"), System.Drawing.Image)
        Me.btnSkipM10.ImageAlign = CType(rsres.GetObject("btnSkipM10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSkipM10.ImageIndex = CType(rsres.GetObject("btnSkipM10.ImageIndex"), Integer)
        Me.btnSkipM10.ImeMode = CType(rsres.GetObject("btnSkipM10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSkipM10.Location = CType(rsres.GetObject("btnSkipM10.Location"), System.Drawing.Point)
        Me.btnSkipM10.Name = "btnSkipM10"
        Me.btnSkipM10.RightToLeft = CType(rsres.GetObject("btnSkipM10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSkipM10.Size = CType(rsres.GetObject("btnSkipM10.Size"), System.Drawing.Size)
        Me.btnSkipM10.TabIndex = CType(rsres.GetObject("btnSkipM10.TabIndex"), Integer)
        Me.btnSkipM10.Text = rsres.GetString("btnSkipM10.Text")
        Me.btnSkipM10.TextAlign = CType(rsres.GetObject("btnSkipM10.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.btnSkipM10, rsres.GetString("btnSkipM10.ToolTip"))
        Me.btnSkipM10.Visible = CType(rsres.GetObject("btnSkipM10.Visible"), Boolean)
        '
        'btnSkipM5
        '
        Me.btnSkipM5.AccessibleDescription = rsres.GetString("btnSkipM5.AccessibleDescription")
        Me.btnSkipM5.AccessibleName = rsres.GetString("btnSkipM5.AccessibleName")
        Me.btnSkipM5.Anchor = CType(rsres.GetObject("btnSkipM5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSkipM5.BackgroundImage = CType(rsres.GetObject("btnSkipM5.BackgroundImage"), System.Drawing.Image)
        Me.btnSkipM5.Dock = CType(rsres.GetObject("btnSkipM5.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSkipM5.Enabled = CType(rsres.GetObject("btnSkipM5.Enabled"), Boolean)
        Me.btnSkipM5.FlatStyle = CType(rsres.GetObject("btnSkipM5.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSkipM5.Font = CType(rsres.GetObject("btnSkipM5.Font"), System.Drawing.Font)
        Me.btnSkipM5.Image = CType(rsres.GetObject("btnSkipM5.Image"), System.Drawing.Image)
        Me.btnSkipM5.ImageAlign = CType(rsres.GetObject("btnSkipM5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSkipM5.ImageIndex = CType(rsres.GetObject("btnSkipM5.ImageIndex"), Integer)
        Me.btnSkipM5.ImeMode = CType(rsres.GetObject("btnSkipM5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSkipM5.Location = CType(rsres.GetObject("btnSkipM5.Location"), System.Drawing.Point)
        Me.btnSkipM5.Name = "btnSkipM5"
        Me.btnSkipM5.RightToLeft = CType(rsres.GetObject("btnSkipM5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSkipM5.Size = CType(rsres.GetObject("btnSkipM5.Size"), System.Drawing.Size)
        Me.btnSkipM5.TabIndex = CType(rsres.GetObject("btnSkipM5.TabIndex"), Integer)
        Me.btnSkipM5.Text = rsres.GetString("btnSkipM5.Text")
        Me.btnSkipM5.TextAlign = CType(rsres.GetObject("btnSkipM5.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.btnSkipM5, rsres.GetString("btnSkipM5.ToolTip"))
        Me.btnSkipM5.Visible = CType(rsres.GetObject("btnSkipM5.Visible"), Boolean)
        '
        'btnSkipM2
        '
        Me.btnSkipM2.AccessibleDescription = rsres.GetString("btnSkipM2.AccessibleDescription")
        Me.btnSkipM2.AccessibleName = rsres.GetString("btnSkipM2.AccessibleName")
        Me.btnSkipM2.Anchor = CType(rsres.GetObject("btnSkipM2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSkipM2.BackgroundImage = CType(rsres.GetObject("btnSkipM2.BackgroundImage"), System.Drawing.Image)
        Me.btnSkipM2.Dock = CType(rsres.GetObject("btnSkipM2.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSkipM2.Enabled = CType(rsres.GetObject("btnSkipM2.Enabled"), Boolean)
        Me.btnSkipM2.FlatStyle = CType(rsres.GetObject("btnSkipM2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSkipM2.Font = CType(rsres.GetObject("btnSkipM2.Font"), System.Drawing.Font)
        Me.btnSkipM2.Image = CType(rsres.GetObject("btnSkipM2.Image"), System.Drawing.Image)
        Me.btnSkipM2.ImageAlign = CType(rsres.GetObject("btnSkipM2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSkipM2.ImageIndex = CType(rsres.GetObject("btnSkipM2.ImageIndex"), Integer)
        Me.btnSkipM2.ImeMode = CType(rsres.GetObject("btnSkipM2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSkipM2.Location = CType(rsres.GetObject("btnSkipM2.Location"), System.Drawing.Point)
        Me.btnSkipM2.Name = "btnSkipM2"
        Me.btnSkipM2.RightToLeft = CType(rsres.GetObject("btnSkipM2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSkipM2.Size = CType(rsres.GetObject("btnSkipM2.Size"), System.Drawing.Size)
        Me.btnSkipM2.TabIndex = CType(rsres.GetObject("btnSkipM2.TabIndex"), Integer)
        Me.btnSkipM2.Text = rsres.GetString("btnSkipM2.Text")
        Me.btnSkipM2.TextAlign = CType(rsres.GetObject("btnSkipM2.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.btnSkipM2, rsres.GetString("btnSkipM2.ToolTip"))
        Me.btnSkipM2.Visible = CType(rsres.GetObject("btnSkipM2.Visible"), Boolean)
        '
        'btnSkipP10
        '
        Me.btnSkipP10.AccessibleDescription = rsres.GetString("btnSkipP10.AccessibleDescription")
        Me.btnSkipP10.AccessibleName = rsres.GetString("btnSkipP10.AccessibleName")
        Me.btnSkipP10.Anchor = CType(rsres.GetObject("btnSkipP10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSkipP10.BackgroundImage = CType(rsres.GetObject("btnSkipP10.BackgroundImage"), System.Drawing.Image)
        Me.btnSkipP10.Dock = CType(rsres.GetObject("btnSkipP10.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSkipP10.Enabled = CType(rsres.GetObject("btnSkipP10.Enabled"), Boolean)
        Me.btnSkipP10.FlatStyle = CType(rsres.GetObject("btnSkipP10.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSkipP10.Font = CType(rsres.GetObject("btnSkipP10.Font"), System.Drawing.Font)
        Me.btnSkipP10.Image = CType(rsres.GetObject("btnSkipP10.Image"), System.Drawing.Image)
        Me.btnSkipP10.ImageAlign = CType(rsres.GetObject("btnSkipP10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSkipP10.ImageIndex = CType(rsres.GetObject("btnSkipP10.ImageIndex"), Integer)
        Me.btnSkipP10.ImeMode = CType(rsres.GetObject("btnSkipP10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSkipP10.Location = CType(rsres.GetObject("btnSkipP10.Location"), System.Drawing.Point)
        Me.btnSkipP10.Name = "btnSkipP10"
        Me.btnSkipP10.RightToLeft = CType(rsres.GetObject("btnSkipP10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSkipP10.Size = CType(rsres.GetObject("btnSkipP10.Size"), System.Drawing.Size)
        Me.btnSkipP10.TabIndex = CType(rsres.GetObject("btnSkipP10.TabIndex"), Integer)
        Me.btnSkipP10.Text = rsres.GetString("btnSkipP10.Text")
        Me.btnSkipP10.TextAlign = CType(rsres.GetObject("btnSkipP10.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.btnSkipP10, rsres.GetString("btnSkipP10.ToolTip"))
        Me.btnSkipP10.Visible = CType(rsres.GetObject("btnSkipP10.Visible"), Boolean)
        '
        'btnSkipP5
        '
        Me.btnSkipP5.AccessibleDescription = rsres.GetString("btnSkipP5.AccessibleDescription")
        Me.btnSkipP5.AccessibleName = rsres.GetString("btnSkipP5.AccessibleName")
        Me.btnSkipP5.Anchor = CType(rsres.GetObject("btnSkipP5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSkipP5.BackgroundImage = CType(rsres.GetObject("btnSkipP5.BackgroundImage"), System.Drawing.Image)
        Me.btnSkipP5.Dock = CType(rsres.GetObject("btnSkipP5.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSkipP5.Enabled = CType(rsres.GetObject("btnSkipP5.Enabled"), Boolean)
        Me.btnSkipP5.FlatStyle = CType(rsres.GetObject("btnSkipP5.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSkipP5.Font = CType(rsres.GetObject("btnSkipP5.Font"), System.Drawing.Font)
        Me.btnSkipP5.Image = CType(rsres.GetObject("btnSkipP5.Image"), System.Drawing.Image)
        Me.btnSkipP5.ImageAlign = CType(rsres.GetObject("btnSkipP5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSkipP5.ImageIndex = CType(rsres.GetObject("btnSkipP5.ImageIndex"), Integer)
        Me.btnSkipP5.ImeMode = CType(rsres.GetObject("btnSkipP5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSkipP5.Location = CType(rsres.GetObject("btnSkipP5.Location"), System.Drawing.Point)
        Me.btnSkipP5.Name = "btnSkipP5"
        Me.btnSkipP5.RightToLeft = CType(rsres.GetObject("btnSkipP5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSkipP5.Size = CType(rsres.GetObject("btnSkipP5.Size"), System.Drawing.Size)
        Me.btnSkipP5.TabIndex = CType(rsres.GetObject("btnSkipP5.TabIndex"), Integer)
        Me.btnSkipP5.Text = rsres.GetString("btnSkipP5.Text")
        Me.btnSkipP5.TextAlign = CType(rsres.GetObject("btnSkipP5.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.btnSkipP5, rsres.GetString("btnSkipP5.ToolTip"))
        Me.btnSkipP5.Visible = CType(rsres.GetObject("btnSkipP5.Visible"), Boolean)
        '
        'btnSkipP2
        '
        Me.btnSkipP2.AccessibleDescription = rsres.GetString("btnSkipP2.AccessibleDescription")
        Me.btnSkipP2.AccessibleName = rsres.GetString("btnSkipP2.AccessibleName")
        Me.btnSkipP2.Anchor = CType(rsres.GetObject("btnSkipP2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSkipP2.BackgroundImage = CType(rsres.GetObject("btnSkipP2.BackgroundImage"), System.Drawing.Image)
        Me.btnSkipP2.Dock = CType(rsres.GetObject("btnSkipP2.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSkipP2.Enabled = CType(rsres.GetObject("btnSkipP2.Enabled"), Boolean)
        Me.btnSkipP2.FlatStyle = CType(rsres.GetObject("btnSkipP2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSkipP2.Font = CType(rsres.GetObject("btnSkipP2.Font"), System.Drawing.Font)
        Me.btnSkipP2.Image = CType(rsres.GetObject("btnSkipP2.Image"), System.Drawing.Image)
        Me.btnSkipP2.ImageAlign = CType(rsres.GetObject("btnSkipP2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSkipP2.ImageIndex = CType(rsres.GetObject("btnSkipP2.ImageIndex"), Integer)
        Me.btnSkipP2.ImeMode = CType(rsres.GetObject("btnSkipP2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSkipP2.Location = CType(rsres.GetObject("btnSkipP2.Location"), System.Drawing.Point)
        Me.btnSkipP2.Name = "btnSkipP2"
        Me.btnSkipP2.RightToLeft = CType(rsres.GetObject("btnSkipP2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSkipP2.Size = CType(rsres.GetObject("btnSkipP2.Size"), System.Drawing.Size)
        Me.btnSkipP2.TabIndex = CType(rsres.GetObject("btnSkipP2.TabIndex"), Integer)
        Me.btnSkipP2.Text = rsres.GetString("btnSkipP2.Text")
        Me.btnSkipP2.TextAlign = CType(rsres.GetObject("btnSkipP2.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.btnSkipP2, rsres.GetString("btnSkipP2.ToolTip"))
        Me.btnSkipP2.Visible = CType(rsres.GetObject("btnSkipP2.Visible"), Boolean)
        '
        'btnOpen
        '
        Me.btnOpen.AccessibleDescription = rsres.GetString("btnOpen.AccessibleDescription")
        Me.btnOpen.AccessibleName = rsres.GetString("btnOpen.AccessibleName")
        Me.btnOpen.Anchor = CType(rsres.GetObject("btnOpen.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnOpen.BackgroundImage = CType(rsres.GetObject("btnOpen.BackgroundImage"), System.Drawing.Image)
        Me.btnOpen.Dock = CType(rsres.GetObject("btnOpen.Dock"), System.Windows.Forms.DockStyle)
        Me.btnOpen.Enabled = CType(rsres.GetObject("btnOpen.Enabled"), Boolean)
        Me.btnOpen.FlatStyle = CType(rsres.GetObject("btnOpen.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnOpen.Font = CType(rsres.GetObject("btnOpen.Font"), System.Drawing.Font)
        Me.btnOpen.Image = CType(rsres.GetObject("btnOpen.Image"), System.Drawing.Image)
        Me.btnOpen.ImageAlign = CType(rsres.GetObject("btnOpen.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnOpen.ImageIndex = CType(rsres.GetObject("btnOpen.ImageIndex"), Integer)
        Me.btnOpen.ImeMode = CType(rsres.GetObject("btnOpen.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnOpen.Location = CType(rsres.GetObject("btnOpen.Location"), System.Drawing.Point)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.RightToLeft = CType(rsres.GetObject("btnOpen.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnOpen.Size = CType(rsres.GetObject("btnOpen.Size"), System.Drawing.Size)
        Me.btnOpen.TabIndex = CType(rsres.GetObject("btnOpen.TabIndex"), Integer)
        Me.btnOpen.Text = rsres.GetString("btnOpen.Text")
        Me.btnOpen.TextAlign = CType(rsres.GetObject("btnOpen.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.btnOpen, rsres.GetString("btnOpen.ToolTip"))
        Me.btnOpen.Visible = CType(rsres.GetObject("btnOpen.Visible"), Boolean)
        '
        'btnStop
        '
        Me.btnStop.AccessibleDescription = rsres.GetString("btnStop.AccessibleDescription")
        Me.btnStop.AccessibleName = rsres.GetString("btnStop.AccessibleName")
        Me.btnStop.Anchor = CType(rsres.GetObject("btnStop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnStop.BackgroundImage = CType(rsres.GetObject("btnStop.BackgroundImage"), System.Drawing.Image)
        Me.btnStop.Dock = CType(rsres.GetObject("btnStop.Dock"), System.Windows.Forms.DockStyle)
        Me.btnStop.Enabled = CType(rsres.GetObject("btnStop.Enabled"), Boolean)
        Me.btnStop.FlatStyle = CType(rsres.GetObject("btnStop.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnStop.Font = CType(rsres.GetObject("btnStop.Font"), System.Drawing.Font)
        Me.btnStop.Image = CType(rsres.GetObject("btnStop.Image"), System.Drawing.Image)
        Me.btnStop.ImageAlign = CType(rsres.GetObject("btnStop.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnStop.ImageIndex = CType(rsres.GetObject("btnStop.ImageIndex"), Integer)
        Me.btnStop.ImeMode = CType(rsres.GetObject("btnStop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnStop.Location = CType(rsres.GetObject("btnStop.Location"), System.Drawing.Point)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.RightToLeft = CType(rsres.GetObject("btnStop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnStop.Size = CType(rsres.GetObject("btnStop.Size"), System.Drawing.Size)
        Me.btnStop.TabIndex = CType(rsres.GetObject("btnStop.TabIndex"), Integer)
        Me.btnStop.Text = rsres.GetString("btnStop.Text")
        Me.btnStop.TextAlign = CType(rsres.GetObject("btnStop.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.btnStop, rsres.GetString("btnStop.ToolTip"))
        Me.btnStop.Visible = CType(rsres.GetObject("btnStop.Visible"), Boolean)
        '
        'btnPlay
        '
        Me.btnPlay.AccessibleDescription = rsres.GetString("btnPlay.AccessibleDescription")
        Me.btnPlay.AccessibleName = rsres.GetString("btnPlay.AccessibleName")
        Me.btnPlay.Anchor = CType(rsres.GetObject("btnPlay.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnPlay.BackgroundImage = CType(rsres.GetObject("btnPlay.BackgroundImage"), System.Drawing.Image)
        Me.btnPlay.Dock = CType(rsres.GetObject("btnPlay.Dock"), System.Windows.Forms.DockStyle)
        Me.btnPlay.Enabled = CType(rsres.GetObject("btnPlay.Enabled"), Boolean)
        Me.btnPlay.FlatStyle = CType(rsres.GetObject("btnPlay.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnPlay.Font = CType(rsres.GetObject("btnPlay.Font"), System.Drawing.Font)
        Me.btnPlay.Image = CType(rsres.GetObject("btnPlay.Image"), System.Drawing.Image)
        Me.btnPlay.ImageAlign = CType(rsres.GetObject("btnPlay.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnPlay.ImageIndex = CType(rsres.GetObject("btnPlay.ImageIndex"), Integer)
        Me.btnPlay.ImeMode = CType(rsres.GetObject("btnPlay.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnPlay.Location = CType(rsres.GetObject("btnPlay.Location"), System.Drawing.Point)
        Me.btnPlay.Name = "btnPlay"
        Me.btnPlay.RightToLeft = CType(rsres.GetObject("btnPlay.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnPlay.Size = CType(rsres.GetObject("btnPlay.Size"), System.Drawing.Size)
        Me.btnPlay.TabIndex = CType(rsres.GetObject("btnPlay.TabIndex"), Integer)
        Me.btnPlay.Text = rsres.GetString("btnPlay.Text")
        Me.btnPlay.TextAlign = CType(rsres.GetObject("btnPlay.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.btnPlay, rsres.GetString("btnPlay.ToolTip"))
        Me.btnPlay.Visible = CType(rsres.GetObject("btnPlay.Visible"), Boolean)
        '
        'lblVolume
        '
        Me.lblVolume.AccessibleDescription = rsres.GetString("lblVolume.AccessibleDescription")
        Me.lblVolume.AccessibleName = rsres.GetString("lblVolume.AccessibleName")
        Me.lblVolume.Anchor = CType(rsres.GetObject("lblVolume.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblVolume.AutoSize = CType(rsres.GetObject("lblVolume.AutoSize"), Boolean)
        Me.lblVolume.Dock = CType(rsres.GetObject("lblVolume.Dock"), System.Windows.Forms.DockStyle)
        Me.lblVolume.Enabled = CType(rsres.GetObject("lblVolume.Enabled"), Boolean)
        Me.lblVolume.Font = CType(rsres.GetObject("lblVolume.Font"), System.Drawing.Font)
        Me.lblVolume.Image = CType(rsres.GetObject("lblVolume.Image"), System.Drawing.Image)
        Me.lblVolume.ImageAlign = CType(rsres.GetObject("lblVolume.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblVolume.ImageIndex = CType(rsres.GetObject("lblVolume.ImageIndex"), Integer)
        Me.lblVolume.ImeMode = CType(rsres.GetObject("lblVolume.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblVolume.Location = CType(rsres.GetObject("lblVolume.Location"), System.Drawing.Point)
        Me.lblVolume.Name = "lblVolume"
        Me.lblVolume.RightToLeft = CType(rsres.GetObject("lblVolume.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblVolume.Size = CType(rsres.GetObject("lblVolume.Size"), System.Drawing.Size)
        Me.lblVolume.TabIndex = CType(rsres.GetObject("lblVolume.TabIndex"), Integer)
        Me.lblVolume.Text = rsres.GetString("lblVolume.Text")
        Me.lblVolume.TextAlign = CType(rsres.GetObject("lblVolume.TextAlign"), System.Drawing.ContentAlignment)
        Me.ttpTips.SetToolTip(Me.lblVolume, rsres.GetString("lblVolume.ToolTip"))
        Me.lblVolume.Visible = CType(rsres.GetObject("lblVolume.Visible"), Boolean)
        '
        'mnuMainMenu
        '
        Me.mnuMainMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuItemFile, Me.MenuItem1})
        Me.mnuMainMenu.RightToLeft = CType(rsres.GetObject("mnuMainMenu.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'mnuItemFile
        '
        Me.mnuItemFile.Enabled = CType(rsres.GetObject("mnuItemFile.Enabled"), Boolean)
        Me.mnuItemFile.Index = 0
        Me.mnuItemFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExit})
        Me.mnuItemFile.Shortcut = CType(rsres.GetObject("mnuItemFile.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuItemFile.ShowShortcut = CType(rsres.GetObject("mnuItemFile.ShowShortcut"), Boolean)
        Me.mnuItemFile.Text = rsres.GetString("mnuItemFile.Text")
        Me.mnuItemFile.Visible = CType(rsres.GetObject("mnuItemFile.Visible"), Boolean)
        '
        'mnuExit
        '
        Me.mnuExit.Enabled = CType(rsres.GetObject("mnuExit.Enabled"), Boolean)
        Me.mnuExit.Index = 0
        Me.mnuExit.Shortcut = CType(rsres.GetObject("mnuExit.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuExit.ShowShortcut = CType(rsres.GetObject("mnuExit.ShowShortcut"), Boolean)
        Me.mnuExit.Text = rsres.GetString("mnuExit.Text")
        Me.mnuExit.Visible = CType(rsres.GetObject("mnuExit.Visible"), Boolean)
        '
        'MenuItem1
        '
        Me.MenuItem1.Enabled = CType(rsres.GetObject("MenuItem1.Enabled"), Boolean)
        Me.MenuItem1.Index = 1
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.mnuDonate})
        Me.MenuItem1.Shortcut = CType(rsres.GetObject("MenuItem1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem1.ShowShortcut = CType(rsres.GetObject("MenuItem1.ShowShortcut"), Boolean)
        Me.MenuItem1.Text = rsres.GetString("MenuItem1.Text")
        Me.MenuItem1.Visible = CType(rsres.GetObject("MenuItem1.Visible"), Boolean)
        '
        'MenuItem2
        '
        Me.MenuItem2.Enabled = CType(rsres.GetObject("MenuItem2.Enabled"), Boolean)
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Shortcut = CType(rsres.GetObject("MenuItem2.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem2.ShowShortcut = CType(rsres.GetObject("MenuItem2.ShowShortcut"), Boolean)
        Me.MenuItem2.Text = rsres.GetString("MenuItem2.Text")
        Me.MenuItem2.Visible = CType(rsres.GetObject("MenuItem2.Visible"), Boolean)
        '
        'dlgOpen
        '
        Me.dlgOpen.Filter = rsres.GetString("dlgOpen.Filter")
        Me.dlgOpen.Title = rsres.GetString("dlgOpen.Title")
        '
        'tmrTimer
        '
        Me.tmrTimer.SynchronizingObject = Me
        '
        'ttpTips
        '
        Me.ttpTips.AutomaticDelay = 100
        Me.ttpTips.AutoPopDelay = 5000
        Me.ttpTips.InitialDelay = 100
        Me.ttpTips.ReshowDelay = 20
        '
        'tmrExit
        '
        Me.tmrExit.Interval = 50
        '
        'Splitter1
        '
        Me.Splitter1.AccessibleDescription = rsres.GetString("Splitter1.AccessibleDescription")
        Me.Splitter1.AccessibleName = rsres.GetString("Splitter1.AccessibleName")
        Me.Splitter1.Anchor = CType(rsres.GetObject("Splitter1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Splitter1.BackgroundImage = CType(rsres.GetObject("Splitter1.BackgroundImage"), System.Drawing.Image)
        Me.Splitter1.Dock = CType(rsres.GetObject("Splitter1.Dock"), System.Windows.Forms.DockStyle)
        Me.Splitter1.Enabled = CType(rsres.GetObject("Splitter1.Enabled"), Boolean)
        Me.Splitter1.Font = CType(rsres.GetObject("Splitter1.Font"), System.Drawing.Font)
        Me.Splitter1.ImeMode = CType(rsres.GetObject("Splitter1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Splitter1.Location = CType(rsres.GetObject("Splitter1.Location"), System.Drawing.Point)
        Me.Splitter1.MinExtra = CType(rsres.GetObject("Splitter1.MinExtra"), Integer)
        Me.Splitter1.MinSize = CType(rsres.GetObject("Splitter1.MinSize"), Integer)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.RightToLeft = CType(rsres.GetObject("Splitter1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Splitter1.Size = CType(rsres.GetObject("Splitter1.Size"), System.Drawing.Size)
        Me.Splitter1.TabIndex = CType(rsres.GetObject("Splitter1.TabIndex"), Integer)
        Me.Splitter1.TabStop = False
        Me.ttpTips.SetToolTip(Me.Splitter1, rsres.GetString("Splitter1.ToolTip"))
        Me.Splitter1.Visible = CType(rsres.GetObject("Splitter1.Visible"), Boolean)
        '
        'mnuDonate
        '
        Me.mnuDonate.Enabled = CType(rsres.GetObject("mnuDonate.Enabled"), Boolean)
        Me.mnuDonate.Index = 1
        Me.mnuDonate.Shortcut = CType(rsres.GetObject("mnuDonate.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuDonate.ShowShortcut = CType(rsres.GetObject("mnuDonate.ShowShortcut"), Boolean)
        Me.mnuDonate.Text = rsres.GetString("mnuDonate.Text")
        Me.mnuDonate.Visible = CType(rsres.GetObject("mnuDonate.Visible"), Boolean)
        '
        'Guitar_Drum_Trainer_2
        '
        Me.AccessibleDescription = rsres.GetString("$this.AccessibleDescription")
        Me.AccessibleName = rsres.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(rsres.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(rsres.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(rsres.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(rsres.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(rsres.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(rsres.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.pnlProperties)
        Me.Controls.Add(Me.pnlPlayer)
        Me.Enabled = CType(rsres.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(rsres.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(rsres.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(rsres.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(rsres.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(rsres.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.Menu = Me.mnuMainMenu
        Me.MinimumSize = CType(rsres.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "Guitar_Drum_Trainer_2"
        Me.RightToLeft = CType(rsres.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(rsres.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = rsres.GetString("$this.Text")
        Me.ttpTips.SetToolTip(Me, rsres.GetString("$this.ToolTip"))
        Me.pnlProperties.ResumeLayout(False)
        Me.pnlPlayer.ResumeLayout(False)
        CType(Me.nudPan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudVol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPitch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSkipCustom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tmrTimer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
