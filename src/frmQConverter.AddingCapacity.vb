' Keeps a set of capacity calculators live as the user types. While the shared bChange flag is
' True, each input box's TextChanged handler passes its group's two text boxes and two result
' labels to one of two validators. Each Click handler selects the box's whole text. A validator
' checks both boxes with integerCheck and then calls calcVUPlusMSUToVUandMSU or
' calcMSUPlusMSUToVUandMSU, which convert through VU2MSU and MSU2VU using the unit chosen in
' cboConversionType. resizelstSlope separately fits the lstslope columns to the list width and
' places lblMSU over the third column.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmQConverter
	Inherits System.Windows.Forms.Form
	
	
	
	
	
	
	
	''' <summary>
	''' Selecting all text on click lets the next keystroke replace the whole value; every Click
	''' handler in this file does the same for its own box.
	''' </summary>
	Private Sub txtMSGandMSGtoVU_MSGInput2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMSGandMSGtoVU_MSGInput2.Click
		With txtMSGandMSGtoVU_MSGInput2
			.SelectionStart = 0
			.SelectionLength = Len(.Text)
		End With
	End Sub

	Private Sub txtENGandENGtoVU_ENGInput2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtENGandENGtoVU_ENGInput2.TextChanged
		
		' When bChange is not True, edits here recompute nothing. The handler passes both boxes of
		' the pair, so the whole pair is revalidated.
		If bChange = True Then
			Call XXXandXXXtoVU_XXXAsinput(txtENGandENGtoVU_ENGInput1, txtENGandENGtoVU_ENGInput2, lblENGandENGtoVU_VUOutput, lblENGandENGtoVU_ENGOutput)
			
			
			
			
		End If
		
	End Sub

	Private Sub txtENGandENGtoVU_ENGInput2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtENGandENGtoVU_ENGInput2.Click
		With txtENGandENGtoVU_ENGInput2
			.SelectionStart = 0
			.SelectionLength = Len(.Text)
		End With
	End Sub

	Private Sub txtUSRandUSRtoVU_USRInput2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtUSRandUSRtoVU_USRInput2.TextChanged
		
		If bChange = True Then
			Call XXXandXXXtoVU_XXXAsinput(txtUSRandUSRtoVU_USRInput1, txtUSRandUSRtoVU_USRInput2, lblUSRandUSRtoVU_VUOutput, lblUSRandUSRtoVU_USROutput)
			
			
			
		End If
		
	End Sub

	Private Sub txtUSRandUSRtoVU_USRInput2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtUSRandUSRtoVU_USRInput2.Click
		With txtUSRandUSRtoVU_USRInput2
			.SelectionStart = 0
			.SelectionLength = Len(.Text)
		End With
	End Sub
	
	Private Sub XXXandXXXtoVU_XXXAsinput(ByRef txtXXX1_Input As System.Windows.Forms.TextBox, ByRef txtXXX2_Input As System.Windows.Forms.TextBox, ByRef lblVU_Output As System.Windows.Forms.Label, ByRef lblXXX_Output As System.Windows.Forms.Label)
		' The first box is checked before the second, so when both are bad the first is the one
		' reported and focused. On any failure both labels show ERR, so no earlier result stays
		' beside a bad input.
		If integerCheck(txtXXX1_Input, "", "", True) = True Then
			If integerCheck(txtXXX2_Input, "", "0", True) = True Then
				calcMSUPlusMSUToVUandMSU(txtXXX1_Input, txtXXX2_Input, lblVU_Output, lblXXX_Output)
			Else
				lblVU_Output.Text = "ERR"
				lblXXX_Output.Text = "ERR"
				txtXXX2_Input.Focus()
			End If
		Else
			lblVU_Output.Text = "ERR"
			lblXXX_Output.Text = "ERR"
			txtXXX1_Input.Focus()
		End If
	End Sub

	Private Sub txtMSUInputToVUandMSU_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMSUInputToVUandMSU.TextChanged
		
		If bChange = True Then
			' The MSU box here and txtVUInputToVUandMSU_TextChanged call the helper with identical
			' arguments, so editing either box revalidates both and refreshes both labels. The
			' MSG, ENG and USR groups pair their boxes the same way.
			Call XXXandVUtoVU_XXXAsinput(txtMSUInputToVUandMSU, txtVUInputToVUandMSU, lblMSUVUToAdditionalVUs, lblMSUVUToMSUs)
			
			
			
		End If
		
	End Sub

	Private Sub txtMSUInputToVUandMSU_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMSUInputToVUandMSU.Click
		With txtMSUInputToVUandMSU
			.SelectionStart = 0
			.SelectionLength = Len(.Text)
		End With
	End Sub

	Private Sub txtMSGInputToVUandMSG_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMSGInputToVUandMSG.TextChanged
		
		If bChange = True Then
			Call XXXandVUtoVU_XXXAsinput(txtMSGInputToVUandMSG, txtVUInputToVUandMSG, lblMSGVUToAdditionalVUs, lblMSGVUToMSGs)
			
			
			
		End If
		
	End Sub

	Private Sub txtMSGInputToVUandMSG_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMSGInputToVUandMSG.Click
		With txtMSGInputToVUandMSG
			.SelectionStart = 0
			.SelectionLength = Len(.Text)
		End With
	End Sub

	Private Sub txtENGInputToVUandENG_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtENGInputToVUandENG.TextChanged
		
		If bChange = True Then
			Call XXXandVUtoVU_XXXAsinput(txtENGInputToVUandENG, txtVUInputToVUandENG, lblENGVUToAdditionalVUs, lblENGVUToENGs)
			
			
			
		End If
		
	End Sub

	Private Sub txtENGInputToVUandENG_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtENGInputToVUandENG.Click
		With txtENGInputToVUandENG
			.SelectionStart = 0
			.SelectionLength = Len(.Text)
		End With
	End Sub

	Private Sub txtUSRInputToVUandUSR_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtUSRInputToVUandUSR.TextChanged
		
		If bChange = True Then
			Call XXXandVUtoVU_XXXAsinput(txtUSRInputToVUandUSR, txtVUInputToVUandUSR, lblUSRVUToAdditionalVUs, lblUSRVUToUSRs)
			
			
			
		End If
		
	End Sub

	Private Sub txtUSRInputToVUandUSR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtUSRInputToVUandUSR.Click
		With txtUSRInputToVUandUSR
			.SelectionStart = 0
			.SelectionLength = Len(.Text)
		End With
	End Sub
	
	
	Private Sub txtVUInputToVUandMSU_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUInputToVUandMSU.TextChanged
		
		If bChange = True Then
			Call XXXandVUtoVU_XXXAsinput(txtMSUInputToVUandMSU, txtVUInputToVUandMSU, lblMSUVUToAdditionalVUs, lblMSUVUToMSUs)
			
			
			
		End If
		
	End Sub

	Private Sub txtVUInputToVUandMSU_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUInputToVUandMSU.Click
		With txtVUInputToVUandMSU
			.SelectionStart = 0
			.SelectionLength = Len(.Text)
		End With
	End Sub

	Private Sub txtVUInputToVUandMSG_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUInputToVUandMSG.TextChanged
		
		If bChange = True Then
			Call XXXandVUtoVU_XXXAsinput(txtMSGInputToVUandMSG, txtVUInputToVUandMSG, lblMSGVUToAdditionalVUs, lblMSGVUToMSGs)
			
			
			
		End If
		
	End Sub

	Private Sub txtVUInputToVUandMSG_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUInputToVUandMSG.Click
		With txtVUInputToVUandMSG
			.SelectionStart = 0
			.SelectionLength = Len(.Text)
		End With
	End Sub

	Private Sub txtVUInputToVUandENG_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUInputToVUandENG.TextChanged
		
		If bChange = True Then
			Call XXXandVUtoVU_XXXAsinput(txtENGInputToVUandENG, txtVUInputToVUandENG, lblENGVUToAdditionalVUs, lblENGVUToENGs)
			
			
			
		End If
		
	End Sub

	Private Sub txtVUInputToVUandENG_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUInputToVUandENG.Click
		With txtVUInputToVUandENG
			.SelectionStart = 0
			.SelectionLength = Len(.Text)
		End With
	End Sub

	Private Sub txtVUInputToVUandUSR_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUInputToVUandUSR.TextChanged
		
		If bChange = True Then
			Call XXXandVUtoVU_XXXAsinput(txtUSRInputToVUandUSR, txtVUInputToVUandUSR, lblUSRVUToAdditionalVUs, lblUSRVUToUSRs)
			
			
			
		End If
		
	End Sub

	Private Sub txtVUInputToVUandUSR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUInputToVUandUSR.Click
		With txtVUInputToVUandUSR
			.SelectionStart = 0
			.SelectionLength = Len(.Text)
		End With
	End Sub
	
	''' <summary>
	''' Same validation order and ERR handling as XXXandXXXtoVU_XXXAsinput, but the second box holds
	''' VUs and a valid pair goes to calcVUPlusMSUToVUandMSU.
	''' </summary>
	Private Sub XXXandVUtoVU_XXXAsinput(ByRef txtXXX_Input As System.Windows.Forms.TextBox, ByRef txtVU_Input As System.Windows.Forms.TextBox, ByRef lblVU_Output As System.Windows.Forms.Label, ByRef lblXXX_Output As System.Windows.Forms.Label)
		If integerCheck(txtXXX_Input, "", "", True) = True Then
			If integerCheck(txtVU_Input, "", "0", True) = True Then
				calcVUPlusMSUToVUandMSU(txtXXX_Input, txtVU_Input, lblVU_Output, lblXXX_Output)
			Else
				lblVU_Output.Text = "ERR"
				lblXXX_Output.Text = "ERR"
				txtVU_Input.Focus()
			End If
		Else
			lblVU_Output.Text = "ERR"
			lblXXX_Output.Text = "ERR"
			txtXXX_Input.Focus()
		End If
	End Sub
	
	''' <summary>
	''' Converts the entered VUs to whole MSUs and adds the extra MSUs. It then converts the sum
	''' back to VUs, rounding up, and shows how many VUs that adds along with the whole MSUs the new
	''' VU total gives. Callers validate both boxes first, since CInt is applied to the VU text
	''' directly.
	''' </summary>
	Public Sub calcVUPlusMSUToVUandMSU(ByRef txtXXX_Input As System.Windows.Forms.TextBox, ByRef txtVU_Input As System.Windows.Forms.TextBox, ByRef lblVU_Output As System.Windows.Forms.Label, ByRef lblXXX_Output As System.Windows.Forms.Label)
		'How does this Work?
		' The program answers two questions.
		'How would I combine these VUs to represent a MSU?
		'How would I combine these MSUs to represent a VU?
		
		'------ VARIABLES ------
		'VUOriginalInput       = VU           going into the calculation.
		'XXXAdditionalInput    = MSU          going into the calculation.
		'OriginalVUToMSU       = BLANK        used to transform the VU to MSU
		'CombinedMSU           = MSU          OriginalVUToMSU + XXXAdditionalInput
		'CombinedVU            = VU           Total VU for the combined MSUs
		
		Dim VUOriginalInput As Integer
		Dim XXXAdditionalInput As Integer
		Dim OriginalVUToMSU As Integer
		Dim CombinedMSU As Integer
		Dim CombinedVU As Double
		
		
		XXXAdditionalInput = BlankPlusMinus(txtXXX_Input.Text)
		
		' Int drops the fraction, so only whole MSUs are counted before the extra is added.
		OriginalVUToMSU = Int(VU2MSU(txtVU_Input.Text, cboConversionType.Text, "0"))
		VUOriginalInput = CInt(txtVU_Input.Text)
		CombinedMSU = OriginalVUToMSU + XXXAdditionalInput
		
		' With no extra MSUs the VU total stays at the input, so the VU label shows 0 and the MSU
		' label shows the whole MSUs of the entered VUs.
		If XXXAdditionalInput <> 0 Then
			CombinedVU = MSU2VU(CStr(CombinedMSU), cboConversionType.Text)
			
			' A fractional result rounds up to the next whole VU; e.g. if MSU2VU returns 12.3 it
			' becomes 13, and with 10 VUs entered the VU label below shows 3.
			If CombinedVU - Int(CombinedVU) > 0 Then
				CombinedVU = Int(CombinedVU) + 1
			End If
			
			VUOriginalInput = CInt(CombinedVU)
		End If
		
		' Shows the change from the entered VUs, not the new total.
		lblVU_Output.Text = CStr(VUOriginalInput - CInt(txtVU_Input.Text))
		
		' A zero or negative total shows 0 capacity without calling VU2MSU.
		If VUOriginalInput > 0 Then
			lblXXX_Output.Text = CStr(Int(VU2MSU(CStr(VUOriginalInput), cboConversionType.Text, "0")))
		Else
			lblXXX_Output.Text = "0"
		End If
		
	End Sub
	''' <summary>
	''' Gets a VU change from MSUDeltaAsVU, given the second box and then the first. It converts the
	''' second box's MSUs to VUs rounded up, adds that change, and shows the whole MSUs of the
	''' result.
	''' </summary>
	Public Sub calcMSUPlusMSUToVUandMSU(ByRef txtXXX1_Input As System.Windows.Forms.TextBox, ByRef txtXXX2_Input As System.Windows.Forms.TextBox, ByRef lblVU_Output As System.Windows.Forms.Label, ByRef lblXXX_Output As System.Windows.Forms.Label)
		'----- VARIABLES -----
		' Int => Integer value
		' Dbl => Double/refineable value
		' _1  => First/main value
		' _2  => Second/addition value
		' _C  => Combined variable
		' _Delta => Change in value
		Dim Int_Delta As Integer
		Dim Dbl_2 As Object
		Dim Dbl_C As Double
		
		' The VU label is written first and then read back as Int_Delta, so MSUDeltaAsVU must
		' return text that CInt can parse, and these two lines must stay in this order.
		lblVU_Output.Text = MSUDeltaAsVU(txtXXX2_Input.Text, txtXXX1_Input.Text, cboConversionType.Text)
		Int_Delta = CInt(lblVU_Output.Text)
		' Dbl_2 is Object, so with Option Strict Off the arithmetic below is late bound. Any
		' fraction is rounded up to the next whole VU; e.g. 7.2 becomes 8.
		Dbl_2 = MSU2VU(txtXXX2_Input.Text, cboConversionType.Text)
		If Dbl_2 - Int(CDbl(Dbl_2)) > 0 Then
			Dbl_2 = Int(CDbl(Dbl_2)) + 1
		End If
		' Continuing the example, a Dbl_2 of 8 and a delta of 3 pass "11" to VU2MSU, and only the
		' whole part of the result is shown.
		Dbl_C = Int(VU2MSU(CStr(Dbl_2 + Int_Delta), cboConversionType.Text, "0"))
		lblXXX_Output.Text = CStr(Dbl_C)
	End Sub
	
	
	
	
	
	
	''' <summary>
	''' Autosizes the first five columns, spreads the remaining width of lstslope over columns 0, 3
	''' and 4, then positions lblMSU over column 2.
	''' </summary>
	Private Sub resizelstSlope()
		Dim Adjustment As Double
		Dim ScrollAdjustment As Double
		Dim ColumnAdjustment As Integer
		Dim TargetWidth As Integer
		Dim i As Integer
		
		
		' Four pixels of the list width are held back. Another 24 are held back once the list has
		' nine or more items.
		TargetWidth = lstslope.Width - 4
		ScrollAdjustment = TargetWidth - 24
		
		ResizeColumn(lstslope, 0, LVSCW_AUTOSIZE)
		ResizeColumn(lstslope, 1, LVSCW_AUTOSIZE)
		ResizeColumn(lstslope, 2, LVSCW_AUTOSIZE)
		ResizeColumn(lstslope, 3, LVSCW_AUTOSIZE)
		ResizeColumn(lstslope, 4, LVSCW_AUTOSIZE)
		
		If lstslope.Items.Count < 9 Then
			Adjustment = TargetWidth
		Else
			Adjustment = ScrollAdjustment
		End If
		
		' Subtracts the width of every column, not only the five autosized ones, leaving the spare
		' pixels; the result is negative when the columns already overflow.
		For i = 0 To lstslope.Columns.Count - 1
			Adjustment = Adjustment - lstslope.Columns.Item(i).Width
		Next i
		
		' Assigning the Double quotient to an Integer rounds to nearest, which can overshoot, so
		' the check below steps down by one. E.g. an Adjustment of 20 gives 7; 21 exceeds 20, so 6
		' is used and 2 pixels stay spare.
		ColumnAdjustment = Adjustment / 3
		
		If (ColumnAdjustment * 3) > Adjustment Then
			ColumnAdjustment = ColumnAdjustment - 1
		End If
		
		lstslope.Columns.Item(0).Width = lstslope.Columns.Item(0).Width + ColumnAdjustment
		lstslope.Columns.Item(3).Width = lstslope.Columns.Item(3).Width + ColumnAdjustment
		lstslope.Columns.Item(4).Width = lstslope.Columns.Item(4).Width + ColumnAdjustment
		' Centres lblMSU on column 2: the list's left edge, plus the widths of columns 0 and 1,
		' plus half of column 2, minus half the label width. E.g. X 10, widths 100, 50 and 80, and
		' a 40-wide label give 180. This must run after column 0 is widened.
		lblMSU.Left = lstslope.Location.X + lstslope.Columns.Item(0).Width + lstslope.Columns.Item(1).Width + (lstslope.Columns.Item(2).Width / 2) - lblMSU.Width / 2
	End Sub
	
	
	''' <summary>
	''' Writes the LVSCW constant itself into the column's Width rather than a pixel count; a How
	''' matching neither constant leaves the column unchanged.
	''' </summary>
	Public Sub ResizeColumn(ByRef lv As System.Windows.Forms.ListView, ByVal ColToAdjust As Integer, ByVal How As Integer)
		If How = LVSCW_AUTOSIZE Then
			lv.Columns.Item(ColToAdjust).Width = LVSCW_AUTOSIZE
		End If
		
		If How = LVSCW_AUTOSIZE_USEHEADER Then
			lv.Columns.Item(ColToAdjust).Width = LVSCW_AUTOSIZE_USEHEADER
		End If
	End Sub
End Class
