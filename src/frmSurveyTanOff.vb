Public Class frmSurveyTanOff
    ''' <summary>
    ''' Each Boolean records whether the matching box's current text parsed; the Double holds the
    ''' parsed value.
    ''' </summary>
    Dim strInputR As String, blnInputR As Boolean, dblInputR As Double
    Dim strInputI As String, blnInputI As Boolean, dblInputI As Double
    Dim dblOutput1 As Double
    Dim dblOutput2 As Double
    Dim strMetric As String

    Private Sub btnCalculate_Click(sender As Object, e As EventArgs) Handles btnCalculate.Click
        ' If either input fails to parse, the output labels keep their previous text.
        If blnInputR = True And blnInputI = True Then
            ' The constant converts degrees to radians (π/180); for example, R = 100 and I = 30
            ' give 100 × 0.5 = 50.00.
            dblOutput1 = dblInputR * Math.Sin(dblInputI * 0.01745329252)
            lblOutput1.Text = FormatNumber(dblOutput1.ToString, 2)
            ' For the same inputs, 100 × (1 − 0.8660) gives 13.40.
            dblOutput2 = dblInputR * (1 - Math.Cos(dblInputI * 0.01745329252))
            lblOutput2.Text = FormatNumber(dblOutput2.ToString, 2)
        End If
    End Sub

    Private Sub txtbxR_TextChanged(sender As Object, e As EventArgs) Handles txtbxR.TextChanged

        strInputR = txtbxR.Text
        ' TryParse leaves the value at 0 when it fails, and the False flag then blocks Calculate.
        blnInputR = Double.TryParse(strInputR, dblInputR)

    End Sub

    Private Sub txtbxI_TextChanged(sender As Object, e As EventArgs) Handles txtbxI.TextChanged

        strInputI = txtbxI.Text
        blnInputI = Double.TryParse(strInputI, dblInputI)

    End Sub

    Private Sub CloseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseToolStripMenuItem.Click

        Me.Close()

    End Sub

    Private Sub PrintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintToolStripMenuItem.Click

        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.CompatibleModeFullWindow)

    End Sub

    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        ' The file holds six lines in this order: title, unit word, R, I, output 1 and output 2.
        Dim result As DialogResult = dlgSave.ShowDialog
        If result = Windows.Forms.DialogResult.OK Then
            Dim objWriter As New System.IO.StreamWriter(dlgSave.FileName, False)
            objWriter.WriteLine(txtbxTitle.Text)
            If cbxMetric.Checked = True Then
                objWriter.WriteLine("Metric")
            Else
                objWriter.WriteLine("English")
            End If
            objWriter.WriteLine(txtbxR.Text)
            objWriter.WriteLine(txtbxI.Text)
            objWriter.WriteLine(lblOutput1.Text)
            objWriter.WriteLine(lblOutput2.Text)
            objWriter.Close()
        End If

    End Sub

    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        Dim result As DialogResult = dlgOpen.ShowDialog
        If result = Windows.Forms.DialogResult.OK Then
            Dim objReader As New IO.StreamReader(dlgOpen.FileName)
            txtbxTitle.Text = objReader.ReadLine
            strMetric = objReader.ReadLine
            ' Any line other than exactly "Metric" leaves the box unchecked.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            txtbxR.Text = objReader.ReadLine
            txtbxI.Text = objReader.ReadLine
            lblOutput1.Text = objReader.ReadLine
            lblOutput2.Text = objReader.ReadLine
            objReader.Close()
        End If
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim openReferences As frmReferences = New frmReferences
        openReferences.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim openConversions As frmUnitConversion = New frmUnitConversion
        openConversions.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CalculatorToolStripMenuItem.Click
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        txtbxTitle.Text = ""
        txtbxR.Text = ""
        txtbxI.Text = ""
        lblOutput1.Text = ""
        lblOutput2.Text = ""
    End Sub
End Class
