Public Class frmSurveyPtElvIncl

    Dim strInputHI As String            'string var for main text input
    Dim blnInputHI As Boolean           'boolean test var for TryParse
    Dim dblInputHI As Double            'input value of main unit
    Dim strInputK As String             'string var for main text input
    Dim blnInputK As Boolean            'boolean test var for TryParse
    Dim dblInputK As Double             'input value of main unit
    Dim strInputC As String            'string var for main text input
    Dim blnInputC As Boolean           'boolean test var for TryParse
    Dim dblInputC As Double            'input value of main unit
    Dim strInputPt1 As String            'string var for main text input
    Dim blnInputPt1 As Boolean           'boolean test var for TryParse
    Dim intInputPt1 As Integer            'input value of main unit
    Dim strInputPt1R2 As String            'string var for main text input
    Dim blnInputPt1R2 As Boolean           'boolean test var for TryParse
    Dim dblInputPt1R2 As Double            'input value of main unit
    Dim strInputPt1R1 As String            'string var for main text input
    Dim blnInputPt1R1 As Boolean           'boolean test var for TryParse
    Dim dblInputPt1R1 As Double            'input value of main unit
    Dim strInputPt2 As String            'string var for main text input
    Dim blnInputPt2 As Boolean           'boolean test var for TryParse
    Dim intInputPt2 As Integer            'input value of main unit
    Dim strInputPt2R2 As String            'string var for main text input
    Dim blnInputPt2R2 As Boolean           'boolean test var for TryParse
    Dim dblInputPt2R2 As Double            'input value of main unit
    Dim strInputPt2R1 As String            'string var for main text input
    Dim blnInputPt2R1 As Boolean           'boolean test var for TryParse
    Dim dblInputPt2R1 As Double            'input value of main unit
    Dim strInputAngle1 As String            'string var for main text input
    Dim blnInputAngle1 As Boolean           'boolean test var for TryParse
    Dim dblInputAngle1 As Double            'input value of main unit
    Dim strInputAngle2 As String            'string var for main text input
    Dim blnInputAngle2 As Boolean           'boolean test var for TryParse
    Dim dblInputAngle2 As Double            'input value of main unit

    Dim dblOutput1 As Double
    Dim dblOutput2 As Double

    Dim strMetric As String

    ''' <summary>
    ''' Each point is computed on its own, so one point's result can show while the other's inputs
    ''' are incomplete. A point whose inputs do not all parse leaves its label unchanged.
    ''' </summary>
    Private Sub btnCalculate_Click(sender As System.Object, e As System.EventArgs) Handles btnCalculate.Click
        ' The flags are set only by the TextChanged handlers, so they stay False until each box
        ' has been edited or loaded from a file.
        Dim blnAllInputsValid As Boolean
        'Set true when all required text box input is given. All are required.
        blnAllInputsValid = blnInputHI And blnInputPt1 And blnInputPt1R1 And blnInputPt1R2 And blnInputAngle1 And blnInputK And blnInputC
        If blnAllInputsValid = True Then
            ' 0.01745329252 is pi/180, converting degrees to radians. Example: HI 100, K 100,
            ' R2-R1 1.00, C 1, angle 10 gives 0.5*100*1*sin20° = 17.10, plus 1*sin10° = 0.17, so Y
            ' = 17.27 and El. = 117.27. A negative angle gives a negative Y, so the point lies
            ' below HI.
            dblOutput1 = dblInputHI + _
            ((0.5 * dblInputK * (dblInputPt1R2 - dblInputPt1R1) * Math.Sin(2 * dblInputAngle1 * 0.01745329252)) + _
                                   (dblInputC * Math.Sin(dblInputAngle1 * 0.01745329252)))
            ' FormatNumber rounds to two decimals for display only; dblOutput1 keeps full
            ' precision.
            lblOutput1.Text = "Pt. " & intInputPt1.ToString & ", El. " & FormatNumber(dblOutput1.ToString, 2)
        End If

        ' HI, K and C are shared by both points; only the point number, rod readings and angle
        ' differ.
        blnAllInputsValid = blnInputHI And blnInputK And blnInputC And blnInputPt2 And blnInputPt2R2 And blnInputPt2R1 And blnInputAngle2
        If blnAllInputsValid = True Then
            dblOutput2 = dblInputHI + _
            ((0.5 * dblInputK * (dblInputPt2R2 - dblInputPt2R1) * Math.Sin(2 * dblInputAngle2 * 0.01745329252)) + _
                                   (dblInputC * Math.Sin(dblInputAngle2 * 0.01745329252)))
            lblOutput2.Text = "Pt. " & intInputPt2.ToString & ", El. " & FormatNumber(dblOutput2.ToString, 2)
        End If
    End Sub

    Private Sub txtbxHI_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxHI.TextChanged
        strInputHI = txtbxHI.Text
        ' Parsing follows the current culture's decimal separator.
        blnInputHI = Double.TryParse(strInputHI, dblInputHI)
    End Sub

    Private Sub txtbxPt1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxPt1.TextChanged
        strInputPt1 = txtbxPt1.Text
        ' Point numbers must be whole numbers; text such as "12.5" leaves the flag False.
        blnInputPt1 = Integer.TryParse(strInputPt1, intInputPt1)
    End Sub

    Private Sub txtbxPt2_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxPt2.TextChanged
        strInputPt2 = txtbxPt2.Text
        blnInputPt2 = Integer.TryParse(strInputPt2, intInputPt2)
    End Sub

    ''' <summary>
    ''' HI, C, K, the title and the unit box are kept so a new pair of points can reuse the
    ''' instrument setup. Emptying the other boxes fires TextChanged and sets their flags to False.
    ''' </summary>
    Private Sub btnClear_Click(sender As System.Object, e As System.EventArgs) Handles btnClear.Click
        txtbxPt1.Text = ""
        txtbxPt1R2.Text = ""
        txtbxPt1R1.Text = ""
        txtbxAngle1.Text = ""
        txtbxPt2.Text = ""
        txtbxPt2R2.Text = ""
        txtbxPt2R1.Text = ""
        txtbxAngle2.Text = ""
        lblOutput1.Text = ""
        lblOutput2.Text = ""
    End Sub

    Private Sub txtbxC_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxC.TextChanged
        strInputC = txtbxC.Text
        blnInputC = Double.TryParse(strInputC, dblInputC)
    End Sub

    Private Sub txtbxK_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxK.TextChanged
        strInputK = txtbxK.Text
        blnInputK = Double.TryParse(strInputK, dblInputK)
    End Sub

    Private Sub txtbxPt1R2_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxPt1R2.TextChanged
        strInputPt1R2 = txtbxPt1R2.Text
        blnInputPt1R2 = Double.TryParse(strInputPt1R2, dblInputPt1R2)
    End Sub

    Private Sub txtbxPt1R1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxPt1R1.TextChanged
        strInputPt1R1 = txtbxPt1R1.Text
        blnInputPt1R1 = Double.TryParse(strInputPt1R1, dblInputPt1R1)
    End Sub

    Private Sub txtbxAngle1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxAngle1.TextChanged
        strInputAngle1 = txtbxAngle1.Text
        blnInputAngle1 = Double.TryParse(strInputAngle1, dblInputAngle1)
    End Sub

    Private Sub txtbxPt2R2_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxPt2R2.TextChanged
        strInputPt2R2 = txtbxPt2R2.Text
        blnInputPt2R2 = Double.TryParse(strInputPt2R2, dblInputPt2R2)
    End Sub

    Private Sub txtbxPt2R1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxPt2R1.TextChanged
        strInputPt2R1 = txtbxPt2R1.Text
        blnInputPt2R1 = Double.TryParse(strInputPt2R1, dblInputPt2R1)
    End Sub

    Private Sub txtbxAngle2_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxAngle2.TextChanged
        strInputAngle2 = txtbxAngle2.Text
        blnInputAngle2 = Double.TryParse(strInputAngle2, dblInputAngle2)
    End Sub

    Private Sub CloseToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    Private Sub SaveToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Dim SaveFileReturnValue As DialogResult
        SaveFileReturnValue = dlgSave.ShowDialog()
        If SaveFileReturnValue = Windows.Forms.DialogResult.OK Then
            ' False overwrites any existing file rather than appending.
            Dim FileOut As New IO.StreamWriter(dlgSave.FileName, False)

            ' The line order here must match the read order in OpenToolStripMenuItem_Click exactly:
            ' title, unit word, HI, C, K, then point 1 and point 2 fields, then both result
            ' labels.
            FileOut.WriteLine(txtbxTitle.Text)
            ' The unit choice is stored and restored only; the formula uses whatever length unit
            ' all inputs share.
            If cbxMetric.Checked = True Then
                FileOut.WriteLine("Metric")
            Else
                FileOut.WriteLine("English")
            End If
            FileOut.WriteLine(txtbxHI.Text)
            FileOut.WriteLine(txtbxC.Text)
            FileOut.WriteLine(txtbxK.Text)
            FileOut.WriteLine(txtbxPt1.Text)
            FileOut.WriteLine(txtbxPt1R2.Text)
            FileOut.WriteLine(txtbxPt1R1.Text)
            FileOut.WriteLine(txtbxAngle1.Text)
            FileOut.WriteLine(txtbxPt2.Text)
            FileOut.WriteLine(txtbxPt2R2.Text)
            FileOut.WriteLine(txtbxPt2R1.Text)
            FileOut.WriteLine(txtbxAngle2.Text)
            ' The displayed result text is saved as it stands, not the numeric values.
            FileOut.WriteLine(lblOutput1.Text)
            FileOut.WriteLine(lblOutput2.Text)

            FileOut.Close()
        End If
    End Sub

    Private Sub OpenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dim OpenFileReturnValue As DialogResult
        OpenFileReturnValue = dlgOpen.ShowDialog()
        If OpenFileReturnValue = Windows.Forms.DialogResult.OK Then
            Dim FileIn As New IO.StreamReader(dlgOpen.FileName)

            txtbxTitle.Text = FileIn.ReadLine()
            ' Any line other than exactly "Metric" clears the checkbox.
            strMetric = FileIn.ReadLine()
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            ' Setting Text raises TextChanged, so the parse flags and values are refreshed as each
            ' field loads.
            txtbxHI.Text = FileIn.ReadLine()
            txtbxC.Text = FileIn.ReadLine()
            txtbxK.Text = FileIn.ReadLine()
            txtbxPt1.Text = FileIn.ReadLine()
            txtbxPt1R2.Text = FileIn.ReadLine()
            txtbxPt1R1.Text = FileIn.ReadLine()
            txtbxAngle1.Text = FileIn.ReadLine()
            txtbxPt2.Text = FileIn.ReadLine()
            txtbxPt2R2.Text = FileIn.ReadLine()
            txtbxPt2R1.Text = FileIn.ReadLine()
            txtbxAngle2.Text = FileIn.ReadLine()
            ' Results are restored as saved text and are not recalculated, so they reflect the
            ' inputs at save time.
            lblOutput1.Text = FileIn.ReadLine()
            lblOutput2.Text = FileIn.ReadLine()
            FileIn.Close()
        End If
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim References = New frmReferences
        References.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim Convert = New frmUnitConversion
        Convert.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub
End Class
