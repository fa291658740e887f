''' <summary>
''' Converts between MSU counts and VU using a tiered slope table filled by GetSlope: column 1 of
''' each row is the first MSU (or procs) value of a tier and column 2 is that tier's rate. MSU2VU
''' and VU2MSU walk the tiers in order, filling each tier's width at its rate and putting whatever
''' is left on the last tier. MSUDeltaAsVU, MSUFromMSUPlusVU and totalVUEntitlement chain these two
''' conversions, rounding VU up and MSUs down to whole numbers. Other functions check whole-number
''' input in a TextBox, prorate charges and map procs and quantity to VU with the same table. Most
''' functions report errors through ErrorMsg and return zero, and several overwrite the caller's
''' ByRef string variables.
''' </summary>
Module ModMath
	''' <summary>
	''' Tier width is start(i+1) minus start(i). With tier starts 1 and 101 and rates 2 and 1, an
	''' input of 150 fills tier 1 (100 × 2 = 200) and puts the remaining 50 on the last tier (50 ×
	''' 1). The result is 250. Non-numeric input returns 0.
	''' </summary>
	Function MSU2VU(ByRef MSUInput As String, ByRef sSlopeSet As String) As Decimal
		On Error GoTo ErrorRoutine
		
		Dim iCounter As Short
		Dim vSlopeValues As Array
		Dim vuRunTotal As Decimal
		Dim msuUsed As Decimal
		Dim msuAvailableInTier As Decimal
		Dim msuBase As Decimal
		Dim msuRemaining As Decimal
		Dim iTiers As Short
		
		
		If IsNumeric(MSUInput) Then 
			Call GetSlope(vSlopeValues, sSlopeSet, iTiers)
			msuBase = CDbl(MSUInput)
			msuRemaining = msuBase
			iCounter = 1
			Do While msuRemaining > 0 And iCounter <= iTiers
				' The last tier has no upper bound, so it takes all remaining MSUs.
				If msuRemaining > 0 And iCounter = iTiers Then 
					vuRunTotal = vuRunTotal + msuRemaining * vSlopeValues(iTiers, 2)
				Else
					' This is the remainder minus the current tier's width, which is the amount
					' that would spill into later tiers.
					msuAvailableInTier = msuRemaining - (vSlopeValues(iCounter + 1, 1) - 1) + (vSlopeValues(iCounter, 1) - 1)
					' A spill under 1 keeps the whole remainder in this tier. For example, 100.5
					' against a width of 100 charges all 100.5 at tier 1's rate.
					If msuAvailableInTier < 1 Then
						msuUsed = msuRemaining
					Else
						msuUsed = (vSlopeValues(iCounter + 1, 1) - 1) - (vSlopeValues(iCounter, 1) - 1)
					End If
					
					msuRemaining = msuRemaining - msuUsed
					vuRunTotal = vuRunTotal + msuUsed * vSlopeValues(iCounter, 2)
				End If
				iCounter = iCounter + 1
			Loop
			
			
			MSU2VU = vuRunTotal
		Else
			MSU2VU = 0
		End If
		Exit Function
		
ErrorRoutine: 
		Call ErrorMsg(CStr(Err.Number), Err.Description, "ModMath.MSU2VU", "Returning a result of zero.")
		MSU2VU = 0
		
	End Function
	''' <summary>
	''' Inverse of MSU2VU, starting from BaseMSUs already held. With starts 1 and 101, rates 2 and
	''' 1, VU 250 and base 0, tier 1 holds 2 × 100 = 200 VU, which is 100 MSUs. The remaining 50 VU
	''' go to the last tier as 50 MSUs, so the result is base + 150.
	''' </summary>
	Function VU2MSU(ByRef VUInput As String, ByRef sSlopeSet As String, Optional ByRef BaseMSUs As String = "0") As Decimal
		On Error GoTo ErrorRoutine
		
		Dim iCurrentTier As Short
		Dim vMsuVu As Array
		Dim msuUsedInTier As Decimal
		Dim vuConverted As Decimal
		Dim vuRun As Decimal
		Dim msuBase As Decimal
		Dim iTiers As Short
		
		' Blank inputs are treated as zero, and this also changes the caller's variable when one
		' was passed.
		If VUInput = "" Then VUInput = 0
		If BaseMSUs = "" Then BaseMSUs = 0
		
		If IsNumeric(VUInput) And IsNumeric(BaseMSUs) Then 
			Call GetSlope(vMsuVu, sSlopeSet, iTiers)
			vuRun = CDbl(VUInput)
			msuBase = CDbl(BaseMSUs)
			vuConverted = vuRun
			
			iCurrentTier = 1
			Do While vuConverted > 0 And iCurrentTier <= iTiers
				If vuConverted > 0 And iCurrentTier = iTiers Then 
					msuBase = msuBase + vuConverted / vMsuVu(iTiers, 2)
				Else
					' The tier is filled from its own floor or from BaseMSUs, whichever is higher,
					' so the capacity already used by the base is skipped.
					msuUsedInTier = vMsuVu(iCurrentTier, 1) - 1
					If BaseMSUs > CDbl(msuUsedInTier) Then msuUsedInTier = CDbl(BaseMSUs)
					
					' This is the remaining capacity of the tier converted into VU.
					msuUsedInTier = (vMsuVu(iCurrentTier, 2) * ((vMsuVu(iCurrentTier + 1, 1) - 1) - msuUsedInTier))
					
					' The capacity is capped at the VU still unconverted. It becomes negative when
					' the base lies past this tier's end, so it is clamped to 0.
					If msuUsedInTier > vuConverted Then msuUsedInTier = vuConverted
					If msuUsedInTier < 0 Then msuUsedInTier = 0
					vuConverted = vuConverted - msuUsedInTier
					msuBase = msuBase + msuUsedInTier / vMsuVu(iCurrentTier, 2)
				End If
				iCurrentTier = iCurrentTier + 1
			Loop
			
			VU2MSU = System.Math.Round(msuBase, 9)
		Else
			VU2MSU = 0
		End If
		Exit Function
		
