Partial Friend Class frmQConverter
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		'
		'Label9
		'
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(41, 17)
		Me.Label9.TabIndex = 9
		Me.Label9.Text = "MSUs."
		'
		'lblMSUVUToMSUs
		'
		Me.lblMSUVUToMSUs.BackColor = System.Drawing.SystemColors.Control
		Me.lblMSUVUToMSUs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblMSUVUToMSUs.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMSUVUToMSUs.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMSUVUToMSUs.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMSUVUToMSUs.Location = New System.Drawing.Point(336, 38)
		Me.lblMSUVUToMSUs.Name = "lblMSUVUToMSUs"
		Me.lblMSUVUToMSUs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMSUVUToMSUs.Size = New System.Drawing.Size(96, 20)
		Me.lblMSUVUToMSUs.TabIndex = 8
		Me.lblMSUVUToMSUs.Text = "0"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(136, 40)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(192, 17)
		Me.Label8.TabIndex = 7
		Me.Label8.Text = "and is sufficient for a total utilization of"
		'
		'Label7
		'
		Me.Label7.AutoSize = True
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(536, 16)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(75, 16)
		Me.Label7.TabIndex = 6
		Me.Label7.Text = "additional VUs"
		'
		'lblMSUVUToAdditionalVUs
		'
		Me.lblMSUVUToAdditionalVUs.BackColor = System.Drawing.SystemColors.Control
		Me.lblMSUVUToAdditionalVUs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblMSUVUToAdditionalVUs.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMSUVUToAdditionalVUs.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMSUVUToAdditionalVUs.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMSUVUToAdditionalVUs.Location = New System.Drawing.Point(448, 14)
		Me.lblMSUVUToAdditionalVUs.Name = "lblMSUVUToAdditionalVUs"
		Me.lblMSUVUToAdditionalVUs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMSUVUToAdditionalVUs.Size = New System.Drawing.Size(80, 20)
		Me.lblMSUVUToAdditionalVUs.TabIndex = 5
		Me.lblMSUVUToAdditionalVUs.Text = "0"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(320, 16)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(120, 17)
		Me.Label6.TabIndex = 4
		Me.Label6.Text = "VU entitlement requires"
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(136, 16)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(104, 17)
		Me.Label5.TabIndex = 2
		Me.Label5.Text = "MSUs to an existing"
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.SystemColors.Control
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.Location = New System.Drawing.Point(112, 248)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(40, 17)
		Me.Label15.TabIndex = 5
		Me.Label15.Text = "MSUs"
		'
		'Label16
		'
		Me.Label16.BackColor = System.Drawing.SystemColors.Control
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.Location = New System.Drawing.Point(168, 248)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(97, 17)
		Me.Label16.TabIndex = 6
		Me.Label16.Text = "Value Units/MSU"
		'
		'cmdClose
		'
		Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
		Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdClose.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdClose.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdClose.Location = New System.Drawing.Point(552, 400)
		Me.cmdClose.Name = "cmdClose"
		Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdClose.Size = New System.Drawing.Size(65, 33)
		Me.cmdClose.TabIndex = 7
		Me.cmdClose.Text = "Close"
		'
		'cboConversionType
		'
		Me.cboConversionType.BackColor = System.Drawing.SystemColors.Window
		Me.cboConversionType.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboConversionType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboConversionType.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboConversionType.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboConversionType.Location = New System.Drawing.Point(144, 8)
		Me.cboConversionType.Name = "cboConversionType"
		Me.cboConversionType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboConversionType.Size = New System.Drawing.Size(249, 24)
		Me.cboConversionType.TabIndex = 1
		'
		'lblDirections
		'
		Me.lblDirections.BackColor = System.Drawing.SystemColors.Control
		Me.lblDirections.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDirections.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDirections.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.lblDirections.Location = New System.Drawing.Point(272, 312)
		Me.lblDirections.Name = "lblDirections"
		Me.lblDirections.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDirections.Size = New System.Drawing.Size(345, 69)
		Me.lblDirections.TabIndex = 6
		Me.lblDirections.Text = "NOTE:   Set in runtime in Sub SetValues"
		'
		'lblConversionType
		'
		Me.lblConversionType.AutoSize = True
		Me.lblConversionType.BackColor = System.Drawing.SystemColors.Control
		Me.lblConversionType.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblConversionType.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblConversionType.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblConversionType.Location = New System.Drawing.Point(80, 10)
		Me.lblConversionType.Name = "lblConversionType"
		Me.lblConversionType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblConversionType.Size = New System.Drawing.Size(49, 18)
		Me.lblConversionType.TabIndex = 0
		Me.lblConversionType.Text = "Exhibit:"
		'
		'MainMenu1
		'
		Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHelp})
		'
		'mnuHelp
		'
		Me.mnuHelp.Index = 0
		Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHowDoI, Me.mnuWindowHelp, Me.mnuIndex, Me.mnuLine, Me.mnuAbout})
		Me.mnuHelp.Text = "  &Help"
		'
		'mnuHowDoI
		'
		Me.mnuHowDoI.Index = 0
		Me.mnuHowDoI.Shortcut = System.Windows.Forms.Shortcut.CtrlF1
		Me.mnuHowDoI.Text = "&How Do I?"
		'
		'mnuWindowHelp
		'
		Me.mnuWindowHelp.Index = 1
		Me.mnuWindowHelp.Shortcut = System.Windows.Forms.Shortcut.F1
		Me.mnuWindowHelp.Text = "&Window Help"
		'
		'mnuIndex
		'
		Me.mnuIndex.Index = 2
		Me.mnuIndex.Shortcut = System.Windows.Forms.Shortcut.ShiftF1
		Me.mnuIndex.Text = "&Contents and Index"
		'
		'mnuLine
		'
		Me.mnuLine.Index = 3
		Me.mnuLine.Text = "-"
		'
		'mnuAbout
		'
		Me.mnuAbout.Index = 4
		Me.mnuAbout.Shortcut = System.Windows.Forms.Shortcut.CtrlA
		Me.mnuAbout.Text = "&About Value Unit Converter"
		'
		'lstslope
		'
		Me.lstslope.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
		Me.lstslope.FullRowSelect = True
		Me.lstslope.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
		Me.lstslope.Location = New System.Drawing.Point(24, 304)
		Me.lstslope.Name = "lstslope"
		Me.lstslope.Size = New System.Drawing.Size(232, 128)
		Me.lstslope.TabIndex = 8
		Me.lstslope.TabStop = False
		Me.lstslope.View = System.Windows.Forms.View.Details
		'
		'ColumnHeader1
		'
		Me.ColumnHeader1.Text = ""
		Me.ColumnHeader1.Width = 40
		'
		'ColumnHeader2
		'
		Me.ColumnHeader2.Text = ""
		Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ColumnHeader2.Width = 54
		'
		'ColumnHeader3
		'
		Me.ColumnHeader3.Text = ""
		Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ColumnHeader3.Width = 20
		'
		'ColumnHeader4
		'
		Me.ColumnHeader4.Text = ""
		Me.ColumnHeader4.Width = 54
		'
		'ColumnHeader5
		'
		Me.ColumnHeader5.Text = ""
		Me.ColumnHeader5.Width = 58
		'
		'lblMSU
		'
		Me.lblMSU.BackColor = System.Drawing.SystemColors.Control
		Me.lblMSU.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMSU.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMSU.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMSU.Location = New System.Drawing.Point(115, 286)
		Me.lblMSU.Name = "lblMSU"
		Me.lblMSU.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMSU.Size = New System.Drawing.Size(40, 17)
		Me.lblMSU.TabIndex = 9
		Me.lblMSU.Text = "MSUs"
		Me.lblMSU.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblValueUnit
		'
		Me.lblValueUnit.BackColor = System.Drawing.SystemColors.Control
		Me.lblValueUnit.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblValueUnit.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblValueUnit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblValueUnit.Location = New System.Drawing.Point(168, 286)
		Me.lblValueUnit.Name = "lblValueUnit"
		Me.lblValueUnit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblValueUnit.Size = New System.Drawing.Size(97, 17)
		Me.lblValueUnit.TabIndex = 10
		Me.lblValueUnit.Text = "Value Units/MSU"
		'
		'fraUser
		'
		Me.fraUser.BackColor = System.Drawing.SystemColors.Control
		Me.fraUser.Controls.Add(Me.GroupBox1)
		Me.fraUser.Controls.Add(Me.GroupBox2)
		Me.fraUser.Controls.Add(Me.GroupBox3)
		Me.fraUser.Controls.Add(Me.GroupBox4)
		Me.fraUser.Controls.Add(Me.GroupBox5)
		Me.fraUser.Controls.Add(Me.Label81)
		Me.fraUser.Controls.Add(Me.Label82)
		Me.fraUser.Cursor = System.Windows.Forms.Cursors.Default
		Me.fraUser.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraUser.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraUser.Location = New System.Drawing.Point(648, 552)
		Me.fraUser.Name = "fraUser"
		Me.fraUser.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraUser.Size = New System.Drawing.Size(640, 248)
		Me.fraUser.TabIndex = 5
		Me.fraUser.Visible = False
		'
		'GroupBox1
		'
		Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox1.Controls.Add(Me.txtUSRtoVU_USR)
		Me.GroupBox1.Controls.Add(Me.Label1)
		Me.GroupBox1.Controls.Add(Me.lblUSRtoVU_VU)
		Me.GroupBox1.Controls.Add(Me.Label30)
		Me.GroupBox1.Controls.Add(Me.Label37)
		Me.GroupBox1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox1.Location = New System.Drawing.Point(8, 0)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox1.Size = New System.Drawing.Size(624, 45)
		Me.GroupBox1.TabIndex = 0
		Me.GroupBox1.TabStop = False
		'
		'txtUSRtoVU_USR
		'
		Me.txtUSRtoVU_USR.AcceptsReturn = True
		Me.txtUSRtoVU_USR.AutoSize = False
		Me.txtUSRtoVU_USR.BackColor = System.Drawing.SystemColors.Window
		Me.txtUSRtoVU_USR.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUSRtoVU_USR.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtUSRtoVU_USR.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUSRtoVU_USR.Location = New System.Drawing.Point(88, 18)
		Me.txtUSRtoVU_USR.MaxLength = 8
		Me.txtUSRtoVU_USR.Name = "txtUSRtoVU_USR"
		Me.txtUSRtoVU_USR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUSRtoVU_USR.Size = New System.Drawing.Size(73, 20)
		Me.txtUSRtoVU_USR.TabIndex = 1
		Me.txtUSRtoVU_USR.Text = "0"
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(424, 20)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(28, 16)
		Me.Label1.TabIndex = 4
		Me.Label1.Text = "VUs."
		'
		'lblUSRtoVU_VU
		'
		Me.lblUSRtoVU_VU.BackColor = System.Drawing.SystemColors.Control
		Me.lblUSRtoVU_VU.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblUSRtoVU_VU.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblUSRtoVU_VU.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblUSRtoVU_VU.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUSRtoVU_VU.Location = New System.Drawing.Point(336, 18)
		Me.lblUSRtoVU_VU.Name = "lblUSRtoVU_VU"
		Me.lblUSRtoVU_VU.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblUSRtoVU_VU.Size = New System.Drawing.Size(80, 20)
		Me.lblUSRtoVU_VU.TabIndex = 3
		Me.lblUSRtoVU_VU.Text = "0"
		'
		'Label30
		'
		Me.Label30.BackColor = System.Drawing.SystemColors.Control
		Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label30.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label30.Location = New System.Drawing.Point(168, 20)
		Me.Label30.Name = "Label30"
		Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label30.Size = New System.Drawing.Size(160, 17)
		Me.Label30.TabIndex = 2
		Me.Label30.Text = "USRs requires an entitlement of "
		'
		'Label37
		'
		Me.Label37.BackColor = System.Drawing.SystemColors.Control
		Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label37.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label37.Location = New System.Drawing.Point(8, 20)
		Me.Label37.Name = "Label37"
		Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label37.Size = New System.Drawing.Size(72, 17)
		Me.Label37.TabIndex = 0
		Me.Label37.Text = "A utilization of"
		'
		'GroupBox2
		'
		Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox2.Controls.Add(Me.txtVUtoUSR_VU)
		Me.GroupBox2.Controls.Add(Me.Label46)
		Me.GroupBox2.Controls.Add(Me.lblVUtoUSR_USR)
		Me.GroupBox2.Controls.Add(Me.Label52)
		Me.GroupBox2.Controls.Add(Me.Label55)
		Me.GroupBox2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox2.Location = New System.Drawing.Point(8, 40)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox2.Size = New System.Drawing.Size(624, 45)
		Me.GroupBox2.TabIndex = 1
		Me.GroupBox2.TabStop = False
		'
		'txtVUtoUSR_VU
		'
		Me.txtVUtoUSR_VU.AcceptsReturn = True
		Me.txtVUtoUSR_VU.AutoSize = False
		Me.txtVUtoUSR_VU.BackColor = System.Drawing.SystemColors.Window
		Me.txtVUtoUSR_VU.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtVUtoUSR_VU.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtVUtoUSR_VU.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVUtoUSR_VU.Location = New System.Drawing.Point(104, 18)
		Me.txtVUtoUSR_VU.MaxLength = 6
		Me.txtVUtoUSR_VU.Name = "txtVUtoUSR_VU"
		Me.txtVUtoUSR_VU.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtVUtoUSR_VU.Size = New System.Drawing.Size(73, 20)
		Me.txtVUtoUSR_VU.TabIndex = 1
		Me.txtVUtoUSR_VU.Text = "0"
		'
		'Label46
		'
		Me.Label46.AutoSize = True
		Me.Label46.BackColor = System.Drawing.SystemColors.Control
		Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label46.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label46.Location = New System.Drawing.Point(456, 20)
		Me.Label46.Name = "Label46"
		Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label46.Size = New System.Drawing.Size(36, 16)
		Me.Label46.TabIndex = 4
		Me.Label46.Text = "USRs."
		'
		'lblVUtoUSR_USR
		'
		Me.lblVUtoUSR_USR.BackColor = System.Drawing.SystemColors.Control
		Me.lblVUtoUSR_USR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblVUtoUSR_USR.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblVUtoUSR_USR.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblVUtoUSR_USR.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblVUtoUSR_USR.Location = New System.Drawing.Point(360, 18)
		Me.lblVUtoUSR_USR.Name = "lblVUtoUSR_USR"
		Me.lblVUtoUSR_USR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblVUtoUSR_USR.Size = New System.Drawing.Size(88, 20)
		Me.lblVUtoUSR_USR.TabIndex = 3
		Me.lblVUtoUSR_USR.Text = "0"
		'
		'Label52
		'
		Me.Label52.AutoSize = True
		Me.Label52.BackColor = System.Drawing.SystemColors.Control
		Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label52.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label52.Location = New System.Drawing.Point(184, 20)
		Me.Label52.Name = "Label52"
		Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label52.Size = New System.Drawing.Size(171, 16)
		Me.Label52.TabIndex = 2
		Me.Label52.Text = "VUs is sufficient for a utilization of "
		'
		'Label55
		'
		Me.Label55.BackColor = System.Drawing.SystemColors.Control
		Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label55.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label55.Location = New System.Drawing.Point(8, 20)
		Me.Label55.Name = "Label55"
		Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label55.Size = New System.Drawing.Size(89, 17)
		Me.Label55.TabIndex = 0
		Me.Label55.Text = "An entitlement of "
		'
		'GroupBox3
		'
		Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox3.Controls.Add(Me.txtVUandUSRtoUSR_USRinput)
		Me.GroupBox3.Controls.Add(Me.txtVUandUSRtoUSR_VUinput)
		Me.GroupBox3.Controls.Add(Me.Label60)
		Me.GroupBox3.Controls.Add(Me.Label61)
		Me.GroupBox3.Controls.Add(Me.lblVUandUSRtoUSR_USROutput)
		Me.GroupBox3.Controls.Add(Me.Label63)
		Me.GroupBox3.Controls.Add(Me.Label64)
		Me.GroupBox3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox3.Location = New System.Drawing.Point(8, 80)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox3.Size = New System.Drawing.Size(624, 45)
		Me.GroupBox3.TabIndex = 2
		Me.GroupBox3.TabStop = False
		'
		'txtVUandUSRtoUSR_USRinput
		'
		Me.txtVUandUSRtoUSR_USRinput.AcceptsReturn = True
		Me.txtVUandUSRtoUSR_USRinput.AutoSize = False
		Me.txtVUandUSRtoUSR_USRinput.BackColor = System.Drawing.SystemColors.Window
		Me.txtVUandUSRtoUSR_USRinput.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtVUandUSRtoUSR_USRinput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtVUandUSRtoUSR_USRinput.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVUandUSRtoUSR_USRinput.Location = New System.Drawing.Point(176, 18)
		Me.txtVUandUSRtoUSR_USRinput.MaxLength = 8
		Me.txtVUandUSRtoUSR_USRinput.Name = "txtVUandUSRtoUSR_USRinput"
		Me.txtVUandUSRtoUSR_USRinput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtVUandUSRtoUSR_USRinput.Size = New System.Drawing.Size(64, 20)
		Me.txtVUandUSRtoUSR_USRinput.TabIndex = 3
		Me.txtVUandUSRtoUSR_USRinput.Text = "0"
		'
		'txtVUandUSRtoUSR_VUinput
		'
		Me.txtVUandUSRtoUSR_VUinput.AcceptsReturn = True
		Me.txtVUandUSRtoUSR_VUinput.AutoSize = False
		Me.txtVUandUSRtoUSR_VUinput.BackColor = System.Drawing.SystemColors.Window
		Me.txtVUandUSRtoUSR_VUinput.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtVUandUSRtoUSR_VUinput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtVUandUSRtoUSR_VUinput.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVUandUSRtoUSR_VUinput.Location = New System.Drawing.Point(56, 18)
		Me.txtVUandUSRtoUSR_VUinput.MaxLength = 6
		Me.txtVUandUSRtoUSR_VUinput.Name = "txtVUandUSRtoUSR_VUinput"
		Me.txtVUandUSRtoUSR_VUinput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtVUandUSRtoUSR_VUinput.Size = New System.Drawing.Size(73, 20)
		Me.txtVUandUSRtoUSR_VUinput.TabIndex = 1
		Me.txtVUandUSRtoUSR_VUinput.Text = "0"
		'
		'Label60
		'
		Me.Label60.BackColor = System.Drawing.SystemColors.Control
		Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label60.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label60.Location = New System.Drawing.Point(8, 20)
		Me.Label60.Name = "Label60"
		Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label60.Size = New System.Drawing.Size(41, 17)
		Me.Label60.TabIndex = 0
		Me.Label60.Text = "Adding"
		'
		'Label61
		'
		Me.Label61.AutoSize = True
		Me.Label61.BackColor = System.Drawing.SystemColors.Control
		Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label61.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label61.Location = New System.Drawing.Point(584, 20)
		Me.Label61.Name = "Label61"
		Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label61.Size = New System.Drawing.Size(36, 16)
		Me.Label61.TabIndex = 118
		Me.Label61.Text = "USRs."
		'
		'lblVUandUSRtoUSR_USROutput
		'
		Me.lblVUandUSRtoUSR_USROutput.BackColor = System.Drawing.SystemColors.Control
		Me.lblVUandUSRtoUSR_USROutput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblVUandUSRtoUSR_USROutput.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblVUandUSRtoUSR_USROutput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblVUandUSRtoUSR_USROutput.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblVUandUSRtoUSR_USROutput.Location = New System.Drawing.Point(496, 18)
		Me.lblVUandUSRtoUSR_USROutput.Name = "lblVUandUSRtoUSR_USROutput"
		Me.lblVUandUSRtoUSR_USROutput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblVUandUSRtoUSR_USROutput.Size = New System.Drawing.Size(88, 20)
		Me.lblVUandUSRtoUSR_USROutput.TabIndex = 5
		Me.lblVUandUSRtoUSR_USROutput.Text = "0"
		'
		'Label63
		'
		Me.Label63.BackColor = System.Drawing.SystemColors.Control
		Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label63.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label63.Location = New System.Drawing.Point(248, 20)
		Me.Label63.Name = "Label63"
		Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label63.Size = New System.Drawing.Size(256, 17)
		Me.Label63.TabIndex = 4
		Me.Label63.Text = "existing USRs is sufficient for a total utilization of"
		'
		'Label64
		'
		Me.Label64.BackColor = System.Drawing.SystemColors.Control
		Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label64.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label64.Location = New System.Drawing.Point(136, 20)
		Me.Label64.Name = "Label64"
		Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label64.Size = New System.Drawing.Size(41, 17)
		Me.Label64.TabIndex = 2
		Me.Label64.Text = "VUs to"
		'
		'GroupBox4
		'
		Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox4.Controls.Add(Me.txtUSRandUSRtoVU_USRInput1)
		Me.GroupBox4.Controls.Add(Me.txtUSRandUSRtoVU_USRInput2)
		Me.GroupBox4.Controls.Add(Me.Label65)
		Me.GroupBox4.Controls.Add(Me.lblUSRandUSRtoVU_USROutput)
		Me.GroupBox4.Controls.Add(Me.Label67)
		Me.GroupBox4.Controls.Add(Me.Label68)
		Me.GroupBox4.Controls.Add(Me.lblUSRandUSRtoVU_VUOutput)
		Me.GroupBox4.Controls.Add(Me.Label70)
		Me.GroupBox4.Controls.Add(Me.Label71)
		Me.GroupBox4.Controls.Add(Me.Label72)
		Me.GroupBox4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox4.Location = New System.Drawing.Point(8, 120)
		Me.GroupBox4.Name = "GroupBox4"
		Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox4.Size = New System.Drawing.Size(624, 65)
		Me.GroupBox4.TabIndex = 3
		Me.GroupBox4.TabStop = False
		'
		'txtUSRandUSRtoVU_USRInput1
		'
		Me.txtUSRandUSRtoVU_USRInput1.AcceptsReturn = True
		Me.txtUSRandUSRtoVU_USRInput1.AutoSize = False
		Me.txtUSRandUSRtoVU_USRInput1.BackColor = System.Drawing.SystemColors.Window
		Me.txtUSRandUSRtoVU_USRInput1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUSRandUSRtoVU_USRInput1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtUSRandUSRtoVU_USRInput1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUSRandUSRtoVU_USRInput1.Location = New System.Drawing.Point(56, 14)
		Me.txtUSRandUSRtoVU_USRInput1.MaxLength = 8
		Me.txtUSRandUSRtoVU_USRInput1.Name = "txtUSRandUSRtoVU_USRInput1"
		Me.txtUSRandUSRtoVU_USRInput1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUSRandUSRtoVU_USRInput1.Size = New System.Drawing.Size(73, 20)
		Me.txtUSRandUSRtoVU_USRInput1.TabIndex = 1
		Me.txtUSRandUSRtoVU_USRInput1.Text = "0"
		'
		'txtUSRandUSRtoVU_USRInput2
		'
		Me.txtUSRandUSRtoVU_USRInput2.AcceptsReturn = True
		Me.txtUSRandUSRtoVU_USRInput2.AutoSize = False
		Me.txtUSRandUSRtoVU_USRInput2.BackColor = System.Drawing.SystemColors.Window
		Me.txtUSRandUSRtoVU_USRInput2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUSRandUSRtoVU_USRInput2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtUSRandUSRtoVU_USRInput2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUSRandUSRtoVU_USRInput2.Location = New System.Drawing.Point(248, 14)
		Me.txtUSRandUSRtoVU_USRInput2.MaxLength = 8
		Me.txtUSRandUSRtoVU_USRInput2.Name = "txtUSRandUSRtoVU_USRInput2"
		Me.txtUSRandUSRtoVU_USRInput2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUSRandUSRtoVU_USRInput2.Size = New System.Drawing.Size(64, 20)
		Me.txtUSRandUSRtoVU_USRInput2.TabIndex = 3
		Me.txtUSRandUSRtoVU_USRInput2.Text = "0"
		'
		'Label65
		'
		Me.Label65.BackColor = System.Drawing.SystemColors.Control
		Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label65.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label65.Location = New System.Drawing.Point(432, 39)
		Me.Label65.Name = "Label65"
		Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label65.Size = New System.Drawing.Size(41, 17)
		Me.Label65.TabIndex = 9
		Me.Label65.Text = "USRs."
		'
		'lblUSRandUSRtoVU_USROutput
		'
		Me.lblUSRandUSRtoVU_USROutput.BackColor = System.Drawing.SystemColors.Control
		Me.lblUSRandUSRtoVU_USROutput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblUSRandUSRtoVU_USROutput.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblUSRandUSRtoVU_USROutput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblUSRandUSRtoVU_USROutput.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUSRandUSRtoVU_USROutput.Location = New System.Drawing.Point(336, 37)
		Me.lblUSRandUSRtoVU_USROutput.Name = "lblUSRandUSRtoVU_USROutput"
		Me.lblUSRandUSRtoVU_USROutput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblUSRandUSRtoVU_USROutput.Size = New System.Drawing.Size(89, 20)
		Me.lblUSRandUSRtoVU_USROutput.TabIndex = 8
		Me.lblUSRandUSRtoVU_USROutput.Text = "0"
		'
		'Label67
		'
		Me.Label67.BackColor = System.Drawing.SystemColors.Control
		Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label67.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label67.Location = New System.Drawing.Point(136, 39)
		Me.Label67.Name = "Label67"
		Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label67.Size = New System.Drawing.Size(193, 17)
		Me.Label67.TabIndex = 7
		Me.Label67.Text = "and is sufficient for a total utilization of"
		'
		'Label68
		'
		Me.Label68.AutoSize = True
		Me.Label68.BackColor = System.Drawing.SystemColors.Control
		Me.Label68.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label68.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label68.Location = New System.Drawing.Point(536, 16)
		Me.Label68.Name = "Label68"
		Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label68.Size = New System.Drawing.Size(75, 16)
		Me.Label68.TabIndex = 6
		Me.Label68.Text = "additional VUs"
		'
		'lblUSRandUSRtoVU_VUOutput
		'
		Me.lblUSRandUSRtoVU_VUOutput.BackColor = System.Drawing.SystemColors.Control
		Me.lblUSRandUSRtoVU_VUOutput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblUSRandUSRtoVU_VUOutput.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblUSRandUSRtoVU_VUOutput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblUSRandUSRtoVU_VUOutput.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUSRandUSRtoVU_VUOutput.Location = New System.Drawing.Point(448, 14)
		Me.lblUSRandUSRtoVU_VUOutput.Name = "lblUSRandUSRtoVU_VUOutput"
		Me.lblUSRandUSRtoVU_VUOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblUSRandUSRtoVU_VUOutput.Size = New System.Drawing.Size(80, 20)
		Me.lblUSRandUSRtoVU_VUOutput.TabIndex = 5
		Me.lblUSRandUSRtoVU_VUOutput.Text = "0"
		'
		'Label70
		'
		Me.Label70.BackColor = System.Drawing.SystemColors.Control
		Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label70.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label70.Location = New System.Drawing.Point(320, 16)
		Me.Label70.Name = "Label70"
		Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label70.Size = New System.Drawing.Size(128, 17)
		Me.Label70.TabIndex = 4
		Me.Label70.Text = "USR utilization requires"
		'
		'Label71
		'
		Me.Label71.BackColor = System.Drawing.SystemColors.Control
		Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
	End Sub
#End Region
End Class
