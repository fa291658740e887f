Partial Class frmQConverter
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
        Me.ClientSize = New System.Drawing.Size(640, 443)
    End Sub

    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public WithEvents txtENGtoVU_ENG As System.Windows.Forms.TextBox
    Public WithEvents _Label1_15 As System.Windows.Forms.Label
    Public WithEvents lblENGtoVU_VU As System.Windows.Forms.Label
    Public WithEvents _Label1_14 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Frame12 As System.Windows.Forms.GroupBox
    Public WithEvents txtVUtoENG_VU As System.Windows.Forms.TextBox
    Public WithEvents _Label1_17 As System.Windows.Forms.Label
    Public WithEvents lblVUtoENG_ENG As System.Windows.Forms.Label
    Public WithEvents _Label1_16 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Frame13 As System.Windows.Forms.GroupBox
    Public WithEvents txtVUandENGtoENG_ENGinput As System.Windows.Forms.TextBox
    Public WithEvents txtVUandENGtoENG_VUinput As System.Windows.Forms.TextBox
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents _Label1_19 As System.Windows.Forms.Label
    Public WithEvents lblVUandENGtoENG_ENGOutput As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents _Label1_18 As System.Windows.Forms.Label
    Public WithEvents Frame14 As System.Windows.Forms.GroupBox
    Public WithEvents txtENGandENGtoVU_ENGInput1 As System.Windows.Forms.TextBox
    Public WithEvents txtENGandENGtoVU_ENGInput2 As System.Windows.Forms.TextBox
    Public WithEvents Label49 As System.Windows.Forms.Label
    Public WithEvents lblENGandENGtoVU_ENGOutput As System.Windows.Forms.Label
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents _Label1_20 As System.Windows.Forms.Label
    Public WithEvents lblENGandENGtoVU_VUOutput As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents Frame15 As System.Windows.Forms.GroupBox
    Public WithEvents txtVUInputToVUandENG As System.Windows.Forms.TextBox
    Public WithEvents txtENGInputToVUandENG As System.Windows.Forms.TextBox
    Public WithEvents Label57 As System.Windows.Forms.Label
    Public WithEvents Label56 As System.Windows.Forms.Label
    Public WithEvents lblENGVUToENGs As System.Windows.Forms.Label
    Public WithEvents Label54 As System.Windows.Forms.Label
    Public WithEvents Label53 As System.Windows.Forms.Label
    Public WithEvents lblENGVUToAdditionalVUs As System.Windows.Forms.Label
    Public WithEvents Label51 As System.Windows.Forms.Label
    Public WithEvents Label50 As System.Windows.Forms.Label
    Public WithEvents Frame16 As System.Windows.Forms.GroupBox
    Public WithEvents Label59 As System.Windows.Forms.Label
    Public WithEvents Label58 As System.Windows.Forms.Label
    Public WithEvents fraENG As System.Windows.Forms.Panel
    Public WithEvents txtMSGtoVU_MSG As System.Windows.Forms.TextBox
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents _Label1_13 As System.Windows.Forms.Label
    Public WithEvents lblMSGtoVU_VU As System.Windows.Forms.Label
    Public WithEvents _Label1_12 As System.Windows.Forms.Label
    Public WithEvents Frame11 As System.Windows.Forms.GroupBox
    Public WithEvents txtVUtoMSG_VU As System.Windows.Forms.TextBox
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents _Label1_11 As System.Windows.Forms.Label
End Class
