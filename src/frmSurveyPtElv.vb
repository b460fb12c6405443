''' <summary>
''' Screen for up to five points sharing one instrument height. Each TextChanged handler parses its
''' box into a flag and a value, and Calculate only reads those cached results.
''' </summary>
Public Class frmSurveyPtElv

    'Declare variables
    'HI is instrument height
    'R is rod reading (width of stadia reading)

    'Inputs
    Dim strInputHI As String, blnInputHI As Boolean, dblInputHI As Double
    ''' <summary>
    ''' Each row has the raw text, a parse flag and the parsed value. The flag is False and the
    ''' value is 0 whenever the text is empty or does not parse.
    ''' </summary>
    Dim strInputPt1 As String, blnInputPt1 As Boolean, IntInputPt1 As Integer
    Dim strInputR1 As String, blnInputR1 As Boolean, dblInputR1 As Double
    Dim strInputPt2 As String, blnInputPt2 As Boolean, IntInputPt2 As Integer
    Dim strInputR2 As String, blnInputR2 As Boolean, dblInputR2 As Double
    Dim strInputPt3 As String, blnInputPt3 As Boolean, IntInputPt3 As Integer
    Dim strInputR3 As String, blnInputR3 As Boolean, dblInputR3 As Double
    Dim strInputPt4 As String, blnInputPt4 As Boolean, IntInputPt4 As Integer
    Dim strInputR4 As String, blnInputR4 As Boolean, dblInputR4 As Double
    Dim strInputPt5 As String, blnInputPt5 As Boolean, IntInputPt5 As Integer
    Dim strInputR5 As String, blnInputR5 As Boolean, dblInputR5 As Double

    'Declare output variables
    Dim dblOutput1 As Double
    Dim dblOutput2 As Double
    Dim dblOutput3 As Double
    Dim dblOutput4 As Double
    Dim dblOutput5 As Double
    ''' <summary>
    ''' Holds the units line read back by File-Open. Only the exact text "Metric" counts as metric.
    ''' </summary>
    Dim strMetric As String
    '/*------------------------------------------------------------------------*/'
    'calculate output
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        'Note output as a difference from project reference point, which generally has an elevation of 100,
        'but could be any elevation value chosen to be used during the survey.
        '
        'HI is instrument height; R is rod reading (an indirect measure) of the height
        'of point above the datum.  R = HI-Elev (i.e., the known point's elevation) and
        'Elev = HI - R.  The known point's elevation would be the elevation of the project
        'reference point (often arbitrarily assigned an elevation of 100 to keep it positive).
        'The height difference between HI and R would be negative for a point above the datum
        'and positive for a point below datum
        '
        'This is a preliminary step before calculating actual station elevations.  The actual
        'change in elevation between stations (taking into account curvature of the Earth, 
        'astronomic deflection, etc., can then be used with HI and R determined by this program
        'to determine the elevation of another station


        'Give output for first row of valid inputs   
        If blnInputHI And blnInputPt1 And blnInputR1 Then
            ' A row is computed only when HI, its point number and its reading all parsed. A row
            ' that fails any check leaves its label showing whatever it held before.
            dblOutput1 = dblInputHI - dblInputR1
            ' The difference is rounded to two decimals for display. For example, HI 105.25 and R
            ' 3.10 with point 7 give "Pt. 7, El. 102.15".
            lblOutput1.Text = "Pt. " & IntInputPt1 & ", " & "El. " & FormatNumber(CStr(dblOutput1), 2)
        End If

        'Give output for second row of valid inputs   
        If blnInputHI And blnInputPt2 And blnInputR2 Then
            dblOutput2 = dblInputHI - dblInputR2
            lblOutput2.Text = "Pt. " & IntInputPt2 & ", " & "El. " & FormatNumber(CStr(dblOutput2), 2)
        End If

        'Give output for third row of valid inputs   
        If blnInputHI And blnInputPt3 And blnInputR3 Then
            dblOutput3 = dblInputHI - dblInputR3
            lblOutput3.Text = "Pt. " & IntInputPt3 & ", " & "El. " & FormatNumber(CStr(dblOutput3), 2)
        End If

        'Give output for fourth row of valid inputs   
        If blnInputHI And blnInputPt4 And blnInputR4 Then
            dblOutput4 = dblInputHI - dblInputR4
            lblOutput4.Text = "Pt. " & IntInputPt4 & ", " & "El. " & FormatNumber(CStr(dblOutput4), 2)
        End If

        'Give output for fifth row of valid inputs   
        If blnInputHI And blnInputPt5 And blnInputR5 Then
            dblOutput5 = dblInputHI - dblInputR5
            lblOutput5.Text = "Pt. " & IntInputPt5 & ", " & "El. " & FormatNumber(CStr(dblOutput5), 2)
        End If

    End Sub
    '/*------------------------------------------------------------------------*/'
    'text box changed
    Private Sub txtbxHI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxHI.TextChanged
        'Check height is a valid number
        strInputHI = txtbxHI.Text
        ' Double.TryParse follows the current culture's number format, so the decimal separator
        ' depends on the machine's regional settings.
        blnInputHI = Double.TryParse(strInputHI, dblInputHI)
    End Sub
    '/*------------------------------------------------------------------------*/'
    'text box changed
    Private Sub txtbxPt1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxPt1.TextChanged
        'Check point 1 is a valid number
        strInputPt1 = txtbxPt1.Text
        ' Point numbers must be whole numbers within Integer range. Input such as "12.5" sets the
        ' flag to False and skips the row.
        blnInputPt1 = Integer.TryParse(strInputPt1, IntInputPt1)
    End Sub
    '/*------------------------------------------------------------------------*/'
    'text box changed
    Private Sub txtbxR1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxR1.TextChanged
        'Check rod reading 1 is a valid number
        strInputR1 = txtbxR1.Text
        blnInputR1 = Double.TryParse(strInputR1, dblInputR1)
    End Sub
    '/*------------------------------------------------------------------------*/'
    'text box changed
    Private Sub txtbxPt2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxPt2.TextChanged
        'Check point 2 is a valid number
        strInputPt2 = txtbxPt2.Text
        blnInputPt2 = Integer.TryParse(strInputPt2, IntInputPt2)
    End Sub
    '/*------------------------------------------------------------------------*/'
    'text box changed
    Private Sub txtbxR2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxR2.TextChanged
        'Check rod reading 2 is a valid number
        strInputR2 = txtbxR2.Text
        blnInputR2 = Double.TryParse(strInputR2, dblInputR2)
    End Sub
    '/*------------------------------------------------------------------------*/'
    'text box changed
    Private Sub txtbxPt3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxPt3.TextChanged
        'Check point 3 is a valid number
        strInputPt3 = txtbxPt3.Text
        blnInputPt3 = Integer.TryParse(strInputPt3, IntInputPt3)
    End Sub
    '/*------------------------------------------------------------------------*/'
    'text box changed
    Private Sub txtbxR3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxR3.TextChanged
        'Check rod reading 3 is a valid number
        strInputR3 = txtbxR3.Text
        blnInputR3 = Double.TryParse(strInputR3, dblInputR3)
    End Sub
    '/*------------------------------------------------------------------------*/'
    'text box changed
    Private Sub txtbxPt4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxPt4.TextChanged
        'Check point 4 is a valid number
        strInputPt4 = txtbxPt4.Text
        blnInputPt4 = Integer.TryParse(strInputPt4, IntInputPt4)
    End Sub
    '/*------------------------------------------------------------------------*/'
    'text box changed
    Private Sub txtbxR4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxR4.TextChanged
        'Check rod reading 4 is a valid number
        strInputR4 = txtbxR4.Text
        blnInputR4 = Double.TryParse(strInputR4, dblInputR4)
    End Sub
    '/*------------------------------------------------------------------------*/'
    'text box changed
    Private Sub txtbxPt5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxPt5.TextChanged
        'Check point 5 is a valid number
        strInputPt5 = txtbxPt5.Text
        blnInputPt5 = Integer.TryParse(strInputPt5, IntInputPt5)
    End Sub
    '/*------------------------------------------------------------------------*/'
    'text box changed
    Private Sub txtbxR5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxR5.TextChanged
        'Check rod reading 5 is a valid number
        strInputR5 = txtbxR5.Text
        blnInputR5 = Double.TryParse(strInputR5, dblInputR5)
    End Sub
    '/*------------------------------------------------------------------------*/'
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click

        'clear input fields
        txtbxPt1.Text = ""
        ' Setting Text here fires each TextChanged handler, so every row flag becomes False. HI,
        ' the title and the metric box are left as they are.
        txtbxR1.Text = ""
        txtbxPt2.Text = ""
        txtbxR2.Text = ""
        txtbxPt3.Text = ""
        txtbxR3.Text = ""
        txtbxPt4.Text = ""
        txtbxR4.Text = ""
        txtbxPt5.Text = ""
        txtbxR5.Text = ""
        lblOutput1.Text = ""
        lblOutput2.Text = ""
        lblOutput3.Text = ""
        lblOutput4.Text = ""
        lblOutput5.Text = ""

    End Sub
    '/*------------------------------------------------------------------------*/'
    'File-Close
    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub
    '/*------------------------------------------------------------------------*/'
    'File-Print
    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        ' Only the client area is printed, without the title bar or borders.
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub
    '/*------------------------------------------------------------------------*/'
    'File-Save
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click

        Dim dlgSaveReturn As DialogResult = dlgSave.ShowDialog()
        Dim SWSave As IO.StreamWriter

        'Open file and check to see if file is open
        If dlgSaveReturn = Windows.Forms.DialogResult.OK Then
            ' Passing False overwrites any existing file. The layout is 18 lines: title, units
            ' word, HI, five point/reading pairs, then the five output labels. File-Open reads
            ' them in this same order, so both must change together.
            SWSave = New IO.StreamWriter(dlgSave.FileName, False)


            'Title line
            SWSave.WriteLine(txtbxTitle.Text)

            'Metric units
            If cbxMetric.Checked Then SWSave.WriteLine("Metric") Else SWSave.WriteLine("English")

            'Height instrument
            SWSave.WriteLine(txtbxHI.Text)

            'Save inputs
            SWSave.WriteLine(txtbxPt1.Text)
            SWSave.WriteLine(txtbxR1.Text)

            SWSave.WriteLine(txtbxPt2.Text)
            SWSave.WriteLine(txtbxR2.Text)

            SWSave.WriteLine(txtbxPt3.Text)
            SWSave.WriteLine(txtbxR3.Text)

            SWSave.WriteLine(txtbxPt4.Text)
            SWSave.WriteLine(txtbxR4.Text)

            SWSave.WriteLine(txtbxPt5.Text)
            SWSave.WriteLine(txtbxR5.Text)

            'Save outputs
            SWSave.WriteLine(lblOutput1.Text)
            SWSave.WriteLine(lblOutput2.Text)
            SWSave.WriteLine(lblOutput3.Text)
            SWSave.WriteLine(lblOutput4.Text)
            SWSave.WriteLine(lblOutput5.Text)

            'Close file
            SWSave.Close()
        End If

    End Sub
    '/*------------------------------------------------------------------------*/'
    'File-Open
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dim dlgOpenReturn As DialogResult = dlgOpen.ShowDialog()
        Dim SRdr As IO.StreamReader

        'Open file and check to see if file is open
        If dlgOpenReturn = Windows.Forms.DialogResult.OK Then
            ' Lines are read back in the order File-Save wrote them. Once the file runs out,
            ' ReadLine returns Nothing, and the remaining boxes end up empty.
            SRdr = New IO.StreamReader(dlgOpen.FileName)


            'Read title
            txtbxTitle.Text = SRdr.ReadLine

            'Metric units
            strMetric = SRdr.ReadLine
            ' Any other value, including a missing line, leaves the box unchecked.
            If strMetric = "Metric" Then cbxMetric.Checked = True Else cbxMetric.Checked = False

            'Instrument height
            txtbxHI.Text = SRdr.ReadLine

            'Read inputs
            txtbxPt1.Text = SRdr.ReadLine
            txtbxR1.Text = SRdr.ReadLine

            txtbxPt2.Text = SRdr.ReadLine
            txtbxR2.Text = SRdr.ReadLine

            txtbxPt3.Text = SRdr.ReadLine
            txtbxR3.Text = SRdr.ReadLine

            txtbxPt4.Text = SRdr.ReadLine
            txtbxR4.Text = SRdr.ReadLine

            txtbxPt5.Text = SRdr.ReadLine
            txtbxR5.Text = SRdr.ReadLine

            'Read outputs
            lblOutput1.Text = SRdr.ReadLine
            lblOutput2.Text = SRdr.ReadLine
            lblOutput3.Text = SRdr.ReadLine
            lblOutput4.Text = SRdr.ReadLine
            lblOutput5.Text = SRdr.ReadLine

            'Close file
            SRdr.Close()

        End If

    End Sub
    '/*------------------------------------------------------------------------*/'
    'References
    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim frmReferences As New frmReferences
        ' A new modeless instance, owned by this form, is created on each click.
        frmReferences.Show(Me)
    End Sub
    '/*------------------------------------------------------------------------*/'
    'Conversions
    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frmUnitConversion As New frmUnitConversion
        frmUnitConversion.Show(Me)
    End Sub
    '/*------------------------------------------------------------------------*/'
    'Calculator
    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        ' This launches the executable from a fixed path. It relies on Windows being installed
        ' there.
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub
    '/*------------------------------------------------------------------------*/'
End Class
