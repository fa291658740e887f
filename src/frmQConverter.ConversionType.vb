' When the conversion type selection changes, the form applies the values for the chosen type,
' fetches that type's tier slope table, and rebuilds the slope list with one row per tier.
Partial Friend Class frmQConverter
    Inherits System.Windows.Forms.Form

    Private Sub cboConversionType_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cboConversionType.SelectedIndexChanged
        Dim NumOfTiers As Short
        Dim TierItem As ListViewItem
        Dim J As Short
        Dim SlopeValues As Array
        On Error GoTo ErrorHandler
        Me.SetValues(Me.cboConversionType.Text)
        Call GetSlope(SlopeValues, Me.cboConversionType.Text, NumOfTiers)
        J = 1
        lstslope.View = View.Details
        lstslope.Items.Clear()
        While J <= NumOfTiers
            TierItem = New ListViewItem
            If J = 1 Then
                TierItem.Text = "Base"
            Else
                ' J=2 gives Chr(65) "A" and J=3 gives "B", so rows read Base, Tier A, Tier B.
                TierItem.Text = "Tier " & Chr(63 + J)
            End If
            'XLSUB 1 CONVERSION
            TierItem.SubItems.Add(SlopeValues(J, 1))
            'SIGN
            TierItem.SubItems.Add("-")
            If J = NumOfTiers Then
                TierItem.SubItems.Add("+")
            Else
                ' The upper bound is one below the next tier's start: a next start of 100 shows
                ' 99.
                TierItem.SubItems.Add(SlopeValues(J + 1, 1) - 1)
            End If
            'XLSUB 2 CONVERSION
            TierItem.SubItems.Add(SlopeValues(J, 2))
            lstslope.Items.Add(TierItem)
            J = J + 1
        End While
        ' With zero tiers the loop adds no rows, so the unit labels are hidden.
        If NumOfTiers = 0 Then
            lblMSU.Visible = False
            lblValueUnit.Visible = False
        Else
            lblMSU.Visible = True
            lblValueUnit.Visible = True
            Call resizelstSlope()
        End If
        Exit Sub
ErrorHandler:
        Call ErrorMsg(Err.Number.ToString, Err.Description, "frmQconverter.cboConversionType_Click", "")
        ' After reporting the error, execution continues at the statement after the one that
        ' failed.
        Resume Next
    End Sub

End Class
