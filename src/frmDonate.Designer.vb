Partial Class frmDonate
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lblPleaseDonateTitle As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmDonate))
        Me.lblPleaseDonateTitle = New System.Windows.Forms.Label
        Me.pnlBegHere = New System.Windows.Forms.Panel
        Me.lblBeg = New System.Windows.Forms.Label
        Me.btnShareit = New System.Windows.Forms.Button
        Me.btnPayPal = New System.Windows.Forms.Button
        Me.nudPayPal = New System.Windows.Forms.NumericUpDown
        Me.lblCurrency = New System.Windows.Forms.Label
        Me.lblPaymentDesc = New System.Windows.Forms.Label
        Me.lblChooseAmt = New System.Windows.Forms.Label
        Me.lblBrowser = New System.Windows.Forms.Label
        Me.btnNoThanks = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.pnlBegHere.SuspendLayout()
        CType(Me.nudPayPal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPleaseDonateTitle
        '
        Me.lblPleaseDonateTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPleaseDonateTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPleaseDonateTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblPleaseDonateTitle.Name = "lblPleaseDonateTitle"
        Me.lblPleaseDonateTitle.Size = New System.Drawing.Size(520, 40)
        Me.lblPleaseDonateTitle.TabIndex = 0
        Me.lblPleaseDonateTitle.Text = "Please Donate"
        Me.lblPleaseDonateTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlBegHere
        '
        Me.pnlBegHere.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlBegHere.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBegHere.Controls.Add(Me.lblBeg)
        Me.pnlBegHere.Location = New System.Drawing.Point(8, 48)
        Me.pnlBegHere.Name = "pnlBegHere"
        Me.pnlBegHere.Size = New System.Drawing.Size(504, 216)
        Me.pnlBegHere.TabIndex = 1
        '
        'lblBeg
        '
        Me.lblBeg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBeg.Location = New System.Drawing.Point(8, 8)
        Me.lblBeg.Name = "lblBeg"
        Me.lblBeg.Size = New System.Drawing.Size(488, 200)
        Me.lblBeg.TabIndex = 0
        Me.lblBeg.Text = "Guitar and Drum Trainer is free for personal use. But if you do use it, pleas con" & _
            "sider donating a few dollars to help support further development."
        '
        'btnShareit
        '
        Me.btnShareit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShareit.Location = New System.Drawing.Point(296, 376)
        Me.btnShareit.Name = "btnShareit"
        Me.btnShareit.Size = New System.Drawing.Size(216, 23)
        Me.btnShareit.TabIndex = 2
        Me.btnShareit.Text = "Click to donate $20 through Share-it!"
        '
        'btnPayPal
        '
        Me.btnPayPal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPayPal.Location = New System.Drawing.Point(296, 344)
        Me.btnPayPal.Name = "btnPayPal"
        Me.btnPayPal.Size = New System.Drawing.Size(216, 23)
        Me.btnPayPal.TabIndex = 3
        Me.btnPayPal.Text = "Click to donate through PayPal"
        '
        'nudPayPal
        '
        Me.nudPayPal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudPayPal.DecimalPlaces = 2
        Me.nudPayPal.Location = New System.Drawing.Point(448, 320)
        Me.nudPayPal.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudPayPal.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudPayPal.Name = "nudPayPal"
        Me.nudPayPal.Size = New System.Drawing.Size(64, 20)
        Me.nudPayPal.TabIndex = 4
        Me.nudPayPal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudPayPal.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'lblCurrency
        '
        Me.lblCurrency.Location = New System.Drawing.Point(432, 320)
        Me.lblCurrency.Name = "lblCurrency"
        Me.lblCurrency.Size = New System.Drawing.Size(16, 23)
        Me.lblCurrency.TabIndex = 5
        Me.lblCurrency.Text = "$"
        Me.lblCurrency.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPaymentDesc
        '
        Me.lblPaymentDesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPaymentDesc.Location = New System.Drawing.Point(8, 272)
        Me.lblPaymentDesc.Name = "lblPaymentDesc"
        Me.lblPaymentDesc.Size = New System.Drawing.Size(256, 64)
        Me.lblPaymentDesc.TabIndex = 6
        Me.lblPaymentDesc.Text = "You can donate any amount over $5.00 through PayPal or a fixed $20.00 through Sha" & _
            "re-it. PayPal is preferred as they don't eat as much of your donation as Share-i" & _
            "t does. Thank-you"
        '
        'lblChooseAmt
        '
        Me.lblChooseAmt.Location = New System.Drawing.Point(296, 320)
        Me.lblChooseAmt.Name = "lblChooseAmt"
        Me.lblChooseAmt.Size = New System.Drawing.Size(136, 23)
        Me.lblChooseAmt.TabIndex = 7
        Me.lblChooseAmt.Text = "Choose amount in USD :"
        '
        'lblBrowser
        '
        Me.lblBrowser.Location = New System.Drawing.Point(296, 272)
        Me.lblBrowser.Name = "lblBrowser"
        Me.lblBrowser.Size = New System.Drawing.Size(216, 40)
        Me.lblBrowser.TabIndex = 8
        Me.lblBrowser.Text = "Note: Donating will open a browser window."
        '
        'btnNoThanks
        '
        Me.btnNoThanks.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNoThanks.Location = New System.Drawing.Point(8, 344)
        Me.btnNoThanks.Name = "btnNoThanks"
        Me.btnNoThanks.Size = New System.Drawing.Size(256, 56)
        Me.btnNoThanks.TabIndex = 9
        Me.btnNoThanks.Text = "No thanks. I don't want to donate now."
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(8, 408)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(504, 24)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "I'm super cool because I already donated :-)"
        '
        'frmDonate
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(520, 438)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnNoThanks)
        Me.Controls.Add(Me.lblBrowser)
        Me.Controls.Add(Me.lblChooseAmt)
        Me.Controls.Add(Me.lblPaymentDesc)
        Me.Controls.Add(Me.lblCurrency)
        Me.Controls.Add(Me.nudPayPal)
        Me.Controls.Add(Me.btnPayPal)
        Me.Controls.Add(Me.btnShareit)
        Me.Controls.Add(Me.pnlBegHere)
        Me.Controls.Add(Me.lblPleaseDonateTitle)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(528, 448)
        Me.Name = "frmDonate"
        Me.Text = "Donate to support future development"
        Me.pnlBegHere.ResumeLayout(False)
        CType(Me.nudPayPal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlBegHere As System.Windows.Forms.Panel
    Friend WithEvents nudPayPal As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblBeg As System.Windows.Forms.Label
    Friend WithEvents btnNoThanks As System.Windows.Forms.Button
    Friend WithEvents lblBrowser As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblChooseAmt As System.Windows.Forms.Label
    Friend WithEvents btnShareit As System.Windows.Forms.Button
    Friend WithEvents lblCurrency As System.Windows.Forms.Label
    Friend WithEvents btnPayPal As System.Windows.Forms.Button
    Friend WithEvents lblPaymentDesc As System.Windows.Forms.Label
End Class
