Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class frmQConverter
	Inherits System.Windows.Forms.Form
	
	
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart2()
		Me.txtENGInputToVUandENG.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtENGInputToVUandENG.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtENGInputToVUandENG.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtENGInputToVUandENG.Location = New System.Drawing.Point(56, 14)
		Me.txtENGInputToVUandENG.MaxLength = 8
		Me.txtENGInputToVUandENG.Name = "txtENGInputToVUandENG"
		Me.txtENGInputToVUandENG.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtENGInputToVUandENG.Size = New System.Drawing.Size(73, 20)
		Me.txtENGInputToVUandENG.TabIndex = 1
		Me.txtENGInputToVUandENG.Text = "0"
		Me.Label57.BackColor = System.Drawing.SystemColors.Control
		Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label57.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label57.Location = New System.Drawing.Point(8, 16)
		Me.Label57.Name = "Label57"
		Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label57.Size = New System.Drawing.Size(40, 17)
		Me.Label57.TabIndex = 0
		Me.Label57.Text = "Adding"
		Me.Label56.BackColor = System.Drawing.SystemColors.Control
		Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label56.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label56.Location = New System.Drawing.Point(440, 40)
		Me.Label56.Name = "Label56"
		Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label56.Size = New System.Drawing.Size(41, 17)
		Me.Label56.TabIndex = 9
		Me.Label56.Text = "ENGs."
		Me.lblENGVUToENGs.BackColor = System.Drawing.SystemColors.Control
		Me.lblENGVUToENGs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblENGVUToENGs.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblENGVUToENGs.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblENGVUToENGs.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblENGVUToENGs.Location = New System.Drawing.Point(336, 38)
		Me.lblENGVUToENGs.Name = "lblENGVUToENGs"
		Me.lblENGVUToENGs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblENGVUToENGs.Size = New System.Drawing.Size(96, 20)
		Me.lblENGVUToENGs.TabIndex = 8
		Me.lblENGVUToENGs.Text = "0"
		Me.Label54.BackColor = System.Drawing.SystemColors.Control
		Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label54.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label54.Location = New System.Drawing.Point(136, 40)
		Me.Label54.Name = "Label54"
		Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label54.Size = New System.Drawing.Size(192, 17)
		Me.Label54.TabIndex = 7
		Me.Label54.Text = "and is sufficient for a total utilization of"
		Me.Label53.AutoSize = True
		Me.Label53.BackColor = System.Drawing.SystemColors.Control
		Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label53.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label53.Location = New System.Drawing.Point(536, 16)
		Me.Label53.Name = "Label53"
		Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label53.Size = New System.Drawing.Size(75, 16)
		Me.Label53.TabIndex = 6
		Me.Label53.Text = "additional VUs"
		Me.lblENGVUToAdditionalVUs.BackColor = System.Drawing.SystemColors.Control
		Me.lblENGVUToAdditionalVUs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblENGVUToAdditionalVUs.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblENGVUToAdditionalVUs.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblENGVUToAdditionalVUs.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblENGVUToAdditionalVUs.Location = New System.Drawing.Point(448, 14)
		Me.lblENGVUToAdditionalVUs.Name = "lblENGVUToAdditionalVUs"
		Me.lblENGVUToAdditionalVUs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblENGVUToAdditionalVUs.Size = New System.Drawing.Size(80, 20)
		Me.lblENGVUToAdditionalVUs.TabIndex = 5
		Me.lblENGVUToAdditionalVUs.Text = "0"
		Me.Label51.BackColor = System.Drawing.SystemColors.Control
		Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label51.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label51.Location = New System.Drawing.Point(320, 16)
		Me.Label51.Name = "Label51"
		Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label51.Size = New System.Drawing.Size(120, 17)
		Me.Label51.TabIndex = 4
		Me.Label51.Text = "VU entitlement requires"
		Me.Label50.BackColor = System.Drawing.SystemColors.Control
		Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label50.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label50.Location = New System.Drawing.Point(136, 16)
		Me.Label50.Name = "Label50"
		Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label50.Size = New System.Drawing.Size(104, 17)
		Me.Label50.TabIndex = 2
		Me.Label50.Text = "ENGs to an existing"
		Me.Label59.BackColor = System.Drawing.SystemColors.Control
		Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label59.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label59.Location = New System.Drawing.Point(112, 248)
		Me.Label59.Name = "Label59"
		Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label59.Size = New System.Drawing.Size(33, 17)
		Me.Label59.TabIndex = 5
		Me.Label59.Text = "ENGs"
		Me.Label58.BackColor = System.Drawing.SystemColors.Control
		Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label58.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label58.Location = New System.Drawing.Point(168, 248)
		Me.Label58.Name = "Label58"
		Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label58.Size = New System.Drawing.Size(97, 17)
		Me.Label58.TabIndex = 6
		Me.Label58.Text = "Value Units/ENG"
		Me.FraMSG.BackColor = System.Drawing.SystemColors.Control
		Me.FraMSG.Controls.Add(Me.Frame11)
		Me.FraMSG.Controls.Add(Me.Frame10)
		Me.FraMSG.Controls.Add(Me.Frame9)
		Me.FraMSG.Controls.Add(Me.Frame8)
		Me.FraMSG.Controls.Add(Me.Frame7)
		Me.FraMSG.Controls.Add(Me.Label42)
		Me.FraMSG.Controls.Add(Me.Label41)
		Me.FraMSG.Cursor = System.Windows.Forms.Cursors.Default
		Me.FraMSG.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FraMSG.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FraMSG.Location = New System.Drawing.Point(648, 24)
		Me.FraMSG.Name = "FraMSG"
		Me.FraMSG.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FraMSG.Size = New System.Drawing.Size(640, 248)
		Me.FraMSG.TabIndex = 3
		Me.FraMSG.Visible = False
		Me.Frame11.BackColor = System.Drawing.SystemColors.Control
		Me.Frame11.Controls.Add(Me.txtMSGtoVU_MSG)
		Me.Frame11.Controls.Add(Me.Label40)
		Me.Frame11.Controls.Add(Me._Label1_13)
		Me.Frame11.Controls.Add(Me.lblMSGtoVU_VU)
		Me.Frame11.Controls.Add(Me._Label1_12)
		Me.Frame11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame11.Location = New System.Drawing.Point(8, 0)
		Me.Frame11.Name = "Frame11"
		Me.Frame11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame11.Size = New System.Drawing.Size(624, 45)
		Me.Frame11.TabIndex = 0
		Me.Frame11.TabStop = False
		Me.txtMSGtoVU_MSG.AcceptsReturn = True
		Me.txtMSGtoVU_MSG.AutoSize = False
		Me.txtMSGtoVU_MSG.BackColor = System.Drawing.SystemColors.Window
		Me.txtMSGtoVU_MSG.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMSGtoVU_MSG.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMSGtoVU_MSG.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMSGtoVU_MSG.Location = New System.Drawing.Point(88, 18)
		Me.txtMSGtoVU_MSG.MaxLength = 8
		Me.txtMSGtoVU_MSG.Name = "txtMSGtoVU_MSG"
		Me.txtMSGtoVU_MSG.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMSGtoVU_MSG.Size = New System.Drawing.Size(73, 20)
		Me.txtMSGtoVU_MSG.TabIndex = 1
		Me.txtMSGtoVU_MSG.Text = "0"
		Me.Label40.BackColor = System.Drawing.SystemColors.Control
		Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label40.Location = New System.Drawing.Point(8, 20)
		Me.Label40.Name = "Label40"
		Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label40.Size = New System.Drawing.Size(72, 17)
		Me.Label40.TabIndex = 0
		Me.Label40.Text = "A utilization of"
		Me._Label1_13.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_13.Location = New System.Drawing.Point(168, 20)
		Me._Label1_13.Name = "_Label1_13"
		Me._Label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_13.Size = New System.Drawing.Size(168, 17)
		Me._Label1_13.TabIndex = 2
		Me._Label1_13.Text = "MSGs requires an entitlement of "
		Me.lblMSGtoVU_VU.BackColor = System.Drawing.SystemColors.Control
		Me.lblMSGtoVU_VU.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblMSGtoVU_VU.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMSGtoVU_VU.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMSGtoVU_VU.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMSGtoVU_VU.Location = New System.Drawing.Point(336, 18)
		Me.lblMSGtoVU_VU.Name = "lblMSGtoVU_VU"
		Me.lblMSGtoVU_VU.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMSGtoVU_VU.Size = New System.Drawing.Size(80, 20)
		Me.lblMSGtoVU_VU.TabIndex = 3
		Me.lblMSGtoVU_VU.Text = "0"
		Me._Label1_12.AutoSize = True
		Me._Label1_12.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_12.Location = New System.Drawing.Point(424, 20)
		Me._Label1_12.Name = "_Label1_12"
		Me._Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_12.Size = New System.Drawing.Size(28, 16)
		Me._Label1_12.TabIndex = 4
		Me._Label1_12.Text = "VUs."
		Me.Frame10.BackColor = System.Drawing.SystemColors.Control
		Me.Frame10.Controls.Add(Me.txtVUtoMSG_VU)
		Me.Frame10.Controls.Add(Me.Label38)
		Me.Frame10.Controls.Add(Me._Label1_11)
		Me.Frame10.Controls.Add(Me.lblVUtoMSG_MSG)
		Me.Frame10.Controls.Add(Me._Label1_10)
		Me.Frame10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame10.Location = New System.Drawing.Point(8, 40)
		Me.Frame10.Name = "Frame10"
		Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame10.Size = New System.Drawing.Size(624, 45)
		Me.Frame10.TabIndex = 1
		Me.Frame10.TabStop = False
		Me.txtVUtoMSG_VU.AcceptsReturn = True
		Me.txtVUtoMSG_VU.AutoSize = False
		Me.txtVUtoMSG_VU.BackColor = System.Drawing.SystemColors.Window
		Me.txtVUtoMSG_VU.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtVUtoMSG_VU.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtVUtoMSG_VU.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVUtoMSG_VU.Location = New System.Drawing.Point(104, 18)
		Me.txtVUtoMSG_VU.MaxLength = 6
		Me.txtVUtoMSG_VU.Name = "txtVUtoMSG_VU"
		Me.txtVUtoMSG_VU.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtVUtoMSG_VU.Size = New System.Drawing.Size(73, 20)
		Me.txtVUtoMSG_VU.TabIndex = 1
		Me.txtVUtoMSG_VU.Text = "0"
		Me.Label38.BackColor = System.Drawing.SystemColors.Control
		Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label38.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label38.Location = New System.Drawing.Point(8, 20)
		Me.Label38.Name = "Label38"
		Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label38.Size = New System.Drawing.Size(89, 17)
		Me.Label38.TabIndex = 0
		Me.Label38.Text = "An entitlement of "
		Me._Label1_11.AutoSize = True
		Me._Label1_11.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_11.Location = New System.Drawing.Point(184, 20)
		Me._Label1_11.Name = "_Label1_11"
		Me._Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_11.Size = New System.Drawing.Size(171, 16)
		Me._Label1_11.TabIndex = 2
		Me._Label1_11.Text = "VUs is sufficient for a utilization of "
		Me.lblVUtoMSG_MSG.BackColor = System.Drawing.SystemColors.Control
		Me.lblVUtoMSG_MSG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblVUtoMSG_MSG.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblVUtoMSG_MSG.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblVUtoMSG_MSG.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblVUtoMSG_MSG.Location = New System.Drawing.Point(360, 18)
		Me.lblVUtoMSG_MSG.Name = "lblVUtoMSG_MSG"
		Me.lblVUtoMSG_MSG.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblVUtoMSG_MSG.Size = New System.Drawing.Size(88, 20)
		Me.lblVUtoMSG_MSG.TabIndex = 3
		Me.lblVUtoMSG_MSG.Text = "0"
		Me._Label1_10.AutoSize = True
		Me._Label1_10.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_10.Location = New System.Drawing.Point(456, 20)
		Me._Label1_10.Name = "_Label1_10"
		Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_10.Size = New System.Drawing.Size(38, 16)
		Me._Label1_10.TabIndex = 4
		Me._Label1_10.Text = "MSGs."
		Me.Frame9.BackColor = System.Drawing.SystemColors.Control
		Me.Frame9.Controls.Add(Me.txtVUandMSGtoMSG_VUinput)
		Me.Frame9.Controls.Add(Me.txtVUandMSGtoMSG_MSGinput)
		Me.Frame9.Controls.Add(Me._Label1_9)
		Me.Frame9.Controls.Add(Me.Label36)
		Me.Frame9.Controls.Add(Me.lblVUandMSGtoMSG_MSGOutput)
		Me.Frame9.Controls.Add(Me._Label1_8)
		Me.Frame9.Controls.Add(Me.Label34)
		Me.Frame9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame9.Location = New System.Drawing.Point(8, 80)
		Me.Frame9.Name = "Frame9"
		Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame9.Size = New System.Drawing.Size(624, 45)
		Me.Frame9.TabIndex = 2
		Me.Frame9.TabStop = False
		Me.txtVUandMSGtoMSG_VUinput.AcceptsReturn = True
		Me.txtVUandMSGtoMSG_VUinput.AutoSize = False
		Me.txtVUandMSGtoMSG_VUinput.BackColor = System.Drawing.SystemColors.Window
		Me.txtVUandMSGtoMSG_VUinput.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtVUandMSGtoMSG_VUinput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtVUandMSGtoMSG_VUinput.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVUandMSGtoMSG_VUinput.Location = New System.Drawing.Point(56, 18)
		Me.txtVUandMSGtoMSG_VUinput.MaxLength = 6
		Me.txtVUandMSGtoMSG_VUinput.Name = "txtVUandMSGtoMSG_VUinput"
		Me.txtVUandMSGtoMSG_VUinput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtVUandMSGtoMSG_VUinput.Size = New System.Drawing.Size(73, 20)
		Me.txtVUandMSGtoMSG_VUinput.TabIndex = 1
		Me.txtVUandMSGtoMSG_VUinput.Text = "0"
		Me.txtVUandMSGtoMSG_MSGinput.AcceptsReturn = True
		Me.txtVUandMSGtoMSG_MSGinput.AutoSize = False
		Me.txtVUandMSGtoMSG_MSGinput.BackColor = System.Drawing.SystemColors.Window
		Me.txtVUandMSGtoMSG_MSGinput.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtVUandMSGtoMSG_MSGinput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtVUandMSGtoMSG_MSGinput.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVUandMSGtoMSG_MSGinput.Location = New System.Drawing.Point(176, 18)
		Me.txtVUandMSGtoMSG_MSGinput.MaxLength = 8
		Me.txtVUandMSGtoMSG_MSGinput.Name = "txtVUandMSGtoMSG_MSGinput"
		Me.txtVUandMSGtoMSG_MSGinput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtVUandMSGtoMSG_MSGinput.Size = New System.Drawing.Size(64, 20)
		Me.txtVUandMSGtoMSG_MSGinput.TabIndex = 3
		Me.txtVUandMSGtoMSG_MSGinput.Text = "0"
		Me._Label1_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_9.Location = New System.Drawing.Point(136, 20)
		Me._Label1_9.Name = "_Label1_9"
		Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_9.Size = New System.Drawing.Size(41, 17)
		Me._Label1_9.TabIndex = 2
		Me._Label1_9.Text = "VUs to"
		Me.Label36.BackColor = System.Drawing.SystemColors.Control
		Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label36.Location = New System.Drawing.Point(248, 20)
		Me.Label36.Name = "Label36"
		Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label36.Size = New System.Drawing.Size(248, 17)
		Me.Label36.TabIndex = 4
		Me.Label36.Text = "existing MSGs is sufficient for a total utilization of"
		Me.lblVUandMSGtoMSG_MSGOutput.BackColor = System.Drawing.SystemColors.Control
		Me.lblVUandMSGtoMSG_MSGOutput.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblVUandMSGtoMSG_MSGOutput.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblVUandMSGtoMSG_MSGOutput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblVUandMSGtoMSG_MSGOutput.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblVUandMSGtoMSG_MSGOutput.Location = New System.Drawing.Point(496, 18)
		Me.lblVUandMSGtoMSG_MSGOutput.Name = "lblVUandMSGtoMSG_MSGOutput"
		Me.lblVUandMSGtoMSG_MSGOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblVUandMSGtoMSG_MSGOutput.Size = New System.Drawing.Size(88, 20)
		Me.lblVUandMSGtoMSG_MSGOutput.TabIndex = 5
		Me.lblVUandMSGtoMSG_MSGOutput.Text = "0"
		Me._Label1_8.AutoSize = True
		Me._Label1_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_8.Location = New System.Drawing.Point(584, 20)
		Me._Label1_8.Name = "_Label1_8"
		Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_8.Size = New System.Drawing.Size(38, 16)
		Me._Label1_8.TabIndex = 6
		Me._Label1_8.Text = "MSGs."
		Me.Label34.BackColor = System.Drawing.SystemColors.Control
		Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label34.Location = New System.Drawing.Point(8, 20)
		Me.Label34.Name = "Label34"
		Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label34.Size = New System.Drawing.Size(41, 17)
		Me.Label34.TabIndex = 0
		Me.Label34.Text = "Adding"
		Me.Frame8.BackColor = System.Drawing.SystemColors.Control
		Me.Frame8.Controls.Add(Me.txtMSGandMSGtoVU_MSGInput2)
		Me.Frame8.Controls.Add(Me.txtMSGandMSGtoVU_MSGInput1)
		Me.Frame8.Controls.Add(Me.Label33)
		Me.Frame8.Controls.Add(Me.Label32)
		Me.Frame8.Controls.Add(Me.Label31)
		Me.Frame8.Controls.Add(Me.lblMSGandMSGtoVU_VUOutput)
		Me.Frame8.Controls.Add(Me._Label1_7)
		Me.Frame8.Controls.Add(Me.Label29)
		Me.Frame8.Controls.Add(Me.lblMSGandMSGtoVU_MSGOutput)
		Me.Frame8.Controls.Add(Me.Label26)
		Me.Frame8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame8.Location = New System.Drawing.Point(8, 120)
		Me.Frame8.Name = "Frame8"
		Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame8.Size = New System.Drawing.Size(624, 65)
		Me.Frame8.TabIndex = 3
		Me.Frame8.TabStop = False
		Me.txtMSGandMSGtoVU_MSGInput2.AcceptsReturn = True
		Me.txtMSGandMSGtoVU_MSGInput2.AutoSize = False
		Me.txtMSGandMSGtoVU_MSGInput2.BackColor = System.Drawing.SystemColors.Window
		Me.txtMSGandMSGtoVU_MSGInput2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMSGandMSGtoVU_MSGInput2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMSGandMSGtoVU_MSGInput2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMSGandMSGtoVU_MSGInput2.Location = New System.Drawing.Point(248, 14)
		Me.txtMSGandMSGtoVU_MSGInput2.MaxLength = 8
		Me.txtMSGandMSGtoVU_MSGInput2.Name = "txtMSGandMSGtoVU_MSGInput2"
		Me.txtMSGandMSGtoVU_MSGInput2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMSGandMSGtoVU_MSGInput2.Size = New System.Drawing.Size(64, 20)
		Me.txtMSGandMSGtoVU_MSGInput2.TabIndex = 3
		Me.txtMSGandMSGtoVU_MSGInput2.Text = "0"
		Me.txtMSGandMSGtoVU_MSGInput1.AcceptsReturn = True
		Me.txtMSGandMSGtoVU_MSGInput1.AutoSize = False
		Me.txtMSGandMSGtoVU_MSGInput1.BackColor = System.Drawing.SystemColors.Window
		Me.txtMSGandMSGtoVU_MSGInput1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMSGandMSGtoVU_MSGInput1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMSGandMSGtoVU_MSGInput1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMSGandMSGtoVU_MSGInput1.Location = New System.Drawing.Point(56, 14)
		Me.txtMSGandMSGtoVU_MSGInput1.MaxLength = 8
		Me.txtMSGandMSGtoVU_MSGInput1.Name = "txtMSGandMSGtoVU_MSGInput1"
		Me.txtMSGandMSGtoVU_MSGInput1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMSGandMSGtoVU_MSGInput1.Size = New System.Drawing.Size(73, 20)
		Me.txtMSGandMSGtoVU_MSGInput1.TabIndex = 1
		Me.txtMSGandMSGtoVU_MSGInput1.Text = "0"
		Me.Label33.BackColor = System.Drawing.SystemColors.Control
		Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label33.Location = New System.Drawing.Point(8, 16)
		Me.Label33.Name = "Label33"
		Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label33.Size = New System.Drawing.Size(40, 17)
		Me.Label33.TabIndex = 0
		Me.Label33.Text = "Adding"
		Me.Label32.BackColor = System.Drawing.SystemColors.Control
		Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label32.Location = New System.Drawing.Point(136, 16)
		Me.Label32.Name = "Label32"
		Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label32.Size = New System.Drawing.Size(104, 17)
		Me.Label32.TabIndex = 2
		Me.Label32.Text = "MSGs to an existing "
		Me.Label31.BackColor = System.Drawing.SystemColors.Control
		Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label31.Location = New System.Drawing.Point(320, 16)
		Me.Label31.Name = "Label31"
		Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label31.Size = New System.Drawing.Size(128, 17)
		Me.Label31.TabIndex = 4
		Me.Label31.Text = "MSG utilization requires"
		Me.lblMSGandMSGtoVU_VUOutput.BackColor = System.Drawing.SystemColors.Control
		Me.lblMSGandMSGtoVU_VUOutput.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblMSGandMSGtoVU_VUOutput.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMSGandMSGtoVU_VUOutput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMSGandMSGtoVU_VUOutput.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMSGandMSGtoVU_VUOutput.Location = New System.Drawing.Point(448, 14)
		Me.lblMSGandMSGtoVU_VUOutput.Name = "lblMSGandMSGtoVU_VUOutput"
		Me.lblMSGandMSGtoVU_VUOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMSGandMSGtoVU_VUOutput.Size = New System.Drawing.Size(80, 20)
		Me.lblMSGandMSGtoVU_VUOutput.TabIndex = 5
		Me.lblMSGandMSGtoVU_VUOutput.Text = "0"
		Me._Label1_7.AutoSize = True
		Me._Label1_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_7.Location = New System.Drawing.Point(536, 16)
		Me._Label1_7.Name = "_Label1_7"
		Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_7.Size = New System.Drawing.Size(75, 16)
		Me._Label1_7.TabIndex = 6
		Me._Label1_7.Text = "additional VUs"
		Me.Label29.BackColor = System.Drawing.SystemColors.Control
		Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label29.Location = New System.Drawing.Point(136, 39)
		Me.Label29.Name = "Label29"
		Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label29.Size = New System.Drawing.Size(193, 17)
		Me.Label29.TabIndex = 7
		Me.Label29.Text = "and is sufficient for a total utilization of"
		Me.lblMSGandMSGtoVU_MSGOutput.BackColor = System.Drawing.SystemColors.Control
		Me.lblMSGandMSGtoVU_MSGOutput.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblMSGandMSGtoVU_MSGOutput.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMSGandMSGtoVU_MSGOutput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMSGandMSGtoVU_MSGOutput.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMSGandMSGtoVU_MSGOutput.Location = New System.Drawing.Point(336, 37)
		Me.lblMSGandMSGtoVU_MSGOutput.Name = "lblMSGandMSGtoVU_MSGOutput"
		Me.lblMSGandMSGtoVU_MSGOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMSGandMSGtoVU_MSGOutput.Size = New System.Drawing.Size(89, 20)
		Me.lblMSGandMSGtoVU_MSGOutput.TabIndex = 8
		Me.lblMSGandMSGtoVU_MSGOutput.Text = "0"
		Me.Label26.BackColor = System.Drawing.SystemColors.Control
		Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label26.Location = New System.Drawing.Point(432, 39)
		Me.Label26.Name = "Label26"
		Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label26.Size = New System.Drawing.Size(41, 17)
		Me.Label26.TabIndex = 9
		Me.Label26.Text = "MSGs."
		Me.Frame7.BackColor = System.Drawing.SystemColors.Control
		Me.Frame7.Controls.Add(Me.txtMSGInputToVUandMSG)
		Me.Frame7.Controls.Add(Me.txtVUInputToVUandMSG)
		Me.Frame7.Controls.Add(Me.Label25)
		Me.Frame7.Controls.Add(Me.Label24)
		Me.Frame7.Controls.Add(Me.lblMSGVUToAdditionalVUs)
		Me.Frame7.Controls.Add(Me.Label20)
		Me.Frame7.Controls.Add(Me.Label19)
		Me.Frame7.Controls.Add(Me.lblMSGVUToMSGs)
		Me.Frame7.Controls.Add(Me.Label17)
		Me.Frame7.Controls.Add(Me.Label13)
		Me.Frame7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame7.Location = New System.Drawing.Point(8, 179)
		Me.Frame7.Name = "Frame7"
		Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame7.Size = New System.Drawing.Size(624, 65)
		Me.Frame7.TabIndex = 4
		Me.Frame7.TabStop = False
		Me.txtMSGInputToVUandMSG.AcceptsReturn = True
		Me.txtMSGInputToVUandMSG.AutoSize = False
		Me.txtMSGInputToVUandMSG.BackColor = System.Drawing.SystemColors.Window
		Me.txtMSGInputToVUandMSG.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMSGInputToVUandMSG.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMSGInputToVUandMSG.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMSGInputToVUandMSG.Location = New System.Drawing.Point(56, 14)
		Me.txtMSGInputToVUandMSG.MaxLength = 8
		Me.txtMSGInputToVUandMSG.Name = "txtMSGInputToVUandMSG"
		Me.txtMSGInputToVUandMSG.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMSGInputToVUandMSG.Size = New System.Drawing.Size(73, 20)
		Me.txtMSGInputToVUandMSG.TabIndex = 1
		Me.txtMSGInputToVUandMSG.Text = "0"
		Me.txtVUInputToVUandMSG.AcceptsReturn = True
		Me.txtVUInputToVUandMSG.AutoSize = False
		Me.txtVUInputToVUandMSG.BackColor = System.Drawing.SystemColors.Window
		Me.txtVUInputToVUandMSG.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtVUInputToVUandMSG.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtVUInputToVUandMSG.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVUInputToVUandMSG.Location = New System.Drawing.Point(248, 14)
		Me.txtVUInputToVUandMSG.MaxLength = 6
		Me.txtVUInputToVUandMSG.Name = "txtVUInputToVUandMSG"
		Me.txtVUInputToVUandMSG.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtVUInputToVUandMSG.Size = New System.Drawing.Size(64, 20)
		Me.txtVUInputToVUandMSG.TabIndex = 3
		Me.txtVUInputToVUandMSG.Text = "0"
		Me.Label25.BackColor = System.Drawing.SystemColors.Control
		Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
	End Sub
End Class
