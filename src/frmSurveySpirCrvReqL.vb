''' <summary>
''' Works out the length a spiral curve needs from design speed, radius and the rate at which
''' centripetal acceleration grows, with the metric check box choosing the constant. Each input
''' box's TextChanged handler parses its text into a value and a flag kept in fields. Calculate
''' reads only those fields, never the boxes. Save writes the inputs and result as lines that Open
''' reads back in the same order, and because Open sets the boxes' text, the same parse handlers
''' run, so a loaded set can be recalculated at once.
''' </summary>
Public Class frmSurveySpirCrvReqL

    'inputs: speed, radius, rate of increase of centripetal acceleration
    Dim strInputV As String
    ''' <summary>
    ''' True only while txtbxV holds text that Double.TryParse accepts. A failed parse also sets
    ''' dblInputV to 0, so this flag, not the value, says whether V may be used. R and C follow the
    ''' same pattern.
    ''' </summary>
    Dim blnInputV As Boolean
    Dim dblInputV As Double
    Dim strInputR As String
    Dim blnInputR As Boolean
    Dim dblInputR As Double
    Dim strInputC As String
    Dim blnInputC As Boolean
    Dim dblInputC As Double
    Dim dblOutput As Double
    Dim strMetric As String

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' Without three numbers the previous result stays shown.
        If blnInputV = True And blnInputR = True And blnInputC = True Then
            ' The check box only picks the constant and converts no input. Ticking it after a
            ' result leaves that result shown until Calculate is clicked again. English example: V
            ' = 50, R = 1000, C = 3 gives 3.15 × 125000 / 3000 = 131.25.
            If cbxMetric.Checked = True Then
                ' V in km/h, R in m, C in m/s^3
                dblOutput = 0.0214 * dblInputV ^ 3 / (dblInputR * dblInputC)
            Else
                ' V in mph, R in ft, C in ft/s^3
                dblOutput = 3.15 * dblInputV ^ 3 / (dblInputR * dblInputC)
            End If
            ' FormatNumber turns the string back into a number and rounds to two places. Metric V
            ' = 80, R = 300, C = 0.6 gives 10956.8 / 180 = 60.871…, shown as 60.87.
            lblOutput.Text = FormatNumber(dblOutput.ToString, 2)
        End If
    End Sub

    Private Sub txtbxV_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxV.TextChanged
        strInputV = txtbxV.Text
        blnInputV = Double.TryParse(strInputV, dblInputV)
    End Sub

    Private Sub txtbxR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxR.TextChanged
        strInputR = txtbxR.Text
        blnInputR = Double.TryParse(strInputR, dblInputR)
    End Sub

    Private Sub txtbxC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxC.TextChanged
        strInputC = txtbxC.Text
        blnInputC = Double.TryParse(strInputC, dblInputC)
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Dim dlgResult As DialogResult
        Dim outFile As System.IO.StreamWriter

        dlgResult = dlgSave.ShowDialog()
        If dlgResult = Windows.Forms.DialogResult.OK Then
            ' Lines: title, unit word, V, R, C, result; Open reads them in this order.
            outFile = New System.IO.StreamWriter(dlgSave.FileName, False)
            outFile.WriteLine(txtbxTitle.Text)
            If cbxMetric.Checked = True Then
                outFile.WriteLine("Metric")
            Else
                outFile.WriteLine("English")
            End If
            outFile.WriteLine(txtbxV.Text)
            outFile.WriteLine(txtbxR.Text)
            outFile.WriteLine(txtbxC.Text)
            outFile.WriteLine(lblOutput.Text)
            outFile.Close()
        End If
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dim dlgResult As DialogResult
        Dim inFile As System.IO.StreamReader

        dlgResult = dlgOpen.ShowDialog()
        If dlgResult = Windows.Forms.DialogResult.OK Then
            inFile = New System.IO.StreamReader(dlgOpen.FileName)
            txtbxTitle.Text = inFile.ReadLine()
            strMetric = inFile.ReadLine()
            ' Only the exact word "Metric" ticks the box. Any other line, or none past the end of
            ' the file, means English.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            ' Setting the text fires txtbxV_TextChanged, so the value and flag are refreshed as
            ' each line is read. A short file gives Nothing here, which leaves the box empty.
            txtbxV.Text = inFile.ReadLine()
            txtbxR.Text = inFile.ReadLine()
            txtbxC.Text = inFile.ReadLine()
            lblOutput.Text = inFile.ReadLine()
            inFile.Close()
        End If
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim frmRefs As New frmReferences
        frmRefs.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frmUnitConv As New frmUnitConversion
        frmUnitConv.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    ''' <summary>
    ''' Emptying the boxes fires their TextChanged handlers, so all three flags turn False and
    ''' Calculate does nothing until numbers are typed again. The metric check box keeps its state.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtbxTitle.Text = ""
        txtbxV.Text = ""
        txtbxR.Text = ""
        txtbxC.Text = ""
        lblOutput.Text = ""
    End Sub

End Class
