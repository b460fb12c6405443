''' <summary>
''' Converts a radius and an arc length into the arc's central angle in degrees and shows it to two
''' decimals. Each text box's TextChanged handler parses its text into a number and a validity flag,
''' and Calculate reads only those fields. Save writes five lines (title, "Metric" or "English",
''' radius text, arc-length text, result text), and Open reads them back in that order. Loading text
''' into the boxes fires the same parse handlers, so Calculate works on loaded values at once.
''' </summary>
Public Class frmSurveyArcL
    Dim strInputR As String
    Dim blnInputR As Boolean
    Dim dblInputR As Double
    Dim strInputArcL As String
    Dim blnInputArcL As Boolean
    Dim dblInputArcL As Double
    Dim dblOutput As Double
    Dim strMetric As String
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' The comparison binds tighter than And, so this needs both flags true; otherwise the
        ' label keeps its previous result.
        If blnInputR And blnInputArcL = True Then
            ' Angle = 360·L/(2πR). For example, R = 10 and L = 15.708 give 360·15.708/62.832 = 90.
            ' The metric checkbox plays no part, since the ratio holds in any unit used for both
            ' inputs. R = 0 gives a Double division by zero, which yields Infinity or NaN rather
            ' than an exception.
            dblOutput = 360 * dblInputArcL / (6.283185308 * dblInputR)
            lblOutput.Text = FormatNumber(dblOutput.ToString, 2)
        End If
    End Sub

    Private Sub txtbxR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxR.TextChanged
        strInputR = txtbxR.Text
        ' On a parse failure, TryParse leaves 0 in the number and False in the flag.
        blnInputR = Double.TryParse(strInputR, dblInputR)
    End Sub

    Private Sub txtbxArcL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxArcL.TextChanged
        strInputArcL = txtbxArcL.Text
        blnInputArcL = Double.TryParse(strInputArcL, dblInputArcL)
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        Me.PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Dim reply As System.Windows.Forms.DialogResult
        reply = Me.dlgSave.ShowDialog
        If reply = System.Windows.Forms.DialogResult.OK Then
            ' False overwrites any existing file instead of appending.
            Dim objFile As New System.IO.StreamWriter(Me.dlgSave.FileName, False)
            objFile.WriteLine(Me.txtbxTitle.Text)
            If Me.cbxMetric.Checked = True Then
                objFile.WriteLine("Metric")
            Else
                objFile.WriteLine("English")
            End If
            objFile.WriteLine(Me.txtbxR.Text)
            objFile.WriteLine(Me.txtbxArcL.Text)
            objFile.WriteLine(Me.lblOutput.Text)
            objFile.Close()
        End If
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dim reply As System.Windows.Forms.DialogResult
        reply = Me.dlgOpen.ShowDialog
        If reply = System.Windows.Forms.DialogResult.OK Then
            Dim objFile As New System.IO.StreamReader(Me.dlgOpen.FileName)
            Me.txtbxTitle.Text = objFile.ReadLine
            strMetric = objFile.ReadLine
            ' Any line other than exactly "Metric" leaves the box unchecked.
            If strMetric = "Metric" Then
                Me.cbxMetric.Checked = True
            Else
                Me.cbxMetric.Checked = False
            End If
            Me.txtbxR.Text = objFile.ReadLine
            Me.txtbxArcL.Text = objFile.ReadLine
            ' The result is restored as saved text, not recalculated.
            Me.lblOutput.Text = objFile.ReadLine
            objFile.Close()
        End If
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        ' Each click opens another modeless window owned by this form.
        Dim frmReferences As New frmReferences
        frmReferences.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frmUnitConversion As New frmUnitConversion
        frmUnitConversion.Show(Me)
    End Sub


    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub btnClear_Click(sender As System.Object, e As System.EventArgs) Handles btnClear.Click
        Me.txtbxTitle.Text = ""
        ' Clearing fires TextChanged, so both flags become False and Calculate does nothing until
        ' new valid numbers are entered.
        Me.txtbxR.Text = ""
        Me.txtbxArcL.Text = ""
        Me.lblOutput.Text = ""
    End Sub
End Class
