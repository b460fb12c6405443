''' <summary>
''' Acts as a launcher: each Click handler builds a new instance of one other form and shows it
''' modelessly, owned by this form, with no state shared between the handlers or the forms they
''' open. Every click makes a fresh instance, so pressing the same button twice opens two separate
''' windows. Because Show(Me) makes this form the owner, the opened forms stay above it and close
''' when it closes.
''' </summary>
Public Class frmCurve

    ''' <summary>
    ''' Show returns at once, so the handler ends while the new form stays open until the user
    ''' closes it.
    ''' </summary>
    Private Sub btnHorCrvAng_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHorCrvAng.Click
        Dim frmSurveyArcL As New frmSurveyArcL
        frmSurveyArcL.Show(Me)
    End Sub

    ''' <summary>
    ''' No field keeps the new form, so from here the only way back to it is the OwnedForms
    ''' collection filled by Show(Me).
    ''' </summary>
    Private Sub btnHorCrvLCh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHorCrvLCh.Click
        Dim frmSurveyChordLngth As New frmSurveyChordLngth
        frmSurveyChordLngth.Show(Me)
    End Sub

    Private Sub btnHorCrvRad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHorCrvRad.Click
        Dim frmSurveyRadius As New frmSurveyRadius
        frmSurveyRadius.Show(Me)
    End Sub

    Private Sub btnHorCrvDeg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHorCrvDeg.Click
        Dim frmSurveyDegCrv As New frmSurveyDegCrv
        frmSurveyDegCrv.Show(Me)
    End Sub

    Private Sub btnHorCrvLC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHorCrvLC.Click
        Dim frmSurveyCrvL As New frmSurveyCrvL
        frmSurveyCrvL.Show(Me)
    End Sub

    Private Sub btnHorCrvPIPC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHorCrvPIPC.Click
        Dim frmSurveyDistPItoPC As New frmSurveyDistPItoPC
        frmSurveyDistPItoPC.Show(Me)
    End Sub

    ''' <summary>
    ''' The parameter is spelled Sender here, but Visual Basic names are case-insensitive and it is
    ''' unused, so this handler acts like the others.
    ''' </summary>
    Private Sub btnHorCrvTanOff_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnHorCrvTanOff.Click
        Dim frmSurveyTanOff As New frmSurveyTanOff
        frmSurveyTanOff.Show(Me)
    End Sub

    Private Sub btnHorCrvOffAng_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHorCrvOffAng.Click
        Dim frmSurveyIntAngle As New frmSurveyIntAngle
        frmSurveyIntAngle.Show(Me)
    End Sub

    ''' <summary>
    ''' The btnVertCrv handlers follow the same pattern, and each form they open is independent of
    ''' any form opened earlier.
    ''' </summary>
    Private Sub btnVertCrvGrdChng_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVertCrvGrdChng.Click
        Dim frmSurveyGrdChngeRt As New frmSurveyGrdChngeRt
        frmSurveyGrdChngeRt.Show(Me)
    End Sub

    Private Sub btnVertCrvPntElev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVertCrvPntElev.Click
        Dim frmSurveyVertCrvPntEl As New frmSurveyVertCrvPntEl
        frmSurveyVertCrvPntEl.Show(Me)
    End Sub

    Private Sub btnVertCrvTrnPt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVertCrvTrnPt.Click
        Dim frmSurveyVertCrvTrnPt As New frmSurveyVertCrvTrnPt
        frmSurveyVertCrvTrnPt.Show(Me)
    End Sub

    Private Sub btnVertCrvMdlOrd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVertCrvMdlOrd.Click
        Dim frmSurveyVertCrvMidOrdDist As New frmSurveyVertCrvMidOrdDist
        frmSurveyVertCrvMidOrdDist.Show(Me)
    End Sub

    ''' <summary>
    ''' The btnSpirCrv handlers likewise open one new owned form per click.
    ''' </summary>
    Private Sub btnSpirCrvLngth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpirCrvLngth.Click
        Dim frmSurveySpiralCrvLS As New frmSurveySpiralCrvLS
        frmSurveySpiralCrvLS.Show(Me)
    End Sub

    Private Sub btnSpirCrvDeflAng_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpirCrvDeflAng.Click
        Dim frmSurveySpiralCrvDeflAng As New frmSurveySpiralCrvDeflAng
        frmSurveySpiralCrvDeflAng.Show(Me)
    End Sub

    ''' <summary>
    ''' The Handles clause wires this method to the button's Click event, so a new button needs only
    ''' one more handler of this shape and no AddHandler call.
    ''' </summary>
    Private Sub btnSpirCrvReqLngth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpirCrvReqLngth.Click
        Dim frmSurveySpirCrvReqL As New frmSurveySpirCrvReqL
        frmSurveySpirCrvReqL.Show(Me)
    End Sub
End Class
