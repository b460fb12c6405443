' Computes the latitude and departure of a survey line from its length and azimuth in degrees.
' Each text box edit parses its text into a shared value and a validity flag, and Calculate only
' writes results when both flags are set. Save writes six lines in a fixed order: title, unit
' word, length, azimuth and the two outputs. Open reads them back in that same order. Setting the
' input boxes re-parses the inputs, but the outputs come back as saved text and are not
' recalculated.
Option Explicit On

Imports System.IO
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.PowerPacks.Printing.PrintForm


Public Class frmSurveyLatDep
    'Latitude Departure
    'Inputs
        Dim strInputL As String
        ''' <summary>
        ''' True only when the last text parsed as a Double. When parsing fails, TryParse leaves
        ''' dblInputL at 0.
        ''' </summary>
        Dim blnInputL As Boolean
        Dim dblInputL As Double

        Dim strInputAz As String
        Dim blnInputAz As Boolean
        Dim dblInputAz As Double

    'Outputs
        Dim dblOutputLat As Double
        Dim dblOutputDep As Double

    'Optional Resources
        Dim strMetric As String

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' If either input is invalid, the labels keep their previous results.
        If blnInputL And blnInputAz Then

            ' 0.01745329252 is pi/180, which turns degrees into radians. For example, L=100 and
            ' Az=60 gives Lat=50.00 and Dep=86.60, while Az=90 gives Lat≈0.00.
            dblOutputLat = dblInputL * Math.Cos(dblInputAz * 0.01745329252)
            ' Rounds the displayed value to two decimals. The stored double keeps full precision.
            lblOutput1.Text = FormatNumber(dblOutputLat.ToString, 2)

            dblOutputDep = dblInputL * Math.Sin(dblInputAz * 0.01745329252)
            lblOutput2.Text = FormatNumber(dblOutputDep.ToString, 2)

        End If
    End Sub

    Private Sub txtbxL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxL.TextChanged
        strInputL = txtbxL.Text
        ' Parsing follows the current culture's number format.
        blnInputL = Double.TryParse(strInputL, dblInputL)
    End Sub

    Private Sub txtbxAz_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxAz.TextChanged
        strInputAz = txtbxAz.Text
        blnInputAz = Double.TryParse(strInputAz, dblInputAz)
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        PrintForm1.Print(Me, PrintOption.FullWindow)
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Dim wrtr As StreamWriter

        If (dlgSave.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            ' False overwrites any existing file rather than appending.
            wrtr = New StreamWriter(dlgSave.FileName, False)

            'Inputs
            wrtr.WriteLine(txtbxTitle.Text)
            ' The unit is stored as a word. Open treats any line other than "Metric" as English.
            If cbxMetric.Checked = True Then
                wrtr.WriteLine("Metric")
            Else
                wrtr.WriteLine("English")
            End If
            wrtr.WriteLine(txtbxL.Text)
            wrtr.WriteLine(txtbxAz.Text)

            'Outputs
            wrtr.WriteLine(lblOutput1.Text)
            wrtr.WriteLine(lblOutput2.Text)


            wrtr.Close()

        End If
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dim reader As StreamReader

        If (dlgOpen.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            reader = New StreamReader(dlgOpen.FileName)

            'Inputs
            txtbxTitle.Text = reader.ReadLine

            strMetric = reader.ReadLine
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If

            ' These assignments raise TextChanged, so the flags and parsed values are refreshed as
            ' well.
            txtbxL.Text = reader.ReadLine
            txtbxAz.Text = reader.ReadLine

            'Outputs
            lblOutput1.Text = reader.ReadLine
            lblOutput2.Text = reader.ReadLine

            reader.Close()
        End If
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim frmRef As New frmReferences

        frmRef.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frmunit As New frmUnitConversion

        frmunit.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click

        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtbxTitle.Text = ""
        ' Emptying the inputs sets both flags False, so Calculate does nothing until new values
        ' are typed. The Metric checkbox is left as it was.
        txtbxL.Text = ""
        txtbxAz.Text = ""
        lblOutput1.Text = ""
        lblOutput2.Text = ""

    End Sub
End Class
