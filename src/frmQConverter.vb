Partial Friend Class frmQConverter
	Inherits System.Windows.Forms.Form

	Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public MainMenu1 As System.Windows.Forms.MainMenu

	Const SELECTSLOPENAME As String = "Select an exhibit..."
	Private bChange As Boolean

	''' <summary>
	''' Must stay -1. A ListView column whose Width is set to -1 is sized to fit its widest item,
	''' not to a width in pixels.
	''' </summary>
	Public Const LVSCW_AUTOSIZE As Short = -1
	''' <summary>
	''' Must stay -2. A width of -2 sizes the column to fit its header text as well as its items.
	''' The last column is then stretched to fill the remaining width of the control.
	''' </summary>
	Public Const LVSCW_AUTOSIZE_USEHEADER As Short = -2

End Class
