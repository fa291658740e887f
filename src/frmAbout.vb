Option Strict Off
Option Explicit On
Imports System.Diagnostics.FileVersionInfo
Imports System.Reflection.Assembly

Friend Class frmAbout
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' If the form is shown with ShowDialog, Close ends the dialog and returns control to the
    ''' caller.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        'Unload this form
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clicking the form's background dismisses it just as OK does; the handlers below give each
    ''' label and the icon the same behaviour.
    ''' </summary>
    Private Sub frmAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Click
        Me.Close()
    End Sub

    Private Sub frmAbout_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' GetVersionInfo reads the version resource of the file on disk at the assembly's
        ' Location; each call here repeats that read rather than reusing one result.
        Me.Text = "About " & GetVersionInfo(GetExecutingAssembly.Location).ProductName
        lblVersion.Text = "Version " & GetVersionInfo(GetExecutingAssembly.Location).FileMajorPart & "." & GetVersionInfo(GetExecutingAssembly.Location).FileMinorPart & "." & GetVersionInfo(GetExecutingAssembly.Location).FileBuildPart
        lblFileDescription.Text = GetVersionInfo(GetExecutingAssembly.Location).FileDescription
        lblTitle.Text = GetVersionInfo(GetExecutingAssembly.Location).ProductName
        lblDisclaimer.Text = PRICEDISCLAIMER

        lblCopyright.Text = GetVersionInfo(GetExecutingAssembly.Location).LegalCopyright
        ' The "Beta " prefix is always added, whatever the revision value is.
        lblBeta.Text = "Beta " & AppDetail.Revision

        ' Captions are hidden and the value labels emptied, so these three rows show nothing even
        ' though the value labels stay visible.
        lblDateLabel.Visible = False
        lblCountrylabel.Visible = False
        lblCurrencyLabel.Visible = False
        lblDate.Text = ""
        lblCountry.Text = ""
        lblCurrency.Text = ""


    End Sub

    Private Sub imgIcon_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgIcon.Click
        Me.Close()
    End Sub

    Private Sub lblCopyright_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblCopyright.Click
        Me.Close()
    End Sub

    Private Sub lblCountry_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblCountry.Click
        Me.Close()
    End Sub

    Private Sub lblCountrylabel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblCountrylabel.Click
        Me.Close()
    End Sub

    Private Sub lblCurrency_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblCurrency.Click
        Me.Close()
    End Sub

    Private Sub lblCurrencyLabel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblCurrencyLabel.Click
        Me.Close()
    End Sub

    Private Sub lblDate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblDate.Click
        Me.Close()
    End Sub

    Private Sub lblDateLabel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblDateLabel.Click
        Me.Close()
    End Sub

    Private Sub lblDisclaimer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblDisclaimer.Click
        Me.Close()
    End Sub

    Private Sub lblFileDescription_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblFileDescription.Click
        Me.Close()
    End Sub

    Private Sub lblIBM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblIBM.Click
        Me.Close()
    End Sub

    Private Sub lblTitle_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblTitle.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A control added to the form needs its own handler like these for a click on it to close the
    ''' form.
    ''' </summary>
    Private Sub lblVersion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblVersion.Click
        Me.Close()
    End Sub
End Class
