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

    ''' <summary>
    ''' Clicks, and hands the modal dialog that the click opens to answer, again on each tick until
    ''' the dialog has closed (an answer given before the dialog is shown does nothing).
    ''' </summary>
    Sub ClickAnswering(ByVal click As Action, ByVal answer As Action(Of Form))
        Dim opened As Integer = Application.OpenForms.Count
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   If Application.OpenForms.Count > opened AndAlso Application.OpenForms(Application.OpenForms.Count - 1).Visible Then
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

    ''' <summary>A control or component of a window, found by the name its designer gives it.</summary>
    Function Part(ByVal form As Form, ByVal name As String) As Object
        Return form.GetType().GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(form)
    End Function

    ''' <summary>
    ''' Types the inputs (name, text pairs in the order the window saves them), clicks Calculate and
    ''' checks the results (name, text pairs); then saves, clears, opens the file again and checks
    ''' that the file holds title, units, inputs and results one a line and that all come back.
    ''' </summary>
    Sub CheckCalculator(ByVal form As Form, ByVal inputs As String(), ByVal results As String())
        Dim lines As New List(Of String) From {"Title " & form.Name, "English"}
        Part(form, "txtbxTitle").Text = lines(0)
        For i As Integer = 0 To inputs.Length - 1 Step 2
            Part(form, inputs(i)).Text = inputs(i + 1)
            lines.Add(inputs(i + 1))
        Next
        Part(form, "btnCalculate").PerformClick()
        For i As Integer = 0 To results.Length - 1 Step 2
            Assert.Equal(results(i + 1), Part(form, results(i)).Text)
            lines.Add(results(i + 1))
        Next
        Dim file = TempFile()
        ClickFileDialog(Part(form, "SaveToolStripMenuItem"), Part(form, "dlgSave"), file)
        Assert.Equal(lines, IO.File.ReadAllLines(file))
        Part(form, "btnClear").PerformClick()
        ClickFileDialog(Part(form, "OpenToolStripMenuItem"), Part(form, "dlgOpen"), file)
        Dim pairs = inputs.Concat(results).ToArray()
        For i As Integer = 0 To pairs.Length - 1 Step 2
            Assert.Equal(pairs(i + 1), Part(form, pairs(i)).Text)
        Next
        form.Close()
    End Sub

    ''' <summary>Clicks each menu button and checks that it opens one more window of its type, owned by the menu.</summary>
    Sub CheckMenu(ByVal menu As Form, ByVal buttons As Dictionary(Of Button, Type))
        For Each pair In buttons
            Dim before = menu.OwnedForms.Length
            pair.Key.PerformClick()
            Application.DoEvents()
            Assert.Equal(before + 1, menu.OwnedForms.Length)
            Assert.IsType(pair.Value, menu.OwnedForms.Last())
        Next
        For Each owned In menu.OwnedForms
            owned.Close()
        Next
        menu.Close()
    End Sub

    Function TempFile() As String
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        Return Path.Combine(folder, "calculation.txt")
    End Function

End Module
