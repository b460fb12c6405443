Public Class SurveyingMenuTests

    <Fact>
    Sub EachButtonOpensItsCalculatorAsAnOwnedWindow()
        Dim form = Shown(Of frmSurveying)()
        Dim buttons As New Dictionary(Of Button, Type) From {
            {form.btnLatDep, GetType(frmSurveyLatDep)}, {form.btnAzimuth, GetType(frmSurveyAzimuth)},
            {form.btnTravArea, GetType(frmSurveyTravArea)}, {form.btnPtElv, GetType(frmSurveyPtElv)},
            {form.btnPtElvIncl, GetType(frmSurveyPtElvIncl)}, {form.btnStadIncl, GetType(frmSurveyStadIncl)},
            {form.btnVolGrdSq, GetType(frmSurveyVolGrdSq)}}
        For Each pair In buttons
            Dim before = form.OwnedForms.Length
            pair.Key.PerformClick()
            Assert.Equal(before + 1, form.OwnedForms.Length)
            Assert.IsType(pair.Value, form.OwnedForms.Last())
        Next
        form.Close()
    End Sub

End Class
