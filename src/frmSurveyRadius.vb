''' <summary>
''' Computes a radius by dividing 5729.6 by the value typed in txtbxD, shows it to two decimals, and
''' saves or loads it as a four-line text file of title, unit label, input and result. Each edit of
''' txtbxD parses the text at once into shared fields, and the Calculate click reads only those
''' fields, so an entry that does not parse leaves the output unchanged. Menu items also print the
''' client area, open reference and conversion forms owned by this form, and start the system
''' calculator.
''' </summary>
Public Class frmSurveyRadius

#Region "Declare Variables"
    Dim strInputD As String
    Dim blnInputD As Boolean
    Dim dblInputD As Double
    Dim dblOutput As Double
    Dim strMetric As String
#End Region

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' blnInputD holds the result of the last parse in txtbxD_TextChanged; a zero input divides
        ' to infinity rather than raising an error.
        If blnInputD Then
            dblOutput = 5729.6 / dblInputD
            ' For input 2, 5729.6 / 2 gives 2864.8, which is shown with two decimal places.
            lblOutput.Text = FormatNumber(dblOutput.ToString, 2)
        End If


    End Sub


    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)

    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Dim objValue As DialogResult
        Dim fileOUT As System.IO.StreamWriter


        objValue = dlgSave.ShowDialog

        If objValue = Windows.Forms.DialogResult.OK Then
            ' Passing False overwrites any existing file instead of appending to it.
            fileOUT = New System.IO.StreamWriter(dlgSave.FileName, False)

            ' The write order of title, unit label, input and output must match the read order in
            ' the Open handler.
            fileOUT.WriteLine(txtbxTitle.Text)
            If cbxMetric.Checked = True Then
                fileOUT.WriteLine("Metric")
            Else
                fileOUT.WriteLine("English")
            End If
            fileOUT.WriteLine(txtbxD.Text)


            fileOUT.WriteLine(lblOutput.Text)

            fileOUT.Close()
        End If
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dim objValue As DialogResult
        Dim fileIN As System.IO.StreamReader

        objValue = dlgOpen.ShowDialog

        If objValue = Windows.Forms.DialogResult.OK Then
            fileIN = New System.IO.StreamReader(dlgOpen.FileName)

            txtbxTitle.Text = fileIN.ReadLine
            strMetric = fileIN.ReadLine
            ' Any second line other than exactly "Metric" leaves the box unchecked.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            ' Setting the text fires txtbxD_TextChanged, so the parsed input fields match the
            ' loaded value.
            txtbxD.Text = fileIN.ReadLine


            ' The saved output is restored as text and is not recalculated.
            lblOutput.Text = fileIN.ReadLine

            fileIN.Close()
        End If

    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim objNewForm As New frmReferences
        objNewForm.Show(Me)
    End Sub


    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim objNewForm As New frmUnitConversion
        objNewForm.Show(Me)

    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtbxTitle.Text = ""

        ' Clearing the text fires TextChanged, and the empty string fails to parse, so Calculate
        ' does nothing until a new number is entered.
        txtbxD.Text = ""

        lblOutput.Text = ""


    End Sub

#Region "Input Validation"

    Private Sub txtbxD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxD.TextChanged
        strInputD = txtbxD.Text
        ' When parsing fails, TryParse sets dblInputD to zero and blnInputD to False.
        blnInputD = Double.TryParse(strInputD, dblInputD)

    End Sub

#End Region

End Class
