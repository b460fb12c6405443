''' <summary>
''' Computes the middle offset of a vertical curve from the two grades in percent and the curve
''' length in stations. The metric check box does not enter the formula and is only written to and
''' read back from saved files. Typing in any of the three boxes re-parses it into a value and a
''' flag held in fields, and Calculate needs all three flags set. Open's writes to the boxes rerun
''' those parse handlers.
''' </summary>
Public Class frmSurveyVertCrvMidOrdDist

    'inputs: grades in percent, curve length in stations
    Dim strInputG1 As String
    Dim blnInputG1 As Boolean
    Dim dblInputG1 As Double
    Dim strInputG2 As String
    Dim blnInputG2 As Boolean
    Dim dblInputG2 As Double
    Dim strInputL As String
    Dim blnInputL As Boolean
    Dim dblInputL As Double
    Dim dblOutput As Double
    Dim strMetric As String

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' Without three numbers the previous result stays shown.
        If blnInputG1 = True And blnInputG2 = True And blnInputL = True Then
            ' Offset from the PVI to the curve; percent times stations gives ft (or m).
            dblOutput = (dblInputG2 - dblInputG1) * dblInputL / 8
            ' Example: G1 = +2, G2 = −3, L = 4 gives (−3 − 2) × 4 / 8 = −2.5. The sign follows G2
            ' − G1, so a crest, where the grade falls, comes out negative and a sag positive.
            ' Swapping the two grade boxes flips it.
            lblOutput.Text = FormatNumber(dblOutput.ToString, 2)
        End If
    End Sub

    Private Sub txtbxG1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxG1.TextChanged
        strInputG1 = txtbxG1.Text
        ' A failed parse sets the value to 0 and the flag False. This covers an empty box and a
        ' bare minus sign typed at the start of a negative grade.
        blnInputG1 = Double.TryParse(strInputG1, dblInputG1)
    End Sub

    Private Sub txtbxG2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxG2.TextChanged
        strInputG2 = txtbxG2.Text
        blnInputG2 = Double.TryParse(strInputG2, dblInputG2)
    End Sub

    Private Sub txtbxL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxL.TextChanged
        strInputL = txtbxL.Text
        ' L enters the formula as typed, in stations. A length typed in feet or metres would give
        ' an offset 100 times too large.
        blnInputL = Double.TryParse(strInputL, dblInputL)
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
            ' Lines: title, unit word, G1, G2, L, result; Open reads them in this order.
            outFile = New System.IO.StreamWriter(dlgSave.FileName, False)
            outFile.WriteLine(txtbxTitle.Text)
            If cbxMetric.Checked = True Then
                ' Open compares against exactly this word, so the spelling here and there must
                ' match for the unit to come back.
                outFile.WriteLine("Metric")
            Else
                outFile.WriteLine("English")
            End If
            outFile.WriteLine(txtbxG1.Text)
            outFile.WriteLine(txtbxG2.Text)
            outFile.WriteLine(txtbxL.Text)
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
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            ' Each assignment fires the box's TextChanged handler, so the fields are refreshed as
            ' the lines are read. The result line then goes straight to the label without
            ' recalculating.
            txtbxG1.Text = inFile.ReadLine()
            txtbxG2.Text = inFile.ReadLine()
            txtbxL.Text = inFile.ReadLine()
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

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Emptying the boxes clears the three flags through their handlers, so Calculate does
        ' nothing until new grades and a length are typed. The metric box is left alone.
        txtbxTitle.Text = ""
        txtbxG1.Text = ""
        txtbxG2.Text = ""
        txtbxL.Text = ""
        lblOutput.Text = ""
    End Sub

End Class
