Public Class CurveCalculatorTests

    <Fact>
    Sub ArcLengthGivesCentralAngleAndRoundTrips()
        Dim form = Shown(Of frmSurveyArcL)()
        Type(form.txtbxTitle, "Arc")
        Type(form.txtbxR, "100")
        Type(form.txtbxArcL, "50")
        form.btnCalculate.PerformClick()
        Assert.Equal("28.65", form.lblOutput.Text)
        Dim file = TempFile()
        ClickFileDialog(form.ToolStripMenuItem3, form.dlgSave, file)
        Assert.Equal({"Arc", "English", "100", "50", "28.65"}, IO.File.ReadAllLines(file))
        form.btnClear.PerformClick()
        ClickFileDialog(form.ToolStripMenuItem1, form.dlgOpen, file)
        Assert.Equal("50", form.txtbxArcL.Text)
        Assert.Equal("28.65", form.lblOutput.Text)
        form.Close()
    End Sub

End Class
