' Computes horizontal and vertical stadia distances for an inclined sight from two rod readings, a
' constant, a multiplier and an angle in degrees. Each input box's TextChanged handler parses its
' text into a cached double and a success flag. Calculate uses only those cached values, and only
' when all five flags are true. Save writes the title, unit choice, raw input text and output
' labels as nine lines in a fixed order, and Open reads them back in the same order.
Imports System.Math

Public Class frmSurveyStadIncl

    ''' <summary>
    ''' Each input keeps a raw string, a parse-success flag and a parsed value, all set together by
    ''' that box's TextChanged handler.
    ''' </summary>
    Dim strInputR2 As String
    Dim blnInputR2 As Boolean
    Dim dblInputR2 As Double

    Dim strInputR1 As String
    Dim blnInputR1 As Boolean
    Dim dblInputR1 As Double

    Dim strInputC As String
    Dim blnInputC As Boolean
    Dim dblInputC As Double

    Dim strInputK As String
    Dim blnInputK As Boolean
    Dim dblInputK As Double

    Dim strInputAngle As String
    Dim blnInputAngle As Boolean
    Dim dblInputAngle As Double

    Dim dblOutputX As Double
    Dim dblOutputY As Double

    Dim strMetric As String

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click

        ' Flags start False, so nothing happens until every box holds a number, and the previous
        ' outputs stay put. The factor 0.01745329252 converts degrees to radians. Example: K=100,
        ' R2=2.5, R1=1.5, C=0 and angle 10 give X = 100·1·cos²10° ≈ 96.98.
        If blnInputR2 And blnInputR1 And blnInputC And blnInputK And blnInputAngle Then
            'Horizontal Distance (x) = K(R2-R1)cos^2IA + Ccos(IA)
            dblOutputX = dblInputK * (dblInputR2 - dblInputR1) * (Cos(dblInputAngle * 0.01745329252)) ^ 2 + dblInputC * Cos(dblInputAngle * 0.01745329252)
            ' FormatNumber rounds to two decimals. The label text, not the double, is what Save
            ' later writes.
            lblOutputX.Text = FormatNumber(dblOutputX.ToString, 2)

            'Vertical Distance = (0.5)K(R2-R1)sin(2IA) + CsinIA
            dblOutputY = 0.5 * dblInputK * (dblInputR2 - dblInputR1) * Sin(2 * dblInputAngle * 0.01745329252) + dblInputC * Sin(dblInputAngle * 0.01745329252)
            ' sin(2θ)/2 equals sinθ·cosθ. With the same example, 0.5·100·1·sin20° ≈ 17.10.
            lblOutputY.Text = FormatNumber(dblOutputY.ToString, 2)
        End If
    End Sub

    Private Sub txtbxR2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxR2.TextChanged
        strInputR2 = txtbxR2.Text
        ' A failed parse, including an empty box, sets the value to 0 and the flag to False, which
        ' disables Calculate.
        blnInputR2 = Double.TryParse(strInputR2, dblInputR2)
    End Sub

    Private Sub txtbxR1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxR1.TextChanged
        strInputR1 = txtbxR1.Text
        blnInputR1 = Double.TryParse(strInputR1, dblInputR1)
    End Sub

    Private Sub txtbxC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxC.TextChanged
        strInputC = txtbxC.Text
        blnInputC = Double.TryParse(strInputC, dblInputC)
    End Sub

    Private Sub txtbxK_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxK.TextChanged
        strInputK = txtbxK.Text
        blnInputK = Double.TryParse(strInputK, dblInputK)
    End Sub

    Private Sub txtbxAngle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxAngle.TextChanged
        strInputAngle = txtbxAngle.Text
        blnInputAngle = Double.TryParse(strInputAngle, dblInputAngle)
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        ' Close File
        Me.Close()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        'Print File
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        'Save File
        Dim result As DialogResult = dlgSave.ShowDialog()

        If result = DialogResult.OK Then
            ' False overwrites any existing file rather than appending to it.
            Dim writer As New IO.StreamWriter(dlgSave.FileName, False)
            writer.WriteLine(txtbxTitle.Text)
            ' Only the exact word "Metric" restores the checkbox on Open. The checkbox plays no
            ' part in the calculation.
            If cbxMetric.Checked Then
                writer.WriteLine("Metric")
            Else
                writer.WriteLine("English")
            End If

            writer.WriteLine(txtbxR2.Text)
            writer.WriteLine(txtbxR1.Text)
            writer.WriteLine(txtbxC.Text)
            writer.WriteLine(txtbxK.Text)
            writer.WriteLine(txtbxAngle.Text)

            ' Outputs are saved as displayed, so they can disagree with the inputs if a box was
            ' edited after the last calculation.
            writer.WriteLine(lblOutputX.Text)
            writer.WriteLine(lblOutputY.Text)

            writer.Close()
        End If
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        'Open File
        Dim result As DialogResult = dlgOpen.ShowDialog()

        If result = DialogResult.OK Then
            Dim reader As New IO.StreamReader(dlgOpen.FileName)
            txtbxTitle.Text = reader.ReadLine
            strMetric = reader.ReadLine
            ' Any other second line, including a missing one, leaves Metric unchecked.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            ' These reads must follow Save's line order. Setting Text fires TextChanged when the
            ' text differs, which re-parses the cached values.
            txtbxR2.Text = reader.ReadLine
            txtbxR1.Text = reader.ReadLine
            txtbxC.Text = reader.ReadLine
            txtbxK.Text = reader.ReadLine
            txtbxAngle.Text = reader.ReadLine
            ' Outputs come from the file as stored and are not recalculated.
            lblOutputX.Text = reader.ReadLine
            lblOutputY.Text = reader.ReadLine
            reader.Close()
        End If
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        ' Each click opens a new instance owned by this form.
        Dim reference As New frmReferences
        reference.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim convert As New frmUnitConversion
        convert.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        'Show Calculator
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    ''' <summary>
    ''' Emptying the inputs resets their flags through TextChanged, so Calculate stays inert until
    ''' they are refilled. The Metric checkbox is left as it is.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        'Clear Text Boxes
        txtbxTitle.Text = ""
        txtbxR2.Text = ""
        txtbxR1.Text = ""
        txtbxC.Text = ""
        txtbxK.Text = ""
        txtbxAngle.Text = ""
        lblOutputX.Text = ""
        lblOutputY.Text = ""
    End Sub
End Class
