''' <summary>
''' Computes the chord length of a circular curve from a radius and a central angle in degrees. Each
''' text box's change handler parses its text into a numeric field and a validity flag as the user
''' types, and the Calculate button works only from those cached values. Save and Open write and
''' read the same five-line text layout (title, unit system, radius, angle, result) in the same
''' order, so the two must change together. Other menu items print the form, close it, or open
''' helper windows.
''' </summary>
Public Class frmSurveyChordLngth

    Private strInputR As String
    Private blnInputR As Boolean
    Private dblInputR As Double
    Private strInputAngle As String
    Private blnInputAngle As Boolean
    Private dblInputAngle As Double
    Private dblOutput As Double
    Private strMetric As String

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' Both flags must be true; if either box holds text that does not parse, the button does
        ' nothing and the previous result stays on screen.
        If blnInputR = True And blnInputAngle = True Then
            'Calculate Stuff
            dblOutput = 2 * dblInputR * Math.Sin(dblInputAngle * 0.01745329252 / 2)
            ' The formula is chord = 2·R·sin(Δ/2), with 0.01745329252 ≈ π/180 turning degrees into
            ' radians; for R = 100 and an angle of 60, 2 × 100 × sin(30°) = 100, shown as 100.00.
            lblOutput.Text = FormatNumber(dblOutput.ToString, 2)
        End If
    End Sub

    Private Sub txtbxR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxR.TextChanged
        strInputR = txtbxR.Text
        ' When parsing fails, TryParse returns False and leaves dblInputR at 0.
        blnInputR = Double.TryParse(strInputR, dblInputR)
    End Sub

    Private Sub txtbxAngle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxAngle.TextChanged
        strInputAngle = txtbxAngle.Text
        blnInputAngle = Double.TryParse(strInputAngle, dblInputAngle)
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close() 'Closes form
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Dim dlgResult As DialogResult
        Dim file As System.IO.StreamWriter
        'Saves the information information from the form into a file.
        dlgResult = dlgSave.ShowDialog() 'Calls the dialog box as user go to save the file.
        If dlgResult = Windows.Forms.DialogResult.OK Then
            ' False overwrites any existing file rather than appending.
            file = New System.IO.StreamWriter(dlgSave.FileName, False)
            file.WriteLine(txtbxTitle.Text) ' Calculation Title.
            If cbxMetric.Checked = True Then
                file.WriteLine("Metric") ' Metric or English units.
            Else : file.WriteLine("English")
            End If
            file.WriteLine(txtbxR.Text) ' Radius of curve in ft or m.
            file.WriteLine(txtbxAngle.Text)
            file.WriteLine(lblOutput.Text)
            file.Close()
        End If
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dim dlgResult As DialogResult
        Dim file As System.IO.StreamReader
        ' Retrieves the information information from the text file and populates the form.
        dlgResult = dlgOpen.ShowDialog() 'Calls the dialog box as user go to open the file.
        If dlgResult = Windows.Forms.DialogResult.OK Then
            file = New System.IO.StreamReader(dlgOpen.FileName)
            txtbxTitle.Text = file.ReadLine()
            strMetric = file.ReadLine()
            ' Any other value, including Nothing when the file ends early, leaves the box
            ' unchecked.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            ' Setting these texts raises the TextChanged handlers, so the parsed fields and flags
            ' refresh as if typed; the result is loaded as saved, not recalculated.
            txtbxR.Text = file.ReadLine()
            txtbxAngle.Text = file.ReadLine()
            lblOutput.Text = file.ReadLine()
            file.Close() ' Close the file.
        End If
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        ' Opens the References form.
        Dim frm As New frmReferences
        ' Passing Me makes this form the owner of the new non-modal window.
        frm.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        ' Opens the Conversions form.
        Dim frm As New frmUnitConversion
        frm.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        ' Opens the Calculator.
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Clear the TextBoxes and Labels.
        txtbxTitle.Text = ""
        ' Clearing raises TextChanged, so both flags become False and Calculate does nothing until
        ' new values are entered.
        txtbxR.Text = ""
        txtbxAngle.Text = ""
        lblOutput.Text = ""
    End Sub
End Class
