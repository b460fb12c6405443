' Computes the difference of two entered values divided by a third and shows it to two decimals.
' Each input box's TextChanged handler parses its text into a cached Double plus a success flag,
' and Calculate reads only those cached fields. Save writes six lines in a fixed order (title,
' unit word, three raw inputs, result), and Open reads them back in the same order, so the two
' must change together. The remaining menu items print, close, open other forms or start the
' calculator.
Imports System.IO

Public Class frmSurveyGrdChngeRt

    'declarations for input data variables
    Dim strInputG1 As String
    ''' <summary>
    ''' Each flag holds whether the last TryParse of its box succeeded; on failure TryParse leaves
    ''' the paired Double at 0.
    ''' </summary>
    Dim blnInputG1 As Boolean
    Dim dblInputG1 As Double
    Dim strInputG2 As String
    Dim blnInputG2 As Boolean
    Dim dblInputG2 As Double
    Dim strInputLC As String
    Dim blnInputLC As Boolean
    Dim dblInputLC As Double
    Dim dblOutput As Double
    Dim strMetric As String
    
    'Calculate button computations
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click

        ' Runs only when all three boxes parsed; otherwise the label keeps its previous text.
        ' Example: G1 = 2, G2 = -1, LC = 3 gives (-1 - 2) / 3 = -1. LC = 0 does not throw with
        ' Double division and yields infinity or NaN.
        If blnInputG1 = True And blnInputG2 = True And blnInputLC = True Then
            dblOutput = (dblInputG2 - dblInputG1) / dblInputLC

            ' The string is converted back to a number and rounded to two places, so -1 displays
            ' as -1.00.
            lblOutput.Text = FormatNumber(dblOutput.ToString, 2)
        End If
    End Sub

    Private Sub txtbxG1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxG1.TextChanged
        strInputG1 = txtbxG1.Text
        blnInputG1 = Double.TryParse(strInputG1, dblInputG1)
    End Sub

    Private Sub txtbxG2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxG2.TextChanged
        strInputG2 = txtbxG2.Text
        blnInputG2 = Double.TryParse(strInputG2, dblInputG2)
    End Sub

    Private Sub txtbxLC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxLC.TextChanged
        strInputLC = txtbxLC.Text
        blnInputLC = Double.TryParse(strInputLC, dblInputLC)
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub
    
    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        ' Prints the whole window, including its frame.
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.CompatibleModeFullWindow)
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Dim fout As StreamWriter

        Dim dlgResult As DialogResult = dlgSave.ShowDialog()

        If dlgResult = Windows.Forms.DialogResult.OK Then

            ' False overwrites any existing file rather than appending.
            fout = New StreamWriter(dlgSave.FileName, False)

            fout.WriteLine(txtbxTitle.Text)
            If cbxMetric.Checked = True Then

                fout.WriteLine("Metric")

            Else

                fout.WriteLine("English")

            End If

            ' Raw box text is saved, so unparsable entries round-trip unchanged.
            fout.WriteLine(txtbxG1.Text)
            fout.WriteLine(txtbxG2.Text)
            fout.WriteLine(txtbxLC.Text)
            fout.WriteLine(lblOutput.Text)

            fout.Close()

        End If
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        'this sub allows the user to retrieve a previously saved file

        Dim fin As StreamReader
        Dim dlgResult As DialogResult = dlgOpen.ShowDialog()

        If dlgResult = Windows.Forms.DialogResult.OK Then

            fin = New StreamReader(dlgOpen.FileName)

            txtbxTitle.Text = fin.ReadLine()
            ' Any second line other than exactly "Metric" leaves the checkbox cleared.
            strMetric = fin.ReadLine()

            If strMetric = "Metric" Then

                cbxMetric.Checked = True

            Else

                cbxMetric.Checked = False

            End If

            ' Assigning Text raises the TextChanged handlers, which refresh the parsed values; the
            ' result label is restored as saved text, not recalculated.
            txtbxG1.Text = fin.ReadLine()
            txtbxG2.Text = fin.ReadLine()
            txtbxLC.Text = fin.ReadLine()
            lblOutput.Text = fin.ReadLine()

            fin.Close()

        End If
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim frmRefs2 As New frmReferences

        ' Opens modeless, with this form as owner.
        frmRefs2.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frmUnitConv2 As New frmUnitConversion

        frmUnitConv2.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        'clears out text boxes and output box

        txtbxTitle.Text = ""
        ' Clearing raises TextChanged, and empty text fails TryParse, so Calculate does nothing
        ' until the inputs are re-entered.
        txtbxG1.Text = ""
        txtbxG2.Text = ""
        txtbxLC.Text = ""
        lblOutput.Text = ""
    End Sub

End Class
