''' <summary>
''' Tells the user that a purchase key is required and where one is bought.
''' </summary>
Public Class frmPurchaseKey

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
