Partial Class frmQConverter
	Inherits System.Windows.Forms.Form

    Public WithEvents txtUSRtoVU_USR As System.Windows.Forms.TextBox
    Public WithEvents lblUSRVUToAdditionalVUs As System.Windows.Forms.Label
    Public WithEvents lblUSRVUToUSRs As System.Windows.Forms.Label
    Public WithEvents txtUSRInputToVUandUSR As System.Windows.Forms.TextBox
    Public WithEvents txtVUInputToVUandUSR As System.Windows.Forms.TextBox
    Public WithEvents lblUSRandUSRtoVU_VUOutput As System.Windows.Forms.Label
    Public WithEvents lblUSRandUSRtoVU_USROutput As System.Windows.Forms.Label
    Public WithEvents txtUSRandUSRtoVU_USRInput2 As System.Windows.Forms.TextBox
    Public WithEvents txtUSRandUSRtoVU_USRInput1 As System.Windows.Forms.TextBox
    Public WithEvents lblVUandUSRtoUSR_USROutput As System.Windows.Forms.Label
    Public WithEvents txtVUandUSRtoUSR_VUinput As System.Windows.Forms.TextBox
    Public WithEvents txtVUandUSRtoUSR_USRinput As System.Windows.Forms.TextBox
    Public WithEvents lblVUtoUSR_USR As System.Windows.Forms.Label
    Public WithEvents txtVUtoUSR_VU As System.Windows.Forms.TextBox
    Public WithEvents lblUSRtoVU_VU As System.Windows.Forms.Label
    Public WithEvents fraUser As System.Windows.Forms.Panel
    Public WithEvents Label82 As System.Windows.Forms.Label
    Public WithEvents Label81 As System.Windows.Forms.Label
    Public WithEvents Label80 As System.Windows.Forms.Label
    Public WithEvents Label79 As System.Windows.Forms.Label
    Public WithEvents Label77 As System.Windows.Forms.Label
    Public WithEvents Label76 As System.Windows.Forms.Label
    Public WithEvents Label74 As System.Windows.Forms.Label
    Public WithEvents Label73 As System.Windows.Forms.Label
    Public WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Public WithEvents Label72 As System.Windows.Forms.Label
    Public WithEvents Label71 As System.Windows.Forms.Label
    Public WithEvents Label70 As System.Windows.Forms.Label
    Public WithEvents Label68 As System.Windows.Forms.Label
    Public WithEvents Label67 As System.Windows.Forms.Label
    Public WithEvents Label65 As System.Windows.Forms.Label
    Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
End Class
