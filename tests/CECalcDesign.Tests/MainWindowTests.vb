''' <summary>
''' The start through frmCECalc's own Load: the licence check refuses, the licence form is shown,
''' and its answer decides whether the main window stays. Needs stubs/windows laid onto /.
''' </summary>
Public Class MainWindowTests

    ''' <summary>
    ''' Holds each distinct dialog answered in this test. Each dialog is kept once, because the
    ''' answer is repeated on every timer tick until the dialog closes.
    ''' </summary>
    Private answered As New List(Of Form)

    Private Sub Answer(ByVal click As Action, ByVal button As String)
        ClickAnswering(click, Sub(dialog)
                                  If Not answered.Contains(dialog) Then answered.Add(dialog)
                                  ' Single throws unless the dialog has exactly one button with
                                  ' this text, so a wrong label fails the test instead of pressing
                                  ' some other button.
                                  dialog.Controls.OfType(Of Button)().Single(Function(b) b.Text = button).PerformClick()
                              End Sub)
        ' Lets the messages queued by the closing dialog run before the caller checks the state of
        ' the windows.
        Application.DoEvents()
    End Sub

    Private Function Started() As frmCECalc
        Dim form As New frmCECalc
        ' Show runs frmCECalc's Load, which opens the licence form; answering Close keeps the main
        ' window.
        Answer(AddressOf form.Show, "Close")
        Return form
    End Function

    <Fact>
    Sub NoOnTheLicenceFormEndsTheProgram()
        Dim form As New frmCECalc
        Answer(AddressOf form.Show, "No")
        Assert.IsType(Of QlmLicenseLib.QlmLicenseFrm)(answered.Single())
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Sub CloseKeepsTheMainWindowAndAsksForAPurchase()
        Dim form = Started()
        Assert.IsType(Of QlmLicenseLib.QlmLicenseFrm)(answered.Single())
        Assert.True(form.Visible)
        ' After Close, the main window owns exactly one frmPurchaseKey.
        Assert.Single(form.OwnedForms.OfType(Of frmPurchaseKey))
        form.Close()
    End Sub

    <Fact>
    Sub LicenseFormMenuShowsTheLicenceFormAgain()
        Dim form = Started()
        Answer(AddressOf form.LicenseFormToolStripMenuItem.PerformClick, "Close")
        ' There are two distinct licence forms: one from Load and one from the menu.
        Assert.Equal(2, answered.OfType(Of QlmLicenseLib.QlmLicenseFrm).Count())
        Assert.True(form.Visible)
        form.Close()
    End Sub

    <Fact>
    Sub EachButtonOpensItsWindow()
        Dim form = Started()
        form.btnCurve.PerformClick()
        form.btnSurveying.PerformClick()
        form.btnUnitConversions.PerformClick()
        form.btnReferences.PerformClick()
        ' The purchase window from start-up comes first, and each button then adds its window in
        ' click order.
        Assert.Equal({GetType(frmPurchaseKey), GetType(frmCurve), GetType(frmSurveying), GetType(frmUnitConversion), GetType(frmReferences)},
                     form.OwnedForms.Select(Function(owned) owned.GetType()))
        form.Close()
    End Sub

    <Fact>
    Sub LinkAndCalculatorRunTheirStandIns()
        Dim form = Started()
        Dim folder = Environment.CurrentDirectory
        ' The link handler runs with the file system root as the working directory; Finally
        ' restores the old one so later tests keep their folder.
        Environment.CurrentDirectory = "/"
        Try
            ' OnLinkClicked is protected, so reflection raises LinkClicked for the first link the
            ' way a user click would.
            Dim clicked = GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            clicked.Invoke(form.LinkLabel1, {New LinkLabelLinkClickedEventArgs(form.LinkLabel1.Links(0))})
        Finally
            Environment.CurrentDirectory = folder
        End Try
        Dim calculator = Shown(Of frmSurveyRadius)()
        calculator.CalculatorToolStripMenuItem.PerformClick()
        ' Gives the started process time to appear before it is looked up by name.
        Threading.Thread.Sleep(500)
        Dim calculators = Diagnostics.Process.GetProcessesByName("xcalc")
        Assert.NotEmpty(calculators)
        ' Killing each match keeps these processes from outliving the test.
        For Each running In calculators
            running.Kill()
        Next
        calculator.Close()
        form.Close()
    End Sub

End Class
