Public Class NewCurveCalculatorTests

    ''' <summary>Saves to a file, checks its lines, clears, and opens the file again.</summary>
    Private Shared Sub SaveClearOpen(ByVal save As ToolStripMenuItem, ByVal dlgSave As FileDialog, ByVal clear As Button,
                                     ByVal open As ToolStripMenuItem, ByVal dlgOpen As FileDialog, ByVal expected As String())
        Dim file = TempFile()
        ClickFileDialog(save, dlgSave, file)
        Assert.Equal(expected, IO.File.ReadAllLines(file))
        clear.PerformClick()
        ClickFileDialog(open, dlgOpen, file)
    End Sub

    <Fact>
    Sub TurningPointDistanceAndRoundTrip()
        Dim form = Shown(Of frmSurveyVertCrvTrnPt)()
        Type(form.txtbxTitle, "Crest")
        Type(form.txtbxG1, "2.5")
        Type(form.txtbxG2, "-1.5")
        Type(form.txtbxL, "6")
        form.btnCalculate.PerformClick()
        Assert.Equal("3.75", form.lblOutput.Text)
        SaveClearOpen(form.ToolStripMenuItem3, form.dlgSave, form.btnClear, form.ToolStripMenuItem1, form.dlgOpen,
                      {"Crest", "English", "2.5", "-1.5", "6", "3.75"})
        Assert.Equal({"Crest", "2.5", "-1.5", "6", "3.75"},
                     {form.txtbxTitle.Text, form.txtbxG1.Text, form.txtbxG2.Text, form.txtbxL.Text, form.lblOutput.Text})
        form.Close()
    End Sub

    <Fact>
    Sub MiddleOrdinateAndRoundTrip()
        Dim form = Shown(Of frmSurveyVertCrvMidOrdDist)()
        Type(form.txtbxTitle, "Sag")
        Type(form.txtbxG1, "-2")
        Type(form.txtbxG2, "3")
        Type(form.txtbxL, "6")
        form.btnCalculate.PerformClick()
        Assert.Equal("3.75", form.lblOutput.Text)
        SaveClearOpen(form.ToolStripMenuItem3, form.dlgSave, form.btnClear, form.ToolStripMenuItem1, form.dlgOpen,
                      {"Sag", "English", "-2", "3", "6", "3.75"})
        Assert.Equal({"Sag", "-2", "3", "6", "3.75"},
                     {form.txtbxTitle.Text, form.txtbxG1.Text, form.txtbxG2.Text, form.txtbxL.Text, form.lblOutput.Text})
        form.Close()
    End Sub

    <Fact>
    Sub SpiralLengthAndRoundTrip()
        Dim form = Shown(Of frmSurveySpiralCrvLS)()
        Type(form.txtbxTitle, "Spiral")
        Type(form.txtbxAngS, "6")
        Type(form.txtbxR, "1000")
        form.btnCalculate.PerformClick()
        Assert.Equal("209.44", form.lblOutput.Text)
        SaveClearOpen(form.ToolStripMenuItem3, form.dlgSave, form.btnClear, form.ToolStripMenuItem1, form.dlgOpen,
                      {"Spiral", "English", "6", "1000", "209.44"})
        Assert.Equal({"Spiral", "6", "1000", "209.44"},
                     {form.txtbxTitle.Text, form.txtbxAngS.Text, form.txtbxR.Text, form.lblOutput.Text})
        form.Close()
    End Sub

    <Fact>
    Sub RequiredSpiralLengthAndRoundTrip()
        Dim form = Shown(Of frmSurveySpirCrvReqL)()
        Type(form.txtbxTitle, "Ramp")
        Type(form.txtbxV, "60")
        Type(form.txtbxR, "1200")
        Type(form.txtbxC, "2")
        form.btnCalculate.PerformClick()
        Assert.Equal("283.50", form.lblOutput.Text)
        SaveClearOpen(form.ToolStripMenuItem3, form.dlgSave, form.btnClear, form.ToolStripMenuItem1, form.dlgOpen,
                      {"Ramp", "English", "60", "1200", "2", "283.50"})
        Assert.Equal({"Ramp", "60", "1200", "2", "283.50"},
                     {form.txtbxTitle.Text, form.txtbxV.Text, form.txtbxR.Text, form.txtbxC.Text, form.lblOutput.Text})
        Assert.False(form.cbxMetric.Checked)
        form.Close()
    End Sub

    <Fact>
    Sub RequiredSpiralLengthMetricAndRoundTrip()
        Dim form = Shown(Of frmSurveySpirCrvReqL)()
        Type(form.txtbxTitle, "Metric ramp")
        form.cbxMetric.Checked = True
        Type(form.txtbxV, "80")
        Type(form.txtbxR, "250")
        Type(form.txtbxC, "0.6")
        form.btnCalculate.PerformClick()
        Assert.Equal("73.05", form.lblOutput.Text)
        Dim file = TempFile()
        ClickFileDialog(form.ToolStripMenuItem3, form.dlgSave, file)
        Assert.Equal({"Metric ramp", "Metric", "80", "250", "0.6", "73.05"}, IO.File.ReadAllLines(file))
        form.btnClear.PerformClick()
        form.cbxMetric.Checked = False
        ClickFileDialog(form.ToolStripMenuItem1, form.dlgOpen, file)
        Assert.True(form.cbxMetric.Checked)
        form.btnCalculate.PerformClick()
        Assert.Equal("73.05", form.lblOutput.Text)
        form.Close()
    End Sub

    <Fact>
    Sub CurveMenuOpensEachCalculatorOwnedByTheMenu()
        Dim form = Shown(Of frmCurve)()
        Dim expected As New List(Of Tuple(Of Button, Type)) From {
            Tuple.Create(form.btnHorCrvAng, GetType(frmSurveyArcL)),
            Tuple.Create(form.btnHorCrvLCh, GetType(frmSurveyChordLngth)),
            Tuple.Create(form.btnHorCrvRad, GetType(frmSurveyRadius)),
            Tuple.Create(form.btnHorCrvDeg, GetType(frmSurveyDegCrv)),
            Tuple.Create(form.btnHorCrvLC, GetType(frmSurveyCrvL)),
            Tuple.Create(form.btnHorCrvPIPC, GetType(frmSurveyDistPItoPC)),
            Tuple.Create(form.btnHorCrvTanOff, GetType(frmSurveyTanOff)),
            Tuple.Create(form.btnHorCrvOffAng, GetType(frmSurveyIntAngle)),
            Tuple.Create(form.btnVertCrvGrdChng, GetType(frmSurveyGrdChngeRt)),
            Tuple.Create(form.btnVertCrvPntElev, GetType(frmSurveyVertCrvPntEl)),
            Tuple.Create(form.btnVertCrvTrnPt, GetType(frmSurveyVertCrvTrnPt)),
            Tuple.Create(form.btnVertCrvMdlOrd, GetType(frmSurveyVertCrvMidOrdDist)),
            Tuple.Create(form.btnSpirCrvLngth, GetType(frmSurveySpiralCrvLS)),
            Tuple.Create(form.btnSpirCrvDeflAng, GetType(frmSurveySpiralCrvDeflAng)),
            Tuple.Create(form.btnSpirCrvReqLngth, GetType(frmSurveySpirCrvReqL))}
        For Each pair In expected
            Dim before = form.OwnedForms.Length
            pair.Item1.PerformClick()
            Application.DoEvents()
            Assert.Equal(before + 1, form.OwnedForms.Length)
            Assert.IsType(pair.Item2, form.OwnedForms.Last())
        Next
        For Each owned In form.OwnedForms
            owned.Close()
        Next
        form.Close()
    End Sub

End Class
