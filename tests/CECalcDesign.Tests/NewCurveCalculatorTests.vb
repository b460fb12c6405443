''' <summary>
''' Checks the vertical and spiral curve calculators through CheckCalculator, which types the
''' inputs, compares the results, then saves, clears and reopens the file. One required-length case
''' is driven by hand in metric units, to show that the saved file's second line reads Metric and
''' that opening the file sets the checkbox again. The last test clicks each of the fifteen curve
''' menu buttons and expects one more window of the matching calculator type, owned by the menu.
''' </summary>
Public Class NewCurveCalculatorTests

    <Fact>
    Sub TurningPoint()
        ' G1 × L / (G1 − G2) = 2.5 × 6 / 4 = 3.75.
        CheckCalculator(Shown(Of frmSurveyVertCrvTrnPt)(), {"txtbxG1", "2.5", "txtbxG2", "-1.5", "txtbxL", "6"}, {"lblOutput", "3.75"})
    End Sub

    <Fact>
    Sub MiddleOrdinate()
        ' (G2 − G1) × L / 8 = 5 × 6 / 8 = 3.75.
        CheckCalculator(Shown(Of frmSurveyVertCrvMidOrdDist)(), {"txtbxG1", "-2", "txtbxG2", "3", "txtbxL", "6"}, {"lblOutput", "3.75"})
    End Sub

    <Fact>
    Sub SpiralLength()
        ' 2 × R × θs in radians: 2 × 1000 × 6π / 180 = 209.44.
        CheckCalculator(Shown(Of frmSurveySpiralCrvLS)(), {"txtbxAngS", "6", "txtbxR", "1000"}, {"lblOutput", "209.44"})
    End Sub

    <Fact>
    Sub RequiredSpiralLength()
        ' 3.15 × 60³ / (1200 × 2) = 283.50.
        CheckCalculator(Shown(Of frmSurveySpirCrvReqL)(), {"txtbxV", "60", "txtbxR", "1200", "txtbxC", "2"}, {"lblOutput", "283.50"})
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
        ' In metric, 0.0214 × 80³ / (250 × 0.6) = 73.045, shown as 73.05.
        Assert.Equal("73.05", form.lblOutput.Text)
        Dim file = TempFile()
        ClickFileDialog(form.SaveToolStripMenuItem, form.dlgSave, file)
        Assert.Equal({"Metric ramp", "Metric", "80", "250", "0.6", "73.05"}, IO.File.ReadAllLines(file))
        form.btnClear.PerformClick()
        ' The box is unchecked before opening, so only the file's Metric line can check it again.
        form.cbxMetric.Checked = False
        ClickFileDialog(form.OpenToolStripMenuItem, form.dlgOpen, file)
        Assert.True(form.cbxMetric.Checked)
        ' Recalculating must give the same result, which shows that the unit and all three inputs
        ' came back.
        form.btnCalculate.PerformClick()
        Assert.Equal("73.05", form.lblOutput.Text)
        form.Close()
    End Sub

    <Fact>
    Sub CurveMenuOpensEachCalculatorOwnedByTheMenu()
        Dim form = Shown(Of frmCurve)()
        CheckMenu(form, New Dictionary(Of Button, Type) From {
            {form.btnHorCrvAng, GetType(frmSurveyArcL)},
            {form.btnHorCrvLCh, GetType(frmSurveyChordLngth)},
            {form.btnHorCrvRad, GetType(frmSurveyRadius)},
            {form.btnHorCrvDeg, GetType(frmSurveyDegCrv)},
            {form.btnHorCrvLC, GetType(frmSurveyCrvL)},
            {form.btnHorCrvPIPC, GetType(frmSurveyDistPItoPC)},
            {form.btnHorCrvTanOff, GetType(frmSurveyTanOff)},
            {form.btnHorCrvOffAng, GetType(frmSurveyIntAngle)},
            {form.btnVertCrvGrdChng, GetType(frmSurveyGrdChngeRt)},
            {form.btnVertCrvPntElev, GetType(frmSurveyVertCrvPntEl)},
            {form.btnVertCrvTrnPt, GetType(frmSurveyVertCrvTrnPt)},
            {form.btnVertCrvMdlOrd, GetType(frmSurveyVertCrvMidOrdDist)},
            {form.btnSpirCrvLngth, GetType(frmSurveySpiralCrvLS)},
            {form.btnSpirCrvDeflAng, GetType(frmSurveySpiralCrvDeflAng)},
            {form.btnSpirCrvReqLngth, GetType(frmSurveySpirCrvReqL)}})
    End Sub

End Class
