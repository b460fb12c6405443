''' <summary>The rules the calculators rest on: parsing, the traverse branches and metric units.</summary>
Public Class CalculationRuleTests

    <Fact>
    Sub AnInputThatDoesNotParseLeavesTheOldResult()
        Dim form = Shown(Of frmSurveyGrdChngeRt)()
        Type(form.txtbxG1, "-2")
        Type(form.txtbxG2, "3")
        Type(form.txtbxLC, "5")
        form.btnCalculate.PerformClick()
        ' "5 sta" does not parse, so the assertion below expects the label to keep 1.00 from the
        ' first click, the grade change (3 − (−2)) / 5, rather than be cleared or set to zero.
        Type(form.txtbxLC, "5 sta")
        form.btnCalculate.PerformClick()
        Assert.Equal("1.00", form.lblOutput.Text)
        form.Close()
    End Sub

    <Fact>
    Sub PointNumbersMustBeWhole()
        Dim form = Shown(Of frmSurveyPtElv)()
        Type(form.txtbxHI, "105")
        ' 7.5 is not a whole point number, so the row yields nothing; with 7 it would read Pt. 7,
        ' El. 100.00, which is HI 105 minus reading 5.
        Type(form.txtbxPt1, "7.5")
        Type(form.txtbxR1, "5")
        form.btnCalculate.PerformClick()
        Assert.Equal("", form.lblOutput1.Text)
        form.Close()
    End Sub

    ''' <summary>An acre square as 3, 4 and 5 points (the fifth on an edge); a blank point ends the traverse.</summary>
    <Theory>
    <InlineData(4, "1.000")>
    <InlineData(5, "1.000")>
    <InlineData(3, "0.500")>
    Sub TraverseAreaUsesThePointsUpToTheFirstBlank(ByVal points As Integer, ByVal acres As String)
        Dim form = Shown(Of frmSurveyTravArea)()
        ' These are Y, X pairs for a square of side 208.71, about 43,560 sq ft or one acre. The
        ' fifth point (104.355, 0) lies on the X = 0 edge leading back to the first point, so it
        ' adds no area. Three corners give half the square.
        Dim corners = {"0", "0", "0", "208.71", "208.71", "208.71", "208.71", "0", "104.355", "0"}
        Dim boxes = {form.txtbxY1, form.txtbxX1, form.txtbxY2, form.txtbxX2, form.txtbxY3, form.txtbxX3, form.txtbxY4, form.txtbxX4, form.txtbxY5, form.txtbxX5}
        ' Only the first 2 × points boxes are typed, so the next point's boxes stay blank and end
        ' the traverse.
        For i As Integer = 0 To 2 * points - 1
            Type(boxes(i), corners(i))
        Next
        form.btnCalculate.PerformClick()
        Assert.Equal(acres, form.lblOutput3.Text)
        form.Close()
    End Sub

    <Fact>
    Sub TraverseAreaInMetricUnitsIsInHectares()
        Dim form = Shown(Of frmSurveyTravArea)()
        form.cbxMetric.Checked = True
        For Each box In {form.txtbxY1, form.txtbxX1, form.txtbxY2, form.txtbxX4}
            Type(box, "0")
        Next
        For Each box In {form.txtbxX2, form.txtbxY3, form.txtbxX3, form.txtbxY4}
            Type(box, "100")
        Next
        form.btnCalculate.PerformClick()
        ' lblOutput1 holds twice the enclosed area: the 100 m square gives 20,000, so the area is
        ' 10,000 m², shown as 1.000 hectare.
        Assert.Equal("20,000.00", form.lblOutput1.Text)
        Assert.Equal("1.000", form.lblOutput3.Text)
        form.Close()
    End Sub

    <Fact>
    Sub VolumeInMetricUnitsIsInCubicMetres()
        Dim form = Shown(Of frmSurveyVolGrdSq)()
        form.cbxMetric.Checked = True
        Dim values = {"100", "102", "100", "104", "10", "100", "101", "100", "103", "10", "27"}
        Dim boxes = {form.txtbxPt1El1, form.txtbxPt1El2, form.txtbxPt2El1, form.txtbxPt2El2, form.txtbxL12, form.txtbxPt3El1, form.txtbxPt3El2, form.txtbxPt4El1, form.txtbxPt4El2, form.txtbxL34, form.txtbxL}
        For i As Integer = 0 To boxes.Length - 1
            Type(boxes(i), values(i))
        Next
        form.btnCalculate.PerformClick()
        ' The section areas are (2 + 4) / 2 × 10 = 30 and (1 + 3) / 2 × 10 = 20, and (30 + 20) / 2
        ' × 27 = 675. In English units the same inputs give 25.000, because 675 is divided by 27
        ' to get cubic yards.
        Assert.Equal("675.000", form.lblOutput3.Text)
        form.Close()
    End Sub

End Class
