Partial Friend Class frmQConverter
    Inherits System.Windows.Forms.Form

    Private Sub cboConversionType_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cboConversionType.SelectedIndexChanged
        Dim TotalBoxes As Short
        Dim Xtm As New ListViewItem
        Dim J As Short
        Dim Nah As Array
        On Error GoTo ErrorHandler
        Me.SetValues(Me.cboConversionType.Text)
        Call GetSlope(Nah, Me.cboConversionType.Text, TotalBoxes)
        J = 1
        lstslope.View = View.Details
        ' Rows from the previously chosen type are cleared before the list is refilled.
        lstslope.Items.Clear()
        While J <= TotalBoxes
            Xtm = New ListViewItem
            If J = 1 Then
                Xtm.Text = "Base"
            Else
                ' Chr(63 + J) letters the tiers from A, so row 2 is "Tier A" (Chr(65)) and row
                ' 3 is "Tier B".
                Xtm.Text = "Tier " & Chr(63 + J)
            End If
            'XLSUB 1 CONVERSION
            Xtm.SubItems.Add(Nah(J, 1))
            'SIGN
            Xtm.SubItems.Add("-")
            ' The last tier has no upper bound and shows "+".
            If J = TotalBoxes Then
                Xtm.SubItems.Add("+")
            Else
                ' A tier's upper bound is one below the next tier's lower bound, so if the
                ' next tier starts at 100 this row ends at 99.
                Xtm.SubItems.Add(Nah(J + 1, 1) - 1)
            End If
            'XLSUB 2 CONVERSION
            Xtm.SubItems.Add(Nah(J, 2))
            lstslope.Items.Add(Xtm)
            J = J + 1
        End While
        If TotalBoxes = 0 Then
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
        ' After an error, execution resumes at the statement after the one that failed.
        Resume Next
    End Sub

End Class
