Module ModGlobals

    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider

    Public Const HELPFILE As String = "VUConvert.chm"
    Public Const DATABASEVERSION As Double = 3.1
    Public Const OVERVIEWROWMAX As Short = 15
    Public Const HARDWAREROWMAX As Short = 15
    Public Const HARDWARECOLUMNMAX As Short = 8
    Public Const PROCESSORROWMAX As Short = 15
    Public Const PROCESSORCOLUMNMAX As Short = 8

    Public Structure VersionDetail
        Dim Major As Integer
        Dim Minor As Integer
        Dim Release As Integer
        Dim Revision As Integer
        Dim Found As Boolean
        Dim AppName As String
        Dim LegalCopyright As String
        Dim ExeName As String
        Dim ProductName As String
        Dim Path As String
    End Structure

    Friend AppDetail As VersionDetail

    Public Structure zzSlopeTier
        Dim STVUFormula As String
        Dim STTierName As String
        Dim STNumOfProcessors As String
        Dim STTierNumber As Short
    End Structure

    Public Structure softwareRec
        Dim licSWO As String
        Dim licEE As String
        Dim supSWO As String
        Dim supEE As String
        Dim licCurrEntitle As Double
        Dim supCurrEntitle As Double
        Dim msu As Double
        Dim vu As Double
        Dim title As String
        Dim formula As String
        Dim licDiscount As Double
        Dim supDiscount As Double

        'Global variables needed for info brought out in BUD (termination) outline
        Dim supRenew As Short
        Dim subCapEligible As Boolean

    End Structure

    Private Declare Function OpenIcon Lib "user32" (ByVal hwnd As Integer) As Integer
    Private Declare Function FindWindow Lib "user32" Alias "FindWindowA" (ByVal lpClassName As String, ByVal lpWindowName As String) As Integer
    Private Declare Function GetWindow Lib "user32" (ByVal hwnd As Integer, ByVal wCmd As Integer) As Integer
    Private Declare Function SetForegroundWindow Lib "user32" (ByVal hwnd As Integer) As Integer

    Private Const GW_HWNDPREV As Short = 3

    Public oPrevForm As Object
    Public gsHWConfigType As String
    Public gsBaseAccountingPeriod As String
    Public giBaseAccountingPeriod As Short
    Public giDefaultRenewalPeriod As Short 'if defined at the Base level, this will equal giBaseAccountingPeriod; if defined at the row level, this will be the prorated period from that row 
    Public gLICSWO As String
    Public gLICEE As String
    Public giHowDoI As Short
    Public giWindowHelp As Short 'This is just a place holder
    Public gbPrompt As Boolean
    Public gbPromptHW As Boolean
    Public gbPromptPRC As Boolean

    Public gbHasSaved As Boolean
    Public gbReloadDB As Boolean

    Public gbNewCust As Boolean

    Public Const giMaxSSTerm As Short = 60
    Public vCurrSoft() As softwareRec
    Public gbIndivLicenseDiscount As Boolean
    Public gbIndivSSDiscount As Boolean
    Public giLicenseDiscount As Short
    Public giSSDiscount As Short
    Public gsCustomerName As String
    Public gsCustomerLocation As String
    Public gsCustomerNumber As String
    Public gsCustomerNotes As String

    Public Const PRICEDISCLAIMER As String = "This tool is for estimation only.  This tool is used to convert between capacity and Value Units.  Value Units are product specific. Value Units are acquired for one product and are not transferable to another product."

    'Global constants to draw from arrays
    Public Const licSWO As Short = 0
    Public Const licEE As Short = 1
    Public Const SSSWO As Short = 2
    Public Const SSEE As Short = 3
    Public Const LICENTITLE As Short = 4
    Public Const SSENTITLE As Short = 5
    Public Const msu As Short = 6
    Public Const vu As Short = 7
    Public Const title As Short = 8
    Public Const formula As Short = 9
    Public Const LICDISC As Short = 10
    Public Const SSDISC As Short = 11
    Public Const SSRENEW As Short = 12

    'Global constants to read from arrays sent to termination letter
    Public Const DETAILSTOPASS As Short = 13


    'Global constants to draw from machinery array
    Public Const MACHNUM As Short = 0
    Public Const MACHMODEL As Short = 1
    Public Const MACHNAME As Short = 2
    Public Const MACHSERIAL As Short = 3
    Public Const MACHQTY As Short = 4
    Public Const machCapacity As Short = 5
    Public Const machFullCapacity As Short = 6
    Public Const machSubCapacity As Short = 7
    Public Const MACHDESC As Short = 8
    Public Const MACHHWONLYITEMS As Short = 9
    ''' <summary>
    ''' CHECKED and MACHHWONLYITEMS share slot 9 of the machine array.
    ''' </summary>
    Public Const CHECKED As Short = 9
    Public Const MACHVU As Short = 10
    Public Const MACHGROUP As Short = 11
    ''' <summary>
    ''' This is the number of machine array slots, 0 through 11.
    ''' </summary>
    Public Const MACHITEMCOUNT As Short = 12

    'Global constants to replicate price types for processors and software
    Public Const PRICETYPEPRC As String = "PRC"
    Public Const PRICETYPEUSR As String = "USR"
    Public Const PRICETYPEMSU As String = "MSU"
    Public Const PRICETYPEMSG As String = "MSG"
    Public Const PRICETYPEENG As String = "ENG"
    Public gsCurrentPriceType As String

    Public giNumberOfDecimals As Short
    Public gbPricingStatus As Boolean
    ''' <summary>
    ''' A negative marker for a price that has no value.
    ''' </summary>
    Public Const NOPRICEAVAILABLE As Short = -1

    'keeps track of whether both USR and PRC pricing is in the database,
    'in which case, we'll notify the user when we report on the cost.
    Public gbShowUSRPRCInfo As Boolean

    ''' <summary>
    ''' AppDetail.Path must be set by Main before this runs, and the help file is expected in the
    ''' program's own folder.
    ''' </summary>
    Public Sub ShowContextHelp(ByVal winOwner As System.Windows.Forms.Control, ByVal sFileKeyword As String)
        System.Windows.Forms.Help.ShowHelp(winOwner, AppDetail.Path & "\" & HELPFILE, sFileKeyword)
    End Sub

    Sub SetUserGlobalVariables()

        ' A new session starts with nothing unsaved, no discounts and empty customer details.
        gbHasSaved = True
        gbPrompt = False

        giLicenseDiscount = 0
        giSSDiscount = 0
        gbIndivLicenseDiscount = False
        gbIndivSSDiscount = False

        gsCustomerName = ""
        gsCustomerLocation = ""
        gsCustomerNumber = ""
        gsCustomerNotes = ""
    End Sub

    ''' <summary>
    ''' Empty fields between adjacent delimiters are kept as empty strings, but an empty trailing
    ''' piece is not added. Missing entries are padded with a single space, not an empty string.
    ''' Example: "a,,b," with 5 expected gives "a", "", "b", " ", " ".
    ''' </summary>
    Public Function SplitLine(ByVal sLine As String, ByRef sDelimiter As String, Optional ByRef lItemsExpected As Integer = 0) As Collection

        Dim Collect As Collection
        Dim Pos As Integer

        Collect = New Collection

        'Look for the number of items expected...if the string sLine doesn't have these items, 
        'add them to the string until we get enough entries in the collection
        'Use InStr to find the delimiter in the string
        Pos = InStr(sLine, sDelimiter)
        ' Run loop until delimiter string not found.
        Do While Pos > 0
            ' Add characters before delimiter to the collection.
            Collect.Add(Left(sLine, Pos - 1))
            ' Trim off the processed text.
            sLine = Mid(sLine, Pos + 1)
            ' Look for next delimiter.
            Pos = InStr(sLine, sDelimiter)
        Loop

        'Add the last bit of the string to collection
        If Len(sLine) > 0 Then Collect.Add(sLine)

        'Check to see if we got all the entries that were expected
        Do While Collect.Count < lItemsExpected
            Collect.Add(" ")
        Loop

        'Return each value as a member of collection.
        SplitLine = Collect

    End Function

    ''' <summary>
    ''' Shows a message box and returns the error number unchanged. When sOther is given, it
    ''' replaces the default first line of the message.
    ''' </summary>
    Public Function ErrorMsg(ByRef sNumber As String, ByRef sDesc As String, ByRef sCaller As String, Optional ByRef sOther As String = "") As String

        'Add on to the error string, if there is one
        Dim sMsg As String

        If sOther <> "" Then sMsg = sOther Else sMsg = "An error has occurred; contact technical support."
        sMsg = sMsg & vbCrLf & vbCrLf & "Location:  " & sCaller & _
                        vbCrLf & "Error Number:  " & sNumber & _
                        vbCrLf & "Description:  " & sDesc

        MsgBox(sMsg, , "Value Unit Pricer Error!")

        ErrorMsg = sNumber

    End Function

    Private Sub ActivatePrevInstance(ByVal frmOwner As System.Windows.Forms.Form)

        Dim hPrevWindow As Integer
        Dim lRtn As Integer
        Dim bFoundForm As Boolean

        Dim sAppName As String

        'check whether the program is already running
        sAppName = System.Reflection.Assembly.GetExecutingAssembly.GetName.Name
        'assign a temporary name to this copy of the program, can't run two coppies
        'with the same Form names/Mod names
        sAppName = frmOwner.Text
        ' The caption is changed before the search so this copy's form cannot match the title
        ' being looked for.
        frmOwner.Text = "unwanted instance"
        'possible form class names
        hPrevWindow = FindWindow("ThunderRTMain", sAppName)
        If hPrevWindow = 0 Then
            'vb5
            hPrevWindow = FindWindow("ThunderRT5Main", sAppName)
        End If
        If hPrevWindow = 0 Then
            'vb6
            hPrevWindow = FindWindow("ThunderRT6Main", sAppName)
        End If
        If hPrevWindow = 0 Then
            ' another class name
            hPrevWindow = FindWindow(Nothing, sAppName)
            bFoundForm = hPrevWindow <> 0
        End If
        If hPrevWindow = 0 Then
            'not running
            Exit Sub
        Else
            'program already running, activate other instance
            ' The VB class names find the hidden main window, whose form is the window before
            ' it; the title search finds the form itself.
            If Not bFoundForm Then hPrevWindow = GetWindow(hPrevWindow, GW_HWNDPREV)
            lRtn = OpenIcon(hPrevWindow)
            lRtn = SetForegroundWindow(hPrevWindow)
        End If

    End Sub

    Sub Main()

        Dim formAbout As frmAbout
        Dim formWork As frmQConverter

        'Find path of executing program
        AppDetail.Path = System.Reflection.Assembly.GetExecutingAssembly.Location
        ' This keeps everything before the last directory separator and drops the separator
        ' itself, e.g. C:\Tools\app.exe becomes C:\Tools; callers add "\" before file names.
        AppDetail.Path = Left(AppDetail.Path, InStrRev(AppDetail.Path, System.IO.Path.DirectorySeparatorChar) - 1)
        AppDetail.AppName = System.Reflection.Assembly.GetExecutingAssembly.FullName

        AppDetail.LegalCopyright = System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).LegalCopyright
        AppDetail.Major = System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileMajorPart
        AppDetail.Minor = System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileMinorPart
        AppDetail.Release = System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileBuildPart
        AppDetail.Revision = System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FilePrivatePart
        AppDetail.ExeName = System.Reflection.Assembly.GetExecutingAssembly.GetName().Name
        AppDetail.ProductName = System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).ProductName

        'See if the constant files are in the directory
        If Dir(AppDetail.Path & "\vqcslope.dat") = "" Then
            MsgBox("vqcslope.dat could not be found. Reinstall Value Unit Converter.", 0, "Value Unit Converter")
            Exit Sub
        End If
        If Dir(AppDetail.Path & "\vqcsname.dat") = "" Then
            MsgBox("vqcsname.dat could not be found. Reinstall Value Unit Converter.", 0, "Value Unit Converter")
            Exit Sub
        End If


        ' The handler is set only after the data file checks, so a missing file ends with its own
        ' message rather than the generic error box.
        On Error GoTo prgEnd

        ' The converter form is created before the instance check because its caption is the
        ' window title searched for when another copy is already running.
        formWork = New frmQConverter

        'Don't let this show through on task bar, there must be proper error handling for 
        'any code used on the form's Load!

        If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)) > 0 Then

            'Multiple instances; activate other instance and exit this one
            ActivatePrevInstance(formWork)
            'We are finished with this instance
            End
        End If

        'Set up the access database
        Call SetDatabase()

        'make sure we are dealing with the right database version
        If Not GetDBVersion() Then End

        'User and Prc pricing types
        gbShowUSRPRCInfo = HaveUnitTypes("USR PRC")

        'Destroy the USRSLOPES table if it exists
        DeleteUserTables()

        gbPricingStatus = GetPricingStatus()

        'Get the proper number of decimal places to round the prices to
        giNumberOfDecimals = GetNumberOfDecimalPlaces()

        'Get the default renewal period for SS
        giDefaultRenewalPeriod = giBaseAccountingPeriod

        'Set user variables
        SetUserGlobalVariables()

        'Show the disclaimer form
        formAbout = New frmAbout
        formAbout.ShowInTaskbar = True
        formAbout.ShowDialog()

        'Show the user pricer form
        formWork.ShowDialog()

        Exit Sub

