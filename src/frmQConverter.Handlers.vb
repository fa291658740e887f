' These handlers run a unit converter form: values typed into text boxes are converted to or from
' VU under the slope type chosen in cboConversionType, and each result is written into a paired
' label. The Load handler fills the combo box, preselects a slope, and sets bChange True only at
' its very end; each TextChanged handler converts only while bChange is True. Each TextChanged
' handler passes its boxes to a small set of shared helpers, which check the input with
' integerCheck, read the combo text and call a conversion routine, returning "ERR" when a check
' fails. Click handlers select all of a box's text so that typing replaces the old value. Each
' menu Popup handler forwards to the matching Click handler.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class frmQConverter
	Inherits System.Windows.Forms.Form
	
	Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
		Me.Close()
	End Sub
	
	''' <summary>
	''' Builds the slope list, chooses the starting slope, and then turns on conversion in the
	''' TextChanged handlers.
	''' </summary>
	Private Sub frmQConverter_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim col As VB.Collection
		Dim i As Short
		
		Dim SlopeType As String
		Dim qSlopeType As Object
		Dim holdSlope As String

		col = New VB.Collection
		' GetSlopeTypes fills the new collection that is passed to it, and the loop below reads
		' from that same collection.
		Call GetSlopeTypes(col)

		' Adds the placeholder as item 0, so the real slope types start at index 1. Index 0 is
		' also what is left selected when no slope matches.
		Call cboConversionType.Items.Add(SELECTSLOPENAME)
		
		' qSlopeType is an Object because For Each over a VB.Collection yields Object; Option
		' Strict Off lets the next line assign it to a String.
		For Each qSlopeType In col
			SlopeType = qSlopeType
			cboConversionType.Items.Add(SlopeType)
		Next qSlopeType
		
		If cboConversionType.Items.Count > 0 Then
			If gLICSWO <> "" Then
				' findSlope's result is compared below against the combo's Text, so it must match
				' an added slope name exactly.
				holdSlope = findSlope(gLICSWO, gLICEE)
				' Walks the list from the last entry to the first and selects each one in turn.
				For i = cboConversionType.Items.Count To 1 Step -1
					' Setting SelectedIndex changes cboConversionType.Text, and the next line
					' compares that Text. Example with items {placeholder, A, B} and holdSlope
					' "A": i=3 selects B, then i=2 selects A, which matches. If nothing matches,
					' the loop ends at i=1 with the placeholder selected.
					cboConversionType.SelectedIndex = i - 1
					If holdSlope = cboConversionType.Text Then
						' Setting i to 0 ends the loop. Next lowers i to -1, which fails the "To
						' 1" test, so the matching entry stays selected.
						i = 0
						
					End If
				Next
			Else
				' With gLICSWO empty, no search runs and the placeholder is selected.
				cboConversionType.SelectedIndex = 0
				
			End If
		End If
		
		' Every TextChanged handler below does nothing until this flag is True.
		bChange = True

	End Sub
	
	''' <summary>
	''' Opening this menu does the same thing as clicking it.
	''' </summary>
	Public Sub mnuAbout_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAbout.Popup
		mnuAbout_Click(eventSender, eventArgs)
	End Sub

	Public Sub mnuAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAbout.Click
		Dim aboutForm As New frmAbout
		aboutForm.ShowDialog()
		
	End Sub
	
	Public Sub mnuHowDoI_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHowDoI.Popup
		mnuHowDoI_Click(eventSender, eventArgs)
	End Sub

	Public Sub mnuHowDoI_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHowDoI.Click
		On Error GoTo ErrHndlr
		
		' Opens the help topic named here; any error raised goes to ErrHndlr.
		ShowContextHelp(Me, "IDH_VUCO_HOWDOIS.htm")
		
		Exit Sub
		
' ErrorMsg receives the error number as text, the description and a fixed location label, and the
' handler then ends.
ErrHndlr:
		
		ErrorMsg(CStr(Err.Number), Err.Description, "frmmain.mnuIndex_Click", "")
		
	End Sub
	
	Public Sub mnuIndex_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuIndex.Popup
		mnuIndex_Click(eventSender, eventArgs)
	End Sub

	Public Sub mnuIndex_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuIndex.Click
		On Error GoTo ErrHndlr
		' Builds the help file path from the running assembly's folder. Left keeps everything up
		' to and including the last backslash, then HELPFILE is appended. Example:
		' "C:\App\prog.exe" has its last "\" at position 7, giving "C:\App\" & HELPFILE. Help
		' opens at the table of contents.
		System.Windows.Forms.Help.ShowHelp(Me, VB.Left(System.Reflection.Assembly.GetExecutingAssembly.Location, InStrRev(System.Reflection.Assembly.GetExecutingAssembly.Location, "\")) & HELPFILE, System.Windows.Forms.HelpNavigator.TableOfContents)
		Exit Sub
		
ErrHndlr:
		
		ErrorMsg(CStr(Err.Number), Err.Description, "frmmain.mnuIndex_Click", "")
		
	End Sub
	
	Public Sub mnuWindowHelp_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuWindowHelp.Popup
		mnuWindowHelp_Click(eventSender, eventArgs)
	End Sub

	Public Sub mnuWindowHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuWindowHelp.Click
		On Error GoTo ErrHndlr
		
		ShowContextHelp(Me, "IDH_VUCO_WINDOW.htm")
		
		Exit Sub
		
ErrHndlr:
		
		ErrorMsg(CStr(Err.Number), Err.Description, "frmmain.mnuIndex_Click", "")
		
	End Sub
	
	''' <summary>
	''' Runs on every edit, so the label follows each keystroke, including "ERR" for partly typed or
	''' invalid text.
	''' </summary>
	Private Sub txtMSUtoVU_MSU_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMSUtoVU_MSU.TextChanged
		If bChange = True Then
			lblMSUtoVU_VU.Text = XXXtoVU(txtMSUtoVU_MSU)
		End If
	End Sub

	Private Sub txtMSUtoVU_MSU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMSUtoVU_MSU.Click
		' Selecting the whole text on click means the next key typed replaces the value instead of
		' adding to it.
		txtMSUtoVU_MSU.SelectionStart = 0
		txtMSUtoVU_MSU.SelectionLength = Len(txtMSUtoVU_MSU.Text)
	End Sub
	
	Private Sub txtMSGtoVU_MSG_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMSGtoVU_MSG.TextChanged
		If bChange = True Then
			lblMSGtoVU_VU.Text = XXXtoVU(txtMSGtoVU_MSG)
		End If
	End Sub

	Private Sub txtMSGtoVU_MSG_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMSGtoVU_MSG.Click
		txtMSGtoVU_MSG.SelectionStart = 0
		txtMSGtoVU_MSG.SelectionLength = Len(txtMSGtoVU_MSG.Text)
	End Sub

	Private Sub txtENGtoVU_ENG_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtENGtoVU_ENG.TextChanged
		If bChange = True Then
			lblENGtoVU_VU.Text = XXXtoVU(txtENGtoVU_ENG)
		End If
	End Sub

	Private Sub txtENGtoVU_ENG_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtENGtoVU_ENG.Click
		txtENGtoVU_ENG.SelectionStart = 0
		txtENGtoVU_ENG.SelectionLength = Len(txtENGtoVU_ENG.Text)
	End Sub

	Private Sub txtUSRtoVU_USR_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtUSRtoVU_USR.TextChanged
		If bChange = True Then
			lblUSRtoVU_VU.Text = XXXtoVU(txtUSRtoVU_USR)
		End If
	End Sub

	Private Sub txtUSRtoVU_USR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtUSRtoVU_USR.Click
		txtUSRtoVU_USR.SelectionStart = 0
		txtUSRtoVU_USR.SelectionLength = Len(txtUSRtoVU_USR.Text)
	End Sub

	''' <summary>
	''' Shared by the MSU, MSG, ENG and USR to-VU boxes. Only the box text and the combo's slope
	''' type reach MSU2VU, so the unit kind of a box is not passed. The result is rounded up to a
	''' whole number.
	''' </summary>
	Private Function XXXtoVU(ByRef txtValue As System.Windows.Forms.TextBox) As String
		Dim DataValue As Decimal
		Dim sSlopeType, sValue As String
		' If integerCheck fails, no conversion runs and the label shows "ERR".
		If integerCheck(txtValue, "", "0", True) = True Then
			sValue = txtValue.Text
			sSlopeType = cboConversionType.Text
			DataValue = MSU2VU(sValue, sSlopeType)

			' This rounds up to the next whole number. Example: 12.3 gives Int 12, and 0.3 > 0, so
			' the result is 13. For a whole 12, the difference is 0 and 12 stays. For -2.5, Int
			' gives -3, and the difference 0.5 > 0 gives -2.
			If DataValue - Int(DataValue) > 0 Then DataValue = Int(DataValue) + 1
			XXXtoVU = CStr(DataValue)
		Else
			XXXtoVU = "ERR"

		End If


	End Function

	''' <summary>
	''' Each VU-to-unit box sends its own text through VUtoXXX into its paired label.
	''' </summary>
	Private Sub txtVUtoMSU_VU_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUtoMSU_VU.TextChanged
		If bChange = True Then
			lblVUtoMSU_MSU.Text = VUtoXXX(txtVUtoMSU_VU)
		End If
	End Sub

	Private Sub txtVUtoMSU_VU_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUtoMSU_VU.Click
		txtVUtoMSU_VU.SelectionStart = 0
		txtVUtoMSU_VU.SelectionLength = Len(txtVUtoMSU_VU.Text)
	End Sub

	Private Sub txtVUtoMSG_VU_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUtoMSG_VU.TextChanged
		If bChange = True Then
			lblVUtoMSG_MSG.Text = VUtoXXX(txtVUtoMSG_VU)
		End If
	End Sub

	Private Sub txtVUtoMSG_VU_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUtoMSG_VU.Click
		txtVUtoMSG_VU.SelectionStart = 0
		txtVUtoMSG_VU.SelectionLength = Len(txtVUtoMSG_VU.Text)
	End Sub

	Private Sub txtVUtoENG_VU_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUtoENG_VU.TextChanged
		If bChange = True Then
			lblVUtoENG_ENG.Text = VUtoXXX(txtVUtoENG_VU)
		End If
	End Sub

	Private Sub txtVUtoENG_VU_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUtoENG_VU.Click
		txtVUtoENG_VU.SelectionStart = 0
		txtVUtoENG_VU.SelectionLength = Len(txtVUtoENG_VU.Text)
	End Sub

	Private Sub txtVUtoUSR_VU_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUtoUSR_VU.TextChanged
		If bChange = True Then
			lblVUtoUSR_USR.Text = VUtoXXX(txtVUtoUSR_VU)
		End If
	End Sub

	Private Sub txtVUtoUSR_VU_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUtoUSR_VU.Click
		txtVUtoUSR_VU.SelectionStart = 0
		txtVUtoUSR_VU.SelectionLength = Len(txtVUtoUSR_VU.Text)
	End Sub

	''' <summary>
	''' Converts a VU box value through VU2MSU under the selected slope and rounds the result down,
	''' the opposite direction from XXXtoVU.
	''' </summary>
	Private Function VUtoXXX(ByRef txtValue As System.Windows.Forms.TextBox) As String

		Dim sMSUValue, sVUValue, sSlopeType As String
		Dim DataValue As Decimal

		If integerCheck(txtValue, "", "0", True) = True Then
			sVUValue = txtValue.Text
			sSlopeType = cboConversionType.Text
			' The third argument to VU2MSU starts as "0". Only the returned Decimal is used for
			' the result here.
			sMSUValue = "0"
			DataValue = VU2MSU(sVUValue, sSlopeType, sMSUValue)

			' Int rounds toward minus infinity. Example: 7.9 shows as 7 and -1.5 as -2, whereas
			' XXXtoVU would show 8 for 7.9.
			VUtoXXX = CStr(Int(DataValue))
		Else
			VUtoXXX = "ERR"
		End If


	End Function

	''' <summary>
	''' The VU box and the unit box of this pair both write to the same output label, so editing
	''' either one recomputes it.
	''' </summary>
	Private Sub txtVUandMSUtoMSU_VUinput_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUandMSUtoMSU_VUinput.TextChanged
		If bChange = True Then
			lblVUandMSUtoMSU_MSUOutput.Text = VUandXXXtoXXX_VUinput(txtVUandMSUtoMSU_VUinput, txtVUandMSUtoMSU_MSUinput)
		End If
	End Sub

	Private Sub txtVUandMSUtoMSU_VUinput_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUandMSUtoMSU_VUinput.Click
		txtVUandMSUtoMSU_VUinput.SelectionStart = 0
		txtVUandMSUtoMSU_VUinput.SelectionLength = Len(txtVUandMSUtoMSU_VUinput.Text)
	End Sub

	Private Sub txtVUandMSGtoMSG_VUinput_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUandMSGtoMSG_VUinput.TextChanged
		If bChange = True Then
			lblVUandMSGtoMSG_MSGOutput.Text = VUandXXXtoXXX_VUinput(txtVUandMSGtoMSG_VUinput, txtVUandMSGtoMSG_MSGinput)
		End If
	End Sub

	Private Sub txtVUandMSGtoMSG_VUinput_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUandMSGtoMSG_VUinput.Click
		txtVUandMSGtoMSG_VUinput.SelectionStart = 0
		txtVUandMSGtoMSG_VUinput.SelectionLength = Len(txtVUandMSGtoMSG_VUinput.Text)
	End Sub

	Private Sub txtVUandENGtoENG_VUinput_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUandENGtoENG_VUinput.TextChanged
		If bChange = True Then
			lblVUandENGtoENG_ENGOutput.Text = VUandXXXtoXXX_VUinput(txtVUandENGtoENG_VUinput, txtVUandENGtoENG_ENGinput)
		End If
	End Sub

	Private Sub txtVUandENGtoENG_VUinput_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUandENGtoENG_VUinput.Click
		txtVUandENGtoENG_VUinput.SelectionStart = 0
		txtVUandENGtoENG_VUinput.SelectionLength = Len(txtVUandENGtoENG_VUinput.Text)
	End Sub

	Private Sub txtVUandUSRtoUSR_VUinput_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUandUSRtoUSR_VUinput.TextChanged
		If bChange = True Then
			lblVUandUSRtoUSR_USROutput.Text = VUandXXXtoXXX_VUinput(txtVUandUSRtoUSR_VUinput, txtVUandUSRtoUSR_USRinput)
		End If
	End Sub

	Private Sub txtVUandUSRtoUSR_VUinput_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUandUSRtoUSR_VUinput.Click
		txtVUandUSRtoUSR_VUinput.SelectionStart = 0
		txtVUandUSRtoUSR_VUinput.SelectionLength = Len(txtVUandUSRtoUSR_VUinput.Text)
	End Sub

	''' <summary>
	''' Called when the VU box of a pair changes, so the VU box is checked first. On the first
	''' failed check, focus moves to that box and "ERR" is returned. If both pass, the texts and
	''' slope go to MSUFromMSUPlusVU, and its result is returned as is, with no rounding.
	''' </summary>
	Private Function VUandXXXtoXXX_VUinput(ByRef txtVU_Input As System.Windows.Forms.TextBox, ByRef txtXXX_Input As System.Windows.Forms.TextBox) As String
		Dim sVUValue As String
		Dim sMSUValue As String
		Dim sSlopeType As String
		If integerCheck(txtVU_Input, "", "0", True) = True Then
			If integerCheck(txtXXX_Input, "", "0", True) = True Then
				sMSUValue = txtXXX_Input.Text
				sVUValue = txtVU_Input.Text
				sSlopeType = cboConversionType.Text
				VUandXXXtoXXX_VUinput = MSUFromMSUPlusVU(sMSUValue, sVUValue, sSlopeType)
			Else
				' The VU value passed, so the other box is the invalid one and receives the focus.
				txtXXX_Input.Focus()
				VUandXXXtoXXX_VUinput = "ERR"
				Exit Function
			End If
		Else
			' The edited VU box failed its check, so focus returns to it and the other box is not
			' checked.
			txtVU_Input.Focus()
			VUandXXXtoXXX_VUinput = "ERR"
			Exit Function
		End If
	End Function

	''' <summary>
	''' Uses the _XXXinput variant, which checks the box just edited first. Focus therefore lands on
	''' this box when its own value is invalid.
	''' </summary>
	Private Sub txtVUandMSUtoMSU_MSUinput_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUandMSUtoMSU_MSUinput.TextChanged
		If bChange = True Then
			lblVUandMSUtoMSU_MSUOutput.Text = VUandXXXtoXXX_XXXinput(txtVUandMSUtoMSU_VUinput, txtVUandMSUtoMSU_MSUinput)
		End If
	End Sub

	Private Sub txtVUandMSUtoMSU_MSUinput_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUandMSUtoMSU_MSUinput.Click
		txtVUandMSUtoMSU_MSUinput.SelectionStart = 0
		txtVUandMSUtoMSU_MSUinput.SelectionLength = Len(txtVUandMSUtoMSU_MSUinput.Text)
	End Sub

	Private Sub txtVUandMSGtoMSG_MSGinput_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUandMSGtoMSG_MSGinput.TextChanged
		If bChange = True Then
			lblVUandMSGtoMSG_MSGOutput.Text = VUandXXXtoXXX_XXXinput(txtVUandMSGtoMSG_VUinput, txtVUandMSGtoMSG_MSGinput)
		End If
	End Sub

	Private Sub txtVUandMSGtoMSG_MSGinput_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUandMSGtoMSG_MSGinput.Click
		txtVUandMSGtoMSG_MSGinput.SelectionStart = 0
		txtVUandMSGtoMSG_MSGinput.SelectionLength = Len(txtVUandMSGtoMSG_MSGinput.Text)
	End Sub

	Private Sub txtVUandENGtoENG_ENGinput_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUandENGtoENG_ENGinput.TextChanged
		If bChange = True Then
			lblVUandENGtoENG_ENGOutput.Text = VUandXXXtoXXX_XXXinput(txtVUandENGtoENG_VUinput, txtVUandENGtoENG_ENGinput)
		End If
	End Sub

	Private Sub txtVUandENGtoENG_ENGinput_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUandENGtoENG_ENGinput.Click
		txtVUandENGtoENG_ENGinput.SelectionStart = 0
		txtVUandENGtoENG_ENGinput.SelectionLength = Len(txtVUandENGtoENG_ENGinput.Text)
	End Sub

	Private Sub txtVUandUSRtoUSR_USRinput_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUandUSRtoUSR_USRinput.TextChanged
		If bChange = True Then
			lblVUandUSRtoUSR_USROutput.Text = VUandXXXtoXXX_XXXinput(txtVUandUSRtoUSR_VUinput, txtVUandUSRtoUSR_USRinput)
		End If
	End Sub

	Private Sub txtVUandUSRtoUSR_USRinput_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtVUandUSRtoUSR_USRinput.Click
		txtVUandUSRtoUSR_USRinput.SelectionStart = 0
		txtVUandUSRtoUSR_USRinput.SelectionLength = Len(txtVUandUSRtoUSR_USRinput.Text)
	End Sub

	''' <summary>
	''' Mirrors VUandXXXtoXXX_VUinput, but checks the unit box before the VU box. The box that
	''' triggered the change gets focus first when it is invalid. The arguments reach
	''' MSUFromMSUPlusVU in the same order as in the other variant.
	''' </summary>
	Private Function VUandXXXtoXXX_XXXinput(ByRef txtVU_Input As System.Windows.Forms.TextBox, ByRef txtXXX_Input As System.Windows.Forms.TextBox) As String
		Dim sVUValue As String
		Dim sMSUValue As String
		Dim sSlopeType As String
		If integerCheck(txtXXX_Input, "", "0", True) = True Then
			If integerCheck(txtVU_Input, "", "0", True) = True Then
				sMSUValue = txtXXX_Input.Text
				sVUValue = txtVU_Input.Text
				sSlopeType = cboConversionType.Text
				VUandXXXtoXXX_XXXinput = MSUFromMSUPlusVU(sMSUValue, sVUValue, sSlopeType)
			Else
				' The unit value passed, so the VU box is the invalid one.
				txtVU_Input.Focus()
				VUandXXXtoXXX_XXXinput = "ERR"
				Exit Function
			End If
		Else
			txtXXX_Input.Focus()
			VUandXXXtoXXX_XXXinput = "ERR"
			Exit Function
		End If
	End Function

	''' <summary>
	''' XXXandXXXtoVU_XXXAsinput is called as a statement and receives both input boxes and both
	''' output labels. It writes the labels itself instead of returning a value.
	''' </summary>
	Private Sub txtMSUandMSUtoVU_MSUInput1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMSUandMSUtoVU_MSUInput1.TextChanged
		If bChange = True Then
			' The Input1 and Input2 handlers of a pair pass the same four controls in the same
			' order, so editing either box gives the same recomputation.
			XXXandXXXtoVU_XXXAsinput(txtMSUandMSUtoVU_MSUInput1, txtMSUandMSUtoVU_MSUInput2, lblMSUandMSUtoVU_VUOutput, lblMSUandMSUtoVU_MSUOutput)
		End If
	End Sub

	Private Sub txtMSUandMSUtoVU_MSUInput1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMSUandMSUtoVU_MSUInput1.Click
		txtMSUandMSUtoVU_MSUInput1.SelectionStart = 0
		txtMSUandMSUtoVU_MSUInput1.SelectionLength = Len(txtMSUandMSUtoVU_MSUInput1.Text)
	End Sub

	Private Sub txtMSGandMSGtoVU_MSGInput1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMSGandMSGtoVU_MSGInput1.TextChanged
		If bChange = True Then
			XXXandXXXtoVU_XXXAsinput(txtMSGandMSGtoVU_MSGInput1, txtMSGandMSGtoVU_MSGInput2, lblMSGandMSGtoVU_VUOutput, lblMSGandMSGtoVU_MSGOutput)
		End If
	End Sub

	Private Sub txtMSGandMSGtoVU_MSGInput1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMSGandMSGtoVU_MSGInput1.Click
		txtMSGandMSGtoVU_MSGInput1.SelectionStart = 0
		txtMSGandMSGtoVU_MSGInput1.SelectionLength = Len(txtMSGandMSGtoVU_MSGInput1.Text)
	End Sub

	Private Sub txtENGandENGtoVU_ENGInput1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtENGandENGtoVU_ENGInput1.TextChanged
		If bChange = True Then
			XXXandXXXtoVU_XXXAsinput(txtENGandENGtoVU_ENGInput1, txtENGandENGtoVU_ENGInput2, lblENGandENGtoVU_VUOutput, lblENGandENGtoVU_ENGOutput)
		End If
	End Sub

	Private Sub txtENGandENGtoVU_ENGInput1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtENGandENGtoVU_ENGInput1.Click
		txtENGandENGtoVU_ENGInput1.SelectionStart = 0
		txtENGandENGtoVU_ENGInput1.SelectionLength = Len(txtENGandENGtoVU_ENGInput1.Text)
	End Sub

	Private Sub txtUSRandUSRtoVU_USRInput1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtUSRandUSRtoVU_USRInput1.TextChanged
		If bChange = True Then
			XXXandXXXtoVU_XXXAsinput(txtUSRandUSRtoVU_USRInput1, txtUSRandUSRtoVU_USRInput2, lblUSRandUSRtoVU_VUOutput, lblUSRandUSRtoVU_USROutput)
		End If
	End Sub

	Private Sub txtUSRandUSRtoVU_USRInput1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtUSRandUSRtoVU_USRInput1.Click
		txtUSRandUSRtoVU_USRInput1.SelectionStart = 0
		txtUSRandUSRtoVU_USRInput1.SelectionLength = Len(txtUSRandUSRtoVU_USRInput1.Text)
	End Sub

	''' <summary>
	''' Same call as the Input1 handler of this pair; only the box that raised the event differs.
	''' </summary>
	Private Sub txtMSUandMSUtoVU_MSUInput2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMSUandMSUtoVU_MSUInput2.TextChanged
		If bChange = True Then
			XXXandXXXtoVU_XXXAsinput(txtMSUandMSUtoVU_MSUInput1, txtMSUandMSUtoVU_MSUInput2, lblMSUandMSUtoVU_VUOutput, lblMSUandMSUtoVU_MSUOutput)
		End If
	End Sub

	''' <summary>
	''' Selects all the text, like every other input box, so a new value replaces the old one.
	''' </summary>
	Private Sub txtMSUandMSUtoVU_MSUInput2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMSUandMSUtoVU_MSUInput2.Click
		txtMSUandMSUtoVU_MSUInput2.SelectionStart = 0
		txtMSUandMSUtoVU_MSUInput2.SelectionLength = Len(txtMSUandMSUtoVU_MSUInput2.Text)
	End Sub

	''' <summary>
	''' Uses the same argument order as txtMSGandMSGtoVU_MSGInput1_TextChanged, so both MSG boxes
	''' refresh the same two labels.
	''' </summary>
	Private Sub txtMSGandMSGtoVU_MSGInput2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMSGandMSGtoVU_MSGInput2.TextChanged
		If bChange = True Then
			XXXandXXXtoVU_XXXAsinput(txtMSGandMSGtoVU_MSGInput1, txtMSGandMSGtoVU_MSGInput2, lblMSGandMSGtoVU_VUOutput, lblMSGandMSGtoVU_MSGOutput)
		End If
	End Sub

End Class
