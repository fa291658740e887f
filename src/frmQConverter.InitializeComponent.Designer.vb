Partial Friend Class frmQConverter
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.fraENG = New System.Windows.Forms.Panel
		Me.Frame12 = New System.Windows.Forms.GroupBox
		Me.txtENGtoVU_ENG = New System.Windows.Forms.TextBox
		Me._Label1_15 = New System.Windows.Forms.Label
		Me.lblENGtoVU_VU = New System.Windows.Forms.Label
		Me._Label1_14 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.Frame13 = New System.Windows.Forms.GroupBox
		Me.txtVUtoENG_VU = New System.Windows.Forms.TextBox
		Me._Label1_17 = New System.Windows.Forms.Label
		Me.lblVUtoENG_ENG = New System.Windows.Forms.Label
		Me._Label1_16 = New System.Windows.Forms.Label
		Me.Label27 = New System.Windows.Forms.Label
		Me.Frame14 = New System.Windows.Forms.GroupBox
		Me.txtVUandENGtoENG_ENGinput = New System.Windows.Forms.TextBox
		Me.txtVUandENGtoENG_VUinput = New System.Windows.Forms.TextBox
		Me.Label39 = New System.Windows.Forms.Label
		Me._Label1_19 = New System.Windows.Forms.Label
		Me.lblVUandENGtoENG_ENGOutput = New System.Windows.Forms.Label
		Me.Label35 = New System.Windows.Forms.Label
		Me._Label1_18 = New System.Windows.Forms.Label
		Me.Frame15 = New System.Windows.Forms.GroupBox
		Me.txtENGandENGtoVU_ENGInput1 = New System.Windows.Forms.TextBox
		Me.txtENGandENGtoVU_ENGInput2 = New System.Windows.Forms.TextBox
		Me.Label49 = New System.Windows.Forms.Label
		Me.lblENGandENGtoVU_ENGOutput = New System.Windows.Forms.Label
		Me.Label47 = New System.Windows.Forms.Label
		Me._Label1_20 = New System.Windows.Forms.Label
		Me.lblENGandENGtoVU_VUOutput = New System.Windows.Forms.Label
		Me.Label45 = New System.Windows.Forms.Label
		Me.Label44 = New System.Windows.Forms.Label
		Me.Label43 = New System.Windows.Forms.Label
		Me.Frame16 = New System.Windows.Forms.GroupBox
		Me.txtVUInputToVUandENG = New System.Windows.Forms.TextBox
		Me.txtENGInputToVUandENG = New System.Windows.Forms.TextBox
		Me.Label57 = New System.Windows.Forms.Label
		Me.Label56 = New System.Windows.Forms.Label
		Me.lblENGVUToENGs = New System.Windows.Forms.Label
		Me.Label54 = New System.Windows.Forms.Label
		Me.Label53 = New System.Windows.Forms.Label
		Me.lblENGVUToAdditionalVUs = New System.Windows.Forms.Label
		Me.Label51 = New System.Windows.Forms.Label
		Me.Label50 = New System.Windows.Forms.Label
		Me.Label59 = New System.Windows.Forms.Label
		Me.Label58 = New System.Windows.Forms.Label
		Me.FraMSG = New System.Windows.Forms.Panel
		Me.Frame11 = New System.Windows.Forms.GroupBox
		Me.txtMSGtoVU_MSG = New System.Windows.Forms.TextBox
		Me.Label40 = New System.Windows.Forms.Label
		Me._Label1_13 = New System.Windows.Forms.Label
		Me.lblMSGtoVU_VU = New System.Windows.Forms.Label
		Me._Label1_12 = New System.Windows.Forms.Label
		Me.Frame10 = New System.Windows.Forms.GroupBox
		Me.txtVUtoMSG_VU = New System.Windows.Forms.TextBox
		Me.Label38 = New System.Windows.Forms.Label
		Me._Label1_11 = New System.Windows.Forms.Label
		Me.lblVUtoMSG_MSG = New System.Windows.Forms.Label
		Me._Label1_10 = New System.Windows.Forms.Label
		Me.Frame9 = New System.Windows.Forms.GroupBox
		Me.txtVUandMSGtoMSG_VUinput = New System.Windows.Forms.TextBox
		Me.txtVUandMSGtoMSG_MSGinput = New System.Windows.Forms.TextBox
		Me._Label1_9 = New System.Windows.Forms.Label
		Me.Label36 = New System.Windows.Forms.Label
		Me.lblVUandMSGtoMSG_MSGOutput = New System.Windows.Forms.Label
		Me._Label1_8 = New System.Windows.Forms.Label
		Me.Label34 = New System.Windows.Forms.Label
		Me.Frame8 = New System.Windows.Forms.GroupBox
		Me.txtMSGandMSGtoVU_MSGInput2 = New System.Windows.Forms.TextBox
		Me.txtMSGandMSGtoVU_MSGInput1 = New System.Windows.Forms.TextBox
		Me.Label33 = New System.Windows.Forms.Label
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.lblMSGandMSGtoVU_VUOutput = New System.Windows.Forms.Label
		Me._Label1_7 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.lblMSGandMSGtoVU_MSGOutput = New System.Windows.Forms.Label
		Me.Label26 = New System.Windows.Forms.Label
		Me.Frame7 = New System.Windows.Forms.GroupBox
		Me.txtMSGInputToVUandMSG = New System.Windows.Forms.TextBox
		Me.txtVUInputToVUandMSG = New System.Windows.Forms.TextBox
		Me.Label25 = New System.Windows.Forms.Label
		Me.Label24 = New System.Windows.Forms.Label
		Me.lblMSGVUToAdditionalVUs = New System.Windows.Forms.Label
		Me.Label20 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.lblMSGVUToMSGs = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label42 = New System.Windows.Forms.Label
		Me.Label41 = New System.Windows.Forms.Label
		Me.fraMSU = New System.Windows.Forms.Panel
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.txtMSUtoVU_MSU = New System.Windows.Forms.TextBox
		Me._Label1_3 = New System.Windows.Forms.Label
		Me.lblMSUtoVU_VU = New System.Windows.Forms.Label
		Me._Label1_0 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.txtVUtoMSU_VU = New System.Windows.Forms.TextBox
		Me._Label1_5 = New System.Windows.Forms.Label
		Me.lblVUtoMSU_MSU = New System.Windows.Forms.Label
		Me._Label1_1 = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.txtVUandMSUtoMSU_MSUinput = New System.Windows.Forms.TextBox
		Me.txtVUandMSUtoMSU_VUinput = New System.Windows.Forms.TextBox
		Me.Label10 = New System.Windows.Forms.Label
		Me._Label1_6 = New System.Windows.Forms.Label
		Me.lblVUandMSUtoMSU_MSUOutput = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me._Label1_2 = New System.Windows.Forms.Label
		Me.Frame4 = New System.Windows.Forms.GroupBox
		Me.txtMSUandMSUtoVU_MSUInput1 = New System.Windows.Forms.TextBox
		Me.txtMSUandMSUtoVU_MSUInput2 = New System.Windows.Forms.TextBox
		Me.Label14 = New System.Windows.Forms.Label
		Me.lblMSUandMSUtoVU_MSUOutput = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me._Label1_4 = New System.Windows.Forms.Label
		Me.lblMSUandMSUtoVU_VUOutput = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.Frame5 = New System.Windows.Forms.GroupBox
		Me.txtVUInputToVUandMSU = New System.Windows.Forms.TextBox
		Me.txtMSUInputToVUandMSU = New System.Windows.Forms.TextBox
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.lblMSUVUToMSUs = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.lblMSUVUToAdditionalVUs = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.cmdClose = New System.Windows.Forms.Button
		Me.cboConversionType = New System.Windows.Forms.ComboBox
		Me.lblDirections = New System.Windows.Forms.Label
		Me.lblConversionType = New System.Windows.Forms.Label
		Me.MainMenu1 = New System.Windows.Forms.MainMenu
		Me.mnuHelp = New System.Windows.Forms.MenuItem
		Me.mnuHowDoI = New System.Windows.Forms.MenuItem
		Me.mnuWindowHelp = New System.Windows.Forms.MenuItem
		Me.mnuIndex = New System.Windows.Forms.MenuItem
		Me.mnuLine = New System.Windows.Forms.MenuItem
		Me.mnuAbout = New System.Windows.Forms.MenuItem
		Me.lstslope = New System.Windows.Forms.ListView
		Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
		Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
		Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
		Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
		Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
		Me.lblMSU = New System.Windows.Forms.Label
		Me.lblValueUnit = New System.Windows.Forms.Label
		Me.fraUser = New System.Windows.Forms.Panel
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.txtUSRtoVU_USR = New System.Windows.Forms.TextBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.lblUSRtoVU_VU = New System.Windows.Forms.Label
		Me.Label30 = New System.Windows.Forms.Label
		Me.Label37 = New System.Windows.Forms.Label
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.txtVUtoUSR_VU = New System.Windows.Forms.TextBox
		Me.Label46 = New System.Windows.Forms.Label
		Me.lblVUtoUSR_USR = New System.Windows.Forms.Label
		Me.Label52 = New System.Windows.Forms.Label
		Me.Label55 = New System.Windows.Forms.Label
		Me.GroupBox3 = New System.Windows.Forms.GroupBox
		Me.txtVUandUSRtoUSR_USRinput = New System.Windows.Forms.TextBox
		Me.txtVUandUSRtoUSR_VUinput = New System.Windows.Forms.TextBox
		Me.Label60 = New System.Windows.Forms.Label
		Me.Label61 = New System.Windows.Forms.Label
		Me.lblVUandUSRtoUSR_USROutput = New System.Windows.Forms.Label
		Me.Label63 = New System.Windows.Forms.Label
		Me.Label64 = New System.Windows.Forms.Label
		Me.GroupBox4 = New System.Windows.Forms.GroupBox
		Me.txtUSRandUSRtoVU_USRInput1 = New System.Windows.Forms.TextBox
		Me.txtUSRandUSRtoVU_USRInput2 = New System.Windows.Forms.TextBox
		Me.Label65 = New System.Windows.Forms.Label
		Me.lblUSRandUSRtoVU_USROutput = New System.Windows.Forms.Label
		Me.Label67 = New System.Windows.Forms.Label
		Me.Label68 = New System.Windows.Forms.Label
		Me.lblUSRandUSRtoVU_VUOutput = New System.Windows.Forms.Label
		Me.Label70 = New System.Windows.Forms.Label
		Me.Label71 = New System.Windows.Forms.Label
		Me.Label72 = New System.Windows.Forms.Label
		Me.GroupBox5 = New System.Windows.Forms.GroupBox
		Me.txtVUInputToVUandUSR = New System.Windows.Forms.TextBox
		Me.txtUSRInputToVUandUSR = New System.Windows.Forms.TextBox
		Me.Label73 = New System.Windows.Forms.Label
		Me.Label74 = New System.Windows.Forms.Label
		Me.lblUSRVUToUSRs = New System.Windows.Forms.Label
		Me.Label76 = New System.Windows.Forms.Label
		Me.Label77 = New System.Windows.Forms.Label
		Me.lblUSRVUToAdditionalVUs = New System.Windows.Forms.Label
		Me.Label79 = New System.Windows.Forms.Label
		Me.Label80 = New System.Windows.Forms.Label
		Me.Label81 = New System.Windows.Forms.Label
		Me.Label82 = New System.Windows.Forms.Label
		Me.fraENG.SuspendLayout()
		Me.Frame12.SuspendLayout()
		Me.Frame13.SuspendLayout()
		Me.Frame14.SuspendLayout()
		Me.Frame15.SuspendLayout()
		Me.Frame16.SuspendLayout()
		Me.FraMSG.SuspendLayout()
		Me.Frame11.SuspendLayout()
		Me.Frame10.SuspendLayout()
		Me.Frame9.SuspendLayout()
		Me.Frame8.SuspendLayout()
		Me.Frame7.SuspendLayout()
		Me.fraMSU.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.Frame4.SuspendLayout()
		Me.Frame5.SuspendLayout()
		Me.fraUser.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.GroupBox3.SuspendLayout()
		Me.GroupBox4.SuspendLayout()
		Me.GroupBox5.SuspendLayout()
		Me.SuspendLayout()
		'
		'fraENG
		'
		Me.fraENG.BackColor = System.Drawing.SystemColors.Control
		Me.fraENG.Controls.Add(Me.Frame12)
		Me.fraENG.Controls.Add(Me.Frame13)
		Me.fraENG.Controls.Add(Me.Frame14)
		Me.fraENG.Controls.Add(Me.Frame15)
		Me.fraENG.Controls.Add(Me.Frame16)
		Me.fraENG.Controls.Add(Me.Label59)
		Me.fraENG.Controls.Add(Me.Label58)
		Me.fraENG.Cursor = System.Windows.Forms.Cursors.Default
		Me.fraENG.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraENG.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraENG.Location = New System.Drawing.Point(648, 296)
		Me.fraENG.Name = "fraENG"
		Me.fraENG.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraENG.Size = New System.Drawing.Size(640, 248)
		Me.fraENG.TabIndex = 4
		Me.fraENG.Visible = False
		'
		'Frame12
		'
		Me.Frame12.BackColor = System.Drawing.SystemColors.Control
		Me.Frame12.Controls.Add(Me.txtENGtoVU_ENG)
		Me.Frame12.Controls.Add(Me._Label1_15)
		Me.Frame12.Controls.Add(Me.lblENGtoVU_VU)
		Me.Frame12.Controls.Add(Me._Label1_14)
		Me.Frame12.Controls.Add(Me.Label18)
		Me.Frame12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame12.Location = New System.Drawing.Point(8, 0)
		Me.Frame12.Name = "Frame12"
		Me.Frame12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame12.Size = New System.Drawing.Size(624, 45)
		Me.Frame12.TabIndex = 0
		Me.Frame12.TabStop = False
		'
		'txtENGtoVU_ENG
		'
		Me.txtENGtoVU_ENG.AcceptsReturn = True
		Me.txtENGtoVU_ENG.AutoSize = False
		Me.txtENGtoVU_ENG.BackColor = System.Drawing.SystemColors.Window
		Me.txtENGtoVU_ENG.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtENGtoVU_ENG.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtENGtoVU_ENG.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtENGtoVU_ENG.Location = New System.Drawing.Point(88, 18)
		Me.txtENGtoVU_ENG.MaxLength = 8
		Me.txtENGtoVU_ENG.Name = "txtENGtoVU_ENG"
		Me.txtENGtoVU_ENG.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtENGtoVU_ENG.Size = New System.Drawing.Size(73, 20)
		Me.txtENGtoVU_ENG.TabIndex = 1
		Me.txtENGtoVU_ENG.Text = "0"
		'
		'_Label1_15
		'
		Me._Label1_15.AutoSize = True
		Me._Label1_15.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_15.Location = New System.Drawing.Point(424, 20)
		Me._Label1_15.Name = "_Label1_15"
		Me._Label1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_15.Size = New System.Drawing.Size(28, 16)
		Me._Label1_15.TabIndex = 4
		Me._Label1_15.Text = "VUs."
		'
		'lblENGtoVU_VU
		'
		Me.lblENGtoVU_VU.BackColor = System.Drawing.SystemColors.Control
		Me.lblENGtoVU_VU.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblENGtoVU_VU.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblENGtoVU_VU.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblENGtoVU_VU.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblENGtoVU_VU.Location = New System.Drawing.Point(336, 18)
		Me.lblENGtoVU_VU.Name = "lblENGtoVU_VU"
		Me.lblENGtoVU_VU.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblENGtoVU_VU.Size = New System.Drawing.Size(80, 20)
		Me.lblENGtoVU_VU.TabIndex = 3
		Me.lblENGtoVU_VU.Text = "0"
		'
		'_Label1_14
		'
		Me._Label1_14.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_14.Location = New System.Drawing.Point(168, 20)
		Me._Label1_14.Name = "_Label1_14"
		Me._Label1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_14.Size = New System.Drawing.Size(160, 17)
		Me._Label1_14.TabIndex = 2
		Me._Label1_14.Text = "ENGs requires an entitlement of "
		'
		'Label18
		'
		Me.Label18.BackColor = System.Drawing.SystemColors.Control
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.Location = New System.Drawing.Point(8, 20)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(72, 17)
		Me.Label18.TabIndex = 0
		Me.Label18.Text = "A utilization of"
		'
		'Frame13
		'
		Me.Frame13.BackColor = System.Drawing.SystemColors.Control
		Me.Frame13.Controls.Add(Me.txtVUtoENG_VU)
		Me.Frame13.Controls.Add(Me._Label1_17)
		Me.Frame13.Controls.Add(Me.lblVUtoENG_ENG)
		Me.Frame13.Controls.Add(Me._Label1_16)
		Me.Frame13.Controls.Add(Me.Label27)
		Me.Frame13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame13.Location = New System.Drawing.Point(8, 40)
		Me.Frame13.Name = "Frame13"
		Me.Frame13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame13.Size = New System.Drawing.Size(624, 45)
		Me.Frame13.TabIndex = 1
		Me.Frame13.TabStop = False
		'
		'txtVUtoENG_VU
		'
		Me.txtVUtoENG_VU.AcceptsReturn = True
		Me.txtVUtoENG_VU.AutoSize = False
		Me.txtVUtoENG_VU.BackColor = System.Drawing.SystemColors.Window
		Me.txtVUtoENG_VU.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtVUtoENG_VU.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtVUtoENG_VU.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVUtoENG_VU.Location = New System.Drawing.Point(104, 18)
		Me.txtVUtoENG_VU.MaxLength = 6
		Me.txtVUtoENG_VU.Name = "txtVUtoENG_VU"
		Me.txtVUtoENG_VU.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtVUtoENG_VU.Size = New System.Drawing.Size(73, 20)
		Me.txtVUtoENG_VU.TabIndex = 1
		Me.txtVUtoENG_VU.Text = "0"
		'
		'_Label1_17
		'
		Me._Label1_17.AutoSize = True
		Me._Label1_17.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_17.Location = New System.Drawing.Point(456, 20)
		Me._Label1_17.Name = "_Label1_17"
		Me._Label1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_17.Size = New System.Drawing.Size(36, 16)
		Me._Label1_17.TabIndex = 4
		Me._Label1_17.Text = "ENGs."
		'
		'lblVUtoENG_ENG
		'
		Me.lblVUtoENG_ENG.BackColor = System.Drawing.SystemColors.Control
		Me.lblVUtoENG_ENG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblVUtoENG_ENG.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblVUtoENG_ENG.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblVUtoENG_ENG.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblVUtoENG_ENG.Location = New System.Drawing.Point(360, 18)
		Me.lblVUtoENG_ENG.Name = "lblVUtoENG_ENG"
		Me.lblVUtoENG_ENG.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblVUtoENG_ENG.Size = New System.Drawing.Size(88, 20)
		Me.lblVUtoENG_ENG.TabIndex = 3
		Me.lblVUtoENG_ENG.Text = "0"
		'
		'_Label1_16
		'
		Me._Label1_16.AutoSize = True
		Me._Label1_16.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_16.Location = New System.Drawing.Point(184, 20)
		Me._Label1_16.Name = "_Label1_16"
		Me._Label1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_16.Size = New System.Drawing.Size(171, 16)
		Me._Label1_16.TabIndex = 2
		Me._Label1_16.Text = "VUs is sufficient for a utilization of "
		'
		'Label27
		'
		Me.Label27.BackColor = System.Drawing.SystemColors.Control
		Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label27.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label27.Location = New System.Drawing.Point(8, 20)
		Me.Label27.Name = "Label27"
		Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label27.Size = New System.Drawing.Size(89, 17)
		Me.Label27.TabIndex = 0
		Me.Label27.Text = "An entitlement of "
		'
		'Frame14
		'
		Me.Frame14.BackColor = System.Drawing.SystemColors.Control
		Me.Frame14.Controls.Add(Me.txtVUandENGtoENG_ENGinput)
		Me.Frame14.Controls.Add(Me.txtVUandENGtoENG_VUinput)
		Me.Frame14.Controls.Add(Me.Label39)
		Me.Frame14.Controls.Add(Me._Label1_19)
		Me.Frame14.Controls.Add(Me.lblVUandENGtoENG_ENGOutput)
		Me.Frame14.Controls.Add(Me.Label35)
		Me.Frame14.Controls.Add(Me._Label1_18)
		Me.Frame14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame14.Location = New System.Drawing.Point(8, 80)
		Me.Frame14.Name = "Frame14"
		Me.Frame14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame14.Size = New System.Drawing.Size(624, 45)
		Me.Frame14.TabIndex = 2
		Me.Frame14.TabStop = False
		'
		'txtVUandENGtoENG_ENGinput
		'
		Me.txtVUandENGtoENG_ENGinput.AcceptsReturn = True
		Me.txtVUandENGtoENG_ENGinput.AutoSize = False
		Me.txtVUandENGtoENG_ENGinput.BackColor = System.Drawing.SystemColors.Window
		Me.txtVUandENGtoENG_ENGinput.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtVUandENGtoENG_ENGinput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtVUandENGtoENG_ENGinput.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVUandENGtoENG_ENGinput.Location = New System.Drawing.Point(176, 18)
		Me.txtVUandENGtoENG_ENGinput.MaxLength = 8
		Me.txtVUandENGtoENG_ENGinput.Name = "txtVUandENGtoENG_ENGinput"
		Me.txtVUandENGtoENG_ENGinput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtVUandENGtoENG_ENGinput.Size = New System.Drawing.Size(64, 20)
		Me.txtVUandENGtoENG_ENGinput.TabIndex = 3
		Me.txtVUandENGtoENG_ENGinput.Text = "0"
		'
		'txtVUandENGtoENG_VUinput
		'
		Me.txtVUandENGtoENG_VUinput.AcceptsReturn = True
		Me.txtVUandENGtoENG_VUinput.AutoSize = False
		Me.txtVUandENGtoENG_VUinput.BackColor = System.Drawing.SystemColors.Window
		Me.txtVUandENGtoENG_VUinput.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtVUandENGtoENG_VUinput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtVUandENGtoENG_VUinput.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVUandENGtoENG_VUinput.Location = New System.Drawing.Point(56, 18)
		Me.txtVUandENGtoENG_VUinput.MaxLength = 6
		Me.txtVUandENGtoENG_VUinput.Name = "txtVUandENGtoENG_VUinput"
		Me.txtVUandENGtoENG_VUinput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtVUandENGtoENG_VUinput.Size = New System.Drawing.Size(73, 20)
		Me.txtVUandENGtoENG_VUinput.TabIndex = 1
		Me.txtVUandENGtoENG_VUinput.Text = "0"
		'
		'Label39
		'
		Me.Label39.BackColor = System.Drawing.SystemColors.Control
		Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label39.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label39.Location = New System.Drawing.Point(8, 20)
		Me.Label39.Name = "Label39"
		Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label39.Size = New System.Drawing.Size(41, 17)
		Me.Label39.TabIndex = 0
		Me.Label39.Text = "Adding"
		'
		'_Label1_19
		'
		Me._Label1_19.AutoSize = True
		Me._Label1_19.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_19.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_19.Location = New System.Drawing.Point(584, 20)
		Me._Label1_19.Name = "_Label1_19"
		Me._Label1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_19.Size = New System.Drawing.Size(36, 16)
		Me._Label1_19.TabIndex = 118
		Me._Label1_19.Text = "ENGs."
		'
		'lblVUandENGtoENG_ENGOutput
		'
		Me.lblVUandENGtoENG_ENGOutput.BackColor = System.Drawing.SystemColors.Control
		Me.lblVUandENGtoENG_ENGOutput.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblVUandENGtoENG_ENGOutput.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblVUandENGtoENG_ENGOutput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblVUandENGtoENG_ENGOutput.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblVUandENGtoENG_ENGOutput.Location = New System.Drawing.Point(496, 18)
		Me.lblVUandENGtoENG_ENGOutput.Name = "lblVUandENGtoENG_ENGOutput"
		Me.lblVUandENGtoENG_ENGOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblVUandENGtoENG_ENGOutput.Size = New System.Drawing.Size(88, 20)
		Me.lblVUandENGtoENG_ENGOutput.TabIndex = 5
		Me.lblVUandENGtoENG_ENGOutput.Text = "0"
		'
		'Label35
		'
		Me.Label35.BackColor = System.Drawing.SystemColors.Control
		Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label35.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label35.Location = New System.Drawing.Point(248, 20)
		Me.Label35.Name = "Label35"
		Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label35.Size = New System.Drawing.Size(248, 17)
		Me.Label35.TabIndex = 4
		Me.Label35.Text = "existing ENGs is sufficient for a total utilization of"
		'
		'_Label1_18
		'
		Me._Label1_18.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_18.Location = New System.Drawing.Point(136, 20)
		Me._Label1_18.Name = "_Label1_18"
		Me._Label1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_18.Size = New System.Drawing.Size(41, 17)
		Me._Label1_18.TabIndex = 2
		Me._Label1_18.Text = "VUs to"
		'
		'Frame15
		'
		Me.Frame15.BackColor = System.Drawing.SystemColors.Control
		Me.Frame15.Controls.Add(Me.txtENGandENGtoVU_ENGInput1)
		Me.Frame15.Controls.Add(Me.txtENGandENGtoVU_ENGInput2)
		Me.Frame15.Controls.Add(Me.Label49)
		Me.Frame15.Controls.Add(Me.lblENGandENGtoVU_ENGOutput)
		Me.Frame15.Controls.Add(Me.Label47)
		Me.Frame15.Controls.Add(Me._Label1_20)
		Me.Frame15.Controls.Add(Me.lblENGandENGtoVU_VUOutput)
		Me.Frame15.Controls.Add(Me.Label45)
		Me.Frame15.Controls.Add(Me.Label44)
		Me.Frame15.Controls.Add(Me.Label43)
		Me.Frame15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame15.Location = New System.Drawing.Point(8, 120)
		Me.Frame15.Name = "Frame15"
		Me.Frame15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame15.Size = New System.Drawing.Size(624, 65)
		Me.Frame15.TabIndex = 3
		Me.Frame15.TabStop = False
		'
		'txtENGandENGtoVU_ENGInput1
		'
		Me.txtENGandENGtoVU_ENGInput1.AcceptsReturn = True
		Me.txtENGandENGtoVU_ENGInput1.AutoSize = False
		Me.txtENGandENGtoVU_ENGInput1.BackColor = System.Drawing.SystemColors.Window
		Me.txtENGandENGtoVU_ENGInput1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtENGandENGtoVU_ENGInput1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtENGandENGtoVU_ENGInput1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtENGandENGtoVU_ENGInput1.Location = New System.Drawing.Point(56, 14)
		Me.txtENGandENGtoVU_ENGInput1.MaxLength = 8
		Me.txtENGandENGtoVU_ENGInput1.Name = "txtENGandENGtoVU_ENGInput1"
		Me.txtENGandENGtoVU_ENGInput1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtENGandENGtoVU_ENGInput1.Size = New System.Drawing.Size(73, 20)
		Me.txtENGandENGtoVU_ENGInput1.TabIndex = 1
		Me.txtENGandENGtoVU_ENGInput1.Text = "0"
		'
		'txtENGandENGtoVU_ENGInput2
		'
		Me.txtENGandENGtoVU_ENGInput2.AcceptsReturn = True
		Me.txtENGandENGtoVU_ENGInput2.AutoSize = False
		Me.txtENGandENGtoVU_ENGInput2.BackColor = System.Drawing.SystemColors.Window
		Me.txtENGandENGtoVU_ENGInput2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtENGandENGtoVU_ENGInput2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtENGandENGtoVU_ENGInput2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtENGandENGtoVU_ENGInput2.Location = New System.Drawing.Point(248, 14)
		Me.txtENGandENGtoVU_ENGInput2.MaxLength = 8
		Me.txtENGandENGtoVU_ENGInput2.Name = "txtENGandENGtoVU_ENGInput2"
		Me.txtENGandENGtoVU_ENGInput2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtENGandENGtoVU_ENGInput2.Size = New System.Drawing.Size(64, 20)
		Me.txtENGandENGtoVU_ENGInput2.TabIndex = 3
		Me.txtENGandENGtoVU_ENGInput2.Text = "0"
		'
		'Label49
		'
		Me.Label49.BackColor = System.Drawing.SystemColors.Control
		Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label49.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label49.Location = New System.Drawing.Point(432, 39)
		Me.Label49.Name = "Label49"
		Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label49.Size = New System.Drawing.Size(41, 17)
		Me.Label49.TabIndex = 9
		Me.Label49.Text = "ENGs."
		'
		'lblENGandENGtoVU_ENGOutput
		'
		Me.lblENGandENGtoVU_ENGOutput.BackColor = System.Drawing.SystemColors.Control
		Me.lblENGandENGtoVU_ENGOutput.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblENGandENGtoVU_ENGOutput.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblENGandENGtoVU_ENGOutput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblENGandENGtoVU_ENGOutput.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblENGandENGtoVU_ENGOutput.Location = New System.Drawing.Point(336, 37)
		Me.lblENGandENGtoVU_ENGOutput.Name = "lblENGandENGtoVU_ENGOutput"
		Me.lblENGandENGtoVU_ENGOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblENGandENGtoVU_ENGOutput.Size = New System.Drawing.Size(89, 20)
		Me.lblENGandENGtoVU_ENGOutput.TabIndex = 8
		Me.lblENGandENGtoVU_ENGOutput.Text = "0"
		'
		'Label47
		'
		Me.Label47.BackColor = System.Drawing.SystemColors.Control
		Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label47.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label47.Location = New System.Drawing.Point(136, 39)
		Me.Label47.Name = "Label47"
		Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label47.Size = New System.Drawing.Size(193, 17)
		Me.Label47.TabIndex = 7
		Me.Label47.Text = "and is sufficient for a total utilization of"
		'
		'_Label1_20
		'
		Me._Label1_20.AutoSize = True
		Me._Label1_20.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_20.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_20.Location = New System.Drawing.Point(536, 16)
		Me._Label1_20.Name = "_Label1_20"
		Me._Label1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_20.Size = New System.Drawing.Size(75, 16)
		Me._Label1_20.TabIndex = 6
		Me._Label1_20.Text = "additional VUs"
		'
		'lblENGandENGtoVU_VUOutput
		'
		Me.lblENGandENGtoVU_VUOutput.BackColor = System.Drawing.SystemColors.Control
		Me.lblENGandENGtoVU_VUOutput.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblENGandENGtoVU_VUOutput.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblENGandENGtoVU_VUOutput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblENGandENGtoVU_VUOutput.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblENGandENGtoVU_VUOutput.Location = New System.Drawing.Point(448, 14)
		Me.lblENGandENGtoVU_VUOutput.Name = "lblENGandENGtoVU_VUOutput"
		Me.lblENGandENGtoVU_VUOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblENGandENGtoVU_VUOutput.Size = New System.Drawing.Size(80, 20)
		Me.lblENGandENGtoVU_VUOutput.TabIndex = 5
		Me.lblENGandENGtoVU_VUOutput.Text = "0"
		'
		'Label45
		'
		Me.Label45.BackColor = System.Drawing.SystemColors.Control
		Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label45.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label45.Location = New System.Drawing.Point(320, 16)
		Me.Label45.Name = "Label45"
		Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label45.Size = New System.Drawing.Size(120, 17)
		Me.Label45.TabIndex = 4
		Me.Label45.Text = "ENG utilization requires"
		'
		'Label44
		'
		Me.Label44.BackColor = System.Drawing.SystemColors.Control
		Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label44.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label44.Location = New System.Drawing.Point(136, 16)
		Me.Label44.Name = "Label44"
		Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label44.Size = New System.Drawing.Size(104, 17)
		Me.Label44.TabIndex = 2
		Me.Label44.Text = "ENGs to an existing "
		'
		'Label43
		'
		Me.Label43.BackColor = System.Drawing.SystemColors.Control
		Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label43.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label43.Location = New System.Drawing.Point(8, 16)
		Me.Label43.Name = "Label43"
		Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label43.Size = New System.Drawing.Size(40, 17)
		Me.Label43.TabIndex = 0
		Me.Label43.Text = "Adding"
		'
		'Frame16
		'
		Me.Frame16.BackColor = System.Drawing.SystemColors.Control
		Me.Frame16.Controls.Add(Me.txtVUInputToVUandENG)
		Me.Frame16.Controls.Add(Me.txtENGInputToVUandENG)
		Me.Frame16.Controls.Add(Me.Label57)
		Me.Frame16.Controls.Add(Me.Label56)
		Me.Frame16.Controls.Add(Me.lblENGVUToENGs)
		Me.Frame16.Controls.Add(Me.Label54)
		Me.Frame16.Controls.Add(Me.Label53)
		Me.Frame16.Controls.Add(Me.lblENGVUToAdditionalVUs)
		Me.Frame16.Controls.Add(Me.Label51)
		Me.Frame16.Controls.Add(Me.Label50)
		Me.Frame16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame16.Location = New System.Drawing.Point(8, 179)
		Me.Frame16.Name = "Frame16"
		Me.Frame16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame16.Size = New System.Drawing.Size(624, 65)
		Me.Frame16.TabIndex = 4
		Me.Frame16.TabStop = False
		'
		'txtVUInputToVUandENG
		'
		Me.txtVUInputToVUandENG.AcceptsReturn = True
		Me.txtVUInputToVUandENG.AutoSize = False
		Me.txtVUInputToVUandENG.BackColor = System.Drawing.SystemColors.Window
		Me.txtVUInputToVUandENG.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtVUInputToVUandENG.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtVUInputToVUandENG.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVUInputToVUandENG.Location = New System.Drawing.Point(248, 14)
		Me.txtVUInputToVUandENG.MaxLength = 6
		Me.txtVUInputToVUandENG.Name = "txtVUInputToVUandENG"
		Me.txtVUInputToVUandENG.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtVUInputToVUandENG.Size = New System.Drawing.Size(64, 20)
		Me.txtVUInputToVUandENG.TabIndex = 3
		Me.txtVUInputToVUandENG.Text = "0"
		'
		'txtENGInputToVUandENG
		'
		Me.txtENGInputToVUandENG.AcceptsReturn = True
		Me.txtENGInputToVUandENG.AutoSize = False
		Me.txtENGInputToVUandENG.BackColor = System.Drawing.SystemColors.Window
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
	End Sub
#End Region
End Class
