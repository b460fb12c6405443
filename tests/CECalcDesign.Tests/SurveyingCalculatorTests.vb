''' <summary>Each topographic surveying calculator computes, saves and opens its figures.</summary>
Public Class SurveyingCalculatorTests

    <Fact>
    Sub Azimuth()
        CheckCalculator(Shown(Of frmSurveyAzimuth)(), {"txtbxDep", "100", "txtbxLat", "100"}, {"lblOutput", "45.00"})
        ' The same ratio in the opposite quadrant gives 225 rather than 45, so the signs of both
        ' inputs must choose the quadrant.
        CheckCalculator(Shown(Of frmSurveyAzimuth)(), {"txtbxDep", "-100", "txtbxLat", "-100"}, {"lblOutput", "225.00"})
    End Sub

    <Fact>
    Sub LatitudeAndDeparture()
        ' Latitude is 100 cos 60° = 50.00 and departure is 100 sin 60° = 86.60.
        CheckCalculator(Shown(Of frmSurveyLatDep)(), {"txtbxL", "100", "txtbxAz", "60"}, {"lblOutput1", "50.00", "lblOutput2", "86.60"})
    End Sub

    <Fact>
    Sub TraverseAreaOfThreePoints()
        ' A right triangle with legs 300 and 290.4 has twice its area equal to 87,120, and half of
        ' that, 43,560 sq ft, is 1.000 acre. The blank boxes are saved as empty lines.
        CheckCalculator(Shown(Of frmSurveyTravArea)(),
                        {"txtbxY1", "0", "txtbxX1", "0", "txtbxY2", "0", "txtbxX2", "300", "txtbxY3", "290.4", "txtbxX3", "0",
                         "txtbxY4", "", "txtbxX4", "", "txtbxY5", "", "txtbxX5", ""},
                        {"lblOutput1", "87,120.00", "lblOutput2", "0.00", "lblOutput3", "1.000"})
    End Sub

    <Fact>
    Sub PointElevations()
        ' Elevation is HI minus the reading: 105.25 − 3.10 = 102.15 and 105.25 − 6.5 = 98.75.
        ' Blank rows leave their labels empty.
        CheckCalculator(Shown(Of frmSurveyPtElv)(),
                        {"txtbxHI", "105.25", "txtbxPt1", "7", "txtbxR1", "3.10", "txtbxPt2", "8", "txtbxR2", "6.5",
                         "txtbxPt3", "", "txtbxR3", "", "txtbxPt4", "", "txtbxR4", "", "txtbxPt5", "", "txtbxR5", ""},
                        {"lblOutput1", "Pt. 7, El. 102.15", "lblOutput2", "Pt. 8, El. 98.75", "lblOutput3", "", "lblOutput4", "", "lblOutput5", ""})
    End Sub

    <Fact>
    Sub InclinedSightElevations()
        ' Rise is (K (R2 − R1) + C) sin(2α) / 2. So 101 sin 20° / 2 = 17.27 gives 117.27, and 201
        ' sin(−10°) / 2 = −17.45 gives 82.55.
        CheckCalculator(Shown(Of frmSurveyPtElvIncl)(),
                        {"txtbxHI", "100", "txtbxC", "1", "txtbxK", "100",
                         "txtbxPt1", "1", "txtbxPt1R2", "2", "txtbxPt1R1", "1", "txtbxAngle1", "10",
                         "txtbxPt2", "2", "txtbxPt2R2", "3", "txtbxPt2R1", "1", "txtbxAngle2", "-5"},
                        {"lblOutput1", "Pt. 1, El. 117.27", "lblOutput2", "Pt. 2, El. 82.55"})
    End Sub

    <Fact>
    Sub InclinedStadiaDistances()
        ' With 100 × 1.5 = 150, the horizontal distance is 150 cos² 10° = 145.48 and the vertical
        ' is 150 sin 20° / 2 = 25.65.
        CheckCalculator(Shown(Of frmSurveyStadIncl)(), {"txtbxR2", "2.5", "txtbxR1", "1", "txtbxC", "0", "txtbxK", "100", "txtbxAngle", "10"},
                        {"lblOutputX", "145.48", "lblOutputY", "25.65"})
    End Sub

    <Fact>
    Sub GridSquareVolume()
        ' The end areas are 30 and 20, so the volume is (30 + 20) / 2 × 27 = 675 cu ft, shown as
        ' 25.000 cu yd.
        CheckCalculator(Shown(Of frmSurveyVolGrdSq)(),
                        {"txtbxPt1El1", "100", "txtbxPt1El2", "102", "txtbxPt2El1", "100", "txtbxPt2El2", "104", "txtbxL12", "10",
                         "txtbxPt3El1", "100", "txtbxPt3El2", "101", "txtbxPt4El1", "100", "txtbxPt4El2", "103", "txtbxL34", "10", "txtbxL", "27"},
                        {"lblOutput1", "30.00", "lblOutput2", "20.00", "lblOutput3", "25.000"})
    End Sub

End Class
