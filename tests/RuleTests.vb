Imports System.IO
Imports System.Reflection

''' <summary>
''' The rules the jobs rest on: the tier walk, rounding, input checks, focus moves and the data
''' files. Sample MSU Exhibit A has tiers from 1, 6, 51 and 201 MSUs at 2, 1.5, 1 and 0.5 VUs per MSU.
''' </summary>
Public Class RuleTests

    Private Const EXHIBIT As String = "Sample MSU Exhibit A"

    <Fact>
    Public Sub TierWalkStopsAtTierEdgesAndLeavesTheLastTierOpen()
        LoadShippedData()

        ' 5 MSUs fall entirely in the base tier at 2 VUs each; the sixth MSU starts the 1.5 tier,
        ' so 6 MSUs give 10 + 1.5.
        Assert.Equal(10D, MSU2VU("5", EXHIBIT))
        Assert.Equal(11.5D, MSU2VU("6", EXHIBIT))
        ' 10 + 45 * 1.5 + 150 * 1 + 50 * 0.5
        Assert.Equal(252.5D, MSU2VU("250", EXHIBIT))
        ' VU2MSU reverses the walk exactly and does no rounding of its own, so 252.5 VUs give back
        ' 250 and 10 VUs end on the base tier's edge at 5.
        Assert.Equal(250D, VU2MSU("252.5", EXHIBIT))
        Assert.Equal(5D, VU2MSU("10", EXHIBIT))
        ' Input that is not a number gives 0 instead of an exception.
        Assert.Equal(0D, MSU2VU("many", EXHIBIT))
    End Sub

    <Fact>
    Public Sub ValueUnitsAddedToABaseInsideATierFillOnlyItsUnusedPart()
        ' The third argument is the capacity already held; at 300 only the 0.5 rate is left, so 3
        ' VUs buy 6 MSUs and the result is 306.
        LoadShippedData()

        ' The base tier is passed; 3 VUs at 1.5 buy 2 MSUs above the 7 held.
        Assert.Equal(9D, VU2MSU("3", EXHIBIT, "7"))
        ' Past the open last tier only its rate applies.
        Assert.Equal(306D, VU2MSU("3", EXHIBIT, "300"))
    End Sub

    <Fact>
    Public Sub DeltasAndEntitlementsRoundWholeValueUnitsUp()
        ' In totalVUEntitlement, an empty or "-" capacity adds nothing, so 20 + 5 + 1 gives 26;
        ' MSUFromMSUPlusVU likewise reads "-" and "" as 0.
        LoadShippedData()

        ' 6 MSUs need 11.5 VUs and 8 MSUs 14.5: 15 - 12.
        Assert.Equal("3", MSUDeltaAsVU("6", "2", EXHIBIT))
        ' Without capacity the VUs are only summed.
        Assert.Equal(26, totalVUEntitlement("20", "", "-", "5", "1", EXHIBIT))
        ' 12 VUs carry 6 whole MSUs; 7 MSUs need 13 VUs.
        Assert.Equal(13, totalVUEntitlement("12", "1", "0", "0", "0", EXHIBIT))
        ' Taking MSUs away never lowers the entitlement held.
        Assert.Equal(12, totalVUEntitlement("12", "-3", "0", "0", "0", EXHIBIT))
        Assert.Equal("4", MSUFromMSUPlusVU("4", "0", EXHIBIT))
        Assert.Equal("0", MSUFromMSUPlusVU("-", "", EXHIBIT))
    End Sub

    <Fact>
    Public Sub IntegerCheckAcceptsWholeNumbersOnly()
        Dim box As New TextBox

        box.Text = " "
        ' A blank box is filled with the third argument and counts as valid.
        Assert.True(integerCheck(box, "", "0", False))
        Assert.Equal("0", box.Text)

        box.Text = "-"
        Assert.True(integerCheck(box, "", "", False))
        ' A lone minus or a negative number passes only when the third argument is empty; with "0"
        ' both fail.
        Assert.False(integerCheck(box, "", "0", False))

        box.Text = "abc"
        Assert.False(integerCheck(box, "1", "0", False))
        ' Text that is not a number fails and is replaced by the second argument.
        Assert.Equal("1", box.Text)

        box.Text = "1.5"
        Assert.False(integerCheck(box, "", "0", False))

        box.Text = "-2"
        Assert.False(integerCheck(box, "", "0", False))
        Assert.True(integerCheck(box, "", "", False))
    End Sub

    <Fact>
    Public Sub SplitLineKeepsEmptyFieldsAndPadsMissingOnes()
        ' The inner empty field stays empty, but the field after the trailing comma and the padded
        ' fifth field both come back as a single space.
        Assert.Equal({"a", "", "b", " ", " "}, SplitLine("a,,b,", ",", 5).Cast(Of String)().ToArray())
        ' Quotes are kept as part of the field, and the space inside them is not split on.
        Assert.Equal({"1", """x y"""}, SplitLine("1,""x y""", ",").Cast(Of String)().ToArray())
    End Sub

    <Fact>
    Public Sub DataFilesUnquoteNamesSkipRowsThatAreNotTiersAndListWholeUnits()
        Dim sDir As String = NewFolder()
        ' colAllSlopes is private, so it is reached by reflection to be swapped out for this test
        ' and then put back.
        Dim slopes As FieldInfo = GetType(ModDataFiles).GetField("colAllSlopes", BindingFlags.NonPublic Or BindingFlags.Static)
        Dim colShipped As Object
        Dim vSlope As Object = Nothing
        Dim iTiers As Short

        LoadShippedData()
        File.WriteAllText(Path.Combine(sDir, "vqcsname.dat"), "8,Short Units,US" & vbLf & "7, "" Quoted Exhibit "" ,""USR""" & vbLf & vbLf)
        ' Exhibit 7 has a tier from 1 MSU at 3 and one from 5 at 1; the NOTE row and the blank
        ' lines are not tiers and must be skipped, which leaves 2 tiers.
        File.WriteAllText(Path.Combine(sDir, "vqcslope.dat"), "8,1,,,2" & vbLf & "7,1,4,,3" & vbLf & "7,0,0,NOTE,99" & vbLf & vbLf & "7,5,,,1" & vbLf)
        colShipped = slopes.GetValue(Nothing)
        Try
            ' SetDatabase then fills an empty collection, so the shipped tiers cannot mix with the
            ' test rows.
            slopes.SetValue(Nothing, New Collection)
            AppDetail.Path = sDir
            SetDatabase()

            Assert.Equal("USR", GetSlopeUnitType("Quoted Exhibit"))
            GetSlope(vSlope, "Quoted Exhibit", iTiers)
            Assert.Equal(2, iTiers)
            Assert.Equal(5, vSlope(2, 1))
            Assert.Equal(1.0, vSlope(2, 2))
            ' US is listed first and must not be taken for part of USR.
            Assert.True(HaveUnitTypes("USR"))
            Assert.False(HaveUnitTypes("USR PRC"))
        Finally
            ' LoadShippedData will not load again once it has run, so the shipped tiers and path
            ' must be restored here for the tests that follow.
            slopes.SetValue(Nothing, colShipped)
            AppDetail.Path = ExeFolder()
        End Try
    End Sub

    <Fact>
    Public Sub AnExhibitNotInTheDataHasNoTiers()
        Dim vSlope As Object = Nothing
        Dim iTiers As Short = 0

        LoadShippedData()
        GetSlope(vSlope, "No Such Exhibit", iTiers)

        Assert.Equal(0, iTiers)
        Assert.Equal(0D, MSU2VU("10", "No Such Exhibit"))
        ' An unknown exhibit gives no tiers and a rate of 0, but asking for its unit type throws.
        Assert.Throws(Of ArgumentException)(Function() GetSlopeUnitType("No Such Exhibit"))
    End Sub

    <Fact>
    Public Sub FocusMovesPastTabOrderGapsAndHiddenBoxes()
        Dim boxes() As TextBox = {New TextBox With {.TabIndex = 0}, New TextBox With {.TabIndex = 2}, New TextBox With {.TabIndex = 3, .Visible = False}}
        Dim iIndex As Short = 0
        Dim iKey As Short = Keys.Up

        Using form As New Form
            ' The search runs on its own thread with a 10-second join, so a search that never ends
            ' fails this test instead of stopping the whole run.
            Dim search As New Threading.Thread(Sub() TabNextTextBox(form))

            form.Controls.AddRange(boxes)
            form.Show()
            form.ActiveControl = boxes(0)
            search.IsBackground = True
            search.Start()
            Assert.True(search.Join(10000), "TabNextTextBox did not return")
            Assert.Same(boxes(1), form.ActiveControl)

            ' Up from the first box wraps to the last visible one.
            form.ActiveControl = boxes(0)
            ' Up from index 0 wraps past the hidden third box to the second box, the last visible
            ' one.
            UpDownArrow(iIndex, iKey, boxes, 3)
            Assert.Same(boxes(1), form.ActiveControl)
        End Using
    End Sub

    <Fact>
    Public Sub TheWindowStartsOnThePlaceholderWithItsBoxesDisabled()
        Using form As frmQConverter = ShowConverter("Select an exhibit...")
            ' The placeholder is item 0, followed by the five exhibits that JobTests lists.
            Assert.Equal(6, form.cboConversionType.Items.Count)
            Assert.Equal(0, form.cboConversionType.SelectedIndex)
            Assert.True(form.fraMSU.Visible)
            Assert.False(form.txtMSUtoVU_MSU.Enabled)
            Assert.Equal(0, form.lstslope.Items.Count)
            Assert.False(form.lblMSU.Visible)
        End Using
    End Sub

End Class
