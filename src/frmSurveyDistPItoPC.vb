' Computes R times the tangent of half the angle I, which is entered in degrees, from two text
' boxes, and shows the result to two decimals. Each TextChanged handler reparses its box into
' shared fields, and Calculate reads only those fields. Save and Open keep a five-line text file
' (title, unit flag, R, I, result) in the same order, so the two must be changed together. The
' menus also print the form, open helper forms and start the system calculator.
Option Explicit On
Public Class frmSurveyDistPItoPC
    ''' <summary>
    ''' Each input has its raw text, a flag for whether it parsed and the parsed value, all
    ''' refreshed on every text change.
    ''' </summary>
    Dim strInputR As String
    Dim blnInputR As Boolean
    Dim dblInputR As Double
    Dim strInputI As String
    Dim blnInputI As Boolean
    Dim dblInputI As Double
    Dim dblOutput As Double
    Dim strMetric As String

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' If either box last failed to parse, nothing runs and the label keeps its earlier result.
        If blnInputR = True And blnInputI = True Then

            ' 0.01745329252 is pi/180, which turns degrees to radians before halving. For R = 100
            ' and I = 90, tan(45°) = 1, giving 100.
            dblOutput = dblInputR * Math.Tan((dblInputI * 0.01745329252) / 2)

            ' FormatNumber rounds the value to two decimal places for display.
            lblOutput.Text = FormatNumber(dblOutput.ToString, 2)
        End If
    End Sub


    Private Sub txtbxR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxR.TextChanged
        strInputR = txtbxR.Text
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

        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.FullWindow)

    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click

        Dim objWriter As IO.StreamWriter
        Dim dlgResult As DialogResult

        dlgResult = dlgSave.ShowDialog

        If dlgResult = Windows.Forms.DialogResult.OK Then

            ' Passing False overwrites any existing file at the chosen path.
            objWriter = New IO.StreamWriter(dlgSave.FileName, False)

            objWriter.WriteLine(txtbxTitle.Text)
            If cbxMetric.Checked Then
                objWriter.WriteLine("Metric")
            Else
                objWriter.WriteLine("English")
            End If
            objWriter.WriteLine(txtbxR.Text)
            objWriter.WriteLine(txtbxI.Text)
            objWriter.WriteLine(lblOutput.Text)

            objWriter.Close()
        End If
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click

        Dim objReader As IO.StreamReader
        Dim dlgResult As DialogResult

        dlgResult = dlgOpen.ShowDialog

        If dlgResult = Windows.Forms.DialogResult.OK Then

            objReader = New IO.StreamReader(dlgOpen.FileName)

            txtbxTitle.Text = objReader.ReadLine
            ' Any second line other than exactly "Metric" unchecks the box.
            strMetric = objReader.ReadLine
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            ' Setting these texts fires the TextChanged handlers, so the parsed values follow the
            ' file. The result line is shown as saved, not recalculated.
            txtbxR.Text = objReader.ReadLine
            txtbxI.Text = objReader.ReadLine
            lblOutput.Text = objReader.ReadLine

            objReader.Close()
        End If
    End Sub


    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim frmReferences As New frmReferences
        frmReferences.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frmUnitConversion As New frmUnitConversion
        frmUnitConversion.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click

        ' Empty text fails TryParse, so both flags turn false. The metric box is left as it was.
        txtbxTitle.Text = ""
        txtbxR.Text = ""
        txtbxI.Text = ""
        lblOutput.Text = ""

    End Sub
End Class
