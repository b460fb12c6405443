Public Class NewCurveCalculatorTests

    <Fact>
    Sub TurningPoint()
        CheckCalculator(Shown(Of frmSurveyVertCrvTrnPt)(), {"txtbxG1", "2.5", "txtbxG2", "-1.5", "txtbxL", "6"}, {"lblOutput", "3.75"})
    End Sub

    <Fact>
    Sub MiddleOrdinate()
        CheckCalculator(Shown(Of frmSurveyVertCrvMidOrdDist)(), {"txtbxG1", "-2", "txtbxG2", "3", "txtbxL", "6"}, {"lblOutput", "3.75"})
    End Sub

    <Fact>
    Sub SpiralLength()
        CheckCalculator(Shown(Of frmSurveySpiralCrvLS)(), {"txtbxAngS", "6", "txtbxR", "1000"}, {"lblOutput", "209.44"})
    End Sub

    <Fact>
    Sub RequiredSpiralLength()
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
