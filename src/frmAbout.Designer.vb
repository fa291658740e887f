<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmAbout
#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmAbout))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.cmdOK = New System.Windows.Forms.Button
        Me.lblCopyright = New System.Windows.Forms.Label
        Me.lblCurrency = New System.Windows.Forms.Label
        Me.lblCurrencyLabel = New System.Windows.Forms.Label
        Me.lblFileDescription = New System.Windows.Forms.Label
        Me.lblIBM = New System.Windows.Forms.Label
        Me.lblDateLabel = New System.Windows.Forms.Label
        Me.lblCountrylabel = New System.Windows.Forms.Label
        Me.lblDate = New System.Windows.Forms.Label
        Me.lblCountry = New System.Windows.Forms.Label
        Me.imgIcon = New System.Windows.Forms.PictureBox
        Me.lblLine1 = New System.Windows.Forms.Label
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblVersion = New System.Windows.Forms.Label
        Me.lblDisclaimer = New System.Windows.Forms.Label
        Me.lblBeta = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOK.Location = New System.Drawing.Point(192, 224)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOK.Size = New System.Drawing.Size(76, 23)
        Me.cmdOK.TabIndex = 0
        Me.cmdOK.Text = "OK"
        '
        'lblCopyright
        '
        Me.lblCopyright.BackColor = System.Drawing.SystemColors.Control
        Me.lblCopyright.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCopyright.Font = New System.Drawing.Font("Arial", 8.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopyright.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCopyright.Location = New System.Drawing.Point(96, 56)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCopyright.Size = New System.Drawing.Size(377, 17)
        Me.lblCopyright.TabIndex = 12
        Me.lblCopyright.Text = "Copyright"
        '
        'lblCurrency
        '
        Me.lblCurrency.BackColor = System.Drawing.SystemColors.Control
        Me.lblCurrency.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCurrency.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrency.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCurrency.Location = New System.Drawing.Point(272, 112)
        Me.lblCurrency.Name = "lblCurrency"
        Me.lblCurrency.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCurrency.Size = New System.Drawing.Size(161, 14)
        Me.lblCurrency.TabIndex = 11
        '
        'lblCurrencyLabel
        '
        Me.lblCurrencyLabel.BackColor = System.Drawing.SystemColors.Control
        Me.lblCurrencyLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCurrencyLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrencyLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCurrencyLabel.Location = New System.Drawing.Point(184, 112)
        Me.lblCurrencyLabel.Name = "lblCurrencyLabel"
        Me.lblCurrencyLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCurrencyLabel.Size = New System.Drawing.Size(81, 17)
        Me.lblCurrencyLabel.TabIndex = 10
        Me.lblCurrencyLabel.Text = "Currency:"
        Me.lblCurrencyLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblCurrencyLabel.Visible = False
        '
        'lblFileDescription
        '
        Me.lblFileDescription.BackColor = System.Drawing.SystemColors.Control
        Me.lblFileDescription.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFileDescription.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFileDescription.ForeColor = System.Drawing.Color.Blue
        Me.lblFileDescription.Location = New System.Drawing.Point(303, 56)
        Me.lblFileDescription.Name = "lblFileDescription"
        Me.lblFileDescription.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFileDescription.Size = New System.Drawing.Size(113, 15)
        Me.lblFileDescription.TabIndex = 9
        Me.lblFileDescription.Text = "File description"
        '
        'lblIBM
        '
        Me.lblIBM.BackColor = System.Drawing.SystemColors.Control
        Me.lblIBM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIBM.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIBM.ForeColor = System.Drawing.Color.Black
        Me.lblIBM.Location = New System.Drawing.Point(8, 80)
        Me.lblIBM.Name = "lblIBM"
        Me.lblIBM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIBM.Size = New System.Drawing.Size(176, 38)
        Me.lblIBM.TabIndex = 8
        Me.lblIBM.Text = "Value Unit Converter Development IBM Global Services"
        '
        'lblDateLabel
        '
        Me.lblDateLabel.BackColor = System.Drawing.SystemColors.Control
        Me.lblDateLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDateLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDateLabel.Location = New System.Drawing.Point(184, 80)
        Me.lblDateLabel.Name = "lblDateLabel"
        Me.lblDateLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDateLabel.Size = New System.Drawing.Size(80, 17)
        Me.lblDateLabel.TabIndex = 7
        Me.lblDateLabel.Text = "Price File as of:"
        Me.lblDateLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblDateLabel.Visible = False
        '
        'lblCountrylabel
        '
        Me.lblCountrylabel.BackColor = System.Drawing.SystemColors.Control
        Me.lblCountrylabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCountrylabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCountrylabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCountrylabel.Location = New System.Drawing.Point(184, 96)
        Me.lblCountrylabel.Name = "lblCountrylabel"
        Me.lblCountrylabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCountrylabel.Size = New System.Drawing.Size(81, 17)
        Me.lblCountrylabel.TabIndex = 6
        Me.lblCountrylabel.Text = "Location:"
        Me.lblCountrylabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblCountrylabel.Visible = False
        '
        'lblDate
        '
        Me.lblDate.BackColor = System.Drawing.SystemColors.Control
        Me.lblDate.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDate.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDate.Location = New System.Drawing.Point(272, 80)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDate.Size = New System.Drawing.Size(161, 17)
        Me.lblDate.TabIndex = 5
        '
        'lblCountry
        '
        Me.lblCountry.BackColor = System.Drawing.SystemColors.Control
        Me.lblCountry.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCountry.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCountry.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCountry.Location = New System.Drawing.Point(272, 96)
        Me.lblCountry.Name = "lblCountry"
        Me.lblCountry.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCountry.Size = New System.Drawing.Size(162, 17)
        Me.lblCountry.TabIndex = 4
        '
        'imgIcon
        '
        Me.imgIcon.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgIcon.Image = CType(resources.GetObject("imgIcon.Image"), System.Drawing.Image)
        Me.imgIcon.Location = New System.Drawing.Point(23, 16)
        Me.imgIcon.Name = "imgIcon"
        Me.imgIcon.Size = New System.Drawing.Size(52, 52)
        Me.imgIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgIcon.TabIndex = 14
        Me.imgIcon.TabStop = False
        '
        'lblLine1
        '
        Me.lblLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblLine1.Location = New System.Drawing.Point(0, 136)
        Me.lblLine1.Name = "lblLine1"
        Me.lblLine1.Size = New System.Drawing.Size(500, 1)
        Me.lblLine1.TabIndex = 15
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.SystemColors.Control
        Me.lblTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Black
        Me.lblTitle.Location = New System.Drawing.Point(95, 16)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle.Size = New System.Drawing.Size(259, 25)
        Me.lblTitle.TabIndex = 2
        Me.lblTitle.Text = "Application Title"
        '
        'lblVersion
        '
        Me.lblVersion.BackColor = System.Drawing.SystemColors.Control
        Me.lblVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVersion.Font = New System.Drawing.Font("Arial", 8.75!, System.Drawing.FontStyle.Bold)
        Me.lblVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVersion.Location = New System.Drawing.Point(95, 40)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVersion.Size = New System.Drawing.Size(187, 15)
        Me.lblVersion.TabIndex = 3
        Me.lblVersion.Text = "Version"
        '
        'lblDisclaimer
        '
        Me.lblDisclaimer.BackColor = System.Drawing.SystemColors.Control
        Me.lblDisclaimer.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDisclaimer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisclaimer.ForeColor = System.Drawing.Color.Red
        Me.lblDisclaimer.Location = New System.Drawing.Point(12, 152)
        Me.lblDisclaimer.Name = "lblDisclaimer"
        Me.lblDisclaimer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDisclaimer.Size = New System.Drawing.Size(444, 64)
        Me.lblDisclaimer.TabIndex = 1
        Me.lblDisclaimer.Text = "Warning: ..."
        '
        'lblBeta
        '
        Me.lblBeta.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBeta.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblBeta.Location = New System.Drawing.Point(360, 24)
        Me.lblBeta.Name = "lblBeta"
        Me.lblBeta.Size = New System.Drawing.Size(80, 24)
        Me.lblBeta.TabIndex = 16
        Me.lblBeta.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblBeta.Visible = False
        '
        'frmAbout
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(466, 256)
        Me.Controls.Add(Me.lblBeta)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.lblCopyright)
        Me.Controls.Add(Me.lblCurrency)
        Me.Controls.Add(Me.lblCurrencyLabel)
        Me.Controls.Add(Me.lblFileDescription)
        Me.Controls.Add(Me.lblIBM)
        Me.Controls.Add(Me.lblDateLabel)
        Me.Controls.Add(Me.lblCountrylabel)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.lblCountry)
        Me.Controls.Add(Me.imgIcon)
        Me.Controls.Add(Me.lblLine1)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblDisclaimer)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(156, 129)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAbout"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About MyApp"
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Public WithEvents lblCopyright As System.Windows.Forms.Label
    Public WithEvents lblCurrency As System.Windows.Forms.Label
    Public WithEvents lblCurrencyLabel As System.Windows.Forms.Label
    Public WithEvents lblFileDescription As System.Windows.Forms.Label
    Public WithEvents lblIBM As System.Windows.Forms.Label
    Public WithEvents lblDateLabel As System.Windows.Forms.Label
    Public WithEvents lblCountrylabel As System.Windows.Forms.Label
    Public WithEvents lblDate As System.Windows.Forms.Label
    Public WithEvents lblCountry As System.Windows.Forms.Label
    Public WithEvents imgIcon As System.Windows.Forms.PictureBox
    Public WithEvents lblTitle As System.Windows.Forms.Label
    Public WithEvents lblVersion As System.Windows.Forms.Label
    Public WithEvents lblDisclaimer As System.Windows.Forms.Label
    Public WithEvents lblLine1 As System.Windows.Forms.Label
    Friend WithEvents lblBeta As System.Windows.Forms.Label
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
#End Region
End Class
