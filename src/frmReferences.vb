''' <summary>
''' Lists the references that the main window names.
''' </summary>
Public Class frmReferences

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
