Option Strict Off
Option Explicit On

Partial Friend Class frmQConverter
	Inherits System.Windows.Forms.Form
	
	
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmQConverter))
		
		Me.Label71.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label71.Location = New System.Drawing.Point(136, 16)
		Me.Label71.Name = "Label71"
		Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label71.Size = New System.Drawing.Size(104, 17)
		Me.Label71.TabIndex = 2
		Me.Label71.Text = "USRs to an existing "
		Me.Label72.BackColor = System.Drawing.SystemColors.Control
		Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label72.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label72.Location = New System.Drawing.Point(8, 16)
		Me.Label72.Name = "Label72"
		Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label72.Size = New System.Drawing.Size(40, 17)
		Me.Label72.TabIndex = 0
		Me.Label72.Text = "Adding"
		Me.GroupBox5.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox5.Controls.Add(Me.txtVUInputToVUandUSR)
		Me.GroupBox5.Controls.Add(Me.txtUSRInputToVUandUSR)
		Me.GroupBox5.Controls.Add(Me.Label73)
		Me.GroupBox5.Controls.Add(Me.Label74)
		Me.GroupBox5.Controls.Add(Me.lblUSRVUToUSRs)
		Me.GroupBox5.Controls.Add(Me.Label76)
		Me.GroupBox5.Controls.Add(Me.Label77)
		Me.GroupBox5.Controls.Add(Me.lblUSRVUToAdditionalVUs)
		Me.GroupBox5.Controls.Add(Me.Label79)
		Me.GroupBox5.Controls.Add(Me.Label80)
		Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox5.Location = New System.Drawing.Point(8, 179)
		Me.GroupBox5.Name = "GroupBox5"
		Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox5.Size = New System.Drawing.Size(624, 65)
		Me.GroupBox5.TabIndex = 4
		Me.GroupBox5.TabStop = False
		Me.txtVUInputToVUandUSR.AcceptsReturn = True
		Me.txtVUInputToVUandUSR.AutoSize = False
		Me.txtVUInputToVUandUSR.BackColor = System.Drawing.SystemColors.Window
		Me.txtVUInputToVUandUSR.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtVUInputToVUandUSR.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtVUInputToVUandUSR.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVUInputToVUandUSR.Location = New System.Drawing.Point(248, 14)
		Me.txtVUInputToVUandUSR.MaxLength = 6
		Me.txtVUInputToVUandUSR.Name = "txtVUInputToVUandUSR"
		Me.txtVUInputToVUandUSR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtVUInputToVUandUSR.Size = New System.Drawing.Size(64, 20)
		Me.txtVUInputToVUandUSR.TabIndex = 3
		Me.txtVUInputToVUandUSR.Text = "0"
		Me.txtUSRInputToVUandUSR.AcceptsReturn = True
		Me.txtUSRInputToVUandUSR.AutoSize = False
		Me.txtUSRInputToVUandUSR.BackColor = System.Drawing.SystemColors.Window
		Me.txtUSRInputToVUandUSR.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUSRInputToVUandUSR.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtUSRInputToVUandUSR.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUSRInputToVUandUSR.Location = New System.Drawing.Point(56, 14)
		Me.txtUSRInputToVUandUSR.MaxLength = 8
		Me.txtUSRInputToVUandUSR.Name = "txtUSRInputToVUandUSR"
		Me.txtUSRInputToVUandUSR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUSRInputToVUandUSR.Size = New System.Drawing.Size(73, 20)
		Me.txtUSRInputToVUandUSR.TabIndex = 1
		Me.txtUSRInputToVUandUSR.Text = "0"
		Me.Label73.BackColor = System.Drawing.SystemColors.Control
		Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label73.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label73.Location = New System.Drawing.Point(8, 16)
		Me.Label73.Name = "Label73"
		Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label73.Size = New System.Drawing.Size(40, 17)
		Me.Label73.TabIndex = 0
		Me.Label73.Text = "Adding"
		Me.Label74.BackColor = System.Drawing.SystemColors.Control
		Me.Label74.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label74.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label74.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label74.Location = New System.Drawing.Point(440, 40)
		Me.Label74.Name = "Label74"
		Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label74.Size = New System.Drawing.Size(41, 17)
		Me.Label74.TabIndex = 9
		Me.Label74.Text = "USRs."
		Me.lblUSRVUToUSRs.BackColor = System.Drawing.SystemColors.Control
		Me.lblUSRVUToUSRs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblUSRVUToUSRs.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblUSRVUToUSRs.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblUSRVUToUSRs.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUSRVUToUSRs.Location = New System.Drawing.Point(336, 38)
		Me.lblUSRVUToUSRs.Name = "lblUSRVUToUSRs"
		Me.lblUSRVUToUSRs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblUSRVUToUSRs.Size = New System.Drawing.Size(96, 20)
		Me.lblUSRVUToUSRs.TabIndex = 8
		Me.lblUSRVUToUSRs.Text = "0"
		Me.Label76.BackColor = System.Drawing.SystemColors.Control
		Me.Label76.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label76.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label76.Location = New System.Drawing.Point(136, 40)
		Me.Label76.Name = "Label76"
		Me.Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label76.Size = New System.Drawing.Size(192, 17)
		Me.Label76.TabIndex = 7
		Me.Label76.Text = "and is sufficient for a total utilization of"
		Me.Label77.AutoSize = True
		Me.Label77.BackColor = System.Drawing.SystemColors.Control
		Me.Label77.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label77.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label77.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label77.Location = New System.Drawing.Point(536, 16)
		Me.Label77.Name = "Label77"
		Me.Label77.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label77.Size = New System.Drawing.Size(75, 16)
		Me.Label77.TabIndex = 6
		Me.Label77.Text = "additional VUs"
		Me.lblUSRVUToAdditionalVUs.BackColor = System.Drawing.SystemColors.Control
		Me.lblUSRVUToAdditionalVUs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblUSRVUToAdditionalVUs.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblUSRVUToAdditionalVUs.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblUSRVUToAdditionalVUs.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUSRVUToAdditionalVUs.Location = New System.Drawing.Point(448, 14)
		Me.lblUSRVUToAdditionalVUs.Name = "lblUSRVUToAdditionalVUs"
		Me.lblUSRVUToAdditionalVUs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblUSRVUToAdditionalVUs.Size = New System.Drawing.Size(80, 20)
		Me.lblUSRVUToAdditionalVUs.TabIndex = 5
		Me.lblUSRVUToAdditionalVUs.Text = "0"
		Me.Label79.BackColor = System.Drawing.SystemColors.Control
		Me.Label79.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label79.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label79.Location = New System.Drawing.Point(320, 16)
		Me.Label79.Name = "Label79"
		Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label79.Size = New System.Drawing.Size(120, 17)
		Me.Label79.TabIndex = 4
		Me.Label79.Text = "VU entitlement requires"
		Me.Label80.BackColor = System.Drawing.SystemColors.Control
		Me.Label80.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label80.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label80.Location = New System.Drawing.Point(136, 16)
		Me.Label80.Name = "Label80"
		Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label80.Size = New System.Drawing.Size(104, 17)
		Me.Label80.TabIndex = 2
		Me.Label80.Text = "USRs to an existing"
		Me.Label81.BackColor = System.Drawing.SystemColors.Control
		Me.Label81.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label81.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label81.Location = New System.Drawing.Point(112, 248)
		Me.Label81.Name = "Label81"
		Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label81.Size = New System.Drawing.Size(33, 17)
		Me.Label81.TabIndex = 5
		Me.Label81.Text = "ENGs"
		Me.Label82.BackColor = System.Drawing.SystemColors.Control
		Me.Label82.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label82.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label82.Location = New System.Drawing.Point(168, 248)
		Me.Label82.Name = "Label82"
		Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label82.Size = New System.Drawing.Size(97, 17)
		Me.Label82.TabIndex = 6
		Me.Label82.Text = "Value Units/ENG"
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(1286, 835)
		Me.Controls.Add(fraUser)
		Me.Controls.Add(lblMSU)
		Me.Controls.Add(lblValueUnit)
		Me.Controls.Add(lstslope)
		Me.Controls.Add(fraENG)
		Me.Controls.Add(FraMSG)
		Me.Controls.Add(fraMSU)
		Me.Controls.Add(cmdClose)
		Me.Controls.Add(cboConversionType)
		Me.Controls.Add(lblDirections)
		Me.Controls.Add(lblConversionType)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(11, 30)
		Me.MaximizeBox = False
		Me.Menu = MainMenu1
		Me.Name = "frmQConverter"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Value Unit Converter"
		Me.fraENG.ResumeLayout(False)
		Me.Frame12.ResumeLayout(False)
		Me.Frame13.ResumeLayout(False)
		Me.Frame14.ResumeLayout(False)
		Me.Frame15.ResumeLayout(False)
		Me.Frame16.ResumeLayout(False)
		Me.FraMSG.ResumeLayout(False)
		Me.Frame11.ResumeLayout(False)
		Me.Frame10.ResumeLayout(False)
		Me.Frame9.ResumeLayout(False)
		Me.Frame8.ResumeLayout(False)
		Me.Frame7.ResumeLayout(False)
		Me.fraMSU.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		Me.Frame2.ResumeLayout(False)
		Me.Frame3.ResumeLayout(False)
		Me.Frame4.ResumeLayout(False)
		Me.Frame5.ResumeLayout(False)
		Me.fraUser.ResumeLayout(False)
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox3.ResumeLayout(False)
		Me.GroupBox4.ResumeLayout(False)
		Me.GroupBox5.ResumeLayout(False)
		Me.ResumeLayout(False)
		
	End Sub
End Class
