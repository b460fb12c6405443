''' <summary>
''' Menu for topographic surveying. Each handler opens a new, owned calculator window.
''' </summary>
Public Class frmSurveying

    ''' <summary>
    ''' Each button builds a new window and shows it modeless with this menu as owner, so it stays
    ''' in front of the menu and closes with it. Clicking again opens another independent copy
    ''' rather than bringing back the first.
    ''' </summary>
    Private Sub btnLatDep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLatDep.Click
        Dim frmSurveyLatDep As New frmSurveyLatDep
        frmSurveyLatDep.Show(Me)
    End Sub

    Private Sub btnAzimuth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAzimuth.Click
        Dim frmSurveyAzimuth As New frmSurveyAzimuth
        frmSurveyAzimuth.Show(Me)
    End Sub

    Private Sub btnTravArea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTravArea.Click
        Dim frmSurveyTravArea As New frmSurveyTravArea
        frmSurveyTravArea.Show(Me)
    End Sub

    ''' <summary>
    ''' The local variable has the same name as the form class, so inside this handler the name
    ''' refers to the new instance.
    ''' </summary>
    Private Sub btnPtElv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPtElv.Click
        Dim frmSurveyPtElv As New frmSurveyPtElv
        frmSurveyPtElv.Show(Me)
    End Sub

    Private Sub btnPtElvIncl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPtElvIncl.Click
        Dim frmSurveyPtElvIncl As New frmSurveyPtElvIncl
        frmSurveyPtElvIncl.Show(Me)
    End Sub

    Private Sub btnStadIncl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStadIncl.Click
        Dim frmSurveyStadIncl As New frmSurveyStadIncl
        frmSurveyStadIncl.Show(Me)
    End Sub

    Private Sub btnVolGrdSq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVolGrdSq.Click
        Dim frmSurveyVolGrdSq As New frmSurveyVolGrdSq
        frmSurveyVolGrdSq.Show(Me)
    End Sub
End Class
