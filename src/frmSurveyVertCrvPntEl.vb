' Evaluates the elevation of a point on a parabolic vertical curve from four text-box inputs, and
' lets the user save, reload, print and clear the form. Each input box's TextChanged handler
' re-parses its text into a shared value and a validity flag. The Calculate button computes only
' when all four flags are set. Save and Open use a seven-line text file, and the line order must
' match between the two handlers.
Imports System.IO

Public Class frmSurveyVertCrvPntEl

    ''' <summary>
    ''' Each input keeps its raw text, whether it parsed, and the parsed value; the TextChanged
    ''' handlers below refresh all three on every edit.
    ''' </summary>
    Dim strInputR As String
    Dim blnInputR As Boolean
    Dim dblInputR As Double
    Dim strInputX As String
    Dim blnInputX As Boolean
    Dim dblInputX As Double
    Dim strInputG1 As String
    Dim blnInputG1 As Boolean
    Dim dblInputG1 As Double
    Dim strInputElBVC As String
    Dim blnInputElBVC As Boolean
    Dim dblInputElBVC As Double
    Dim dblOutput As Double
    Dim strMetric As String

    
    ''' <summary>
    ''' Does nothing if any input failed to parse, so the previous result stays displayed.
    ''' </summary>
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        If blnInputR And blnInputX And blnInputG1 And blnInputElBVC Then
            ' The exponent binds first, so this is (R/2)·X² + G1·X + ElBVC; for R = -0.4, X = 3,
            ' G1 = 2, ElBVC = 100 it gives -1.8 + 6 + 100 = 104.2, shown as "104.20".
            dblOutput = (dblInputR / 2 * dblInputX ^ 2) + (dblInputG1 * dblInputX) + dblInputElBVC
            lblOutput.Text = FormatNumber(dblOutput.ToString, 2)
        End If
    End Sub

    Private Sub txtbxR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxR.TextChanged
        strInputR = txtbxR.Text
        ' An empty or non-numeric entry sets the flag False and the value to 0, which blocks
        ' Calculate until the entry is corrected.
        blnInputR = Double.TryParse(strInputR, dblInputR)
    End Sub
    Private Sub txtbxX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxX.TextChanged
        strInputX = txtbxX.Text
        blnInputX = Double.TryParse(strInputX, dblInputX)
    End Sub
    Private Sub txtbxG1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxG1.TextChanged
        strInputG1 = txtbxG1.Text
        blnInputG1 = Double.TryParse(strInputG1, dblInputG1)
    End Sub
    Private Sub txtbxBVC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxBVC.TextChanged
        strInputElBVC = txtbxBVC.Text
        blnInputElBVC = Double.TryParse(strInputElBVC, dblInputElBVC)
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Dim dlgResult As System.Windows.Forms.DialogResult
        Dim Writer As StreamWriter
        dlgResult = dlgSave.ShowDialog()
        If dlgResult = System.Windows.Forms.DialogResult.OK Then
            ' False overwrites any existing file instead of appending to it.
            Writer = New StreamWriter(dlgSave.FileName, False)
            ' The lines go in this order: title, unit system, R, X, G1, ElBVC, then the displayed
            ' result; Open reads them back in the same order.
            Writer.WriteLine(txtbxTitle.Text)
            If cbxMetric.Checked = True Then
                Writer.WriteLine("Metric")
            Else
                Writer.WriteLine("English")
            End If
            Writer.WriteLine(txtbxR.Text)
            Writer.WriteLine(txtbxX.Text)
            Writer.WriteLine(txtbxG1.Text)
            Writer.WriteLine(txtbxBVC.Text)
            Writer.WriteLine(lblOutput.Text)

            Writer.Close()
        End If
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dim dlgResult As System.Windows.Forms.DialogResult
        Dim Reader As StreamReader
        dlgResult = dlgOpen.ShowDialog()
        If dlgResult = Windows.Forms.DialogResult.OK Then
            Reader = New StreamReader(dlgOpen.FileName)
            txtbxTitle.Text = Reader.ReadLine()
            strMetric = Reader.ReadLine
            ' Any line other than exactly "Metric" leaves the box unchecked.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            ' Assigning each text raises its TextChanged handler, so the loaded inputs are
            ' re-parsed and Calculate works without retyping.
            txtbxR.Text = Reader.ReadLine()
            txtbxX.Text = Reader.ReadLine()
            txtbxG1.Text = Reader.ReadLine()
            txtbxBVC.Text = Reader.ReadLine()
            ' The stored result is shown as saved, not recomputed from the loaded inputs.
            lblOutput.Text = Reader.ReadLine()
            Reader.Close()
        End If
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        ' Each click creates a new modeless window owned by this form.
        Dim objReferences As New frmReferences
        objReferences.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim objUnitConversion As New frmUnitConversion
        objUnitConversion.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        ' Starts the calculator from a fixed path.
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtbxTitle.Text = ""
        ' Clearing raises TextChanged, so the flags become False and Calculate does nothing until
        ' new values are entered.
        txtbxR.Text = ""
        txtbxX.Text = ""
        txtbxG1.Text = ""
        txtbxBVC.Text = ""
        lblOutput.Text = ""

    End Sub

End Class
