' Estimates a volume between two cross sections from four points, each with two elevations, plus
' three lengths. Every input text box re-parses itself on each change into a cached Double and a
' success flag. The Calculate button reads only those cached values and acts only when all eleven
' flags are set. Save and Open write and read the same fixed line order, so setting box text on
' load re-runs the parse handlers and makes Calculate usable at once. The menu also prints the
' form and opens helper windows.
Imports System.IO
Public Class frmSurveyVolGrdSq

    ''' <summary>
    ''' Each numeric input has three fields: the raw text, whether it parsed, and the parsed value.
    ''' The flags start False, so Calculate does nothing until every box has been edited or loaded.
    ''' </summary>
    Dim strInputPt1El1 As String
    Dim blnInputPt1El1 As Boolean
    Dim dblInputPt1El1 As Double

    Dim strInputPt1El2 As String
    Dim blnInputPt1El2 As Boolean
    Dim dblInputPt1El2 As Double

    Dim strInputPt2El1 As String
    Dim blnInputPt2El1 As Boolean
    Dim dblInputPt2El1 As Double

    Dim strInputPt2El2 As String
    Dim blnInputPt2El2 As Boolean
    Dim dblInputPt2El2 As Double

    Dim strInputPt3El1 As String
    Dim blnInputPt3El1 As Boolean
    Dim dblInputPt3El1 As Double

    Dim strInputPt3El2 As String
    Dim blnInputPt3El2 As Boolean
    Dim dblInputPt3El2 As Double

    Dim strInputPt4El1 As String
    Dim blnInputPt4El1 As Boolean
    Dim dblInputPt4El1 As Double

    Dim strInputPt4El2 As String
    Dim blnInputPt4El2 As Boolean
    Dim dblInputPt4El2 As Double

    Dim strInputL12 As String
    Dim blnInputL12 As Boolean
    Dim dblInputL12 As Double

    Dim strInputL34 As String
    Dim blnInputL34 As Boolean
    Dim dblInputL34 As Double

    Dim strInputL As String
    Dim blnInputL As Boolean
    Dim dblInputL As Double

    ''' <summary>
    ''' These fields hold the last computed results. The labels, not these fields, are what gets
    ''' saved and cleared.
    ''' </summary>
    Dim dblOutputA12 As Double
    Dim dblOutputA34 As Double
    Dim dblOutputVol As Double

    ''' <summary>
    ''' Holds the second line of an opened file. Only the exact text "Metric" ticks the checkbox.
    ''' </summary>
    Dim strMetric As String

    ''' <summary>
    ''' Computes two section areas, shows them, then computes the volume from their average and the
    ''' length L.
    ''' </summary>
    Private Sub btnCalculate_Click(sender As System.Object, e As System.EventArgs) Handles btnCalculate.Click

        ' If any input is missing or unparsable, nothing changes and the labels keep their
        ' previous results, with no message.
        If blnInputPt1El1 And blnInputPt1El2 And blnInputPt2El1 And blnInputPt2El2 And blnInputPt3El1 And blnInputPt3El2 And blnInputPt4El1 And blnInputPt4El2 And blnInputL And blnInputL12 And blnInputL34 Then

            ' The area is the section length times the average of the two points' elevation
            ' differences (El2 - El1). Example: L12=10, Pt1 from 1 to 4 (difference 3) and Pt2
            ' from 2 to 7 (difference 5) give an average of 4, so the area is 40. It goes negative
            ' when El1 exceeds El2.
            dblOutputA12 = dblInputL12 * (((dblInputPt1El2 - dblInputPt1El1) + (dblInputPt2El2 - dblInputPt2El1)) / 2)
            ' The Double is turned into a string and back into a number by FormatNumber, which
            ' rounds it for display to 2 decimals.
            lblOutput1.Text = FormatNumber(dblOutputA12.ToString, 2)

            dblOutputA34 = dblInputL34 * (((dblInputPt3El2 - dblInputPt3El1) + (dblInputPt4El2 - dblInputPt4El1)) / 2)
            lblOutput2.Text = FormatNumber(dblOutputA34.ToString, 2)

            ' Uses the average of the two end areas times L, divided by 27. Example: A12=40,
            ' A34=60, L=27 gives 50*27/27 = 50. With Metric ticked, the next step multiplies by 27
            ' again, giving 1350, which is just the average area times L.
            dblOutputVol = (dblOutputA12 + dblOutputA34) / 2 * dblInputL / 27
            If cbxMetric.Checked = True Then
                dblOutputVol = dblOutputVol * 27
            End If
            ' The volume is shown to 3 decimals, while the areas are shown to 2.
            lblOutput3.Text = FormatNumber(dblOutputVol.ToString, 3)

        End If

    End Sub

    ''' <summary>
    ''' This handler and the ten like it re-parse on every change, including changes made in code by
    ''' Clear and Open. On failure TryParse leaves the value at 0 and the flag False.
    ''' </summary>
    Private Sub txtbxPt1El1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxPt1El1.TextChanged
        strInputPt1El1 = txtbxPt1El1.Text
        blnInputPt1El1 = Double.TryParse(strInputPt1El1, dblInputPt1El1)
    End Sub

    Private Sub txtbxPt1El2_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxPt1El2.TextChanged
        strInputPt1El2 = txtbxPt1El2.Text
        blnInputPt1El2 = Double.TryParse(strInputPt1El2, dblInputPt1El2)
    End Sub

    Private Sub txtbxPt2El1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxPt2El1.TextChanged
        strInputPt2El1 = txtbxPt2El1.Text
        blnInputPt2El1 = Double.TryParse(strInputPt2El1, dblInputPt2El1)
    End Sub

    Private Sub txtbxPt2El2_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxPt2El2.TextChanged
        strInputPt2El2 = txtbxPt2El2.Text
        blnInputPt2El2 = Double.TryParse(strInputPt2El2, dblInputPt2El2)
    End Sub

    Private Sub txtbxL12_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxL12.TextChanged
        strInputL12 = txtbxL12.Text
        blnInputL12 = Double.TryParse(strInputL12, dblInputL12)
    End Sub

    Private Sub txtbxPt3El1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxPt3El1.TextChanged
        strInputPt3El1 = txtbxPt3El1.Text
        blnInputPt3El1 = Double.TryParse(strInputPt3El1, dblInputPt3El1)
    End Sub

    Private Sub txtbxPt3El2_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxPt3El2.TextChanged
        strInputPt3El2 = txtbxPt3El2.Text
        blnInputPt3El2 = Double.TryParse(strInputPt3El2, dblInputPt3El2)
    End Sub

    Private Sub txtbxPt4El1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxPt4El1.TextChanged
        strInputPt4El1 = txtbxPt4El1.Text
        blnInputPt4El1 = Double.TryParse(strInputPt4El1, dblInputPt4El1)
    End Sub

    Private Sub txtbxPt4El2_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxPt4El2.TextChanged
        strInputPt4El2 = txtbxPt4El2.Text
        blnInputPt4El2 = Double.TryParse(strInputPt4El2, dblInputPt4El2)
    End Sub

    Private Sub txtbxL34_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxL34.TextChanged
        strInputL34 = txtbxL34.Text
        blnInputL34 = Double.TryParse(strInputL34, dblInputL34)
    End Sub

    Private Sub txtbxL_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxL.TextChanged
        strInputL = txtbxL.Text
        blnInputL = Double.TryParse(strInputL, dblInputL)
    End Sub

    ''' <summary>
    ''' Setting each box to an empty string fires its TextChanged handler. Since an empty string
    ''' fails to parse, every flag resets to False. The checkbox and the result fields are left as
    ''' they are.
    ''' </summary>
    Private Sub btnClear_Click(sender As System.Object, e As System.EventArgs) Handles btnClear.Click

        txtbxTitle.Text = ""
        txtbxPt1El1.Text = ""
        txtbxPt1El2.Text = ""
        txtbxPt2El1.Text = ""
        txtbxPt2El2.Text = ""
        txtbxPt3El1.Text = ""
        txtbxPt3El2.Text = ""
        txtbxPt4El1.Text = ""
        txtbxPt4El2.Text = ""
        txtbxL12.Text = ""
        txtbxL34.Text = ""
        txtbxL.Text = ""
        lblOutput1.Text = ""
        lblOutput2.Text = ""
        lblOutput3.Text = ""

    End Sub

    ''' <summary>
    ''' Writes one value per line: title, unit word, then the inputs in section order (Pt1, Pt2,
    ''' L12, Pt3, Pt4, L34, L), then the three result labels. Open depends on this exact order.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SaveToolStripMenuItem.Click

        Dim ioSave As System.Windows.Forms.DialogResult = dlgSave.ShowDialog
        Dim strmWrite As StreamWriter

        If ioSave = Windows.Forms.DialogResult.OK Then
            ' Passing False overwrites any existing file rather than appending to it.
            strmWrite = New StreamWriter(dlgSave.FileName(), False)

            strmWrite.WriteLine(txtbxTitle.Text)

            ' Stores the checkbox as a word. Open treats anything other than "Metric" as unticked.
            If cbxMetric.Checked = True Then
                strmWrite.WriteLine("Metric")
            Else : strmWrite.WriteLine("English")
            End If

            strmWrite.WriteLine(txtbxPt1El1.Text)
            strmWrite.WriteLine(txtbxPt1El2.Text)
            strmWrite.WriteLine(txtbxPt2El1.Text)
            strmWrite.WriteLine(txtbxPt2El2.Text)
            strmWrite.WriteLine(txtbxL12.Text)
            strmWrite.WriteLine(txtbxPt3El1.Text)
            strmWrite.WriteLine(txtbxPt3El2.Text)
            strmWrite.WriteLine(txtbxPt4El1.Text)
            strmWrite.WriteLine(txtbxPt4El2.Text)
            strmWrite.WriteLine(txtbxL34.Text)
            strmWrite.WriteLine(txtbxL.Text)
            ' The results are saved as the formatted text shown on screen, so they may be stale if
            ' inputs changed after the last Calculate.
            strmWrite.WriteLine(lblOutput1.Text)
            strmWrite.WriteLine(lblOutput2.Text)
            strmWrite.WriteLine(lblOutput3.Text)

            strmWrite.Close()

        End If

    End Sub

    ''' <summary>
    ''' Reads lines back in the order Save wrote them. Each assignment to an input box fires its
    ''' parse handler, restoring the cached values and flags.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dim ioOpen As System.Windows.Forms.DialogResult = dlgOpen.ShowDialog
        Dim strmReader As StreamReader

        If ioOpen = Windows.Forms.DialogResult.OK Then

            strmReader = New StreamReader(dlgOpen.FileName())

            txtbxTitle.Text = strmReader.ReadLine
            strMetric = strmReader.ReadLine

            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else : cbxMetric.Checked = False
            End If

            txtbxPt1El1.Text = strmReader.ReadLine
            txtbxPt1El2.Text = strmReader.ReadLine
            txtbxPt2El1.Text = strmReader.ReadLine
            txtbxPt2El2.Text = strmReader.ReadLine
            txtbxL12.Text = strmReader.ReadLine
            txtbxPt3El1.Text = strmReader.ReadLine
            txtbxPt3El2.Text = strmReader.ReadLine
            txtbxPt4El1.Text = strmReader.ReadLine
            txtbxPt4El2.Text = strmReader.ReadLine
            txtbxL34.Text = strmReader.ReadLine
            txtbxL.Text = strmReader.ReadLine
            ' The result labels are restored from the file rather than recomputed, so they show
            ' whatever was saved.
            lblOutput1.Text = strmReader.ReadLine
            lblOutput2.Text = strmReader.ReadLine
            lblOutput3.Text = strmReader.ReadLine

            strmReader.Close()

        End If
    End Sub

    Private Sub PrintToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        ' Prints only the client area of this form, not its title bar or border.
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    Private Sub CloseToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        ' Opens a new non-modal window owned by this form on each click.
        Dim frmReferences As New frmReferences
        frmReferences.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frmConversions As New frmUnitConversion
        frmConversions.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        ' Starts the system calculator from a fixed Windows path.
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub
End Class
