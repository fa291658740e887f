Imports System.IO

''' <summary>
''' One test for each job of the program, through its own modules and forms.
''' </summary>
Public Class JobTests

    <Fact>
    Public Sub LoadingTheDataListsEveryExhibitWithItsUnit()
        Dim colTypes As New Collection

        LoadShippedData()
        GetSlopeTypes(colTypes)

        Assert.Equal({"Sample MSU Exhibit A", "Sample MSU Exhibit B", "Sample MSG Exhibit", "Sample ENG Exhibit", "Sample USR Exhibit"}, colTypes.Cast(Of String)().ToArray())
        Assert.Equal("USR", GetSlopeUnitType("Sample USR Exhibit"))
    End Sub

    <Fact>
    Public Sub ChoosingAnExhibitShowsItsUnitFrameAndTiers()
        ' ShowConverter loads the shipped data, shows the form and selects the exhibit, so the
        ' frames and tier list asserted here come only from that one selection.
        Using form As frmQConverter = ShowConverter("Sample ENG Exhibit")
            Assert.True(form.fraENG.Visible)
            Assert.False(form.fraMSU.Visible Or form.FraMSG.Visible Or form.fraUser.Visible)
            Assert.Equal("ENGs", form.lblMSU.Text)
            ' Each row is rendered as its text, then sub-items 1 to 3 joined with no spaces, then
            ' sub-item 4, so the range reads as one piece such as 3-8, or 9-+ for the last tier.
            Assert.Equal({"Base 1-2 4", "Tier A 3-8 2.5", "Tier B 9-+ 1.2"},
                         form.lstslope.Items.Cast(Of ListViewItem)().Select(Function(row) row.Text & " " & row.SubItems(1).Text & row.SubItems(2).Text & row.SubItems(3).Text & " " & row.SubItems(4).Text).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub CapacityToValueUnitsRoundsUp()
        Using form As frmQConverter = ShowConverter("Sample MSU Exhibit A")
            ' 5 MSUs at 2 and 5 at 1.5 make 17.5 VUs.
            form.txtMSUtoVU_MSU.Text = "10"
            ' Setting Text alone is enough for the label to change, so the form recomputes on the
            ' text change; 17.5 VUs are shown as 18 because part of a VU is charged as a whole
            ' one.
            Assert.Equal("18", form.lblMSUtoVU_VU.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ValueUnitsToCapacityRoundDown()
        Using form As frmQConverter = ShowConverter("Sample MSU Exhibit A")
            ' 10 VUs buy the 5 base MSUs and 7 more buy 4.67 at 1.5.
            form.txtVUtoMSU_VU.Text = "17"
            ' 5 + 4.67 gives 9.67 MSUs, shown as 9 because only whole MSUs are bought.
            Assert.Equal("9", form.lblVUtoMSU_MSU.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AddingValueUnitsToExistingCapacity()
        Using form As frmQConverter = ShowConverter("Sample MSU Exhibit A")
            ' 4 MSUs are worth 8 VUs; 14 VUs reach 5 + 4 / 1.5 = 7.67 MSUs.
            form.txtVUandMSUtoMSU_MSUinput.Text = "4"
            form.txtVUandMSUtoMSU_VUinput.Text = "6"
            ' 7.67 MSUs are shown as 7, which is the same rounding down as the plain VU-to-MSU
            ' box.
            Assert.Equal("7", form.lblVUandMSUtoMSU_MSUOutput.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AddingCapacityToExistingCapacity()
        Using form As frmQConverter = ShowConverter("Sample MSU Exhibit A")
            ' 6 MSUs need 11.5, so 12 VUs; 9 MSUs need 16, so 4 more.
            form.txtMSUandMSUtoVU_MSUInput2.Text = "6"
            form.txtMSUandMSUtoVU_MSUInput1.Text = "3"
            ' Input2 holds the 6 MSUs already owned and Input1 the 3 being added, so the VU label
            ' shows the difference (16 - 12) and the MSU label shows the total.
            Assert.Equal("4", form.lblMSUandMSUtoVU_VUOutput.Text)
            Assert.Equal("9", form.lblMSUandMSUtoVU_MSUOutput.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AddingCapacityToAnExistingEntitlement()
        Using form As frmQConverter = ShowConverter("Sample MSU Exhibit A")
            ' 12 VUs cover 6 whole MSUs; 8 MSUs need 14.5, so 15 VUs, which cover 8.
            form.txtVUInputToVUandMSU.Text = "12"
            form.txtMSUInputToVUandMSU.Text = "2"
            ' 15 VUs needed minus the 12 held gives 3 more, and the MSU label shows the 8 whole
            ' MSUs those 15 cover.
            Assert.Equal("3", form.lblMSUVUToAdditionalVUs.Text)
            Assert.Equal("8", form.lblMSUVUToMSUs.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SwitchingToAnotherUnitCarriesTheValuesOver()
        Using form As frmQConverter = ShowConverter("Sample MSU Exhibit A")
            form.txtMSUtoVU_MSU.Text = "10"
            form.txtVUtoMSU_VU.Text = "17"
            ' After the switch the MSG boxes hold the MSU inputs, and the results are recomputed
            ' with the MSG exhibit's tiers, which gives 30 and 5 instead of 18 and 9.
            Pick(form, "Sample MSG Exhibit")

            Assert.True(form.FraMSG.Visible)
            Assert.False(form.fraMSU.Visible)
            Assert.Equal("10", form.txtMSGtoVU_MSG.Text)
            Assert.Equal("30", form.lblMSGtoVU_VU.Text)
            Assert.Equal("5", form.lblVUtoMSG_MSG.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AboutDialogShowsTitleVersionAndDisclaimer()
        Using about As New frmAbout
            about.Show()
            Assert.Equal("About Value Unit Converter", about.Text)
            Assert.Equal("Value Unit Converter", about.lblTitle.Text)
            ' The version must be three dot-separated numbers with nothing before or after them.
            Assert.Matches("^Version \d+\.\d+\.\d+$", about.lblVersion.Text)
            Assert.Equal(PRICEDISCLAIMER, about.lblDisclaimer.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HelpMenuAsksTheViewerForEachTopic()
        Dim sDir As String = NewFolder()
        Dim sAsked As String = Path.Combine(sDir, "asked")
        Dim sViewer As String = Path.Combine(sDir, "viewer")

        File.WriteAllText(sViewer, "#!/bin/sh" & vbLf & "echo ""$1"" >> """ & sAsked & """" & vbLf)
        Process.Start("chmod", "+x " & sViewer).WaitForExit()
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", sViewer)
        Try
            Using form As frmQConverter = ShowConverter("Sample MSU Exhibit A")
                form.mnuHowDoI.PerformClick()
                ' The viewer can finish after PerformClick returns, so each request is waited for
                ' before the next click; this keeps the file lines in click order.
                WaitForLines(sAsked, 1)
                form.mnuWindowHelp.PerformClick()
                WaitForLines(sAsked, 2)
            End Using
        Finally
            Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", Nothing)
        End Try

        ' Each topic is asked for as the help file beside the program, then "::/" and the page of
        ' that topic.
        Assert.Equal({ExeFolder() & "/VUConvert.chm::/IDH_VUCO_HOWDOIS.htm", ExeFolder() & "/VUConvert.chm::/IDH_VUCO_WINDOW.htm"}, File.ReadAllLines(sAsked))
    End Sub

    Private Sub WaitForLines(ByVal sFile As String, ByVal iLines As Integer)
        ' Polling stops after 20 seconds, and then the assertion fails with its message instead of
        ' the test hanging.
        Dim stopAt As Date = Now.AddSeconds(20)

        ' The file only exists after the viewer has run once, so existence is checked before it is
        ' read.
        Do Until File.Exists(sFile) AndAlso File.ReadAllLines(sFile).Length >= iLines
            Assert.True(Now < stopAt, "The help viewer was not asked.")
            Threading.Thread.Sleep(100)
        Loop
    End Sub

End Class
