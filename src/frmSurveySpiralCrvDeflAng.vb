''' <summary>
''' Computes a spiral curve deflection angle as the average spiral degree divided by 3, times the
''' square of chord length over spiral length, and shows it to two decimals. Each input box's
''' TextChanged handler re-parses its text into a Double and a success flag, and Calculate acts only
''' when all three flags are true; otherwise the previous output stays. Save writes six lines
''' (title, unit word, angle, spiral length, chord length, output), and Open reads them back in that
''' same order. Setting the boxes on Open raises their TextChanged handlers, so loaded values are
''' parsed and ready to recalculate.
''' </summary>
Public Class frmSurveySpiralCrvDeflAng

    'inputted value (Average degree of spiral)
    Dim strInputAngS As String
    ''' <summary>
    ''' Holds the TryParse result from the last text change; when false, dblInputAngS is 0.
    ''' </summary>
    Dim blnInputAngS As Boolean
    Dim dblInputAngS As Double

    'inputted value (Chord Length (L))
    Dim strInputL As String
    Dim blnInputL As Boolean
    Dim dblInputL As Double

    'inputted value (Length of spiral)
    Dim strInputLS As String
    Dim blnInputLS As Boolean
    Dim dblInputLS As Double

    Dim dblOutput As Double
    Dim strMetric As String

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click

        'perform calculation 
        If blnInputAngS = True And blnInputL = True And blnInputLS = True Then
            ' ^ binds tighter than / and *, so angle 6, L 100 and LS 200 give 6 / 3 * 0.25 = 0.5;
            ' an LS of 0 parses as valid and yields an infinite or undefined Double rather than an
            ' exception.
            dblOutput = dblInputAngS / 3 * (dblInputL / dblInputLS) ^ 2
            ' The Double is turned into a string and then rounded back to two decimal places by
            ' FormatNumber.
            lblOutput.Text = FormatNumber(dblOutput.ToString, 2)
        End If

    End Sub

    Private Sub txtbxAngS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxAngS.TextChanged

        'gets the text inputted into text box
        strInputAngS = txtbxAngS.Text
        ' TryParse follows the current culture's number format, so decimal separators depend on
        ' the machine's settings.
        blnInputAngS = Double.TryParse(strInputAngS, dblInputAngS)

    End Sub

    Private Sub txtbxLS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxLS.TextChanged

        'gets the text inputted into text box
        strInputLS = txtbxLS.Text
        blnInputLS = Double.TryParse(strInputLS, dblInputLS)

    End Sub

    Private Sub txtbxL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxL.TextChanged

        'gets the text inputted into text box
        strInputL = txtbxL.Text
        blnInputL = Double.TryParse(strInputL, dblInputL)

    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click

        'close form
        Me.Close()

    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click

        'print form
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)

    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click

        Dim dlgResult As DialogResult
        Dim outFile As System.IO.StreamWriter


        'display dialog box
        dlgResult = dlgSave.ShowDialog()

        'did user press OK?
        If dlgResult = Windows.Forms.DialogResult.OK Then
            'open file for output
            outFile = New System.IO.StreamWriter(dlgSave.FileName, False)

            'save inputs and output 
            outFile.WriteLine(txtbxTitle.Text)
            ' The unit is stored as a word; Open checks the box only when the line is exactly
            ' "Metric".
            If cbxMetric.Checked = True Then
                outFile.WriteLine("Metric")
            Else
                outFile.WriteLine("English")
            End If
            outFile.WriteLine(txtbxAngS.Text)
            outFile.WriteLine(txtbxLS.Text)
            outFile.WriteLine(txtbxL.Text)
            ' The output is saved as its displayed text, not recomputed from the inputs.
            outFile.WriteLine(lblOutput.Text)

            'close file
            outFile.Close()
        End If
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click

        Dim dlgResult As DialogResult
        Dim inFile As System.IO.StreamReader

        'display dialog box
        dlgResult = dlgOpen.ShowDialog()

        'did user press OK?
        If dlgResult = Windows.Forms.DialogResult.OK Then
            'open file for input
            inFile = New System.IO.StreamReader(dlgOpen.FileName)

            'read inputs and output
            txtbxTitle.Text = inFile.ReadLine
            strMetric = inFile.ReadLine
            ' Any other text, including a missing line, leaves the box unchecked.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            ' The read order must match the write order in Save, or values land in the wrong
            ' boxes.
            txtbxAngS.Text = inFile.ReadLine
            txtbxLS.Text = inFile.ReadLine
            txtbxL.Text = inFile.ReadLine
            ' Restores the saved result text directly; it is not recalculated from the loaded
            ' inputs.
            lblOutput.Text = inFile.ReadLine

            'close file
            inFile.Close()
        End If

    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click

        'displays list of references
        Dim mySub As New frmReferences()
        ' Passing Me makes this form the owner of the non-modal window.
        mySub.Show(Me)

    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click

        'display conversion table
        Dim mySub As New frmUnitConversion()
        mySub.Show(Me)

    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click

        'opens windows calculator
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click

        'clears all text
        txtbxTitle.Text = ""
        ' Clearing raises TextChanged, the empty text fails to parse and the flag turns false, so
        ' Calculate does nothing until a new number is typed.
        txtbxAngS.Text = ""
        txtbxLS.Text = ""
        txtbxL.Text = ""
        lblOutput.Text = ""

    End Sub
End Class
