''' <summary>What every calculator window shares: Clear, Print, Close and its menus.</summary>
Public Class CalculatorWindowTests

    <Fact>
    Sub ClearEmptiesBoxesAndResult()
        Dim form = Shown(Of frmSurveyTanOff)()
        Type(form.txtbxTitle, "Offsets")
        Type(form.txtbxR, "100")
        Type(form.txtbxI, "30")
        form.btnCalculate.PerformClick()
        form.btnClear.PerformClick()
        ' Clear must empty the title, both inputs and both results.
        Assert.All({form.txtbxTitle.Text, form.txtbxR.Text, form.txtbxI.Text, form.lblOutput1.Text, form.lblOutput2.Text}, Sub(text) Assert.Equal("", text))
        ' After Clear, Calculate has no inputs and must leave the results blank rather than write
        ' zeros.
        form.btnCalculate.PerformClick()
        Assert.Equal("", form.lblOutput1.Text)
        form.Close()
    End Sub

    <Fact>
    Sub PrintDeliversThePageAsShown()
        Dim form = Shown(Of frmSurveyCrvL)()
        Dim page = Path.Combine(Path.GetTempPath(), "frmSurveyCrvL.png")
        ' A file left from an earlier run is removed first, so only this Print can produce the
        ' image; the Bitmap constructor below throws if Print wrote nothing.
        IO.File.Delete(page)
        form.PrintToolStripMenuItem.PerformClick()
        Using image As New Bitmap(page)
            ' The page is the form's client area, so the image must match ClientSize exactly.
            Assert.Equal(form.ClientSize, image.Size)
        End Using
        form.Close()
    End Sub

    <Fact>
    Sub CloseClosesTheWindow()
        Dim form = Shown(Of frmSurveyRadius)()
        form.CloseToolStripMenuItem.PerformClick()
        ' Closing a form that was shown modelessly disposes it.
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Sub ReferencesAndConversionsOpenOwnedWindows()
        Dim form = Shown(Of frmSurveyStadIncl)()
        form.ReferenceToolStripMenuItem.PerformClick()
        form.ConversionsToolStripMenuItem.PerformClick()
        ' Single fails if the menu opened no References window or more than one, and the list must
        ' hold exactly these two entries in this order.
        Dim references = form.OwnedForms.OfType(Of frmReferences).Single()
        Assert.Equal({"Unified Facilities Criteria - Topographic Surveying", "Geometric Design of Roads"}, references.lstReferences.Items.Cast(Of String)())
        Assert.Single(form.OwnedForms.OfType(Of frmUnitConversion))
        form.Close()
    End Sub

End Class