' Error 429 shows the install message and returns without End; every other error is reported
' through ErrorMsg and ends the program.
prgEnd:
        If Err.Number = 429 Then
            MsgBox("A required file has been removed or installed improperly.  " & _
                   "If this is a new installation and you need assistance, refer " & _
                   "to the Help for information on contacting technical support.", _
                   0, "Value Unit Converter")
        Else
            'An error has occurred
            Call ErrorMsg(CStr(Err.Number), Err.Description, "ModGlobals.Main")
            End
        End If

    End Sub
    ''' <summary>
    ''' Moves focus to the next enabled, visible TextBox after the active control in tab order,
    ''' wrapping to the lowest TextBox tab index. Only the form's direct controls are searched, and
    ''' an active control must exist.
    ''' </summary>
    Public Sub TabNextTextBox(ByRef CurrentForm As System.Windows.Forms.Form)

        Dim cntrl As System.Windows.Forms.Control
        Dim CntrlNext As System.Windows.Forms.Control
        Dim ActiveFound As Boolean
        Dim SearchIndex As Short
        Dim MaxIndex As Short
        Dim MinEdit As Short
        Dim PassIndex As Short

        SearchIndex = 1
        ActiveFound = False
        MaxIndex = 0
        ' The control count is the starting upper bound, so any TextBox with a lower tab index
        ' replaces it.
        MinEdit = CurrentForm.Controls.Count

        'Find the maximum tab index and the minimum edit tabindex for the specific form
        For Each cntrl In CurrentForm.Controls

            If TypeName(cntrl) <> "Line" Then
                If cntrl.TabIndex > MaxIndex Then MaxIndex = cntrl.TabIndex
                If TypeName(cntrl) = "TextBox" Then
                    If cntrl.TabIndex < MinEdit Then MinEdit = cntrl.TabIndex
                End If
            End If
        Next cntrl

        'Find the next textbox in the tab index
        Do Until ActiveFound
            PassIndex = SearchIndex

            For Each cntrl In CurrentForm.Controls

                If TypeName(cntrl) <> "Line" Then
                    'Calling the last possible index and then must jump to the beginning
                    If CurrentForm.ActiveControl.TabIndex + SearchIndex <= MaxIndex Then
                        If cntrl.TabIndex = CurrentForm.ActiveControl.TabIndex + SearchIndex Then

                            'Look for a matching tab index to active tab index + 1
                            If TypeOf cntrl Is System.Windows.Forms.TextBox And cntrl.Enabled And cntrl.Visible Then
                                'If you have found the next edit control then quit
                                cntrl.Focus()
                                Exit Sub

                            Else
                                'If this control is not an edit control then continue looking
                                ActiveFound = False
                                SearchIndex = SearchIndex + 1
                            End If
                        End If

                    Else

                        'If we have reached the end of tabs, cycle to beginning and look
                        'for the lowest edit control tab number
                        For Each CntrlNext In CurrentForm.Controls
                            If TypeName(cntrl) <> "Line" Then
                                If cntrl.TabIndex = MinEdit Then
                                    cntrl.Focus()
                                    Exit Sub
                                End If
                            End If
                        Next CntrlNext


                    End If
                End If
            Next cntrl
            ' No control holds this tab index, so the search moves past the gap.
            If SearchIndex = PassIndex Then SearchIndex = SearchIndex + 1
        Loop

    End Sub
    ''' <summary>
    ''' oFocus holds iMaxSize controls indexed 0 to iMaxSize - 1. Index is ByRef, so the caller's
    ''' value moves along with the search. At least one control must be visible, or the wrap-around
    ''' loop runs past the ends of oFocus.
    ''' </summary>
    Public Sub UpDownArrow(ByRef Index As Short, ByRef KeyCode As Short, ByRef oFocus As Object, ByRef iMaxSize As Short)
        Dim oControl As Object
        Dim bStop As Boolean
        Dim iIncrement As Short
        If KeyCode = System.Windows.Forms.Keys.Up Then 'UP ARROW
            bStop = False
            Do While Index <> 0 And Not bStop
                oControl = oFocus(Index - 1)
                If oControl.Visible = True Then bStop = True 'Good focus candidate found
                Index = Index - 1
            Loop 'Search for next reasonable focus candidate
            ' With iMaxSize 15 and nothing visible above, the search checks 14, then 13, and so
            ' on. The control chosen can be the one that already has focus.
            If bStop = False Then 'No candidate found in 1st loop above, so jump to bottom row instead
                iIncrement = 1
                Do While oFocus(iMaxSize - iIncrement).Visible = False
                    iIncrement = iIncrement + 1
                Loop
                oFocus(iMaxSize - iIncrement).Focus()
            Else
                oFocus(Index).Focus()
            End If
        ElseIf KeyCode = System.Windows.Forms.Keys.Down Then 'DOWN ARROW
            bStop = False
            Do While Index <> iMaxSize - 1 And Not bStop
                oControl = oFocus(Index + 1)
                If oControl.Visible = True Then bStop = True 'Good focus candidate found
                Index = Index + 1
            Loop 'Search for next reasonable focus candidate
            ' Wrapping down searches from index 0 upward for the first visible control.
            If bStop = False Then 'No candidate found in 1st loop above, so jump to top row instead
                iIncrement = 0
                Do While oFocus(iIncrement).Visible = False
                    iIncrement = iIncrement + 1
                Loop
                oFocus(iIncrement).Focus()
            Else
                oFocus(Index).Focus()
            End If
        End If
    End Sub

End Module
