''' <summary>Each curve geometry calculator computes, saves and opens its figures.</summary>
Public Class CurveCalculatorTests

    <Fact>
    Sub ArcLength()
        ' 50 / 100 radians is 28.65°.
        CheckCalculator(Shown(Of frmSurveyArcL)(), {"txtbxR", "100", "txtbxArcL", "50"}, {"lblOutput", "28.65"})
    End Sub

    <Fact>
    Sub ChordLength()
        ' 2 × 100 × sin 30° = 100.00.
        CheckCalculator(Shown(Of frmSurveyChordLngth)(), {"txtbxR", "100", "txtbxAngle", "60"}, {"lblOutput", "100.00"})
    End Sub

    <Fact>
    Sub Radius()
        ' R = 5729.58 / D = 5729.58 / 10 = 572.96.
        CheckCalculator(Shown(Of frmSurveyRadius)(), {"txtbxD", "10"}, {"lblOutput", "572.96"})
    End Sub

    <Fact>
    Sub DegreeOfCurve()
        ' D = 5729.58 / R = 5729.58 / 1000 = 5.73.
        CheckCalculator(Shown(Of frmSurveyDegCrv)(), {"txtbxR", "1000"}, {"lblOutput", "5.73"})
    End Sub

    <Fact>
    Sub CurveLength()
        ' 100 × π / 2 = 157.08.
        CheckCalculator(Shown(Of frmSurveyCrvL)(), {"txtbxR", "100", "txtbxI", "90"}, {"lblOutput", "157.08"})
    End Sub

    <Fact>
    Sub DistancePIToPC()
        ' T = R tan(I / 2) = 100 tan 30° = 57.74.
        CheckCalculator(Shown(Of frmSurveyDistPItoPC)(), {"txtbxR", "100", "txtbxI", "60"}, {"lblOutput", "57.74"})
    End Sub

    <Fact>
    Sub TangentOffset()
        ' 100 sin 30° = 50.00 and 100 (1 − cos 30°) = 13.40.
        CheckCalculator(Shown(Of frmSurveyTanOff)(), {"txtbxR", "100", "txtbxI", "30"}, {"lblOutput1", "50.00", "lblOutput2", "13.40"})
    End Sub

    <Fact>
    Sub OffsetAngle()
        ' asin(50 / 100) = 30°.
        CheckCalculator(Shown(Of frmSurveyIntAngle)(), {"txtbxR", "100", "txtbxX", "50"}, {"lblOutput", "30.00"})
    End Sub

    <Fact>
    Sub GradeChangeRate()
        CheckCalculator(Shown(Of frmSurveyGrdChngeRt)(), {"txtbxG1", "-2", "txtbxG2", "3", "txtbxLC", "5"}, {"lblOutput", "1.00"})
    End Sub

    <Fact>
    Sub VerticalCurvePointElevation()
        ' 100 + (−1)(3) + (2 / 2)(3²) = 106.00.
        CheckCalculator(Shown(Of frmSurveyVertCrvPntEl)(), {"txtbxR", "2", "txtbxX", "3", "txtbxG1", "-1", "txtbxBVC", "100"}, {"lblOutput", "106.00"})
    End Sub

    <Fact>
    Sub SpiralDeflectionAngle()
        ' (50 / 100)² × 12 / 3 = 1.00.
        CheckCalculator(Shown(Of frmSurveySpiralCrvDeflAng)(), {"txtbxAngS", "12", "txtbxLS", "100", "txtbxL", "50"}, {"lblOutput", "1.00"})
    End Sub

End Class
