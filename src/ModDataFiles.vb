Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Module ModDataFiles
	
	Dim colAllSlopes As New Collection
	
	Private Function UnQuote(ByRef sQuoted As String, Optional ByRef sQC As String = """") As String
		Dim sUnquoted As String
		
		sUnquoted = Trim(sQuoted)
		If Right(sUnquoted, 1) = sQC Then
			sUnquoted = Left(sUnquoted, Len(sUnquoted) - 1)
		End If
		If Left(sUnquoted, 1) = sQC Then
			sUnquoted = Right(sUnquoted, Len(sUnquoted) - 1)
		End If
		sUnquoted = Trim(sUnquoted)
		Return sUnquoted
	End Function
	
	Sub SetDatabase()
		'this converts the file of slopes, which is a comma delimited ascii file, to a collection
		'of collections of tiers, one collection for each slope.
		Dim TierRec As clsTier
		Dim colSlopeNameNum As New Collection
		Dim colSlopes, colSlopeType As Collection
		Dim sFields As Collection
		Dim sLine As String
		Dim iFileNum As Short
		
		iFileNum = FreeFile
		FileOpen(iFileNum, AppDetail.Path & "\vqcsname.dat", OpenMode.Input)
		Do Until EOF(iFileNum)
			sLine = LineInput(iFileNum)
			If Not IsNothing(sLine) And sLine <> "" Then
				sFields = SplitLine(sLine, ",", 0)
				'now we know that the next field is colSlope Units
				colSlopeType = New Collection
				' Units go in first under the key UNITS, so tier rows can copy them while loading.
				colSlopeType.Add(UnQuote(sFields(3)), "UNITS")
				' Slopes are keyed by name; a repeated name raises an error, since this routine
				' has no handler.
				colAllSlopes.Add(colSlopeType, UnQuote(sFields(2)))
				'now we have to add the name of the slope and its number
				colSlopeNameNum.Add(UnQuote(sFields(2)), UnQuote(sFields(1)))
				colSlopeType = Nothing
			End If
		Loop 
		FileClose(iFileNum)
		iFileNum = FreeFile
		FileOpen(iFileNum, AppDetail.Path & "\vqcslope.dat", OpenMode.Input)
		Do Until EOF(iFileNum)
			sLine = LineInput(iFileNum)
			If Not IsNothing(sLine) And sLine <> "" Then
				sFields = SplitLine(sLine, ",", 0)
				' Only rows with an empty fifth field become tiers.
				If Len(Trim(UnQuote(sFields(4)))) = 0 Then
					TierRec = New clsTier
					TierRec.Define(CInt(Val(UnQuote(sFields(2)))), CInt(Val(UnQuote(sFields(3)))), Val(UnQuote(sFields(5))))
					TierRec.SlopeName = colSlopeNameNum.Item(UnQuote(sFields(1)))
					' Tier rows name their slope by number, so the name file must be read first;
					' an unknown number raises an error.
					colSlopes = colAllSlopes.Item(colSlopeNameNum.Item(UnQuote(sFields(1))))
					TierRec.Units = colSlopes.Item("UNITS")
					TierRec.SlopeName = colSlopeNameNum.Item(UnQuote(sFields(1)))
					colSlopes.Add(TierRec)
					TierRec = Nothing
				End If
			End If
		Loop 
		FileClose(iFileNum)
		For	Each colSlopes In colAllSlopes
			' Removing the UNITS entry leaves only tiers, so Item(1) in the lookups below is a
			' clsTier; a slope with no tiers is left empty.
			Call colSlopes.Remove("UNITS")
		Next colSlopes
		sFields = Nothing
		colSlopeType = Nothing
		colSlopeNameNum = Nothing
		colSlopes = Nothing
	End Sub
	
	Sub DBPriceDetails(ByRef sDataDate As String, ByRef sCountryDesc As String, ByRef sCurrency As String)
		sDataDate = ""
		sCountryDesc = ""
		sCurrency = ""
	End Sub
	
	
	
	Sub GetSlopeTypes(ByRef colTypes As Collection)
		Dim colSlopes As Collection
		
		On Error GoTo ErrorHandler
		
		For	Each colSlopes In colAllSlopes
			colTypes.Add(colSlopes.Item(1).SlopeName, colSlopes.Item(1).SlopeName)
		Next colSlopes
		
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Select Case Err.Number
			' Error 457 is a duplicate Collection key; skipping it lists each name once.
			Case 457
				Resume Next
			Case Else
				ErrorMsg(CStr(Err.Number), Err.Description, "ModDataFiles.GetSlopeTypes", "")
				Resume Next
		End Select
	End Sub
	
	Sub GetSlope(ByRef vSlope As Object, ByRef sSlopeSet As String, ByRef iNumOfTiers As Short)
		Dim TierRec As clsTier
		Dim iTier As Short
		
		On Error Resume Next
		' An unknown slope raises an error here, leaving vSlope and iNumOfTiers unchanged.
		iNumOfTiers = colAllSlopes.Item(sSlopeSet).Count
		If Err.Number = 0 Then
			' Row and column 0 stay unused; tiers fill rows 1 to iNumOfTiers.
			ReDim vSlope(iNumOfTiers, 2)
			iTier = 1
			For	Each TierRec In colAllSlopes.Item(sSlopeSet)
				vSlope(iTier, 1) = TierRec.MinCap
				vSlope(iTier, 2) = TierRec.Slope
				iTier = iTier + 1
			Next TierRec
		End If
	End Sub
	
	
	Sub DeleteUserTables()
	End Sub
	
	
	Function DBPopulated() As Boolean
		DBPopulated = True
	End Function
	
	
	
	Function findSlope(ByRef sSWO As String, ByRef sEE As String) As String
		findSlope = colAllSlopes.Item(1)(1).SlopeName
	End Function
	
	
	Function GetSlopeUnitType(ByRef sSlope As String) As String
		GetSlopeUnitType = colAllSlopes.Item(sSlope)(1).Units
	End Function
	
	Function GetDBVersion() As Boolean
		GetDBVersion = True
	End Function
	
	
	Function GetNumberOfDecimalPlaces() As Short
		GetNumberOfDecimalPlaces = 0
	End Function
	
	
	Function GetPricingStatus() As Boolean
		GetPricingStatus = False
	End Function
	
	Function HaveUnitTypes(ByVal sTypeList As String) As Boolean
		Dim colTypes As New Collection
		Dim colSlopes As Object
		Dim iPtr As Integer
		Dim colItem As Object
		
		On Error GoTo ErrorHandler
		
		'colAllSlopes is a collection of collections of tiers
		For	Each colSlopes In colAllSlopes
			colTypes.Add(colSlopes(1).Units, colSlopes(1).Units)
		Next colSlopes
		'OK, now have a colTypes of all units in database.
		For	Each colItem In colTypes
			' Only a whole space-delimited word matches, so kg is not found inside kgs.
			iPtr = InStr(" " & sTypeList & " ", " " & colItem & " ")
			If iPtr > 0 Then
				' Cuts out the first whole-word occurrence of the unit, e.g. "kg lb" with units kg
				' and lb leaves " ", which counts as all found.
				sTypeList = Left(sTypeList, iPtr - 1) & Right(sTypeList, Len(sTypeList) - Len(colItem) - iPtr + 1)
			End If
		Next colItem
		'If were removed they all will be.
		HaveUnitTypes = Len(Trim(sTypeList)) = 0
		
ErrorHandlerExit: 
		Exit Function
		
ErrorHandler: 
		Select Case Err.Number
			Case 457
				Resume Next
			Case Else
				ErrorMsg(CStr(Err.Number), Err.Description, "ModDataFiles.HaveUnitTypes", "")
				Resume Next
		End Select
	End Function
End Module
