<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows the way a user does: shows them, types, clicks, and answers the
''' modal dialog that a click opens.
''' </summary>
Module FormDriver

    Function Shown(Of T As {Form, New})() As T
        Dim form As New T
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Sub Type(ByVal box As TextBox, ByVal text As String)
        box.Text = text
    End Sub

    ''' <summary>Clicks, and hands the modal dialog that the click opens to answer.</summary>
    Sub ClickAnswering(ByVal click As Action, ByVal answer As Action(Of Form))
        Dim opened As Integer = Application.OpenForms.Count
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   If Application.OpenForms.Count > opened Then
                                       timer.Stop()
                                       answer(Application.OpenForms(Application.OpenForms.Count - 1))
                                   End If
                               End Sub
        timer.Start()
        click()
        timer.Stop()
    End Sub

    ''' <summary>Clicks a menu item that opens a file dialog and accepts the file named.</summary>
    Sub ClickFileDialog(ByVal item As ToolStripMenuItem, ByVal dialog As FileDialog, ByVal path As String)
        dialog.FileName = path
        ClickAnswering(AddressOf item.PerformClick, Sub(d) d.AcceptButton.PerformClick())
    End Sub

    Function TempFile() As String
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".txt")
    End Function

End Module
