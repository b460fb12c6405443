Imports QlmLicenseLib

Public Class frmCECalc

    Protected license As QLM.LicenseValidator
    Dim registered As Boolean

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Create a new License object.
        Me.license = New QLM.LicenseValidator()

    End Sub

    Private Sub frmCECalc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim purchaseRequired As Boolean
        ' Stays True unless the licence form returns No, so a passing startup check keeps the
        ' program open.
        registered = True

        Dim registrationString As String
        Dim isTrialLicense As Boolean = False
        registrationString = String.Empty


        ' Check registration details at startup

        If (license.ValidateLicenseAtStartup(String.Empty, isTrialLicense, registrationString, purchaseRequired)) Then
            ' Software is successfully registered
            ' Do nothing
        ElseIf (license.ValidateLicenseAtStartup(Environment.MachineName, isTrialLicense, registrationString, purchaseRequired)) Then
            ' Software is successfully registered
            ' Do nothing
        Else
            ' Software is NOT successfully registered
            Dim startinfo = New ProcessStartInfo("C:\Program Files\CE Calc\Surveying\CE CALC Trial License Key.txt")
            ' Runs only when both startup checks fail, and opens the trial key text file with its
            ' default program before the licence form appears.
            Process.Start(startinfo)
            ' Display the License Form
            DisplayLicenseForm()
        End If

        ' If user has opted not to register the software then exit the application
        If (Not registered) Then
            ' Closing the main form during Load ends the program, so the purchase key form is
            ' never shown.
            Close()
        ElseIf purchaseRequired Then
            ' Display a purchase key form
            Dim form As New frmPurchaseKey
            form.Show(Me)
        End If

    End Sub

    Private Sub DisplayLicenseForm()

        Dim licenseForm As New QlmLicenseFrm(license)
        ' The dialog blocks until closed. Only a No result clears registered, and registered is
        ' read only during Load.
        licenseForm.ShowDialog()

        If (licenseForm.DialogResult = DialogResult.No) Then
            ' User does not want to enter license details 
            ' so must exit the program 
            ' Set global flag to exit at launch
            registered = False
        End If

    End Sub


    Private Sub btnUnitConversions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnitConversions.Click
        ' Each click opens a new owned window, so repeated clicks give several copies, which close
        ' with this form.
        Dim form As New frmUnitConversion
        form.Show(Me)
    End Sub

    Private Sub btnCurve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCurve.Click
        Dim form As New frmCurve
        form.Show(Me)
    End Sub

    Private Sub btnSurveying_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSurveying.Click
        Dim form As New frmSurveying
        form.Show(Me)
    End Sub

    Private Sub btnReferences_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReferences.Click
        Dim form As New frmReferences
        form.Show(Me)
    End Sub

    Private Sub LicenseFormToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenseFormToolStripMenuItem.Click

        ' Display the License Form
        DisplayLicenseForm()

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.prinenia.com")
    End Sub
End Class
