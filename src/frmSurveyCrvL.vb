Public Class frmSurveyCrvL
    ''' <summary>
    ''' Each input keeps its raw text, whether it parsed, and the parsed value, and its TextChanged
    ''' handler sets all three together.
    ''' </summary>
    Dim strInputR As String
    Dim blnInputR As Boolean
    Dim dblInputR As Double

    Dim strInputI As String
    Dim blnInputI As Boolean
    Dim dblInputI As Double

    Dim dblOutput As Double
    ''' <summary>
    ''' Holds only the unit line read by Open; Save reads the checkbox directly instead.
    ''' </summary>
    Dim strMetric As String

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click

        ' Both flags are kept current by the TextChanged handlers, so a click with an empty or
        ' unparsable entry leaves the previous result shown.
        If blnInputR = True And blnInputI = True Then
            ' For R = 100 and I = 30 this gives 100 × 30 × 0.0174533 ≈ 52.36. The unit checkbox
            ' plays no part here, so the result is in whatever unit R was entered.
            dblOutput = dblInputR * dblInputI * (3.141592654 / 180)
            lblOutput.Text = FormatNumber(dblOutput.ToString, 2)
        End If

    End Sub

    Private Sub txtbxR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxR.TextChanged
        strInputR = txtbxR.Text
        ' Parsing follows the current culture; a failed parse sets the value to 0 and the flag to
        ' False.
        blnInputR = Double.TryParse(strInputR, dblInputR)
    End Sub

    Private Sub txtbxI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxI.TextChanged
        strInputI = txtbxI.Text
        blnInputI = Double.TryParse(strInputI, dblInputI)
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Dim dlgResult As System.Windows.Forms.DialogResult
        dlgResult = dlgSave.ShowDialog
        If dlgResult = DialogResult.OK Then
            ' The line order (title, units, R, I, result) must match what the Open handler reads
            ' back.
            Dim WriteFile As New System.IO.StreamWriter(dlgSave.FileName, False)
            WriteFile.WriteLine(txtbxTitle.Text)
            If cbxMetric.Checked Then
                WriteFile.WriteLine("Metric")
            Else : WriteFile.WriteLine("English")
            End If

            WriteFile.WriteLine(txtbxR.Text)
            WriteFile.WriteLine(txtbxI.Text)
            ' The result is saved as its formatted label text, not as the raw number.
            WriteFile.WriteLine(lblOutput.Text)
            WriteFile.Close()
        End If
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dim dlgResult As System.Windows.Forms.DialogResult
        dlgResult = dlgOpen.ShowDialog
        If dlgResult = DialogResult.OK Then
            Dim ReadFile As New System.IO.StreamReader(dlgOpen.FileName)
            txtbxTitle.Text = ReadFile.ReadLine()
            strMetric = ReadFile.ReadLine()

            ' Any value other than "Metric", including a missing line, leaves the box unchecked.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If

            ' Assigning these boxes fires their TextChanged handlers, which refreshes the flags
            ' and parsed values so Calculate works at once. The result label is restored as stored
            ' and is not recomputed.
            txtbxR.Text = ReadFile.ReadLine()
            txtbxI.Text = ReadFile.ReadLine()
            lblOutput.Text = ReadFile.ReadLine()
            ReadFile.Close()
        End If

    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim NewForm As New frmReferences
        ' Show(Me) opens a non-modal form owned by this one, and each click creates a new
        ' instance.
        NewForm.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim NewForm As New frmUnitConversion
        NewForm.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtbxTitle.Text = ""
        ' Emptying the boxes also resets both flags through TextChanged.
        txtbxR.Text = ""
        txtbxI.Text = ""
        lblOutput.Text = ""
    End Sub
End Class
