Partial Friend Class frmQConverter
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' A HelpProvider supplies F1 help only for the controls it has been given help settings for. A
	''' control with no settings gets no help from it.
	''' </summary>
	Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
	''' <summary>
	''' Components added to this IContainer are disposed together when the container itself is
	''' disposed.
	''' </summary>
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' The class is Friend, so these Public members still cannot be reached from outside the
	''' assembly. Public only differs from the Friend controls in how it reads.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public MainMenu1 As System.Windows.Forms.MainMenu

	''' <summary>
	''' With no access modifier, a class-level Const is Private. Being a compile-time constant, its
	''' text is copied into each place that uses it. A comparison against it must therefore match
	''' these exact characters, including the trailing dots.
	''' </summary>
	Const SELECTSLOPENAME As String = "Select an exhibit..."
	''' <summary>
	''' A Boolean field starts as False for every new form instance, until code sets it.
	''' </summary>
	Private bChange As Boolean

	''' <summary>
	''' Must stay -1. A ListView column whose Width is set to -1 is sized to fit its widest item,
	''' not to a width in pixels. Short widens to Integer without a cast wherever a width is
	''' expected.
	''' </summary>
	Public Const LVSCW_AUTOSIZE As Short = -1
	''' <summary>
	''' Must stay -2. A width of -2 sizes the column to fit its header text as well as its items.
	''' The last column is then stretched to fill the remaining width of the control.
	''' </summary>
	Public Const LVSCW_AUTOSIZE_USEHEADER As Short = -2

End Class
