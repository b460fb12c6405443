''' <summary>
''' Clicks each of the seven surveying menu buttons through CheckMenu, which expects every click to
''' add exactly one owned window of the listed calculator type and then closes those windows and the
''' menu.
''' </summary>
Public Class SurveyingMenuTests

    <Fact>
    Sub EachButtonOpensItsCalculatorAsAnOwnedWindow()
        Dim form = Shown(Of frmSurveying)()
        CheckMenu(form, New Dictionary(Of Button, Type) From {
            {form.btnLatDep, GetType(frmSurveyLatDep)}, {form.btnAzimuth, GetType(frmSurveyAzimuth)},
            {form.btnTravArea, GetType(frmSurveyTravArea)}, {form.btnPtElv, GetType(frmSurveyPtElv)},
            {form.btnPtElvIncl, GetType(frmSurveyPtElvIncl)}, {form.btnStadIncl, GetType(frmSurveyStadIncl)},
            {form.btnVolGrdSq, GetType(frmSurveyVolGrdSq)}})
    End Sub

End Class
