Public Class frmSurveyAzimuth
    Dim strInputDep As String
    Dim blnInputDep As Boolean
    Dim dblInputDep As Double
    Dim strInputLat As String
    Dim blnInputLat As Boolean
    Dim dblInputLat As Double
    Dim dblOutput As Double
    Dim strMetric As String

    'Calculate azimuth when input and displaly on form text box.
    Private Sub btnCalculate_Click(sender As System.Object, e As System.EventArgs) Handles btnCalculate.Click

        ' The flags come from the TextChanged handlers, so this runs only while both boxes parse;
        ' otherwise the last result stays shown.
        If blnInputDep And blnInputLat Then
            ' 57.295779513 is 180/pi, turning Atan2's radians into degrees; Dep 100, Lat 100 gives
            ' 0.7854 rad = 45.00. Atan2 keeps the quadrant, and a negative result gets 360 added,
            ' so results run from 0 to 360 (Dep -100, Lat -100 gives 225.00); both 0 give 0.
            dblOutput = Math.Atan2(dblInputDep, dblInputLat) * 57.295779513
            If dblOutput < 0 Then dblOutput += 360
            lblOutput.Text = FormatNumber(dblOutput.ToString, 2)
        End If

    End Sub
    'When the Departure text box is changed convert it to a number.
    Private Sub txtbxDep_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxDep.TextChanged
        strInputDep = txtbxDep.Text

        ' On failure the value becomes 0 and the flag False.
        blnInputDep = Double.TryParse(strInputDep, dblInputDep)
    End Sub
    'When the Latitude text box is changed convert it to a number.
    Private Sub txtbxLat_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxLat.TextChanged
        strInputLat = txtbxLat.Text

        blnInputLat = Double.TryParse(strInputLat, dblInputLat)
    End Sub
    ' The print procedure here uses the PrintForm from Visual Basic PowerPacks. This will capture the form to the printer as presented on the screen. This was reported to work in Win7, WinXP, and Win8. If don't wish to use this procedure then comment out or just remove the Visual Basic PowerPacks from the References.
    ' This will close the form and return to the main screen where a new calculation or selection can be made.
    Private Sub CloseToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub
    ' This will print the form to the selected printer.
    Private Sub PrintToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub
    ' This will save the data on screen to an organized text file to be re-opened by this program. The data will be stored as string and numbers to make it easy to recall.
    ' Open a stream writer, write to the text file, and close the StreamWriter
    Private Sub SaveToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SaveToolStripMenuItem.Click

        Dim resultSave As DialogResult

        resultSave = dlgSave.ShowDialog()

        Dim swSave As IO.StreamWriter

        If resultSave = Windows.Forms.DialogResult.OK Then
            ' False overwrites any existing file.
            swSave = New IO.StreamWriter(dlgSave.FileName, False)
            swSave.WriteLine(txtbxTitle.Text)
            ' The unit is only recorded; Dep/Lat is a ratio, so feet or metres give the same
            ' azimuth.
            If cbxMetric.Checked Then
                swSave.WriteLine("Metric")
            Else
                swSave.WriteLine("English")
            End If
            swSave.WriteLine(txtbxDep.Text)
            swSave.WriteLine(txtbxLat.Text)
            swSave.WriteLine(lblOutput.Text)
            swSave.Close()

        End If
    End Sub
    'Open a stream reader, read the text file, write to the form, and close the StreamReader
    Private Sub OpenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dim resultOpen As DialogResult
        resultOpen = dlgOpen.ShowDialog()

        Dim srOpen As IO.StreamReader

        If resultOpen = Windows.Forms.DialogResult.OK Then
            ' Lines are read in the order saved: title, unit, Dep, Lat, result. Setting the boxes
            ' re-parses them, but the result shows as saved, not recomputed.
            srOpen = New IO.StreamReader(dlgOpen.FileName)
            txtbxTitle.Text = srOpen.ReadLine
            strMetric = srOpen.ReadLine
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            txtbxDep.Text = srOpen.ReadLine
            txtbxLat.Text = srOpen.ReadLine
            lblOutput.Text = srOpen.ReadLine
            srOpen.Close()

        End If

    End Sub
    ' Call up the form for common references
    Private Sub ReferenceToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim refShow As New frmReferences
        refShow.Show(Me)
    End Sub
    ' Call up the form for several commen conversions
    Private Sub ConversionsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim convShow As New frmUnitConversion
        convShow.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        Process.Start("C:\Windows\System32\Calc.exe")

    End Sub
    ' Clear the data and output
    Private Sub btnClear_Click(sender As System.Object, e As System.EventArgs) Handles btnClear.Click
        txtbxTitle.Text = ""
        ' Clearing fires TextChanged, so both flags turn False until new numbers are typed.
        txtbxDep.Text = ""
        txtbxLat.Text = ""
        lblOutput.Text = ""

    End Sub
End Class
