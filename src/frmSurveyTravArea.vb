' Computes the area of a plot from three to five corner coordinates with the shoelace
' (cross-multiplication) sum, and reports it in acres or, when the metric box is checked, in
' hectares. Each coordinate text box parses its text into a cached number and a validity flag
' whenever the text changes, and the Calculate button reads only those cached values. The File
' menu saves and reloads the title, the unit choice, the coordinates and the displayed results as
' a fixed sequence of text lines. Loading a file refills the boxes, so their change handlers parse
' the values again. Other menu items open helper forms or the system calculator.
Imports System.IO
Imports Microsoft.VisualBasic.PowerPacks.Printing

Public Class frmSurveyTravArea

    ''' <summary>
    ''' Each corner coordinate keeps three fields: the raw text, whether it parsed as a Double, and
    ''' the parsed value, which is zero when parsing fails. The 1 to 5 suffix is the corner's
    ''' position in the traverse order.
    ''' </summary>
    Private strInputX1 As String
    Private blnInputX1 As Boolean
    Private dblInputX1 As Double
    Private strInputX2 As String
    Private blnInputX2 As Boolean
    Private dblInputX2 As Double
    Private strInputX3 As String
    Private blnInputX3 As Boolean
    Private dblInputX3 As Double
    Private strInputX4 As String
    Private blnInputX4 As Boolean
    Private dblInputX4 As Double
    Private strInputX5 As String
    Private blnInputX5 As Boolean
    Private dblInputX5 As Double

    Private strInputY1 As String
    Private blnInputY1 As Boolean
    Private dblInputY1 As Double
    Private strInputY2 As String
    Private blnInputY2 As Boolean
    Private dblInputY2 As Double
    Private strInputY3 As String
    Private blnInputY3 As Boolean
    Private dblInputY3 As Double
    Private strInputY4 As String
    Private blnInputY4 As Boolean
    Private dblInputY4 As Double
    Private strInputY5 As String
    Private blnInputY5 As Boolean
    Private dblInputY5 As Double

    ''' <summary>
    ''' A1 and A2 are the two diagonal cross-product sums of the shoelace formula, and A is the
    ''' final area. All three are recomputed on every Calculate.
    ''' </summary>
    Private dblOutputA1 As Double
    Private dblOutputA2 As Double
    Private dblOutputA As Double

    ''' <summary>
    ''' Holds the second line read from an opened file; only the exact text "Metric" selects metric
    ''' units.
    ''' </summary>
    Private strMetric As String

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click

        ' The branches are tried from five corners down to three, so the largest complete leading
        ' set of points is used. If corner 5 has only one valid coordinate, the form falls back to
        ' four corners. With fewer than three complete corners no branch runs, and the output
        ' labels keep whatever they showed before. Points must follow the boundary in order,
        ' because each sum pairs consecutive corners and wraps from the last corner back to the
        ' first.
        If blnInputX1 And blnInputX2 And blnInputX3 And blnInputX4 And blnInputX5 And blnInputY1 And blnInputY2 And blnInputY3 And blnInputY4 And blnInputY5 Then
            dblOutputA1 = (dblInputX1 * dblInputY2) + (dblInputX2 * dblInputY3) + (dblInputX3 * dblInputY4) + (dblInputX4 * dblInputY5) + (dblInputX5 * dblInputY1)
            ' Labels 1 and 2 show the sums in the units as entered, before the metric scaling
            ' below.
            lblOutput1.Text = FormatNumber(dblOutputA1.ToString(), 2)

            dblOutputA2 = (dblInputX2 * dblInputY1) + (dblInputX3 * dblInputY2) + (dblInputX4 * dblInputY3) + (dblInputX5 * dblInputY4) + (dblInputX1 * dblInputY5)
            lblOutput2.Text = FormatNumber(dblOutputA2.ToString(), 2)

            ' In metric mode the sums are products of meters; multiplying by 10.763910417 square
            ' feet per square meter lets the shared acre conversion run unchanged.
            If cbxMetric.Checked = True Then
                dblOutputA1 *= 10.763910417
                dblOutputA2 *= 10.763910417
            End If
            ' Half the absolute difference of the sums is the polygon area whether the corners run
            ' clockwise or counterclockwise; dividing by 43560 square feet per acre gives acres.
            dblOutputA = (Math.Abs((dblOutputA1 - dblOutputA2) / 2)) / 43560
            If cbxMetric.Checked = True Then
                ' Multiplying by 0.40468564224 hectares per acre turns the acre figure into
                ' hectares.
                dblOutputA *= 0.40468564224
            End If
            lblOutput3.Text = FormatNumber(dblOutputA.ToString(), 3)

        ElseIf blnInputX1 And blnInputX2 And blnInputX3 And blnInputX4 And blnInputY1 And blnInputY2 And blnInputY3 And blnInputY4 Then
            ' Example: a 200 by 217.8 rectangle entered as (0,0), (200,0), (200,217.8), (0,217.8)
            ' gives A1 = 200*217.8 + 200*217.8 = 87120 and A2 = 0. The area is then 87120 / 2 =
            ' 43560 square feet, shown as 1.000 acre.
            dblOutputA1 = (dblInputX1 * dblInputY2) + (dblInputX2 * dblInputY3) + (dblInputX3 * dblInputY4) + (dblInputX4 * dblInputY1)
            lblOutput1.Text = FormatNumber(dblOutputA1.ToString(), 2)

            dblOutputA2 = (dblInputX2 * dblInputY1) + (dblInputX3 * dblInputY2) + (dblInputX4 * dblInputY3) + (dblInputX1 * dblInputY4)
            lblOutput2.Text = FormatNumber(dblOutputA2.ToString(), 2)

            If cbxMetric.Checked = True Then
                dblOutputA1 *= 10.763910417
                dblOutputA2 *= 10.763910417
            End If
            dblOutputA = (Math.Abs((dblOutputA1 - dblOutputA2) / 2)) / 43560
            If cbxMetric.Checked = True Then
                dblOutputA *= 0.40468564224
            End If
            lblOutput3.Text = FormatNumber(dblOutputA.ToString(), 3)

        ElseIf blnInputX1 And blnInputX2 And blnInputX3 And blnInputY1 And blnInputY2 And blnInputY3 Then
            ' Three-corner case: the same steps, with the wrap-around going from corner 3 back to
            ' corner 1.
            dblOutputA1 = (dblInputX1 * dblInputY2) + (dblInputX2 * dblInputY3) + (dblInputX3 * dblInputY1)
            lblOutput1.Text = FormatNumber(dblOutputA1.ToString(), 2)

            dblOutputA2 = (dblInputX2 * dblInputY1) + (dblInputX3 * dblInputY2) + (dblInputX1 * dblInputY3)
            lblOutput2.Text = FormatNumber(dblOutputA2.ToString(), 2)

            If cbxMetric.Checked = True Then
                dblOutputA1 *= 10.763910417
                dblOutputA2 *= 10.763910417
            End If
            dblOutputA = (Math.Abs((dblOutputA1 - dblOutputA2) / 2)) / 43560
            If cbxMetric.Checked = True Then
                dblOutputA *= 0.40468564224
            End If
            lblOutput3.Text = FormatNumber(dblOutputA.ToString(), 3)

        End If

    End Sub

    ''' <summary>
    ''' Parses on every change, so the flag always matches the box's current text. An empty or
    ''' non-numeric entry sets the flag false and blocks every branch that needs this coordinate.
    ''' The other nine handlers work the same way.
    ''' </summary>
    Private Sub txtbxY1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxY1.TextChanged
        strInputY1 = txtbxY1.Text
        blnInputY1 = Double.TryParse(strInputY1, dblInputY1)
    End Sub

    Private Sub txtbxX1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxX1.TextChanged
        strInputX1 = txtbxX1.Text
        blnInputX1 = Double.TryParse(strInputX1, dblInputX1)
    End Sub

    Private Sub txtbxY2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxY2.TextChanged
        strInputY2 = txtbxY2.Text
        blnInputY2 = Double.TryParse(strInputY2, dblInputY2)
    End Sub

    Private Sub txtbxX2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxX2.TextChanged
        strInputX2 = txtbxX2.Text
        blnInputX2 = Double.TryParse(strInputX2, dblInputX2)
    End Sub

    Private Sub txtbxY3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxY3.TextChanged
        strInputY3 = txtbxY3.Text
        blnInputY3 = Double.TryParse(strInputY3, dblInputY3)
    End Sub

    Private Sub txtbxX3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxX3.TextChanged
        strInputX3 = txtbxX3.Text
        blnInputX3 = Double.TryParse(strInputX3, dblInputX3)
    End Sub

    Private Sub txtbxY4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxY4.TextChanged
        strInputY4 = txtbxY4.Text
        blnInputY4 = Double.TryParse(strInputY4, dblInputY4)
    End Sub

    Private Sub txtbxX4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxX4.TextChanged
        strInputX4 = txtbxX4.Text
        blnInputX4 = Double.TryParse(strInputX4, dblInputX4)
    End Sub

    Private Sub txtbxY5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxY5.TextChanged
        strInputY5 = txtbxY5.Text
        blnInputY5 = Double.TryParse(strInputY5, dblInputY5)
    End Sub

    Private Sub txtbxX5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxX5.TextChanged
        strInputX5 = txtbxX5.Text
        blnInputX5 = Double.TryParse(strInputX5, dblInputX5)
    End Sub

    ''' <summary>
    ''' Setting each box to empty fires its TextChanged handler, which clears the validity flags.
    ''' The metric check box is left as it is.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtbxTitle.Text = ""
        txtbxX1.Text = ""
        txtbxY1.Text = ""
        txtbxX2.Text = ""
        txtbxY2.Text = ""
        txtbxX3.Text = ""
        txtbxY3.Text = ""
        txtbxX4.Text = ""
        txtbxY4.Text = ""
        txtbxX5.Text = ""
        txtbxY5.Text = ""
        lblOutput1.Text = ""
        lblOutput2.Text = ""
        lblOutput3.Text = ""
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click  'FILE / CLOSE MENU SELECTION 
        Me.Close()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click 'FILE / PRINT MENU SELECTION 
        ' Prints only the form's client area through the PrintForm component.
        PrintForm1.Print(Me, PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click 'FILE / SAVE MENU SELECTION
        ' Writes one value per line: the title, the unit word, then Y before X for corners 1 to 5,
        ' then the three result labels. The Open handler reads the lines back in exactly this
        ' order, so both handlers must change together.
        Dim dlgresults As DialogResult = dlgSave.ShowDialog

        If dlgresults = Windows.Forms.DialogResult.OK Then
            ' Passing False overwrites any existing file instead of appending to it.
            Dim OutputFile As New StreamWriter(dlgSave.FileName, False)
            OutputFile.WriteLine(txtbxTitle.Text)
            If cbxMetric.Checked = True Then
                OutputFile.WriteLine("Metric")
            Else
                OutputFile.WriteLine("English")
            End If
            OutputFile.WriteLine(txtbxY1.Text)
            OutputFile.WriteLine(txtbxX1.Text)
            OutputFile.WriteLine(txtbxY2.Text)
            OutputFile.WriteLine(txtbxX2.Text)
            OutputFile.WriteLine(txtbxY3.Text)
            OutputFile.WriteLine(txtbxX3.Text)
            OutputFile.WriteLine(txtbxY4.Text)
            OutputFile.WriteLine(txtbxX4.Text)
            OutputFile.WriteLine(txtbxY5.Text)
            OutputFile.WriteLine(txtbxX5.Text)
            OutputFile.WriteLine(lblOutput1.Text)
            OutputFile.WriteLine(lblOutput2.Text)
            OutputFile.WriteLine(lblOutput3.Text)
            OutputFile.Close()
        End If
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click 'FILE / OPEN MENU SELECTION
        Dim dlgresults As DialogResult = dlgOpen.ShowDialog

        If dlgresults = Windows.Forms.DialogResult.OK Then
            ' Assigning each text box fires its TextChanged handler, so the cached numbers and
            ' flags match the loaded file without another parse. The result labels are restored as
            ' saved text, not recomputed.
            Dim InputFile As New StreamReader(dlgOpen.FileName)
            txtbxTitle.Text = InputFile.ReadLine
            strMetric = InputFile.ReadLine
            ' Any line other than exactly "Metric", including a missing line, selects English
            ' units.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            txtbxY1.Text = InputFile.ReadLine
            txtbxX1.Text = InputFile.ReadLine
            txtbxY2.Text = InputFile.ReadLine
            txtbxX2.Text = InputFile.ReadLine
            txtbxY3.Text = InputFile.ReadLine
            txtbxX3.Text = InputFile.ReadLine
            txtbxY4.Text = InputFile.ReadLine
            txtbxX4.Text = InputFile.ReadLine
            txtbxY5.Text = InputFile.ReadLine
            txtbxX5.Text = InputFile.ReadLine
            lblOutput1.Text = InputFile.ReadLine
            lblOutput2.Text = InputFile.ReadLine
            lblOutput3.Text = InputFile.ReadLine
            InputFile.Close()
        End If

    End Sub 'FILE / OPEN MENU SELECTION

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click 'REFERENCE MENU SELECTION
        ' Opens the reference form as a modeless window owned by this form.
        Dim frmReference As New frmReferences
        frmReference.Show(Me)
    End Sub 'REFERENCE MENU SELECTION

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click  'CONVERSIONS MENU SELECTION
        ' Opens the unit conversion form as a modeless window owned by this form.
        Dim frmConversions As New frmUnitConversion
        frmConversions.Show(Me)
    End Sub 'CONVERSIONS MENU SELECTION

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click  'CALCULATOR MENU SELECTION
        ' Starts the calculator at a fixed system path as a separate process; this form does not
        ' wait for it to exit.
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub 'CALCULATOR MENU SELECTION


End Class
