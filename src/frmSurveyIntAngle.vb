Public Class frmSurveyIntAngle

#Region " Variable Declarations "
    ' Input and output variables
    Dim strInputR As String         ' string variable for the radius value from the text box
    Dim blnInputR As Boolean        ' Boolean if the text value can be converted to a number
    Dim dblInputR As Double         ' double variable for the converted radius value 

    Dim strInputX As String         ' string variable for the x value from the text box
    Dim blnInputX As Boolean        ' Boolean if the text value can be converted to a number
    Dim dblInputX As Double         ' double variable for the converted x value 

    Dim dblOutput As Double         ' double variable for output value
    Dim strMetric As String         ' String for menu items

#End Region

#Region " Event Sub Routines "

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click

        ' Calculate the answer
        If blnInputR = True And blnInputX = True Then
            ' 57.295779513 is 180/pi, converting radians to degrees. For example, x = 50 and R =
            ' 100 gives Asin(0.5) = 0.5236 rad, shown as 30.00 deg. Math.Asin returns NaN when x/R
            ' falls outside -1 to 1.
            dblOutput = Math.Asin(dblInputX / dblInputR) * 57.295779513
            lblOutput.Text = FormatNumber(dblOutput.ToString, 2)
        End If

    End Sub

    Private Sub txtbxR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxR.TextChanged

        strInputR = txtbxR.Text
        ' Runs on every edit, so the flag and value always match the current text. On a failed
        ' parse TryParse sets dblInputR to 0.
        blnInputR = Double.TryParse(strInputR, dblInputR)

    End Sub

    Private Sub txtbxX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxX.TextChanged

        strInputX = txtbxX.Text
        blnInputX = Double.TryParse(strInputX, dblInputX)

    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click

        ' Close this window
        Me.Close()

    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click

        ' Print the form
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)

    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click

        ' Save the input the user typed in so that it can be opened and changed later

        ' Save all the text box information to a text file
        Dim reply As DialogResult = dlgSave.ShowDialog()

        ' If the user clicks OK, then write the file
        If reply = Windows.Forms.DialogResult.OK Then


            ' Create a StreamWriter object to alow writing of a file
            Dim file As New System.IO.StreamWriter(dlgSave.FileName, False)

            ' Write all the text box information to the text file
            file.WriteLine(txtbxTitle.Text)
            ' Line order is title, units, R, x, output; the Open handler reads in this same order.
            If cbxMetric.Checked = True Then file.WriteLine("Metric") Else file.WriteLine("English")
            file.WriteLine(txtbxR.Text)
            file.WriteLine(txtbxX.Text)
            file.WriteLine(lblOutput.Text)

            ' Close the file
            file.Close()
        End If
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click

        ' Open the file
        Dim reply2 As DialogResult = dlgOpen.ShowDialog()

        ' If the user clicks OK, then read the file
        If reply2 = Windows.Forms.DialogResult.OK Then

            ' Create a StreamReader object to allow reading of a file
            Dim ofile As New System.IO.StreamReader(dlgOpen.FileName)

            ' Read all the information from the text file and put it into the text box
            txtbxTitle.Text = ofile.ReadLine()
            strMetric = ofile.ReadLine()
            ' Any line other than exactly "Metric", including a missing one, leaves the box
            ' unchecked.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            ' Assigning the text fires TextChanged, which reparses the loaded R and x.
            txtbxR.Text = ofile.ReadLine()
            txtbxX.Text = ofile.ReadLine()
            ' The saved result is shown as stored, not recalculated.
            lblOutput.Text = ofile.ReadLine()

            ofile.Close()

        End If

    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click

        ' Open the reference screen
        Dim newFrm As New frmReferences
        newFrm.Show(Me)

    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click

        ' Open the conversion screen
        Dim newFrm As New frmUnitConversion
        newFrm.Show(Me)

    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click


        ' Open the Window's calculator 
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")


    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click

        ' Clear all the text boxes
        txtbxTitle.Text = ""
        ' Emptying the boxes fires TextChanged, so Calculate does nothing until both values are
        ' entered again. The Metric check box keeps its state.
        txtbxR.Text = ""
        txtbxX.Text = ""
        lblOutput.Text = ""

    End Sub

#End Region


End Class
