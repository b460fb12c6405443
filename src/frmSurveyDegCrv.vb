Public Class frmSurveyDegCrv

    Dim strInputR As String
    Dim blnInputR As Boolean
    Dim dblInputR As Double
    Dim dblOutput As Double
    Dim strMetric As String


    ''' <summary>
    ''' Uses the value parsed in txtbxR_TextChanged. If the last parse failed, the output label
    ''' keeps its previous text.
    ''' </summary>
    Private Sub btnCalculate_Click(sender As System.Object, e As System.EventArgs) Handles btnCalculate.Click
        'The input is tested and converted to a number when the text changes. If the conversion can not be made,
        'the calculation is skipped and no further action is taken.

        If blnInputR = True Then

            ' D = 5729.6 / R, so R = 1000 gives 5.7296, shown as "5.73". Double division does not
            ' throw: R = 0 gives Infinity.
            dblOutput = 5729.6 / dblInputR


            'Post the result into the output label, shown with 2 decimal places.
            lblOutput.Text = FormatNumber(dblOutput.ToString, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        End If


    End Sub

    ''' <summary>
    ''' On failure TryParse sets dblInputR to 0. Parsing follows the current culture's number
    ''' format.
    ''' </summary>
    Private Sub txtbxR_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxR.TextChanged
        'Assign value to variables
        strInputR = txtbxR.Text

        'Test inputs to verify they are numeric
        blnInputR = Double.TryParse(strInputR, dblInputR)

    End Sub

    Private Sub CloseToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        'Close the Form (and all associated items) by clicking this menu item
        Me.Close()

    End Sub

    Private Sub PrintToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        'Print the form by selecting this item from the Menu (uses Microsoft.VisualBasic.PowerPacks.Printing).
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)

    End Sub

    Private Sub SaveToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        'save form outputs to a file in the location specified by the user prior to saving.
        'At prompting, save as a text file (.txt extension)
        Dim dr0 As DialogResult = dlgSave.ShowDialog()
        If Not dr0 = System.Windows.Forms.DialogResult.OK Then
            Exit Sub
        Else
            ' The file is four lines in a fixed order: title, unit word, radius text, result text.
            ' The open routine reads them back in the same order. False overwrites any existing
            ' file.
            Dim sWriter As New System.IO.StreamWriter(dlgSave.FileName, False)
            sWriter.WriteLine(txtbxTitle.Text)
            If cbxMetric.Checked = True Then
                sWriter.WriteLine("Metric")
            Else
                sWriter.WriteLine("English")
            End If
            sWriter.WriteLine(txtbxR.Text)
            sWriter.WriteLine(lblOutput.Text)
            sWriter.Close()
        End If

    End Sub

    Private Sub OpenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        'open a text file that was created form a previous saved file
        Dim dr0 As DialogResult = dlgOpen.ShowDialog()
        If Not dr0 = System.Windows.Forms.DialogResult.OK Then
            Exit Sub
        Else
            Dim sReader As New System.IO.StreamReader(dlgOpen.FileName)
            txtbxTitle.Text = sReader.ReadLine
            strMetric = sReader.ReadLine
            ' Any second line other than "Metric" clears the checkbox.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            ' Setting the text raises txtbxR_TextChanged, so blnInputR and dblInputR match the
            ' loaded radius.
            txtbxR.Text = sReader.ReadLine
            lblOutput.Text = sReader.ReadLine
            sReader.Close()

        End If

    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim objRefs As New frmReferences
        ' Each click opens a new, non-modal instance owned by this form.
        objRefs.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim objConvert As New frmUnitConversion
        objConvert.Show(Me)

    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        'open calculator pop-up programmatically
        Process.Start("C:\Windows\System32\Calc.exe")

    End Sub

    Private Sub btnClear_Click(sender As System.Object, e As System.EventArgs) Handles btnClear.Click
        'set textbox inputs to blank with each re-initialization of calculations
        txtbxTitle.Text = ""
        ' The empty text fails to parse, so Calculate does nothing until a new radius is entered.
        txtbxR.Text = ""
        lblOutput.Text = ""

    End Sub

    Private Sub frmSurveyDegCrv_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