ErrorRoutine: 
		Call ErrorMsg(CStr(Err.Number), Err.Description, "ModMath.VU2MSU", "Returning a result of zero.")
		VU2MSU = 0
		
	End Function
	''' <summary>
	''' Both totals are rounded up to whole VU before subtracting.
	''' </summary>
	Function MSUDeltaAsVU(ByRef sBaseMSU As String, ByRef sAddedMSU As String, ByRef sSlopeSet As String) As String
		'Purpose: To Evaluate the amount of VU is gained by adding
		'           the new MSU to the previous amount (share purchases)
		On Error GoTo ErrorRoutine
		
		Dim lNewVU As Decimal
		Dim lPreviousVU As Integer
		Dim lNewNowVU As Integer
		
		lNewVU = MSU2VU(CStr(Val(sAddedMSU) + Val(sBaseMSU)), sSlopeSet)
		
		' Convert.ToInt32 rounds to the nearest value, and the check below bumps it up, which
		' gives a ceiling. For example, 12.3 becomes 12 and then 13, while 12.7 becomes 13 and
		' stays 13.
		lNewNowVU = System.Convert.ToInt32(lNewVU)
		If lNewVU > lNewNowVU Then lNewNowVU = lNewNowVU + 1
		
		lNewVU = MSU2VU(sBaseMSU, sSlopeSet)
		
		lPreviousVU = System.Convert.ToInt32(lNewVU)
		If lNewVU > lPreviousVU Then lPreviousVU = lPreviousVU + 1
		
		MSUDeltaAsVU = CStr(lNewNowVU - lPreviousVU)
		Exit Function
		
ErrorRoutine: 
		Call ErrorMsg(CStr(Err.Number), Err.Description, "ModMath.MSUDeltaAsVU", "Returning a result of zero.")
		MSUDeltaAsVU = 0
		
	End Function
	''' <summary>
	''' Returns the whole MSUs whose VU equals the VU of sInitMSUs plus sAdjustedVU. If both inputs
	''' are at most 0, it returns "0". If the added VU is 0, it returns sInitMSUs unchanged.
	''' </summary>
	Function MSUFromMSUPlusVU(ByRef sInitMSUs As String, ByRef sAddedVU As String, ByRef sSlopeSet As String) As String
		On Error GoTo ErrorRoutine
		Dim cNewMSUs As Decimal
		Dim iNewMSUs As Integer
		
		sInitMSUs = BlankPlusMinus(sInitMSUs)
		sAddedVU = BlankPlusMinus(sAddedVU)
		If CInt(sInitMSUs) <= 0 And CInt(sAddedVU) <= 0 Then
			MSUFromMSUPlusVU = "0"
		ElseIf CInt(sAddedVU) = 0 Then 
			MSUFromMSUPlusVU = sInitMSUs
		Else
			' MSUs are turned into VU by totalVUEntitlement, and that total is converted back to
			' MSUs from a base of 0.
			cNewMSUs = VU2MSU(CStr(totalVUEntitlement("0", sInitMSUs, "0", sAddedVU, "0", sSlopeSet)), sSlopeSet, "0")
			iNewMSUs = System.Convert.ToInt32(cNewMSUs)
			' This floors the result: 149.6 rounds to 150, which is more than 149.6, so the result
			' is 149.
			If iNewMSUs > cNewMSUs Then iNewMSUs = iNewMSUs - 1
			MSUFromMSUPlusVU = CStr(iNewMSUs)
		End If
		Exit Function
		
ErrorRoutine: 
		Call ErrorMsg(CStr(Err.Number), Err.Description, "ModMath.MSUFromMSUPlusVU", "Returning a result of zero.")
		MSUFromMSUPlusVU = 0
	End Function
	''' <summary>
	''' When no new MSUs are given, the new VU are simply added to sInitialVU. Otherwise sInitialVU
	''' becomes whole MSUs, the new MSUs are added, and the sum becomes whole VU plus the new VU.
	''' With starts 1 and 101 and rates 2 and 1, initial VU 250 gives 150 MSUs; adding 10 gives 160
	''' MSUs, which is 260 VU.
	''' </summary>
	Function totalVUEntitlement(ByRef sInitialVU As String, ByRef sNewMSU1 As String, ByRef sNewMSU2 As String, ByRef sNewVU1 As String, ByRef sNewVU2 As String, ByRef sSlopeSet As String) As Integer
		On Error GoTo ErrorRoutine
		Dim cMSUs As Decimal
		Dim iMSUs As Integer
		Dim iVU As Integer
		Dim cVU As Decimal
		
		sInitialVU = BlankPlusMinus(sInitialVU)
		sNewMSU1 = BlankPlusMinus(sNewMSU1)
		sNewMSU2 = BlankPlusMinus(sNewMSU2)
		sNewVU1 = BlankPlusMinus(sNewVU1)
		sNewVU2 = BlankPlusMinus(sNewVU2)
		
		If CDbl(sNewMSU1) = 0 And CDbl(sNewMSU2) = 0 Then
			'If you don't have an effect on total MSUs, then the additional VU
			'given are automatically added to the total VU
			totalVUEntitlement = CInt(CDbl(sInitialVU) + CInt(sNewVU1) + CInt(sNewVU2))
		Else
			'Find the current MSU count
			cMSUs = VU2MSU(sInitialVU, sSlopeSet, "0")
			iMSUs = System.Convert.ToInt32(cMSUs)
			' This rounds down, so a partial MSU is not credited.
			If iMSUs > cMSUs Then iMSUs = iMSUs - 1
			
			iMSUs = iMSUs + CInt(sNewMSU1) + CInt(sNewMSU2)
			'Total up the vu from the new total and previously purchased shares to determine if
			'the larger amount of shares (converted to VU) is worth more than the additional VU given
			cVU = MSU2VU(CStr(iMSUs), sSlopeSet)
			iVU = System.Convert.ToInt32(cVU)
			' This rounds up to whole VU.
			If iVU < cVU Then iVU = 1 + iVU
			
			
			totalVUEntitlement = CInt(iVU + CInt(sNewVU2) + CInt(sNewVU1))
			
			' The result never drops below the initial VU.
			If totalVUEntitlement < CInt(sInitialVU) Then totalVUEntitlement = CInt(sInitialVU)
		End If
		Exit Function
		
ErrorRoutine: 
		Call ErrorMsg(CStr(Err.Number), Err.Description, "ModMath.totalVUEntitlement", "Returning a result of zero.")
		totalVUEntitlement = 0
		
	End Function
	''' <summary>
	''' The return value is the input as passed, untrimmed. Trimming only changes the caller's
	''' variable and decides when blank, "+" or "-" become "0".
	''' </summary>
	Function BlankPlusMinus(ByRef sInput As String) As String
        BlankPlusMinus = sInput
        sInput = Trim(sInput)
        If Len(sInput) = 0 Or sInput = "-" Or sInput = "+" Then BlankPlusMinus = "0"
    End Function
    ''' <summary>
    ''' A blank box is set to "0" and checked like any other input. A lone sign passes only when
    ''' sMin is blank or negative. Decimal points, commas, non-numbers and values below sMin fail,
    ''' optionally show a message and are replaced by sUseIfBad when it is given.
    ''' </summary>
    Function integerCheck(ByRef tNum As TextBox, Optional ByRef sUseIfBad As String = "", Optional ByRef sMin As String = "0", Optional ByRef bShowMsg As Boolean = True) As Boolean
        On Error GoTo ErrorRoutine

        Dim sNumStr As String
        Dim Min As Integer = 0

        If Len(Trim(sMin)) > 0 Then Min = CInt(sMin)
        sNumStr = tNum.Text

        If Len(Trim(sNumStr)) = 0 Then
            tNum.Text = "0"
            tNum.SelectionStart = 0
            tNum.SelectionLength = Len(tNum.Text)
            integerCheck = True
            sNumStr = tNum.Text
        End If

        ' A lone sign lets the user keep typing a signed number.
        If (Trim(sNumStr) = "-" Or Trim(sNumStr) = "+") And (Trim(sMin) = "" Or Min < 0) Then
            integerCheck = True
        ElseIf Not IsNumeric(sNumStr) Then
            integerCheck = False
            If bShowMsg Then MsgBox("Input must be numeric.", MsgBoxStyle.OKOnly, "Value Unit Converter")
            If Not sUseIfBad = "" Then tNum.Text = sUseIfBad
        ElseIf InStr(sNumStr, ".") > 0 Or InStr(sNumStr, ",") > 0 Then
            integerCheck = False
            If bShowMsg Then MsgBox("Input must be a whole number. ", MsgBoxStyle.OKOnly, "Value Unit Converter")
            If Not sUseIfBad = "" Then tNum.Text = sUseIfBad
        ElseIf Not Trim(sMin) = "" And CInt(sNumStr) < Min Then
            integerCheck = False
            If bShowMsg Then MsgBox("Minimum value allowed for input is " & sMin & ".", MsgBoxStyle.OKOnly, "Value Unit Converter")
            If Not sUseIfBad = "" Then tNum.Text = sUseIfBad
        Else
            integerCheck = True
        End If
        ' The text is selected after a failure so the next keystroke replaces it.
        If Not integerCheck Then
            tNum.SelectionStart = 0
            tNum.SelectionLength = Len(tNum.Text)
        End If

        Exit Function
ErrorRoutine:
        Call ErrorMsg(CStr(Err.Number), Err.Description, "ModMath.integerCheck", "")
        ' Execution resumes after the failing statement. Unless a later branch sets a result, the
        ' function returns False.
        Resume Next
    End Function
	''' <summary>
	''' A blank sRenewMonths means one full base period. With charge 100, no discount, 1 month and a
	''' period of 12, the amount is 8.3333. With 2 decimals this rounds to 8.33 and is then bumped
	''' to 8.34.
	''' </summary>
	Function sAdjustedCharge(ByRef sCharge As String, ByRef sDiscount As String, Optional ByRef sRenewMonths As String = "") As String
		'Purpose:   Calcualtes the amortized charge depending on the number of months
		'           that are to be assessed against the given subscription.
		On Error GoTo ErrorRoutine
		
		Dim cCharge As Decimal
		Dim cMonths As Decimal
		Dim cAnnCharge As Decimal
		
		If sRenewMonths = "" Then
			cMonths = giBaseAccountingPeriod
		Else
			cMonths = CDbl(sRenewMonths)
		End If
		
		cAnnCharge = CDbl(sCharge) * (100 - CDbl(sDiscount)) / 100
		cAnnCharge = (cAnnCharge * cMonths) / giBaseAccountingPeriod
		
		cCharge = System.Math.Round(cAnnCharge, giNumberOfDecimals)
		' When rounding went down, one unit of the last kept decimal is added, so the charge is
		' always rounded up.
		If cCharge < cAnnCharge Then cCharge = cCharge + (10 ^ (-1 * giNumberOfDecimals))
		
		'This multiplication and subsequent rounding to get rid of Excess Precision Problem
		sAdjustedCharge = CStr(cCharge)
		
		Exit Function
		
ErrorRoutine: 
		Call ErrorMsg(CStr(Err.Number), Err.Description, "ModMath.sAdjustedCharge", "Returning a result of zero.")
		sAdjustedCharge = 0
		
	End Function
	Function sAdjustToAnnualCharge(ByRef dCharge As Decimal, ByRef sChargOpt As String) As String
		' With a base period of 12 and a charge of 480, ASC gives 480, MSC gives 5760 and
		' CHINA4YEAR gives 120.
		Select Case sChargOpt
			Case "ASC" 'Multiply given annual charge by months/12
				sAdjustToAnnualCharge = CStr(CDbl(dCharge) * (giBaseAccountingPeriod / 12))
			Case "OTC" 'Annual charge is given charge
				sAdjustToAnnualCharge = CStr(dCharge)
			Case "MSC" 'Multiply given monthly charge by the base accounting period (months in a year)
				sAdjustToAnnualCharge = CStr(dCharge * giBaseAccountingPeriod)
            Case "CHINA4YEAR"
                sAdjustToAnnualCharge = CStr(CDbl(dCharge) * (giBaseAccountingPeriod / 48))
			Case Else 'OK this is probably a big fat error but just return the value...
				sAdjustToAnnualCharge = CStr(dCharge)
		End Select
	End Function
	''' <summary>
	''' The result is quantity times the column-2 rate of the tier whose range contains sProcs. Any
	''' procs value not inside an earlier tier's range uses the last tier's rate. With starts 1 and
	''' 101 and rates 2 and 1, procs 50 and quantity 3 give 6.
	''' </summary>
	Function ProcsQtytoVU(ByRef sQty As String, ByRef sSlopeSet As String, Optional ByRef sProcs As String = "-1", Optional ByRef sTier As String = "-1") As Decimal
		If sProcs = "" Then sProcs = 0
		If sQty = "" Then sQty = 0
		
		If IsNumeric(sProcs) And IsNumeric(sQty) And CDbl(sProcs) <> 0 And CDbl(sQty) <> 0 Then
			Dim cProcs As Decimal
			Dim cQty As Decimal
			Dim cLimit As Decimal
			Dim iTier As Short
			Dim iTiers As Short
			Dim vSlopeValues As Array
			Dim bFoundIt As Boolean
			
			cProcs = CDbl(sProcs)
			cQty = CDbl(sQty)
			
			Call GetSlope(vSlopeValues, sSlopeSet, iTiers)
			
			If CDbl(sProcs) > -1 Then
				iTier = 1
				bFoundIt = False
				While bFoundIt = False And iTier <= iTiers
					If bFoundIt = False And iTier = iTiers Then
						cLimit = vSlopeValues(iTiers, 2)
					Else
						If (cProcs >= vSlopeValues(iTier, 1)) And (cProcs <= (vSlopeValues(iTier + 1, 1) - 1)) Then
							cLimit = vSlopeValues(iTier, 2)
							bFoundIt = True
						End If
					End If

					iTier = iTier + 1
				End While
			Else
				' When sProcs is -1 or lower, the rate is read from row sTier+1, so sTier counts
				' tiers from zero.
				cLimit = vSlopeValues(CShort(sTier) + 1, 2)
			End If
			ProcsQtytoVU = (cLimit * cQty)
		Else
			ProcsQtytoVU = 0
		End If
		
	End Function
	''' <summary>
	''' If sProcs is "Empty", this returns the procs range whose rate matches VU per record, or
	''' "Unlimited" for the last tier. If sQty is "Empty", it returns how many records the VU cover
	''' at the rate for sProcs.
	''' </summary>
	Function VUtoProcsQty(ByRef sSlopeSet As String, ByRef sVU As String, Optional ByRef sProcs As String = "Empty", Optional ByRef sQty As String = "Empty") As String
		Dim cTotalVU As Decimal
		Dim cProcs As Decimal
		Dim iTier As Short
		Dim iTiers As Short
		Dim vSlopeValues As Array
		Dim bFoundIt As Boolean
		Dim cNumRecs As Decimal
		Dim Ptier As Decimal
		Dim sReturn As String
		
		If sProcs = "Empty" Then 'Find the PROCS
			
			cTotalVU = CDbl(sVU)
			cNumRecs = CDbl(sQty)
			
			If cTotalVU = 0 Or cNumRecs = 0 Then
				sReturn = "0"
			Else
				Call GetSlope(vSlopeValues, sSlopeSet, iTiers)
				' This is the VU per record. It is "0" when it is below the first tier's rate.
				Ptier = cTotalVU / cNumRecs
				iTier = 1
				If Ptier >= vSlopeValues(iTier, 2) Then
					bFoundIt = False
					Do While bFoundIt = False And iTier <= iTiers
						If bFoundIt = False And iTier = iTiers Then
							sReturn = "Unlimited"
						Else
							If Ptier >= vSlopeValues(iTier, 2) And Ptier < vSlopeValues(iTier + 1, 2) Then
								' Subtraction binds tighter than &, so this yields text like "1 -
								' 100".
								sReturn = vSlopeValues(iTier, 1) & " - " & vSlopeValues(iTier + 1, 1) - 1
								bFoundIt = True
							End If
						End If
						iTier = iTier + 1
					Loop 
				Else
					sReturn = "0"
				End If
			End If
		ElseIf sQty = "Empty" Then 'Find the QTY
			
			cTotalVU = CDbl(sVU)
			cProcs = CDbl(sProcs)
			
			Call GetSlope(vSlopeValues, sSlopeSet, iTiers)
			
			iTier = 1
			If cProcs <= 0 Then
				sReturn = "0"
			Else
				bFoundIt = False
				Do While bFoundIt = False And iTier <= iTiers
					If bFoundIt = False And iTier = iTiers Then
						cNumRecs = vSlopeValues(iTiers, 2)
					Else
						If (cProcs >= vSlopeValues(iTier, 1)) And (cProcs <= (vSlopeValues(iTier + 1, 1) - 1)) Then
							cNumRecs = vSlopeValues(iTier, 2)
							bFoundIt = True
						End If
					End If
					iTier = iTier + 1
				Loop 
				' Int truncates the result, so only whole records that fit are counted.
				sReturn = Int(cTotalVU / cNumRecs)
			End If
		End If
		VUtoProcsQty = sReturn
	End Function
End Module
